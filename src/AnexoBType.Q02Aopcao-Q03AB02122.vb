' Holds the Q02A option and the paired -1 and -2 figures of rows Q03-B0101 to Q03-B0125 and
' Q03A-B0201 to Q03A-B0212. XmlSerializer maps each property to a hyphenated XML element name.
' Each value property has a Boolean companion whose name ends in Specified and that is marked
' XmlIgnore. The serializer writes the element only while that flag is True, and sets the flag to
' True when it reads the element. Decimal and SByte cannot be Nothing, so the flag is the only way
' to tell an absent element from a real zero, and setters never touch the flags.
Option Strict Off
Option Explicit On

Partial Public Class AnexoBType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q02A-opcao")>  _
    Public Property Q02Aopcao() As SByte
        Get
            ' Returns the stored option as a signed byte in the range -128 to 127. It comes back
            ' even while Q02AopcaoSpecified is False, so a reader cannot tell an untouched default
            ' from an option read as 0 without checking that flag.
            Return Me.q02AopcaoField
        End Get
        Set
            ' Any SByte is stored without a check against allowed options, and Q02AopcaoSpecified
            ' keeps its old value. Assigning 1 alone therefore does not make a Q02A-opcao element
            ' with text 1 appear in the output. Under Option Strict Off an Integer such as 200 may
            ' be assigned here and fails at run time with OverflowException.
            Me.q02AopcaoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q02AopcaoSpecified() As Boolean
        Get
            ' XmlSerializer checks this before writing Q02A-opcao. False leaves the element out
            ' entirely, and True writes it even when the option is 0.
            Return Me.q02AopcaoFieldSpecified
        End Get
        Set
            ' Deserialize sets this to True when a Q02A-opcao element is read. Element text
            ' outside the SByte range, such as 128, makes Deserialize throw
            ' InvalidOperationException instead of storing a value.
            Me.q02AopcaoFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0101-1")>  _
    Public Property Q03B01011() As Decimal
        Get
            ' Backs element Q03-B0101-1. Hyphens are not legal in a VB identifier, so the
            ' attribute carries the XML name and the property name drops them. Every pair in this
            ' class follows that mapping: Q03A-B0212-2 becomes Q03AB02122.
            Return Me.q03B01011Field
        End Get
        Set
            ' The value keeps its scale as assigned, so 10.50D is written back as 10.50 and 10.5D
            ' as 10.5. The two still compare equal in code.
            Me.q03B01011Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01011Specified() As Boolean
        Get
            ' Governs only Q03-B0101-1. The -2 figure of the same row has its own flag, so a row
            ' may be written with one figure and not the other.
            Return Me.q03B01011FieldSpecified
        End Get
        Set
            ' Assign True after setting Q03B01011 for the figure to reach the XML. Assigning False
            ' later drops the element again but leaves the stored amount in place.
            Me.q03B01011FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0101-2")>  _
    Public Property Q03B01012() As Decimal
        Get
            ' Returns the -2 figure of row B0101 whether or not Q03-B0101-2 was ever read. Without
            ' the flag, an absent element and a genuine 0 look the same here.
            Return Me.q03B01012Field
        End Get
        Set
            ' Negative amounts are kept as given, so -250.75D is serialized as -250.75. The XML
            ' text always uses a period as decimal separator, whatever the current culture.
            Me.q03B01012Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01012Specified() As Boolean
        Get
            ' After Deserialize this is True only if Q03-B0101-2 appeared in the input, even when
            ' its text was 0.
            Return Me.q03B01012FieldSpecified
        End Get
        Set
            ' Setting True without ever assigning Q03B01012 still emits the element, holding the
            ' property's default amount.
            Me.q03B01012FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0102-1")>  _
    Public Property Q03B01021() As Decimal
        Get
            ' Under Option Strict Off a caller may assign a Double here. 0.1 converts to 0.1D,
            ' while a Double beyond the Decimal range, such as 1E30, raises OverflowException at
            ' the assignment.
            Return Me.q03B01021Field
        End Get
        Set
            ' A String assigned here under Option Strict Off is converted with the current
            ' culture. Text such as 12,5 can therefore become 12.5 or 125 depending on the
            ' machine, unlike the culture-independent text the serializer writes.
            Me.q03B01021Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01021Specified() As Boolean
        Get
            ' Read by XmlSerializer at write time. With this True and a stored 1234.5, the output
            ' holds a Q03-B0102-1 element whose text is 1234.5.
            Return Me.q03B01021FieldSpecified
        End Get
        Set
            Me.q03B01021FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0102-2")>  _
    Public Property Q03B01022() As Decimal
        Get
            Return Me.q03B01022Field
        End Get
        Set
            ' Stored with no rounding, so 3.14159D keeps all five decimals in the XML. Any
            ' rounding to a fixed number of places must happen before the assignment.
            Me.q03B01022Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01022Specified() As Boolean
        Get
            ' Checking this together with Q03B01021Specified tells whether row B0102 was supplied
            ' with both figures, one, or none.
            Return Me.q03B01022FieldSpecified
        End Get
        Set
            Me.q03B01022FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0103-1")>  _
    Public Property Q03B01031() As Decimal
        Get
            ' When Q03-B0103-1 is read, surrounding whitespace and a leading sign are accepted.
            ' Text such as " +42.00 " arrives here as 42.00 with a scale of two.
            Return Me.q03B01031Field
        End Get
        Set
            Me.q03B01031Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01031Specified() As Boolean
        Get
            ' While False, Serialize skips Q03-B0103-1 even if Q03B01031 holds 500, so an assigned
            ' amount can vanish from the output without any error.
            Return Me.q03B01031FieldSpecified
        End Get
        Set
            Me.q03B01031FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0103-2")>  _
    Public Property Q03B01032() As Decimal
        Get
            Return Me.q03B01032Field
        End Get
        Set
            ' The order of this assignment and the flag assignment does not matter. Only the two
            ' values present when Serialize runs decide what is written.
            Me.q03B01032Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01032Specified() As Boolean
        Get
            Return Me.q03B01032FieldSpecified
        End Get
        Set
            Me.q03B01032FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0104-1")>  _
    Public Property Q03B01041() As Decimal
        Get
            ' A thousands separator in the element text, as in 1,000.00, is not a valid xs:decimal
            ' and makes Deserialize throw InvalidOperationException.
            Return Me.q03B01041Field
        End Get
        Set
            Me.q03B01041Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01041Specified() As Boolean
        Get
            Return Me.q03B01041FieldSpecified
        End Get
        Set
            Me.q03B01041FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0104-2")>  _
    Public Property Q03B01042() As Decimal
        Get
            ' Exponent notation such as 1E3 is rejected when Q03-B0104-2 is read, even though the
            ' same text would parse as a Double.
            Return Me.q03B01042Field
        End Get
        Set
            Me.q03B01042Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01042Specified() As Boolean
        Get
            Return Me.q03B01042FieldSpecified
        End Get
        Set
            Me.q03B01042FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0105-1")>  _
    Public Property Q03B01051() As Decimal
        Get
            ' An empty Q03-B0105-1 element holds no parsable number. Deserialize then fails,
            ' rather than leaving 0 here with the flag True.
            Return Me.q03B01051Field
        End Get
        Set
            Me.q03B01051Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01051Specified() As Boolean
        Get
            Return Me.q03B01051FieldSpecified
        End Get
        Set
            Me.q03B01051FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0105-2")>  _
    Public Property Q03B01052() As Decimal
        Get
            Return Me.q03B01052Field
        End Get
        Set
            ' Under Option Strict Off, assigning Nothing stores the Decimal default 0 and leaves
            ' Q03B01052Specified unchanged. A True flag then writes a Q03-B0105-2 element with
            ' text 0.
            Me.q03B01052Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01052Specified() As Boolean
        Get
            Return Me.q03B01052FieldSpecified
        End Get
        Set
            Me.q03B01052FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0106-1")>  _
    Public Property Q03B01061() As Decimal
        Get
            ' The largest magnitude this property can hold is 79228162514264337593543950335.
            ' Element text with more integer digits overflows during Deserialize.
            Return Me.q03B01061Field
        End Get
        Set
            Me.q03B01061Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01061Specified() As Boolean
        Get
            Return Me.q03B01061FieldSpecified
        End Get
        Set
            Me.q03B01061FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0106-2")>  _
    Public Property Q03B01062() As Decimal
        Get
            Return Me.q03B01062Field
        End Get
        Set
            ' Whole numbers up to 28 digits are held exactly. An amount like 1234567890123 reads
            ' back unchanged, with none of the rounding a Double would bring.
            Me.q03B01062Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01062Specified() As Boolean
        Get
            Return Me.q03B01062FieldSpecified
        End Get
        Set
            Me.q03B01062FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0107-1")>  _
    Public Property Q03B01071() As Decimal
        Get
            ' Reading 7.000 from Q03-B0107-1 keeps three decimal places, so an unchanged object
            ' writes the same text on the next Serialize.
            Return Me.q03B01071Field
        End Get
        Set
            Me.q03B01071Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01071Specified() As Boolean
        Get
            Return Me.q03B01071FieldSpecified
        End Get
        Set
            Me.q03B01071FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0107-2")>  _
    Public Property Q03B01072() As Decimal
        Get
            ' Equality in code ignores scale, so a value read as 7.000 equals 7D, yet the two
            ' serialize differently. Comparing output text is therefore not the same as comparing
            ' values.
            Return Me.q03B01072Field
        End Get
        Set
            Me.q03B01072Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01072Specified() As Boolean
        Get
            Return Me.q03B01072FieldSpecified
        End Get
        Set
            Me.q03B01072FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0108-1")>  _
    Public Property Q03B01081() As Decimal
        Get
            Return Me.q03B01081Field
        End Get
        Set
            ' An Integer literal such as 5 widens to Decimal here without loss and would be
            ' accepted even under Option Strict On.
            Me.q03B01081Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01081Specified() As Boolean
        Get
            Return Me.q03B01081FieldSpecified
        End Get
        Set
            Me.q03B01081FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0108-2")>  _
    Public Property Q03B01082() As Decimal
        Get
            Return Me.q03B01082Field
        End Get
        Set
            ' A Double assigned under Option Strict Off is rounded to about 15 significant digits
            ' on conversion. For example, 0.1 + 0.2 computed as Double arrives here as 0.3D.
            Me.q03B01082Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01082Specified() As Boolean
        Get
            Return Me.q03B01082FieldSpecified
        End Get
        Set
            Me.q03B01082FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0109-1")>  _
    Public Property Q03B01091() As Decimal
        Get
            ' The getter has no side effects, so repeated reads return the same amount until the
            ' setter runs again.
            Return Me.q03B01091Field
        End Get
        Set
            Me.q03B01091Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01091Specified() As Boolean
        Get
            Return Me.q03B01091FieldSpecified
        End Get
        Set
            Me.q03B01091FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0109-2")>  _
    Public Property Q03B01092() As Decimal
        Get
            Return Me.q03B01092Field
        End Get
        Set
            ' Copying a row to another AnexoBType needs both this value and Q03B01092Specified.
            ' Copying only the amount leaves the target's element unwritten while its flag is
            ' False.
            Me.q03B01092Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01092Specified() As Boolean
        Get
            Return Me.q03B01092FieldSpecified
        End Get
        Set
            Me.q03B01092FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0110-1")>  _
    Public Property Q03B01101() As Decimal
        Get
            ' When Q03-B0110-1 is absent from the input, Deserialize does not call this setter.
            ' The value and Q03B01101Specified then keep whatever the new instance started with.
            Return Me.q03B01101Field
        End Get
        Set
            Me.q03B01101Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01101Specified() As Boolean
        Get
            Return Me.q03B01101FieldSpecified
        End Get
        Set
            Me.q03B01101FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0110-2")>  _
    Public Property Q03B01102() As Decimal
        Get
            Return Me.q03B01102Field
        End Get
        Set
            Me.q03B01102Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01102Specified() As Boolean
        Get
            Return Me.q03B01102FieldSpecified
        End Get
        Set
            ' To drop row B0110 entirely from the output, both this flag and Q03B01101Specified
            ' must be False. The stored amounts may stay.
            Me.q03B01102FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0111-1")>  _
    Public Property Q03B01111() As Decimal
        Get
            ' The element written is exactly Q03-B0111-1. Renaming the property leaves the XML
            ' unchanged, but editing the attribute string changes which input element binds here.
            Return Me.q03B01111Field
        End Get
        Set
            Me.q03B01111Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01111Specified() As Boolean
        Get
            Return Me.q03B01111FieldSpecified
        End Get
        Set
            Me.q03B01111FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0111-2")>  _
    Public Property Q03B01112() As Decimal
        Get
            Return Me.q03B01112Field
        End Get
        Set
            ' Any Decimal is accepted, including negative and very small amounts such as
            ' 0.0000001D. No sign or range rule for this figure is applied here.
            Me.q03B01112Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01112Specified() As Boolean
        Get
            Return Me.q03B01112FieldSpecified
        End Get
        Set
            Me.q03B01112FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0112-1")>  _
    Public Property Q03B01121() As Decimal
        Get
            ' Returns the last assigned amount rather than computing it. No rule in this code
            ' relates the -1 and -2 figures of row B0112.
            Return Me.q03B01121Field
        End Get
        Set
            Me.q03B01121Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01121Specified() As Boolean
        Get
            Return Me.q03B01121FieldSpecified
        End Get
        Set
            Me.q03B01121FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0112-2")>  _
    Public Property Q03B01122() As Decimal
        Get
            Return Me.q03B01122Field
        End Get
        Set
            Me.q03B01122Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01122Specified() As Boolean
        Get
            ' The flag is marked XmlIgnore, so it never appears as an element itself. Only its
            ' effect on Q03-B0112-2 shows in the XML.
            Return Me.q03B01122FieldSpecified
        End Get
        Set
            Me.q03B01122FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0113-1")>  _
    Public Property Q03B01131() As Decimal
        Get
            Return Me.q03B01131Field
        End Get
        Set
            ' Under Option Strict Off, a String such as abc assigned here fails at run time with
            ' InvalidCastException before any value is stored.
            Me.q03B01131Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01131Specified() As Boolean
        Get
            Return Me.q03B01131FieldSpecified
        End Get
        Set
            Me.q03B01131FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0113-2")>  _
    Public Property Q03B01132() As Decimal
        Get
            ' After Deserialize, a True Q03B01132Specified with 0 here means the input held
            ' Q03-B0113-2 with text 0. A False flag with 0 means the element was missing.
            Return Me.q03B01132Field
        End Get
        Set
            Me.q03B01132Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01132Specified() As Boolean
        Get
            Return Me.q03B01132FieldSpecified
        End Get
        Set
            Me.q03B01132FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0114-1")>  _
    Public Property Q03B01141() As Decimal
        Get
            Return Me.q03B01141Field
        End Get
        Set
            ' The setter does not check the value against row B0114-2 or any other figure.
            ' Cross-field checks must be done by the caller before Serialize.
            Me.q03B01141Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01141Specified() As Boolean
        Get
            Return Me.q03B01141FieldSpecified
        End Get
        Set
            Me.q03B01141FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0114-2")>  _
    Public Property Q03B01142() As Decimal
        Get
            ' The text written for Q03-B0114-2 uses invariant formatting, so 0.5D becomes 0.5 and
            ' never a comma form such as 0,5.
            Return Me.q03B01142Field
        End Get
        Set
            Me.q03B01142Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01142Specified() As Boolean
        Get
            Return Me.q03B01142FieldSpecified
        End Get
        Set
            Me.q03B01142FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0115-1")>  _
    Public Property Q03B01151() As Decimal
        Get
            Return Me.q03B01151Field
        End Get
        Set
            ' Decimal.MinValue, -79228162514264337593543950335, is accepted and serialized in
            ' full, because no lower bound applies here.
            Me.q03B01151Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01151Specified() As Boolean
        Get
            Return Me.q03B01151FieldSpecified
        End Get
        Set
            Me.q03B01151FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0115-2")>  _
    Public Property Q03B01152() As Decimal
        Get
            ' Rows B0101 through B0125 form 25 pairs of -1 and -2 figures, and B0115-2 follows the
            ' same value-and-flag pattern as each of them.
            Return Me.q03B01152Field
        End Get
        Set
            Me.q03B01152Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01152Specified() As Boolean
        Get
            Return Me.q03B01152FieldSpecified
        End Get
        Set
            Me.q03B01152FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0116-1")>  _
    Public Property Q03B01161() As Decimal
        Get
            ' Deserialize parses Q03-B0116-1 as xs:decimal, so the text 12.5 reads as 12.5 on
            ' every machine, even where the culture uses a comma as decimal separator.
            Return Me.q03B01161Field
        End Get
        Set
            Me.q03B01161Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01161Specified() As Boolean
        Get
            Return Me.q03B01161FieldSpecified
        End Get
        Set
            Me.q03B01161FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0116-2")>  _
    Public Property Q03B01162() As Decimal
        Get
            Return Me.q03B01162Field
        End Get
        Set
            Me.q03B01162Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01162Specified() As Boolean
        Get
            ' A freshly read object has this True only when its element was present. Iterating the
            ' flags therefore lists exactly the figures the input supplied.
            Return Me.q03B01162FieldSpecified
        End Get
        Set
            Me.q03B01162FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0117-1")>  _
    Public Property Q03B01171() As Decimal
        Get
            Return Me.q03B01171Field
        End Get
        Set
            ' A setter receiving 1.005D stores it exactly. Decimal keeps base-ten digits, so no
            ' binary fraction error creeps in as it would with Double.
            Me.q03B01171Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01171Specified() As Boolean
        Get
            Return Me.q03B01171FieldSpecified
        End Get
        Set
            Me.q03B01171FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0117-2")>  _
    Public Property Q03B01172() As Decimal
        Get
            Return Me.q03B01172Field
        End Get
        Set
            Me.q03B01172Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01172Specified() As Boolean
        Get
            Return Me.q03B01172FieldSpecified
        End Get
        Set
            Me.q03B01172FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0118-1")>  _
    Public Property Q03B01181() As Decimal
        Get
            ' Zero is a legitimate amount here. Assigning 0 and setting Q03B01181Specified True
            ' writes a Q03-B0118-1 element with text 0, which a reader can tell apart from a
            ' missing figure.
            Return Me.q03B01181Field
        End Get
        Set
            Me.q03B01181Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01181Specified() As Boolean
        Get
            Return Me.q03B01181FieldSpecified
        End Get
        Set
            Me.q03B01181FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0118-2")>  _
    Public Property Q03B01182() As Decimal
        Get
            Return Me.q03B01182Field
        End Get
        Set
            ' Assigning the same amount twice has no further effect. There is no change
            ' notification or edit tracking, so callers must track edits themselves.
            Me.q03B01182Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01182Specified() As Boolean
        Get
            Return Me.q03B01182FieldSpecified
        End Get
        Set
            Me.q03B01182FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0119-1")>  _
    Public Property Q03B01191() As Decimal
        Get
            Return Me.q03B01191Field
        End Get
        Set
            Me.q03B01191Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01191Specified() As Boolean
        Get
            Return Me.q03B01191FieldSpecified
        End Get
        Set
            Me.q03B01191FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0119-2")>  _
    Public Property Q03B01192() As Decimal
        Get
            Return Me.q03B01192Field
        End Get
        Set
            Me.q03B01192Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01192Specified() As Boolean
        Get
            ' Setting True here while Q03B01191Specified stays False emits only the second figure
            ' of row B0119.
            Return Me.q03B01192FieldSpecified
        End Get
        Set
            Me.q03B01192FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0120-1")>  _
    Public Property Q03B01201() As Decimal
        Get
            ' Reading Q03-B0120-1 rejects a currency symbol or trailing text, such as 10.00 kg,
            ' with an exception from Deserialize.
            Return Me.q03B01201Field
        End Get
        Set
            Me.q03B01201Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01201Specified() As Boolean
        Get
            Return Me.q03B01201FieldSpecified
        End Get
        Set
            Me.q03B01201FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0120-2")>  _
    Public Property Q03B01202() As Decimal
        Get
            Return Me.q03B01202Field
        End Get
        Set
            Me.q03B01202Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01202Specified() As Boolean
        Get
            Return Me.q03B01202FieldSpecified
        End Get
        Set
            Me.q03B01202FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0121-1")>  _
    Public Property Q03B01211() As Decimal
        Get
            ' Parentheses for negatives, as in (15.00), are not accepted on read. Only a leading
            ' minus, as in -15.00, is.
            Return Me.q03B01211Field
        End Get
        Set
            Me.q03B01211Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01211Specified() As Boolean
        Get
            Return Me.q03B01211FieldSpecified
        End Get
        Set
            Me.q03B01211FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0121-2")>  _
    Public Property Q03B01212() As Decimal
        Get
            Return Me.q03B01212Field
        End Get
        Set
            Me.q03B01212Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01212Specified() As Boolean
        Get
            Return Me.q03B01212FieldSpecified
        End Get
        Set
            Me.q03B01212FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0122-1")>  _
    Public Property Q03B01221() As Decimal
        Get
            ' A trailing sign, as in 15.00-, is rejected as well, because the sign must lead the
            ' number.
            Return Me.q03B01221Field
        End Get
        Set
            Me.q03B01221Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01221Specified() As Boolean
        Get
            Return Me.q03B01221FieldSpecified
        End Get
        Set
            Me.q03B01221FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0122-2")>  _
    Public Property Q03B01222() As Decimal
        Get
            Return Me.q03B01222Field
        End Get
        Set
            Me.q03B01222Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01222Specified() As Boolean
        Get
            Return Me.q03B01222FieldSpecified
        End Get
        Set
            Me.q03B01222FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0123-1")>  _
    Public Property Q03B01231() As Decimal
        Get
            Return Me.q03B01231Field
        End Get
        Set
            ' Assigning the result of Decimal arithmetic stores it exactly: 19.99D * 3 gives
            ' 59.97.
            Me.q03B01231Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01231Specified() As Boolean
        Get
            Return Me.q03B01231FieldSpecified
        End Get
        Set
            Me.q03B01231FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0123-2")>  _
    Public Property Q03B01232() As Decimal
        Get
            Return Me.q03B01232Field
        End Get
        Set
            Me.q03B01232Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01232Specified() As Boolean
        Get
            Return Me.q03B01232FieldSpecified
        End Get
        Set
            Me.q03B01232FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0124-1")>  _
    Public Property Q03B01241() As Decimal
        Get
            ' Division results carry up to 28 decimals. 10D / 3 stores
            ' 3.3333333333333333333333333333 and serializes every digit unless rounded first;
            ' Math.Round(10D / 3, 2) gives 3.33.
            Return Me.q03B01241Field
        End Get
        Set
            Me.q03B01241Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01241Specified() As Boolean
        Get
            Return Me.q03B01241FieldSpecified
        End Get
        Set
            Me.q03B01241FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0124-2")>  _
    Public Property Q03B01242() As Decimal
        Get
            Return Me.q03B01242Field
        End Get
        Set
            ' Math.Round on Decimal defaults to banker's rounding, so 2.345D rounded to two places
            ' stores 2.34. MidpointRounding.AwayFromZero gives 2.35 instead.
            Me.q03B01242Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01242Specified() As Boolean
        Get
            Return Me.q03B01242FieldSpecified
        End Get
        Set
            Me.q03B01242FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0125-1")>  _
    Public Property Q03B01251() As Decimal
        Get
            ' Last row of the Q03 group. B0125 is followed directly by the Q03A rows, which use
            ' the same value-and-flag pattern.
            Return Me.q03B01251Field
        End Get
        Set
            Me.q03B01251Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01251Specified() As Boolean
        Get
            Return Me.q03B01251FieldSpecified
        End Get
        Set
            Me.q03B01251FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03-B0125-2")>  _
    Public Property Q03B01252() As Decimal
        Get
            Return Me.q03B01252Field
        End Get
        Set
            Me.q03B01252Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03B01252Specified() As Boolean
        Get
            Return Me.q03B01252FieldSpecified
        End Get
        Set
            Me.q03B01252FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0201-1")>  _
    Public Property Q03AB02011() As Decimal
        Get
            ' First of twelve Q03A rows, B0201 through B0212. The A in the element prefix becomes
            ' part of the property name, giving Q03AB02011 for Q03A-B0201-1.
            Return Me.q03AB02011Field
        End Get
        Set
            Me.q03AB02011Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02011Specified() As Boolean
        Get
            Return Me.q03AB02011FieldSpecified
        End Get
        Set
            Me.q03AB02011FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0201-2")>  _
    Public Property Q03AB02012() As Decimal
        Get
            ' Deserialize binds this only to an element named exactly Q03A-B0201-2. An element
            ' spelled Q03AB02012 is treated as unknown and skipped by default, leaving the flag
            ' False.
            Return Me.q03AB02012Field
        End Get
        Set
            Me.q03AB02012Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02012Specified() As Boolean
        Get
            Return Me.q03AB02012FieldSpecified
        End Get
        Set
            Me.q03AB02012FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0202-1")>  _
    Public Property Q03AB02021() As Decimal
        Get
            Return Me.q03AB02021Field
        End Get
        Set
            Me.q03AB02021Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02021Specified() As Boolean
        Get
            Return Me.q03AB02021FieldSpecified
        End Get
        Set
            Me.q03AB02021FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0202-2")>  _
    Public Property Q03AB02022() As Decimal
        Get
            ' A written-and-reread value keeps its exact digits, so 0.07D round-trips as 0.07,
            ' because the XML text is the full decimal representation.
            Return Me.q03AB02022Field
        End Get
        Set
            Me.q03AB02022Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02022Specified() As Boolean
        Get
            Return Me.q03AB02022FieldSpecified
        End Get
        Set
            Me.q03AB02022FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0203-1")>  _
    Public Property Q03AB02031() As Decimal
        Get
            ' Element text .5, with no leading digit, is accepted on read as 0.5. The next
            ' Serialize writes it back as 0.5.
            Return Me.q03AB02031Field
        End Get
        Set
            Me.q03AB02031Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02031Specified() As Boolean
        Get
            Return Me.q03AB02031FieldSpecified
        End Get
        Set
            Me.q03AB02031FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0203-2")>  _
    Public Property Q03AB02032() As Decimal
        Get
            ' Leading zeros in the text are accepted on read and dropped on write, so 007.50 is
            ' read in and output as 7.50.
            Return Me.q03AB02032Field
        End Get
        Set
            Me.q03AB02032Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02032Specified() As Boolean
        Get
            Return Me.q03AB02032FieldSpecified
        End Get
        Set
            Me.q03AB02032FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0204-1")>  _
    Public Property Q03AB02041() As Decimal
        Get
            ' Whitespace inside the number, as in 1 000, is not accepted; only leading and
            ' trailing blanks are.
            Return Me.q03AB02041Field
        End Get
        Set
            Me.q03AB02041Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02041Specified() As Boolean
        Get
            Return Me.q03AB02041FieldSpecified
        End Get
        Set
            Me.q03AB02041FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0204-2")>  _
    Public Property Q03AB02042() As Decimal
        Get
            ' If this figure is set but Q03AB02042Specified is left False, a round trip through
            ' XML loses it. The reloaded object holds the default here with a False flag.
            Return Me.q03AB02042Field
        End Get
        Set
            Me.q03AB02042Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02042Specified() As Boolean
        Get
            Return Me.q03AB02042FieldSpecified
        End Get
        Set
            Me.q03AB02042FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0205-1")>  _
    Public Property Q03AB02051() As Decimal
        Get
            ' The smallest positive Decimal is 0.0000000000000000000000000001. A smaller Double,
            ' such as 1E-30, assigned under Option Strict Off converts to 0.
            Return Me.q03AB02051Field
        End Get
        Set
            Me.q03AB02051Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02051Specified() As Boolean
        Get
            Return Me.q03AB02051FieldSpecified
        End Get
        Set
            Me.q03AB02051FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0205-2")>  _
    Public Property Q03AB02052() As Decimal
        Get
            ' NaN or infinity from a Double calculation cannot become a Decimal. Under Option
            ' Strict Off such an assignment throws OverflowException.
            Return Me.q03AB02052Field
        End Get
        Set
            Me.q03AB02052Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02052Specified() As Boolean
        Get
            Return Me.q03AB02052FieldSpecified
        End Get
        Set
            Me.q03AB02052FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0206-1")>  _
    Public Property Q03AB02061() As Decimal
        Get
            ' A Single assigned under Option Strict Off converts with about seven significant
            ' digits, so 123456.789F arrives as 123456.8D.
            Return Me.q03AB02061Field
        End Get
        Set
            Me.q03AB02061Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02061Specified() As Boolean
        Get
            Return Me.q03AB02061FieldSpecified
        End Get
        Set
            Me.q03AB02061FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0206-2")>  _
    Public Property Q03AB02062() As Decimal
        Get
            ' A Long assigned here widens exactly, and even 9223372036854775807 fits well within
            ' the Decimal range.
            Return Me.q03AB02062Field
        End Get
        Set
            Me.q03AB02062Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02062Specified() As Boolean
        Get
            Return Me.q03AB02062FieldSpecified
        End Get
        Set
            Me.q03AB02062FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0207-1")>  _
    Public Property Q03AB02071() As Decimal
        Get
            ' Under Option Strict Off a Boolean may be assigned here, and True converts to -1D
            ' rather than 1.
            Return Me.q03AB02071Field
        End Get
        Set
            Me.q03AB02071Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02071Specified() As Boolean
        Get
            Return Me.q03AB02071FieldSpecified
        End Get
        Set
            Me.q03AB02071FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0207-2")>  _
    Public Property Q03AB02072() As Decimal
        Get
            ' A Date cannot be converted to Decimal. Under Option Strict Off such an assignment
            ' throws InvalidCastException at run time.
            Return Me.q03AB02072Field
        End Get
        Set
            Me.q03AB02072Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02072Specified() As Boolean
        Get
            Return Me.q03AB02072FieldSpecified
        End Get
        Set
            Me.q03AB02072FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0208-1")>  _
    Public Property Q03AB02081() As Decimal
        Get
            ' An Object holding a boxed Decimal converts here directly under Option Strict Off,
            ' and an Object holding Nothing stores 0.
            Return Me.q03AB02081Field
        End Get
        Set
            Me.q03AB02081Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02081Specified() As Boolean
        Get
            Return Me.q03AB02081FieldSpecified
        End Get
        Set
            Me.q03AB02081FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0208-2")>  _
    Public Property Q03AB02082() As Decimal
        Get
            ' When totals are built from several figures, add only those whose Specified flag is
            ' True if absent figures must not count as zero.
            Return Me.q03AB02082Field
        End Get
        Set
            Me.q03AB02082Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02082Specified() As Boolean
        Get
            Return Me.q03AB02082FieldSpecified
        End Get
        Set
            Me.q03AB02082FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0209-1")>  _
    Public Property Q03AB02091() As Decimal
        Get
            ' Decimal division by zero, such as 1D / 0D, throws DivideByZeroException before any
            ' assignment, so this property cannot hold an infinity or NaN.
            Return Me.q03AB02091Field
        End Get
        Set
            Me.q03AB02091Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02091Specified() As Boolean
        Get
            Return Me.q03AB02091FieldSpecified
        End Get
        Set
            Me.q03AB02091FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0209-2")>  _
    Public Property Q03AB02092() As Decimal
        Get
            ' Decimal.Truncate(9.99D) assigned here stores 9, dropping the fraction instead of
            ' rounding it.
            Return Me.q03AB02092Field
        End Get
        Set
            Me.q03AB02092Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02092Specified() As Boolean
        Get
            Return Me.q03AB02092FieldSpecified
        End Get
        Set
            Me.q03AB02092FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0210-1")>  _
    Public Property Q03AB02101() As Decimal
        Get
            ' Multiplying large Decimals can overflow: 1E20D times 1E10D exceeds the range and
            ' throws OverflowException before this setter runs.
            Return Me.q03AB02101Field
        End Get
        Set
            Me.q03AB02101Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02101Specified() As Boolean
        Get
            Return Me.q03AB02101FieldSpecified
        End Get
        Set
            Me.q03AB02101FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0210-2")>  _
    Public Property Q03AB02102() As Decimal
        Get
            ' Very small products round to zero. 1E-16 times 1E-16 gives 1E-32, beyond the 28
            ' decimals Decimal keeps, so 0 is stored.
            Return Me.q03AB02102Field
        End Get
        Set
            Me.q03AB02102Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02102Specified() As Boolean
        Get
            Return Me.q03AB02102FieldSpecified
        End Get
        Set
            Me.q03AB02102FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0211-1")>  _
    Public Property Q03AB02111() As Decimal
        Get
            ' Multiplication adds scale, so 1.10D * 2D stores 2.20 and keeps two decimals in the
            ' XML.
            Return Me.q03AB02111Field
        End Get
        Set
            Me.q03AB02111Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02111Specified() As Boolean
        Get
            Return Me.q03AB02111FieldSpecified
        End Get
        Set
            Me.q03AB02111FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0211-2")>  _
    Public Property Q03AB02112() As Decimal
        Get
            ' Addition keeps the larger scale: 1.5D + 2.25D stores 3.75, and 1.50D + 2D stores
            ' 3.50.
            Return Me.q03AB02112Field
        End Get
        Set
            Me.q03AB02112Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02112Specified() As Boolean
        Get
            Return Me.q03AB02112FieldSpecified
        End Get
        Set
            Me.q03AB02112FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0212-1")>  _
    Public Property Q03AB02121() As Decimal
        Get
            ' Returns the -1 figure of the last Q03A row, independent of its -2 partner and of its
            ' own flag.
            Return Me.q03AB02121Field
        End Get
        Set
            Me.q03AB02121Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02121Specified() As Boolean
        Get
            Return Me.q03AB02121FieldSpecified
        End Get
        Set
            Me.q03AB02121FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0212-2")>  _
    Public Property Q03AB02122() As Decimal
        Get
            ' Last value property of the class, closing the Q03A group with element Q03A-B0212-2.
            Return Me.q03AB02122Field
        End Get
        Set
            Me.q03AB02122Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02122Specified() As Boolean
        Get
            ' Serialize only reads the flags and never resets them. The same object can be
            ' serialized repeatedly and emits the same set of elements each time.
            Return Me.q03AB02122FieldSpecified
        End Get
        Set
            ' Like every flag here, this accepts True or False at any time. The state in force
            ' when Serialize runs alone decides whether Q03A-B0212-2 is written.
            Me.q03AB02122FieldSpecified = value
        End Set
    End Property
    
End Class
