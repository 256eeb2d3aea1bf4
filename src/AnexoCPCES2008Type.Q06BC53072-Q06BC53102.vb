' Maps a block of numeric answers in the XML document onto properties of AnexoCPCES2008Type, so
' that XmlSerializer can read and write them. Each value property carries an XmlElementAttribute
' that names its hyphenated element. Most values are paired with a Boolean Specified property
' marked XmlIgnore. XmlSerializer checks that flag to decide whether to write the element, and
' sets it to True when it reads the element. Getters and setters only return and store their
' backing fields, with no validation, rounding or cross-checks, so callers must set a value and
' then its flag. Elements ending in -1-1, -1-2 and -1-3 hold Short numbers, and the rest hold
' Decimal.
Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5307-2")> _
    Public Property Q06BC53072() As Decimal
        Get
            ' Returns the stored value even when Q06BC53072Specified is False. If the Q06B-C5307-2
            ' element was missing from the parsed XML, this reads back as the Decimal default 0,
            ' and only the flag tells that apart from an explicit zero.
            Return Me.q06BC53072Field
        End Get
        Set(value As Decimal)
            ' Stores the value only and leaves Q06BC53072Specified untouched. For example, setting
            ' 150.25 with the flag still False makes XmlSerializer omit Q06B-C5307-2 entirely.
            ' Setting the flag to True as well yields <Q06B-C5307-2>150.25</Q06B-C5307-2>.
            Me.q06BC53072Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53072Specified() As Boolean
        Get
            ' XmlSerializer finds this property through its name-plus-Specified convention and
            ' reads it before writing Q06B-C5307-2. False suppresses the element, and True emits
            ' it with the current value of Q06BC53072.
            Return Me.q06BC53072FieldSpecified
        End Get
        Set(value As Boolean)
            ' During deserialization, XmlSerializer calls this setter with True when it meets the
            ' Q06B-C5307-2 element. The flag stays False when the element is absent, which is how
            ' code working on a parsed document detects a missing answer.
            Me.q06BC53072FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5307-3")> _
    Public Property Q06BC53073() As Decimal
        Get
            ' The element name comes from the attribute string, not from the property name.
            ' Renaming this property leaves the XML as Q06B-C5307-3, while editing the attribute
            ' changes which element is written and accepted.
            Return Me.q06BC53073Field
        End Get
        Set(value As Decimal)
            ' Any Decimal is accepted, including negative numbers and up to 28 decimal places. No
            ' range or sign rule is enforced here, so any limits on this answer must be checked
            ' before serialization.
            Me.q06BC53073Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53073Specified() As Boolean
        Get
            ' The XmlIgnore attribute keeps this flag out of the XML itself. No element or
            ' attribute named Q06BC53073Specified is ever written or expected.
            Return Me.q06BC53073FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing this flag after a value was set drops Q06B-C5307-3 from the next
            ' serialization but keeps the stored number. The old value reappears in the output if
            ' the flag is set to True again later.
            Me.q06BC53073FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5307-4")> _
    Public Property Q06BC53074() As Decimal
        Get
            ' If the flag is True but no value was ever assigned, the default 0 is what gets
            ' serialized. In that case the output is <Q06B-C5307-4>0</Q06B-C5307-4>, not an
            ' omitted element.
            Return Me.q06BC53074Field
        End Get
        Set(value As Decimal)
            ' XmlSerializer writes Decimal values through XmlConvert in invariant form. So 1234.5
            ' appears as 1234.5 with a period separator, whatever the current thread culture is.
            Me.q06BC53074Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53074Specified() As Boolean
        Get
            Return Me.q06BC53074FieldSpecified
        End Get
        Set(value As Boolean)
            ' Because both flag and value are set on read, deserializing a document and
            ' serializing the same instance again reproduces exactly the elements that were
            ' present. Absent answers stay absent.
            Me.q06BC53074FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5307-5")> _
    Public Property Q06BC53075() As Decimal
        Get
            ' No getter or setter in this block reads another field. Totals or consistency rules
            ' among the -2 through -22 answers are therefore neither computed nor enforced by this
            ' code.
            Return Me.q06BC53075Field
        End Get
        Set(value As Decimal)
            ' Element text that is not a valid xs:decimal, such as 1,5 or an empty string, makes
            ' XmlSerializer.Deserialize throw an InvalidOperationException. That happens before
            ' this setter could ever be reached.
            Me.q06BC53075Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53075Specified() As Boolean
        Get
            ' Reading this flag is the only way to tell whether Q06B-C5307-5 came from the input.
            ' The getter of Q06BC53075 gives 0 in both the absent case and the explicit-zero case.
            Return Me.q06BC53075FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53075FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5307-6")> _
    Public Property Q06BC53076() As Decimal
        Get
            ' Returns the Decimal unchanged, so any rounding to cents or whole units has to happen
            ' in the calling code before the value is stored.
            Return Me.q06BC53076Field
        End Get
        Set(value As Decimal)
            ' Assigning 0 here is a real answer once the flag is True. With the flag set, the
            ' element is emitted as <Q06B-C5307-6>0</Q06B-C5307-6>.
            Me.q06BC53076Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53076Specified() As Boolean
        Get
            Return Me.q06BC53076FieldSpecified
        End Get
        Set(value As Boolean)
            ' Each flag is independent of every other. Setting this one to True does not mark any
            ' neighbouring Q06B-C5307 element as present.
            Me.q06BC53076FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5307-7")> _
    Public Property Q06BC53077() As Decimal
        Get
            Return Me.q06BC53077Field
        End Get
        Set(value As Decimal)
            ' Setting a value through this property does not validate it against the schema. A
            ' value the schema would reject is still written out as long as Q06BC53077Specified is
            ' True.
            Me.q06BC53077Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53077Specified() As Boolean
        Get
            Return Me.q06BC53077FieldSpecified
        End Get
        Set(value As Boolean)
            ' A caller filling the form from another source should set this flag to True only for
            ' answers that actually exist, leaving the rest False so that their elements are
            ' omitted.
            Me.q06BC53077FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5307-8")> _
    Public Property Q06BC53078() As Decimal
        Get
            Return Me.q06BC53078Field
        End Get
        Set(value As Decimal)
            ' Decimal keeps 28 to 29 significant digits. A value such as 0.1 is stored exactly,
            ' unlike Double, so the text written to Q06B-C5307-8 matches what was assigned.
            Me.q06BC53078Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53078Specified() As Boolean
        Get
            Return Me.q06BC53078FieldSpecified
        End Get
        Set(value As Boolean)
            ' Mirrors the pattern of every other flag here: True means Q06B-C5307-8 takes part in
            ' serialization, and False means the stored number is ignored on output.
            Me.q06BC53078FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5307-9")> _
    Public Property Q06BC53079() As Decimal
        Get
            Return Me.q06BC53079Field
        End Get
        Set(value As Decimal)
            ' Reusing an instance for a second document keeps values and flags from the first. Any
            ' answer not overwritten is still written out while its flag remains True.
            Me.q06BC53079Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53079Specified() As Boolean
        Get
            Return Me.q06BC53079FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53079FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5307-10")> _
    Public Property Q06BC530710() As Decimal
        Get
            ' The attribute binds this property to element Q06B-C5307-10, and that string is the
            ' only link XmlSerializer uses between the XML and this value.
            Return Me.q06BC530710Field
        End Get
        Set(value As Decimal)
            ' Stores without checks. Changing the type from Decimal would change the XML format
            ' accepted for Q06B-C5307-10, because XmlSerializer parses element text by the
            ' property type.
            Me.q06BC530710Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530710Specified() As Boolean
        Get
            Return Me.q06BC530710FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530710FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5307-11")> _
    Public Property Q06BC5307111() As Decimal
        Get
            ' Q06BC5307111 is bound to element Q06B-C5307-11 by the attribute above. Code that
            ' searches for the element by its property name will not find this value.
            Return Me.q06BC5307111Field
        End Get
        Set(value As Decimal)
            ' The same store-only rule applies. Q06BC5307111Specified must also be set to True for
            ' Q06B-C5307-11 to appear in the output.
            Me.q06BC5307111Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5307111Specified() As Boolean
        Get
            Return Me.q06BC5307111FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC5307111FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5307-12")> _
    Public Property Q06BC5307121() As Decimal
        Get
            ' Q06BC5307121 is bound to element Q06B-C5307-12. Read Q06BC5307121Specified before
            ' trusting a zero returned here.
            Return Me.q06BC5307121Field
        End Get
        Set(value As Decimal)
            Me.q06BC5307121Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5307121Specified() As Boolean
        Get
            Return Me.q06BC5307121FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC5307121FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5307-13")> _
    Public Property Q06BC5307131() As Decimal
        Get
            ' Q06BC5307131 is bound to element Q06B-C5307-13 and follows the same value-plus-flag
            ' contract as the other Decimal answers in this block.
            Return Me.q06BC5307131Field
        End Get
        Set(value As Decimal)
            Me.q06BC5307131Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5307131Specified() As Boolean
        Get
            Return Me.q06BC5307131FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC5307131FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5307-14")> _
    Public Property Q06BC530714() As Decimal
        Get
            ' Returns the value for Q06B-C5307-14 as stored. Negative values pass through to the
            ' XML unchanged as text with a leading minus sign.
            Return Me.q06BC530714Field
        End Get
        Set(value As Decimal)
            Me.q06BC530714Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530714Specified() As Boolean
        Get
            Return Me.q06BC530714FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530714FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5307-15")> _
    Public Property Q06BC530715() As Decimal
        Get
            Return Me.q06BC530715Field
        End Get
        Set(value As Decimal)
            ' Example: assigning 99999.999 stores exactly that. With the flag set, the output is
            ' <Q06B-C5307-15>99999.999</Q06B-C5307-15>.
            Me.q06BC530715Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530715Specified() As Boolean
        Get
            Return Me.q06BC530715FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530715FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5307-16")> _
    Public Property Q06BC530716() As Decimal
        Get
            Return Me.q06BC530716Field
        End Get
        Set(value As Decimal)
            ' A setter here never raises an event or notifies anything, so bound user interfaces
            ' or totals elsewhere do not learn of the change on their own.
            Me.q06BC530716Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530716Specified() As Boolean
        Get
            Return Me.q06BC530716FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530716FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5307-17")> _
    Public Property Q06BC530717() As Decimal
        Get
            Return Me.q06BC530717Field
        End Get
        Set(value As Decimal)
            ' Writes the value only. A caller that wants Q06B-C5307-17 removed from the output
            ' clears Q06BC530717Specified, not this value.
            Me.q06BC530717Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530717Specified() As Boolean
        Get
            Return Me.q06BC530717FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530717FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5307-18")> _
    Public Property Q06BC530718() As Decimal
        Get
            Return Me.q06BC530718Field
        End Get
        Set(value As Decimal)
            ' No caching or derived state depends on this field, so it can be assigned any number
            ' of times. The last assignment before serialization wins.
            Me.q06BC530718Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530718Specified() As Boolean
        Get
            Return Me.q06BC530718FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530718FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5307-19")> _
    Public Property Q06BC530719() As Decimal
        Get
            Return Me.q06BC530719Field
        End Get
        Set(value As Decimal)
            ' Stores the answer for Q06B-C5307-19 and has no effect on output until
            ' Q06BC530719Specified is True.
            Me.q06BC530719Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530719Specified() As Boolean
        Get
            Return Me.q06BC530719FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530719FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5307-20")> _
    Public Property Q06BC530720() As Decimal
        Get
            Return Me.q06BC530720Field
        End Get
        Set(value As Decimal)
            ' Answers -2 through -22 of Q06B-C5307 are all Decimal. Only the -1-1, -1-2 and -1-3
            ' sub-items of the following groups are typed Short.
            Me.q06BC530720Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530720Specified() As Boolean
        Get
            Return Me.q06BC530720FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530720FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5307-21")> _
    Public Property Q06BC530721() As Decimal
        Get
            Return Me.q06BC530721Field
        End Get
        Set(value As Decimal)
            ' Stores the answer for Q06B-C5307-21. XmlSerializer uses the same getter for writing
            ' and this setter for reading.
            Me.q06BC530721Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530721Specified() As Boolean
        Get
            Return Me.q06BC530721FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530721FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5307-22")> _
    Public Property Q06BC530722() As Decimal
        Get
            Return Me.q06BC530722Field
        End Get
        Set(value As Decimal)
            ' Last Decimal answer of the Q06B-C5307 block. The Q06B-C5308 group that follows
            ' repeats the same layout, with three Short sub-items first.
            Me.q06BC530722Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530722Specified() As Boolean
        Get
            Return Me.q06BC530722FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530722FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5308-1-1")> _
    Public Property Q06BC530811() As Short
        Get
            ' The Short default is 0, so an absent Q06B-C5308-1-1 element reads back as 0 with
            ' Q06BC530811Specified left False.
            Return Me.q06BC530811Field
        End Get
        Set(value As Short)
            ' Short holds -32768 to 32767. XML text such as 40000 makes deserialization throw. A
            ' caller using CShort(40000) gets an OverflowException before this setter runs.
            Me.q06BC530811Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530811Specified() As Boolean
        Get
            ' Behaves like the Decimal flags: XmlSerializer checks it before writing
            ' Q06B-C5308-1-1 and sets it to True when reading that element.
            Return Me.q06BC530811FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530811FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5308-1-2")> _
    Public Property Q06BC530812() As Short
        Get
            Return Me.q06BC530812Field
        End Get
        Set(value As Short)
            ' Fractional input cannot be stored here. A caller converting 2.5 with CShort gets
            ' banker's rounding to 2, so any rounding choice must be made before assignment.
            Me.q06BC530812Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530812Specified() As Boolean
        Get
            Return Me.q06BC530812FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530812FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5308-1-3")> _
    Public Property Q06BC530813() As Short
        Get
            Return Me.q06BC530813Field
        End Get
        Set(value As Short)
            ' Third Short sub-item of Q06B-C5308. XML text with a decimal point, such as 3.0, does
            ' not parse as a Short and makes deserialization fail.
            Me.q06BC530813Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530813Specified() As Boolean
        Get
            Return Me.q06BC530813FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530813FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5308-2")> _
    Public Property Q06BC53082() As Decimal
        Get
            ' From -2 onward, the Q06B-C5308 answers go back to Decimal, written and read in
            ' invariant culture like the Q06B-C5307 values.
            Return Me.q06BC53082Field
        End Get
        Set(value As Decimal)
            ' Store-only setter. Q06BC53082Specified must be set to True, or Q06B-C5308-2 is left
            ' out of the output.
            Me.q06BC53082Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53082Specified() As Boolean
        Get
            Return Me.q06BC53082FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53082FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5308-3")> _
    Public Property Q06BC53083() As Decimal
        Get
            Return Me.q06BC53083Field
        End Get
        Set(value As Decimal)
            Me.q06BC53083Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53083Specified() As Boolean
        Get
            Return Me.q06BC53083FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53083FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5308-4")> _
    Public Property Q06BC53084() As Decimal
        Get
            Return Me.q06BC53084Field
        End Get
        Set(value As Decimal)
            Me.q06BC53084Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53084Specified() As Boolean
        Get
            Return Me.q06BC53084FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53084FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5308-5")> _
    Public Property Q06BC53085() As Decimal
        Get
            ' Returns the Q06B-C5308-5 value regardless of its flag, so summing several answers
            ' without checking their flags treats missing answers as 0.
            Return Me.q06BC53085Field
        End Get
        Set(value As Decimal)
            Me.q06BC53085Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53085Specified() As Boolean
        Get
            Return Me.q06BC53085FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53085FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5308-6")> _
    Public Property Q06BC53086() As Decimal
        Get
            Return Me.q06BC53086Field
        End Get
        Set(value As Decimal)
            Me.q06BC53086Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53086Specified() As Boolean
        Get
            Return Me.q06BC53086FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53086FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5308-7")> _
    Public Property Q06BC53087() As Decimal
        Get
            Return Me.q06BC53087Field
        End Get
        Set(value As Decimal)
            ' No bounds are applied. A Decimal at its maximum of about 7.9E+28 is stored and
            ' serialized as a full digit string, without an exponent.
            Me.q06BC53087Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53087Specified() As Boolean
        Get
            Return Me.q06BC53087FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53087FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5308-8")> _
    Public Property Q06BC53088() As Decimal
        Get
            Return Me.q06BC53088Field
        End Get
        Set(value As Decimal)
            Me.q06BC53088Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53088Specified() As Boolean
        Get
            Return Me.q06BC53088FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53088FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5308-9")> _
    Public Property Q06BC53089() As Decimal
        Get
            Return Me.q06BC53089Field
        End Get
        Set(value As Decimal)
            ' Each pair of value and flag is self-contained. Q06B-C5308-9 can be present while
            ' Q06B-C5308-8 is absent, and nothing here forbids such gaps.
            Me.q06BC53089Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53089Specified() As Boolean
        Get
            Return Me.q06BC53089FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53089FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5308-10")> _
    Public Property Q06BC530810() As Decimal
        Get
            Return Me.q06BC530810Field
        End Get
        Set(value As Decimal)
            Me.q06BC530810Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530810Specified() As Boolean
        Get
            Return Me.q06BC530810FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530810FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5308-11")> _
    Public Property Q06BC5308111() As Decimal
        Get
            Return Me.q06BC5308111Field
        End Get
        Set(value As Decimal)
            ' Q06BC5308111 is bound to element Q06B-C5308-11 by the attribute string above it.
            Me.q06BC5308111Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5308111Specified() As Boolean
        Get
            Return Me.q06BC5308111FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC5308111FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5308-12")> _
    Public Property Q06BC5308121() As Decimal
        Get
            Return Me.q06BC5308121Field
        End Get
        Set(value As Decimal)
            Me.q06BC5308121Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5308121Specified() As Boolean
        Get
            Return Me.q06BC5308121FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC5308121FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5308-13")> _
    Public Property Q06BC5308131() As Decimal
        Get
            Return Me.q06BC5308131Field
        End Get
        Set(value As Decimal)
            ' Q06BC5308131 is bound to element Q06B-C5308-13, with the same value-plus-flag
            ' contract as its neighbours.
            Me.q06BC5308131Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5308131Specified() As Boolean
        Get
            Return Me.q06BC5308131FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC5308131FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5308-14")> _
    Public Property Q06BC530814() As Decimal
        Get
            Return Me.q06BC530814Field
        End Get
        Set(value As Decimal)
            Me.q06BC530814Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530814Specified() As Boolean
        Get
            Return Me.q06BC530814FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530814FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5308-15")> _
    Public Property Q06BC530815() As Decimal
        Get
            Return Me.q06BC530815Field
        End Get
        Set(value As Decimal)
            Me.q06BC530815Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530815Specified() As Boolean
        Get
            Return Me.q06BC530815FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530815FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5308-16")> _
    Public Property Q06BC530816() As Decimal
        Get
            Return Me.q06BC530816Field
        End Get
        Set(value As Decimal)
            ' Stores the Q06B-C5308-16 answer. As with the other members, serialization writes it
            ' only while the matching flag is True.
            Me.q06BC530816Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530816Specified() As Boolean
        Get
            Return Me.q06BC530816FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530816FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5308-17")> _
    Public Property Q06BC530817() As Decimal
        Get
            Return Me.q06BC530817Field
        End Get
        Set(value As Decimal)
            Me.q06BC530817Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530817Specified() As Boolean
        Get
            Return Me.q06BC530817FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530817FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5308-18")> _
    Public Property Q06BC530818() As Decimal
        Get
            Return Me.q06BC530818Field
        End Get
        Set(value As Decimal)
            Me.q06BC530818Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530818Specified() As Boolean
        Get
            Return Me.q06BC530818FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530818FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5308-19")> _
    Public Property Q06BC530819() As Decimal
        Get
            Return Me.q06BC530819Field
        End Get
        Set(value As Decimal)
            ' Assigning here on an instance that came from deserialization replaces the parsed
            ' answer, and the flag already set to True keeps the element in the output.
            Me.q06BC530819Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530819Specified() As Boolean
        Get
            Return Me.q06BC530819FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530819FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5308-20")> _
    Public Property Q06BC530820() As Decimal
        Get
            Return Me.q06BC530820Field
        End Get
        Set(value As Decimal)
            Me.q06BC530820Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530820Specified() As Boolean
        Get
            Return Me.q06BC530820FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530820FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5308-21")> _
    Public Property Q06BC530821() As Decimal
        Get
            Return Me.q06BC530821Field
        End Get
        Set(value As Decimal)
            Me.q06BC530821Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530821Specified() As Boolean
        Get
            Return Me.q06BC530821FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530821FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5308-22")> _
    Public Property Q06BC530822() As Decimal
        Get
            Return Me.q06BC530822Field
        End Get
        Set(value As Decimal)
            ' Last Decimal answer of Q06B-C5308, before the Q06B-C5309 group repeats the same
            ' Short-then-Decimal layout.
            Me.q06BC530822Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530822Specified() As Boolean
        Get
            Return Me.q06BC530822FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530822FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5309-1-1")> _
    Public Property Q06BC530911() As Short
        Get
            ' First Short sub-item of Q06B-C5309. An absent element leaves this at 0 with the flag
            ' False.
            Return Me.q06BC530911Field
        End Get
        Set(value As Short)
            ' Narrowing conversions from Integer need care here. Any value outside -32768 to 32767
            ' fails at the conversion, not inside this property.
            Me.q06BC530911Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530911Specified() As Boolean
        Get
            Return Me.q06BC530911FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530911FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5309-1-2")> _
    Public Property Q06BC530912() As Short
        Get
            Return Me.q06BC530912Field
        End Get
        Set(value As Short)
            ' Second Short sub-item of Q06B-C5309, following the same range and flag rules as the
            ' Q06B-C5308 sub-items.
            Me.q06BC530912Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530912Specified() As Boolean
        Get
            Return Me.q06BC530912FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530912FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5309-1-3")> _
    Public Property Q06BC530913() As Short
        Get
            Return Me.q06BC530913Field
        End Get
        Set(value As Short)
            ' Third Short sub-item of Q06B-C5309. Setting the value alone does not make
            ' Q06B-C5309-1-3 appear in the output.
            Me.q06BC530913Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530913Specified() As Boolean
        Get
            Return Me.q06BC530913FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530913FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5309-2")> _
    Public Property Q06BC53092() As Decimal
        Get
            ' Decimal answers of Q06B-C5309 start here. The -2 to -22 numbering matches the
            ' element names in the attributes.
            Return Me.q06BC53092Field
        End Get
        Set(value As Decimal)
            Me.q06BC53092Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53092Specified() As Boolean
        Get
            Return Me.q06BC53092FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53092FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5309-3")> _
    Public Property Q06BC53093() As Decimal
        Get
            Return Me.q06BC53093Field
        End Get
        Set(value As Decimal)
            Me.q06BC53093Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53093Specified() As Boolean
        Get
            Return Me.q06BC53093FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53093FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5309-4")> _
    Public Property Q06BC53094() As Decimal
        Get
            Return Me.q06BC53094Field
        End Get
        Set(value As Decimal)
            Me.q06BC53094Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53094Specified() As Boolean
        Get
            Return Me.q06BC53094FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53094FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5309-5")> _
    Public Property Q06BC53095() As Decimal
        Get
            Return Me.q06BC53095Field
        End Get
        Set(value As Decimal)
            ' Example: storing 0.005 with the flag True writes <Q06B-C5309-5>0.005</Q06B-C5309-5>,
            ' with no rounding applied by this class.
            Me.q06BC53095Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53095Specified() As Boolean
        Get
            Return Me.q06BC53095FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53095FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5309-6")> _
    Public Property Q06BC53096() As Decimal
        Get
            Return Me.q06BC53096Field
        End Get
        Set(value As Decimal)
            Me.q06BC53096Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53096Specified() As Boolean
        Get
            Return Me.q06BC53096FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53096FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5309-7")> _
    Public Property Q06BC53097() As Decimal
        Get
            Return Me.q06BC53097Field
        End Get
        Set(value As Decimal)
            Me.q06BC53097Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53097Specified() As Boolean
        Get
            Return Me.q06BC53097FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53097FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5309-8")> _
    Public Property Q06BC53098() As Decimal
        Get
            Return Me.q06BC53098Field
        End Get
        Set(value As Decimal)
            ' Stores the Q06B-C5309-8 answer. It stays invisible in the output until
            ' Q06BC53098Specified is set to True.
            Me.q06BC53098Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53098Specified() As Boolean
        Get
            Return Me.q06BC53098FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53098FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5309-9")> _
    Public Property Q06BC53099() As Decimal
        Get
            Return Me.q06BC53099Field
        End Get
        Set(value As Decimal)
            Me.q06BC53099Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC53099Specified() As Boolean
        Get
            Return Me.q06BC53099FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC53099FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5309-10")> _
    Public Property Q06BC530910() As Decimal
        Get
            Return Me.q06BC530910Field
        End Get
        Set(value As Decimal)
            Me.q06BC530910Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530910Specified() As Boolean
        Get
            Return Me.q06BC530910FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530910FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5309-11")> _
    Public Property Q06BC5309111() As Decimal
        Get
            Return Me.q06BC5309111Field
        End Get
        Set(value As Decimal)
            ' Q06BC5309111 is bound to element Q06B-C5309-11, and Q06BC5309121 and Q06BC5309131
            ' below are bound to -12 and -13 in the same way.
            Me.q06BC5309111Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5309111Specified() As Boolean
        Get
            Return Me.q06BC5309111FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC5309111FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5309-12")> _
    Public Property Q06BC5309121() As Decimal
        Get
            Return Me.q06BC5309121Field
        End Get
        Set(value As Decimal)
            Me.q06BC5309121Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5309121Specified() As Boolean
        Get
            Return Me.q06BC5309121FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC5309121FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5309-13")> _
    Public Property Q06BC5309131() As Decimal
        Get
            Return Me.q06BC5309131Field
        End Get
        Set(value As Decimal)
            Me.q06BC5309131Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC5309131Specified() As Boolean
        Get
            Return Me.q06BC5309131FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC5309131FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5309-14")> _
    Public Property Q06BC530914() As Decimal
        Get
            Return Me.q06BC530914Field
        End Get
        Set(value As Decimal)
            Me.q06BC530914Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530914Specified() As Boolean
        Get
            Return Me.q06BC530914FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530914FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5309-15")> _
    Public Property Q06BC530915() As Decimal
        Get
            Return Me.q06BC530915Field
        End Get
        Set(value As Decimal)
            ' Overwriting a value does not reset its flag. An answer set to True earlier stays in
            ' the output with whatever value was assigned last.
            Me.q06BC530915Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530915Specified() As Boolean
        Get
            Return Me.q06BC530915FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530915FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5309-16")> _
    Public Property Q06BC530916() As Decimal
        Get
            Return Me.q06BC530916Field
        End Get
        Set(value As Decimal)
            Me.q06BC530916Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530916Specified() As Boolean
        Get
            Return Me.q06BC530916FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530916FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5309-17")> _
    Public Property Q06BC530917() As Decimal
        Get
            Return Me.q06BC530917Field
        End Get
        Set(value As Decimal)
            Me.q06BC530917Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530917Specified() As Boolean
        Get
            Return Me.q06BC530917FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530917FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5309-18")> _
    Public Property Q06BC530918() As Decimal
        Get
            Return Me.q06BC530918Field
        End Get
        Set(value As Decimal)
            Me.q06BC530918Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530918Specified() As Boolean
        Get
            Return Me.q06BC530918FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530918FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5309-19")> _
    Public Property Q06BC530919() As Decimal
        Get
            Return Me.q06BC530919Field
        End Get
        Set(value As Decimal)
            ' Stores the Q06B-C5309-19 answer, with no cross-check against the other Q06B-C5309
            ' totals or parts.
            Me.q06BC530919Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530919Specified() As Boolean
        Get
            Return Me.q06BC530919FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530919FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5309-20")> _
    Public Property Q06BC530920() As Decimal
        Get
            Return Me.q06BC530920Field
        End Get
        Set(value As Decimal)
            Me.q06BC530920Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530920Specified() As Boolean
        Get
            Return Me.q06BC530920FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530920FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5309-21")> _
    Public Property Q06BC530921() As Decimal
        Get
            Return Me.q06BC530921Field
        End Get
        Set(value As Decimal)
            Me.q06BC530921Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530921Specified() As Boolean
        Get
            Return Me.q06BC530921FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530921FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5309-22")> _
    Public Property Q06BC530922() As Decimal
        Get
            Return Me.q06BC530922Field
        End Get
        Set(value As Decimal)
            ' Last Decimal answer of Q06B-C5309. The Q06B-C5310 group that follows again starts
            ' with three Short sub-items.
            Me.q06BC530922Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC530922Specified() As Boolean
        Get
            Return Me.q06BC530922FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC530922FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5310-1-1")> _
    Public Property Q06BC531011() As Short
        Get
            ' First Short sub-item of Q06B-C5310. A missing element reads back as 0, and
            ' Q06BC531011Specified shows whether it was present.
            Return Me.q06BC531011Field
        End Get
        Set(value As Short)
            Me.q06BC531011Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531011Specified() As Boolean
        Get
            Return Me.q06BC531011FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531011FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5310-1-2")> _
    Public Property Q06BC531012() As Short
        Get
            Return Me.q06BC531012Field
        End Get
        Set(value As Short)
            ' Same Short range of -32768 to 32767 as the other sub-items. Out-of-range XML text
            ' makes deserialization throw instead of truncating.
            Me.q06BC531012Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531012Specified() As Boolean
        Get
            Return Me.q06BC531012FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531012FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5310-1-3")> _
    Public Property Q06BC531013() As Short
        Get
            Return Me.q06BC531013Field
        End Get
        Set(value As Short)
            Me.q06BC531013Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q06BC531013Specified() As Boolean
        Get
            ' XmlSerializer sets this to True on reading Q06B-C5310-1-3 and checks it before
            ' writing that element.
            Return Me.q06BC531013FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06BC531013FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06B-C5310-2")> _
    Public Property Q06BC53102() As Decimal
        Get
            ' Returns the Decimal stored for element Q06B-C5310-2, which is 0 until a value is
            ' assigned or read from XML.
            Return Me.q06BC53102Field
        End Get
        Set(value As Decimal)
            ' Stores the Q06B-C5310-2 answer as given, with no rounding, range check or effect on
            ' any other field of the class.
            Me.q06BC53102Field = value
        End Set
    End Property

End Class
