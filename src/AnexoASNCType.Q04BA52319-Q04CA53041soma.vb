' Holds a block of amounts for AnexoASNCType as Decimal properties that XmlSerializer maps to
' hyphenated element names, each paired with a Boolean Specified flag that decides whether its
' element is written. The members fall into groups. Q04B-A5231 has items 9 to 11 plus 12-soma.
' Q04B-A5232 to A5234 each have items 1 to 11 closed by a 12-soma. Q04B-A5235 and A5236 each have
' twelve -soma items, and the block ends with six Q04C items and Q04C-A5304-1-soma. Every getter
' and setter only reads or writes its own backing field, so no member changes another, and none
' validates or computes anything. The caller fills values and raises flags, and Serialize writes
' the flagged elements; Deserialize walks the same mapping the other way, filling values and
' raising a flag for each element it finds.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType

    ''' <summary>
    ''' Each amount in this class comes as a pair. One is a Decimal property that XmlSerializer
    ''' writes as an element. The other is a Boolean with the same name plus "Specified", which
    ''' decides whether that element is written at all. The serializer pairs them only by name. If
    ''' one side is renamed without the other, the link breaks and the amount is then always
    ''' written, even when nothing was entered.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5231-9")>
    Public Property Q04BA52319 As Decimal
        Get
            ' A Decimal cannot be Nothing, so an amount that was never assigned reads 0, the same
            ' as a reported zero. Only the Specified flag tells "absent" from "zero".
            Return q04BA52319Field
        End Get
        Set(value As Decimal)
            ' Assigning a value leaves the flag untouched. For example, setting this to 1500.25
            ' while Q04BA52319Specified stays False writes no Q04B-A5231-9 element at all.
            q04BA52319Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag out of the written XML. The serializer still reads it by name to
    ''' decide whether Q04B-A5231-9 is emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52319Specified As Boolean
        Get
            ' The flag is False by default, so a fresh instance writes none of its amounts until
            ' each flag is raised.
            Return q04BA52319FieldSpecified
        End Get
        Set(value As Boolean)
            ' When a file is read, XmlSerializer sets this to True for each element it finds, so a
            ' loaded declaration keeps the absent/zero difference when saved again. Lowering the
            ' flag does not clear the amount, and the old value comes back if the flag is raised
            ' later.
            q04BA52319FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The schema names contain hyphens, which a VB identifier cannot, so the element name lives
    ''' only in this attribute string. The property name can change freely, but the string must stay
    ''' exactly as it is, because XML names are case sensitive.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5231-10")>
    Public Property Q04BA523110 As Decimal
        Get
            ' Decimals are written in invariant form, for example 1234.5 and never 1234,5,
            ' whatever the regional settings of the Windows user are.
            Return q04BA523110Field
        End Get
        Set(value As Decimal)
            ' Nothing here checks sign, digit count or fraction digits. A negative amount, or one
            ' with many decimals, is written exactly as it is held, and any limit the schema sets
            ' is not enforced in this class.
            q04BA523110Field = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer finds this flag by the property name Q04BA523110 plus Specified, not by the
    ''' element name Q04B-A5231-10, so the hyphenated string in the other attribute plays no part in
    ''' the pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA523110Specified As Boolean
        Get
            ' Reading this flag looks only at the stored Boolean and never inspects Q04BA523110,
            ' so code that wants to know whether the amount will be written has to ask this
            ' property, not the value.
            Return q04BA523110FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA523110FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' On reading, an element that is present but empty, such as &lt;Q04B-A5231-11/&gt;, cannot be
    ''' parsed as a Decimal. XmlSerializer.Deserialize then throws InvalidOperationException instead
    ''' of leaving the amount at 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5231-11")>
    Public Property Q04BA523111 As Decimal
        Get
            ' The returned Decimal keeps the scale it was given: 10.50 assigned comes back as
            ' 10.50 and is written as 10.50, not 10.5, because Decimal text keeps trailing zeros.
            Return q04BA523111Field
        End Get
        Set(value As Decimal)
            ' Decimal is a value type, so the caller's variable and this field hold separate
            ' copies; changing the caller's variable after the assignment does not change what
            ' gets written.
            q04BA523111Field = value
        End Set
    End Property

    ''' <summary>
    ''' Every Specified property here is a plain stored flag, not derived from the amount, so
    ''' assigning 0 never lowers it and assigning a non-zero value never raises it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA523111Specified As Boolean
        Get
            ' The serializer reads this flag each time Serialize runs, so lowering it between two
            ' calls leaves Q04B-A5231-11 out of the second document only.
            Return q04BA523111FieldSpecified
        End Get
        Set(value As Boolean)
            ' On reading, the serializer raises the flag through this setter, and nothing inside
            ' this class ever assigns it.
            q04BA523111FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This subtotal is stored exactly as assigned. Nothing in this class computes it from the
    ''' other A5231 amounts or checks it against them, so whatever fills the group must set both
    ''' this value and its flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5231-12-soma")>
    Public Property Q04BA523112soma As Decimal
        Get
            ' Worked case: with Q04BA52319 = 100, Q04BA523110 = 50 and Q04BA523111 = 25, all
            ' flagged, this getter still returns whatever was last assigned here, which is 0 on a
            ' fresh instance, not 175.
            Return q04BA523112somaField
        End Get
        Set(value As Decimal)
            ' Integer and Long values widen to Decimal on assignment, so a total kept as a Long
            ' such as 175 is stored as 175 with no fraction digits and written as 175.
            q04BA523112somaField = value
        End Set
    End Property

    ''' <summary>
    ''' If this flag is True while the flags of the individual A5231 amounts are False, the subtotal
    ''' alone is written. The class does not keep the flags of a group in step.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA523112somaSpecified As Boolean
        Get
            ' On reading, this flag ends up True only when the -soma element itself is in the
            ' document; a file with all three items but no Q04B-A5231-12-soma leaves it False and
            ' the value at 0.
            Return q04BA523112somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA523112somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' None of these XmlElementAttribute declarations sets an Order. The write order therefore
    ''' follows the order in which reflection reports the members, normally the order declared here,
    ''' so moving a property can move its element in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5232-1")>
    Public Property Q04BA52321 As Decimal
        Get
            ' Q04BA52321 opens a run of eleven items, Q04B-A5232-1 through -11, closed by
            ' Q04B-A5232-12-soma, the same shape that recurs for A5233 and A5234.
            Return q04BA52321Field
        End Get
        Set(value As Decimal)
            ' On reading, the text must be a plain invariant number: 1500.25 and -3 parse, while
            ' 1,500.25 or 1.5E3 make Deserialize throw, because group separators and exponents are
            ' not accepted for Decimal.
            q04BA52321Field = value
        End Set
    End Property

    ''' <summary>
    ''' This flag and Q04BA52321 live in separate fields, so copying only the amount to another
    ''' instance, as in other.Q04BA52321 = Q04BA52321, leaves the copy's flag as it was, and the
    ''' copy may drop or keep the element regardless.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52321Specified As Boolean
        Get
            ' Flag True with value 0 writes <Q04B-A5232-1>0</Q04B-A5232-1>. Flag False with value
            ' 250 writes nothing. This class accepts both states.
            Return q04BA52321FieldSpecified
        End Get
        Set(value As Boolean)
            ' Whitespace around the number, as in <Q04B-A5232-1> 40 </Q04B-A5232-1>, is tolerated
            ' when reading, and the flag is raised as for any other element that is present.
            q04BA52321FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The getter has no fallback and returns the stored field even when the flag is False, so code
    ''' that totals the A5232 items by reading properties counts amounts that will not be written
    ''' unless it also checks each flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5232-2")>
    Public Property Q04BA52322 As Decimal
        Get
            Return q04BA52322Field
        End Get
        Set(value As Decimal)
            q04BA52322Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52322Specified As Boolean
        Get
            Return q04BA52322FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52322FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal text never uses exponent notation on writing, so even Decimal.MaxValue,
    ''' 79228162514264337593543950335, is written as full digits.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5232-3")>
    Public Property Q04BA52323 As Decimal
        Get
            ' A value read as 7.00 keeps two fraction digits and is written back as 7.00, so plain
            ' invariant numbers survive a load and save unchanged.
            Return q04BA52323Field
        End Get
        Set(value As Decimal)
            q04BA52323Field = value
        End Set
    End Property

    ''' <summary>
    ''' Deserialize builds a fresh AnexoASNCType, so flags from an earlier file never carry over
    ''' into the next one; only code that reuses an instance and assigns into it can see stale
    ''' flags.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52323Specified As Boolean
        Get
            Return q04BA52323FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52323FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal division yields up to 28 fraction digits: assigning 1D / 3D stores
    ''' 0.3333333333333333333333333333 and writes every one of them, so amounts come out rounded to
    ''' cents only if the caller rounds them before assigning.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5232-4")>
    Public Property Q04BA52324 As Decimal
        Get
            Return q04BA52324Field
        End Get
        Set(value As Decimal)
            q04BA52324Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52324Specified As Boolean
        Get
            Return q04BA52324FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52324FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The setter raises no event, so a screen or running total that shows this amount has to read
    ''' it again after it changes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5232-5")>
    Public Property Q04BA52325 As Decimal
        Get
            ' A leading plus sign or leading zeros are accepted on reading, so +0012.5 loads as
            ' 12.5 and is written back as 12.5; the text of a loaded file is not preserved
            ' character for character.
            Return q04BA52325Field
        End Get
        Set(value As Decimal)
            q04BA52325Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52325Specified As Boolean
        Get
            Return q04BA52325FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52325FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The property name is the element name with its hyphens dropped, so Q04BA52326 corresponds to
    ''' Q04B-A5232-6; searching the code for the element name finds only this attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5232-6")>
    Public Property Q04BA52326 As Decimal
        Get
            Return q04BA52326Field
        End Get
        Set(value As Decimal)
            q04BA52326Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52326Specified As Boolean
        Get
            Return q04BA52326FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52326FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5232-7")>
    Public Property Q04BA52327 As Decimal
        Get
            Return q04BA52327Field
        End Get
        Set(value As Decimal)
            q04BA52327Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52327Specified As Boolean
        Get
            Return q04BA52327FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52327FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each A5232 item pair stands alone; removing one pair removes its element from every document
    ''' written afterwards, and files that still contain that element have it skipped on reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5232-8")>
    Public Property Q04BA52328 As Decimal
        Get
            Return q04BA52328Field
        End Get
        Set(value As Decimal)
            q04BA52328Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52328Specified As Boolean
        Get
            Return q04BA52328FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52328FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5232-9")>
    Public Property Q04BA52329 As Decimal
        Get
            Return q04BA52329Field
        End Get
        Set(value As Decimal)
            q04BA52329Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52329Specified As Boolean
        Get
            Return q04BA52329FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52329FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Dropping hyphens makes names ambiguous: Q04BA523210 could come from Q04B-A5232-10 or from
    ''' Q04B-A523-210, so only this attribute string fixes which element is meant, and two-digit
    ''' item numbers need checking against it when editing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5232-10")>
    Public Property Q04BA523210 As Decimal
        Get
            Return q04BA523210Field
        End Get
        Set(value As Decimal)
            q04BA523210Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA523210Specified As Boolean
        Get
            Return q04BA523210FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA523210FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The eleventh item is the last plain amount of A5232; the member after it is the -soma value,
    ''' which this class stores and flags exactly like an item.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5232-11")>
    Public Property Q04BA523211 As Decimal
        Get
            Return q04BA523211Field
        End Get
        Set(value As Decimal)
            q04BA523211Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA523211Specified As Boolean
        Get
            Return q04BA523211FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA523211FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like the A5231 subtotal, this value is stored and not derived. Changing any Q04BA5232 amount
    ''' leaves it as it was.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5232-12-soma")>
    Public Property Q04BA523212soma As Decimal
        Get
            ' Worked case: with A5232 items 1 to 11 each holding 10 and flagged, a caller that
            ' raises this flag but never assigns this value writes Q04B-A5232-12-soma as 0 beside
            ' items that add to 110.
            Return q04BA523212somaField
        End Get
        Set(value As Decimal)
            q04BA523212somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA523212somaSpecified As Boolean
        Get
            Return q04BA523212somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA523212somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5233 repeats the A5232 shape, eleven item pairs and one -soma pair, each mapped to its own
    ''' element with no state shared between them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5233-1")>
    Public Property Q04BA52331 As Decimal
        Get
            Return q04BA52331Field
        End Get
        Set(value As Decimal)
            q04BA52331Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52331Specified As Boolean
        Get
            Return q04BA52331FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52331FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5233-2")>
    Public Property Q04BA52332 As Decimal
        Get
            Return q04BA52332Field
        End Get
        Set(value As Decimal)
            q04BA52332Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52332Specified As Boolean
        Get
            Return q04BA52332FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52332FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The attribute here gives only the element name and no DataType, so the serializer applies
    ''' its built-in decimal mapping, xs:decimal, both when writing and when reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5233-3")>
    Public Property Q04BA52333 As Decimal
        Get
            Return q04BA52333Field
        End Get
        Set(value As Decimal)
            q04BA52333Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52333Specified As Boolean
        Get
            Return q04BA52333FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52333FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal keeps 0.1 + 0.2 exactly equal to 0.3, so totals of these amounts built in Decimal
    ''' compare equal to the expected figures, which binary floating types would not.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5233-4")>
    Public Property Q04BA52334 As Decimal
        Get
            Return q04BA52334Field
        End Get
        Set(value As Decimal)
            q04BA52334Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52334Specified As Boolean
        Get
            Return q04BA52334FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52334FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5233-5")>
    Public Property Q04BA52335 As Decimal
        Get
            Return q04BA52335Field
        End Get
        Set(value As Decimal)
            q04BA52335Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52335Specified As Boolean
        Get
            Return q04BA52335FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52335FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each A5233 item is written under its own attribute string; two properties given the same
    ''' element name in one class would make the XmlSerializer constructor throw
    ''' InvalidOperationException while it builds the mapping.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5233-6")>
    Public Property Q04BA52336 As Decimal
        Get
            Return q04BA52336Field
        End Get
        Set(value As Decimal)
            ' XmlSerializer maps only public properties that have both a getter and a setter, so
            ' removing this Set block would drop Q04B-A5233-6 from both output and input.
            q04BA52336Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52336Specified As Boolean
        Get
            Return q04BA52336FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52336FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5233-7")>
    Public Property Q04BA52337 As Decimal
        Get
            Return q04BA52337Field
        End Get
        Set(value As Decimal)
            q04BA52337Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52337Specified As Boolean
        Get
            Return q04BA52337FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52337FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5233-8")>
    Public Property Q04BA52338 As Decimal
        Get
            Return q04BA52338Field
        End Get
        Set(value As Decimal)
            ' Only public members are mapped, so narrowing this property to Friend or Private
            ' would drop Q04B-A5233-8 from reading and writing, and narrowing only its Specified
            ' flag would leave the amount written every time.
            q04BA52338Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52338Specified As Boolean
        Get
            Return q04BA52338FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52338FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5233-9")>
    Public Property Q04BA52339 As Decimal
        Get
            Return q04BA52339Field
        End Get
        Set(value As Decimal)
            q04BA52339Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52339Specified As Boolean
        Get
            Return q04BA52339FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52339FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5233-10")>
    Public Property Q04BA523310 As Decimal
        Get
            Return q04BA523310Field
        End Get
        Set(value As Decimal)
            q04BA523310Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA523310Specified As Boolean
        Get
            Return q04BA523310FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA523310FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5233-11")>
    Public Property Q04BA523311 As Decimal
        Get
            Return q04BA523311Field
        End Get
        Set(value As Decimal)
            q04BA523311Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA523311Specified As Boolean
        Get
            Return q04BA523311FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA523311FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This subtotal is stored as given, with no link to the A5233 amounts above it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5233-12-soma")>
    Public Property Q04BA523312soma As Decimal
        Get
            ' Worked case: items 1 to 3 set to 200.00, 150.50 and 49.50 with flags raised, and
            ' this set to 400.00 with its flag raised, writes four elements; left at 0 with the
            ' flag raised, the file would state 0 beside items that add to 400.00.
            Return q04BA523312somaField
        End Get
        Set(value As Decimal)
            q04BA523312somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA523312somaSpecified As Boolean
        Get
            Return q04BA523312somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA523312somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5234 is the last group with separate items, 1 to 11 followed by a -soma; after it, every
    ''' element up to the Q04C block carries the -soma suffix.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5234-1")>
    Public Property Q04BA52341 As Decimal
        Get
            Return q04BA52341Field
        End Get
        Set(value As Decimal)
            q04BA52341Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52341Specified As Boolean
        Get
            Return q04BA52341FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52341FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5234-2")>
    Public Property Q04BA52342 As Decimal
        Get
            Return q04BA52342Field
        End Get
        Set(value As Decimal)
            q04BA52342Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52342Specified As Boolean
        Get
            Return q04BA52342FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52342FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5234-3")>
    Public Property Q04BA52343 As Decimal
        Get
            Return q04BA52343Field
        End Get
        Set(value As Decimal)
            q04BA52343Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52343Specified As Boolean
        Get
            Return q04BA52343FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52343FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5234-4")>
    Public Property Q04BA52344 As Decimal
        Get
            Return q04BA52344Field
        End Get
        Set(value As Decimal)
            q04BA52344Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52344Specified As Boolean
        Get
            Return q04BA52344FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52344FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading a number beyond the Decimal range, such as a 30-digit integer, makes Deserialize
    ''' throw InvalidOperationException rather than clamp the amount.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5234-5")>
    Public Property Q04BA52345 As Decimal
        Get
            Return q04BA52345Field
        End Get
        Set(value As Decimal)
            q04BA52345Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52345Specified As Boolean
        Get
            Return q04BA52345FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52345FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5234-6")>
    Public Property Q04BA52346 As Decimal
        Get
            Return q04BA52346Field
        End Get
        Set(value As Decimal)
            q04BA52346Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52346Specified As Boolean
        Get
            Return q04BA52346FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52346FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal equality ignores scale, so 7.00 = 7 is True in VB even though the two are written as
    ''' 7.00 and 7; comparing amounts cannot tell which text a file will contain.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5234-7")>
    Public Property Q04BA52347 As Decimal
        Get
            Return q04BA52347Field
        End Get
        Set(value As Decimal)
            q04BA52347Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52347Specified As Boolean
        Get
            Return q04BA52347FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52347FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5234-8")>
    Public Property Q04BA52348 As Decimal
        Get
            Return q04BA52348Field
        End Get
        Set(value As Decimal)
            q04BA52348Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52348Specified As Boolean
        Get
            Return q04BA52348FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52348FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5234-9")>
    Public Property Q04BA52349 As Decimal
        Get
            Return q04BA52349Field
        End Get
        Set(value As Decimal)
            q04BA52349Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52349Specified As Boolean
        Get
            Return q04BA52349FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52349FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5234-10")>
    Public Property Q04BA523410 As Decimal
        Get
            Return q04BA523410Field
        End Get
        Set(value As Decimal)
            q04BA523410Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA523410Specified As Boolean
        Get
            Return q04BA523410FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA523410FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5234-11")>
    Public Property Q04BA523411 As Decimal
        Get
            Return q04BA523411Field
        End Get
        Set(value As Decimal)
            q04BA523411Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA523411Specified As Boolean
        Get
            Return q04BA523411FieldSpecified
        End Get
        Set(value As Boolean)
            q04BA523411FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This subtotal is stored as given. Recomputing it, if the form needs that, happens outside
    ''' this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5234-12-soma")>
    Public Property Q04BA523412soma As Decimal
        Get
            ' If items 1 to 11 of A5234 were read from a file with values adding to 990, this
            ' returns whatever the file stated for Q04B-A5234-12-soma, even 1000, because nothing
            ' compares the two after reading.
            Return q04BA523412somaField
        End Get
        Set(value As Decimal)
            q04BA523412somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA523412somaSpecified As Boolean
        Get
            Return q04BA523412somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA523412somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' From here through Q04BA523612soma every element name ends in "-soma". Each one is still a
    ''' plain stored value with its own flag, and none is derived from another property in this
    ''' class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5235-1-soma")>
    Public Property Q04BA52351soma As Decimal
        Get
            ' Q04BA52351soma starts twelve -soma pairs for A5235, numbered 1 to 12, with no
            ' item-level pairs before them in this class.
            Return q04BA52351somaField
        End Get
        Set(value As Decimal)
            q04BA52351somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52351somaSpecified As Boolean
        Get
            Return q04BA52351somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52351somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading and writing use the same attribute string. If that spelling changes, files written
    ''' under the old one no longer match. On reading, the element is skipped, the amount reads 0
    ''' and the flag stays False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5235-2-soma")>
    Public Property Q04BA52352soma As Decimal
        Get
            Return q04BA52352somaField
        End Get
        Set(value As Decimal)
            q04BA52352somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52352somaSpecified As Boolean
        Get
            Return q04BA52352somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52352somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5235-3-soma")>
    Public Property Q04BA52353soma As Decimal
        Get
            Return q04BA52353somaField
        End Get
        Set(value As Decimal)
            q04BA52353somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52353somaSpecified As Boolean
        Get
            Return q04BA52353somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52353somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5235-4-soma")>
    Public Property Q04BA52354soma As Decimal
        Get
            Return q04BA52354somaField
        End Get
        Set(value As Decimal)
            q04BA52354somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52354somaSpecified As Boolean
        Get
            Return q04BA52354somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52354somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5235-5-soma")>
    Public Property Q04BA52355soma As Decimal
        Get
            Return q04BA52355somaField
        End Get
        Set(value As Decimal)
            q04BA52355somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52355somaSpecified As Boolean
        Get
            Return q04BA52355somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52355somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5235-6-soma")>
    Public Property Q04BA52356soma As Decimal
        Get
            Return q04BA52356somaField
        End Get
        Set(value As Decimal)
            q04BA52356somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52356somaSpecified As Boolean
        Get
            Return q04BA52356somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52356somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The -soma values are read and written under the same Decimal rules as plain amounts; the
    ''' suffix exists only in the element string and carries no behaviour in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5235-7-soma")>
    Public Property Q04BA52357soma As Decimal
        Get
            Return q04BA52357somaField
        End Get
        Set(value As Decimal)
            q04BA52357somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52357somaSpecified As Boolean
        Get
            Return q04BA52357somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52357somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5235-8-soma")>
    Public Property Q04BA52358soma As Decimal
        Get
            Return q04BA52358somaField
        End Get
        Set(value As Decimal)
            q04BA52358somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52358somaSpecified As Boolean
        Get
            Return q04BA52358somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52358somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5235-9-soma")>
    Public Property Q04BA52359soma As Decimal
        Get
            Return q04BA52359somaField
        End Get
        Set(value As Decimal)
            q04BA52359somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52359somaSpecified As Boolean
        Get
            Return q04BA52359somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52359somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04BA523510soma maps to Q04B-A5235-10-soma; with the hyphens dropped, the item number 10
    ''' runs straight into the group code, so the attribute string is the only place where that
    ''' boundary shows.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5235-10-soma")>
    Public Property Q04BA523510soma As Decimal
        Get
            Return q04BA523510somaField
        End Get
        Set(value As Decimal)
            q04BA523510somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA523510somaSpecified As Boolean
        Get
            Return q04BA523510somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA523510somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5235-11-soma")>
    Public Property Q04BA523511soma As Decimal
        Get
            Return q04BA523511somaField
        End Get
        Set(value As Decimal)
            q04BA523511somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA523511somaSpecified As Boolean
        Get
            Return q04BA523511somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA523511somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5235-12-soma")>
    Public Property Q04BA523512soma As Decimal
        Get
            ' Returns the stored twelfth A5235 value untouched; if a form treats it as the sum of
            ' items 1 to 11, the caller computes it, for example eleven values of 5 give 55, and
            ' assigns it here.
            Return q04BA523512somaField
        End Get
        Set(value As Decimal)
            q04BA523512somaField = value
        End Set
    End Property

    ''' <summary>
    ''' An unset flag omits this element even when the value is non-zero, the same as for the
    ''' individual amounts.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA523512somaSpecified As Boolean
        Get
            Return q04BA523512somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA523512somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A5236 mirrors A5235 with twelve -soma pairs, 1 to 12, each with its own field and flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5236-1-soma")>
    Public Property Q04BA52361soma As Decimal
        Get
            Return q04BA52361somaField
        End Get
        Set(value As Decimal)
            q04BA52361somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52361somaSpecified As Boolean
        Get
            Return q04BA52361somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52361somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5236-2-soma")>
    Public Property Q04BA52362soma As Decimal
        Get
            Return q04BA52362somaField
        End Get
        Set(value As Decimal)
            q04BA52362somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52362somaSpecified As Boolean
        Get
            Return q04BA52362somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52362somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5236-3-soma")>
    Public Property Q04BA52363soma As Decimal
        Get
            Return q04BA52363somaField
        End Get
        Set(value As Decimal)
            q04BA52363somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52363somaSpecified As Boolean
        Get
            Return q04BA52363somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52363somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning an A5236 member never touches the A5235 member with the same item number;
    ''' Q04BA52364soma and Q04BA52354soma are separate fields with separate flags.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5236-4-soma")>
    Public Property Q04BA52364soma As Decimal
        Get
            Return q04BA52364somaField
        End Get
        Set(value As Decimal)
            q04BA52364somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52364somaSpecified As Boolean
        Get
            Return q04BA52364somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52364somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5236-5-soma")>
    Public Property Q04BA52365soma As Decimal
        Get
            Return q04BA52365somaField
        End Get
        Set(value As Decimal)
            q04BA52365somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52365somaSpecified As Boolean
        Get
            Return q04BA52365somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52365somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5236-6-soma")>
    Public Property Q04BA52366soma As Decimal
        Get
            Return q04BA52366somaField
        End Get
        Set(value As Decimal)
            q04BA52366somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52366somaSpecified As Boolean
        Get
            Return q04BA52366somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52366somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5236-7-soma")>
    Public Property Q04BA52367soma As Decimal
        Get
            Return q04BA52367somaField
        End Get
        Set(value As Decimal)
            q04BA52367somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52367somaSpecified As Boolean
        Get
            Return q04BA52367somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52367somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5236-8-soma")>
    Public Property Q04BA52368soma As Decimal
        Get
            Return q04BA52368somaField
        End Get
        Set(value As Decimal)
            q04BA52368somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52368somaSpecified As Boolean
        Get
            Return q04BA52368somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52368somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5236-9-soma")>
    Public Property Q04BA52369soma As Decimal
        Get
            Return q04BA52369somaField
        End Get
        Set(value As Decimal)
            q04BA52369somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52369somaSpecified As Boolean
        Get
            Return q04BA52369somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA52369somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5236-10-soma")>
    Public Property Q04BA523610soma As Decimal
        Get
            Return q04BA523610somaField
        End Get
        Set(value As Decimal)
            q04BA523610somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA523610somaSpecified As Boolean
        Get
            Return q04BA523610somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA523610somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5236-11-soma")>
    Public Property Q04BA523611soma As Decimal
        Get
            Return q04BA523611somaField
        End Get
        Set(value As Decimal)
            q04BA523611somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA523611somaSpecified As Boolean
        Get
            Return q04BA523611somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA523611somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04BA523612soma ends the run of -soma names that began at Q04BA52351soma; the Q04C members
    ''' that follow return to plain item names.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5236-12-soma")>
    Public Property Q04BA523612soma As Decimal
        Get
            Return q04BA523612somaField
        End Get
        Set(value As Decimal)
            q04BA523612somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA523612somaSpecified As Boolean
        Get
            Return q04BA523612somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04BA523612somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element names switch to the Q04C prefix, but these members sit in the same class and
    ''' follow the same pairing. A typo in the attribute string produces an element name the schema
    ''' does not know. On reading, such an unknown element is ignored, and the amount stays 0 with
    ''' its flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5301-1")>
    Public Property Q04CA53011 As Decimal
        Get
            ' Q04CA53011 and Q04CA53012 form the two items under Q04C-A5301, followed by two-item
            ' sets for A5302 and A5303; none of these six names has the -soma suffix.
            Return q04CA53011Field
        End Get
        Set(value As Decimal)
            q04CA53011Field = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this True for an amount the user never entered writes an explicit 0. In the filed
    ''' XML that differs from leaving the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53011Specified As Boolean
        Get
            Return q04CA53011FieldSpecified
        End Get
        Set(value As Boolean)
            q04CA53011FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5301-2")>
    Public Property Q04CA53012 As Decimal
        Get
            Return q04CA53012Field
        End Get
        Set(value As Decimal)
            q04CA53012Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53012Specified As Boolean
        Get
            Return q04CA53012FieldSpecified
        End Get
        Set(value As Boolean)
            q04CA53012FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each member of a Q04C two-item set is flagged separately, so Q04C-A5302-1 can be written
    ''' without Q04C-A5302-2 and the reverse.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5302-1")>
    Public Property Q04CA53021 As Decimal
        Get
            Return q04CA53021Field
        End Get
        Set(value As Decimal)
            q04CA53021Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53021Specified As Boolean
        Get
            Return q04CA53021FieldSpecified
        End Get
        Set(value As Boolean)
            q04CA53021FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5302-2")>
    Public Property Q04CA53022 As Decimal
        Get
            Return q04CA53022Field
        End Get
        Set(value As Decimal)
            q04CA53022Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53022Specified As Boolean
        Get
            Return q04CA53022FieldSpecified
        End Get
        Set(value As Boolean)
            q04CA53022FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading a file with Q04C-A5303-1 but not Q04C-A5303-2 leaves Q04CA53031Specified True and
    ''' Q04CA53032Specified False, with Q04CA53032 at 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5303-1")>
    Public Property Q04CA53031 As Decimal
        Get
            Return q04CA53031Field
        End Get
        Set(value As Decimal)
            q04CA53031Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53031Specified As Boolean
        Get
            Return q04CA53031FieldSpecified
        End Get
        Set(value As Boolean)
            q04CA53031FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5303-2")>
    Public Property Q04CA53032 As Decimal
        Get
            Return q04CA53032Field
        End Get
        Set(value As Decimal)
            q04CA53032Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53032Specified As Boolean
        Get
            Return q04CA53032FieldSpecified
        End Get
        Set(value As Boolean)
            q04CA53032FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This last subtotal is stored like the others. Assigning Q04CA53011 through Q04CA53032 or
    ''' their flags leaves both it and its flag unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04C-A5304-1-soma")>
    Public Property Q04CA53041soma As Decimal
        Get
            ' Worked case: with Q04CA53011 = 1000 and Q04CA53021 = 500, both flagged, this returns
            ' its own stored value, 0 on a fresh instance, and is written only if
            ' Q04CA53041somaSpecified is True.
            Return q04CA53041somaField
        End Get
        Set(value As Decimal)
            q04CA53041somaField = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last member pair declared here, so with no Order on any element it is normally
    ''' the last of these members to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04CA53041somaSpecified As Boolean
        Get
            Return q04CA53041somaFieldSpecified
        End Get
        Set(value As Boolean)
            q04CA53041somaFieldSpecified = value
        End Set
    End Property

End Class
