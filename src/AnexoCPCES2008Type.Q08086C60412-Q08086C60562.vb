' Holds a run of optional decimal amounts so that XmlSerializer can read and write them as
' elements named Q08-086-C6041-3 through Q08-086-C6056-2. Each amount is a Decimal property bound
' to one element name and paired with a Boolean property ending in Specified. XmlSerializer reads
' that flag to decide whether to write the element, and sets it to True when it finds the element
' on read. The two halves of a pair share only a naming rule, so setting an amount never raises
' its flag and callers must set both. Option Strict Off permits implicit narrowing conversions and
' late binding, while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Partial Public Class AnexoCPCES2008Type
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60412Specified() As Boolean
        Get
            ' Returns the flag as last stored. A new instance starts at False, the Boolean
            ' default, so XmlSerializer leaves out the member with the same base name until
            ' something sets this to True.
            Return Me.q08086C60412FieldSpecified
        End Get
        Set
            ' Deserialize calls this setter with True when it reads the matching element. Before
            ' serializing, callers set it themselves. Setting it to False drops the element from
            ' output but does not clear any stored amount.
            Me.q08086C60412FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6041-3")>  _
    Public Property Q08086C60413() As Decimal
        Get
            ' Returns the stored amount even while Q08086C60413Specified is False, so this getter
            ' alone cannot tell an absent element from an explicit zero. An untouched instance
            ' returns 0D.
            Return Me.q08086C60413Field
        End Get
        Set
            ' Stores the amount without raising Q08086C60413Specified. For example, if 250.75 is
            ' assigned and the flag is still False when the object is serialized, no
            ' Q08-086-C6041-3 element is written.
            Me.q08086C60413Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60413Specified() As Boolean
        Get
            ' XmlIgnore keeps this flag itself out of the XML. It only decides whether
            ' Q08-086-C6041-3 is written, and after a read it is True exactly when that element
            ' was present.
            Return Me.q08086C60413FieldSpecified
        End Get
        Set
            ' Setting this to True when the amount was never assigned writes Q08-086-C6041-3 with
            ' the text 0, because the amount still holds the Decimal default.
            Me.q08086C60413FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6041-4")>  _
    Public Property Q08086C60414() As Decimal
        Get
            ' Each element name is the property name with its hyphens restored. Removing the three
            ' hyphens from Q08-086-C6041-4 gives Q08086C60414, and every pair below follows the
            ' same rule.
            Return Me.q08086C60414Field
        End Get
        Set
            ' No range check is made. Negative amounts and values with up to 28 decimal places are
            ' stored as given, and the serializer writes whatever is held here.
            Me.q08086C60414Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60414Specified() As Boolean
        Get
            ' Decimal cannot hold Nothing, so this Boolean is the only record that Q08-086-C6041-4
            ' was absent rather than zero.
            Return Me.q08086C60414FieldSpecified
        End Get
        Set
            Me.q08086C60414FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6041-5")>  _
    Public Property Q08086C60415() As Decimal
        Get
            ' XmlSerializer formats this Decimal with the invariant culture. The amount 1234.5 is
            ' therefore written as 1234.5 with a dot, even when the running culture uses a comma
            ' as its decimal separator.
            Return Me.q08086C60415Field
        End Get
        Set
            ' Under Option Strict Off, an assignment such as x.Q08086C60415 = "abc" compiles but
            ' throws InvalidCastException at run time, because the String is converted to Decimal
            ' implicitly.
            Me.q08086C60415Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60415Specified() As Boolean
        Get
            Return Me.q08086C60415FieldSpecified
        End Get
        Set
            ' Under Option Strict Off, an Integer assigned here converts to Boolean: 0 gives
            ' False, and any other value, such as 1 or -1, gives True.
            Me.q08086C60415FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6041-6")>  _
    Public Property Q08086C60416() As Decimal
        Get
            ' Decimal keeps its scale. The values 12.50 and 12.5 compare equal in code but are
            ' written as 12.50 and 12.5, so trailing zeros reach Q08-086-C6041-6 exactly as
            ' stored.
            Return Me.q08086C60416Field
        End Get
        Set
            Me.q08086C60416Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60416Specified() As Boolean
        Get
            ' After Deserialize, check this flag before relying on Q08086C60416. A False flag with
            ' a 0 amount means the element never appeared in the input.
            Return Me.q08086C60416FieldSpecified
        End Get
        Set
            Me.q08086C60416FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6042-1")>  _
    Public Property Q08086C60421() As Decimal
        Get
            ' Row C6042 has all six suffixes, from Q08-086-C6042-1 to Q08-086-C6042-6. Each is a
            ' separate element with its own flag, independent of the others.
            Return Me.q08086C60421Field
        End Get
        Set
            ' Assigning here changes no other amount or flag. Each member in this class block
            ' reads or writes only its own field.
            Me.q08086C60421Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60421Specified() As Boolean
        Get
            ' If the input holds this element with no text, the empty string does not parse as
            ' Decimal. Deserialize then throws InvalidOperationException instead of setting this
            ' flag to True.
            Return Me.q08086C60421FieldSpecified
        End Get
        Set
            Me.q08086C60421FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6042-2")>  _
    Public Property Q08086C60422() As Decimal
        Get
            ' XML names are case-sensitive, so only the exact spelling Q08-086-C6042-2 binds here.
            ' A differently cased element is treated as unknown, and this amount stays at 0.
            Return Me.q08086C60422Field
        End Get
        Set
            ' Text above Decimal's maximum of 79,228,162,514,264,337,593,543,950,335 never reaches
            ' this setter. Parsing fails first, and Deserialize throws.
            Me.q08086C60422Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60422Specified() As Boolean
        Get
            ' The serializer checks this getter for each object it writes. True writes
            ' Q08-086-C6042-2 with the current amount, False skips it, and neighbouring elements
            ' are not affected.
            Return Me.q08086C60422FieldSpecified
        End Get
        Set
            Me.q08086C60422FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6042-3")>  _
    Public Property Q08086C60423() As Decimal
        Get
            ' Text such as 1E3 or 1,000 is rejected when this element is read. XmlSerializer
            ' parses Decimal through XmlConvert, which accepts only a sign, digits, a decimal
            ' point and surrounding whitespace.
            Return Me.q08086C60423Field
        End Get
        Set
            ' This setter only copies the value. Arithmetic done before the assignment, such as
            ' adding two amounts near the Decimal maximum, throws OverflowException in the caller.
            Me.q08086C60423Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60423Specified() As Boolean
        Get
            ' When copying data between two instances, copy this flag along with Q08086C60423.
            ' Otherwise the target leaves out Q08-086-C6042-3 even though the amount matches.
            Return Me.q08086C60423FieldSpecified
        End Get
        Set
            Me.q08086C60423FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6042-4")>  _
    Public Property Q08086C60424() As Decimal
        Get
            ' Returns a copy of the Decimal, which is a value type, so changing the returned value
            ' has no effect on the stored amount until the result is assigned back.
            Return Me.q08086C60424Field
        End Get
        Set
            ' A compound statement such as x.Q08086C60424 += 1 calls the getter and then this
            ' setter. An amount of 10 becomes 11, and Q08086C60424Specified keeps its previous
            ' value.
            Me.q08086C60424Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60424Specified() As Boolean
        Get
            Return Me.q08086C60424FieldSpecified
        End Get
        Set
            ' The order of the two assignments does not matter. The flag is read only at
            ' serialization time, so setting it before or after the amount gives the same output.
            Me.q08086C60424FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6042-5")>  _
    Public Property Q08086C60425() As Decimal
        Get
            ' The attribute gives no Order, so where Q08-086-C6042-5 appears among its sibling
            ' elements depends on the member order the serializer discovers. Moving this property
            ' can shift that position.
            Return Me.q08086C60425Field
        End Get
        Set
            Me.q08086C60425Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60425Specified() As Boolean
        Get
            Return Me.q08086C60425FieldSpecified
        End Get
        Set
            ' Clearing this to False is how a caller removes Q08-086-C6042-5 from the next output
            ' without changing the amount. Setting it to True again writes the same value.
            Me.q08086C60425FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6042-6")>  _
    Public Property Q08086C60426() As Decimal
        Get
            ' Reads Q08086C60426 with no side effects, so the getter can be called any number of
            ' times while building output or checking totals.
            Return Me.q08086C60426Field
        End Get
        Set
            Me.q08086C60426Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60426Specified() As Boolean
        Get
            ' For Q08-086-C6042-6, False and True are the only states. A round trip keeps them: an
            ' element written with 0 reads back as amount 0 with the flag True.
            Return Me.q08086C60426FieldSpecified
        End Get
        Set
            Me.q08086C60426FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6043-1")>  _
    Public Property Q08086C60431() As Decimal
        Get
            ' Row C6043 repeats the full set of six suffixes. Q08-086-C6043-1 binds to this
            ' property and to no other member.
            Return Me.q08086C60431Field
        End Get
        Set
            ' A zero assigned here is a real zero only once Q08086C60431Specified is True. Without
            ' the flag it looks the same as a value never supplied.
            Me.q08086C60431Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60431Specified() As Boolean
        Get
            ' The serializer decides to write or skip Q08-086-C6043-1 only from this Boolean, not
            ' from the amount. A nonzero amount with a False flag is still left out.
            Return Me.q08086C60431FieldSpecified
        End Get
        Set
            Me.q08086C60431FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6043-2")>  _
    Public Property Q08086C60432() As Decimal
        Get
            ' If the input holds Q08-086-C6043-2 with the text -0.00, the element is parsed and
            ' stored. The value keeps its scale and compares equal to 0.
            Return Me.q08086C60432Field
        End Get
        Set
            Me.q08086C60432Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60432Specified() As Boolean
        Get
            Return Me.q08086C60432FieldSpecified
        End Get
        Set
            ' XmlSerializer raises this flag to True on read only when the element is present. If
            ' the element is missing, the flag keeps whatever the new instance started with, which
            ' is False.
            Me.q08086C60432FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6043-3")>  _
    Public Property Q08086C60433() As Decimal
        Get
            ' The text 3.333 in Q08-086-C6043-3 is read as exactly 3.333, with no binary rounding,
            ' because Decimal stores base-ten digits.
            Return Me.q08086C60433Field
        End Get
        Set
            Me.q08086C60433Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60433Specified() As Boolean
        Get
            ' Derived figures calculated from Q08086C60433 should also check this flag. An absent
            ' element yields 0, which can quietly lower a sum.
            Return Me.q08086C60433FieldSpecified
        End Get
        Set
            Me.q08086C60433FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6043-4")>  _
    Public Property Q08086C60434() As Decimal
        Get
            ' Returns the amount for Q08-086-C6043-4 with no conversion. Any rounding must be done
            ' by the caller before assignment, because the getter does none.
            Return Me.q08086C60434Field
        End Get
        Set
            ' With Option Strict Off, a Double such as 0.1 assigned here converts to Decimal
            ' implicitly. The compiler does not flag the loss of binary precision.
            Me.q08086C60434Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60434Specified() As Boolean
        Get
            Return Me.q08086C60434FieldSpecified
        End Get
        Set
            ' Passing Nothing to this Boolean setter stores False, because VB converts Nothing to
            ' the type's default value. The element is then skipped on output.
            Me.q08086C60434FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6043-5")>  _
    Public Property Q08086C60435() As Decimal
        Get
            ' Q08-086-C6043-5 follows the same pairing as every element here: the Decimal stays in
            ' this property and presence stays in Q08086C60435Specified.
            Return Me.q08086C60435Field
        End Get
        Set
            Me.q08086C60435Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60435Specified() As Boolean
        Get
            Return Me.q08086C60435FieldSpecified
        End Get
        Set
            ' Set this to True together with the amount when building output from user input.
            ' Forgetting to do so is the usual reason a filled value does not appear in the XML.
            Me.q08086C60435FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6043-6")>  _
    Public Property Q08086C60436() As Decimal
        Get
            ' The last suffix of row C6043 has the same behavior as the first. The getter returns
            ' the stored value, or 0 if nothing was assigned or read.
            Return Me.q08086C60436Field
        End Get
        Set
            Me.q08086C60436Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60436Specified() As Boolean
        Get
            Return Me.q08086C60436FieldSpecified
        End Get
        Set
            ' Both the amount and this flag must be set for Q08-086-C6043-6 to be written. For
            ' example, amount 7 with flag True writes the element with the text 7.
            Me.q08086C60436FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6044-1")>  _
    Public Property Q08086C60441() As Decimal
        Get
            ' Row C6044 again has all six suffixes. Q08-086-C6044-1 reads and writes through this
            ' getter and the setter below.
            Return Me.q08086C60441Field
        End Get
        Set
            ' A round trip keeps an explicit zero. Amount 0 with flag True writes the element as
            ' 0, and reading that XML gives amount 0 with the flag True again.
            Me.q08086C60441Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60441Specified() As Boolean
        Get
            Return Me.q08086C60441FieldSpecified
        End Get
        Set
            Me.q08086C60441FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6044-2")>  _
    Public Property Q08086C60442() As Decimal
        Get
            ' An amount with 28 decimal places is written in full for Q08-086-C6044-2, because the
            ' invariant formatting keeps every stored digit of scale.
            Return Me.q08086C60442Field
        End Get
        Set
            Me.q08086C60442Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60442Specified() As Boolean
        Get
            Return Me.q08086C60442FieldSpecified
        End Get
        Set
            ' This setter takes any Boolean at any time. The flag is only read when Serialize
            ' runs, so setting it between two Serialize calls changes just the second output.
            Me.q08086C60442FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6044-3")>  _
    Public Property Q08086C60443() As Decimal
        Get
            ' Leading and trailing whitespace in the Q08-086-C6044-3 text, such as a newline
            ' around 15.2, is allowed when parsing, and the stored value is 15.2.
            Return Me.q08086C60443Field
        End Get
        Set
            Me.q08086C60443Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60443Specified() As Boolean
        Get
            Return Me.q08086C60443FieldSpecified
        End Get
        Set
            ' Resetting the object for reuse means setting this flag back to False and assigning 0
            ' to the amount. Neither change affects the other.
            Me.q08086C60443FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6044-4")>  _
    Public Property Q08086C60444() As Decimal
        Get
            ' Q08-086-C6044-4 binds to this property alone. An input element with a different
            ' suffix under the same row fills its own pair and leaves this one unchanged.
            Return Me.q08086C60444Field
        End Get
        Set
            Me.q08086C60444Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60444Specified() As Boolean
        Get
            Return Me.q08086C60444FieldSpecified
        End Get
        Set
            ' Tools that compare two instances for equality must compare this flag as well as the
            ' amount. Two zero amounts can still differ in whether the element exists.
            Me.q08086C60444FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6044-5")>  _
    Public Property Q08086C60445() As Decimal
        Get
            ' A leading plus sign, as in +8.5, is accepted when Q08-086-C6044-5 is read, because
            ' the sign is allowed. The stored amount is 8.5.
            Return Me.q08086C60445Field
        End Get
        Set
            Me.q08086C60445Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60445Specified() As Boolean
        Get
            Return Me.q08086C60445FieldSpecified
        End Get
        Set
            ' Boolean assignment only. No event or validation runs here, so nothing checks that
            ' the amount is nonzero when this is set to True.
            Me.q08086C60445FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6044-6")>  _
    Public Property Q08086C60446() As Decimal
        Get
            ' The last member of row C6044, Q08-086-C6044-6, returns its field unchanged, just
            ' like the other getters in the row.
            Return Me.q08086C60446Field
        End Get
        Set
            Me.q08086C60446Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60446Specified() As Boolean
        Get
            Return Me.q08086C60446FieldSpecified
        End Get
        Set
            ' XmlSerializer finds this flag by its name, Q08086C60446 followed by Specified.
            ' Renaming either property without the other breaks the link, and the amount is then
            ' always written.
            Me.q08086C60446FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6045-1")>  _
    Public Property Q08086C60451() As Decimal
        Get
            ' Row C6045 has all six suffixes. Q08-086-C6045-1 maps here through the hyphen-removal
            ' rule: Q08-086-C6045-1 becomes Q08086C60451.
            Return Me.q08086C60451Field
        End Get
        Set
            ' Assigning 1000 here and setting the flag writes the element as 1000, with no
            ' grouping separator. Reading 1,000 back would fail.
            Me.q08086C60451Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60451Specified() As Boolean
        Get
            Return Me.q08086C60451FieldSpecified
        End Get
        Set
            Me.q08086C60451FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6045-2")>  _
    Public Property Q08086C60452() As Decimal
        Get
            ' Values read for Q08-086-C6045-2 keep the scale written in the input. For example,
            ' 5.000 is stored with three decimal places and written back the same way.
            Return Me.q08086C60452Field
        End Get
        Set
            Me.q08086C60452Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60452Specified() As Boolean
        Get
            Return Me.q08086C60452FieldSpecified
        End Get
        Set
            ' If this flag is True after Deserialize, the input contained Q08-086-C6045-2 with a
            ' value that parsed. A parse failure throws instead of returning a partly filled
            ' object.
            Me.q08086C60452FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6045-3")>  _
    Public Property Q08086C60453() As Decimal
        Get
            ' Returns Q08086C60453 even when the flag says it is absent. Consumers that export
            ' totals must filter on Q08086C60453Specified themselves.
            Return Me.q08086C60453Field
        End Get
        Set
            Me.q08086C60453Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60453Specified() As Boolean
        Get
            Return Me.q08086C60453FieldSpecified
        End Get
        Set
            ' Default False on a new instance means serializing a freshly constructed object
            ' writes none of these Decimal elements.
            Me.q08086C60453FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6045-4")>  _
    Public Property Q08086C60454() As Decimal
        Get
            ' A large value such as 12345678901234567890.12 fits in Decimal and is stored and
            ' written without loss for Q08-086-C6045-4.
            Return Me.q08086C60454Field
        End Get
        Set
            Me.q08086C60454Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60454Specified() As Boolean
        Get
            Return Me.q08086C60454FieldSpecified
        End Get
        Set
            ' The serializer reads this flag but does not change it while writing. Serializing
            ' twice with the same state gives the same element set both times.
            Me.q08086C60454FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6045-5")>  _
    Public Property Q08086C60455() As Decimal
        Get
            ' Reading this property never changes Q08086C60455Specified. Only the setter below and
            ' the flag's own setter change state.
            Return Me.q08086C60455Field
        End Get
        Set
            Me.q08086C60455Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60455Specified() As Boolean
        Get
            ' Binding tools that display this class can show the flag as an ordinary Boolean.
            ' XmlIgnore affects XmlSerializer only, not other reflection-based consumers.
            Return Me.q08086C60455FieldSpecified
        End Get
        Set
            Me.q08086C60455FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6045-6")>  _
    Public Property Q08086C60456() As Decimal
        Get
            ' Q08-086-C6045-6 ends row C6045. Its amount is independent of the five amounts before
            ' it, and no sum of the row is calculated here.
            Return Me.q08086C60456Field
        End Get
        Set
            Me.q08086C60456Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60456Specified() As Boolean
        Get
            Return Me.q08086C60456FieldSpecified
        End Get
        Set
            ' Set this to True only when Q08086C60456 holds the value to send. Otherwise the
            ' default 0 is written as a real figure.
            Me.q08086C60456FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6046-1")>  _
    Public Property Q08086C60461() As Decimal
        Get
            ' Row C6046 once more covers suffixes 1 to 6. Q08-086-C6046-1 reads and writes through
            ' this member.
            Return Me.q08086C60461Field
        End Get
        Set
            Me.q08086C60461Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60461Specified() As Boolean
        Get
            Return Me.q08086C60461FieldSpecified
        End Get
        Set
            ' On read, this flag becomes True when Q08-086-C6046-1 is present, even if its value
            ' is 0. That separates a reported zero from no report.
            Me.q08086C60461FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6046-2")>  _
    Public Property Q08086C60462() As Decimal
        Get
            ' Amounts are not rounded here. An amount of 2.345 stays 2.345 in Q08-086-C6046-2, and
            ' any rounding to two places must happen before assignment.
            Return Me.q08086C60462Field
        End Get
        Set
            Me.q08086C60462Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60462Specified() As Boolean
        Get
            Return Me.q08086C60462FieldSpecified
        End Get
        Set
            ' Late binding allowed by Option Strict Off means an Object holding True can be
            ' assigned here. A non-Boolean Object holding the string "x" fails at run time with
            ' InvalidCastException.
            Me.q08086C60462FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6046-3")>  _
    Public Property Q08086C60463() As Decimal
        Get
            ' Q08-086-C6046-3 follows the same read and write path as the rest: parse through
            ' XmlConvert on read, invariant formatting on write.
            Return Me.q08086C60463Field
        End Get
        Set
            Me.q08086C60463Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60463Specified() As Boolean
        Get
            Return Me.q08086C60463FieldSpecified
        End Get
        Set
            ' Leaving this False keeps Q08-086-C6046-3 out of the document completely. No empty
            ' element and no nil marker is written in its place.
            Me.q08086C60463FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6046-4")>  _
    Public Property Q08086C60464() As Decimal
        Get
            ' The getter has no lock. Calls from several threads see whatever value was last
            ' written to the field.
            Return Me.q08086C60464Field
        End Get
        Set
            Me.q08086C60464Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60464Specified() As Boolean
        Get
            Return Me.q08086C60464FieldSpecified
        End Get
        Set
            ' Flag for Q08-086-C6046-4. XmlSerializer sets it only to True on read, so a stale
            ' True from earlier use of the object is never reset by parsing.
            Me.q08086C60464FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6046-5")>  _
    Public Property Q08086C60465() As Decimal
        Get
            ' Any Decimal is accepted for Q08-086-C6046-5, including the minimum of
            ' -79,228,162,514,264,337,593,543,950,335.
            Return Me.q08086C60465Field
        End Get
        Set
            Me.q08086C60465Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60465Specified() As Boolean
        Get
            Return Me.q08086C60465FieldSpecified
        End Get
        Set
            ' For output, True means the element is written even if the amount equals its default.
            Me.q08086C60465FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6046-6")>  _
    Public Property Q08086C60466() As Decimal
        Get
            ' Q08-086-C6046-6 is the final full-row element before the pattern changes. The rows
            ' that follow carry fewer suffixes.
            Return Me.q08086C60466Field
        End Get
        Set
            Me.q08086C60466Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60466Specified() As Boolean
        Get
            Return Me.q08086C60466FieldSpecified
        End Get
        Set
            ' The setter for the C6046-6 flag stores the value directly and raises no change
            ' notice, so bound UIs are not told when it changes.
            Me.q08086C60466FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6047-2")>  _
    Public Property Q08086C60472() As Decimal
        Get
            ' Row C6047 has only suffixes 2, 3 and 6. Q08-086-C6047-2 is its first element here,
            ' and the same three-suffix pattern repeats through row C6052.
            Return Me.q08086C60472Field
        End Get
        Set
            Me.q08086C60472Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60472Specified() As Boolean
        Get
            Return Me.q08086C60472FieldSpecified
        End Get
        Set
            ' If an input contains Q08-086-C6047-1, it does not bind to any member in this block.
            ' This flag and its neighbours are not affected by it.
            Me.q08086C60472FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6047-3")>  _
    Public Property Q08086C60473() As Decimal
        Get
            ' Q08-086-C6047-3 uses the same invariant parse and format as every element here. For
            ' example, the text 42.10 is stored with scale two and written as 42.10.
            Return Me.q08086C60473Field
        End Get
        Set
            Me.q08086C60473Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60473Specified() As Boolean
        Get
            Return Me.q08086C60473FieldSpecified
        End Get
        Set
            ' In the three-suffix rows, each of the three flags is still separate. Setting the
            ' C6047-3 flag does not imply anything about C6047-2 or C6047-6.
            Me.q08086C60473FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6047-6")>  _
    Public Property Q08086C60476() As Decimal
        Get
            ' Suffix 6 comes right after suffix 3 in these rows, so Q08-086-C6047-6 is the last
            ' element of row C6047.
            Return Me.q08086C60476Field
        End Get
        Set
            Me.q08086C60476Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60476Specified() As Boolean
        Get
            Return Me.q08086C60476FieldSpecified
        End Get
        Set
            ' Set this to True to write Q08-086-C6047-6. With it False, row C6047 writes at most
            ' two elements.
            Me.q08086C60476FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6048-2")>  _
    Public Property Q08086C60482() As Decimal
        Get
            ' Row C6048 repeats the suffixes 2, 3 and 6. Removing the hyphens from Q08-086-C6048-2
            ' gives this property name, Q08086C60482.
            Return Me.q08086C60482Field
        End Get
        Set
            Me.q08086C60482Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60482Specified() As Boolean
        Get
            Return Me.q08086C60482FieldSpecified
        End Get
        Set
            ' A False flag here omits Q08-086-C6048-2 even though the row's other two elements may
            ' be written, so rows can be partly filled.
            Me.q08086C60482FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6048-3")>  _
    Public Property Q08086C60483() As Decimal
        Get
            ' The getter for Q08-086-C6048-3 returns the field directly. Repeated reads without a
            ' set always give the same value.
            Return Me.q08086C60483Field
        End Get
        Set
            Me.q08086C60483Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60483Specified() As Boolean
        Get
            Return Me.q08086C60483FieldSpecified
        End Get
        Set
            Me.q08086C60483FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6048-6")>  _
    Public Property Q08086C60486() As Decimal
        Get
            ' Q08-086-C6048-6 closes row C6048. Its value is stored as given, with no link to the
            ' C6048-2 and C6048-3 amounts.
            Return Me.q08086C60486Field
        End Get
        Set
            Me.q08086C60486Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60486Specified() As Boolean
        Get
            Return Me.q08086C60486FieldSpecified
        End Get
        Set
            ' XmlIgnore prevents a separate Q08086C60486Specified element from appearing in the
            ' output. Only the flag's effect on Q08-086-C6048-6 is visible.
            Me.q08086C60486FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6049-2")>  _
    Public Property Q08086C60492() As Decimal
        Get
            ' Row C6049 continues the 2, 3 and 6 pattern. Q08-086-C6049-2 binds here.
            Return Me.q08086C60492Field
        End Get
        Set
            Me.q08086C60492Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60492Specified() As Boolean
        Get
            Return Me.q08086C60492FieldSpecified
        End Get
        Set
            ' Deserialize sets this flag to True only when it reads Q08-086-C6049-2. Otherwise the
            ' flag keeps its constructed default of False.
            Me.q08086C60492FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6049-3")>  _
    Public Property Q08086C60493() As Decimal
        Get
            ' An amount of 0.5 assigned to Q08-086-C6049-3 is written as 0.5, with the leading
            ' zero, under invariant formatting.
            Return Me.q08086C60493Field
        End Get
        Set
            Me.q08086C60493Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60493Specified() As Boolean
        Get
            Return Me.q08086C60493FieldSpecified
        End Get
        Set
            Me.q08086C60493FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6049-6")>  _
    Public Property Q08086C60496() As Decimal
        Get
            ' The last element of row C6049 is Q08-086-C6049-6. Like every amount here, it returns
            ' 0 until it is assigned or read.
            Return Me.q08086C60496Field
        End Get
        Set
            Me.q08086C60496Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60496Specified() As Boolean
        Get
            Return Me.q08086C60496FieldSpecified
        End Get
        Set
            ' Together with the amount, this flag fully describes Q08-086-C6049-6. No other member
            ' affects whether it is written.
            Me.q08086C60496FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6050-2")>  _
    Public Property Q08086C60502() As Decimal
        Get
            ' Row C6050 keeps the suffixes 2, 3 and 6. Q08-086-C6050-2 is read and written through
            ' this pair.
            Return Me.q08086C60502Field
        End Get
        Set
            Me.q08086C60502Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60502Specified() As Boolean
        Get
            Return Me.q08086C60502FieldSpecified
        End Get
        Set
            ' Changing this flag after building an XML string does not change that string. It
            ' affects only later Serialize calls.
            Me.q08086C60502FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6050-3")>  _
    Public Property Q08086C60503() As Decimal
        Get
            ' The text .75 for Q08-086-C6050-3, with no leading digit, is accepted by the Decimal
            ' parser and stored as 0.75.
            Return Me.q08086C60503Field
        End Get
        Set
            Me.q08086C60503Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60503Specified() As Boolean
        Get
            Return Me.q08086C60503FieldSpecified
        End Get
        Set
            Me.q08086C60503FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6050-6")>  _
    Public Property Q08086C60506() As Decimal
        Get
            ' Q08-086-C6050-6 ends row C6050. Its getter and setter behave the same as the getters
            ' and setters in the rows before it.
            Return Me.q08086C60506Field
        End Get
        Set
            Me.q08086C60506Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60506Specified() As Boolean
        Get
            Return Me.q08086C60506FieldSpecified
        End Get
        Set
            ' If Q08086C60506 is set but this flag is False, the value is kept in memory, but it
            ' is lost from the output of this object.
            Me.q08086C60506FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6051-2")>  _
    Public Property Q08086C60512() As Decimal
        Get
            ' Row C6051 again has suffixes 2, 3 and 6, starting with Q08-086-C6051-2.
            Return Me.q08086C60512Field
        End Get
        Set
            Me.q08086C60512Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60512Specified() As Boolean
        Get
            Return Me.q08086C60512FieldSpecified
        End Get
        Set
            ' When the input lacks Q08-086-C6051-2, this flag stays False after the read, and the
            ' amount stays 0.
            Me.q08086C60512FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6051-3")>  _
    Public Property Q08086C60513() As Decimal
        Get
            ' A negative value such as -150.25 is allowed for Q08-086-C6051-3 and is written with
            ' a leading minus sign.
            Return Me.q08086C60513Field
        End Get
        Set
            Me.q08086C60513Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60513Specified() As Boolean
        Get
            Return Me.q08086C60513FieldSpecified
        End Get
        Set
            Me.q08086C60513FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6051-6")>  _
    Public Property Q08086C60516() As Decimal
        Get
            ' Q08-086-C6051-6 is the last element of row C6051, and its value is independent of
            ' the other amounts.
            Return Me.q08086C60516Field
        End Get
        Set
            Me.q08086C60516Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60516Specified() As Boolean
        Get
            Return Me.q08086C60516FieldSpecified
        End Get
        Set
            Me.q08086C60516FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6052-2")>  _
    Public Property Q08086C60522() As Decimal
        Get
            ' Row C6052 is the last of the three-suffix rows, starting with Q08-086-C6052-2.
            Return Me.q08086C60522Field
        End Get
        Set
            Me.q08086C60522Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60522Specified() As Boolean
        Get
            Return Me.q08086C60522FieldSpecified
        End Get
        Set
            ' Flag for Q08-086-C6052-2. Setting it to True with the amount never assigned writes
            ' the text 0.
            Me.q08086C60522FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6052-3")>  _
    Public Property Q08086C60523() As Decimal
        Get
            ' Q08-086-C6052-3 is parsed on read with the invariant culture. The text 3,5 fails and
            ' makes Deserialize throw, whatever the local settings.
            Return Me.q08086C60523Field
        End Get
        Set
            Me.q08086C60523Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60523Specified() As Boolean
        Get
            Return Me.q08086C60523FieldSpecified
        End Get
        Set
            Me.q08086C60523FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6052-6")>  _
    Public Property Q08086C60526() As Decimal
        Get
            ' Q08-086-C6052-6 ends the run of short rows. From row C6053 on, the suffixes return
            ' to the full 1 to 6.
            Return Me.q08086C60526Field
        End Get
        Set
            Me.q08086C60526Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60526Specified() As Boolean
        Get
            Return Me.q08086C60526FieldSpecified
        End Get
        Set
            ' Because this Boolean is separate from the amount, a caller can send Q08-086-C6052-6
            ' as an explicit 0 by setting it to True.
            Me.q08086C60526FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6053-1")>  _
    Public Property Q08086C60531() As Decimal
        Get
            ' Row C6053 again has all six suffixes, with Q08-086-C6053-1 mapped to this member by
            ' removing the hyphens.
            Return Me.q08086C60531Field
        End Get
        Set
            Me.q08086C60531Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60531Specified() As Boolean
        Get
            Return Me.q08086C60531FieldSpecified
        End Get
        Set
            ' Flag for Q08-086-C6053-1. True on read means the element was present and parsed.
            ' False means it was missing.
            Me.q08086C60531FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6053-2")>  _
    Public Property Q08086C60532() As Decimal
        Get
            ' Assigning the result of a division, such as 10 / 3 under Option Strict Off, stores
            ' the Double converted to Decimal. The digits kept depend on that conversion, not on
            ' this setter.
            Return Me.q08086C60532Field
        End Get
        Set
            Me.q08086C60532Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60532Specified() As Boolean
        Get
            Return Me.q08086C60532FieldSpecified
        End Get
        Set
            Me.q08086C60532FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6053-3")>  _
    Public Property Q08086C60533() As Decimal
        Get
            ' Q08-086-C6053-3 returns its stored Decimal unchanged. A value that was never set
            ' reads as 0, just like a value of 0 that was read from XML.
            Return Me.q08086C60533Field
        End Get
        Set
            Me.q08086C60533Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60533Specified() As Boolean
        Get
            Return Me.q08086C60533FieldSpecified
        End Get
        Set
            ' The flag for Q08-086-C6053-3 stays as set until changed. Neither setting nor reading
            ' the amount resets it.
            Me.q08086C60533FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6053-4")>  _
    Public Property Q08086C60534() As Decimal
        Get
            ' The amount for Q08-086-C6053-4 keeps both sign and scale exactly, so -0.10 is
            ' written back as -0.10.
            Return Me.q08086C60534Field
        End Get
        Set
            Me.q08086C60534Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60534Specified() As Boolean
        Get
            Return Me.q08086C60534FieldSpecified
        End Get
        Set
            Me.q08086C60534FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6053-5")>  _
    Public Property Q08086C60535() As Decimal
        Get
            ' Q08-086-C6053-5 follows the standard pairing. The amount is read here, and whether
            ' it is present is read from Q08086C60535Specified.
            Return Me.q08086C60535Field
        End Get
        Set
            Me.q08086C60535Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60535Specified() As Boolean
        Get
            Return Me.q08086C60535FieldSpecified
        End Get
        Set
            Me.q08086C60535FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6053-6")>  _
    Public Property Q08086C60536() As Decimal
        Get
            ' Q08-086-C6053-6 closes row C6053. Its amount is stored on its own, with no check
            ' against the other amounts in the row.
            Return Me.q08086C60536Field
        End Get
        Set
            Me.q08086C60536Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60536Specified() As Boolean
        Get
            Return Me.q08086C60536FieldSpecified
        End Get
        Set
            ' Output includes Q08-086-C6053-6 only while this is True. The amount alone never
            ' brings the element back.
            Me.q08086C60536FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6054-1")>  _
    Public Property Q08086C60541() As Decimal
        Get
            ' Row C6054 has all six suffixes. Q08-086-C6054-1 binds here through the
            ' hyphen-removal rule.
            Return Me.q08086C60541Field
        End Get
        Set
            Me.q08086C60541Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60541Specified() As Boolean
        Get
            Return Me.q08086C60541FieldSpecified
        End Get
        Set
            Me.q08086C60541FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6054-2")>  _
    Public Property Q08086C60542() As Decimal
        Get
            ' Q08-086-C6054-2 returns 0 on a new instance. Check Q08086C60542Specified to tell
            ' that default apart from a reported zero.
            Return Me.q08086C60542Field
        End Get
        Set
            Me.q08086C60542Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60542Specified() As Boolean
        Get
            Return Me.q08086C60542FieldSpecified
        End Get
        Set
            Me.q08086C60542FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6054-3")>  _
    Public Property Q08086C60543() As Decimal
        Get
            Return Me.q08086C60543Field
        End Get
        Set
            ' The assignment stores the value as given. For example, 99.999 stays 99.999 in
            ' Q08-086-C6054-3 and is not rounded to 100.00.
            Me.q08086C60543Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60543Specified() As Boolean
        Get
            Return Me.q08086C60543FieldSpecified
        End Get
        Set
            Me.q08086C60543FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6054-4")>  _
    Public Property Q08086C60544() As Decimal
        Get
            ' Q08-086-C6054-4 is read through XmlConvert, so digits with surrounding spaces parse,
            ' but a currency symbol in the text makes Deserialize throw.
            Return Me.q08086C60544Field
        End Get
        Set
            Me.q08086C60544Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60544Specified() As Boolean
        Get
            Return Me.q08086C60544FieldSpecified
        End Get
        Set
            Me.q08086C60544FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6054-5")>  _
    Public Property Q08086C60545() As Decimal
        Get
            ' Q08-086-C6054-5 uses the same stored-value semantics as its row. The getter has no
            ' side effects and the setter does no checks.
            Return Me.q08086C60545Field
        End Get
        Set
            Me.q08086C60545Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60545Specified() As Boolean
        Get
            Return Me.q08086C60545FieldSpecified
        End Get
        Set
            Me.q08086C60545FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6054-6")>  _
    Public Property Q08086C60546() As Decimal
        Get
            ' Q08-086-C6054-6 ends row C6054. Its flag and amount can be set in either order
            ' before serializing.
            Return Me.q08086C60546Field
        End Get
        Set
            Me.q08086C60546Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60546Specified() As Boolean
        Get
            Return Me.q08086C60546FieldSpecified
        End Get
        Set
            Me.q08086C60546FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6055-1")>  _
    Public Property Q08086C60551() As Decimal
        Get
            ' Row C6055 has all six suffixes, starting at Q08-086-C6055-1.
            Return Me.q08086C60551Field
        End Get
        Set
            Me.q08086C60551Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60551Specified() As Boolean
        Get
            Return Me.q08086C60551FieldSpecified
        End Get
        Set
            Me.q08086C60551FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6055-2")>  _
    Public Property Q08086C60552() As Decimal
        Get
            ' If Q08-086-C6055-2 holds the text 0 in the input, the amount reads as 0 and
            ' Q08086C60552Specified becomes True, keeping an explicit zero.
            Return Me.q08086C60552Field
        End Get
        Set
            Me.q08086C60552Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60552Specified() As Boolean
        Get
            Return Me.q08086C60552FieldSpecified
        End Get
        Set
            Me.q08086C60552FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6055-3")>  _
    Public Property Q08086C60553() As Decimal
        Get
            ' A copy made field by field must carry the amount for Q08-086-C6055-3 and its flag
            ' together, or the copy's XML output will differ.
            Return Me.q08086C60553Field
        End Get
        Set
            Me.q08086C60553Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60553Specified() As Boolean
        Get
            Return Me.q08086C60553FieldSpecified
        End Get
        Set
            Me.q08086C60553FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6055-4")>  _
    Public Property Q08086C60554() As Decimal
        Get
            ' Q08-086-C6055-4 returns the held Decimal. The getter does no formatting, because
            ' formatting happens only when XmlSerializer writes.
            Return Me.q08086C60554Field
        End Get
        Set
            Me.q08086C60554Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60554Specified() As Boolean
        Get
            Return Me.q08086C60554FieldSpecified
        End Get
        Set
            Me.q08086C60554FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6055-5")>  _
    Public Property Q08086C60555() As Decimal
        Get
            ' Q08-086-C6055-5 accepts any Decimal in its setter. Input text outside the Decimal
            ' range is rejected earlier, during parsing.
            Return Me.q08086C60555Field
        End Get
        Set
            Me.q08086C60555Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60555Specified() As Boolean
        Get
            Return Me.q08086C60555FieldSpecified
        End Get
        Set
            Me.q08086C60555FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6055-6")>  _
    Public Property Q08086C60556() As Decimal
        Get
            ' Q08-086-C6055-6 is the last full-row element. The file then finishes with two
            ' members of row C6056.
            Return Me.q08086C60556Field
        End Get
        Set
            Me.q08086C60556Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60556Specified() As Boolean
        Get
            Return Me.q08086C60556FieldSpecified
        End Get
        Set
            Me.q08086C60556FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6056-1")>  _
    Public Property Q08086C60561() As Decimal
        Get
            ' Row C6056 has only suffixes 1 and 2. Q08-086-C6056-1 binds to this property.
            Return Me.q08086C60561Field
        End Get
        Set
            Me.q08086C60561Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60561Specified() As Boolean
        Get
            Return Me.q08086C60561FieldSpecified
        End Get
        Set
            ' Flag for Q08-086-C6056-1. A new instance starts at False, so the element is left out
            ' until this is set to True.
            Me.q08086C60561FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6056-2")>  _
    Public Property Q08086C60562() As Decimal
        Get
            ' Q08-086-C6056-2 is the last element name in this block. Removing its hyphens gives
            ' Q08086C60562, the name of this property.
            Return Me.q08086C60562Field
        End Get
        Set
            Me.q08086C60562Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08086C60562Specified() As Boolean
        Get
            ' Reports whether Q08-086-C6056-2 was read or should be written. The value is used
            ' only by XmlSerializer and by callers that check it.
            Return Me.q08086C60562FieldSpecified
        End Get
        Set
            ' Stores the flag for the last amount here. Like every flag in this class block, it
            ' does not touch the amount or any other member.
            Me.q08086C60562FieldSpecified = value
        End Set
    End Property
    
End Class
