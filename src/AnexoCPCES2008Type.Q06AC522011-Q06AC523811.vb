' Maps one stretch of an XML record's elements, Q06A-C5220 through the first item of Q06A-C5238,
' onto typed properties that XmlSerializer reads and writes. Each full code block has three Short
' items (-1-1, -1-2, -1-3) and one Decimal item (-2). Every value property is paired with a
' Boolean ...Specified property, which the serializer finds by name. On write, an element appears
' only when its flag is True; on read, the serializer sets the flag True for each element it finds
' and leaves it False for the rest. The properties only forward to their backing fields, so the
' class holds state but does no checks or calculations.
Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type

    ''' <summary>
    ''' The XmlElementAttribute supplies the hyphenated name "Q06A-C5220-1-1", which is not a legal
    ''' VB identifier. The property name drops the hyphens and joins the digits, so code C5220 with
    ''' item 1-1 becomes Q06AC522011. Both reading and writing bind through this string, so editing
    ''' it changes which element lands here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5220-1-1")>
    Public Property Q06AC522011() As Short
        Get
            ' Returns the stored Short unchanged. When the element was absent from the input, this
            ' is the Short default 0, so callers must check Q06AC522011Specified to tell an absent
            ' element from a real zero.
            Return Me.q06AC522011Field
        End Get
        Set(value As Short)
            ' Stores the value only and leaves Q06AC522011FieldSpecified as it was. Assigning 5
            ' while the flag is False still writes no element, so set Q06AC522011Specified = True
            ' along with the value.
            Me.q06AC522011Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer pairs a Boolean property named with the suffix Specified with the member of
    ''' the same stem. When this is False it skips Q06A-C5220-1-1, and after reading it sets this
    ''' True if the element was present. XmlIgnoreAttribute keeps the flag from being written as an
    ''' element of its own.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522011Specified() As Boolean
        Get
            Return Me.q06AC522011FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522011FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second Short item of C5220. Short holds -32768 to 32767, so input text such as 40000 or 2.5
    ''' cannot be converted. Deserialization of the document then fails rather than clamping or
    ''' rounding the value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5220-1-2")>
    Public Property Q06AC522012() As Short
        Get
            Return Me.q06AC522012Field
        End Get
        Set(value As Short)
            Me.q06AC522012Field = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this to False after loading drops Q06A-C5220-1-2 from the next write, while the
    ''' number stays in the backing field. Setting it back to True emits that same value again.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522012Specified() As Boolean
        Get
            Return Me.q06AC522012FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522012FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third Short item of C5220. The setter accepts any Short, including negatives, so -3 is
    ''' stored and written as "-3" with no range check.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5220-1-3")>
    Public Property Q06AC522013() As Short
        Get
            Return Me.q06AC522013Field
        End Get
        Set(value As Short)
            Me.q06AC522013Field = value
        End Set
    End Property

    ''' <summary>
    ''' If this is True and the value is still at its default, the element is written with content
    ''' 0. True means "emit", not "holds a non-zero value".
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522013Specified() As Boolean
        Get
            Return Me.q06AC522013FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522013FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The -2 item of each code is typed Decimal rather than Short, so fractions are kept. Input
    ''' "1234.56" reads back as exactly 1234.56, with none of the rounding a binary floating type
    ''' would add.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5220-2")>
    Public Property Q06AC52202() As Decimal
        Get
            ' Returns 0D when Q06A-C5220-2 was absent; only Q06AC52202Specified tells that apart
            ' from an explicit zero.
            Return Me.q06AC52202Field
        End Get
        Set(value As Decimal)
            Me.q06AC52202Field = value
        End Set
    End Property

    ''' <summary>
    ''' Controls whether Q06A-C5220-2 is written. The serializer formats the Decimal with the
    ''' invariant culture, so 1234.5 appears as "1234.5" with a dot on any machine locale.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52202Specified() As Boolean
        Get
            Return Me.q06AC52202FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC52202FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5221 has the same four-element layout as C5220. Beware the names: Q06AC522111 is C5221-1-1,
    ''' while Q06AC52212 further down is C5221-2, and the digit count is the only difference.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5221-1-1")>
    Public Property Q06AC522111() As Short
        Get
            Return Me.q06AC522111Field
        End Get
        Set(value As Short)
            Me.q06AC522111Field = value
        End Set
    End Property

    ''' <summary>
    ''' Each flag is independent. Marking Q06A-C5221-1-1 present says nothing about its siblings, so
    ''' a record with only this flag True writes just this one element of the block.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522111Specified() As Boolean
        Get
            Return Me.q06AC522111FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522111FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps C5221-1-2. -32768, the smallest Short, round-trips unchanged; any input below it cannot
    ''' be stored in this type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5221-1-2")>
    Public Property Q06AC522112() As Short
        Get
            Return Me.q06AC522112Field
        End Get
        Set(value As Short)
            Me.q06AC522112Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522112Specified() As Boolean
        Get
            Return Me.q06AC522112FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522112FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5221-1-3")>
    Public Property Q06AC522113() As Short
        Get
            Return Me.q06AC522113Field
        End Get
        Set(value As Short)
            Me.q06AC522113Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522113Specified() As Boolean
        Get
            Return Me.q06AC522113FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522113FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal item for C5221. It carries 28 to 29 significant digits, so an amount such as
    ''' 1000000.25, far outside any Short item's range, is accepted here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5221-2")>
    Public Property Q06AC52212() As Decimal
        Get
            Return Me.q06AC52212Field
        End Get
        Set(value As Decimal)
            Me.q06AC52212Field = value
        End Set
    End Property

    ''' <summary>
    ''' This flag is a separate Boolean field. Reset code that zeroes Q06AC52212 must also set this
    ''' to False, or the element is still emitted with content 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52212Specified() As Boolean
        Get
            Return Me.q06AC52212FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC52212FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5222 item 1-1 is read from "Q06A-C5222-1-1". A Boolean field that is never assigned is
    ''' False, so none of this block's elements are written until the caller turns their flags on.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5222-1-1")>
    Public Property Q06AC522211() As Short
        Get
            Return Me.q06AC522211Field
        End Get
        Set(value As Short)
            Me.q06AC522211Field = value
        End Set
    End Property

    ''' <summary>
    ''' After deserializing, True means the input contained Q06A-C5222-1-1, even if its content was
    ''' 0. False means the element was absent and Q06AC522211 holds 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522211Specified() As Boolean
        Get
            Return Me.q06AC522211FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522211FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5222-1-2")>
    Public Property Q06AC522212() As Short
        Get
            Return Me.q06AC522212Field
        End Get
        Set(value As Short)
            Me.q06AC522212Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522212Specified() As Boolean
        Get
            Return Me.q06AC522212FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522212FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5222-1-3")>
    Public Property Q06AC522213() As Short
        Get
            Return Me.q06AC522213Field
        End Get
        Set(value As Short)
            Me.q06AC522213Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522213Specified() As Boolean
        Get
            Return Me.q06AC522213FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522213FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5222-2 as Decimal. A negative amount such as -15.75 is stored and written as given, because
    ''' the property applies no sign check.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5222-2")>
    Public Property Q06AC52222() As Decimal
        Get
            Return Me.q06AC52222Field
        End Get
        Set(value As Decimal)
            Me.q06AC52222Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52222Specified() As Boolean
        Get
            Return Me.q06AC52222FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC52222FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5223 shows the naming rule: Q06A-C5223-1-3 is Q06AC522313 and Q06A-C5223-2 is Q06AC52232. A
    ''' new item must follow the same composition, with a matching field, flag field and
    ''' ...Specified property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5223-1-1")>
    Public Property Q06AC522311() As Short
        Get
            Return Me.q06AC522311Field
        End Get
        Set(value As Short)
            Me.q06AC522311Field = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer finds this flag by the exact name Q06AC522311 plus "Specified". A typo in the
    ''' name detaches it, and Q06A-C5223-1-1 is then written unconditionally.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522311Specified() As Boolean
        Get
            Return Me.q06AC522311FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522311FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5223-1-2")>
    Public Property Q06AC522312() As Short
        Get
            Return Me.q06AC522312Field
        End Get
        Set(value As Short)
            Me.q06AC522312Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522312Specified() As Boolean
        Get
            Return Me.q06AC522312FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522312FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5223-1-3")>
    Public Property Q06AC522313() As Short
        Get
            Return Me.q06AC522313Field
        End Get
        Set(value As Short)
            Me.q06AC522313Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522313Specified() As Boolean
        Get
            Return Me.q06AC522313FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522313FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5223-2 Decimal. The getter and setter do no rounding, so a value with four decimal places
    ''' keeps all four when written back.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5223-2")>
    Public Property Q06AC52232() As Decimal
        Get
            Return Me.q06AC52232Field
        End Get
        Set(value As Decimal)
            Me.q06AC52232Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52232Specified() As Boolean
        Get
            Return Me.q06AC52232FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC52232FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5224 items follow. Each of the four properties reads and writes only its own field, so they
    ''' can be assigned in any order before serialization.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5224-1-1")>
    Public Property Q06AC522411() As Short
        Get
            Return Me.q06AC522411Field
        End Get
        Set(value As Short)
            Me.q06AC522411Field = value
        End Set
    End Property

    ''' <summary>
    ''' Clear this to omit Q06A-C5224-1-1 even when Q06AC522411 holds a non-zero number. The flag,
    ''' not the value, decides what appears in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522411Specified() As Boolean
        Get
            Return Me.q06AC522411FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522411FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5224-1-2")>
    Public Property Q06AC522412() As Short
        Get
            Return Me.q06AC522412Field
        End Get
        Set(value As Short)
            Me.q06AC522412Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522412Specified() As Boolean
        Get
            Return Me.q06AC522412FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522412FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5224-1-3")>
    Public Property Q06AC522413() As Short
        Get
            Return Me.q06AC522413Field
        End Get
        Set(value As Short)
            Me.q06AC522413Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522413Specified() As Boolean
        Get
            Return Me.q06AC522413FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522413FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal for C5224-2. On read, an empty element or text such as "abc" cannot be parsed as a
    ''' Decimal and stops deserialization with an error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5224-2")>
    Public Property Q06AC52242() As Decimal
        Get
            Return Me.q06AC52242Field
        End Get
        Set(value As Decimal)
            Me.q06AC52242Field = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer sets this True when it finds Q06A-C5224-2. Code that builds an equivalent
    ''' object by hand must set it True itself to get the same output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52242Specified() As Boolean
        Get
            Return Me.q06AC52242FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC52242FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5225-1-1 Short. The element name is given explicitly, so renaming the VB property leaves
    ''' the XML unchanged. The matching ...Specified property must be renamed with it to keep the
    ''' pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5225-1-1")>
    Public Property Q06AC522511() As Short
        Get
            Return Me.q06AC522511Field
        End Get
        Set(value As Short)
            Me.q06AC522511Field = value
        End Set
    End Property

    ''' <summary>
    ''' Round trip for this item: element text "12" gives Q06AC522511 = 12 and Q06AC522511Specified
    ''' = True, and writing that object back produces the same element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522511Specified() As Boolean
        Get
            Return Me.q06AC522511FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522511FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5225-1-2")>
    Public Property Q06AC522512() As Short
        Get
            Return Me.q06AC522512Field
        End Get
        Set(value As Short)
            Me.q06AC522512Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522512Specified() As Boolean
        Get
            Return Me.q06AC522512FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522512FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5225-1-3")>
    Public Property Q06AC522513() As Short
        Get
            Return Me.q06AC522513Field
        End Get
        Set(value As Short)
            Me.q06AC522513Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522513Specified() As Boolean
        Get
            Return Me.q06AC522513FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522513FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5225-2 holds a Decimal, so 0.1 stays exactly 0.1 in memory and in output. That matters when
    ''' such amounts are summed or compared for equality.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5225-2")>
    Public Property Q06AC52252() As Decimal
        Get
            Return Me.q06AC52252Field
        End Get
        Set(value As Decimal)
            Me.q06AC52252Field = value
        End Set
    End Property

    ''' <summary>
    ''' The pairing uses the property name Q06AC52252, not the element name. The hyphenated XML
    ''' string can therefore change without touching this flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52252Specified() As Boolean
        Get
            Return Me.q06AC52252FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC52252FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5226-1-1 accepts any Short. A caller that needs a tighter bound, such as non-negative
    ''' values only, must enforce it before assigning.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5226-1-1")>
    Public Property Q06AC522611() As Short
        Get
            Return Me.q06AC522611Field
        End Get
        Set(value As Short)
            Me.q06AC522611Field = value
        End Set
    End Property

    ''' <summary>
    ''' If this is set True while Q06AC522611 is 0, element Q06A-C5226-1-1 is written with content
    ''' 0. Leave it False to write nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522611Specified() As Boolean
        Get
            Return Me.q06AC522611FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522611FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5226-1-2")>
    Public Property Q06AC522612() As Short
        Get
            Return Me.q06AC522612Field
        End Get
        Set(value As Short)
            Me.q06AC522612Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522612Specified() As Boolean
        Get
            Return Me.q06AC522612FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522612FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5226-1-3")>
    Public Property Q06AC522613() As Short
        Get
            Return Me.q06AC522613Field
        End Get
        Set(value As Short)
            Me.q06AC522613Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522613Specified() As Boolean
        Get
            Return Me.q06AC522613FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522613FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5226-2 Decimal. Integral amounts are allowed too: 250 is stored as 250D and written without
    ''' a fractional part, unless the value was built with a scale such as 250.00D.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5226-2")>
    Public Property Q06AC52262() As Decimal
        Get
            Return Me.q06AC52262Field
        End Get
        Set(value As Decimal)
            Me.q06AC52262Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06A-C5226-2. Only this Boolean, not the Decimal, tells whether the element took
    ''' part in the last read or will take part in the next write.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52262Specified() As Boolean
        Get
            Return Me.q06AC52262FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC52262FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5227-1-1 Short. Values computed in Integer arithmetic need CShort before assignment under
    ''' Option Strict. With default overflow checking, CShort(40000) throws OverflowException rather
    ''' than wrapping.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5227-1-1")>
    Public Property Q06AC522711() As Short
        Get
            Return Me.q06AC522711Field
        End Get
        Set(value As Short)
            Me.q06AC522711Field = value
        End Set
    End Property

    ''' <summary>
    ''' The Get simply returns the stored Boolean; nothing recomputes it from Q06AC522711. A value
    ''' and its flag can therefore disagree, for example 9 with False, which writes nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522711Specified() As Boolean
        Get
            Return Me.q06AC522711FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522711FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5227-1-2")>
    Public Property Q06AC522712() As Short
        Get
            Return Me.q06AC522712Field
        End Get
        Set(value As Short)
            Me.q06AC522712Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522712Specified() As Boolean
        Get
            Return Me.q06AC522712FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522712FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5227-1-3")>
    Public Property Q06AC522713() As Short
        Get
            Return Me.q06AC522713Field
        End Get
        Set(value As Short)
            Me.q06AC522713Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522713Specified() As Boolean
        Get
            Return Me.q06AC522713FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522713FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5227-2 Decimal. When read, text such as "-0.50" becomes -0.5 in value, so comparisons on
    ''' the property behave numerically, not textually.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5227-2")>
    Public Property Q06AC52272() As Decimal
        Get
            Return Me.q06AC52272Field
        End Get
        Set(value As Decimal)
            Me.q06AC52272Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for C5227-2. It must be True for the amount to appear, even when Q06AC52272 was just
    ''' assigned a non-zero value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52272Specified() As Boolean
        Get
            Return Me.q06AC52272FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC52272FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5228 block: Q06A-C5228-1-1 binds to Q06AC522811, the code digits 5228 followed by item
    ''' digits 1 and 1. The same Short rules apply as in the earlier blocks.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5228-1-1")>
    Public Property Q06AC522811() As Short
        Get
            Return Me.q06AC522811Field
        End Get
        Set(value As Short)
            Me.q06AC522811Field = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer writes Q06A-C5228-1-1 only while this is True. Code that copies one record
    ''' into another has to copy both the value and this flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522811Specified() As Boolean
        Get
            Return Me.q06AC522811FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522811FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5228-1-2")>
    Public Property Q06AC522812() As Short
        Get
            Return Me.q06AC522812Field
        End Get
        Set(value As Short)
            Me.q06AC522812Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522812Specified() As Boolean
        Get
            Return Me.q06AC522812FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522812FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5228-1-3")>
    Public Property Q06AC522813() As Short
        Get
            Return Me.q06AC522813Field
        End Get
        Set(value As Short)
            Me.q06AC522813Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522813Specified() As Boolean
        Get
            Return Me.q06AC522813FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522813FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal item of C5228. The value 99999.99 fits exactly and is written back as "99999.99".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5228-2")>
    Public Property Q06AC52282() As Decimal
        Get
            Return Me.q06AC52282Field
        End Get
        Set(value As Decimal)
            Me.q06AC52282Field = value
        End Set
    End Property

    ''' <summary>
    ''' When an input lacks Q06A-C5228-2, this stays False and Q06AC52282 keeps whatever the field
    ''' held before, which is 0D on a new instance.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52282Specified() As Boolean
        Get
            Return Me.q06AC52282FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC52282FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5229 block begins at Q06A-C5229-1-1. The digits 52 and 29 sit before the item digits,
    ''' giving Q06AC522911.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5229-1-1")>
    Public Property Q06AC522911() As Short
        Get
            Return Me.q06AC522911Field
        End Get
        Set(value As Short)
            Me.q06AC522911Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag keeps the serializer from writing a default 0 that was never supplied. Without it,
    ''' every Short item here would always appear in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522911Specified() As Boolean
        Get
            Return Me.q06AC522911FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522911FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5229-1-2")>
    Public Property Q06AC522912() As Short
        Get
            Return Me.q06AC522912Field
        End Get
        Set(value As Short)
            Me.q06AC522912Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522912Specified() As Boolean
        Get
            Return Me.q06AC522912FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522912FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5229-1-3")>
    Public Property Q06AC522913() As Short
        Get
            Return Me.q06AC522913Field
        End Get
        Set(value As Short)
            Me.q06AC522913Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC522913Specified() As Boolean
        Get
            Return Me.q06AC522913FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC522913FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5229-2 Decimal. Input "3" and input "3.0" both give a value equal to 3, though Decimal
    ''' keeps the scale it was parsed with.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5229-2")>
    Public Property Q06AC52292() As Decimal
        Get
            Return Me.q06AC52292Field
        End Get
        Set(value As Decimal)
            Me.q06AC52292Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06A-C5229-2. Read it before trusting Q06AC52292, since False means the amount came
    ''' from the field default, not from the document.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52292Specified() As Boolean
        Get
            Return Me.q06AC52292FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC52292FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The code moves from 5229 to 5230 here. Q06A-C5230-1-1 becomes Q06AC523011: the four-digit
    ''' code 5230 is followed by item digits 1 and 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5230-1-1")>
    Public Property Q06AC523011() As Short
        Get
            Return Me.q06AC523011Field
        End Get
        Set(value As Short)
            Me.q06AC523011Field = value
        End Set
    End Property

    ''' <summary>
    ''' Clearing this flag is the way to remove Q06A-C5230-1-1 from output. Setting Q06AC523011 to 0
    ''' alone does not remove it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC523011Specified() As Boolean
        Get
            Return Me.q06AC523011FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC523011FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5230-1-2")>
    Public Property Q06AC523012() As Short
        Get
            Return Me.q06AC523012Field
        End Get
        Set(value As Short)
            Me.q06AC523012Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC523012Specified() As Boolean
        Get
            Return Me.q06AC523012FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC523012FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5230-1-3")>
    Public Property Q06AC523013() As Short
        Get
            Return Me.q06AC523013Field
        End Get
        Set(value As Short)
            Me.q06AC523013Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC523013Specified() As Boolean
        Get
            Return Me.q06AC523013FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC523013FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5230-2 Decimal. Like every -2 item, it is a separate element from the three Short items,
    ''' with its own flag, so an amount can be written without any of them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5230-2")>
    Public Property Q06AC52302() As Decimal
        Get
            Return Me.q06AC52302Field
        End Get
        Set(value As Decimal)
            Me.q06AC52302Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52302Specified() As Boolean
        Get
            Return Me.q06AC52302FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC52302FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5231 block. Q06AC523111, Q06AC523112 and Q06AC523113 are the three Short items, and
    ''' Q06AC52312, with one digit fewer, is the Decimal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5231-1-1")>
    Public Property Q06AC523111() As Short
        Get
            Return Me.q06AC523111Field
        End Get
        Set(value As Short)
            Me.q06AC523111Field = value
        End Set
    End Property

    ''' <summary>
    ''' Each ...Specified setter stores the Boolean as given. Setting it True twice, or False when
    ''' already False, has no further effect.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC523111Specified() As Boolean
        Get
            Return Me.q06AC523111FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC523111FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5231-1-2")>
    Public Property Q06AC523112() As Short
        Get
            Return Me.q06AC523112Field
        End Get
        Set(value As Short)
            Me.q06AC523112Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC523112Specified() As Boolean
        Get
            Return Me.q06AC523112FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC523112FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5231-1-3")>
    Public Property Q06AC523113() As Short
        Get
            Return Me.q06AC523113Field
        End Get
        Set(value As Short)
            Me.q06AC523113Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC523113Specified() As Boolean
        Get
            Return Me.q06AC523113FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC523113FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5231-2 Decimal. Amounts with many fractional digits, such as 0.3333333, keep every digit
    ''' supplied, because neither accessor rounds.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5231-2")>
    Public Property Q06AC52312() As Decimal
        Get
            Return Me.q06AC52312Field
        End Get
        Set(value As Decimal)
            Me.q06AC52312Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52312Specified() As Boolean
        Get
            Return Me.q06AC52312FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC52312FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5232-1-1. Element text with surrounding whitespace, such as " 7 ", is trimmed by the
    ''' serializer's numeric conversion and read as 7.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5232-1-1")>
    Public Property Q06AC523211() As Short
        Get
            Return Me.q06AC523211Field
        End Get
        Set(value As Short)
            Me.q06AC523211Field = value
        End Set
    End Property

    ''' <summary>
    ''' True after a read means Q06A-C5232-1-1 was present. Code that only checks Q06AC523211
    ''' against 0 would misread a present zero as absent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC523211Specified() As Boolean
        Get
            Return Me.q06AC523211FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC523211FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5232-1-2")>
    Public Property Q06AC523212() As Short
        Get
            Return Me.q06AC523212Field
        End Get
        Set(value As Short)
            Me.q06AC523212Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC523212Specified() As Boolean
        Get
            Return Me.q06AC523212FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC523212FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5232-1-3")>
    Public Property Q06AC523213() As Short
        Get
            Return Me.q06AC523213Field
        End Get
        Set(value As Short)
            Me.q06AC523213Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC523213Specified() As Boolean
        Get
            Return Me.q06AC523213FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC523213FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5232-2 Decimal. Multiplying two of these amounts yields a Decimal that may carry more
    ''' fractional digits than the inputs; it is written as computed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5232-2")>
    Public Property Q06AC52322() As Decimal
        Get
            Return Me.q06AC52322Field
        End Get
        Set(value As Decimal)
            Me.q06AC52322Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52322Specified() As Boolean
        Get
            Return Me.q06AC52322FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC52322FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5233-1-1 Short. Its element name and property name follow the fixed pattern, so the pair
    ''' can be found by searching for "C5233-1-1" or for Q06AC523311.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5233-1-1")>
    Public Property Q06AC523311() As Short
        Get
            Return Me.q06AC523311Field
        End Get
        Set(value As Short)
            Me.q06AC523311Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag defaults to False like its neighbours. An object filled only through the value
    ''' setters therefore serializes to a record without Q06A-C5233-1-1.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC523311Specified() As Boolean
        Get
            Return Me.q06AC523311FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC523311FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5233-1-2")>
    Public Property Q06AC523312() As Short
        Get
            Return Me.q06AC523312Field
        End Get
        Set(value As Short)
            Me.q06AC523312Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC523312Specified() As Boolean
        Get
            Return Me.q06AC523312FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC523312FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5233-1-3")>
    Public Property Q06AC523313() As Short
        Get
            Return Me.q06AC523313Field
        End Get
        Set(value As Short)
            Me.q06AC523313Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC523313Specified() As Boolean
        Get
            Return Me.q06AC523313FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC523313FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5233-2 Decimal. The value is returned as a copy of a value type, so changing the returned
    ''' Decimal does not alter the stored field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5233-2")>
    Public Property Q06AC52332() As Decimal
        Get
            Return Me.q06AC52332Field
        End Get
        Set(value As Decimal)
            Me.q06AC52332Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52332Specified() As Boolean
        Get
            Return Me.q06AC52332FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC52332FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5234-1-1. Because these are value types, assigning Nothing stores 0 rather than a null, so
    ''' absence can only be expressed through the ...Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5234-1-1")>
    Public Property Q06AC523411() As Short
        Get
            Return Me.q06AC523411Field
        End Get
        Set(value As Short)
            Me.q06AC523411Field = value
        End Set
    End Property

    ''' <summary>
    ''' Set this True to emit Q06A-C5234-1-1, and keep it in step with Q06AC523411 wherever records
    ''' are edited in place.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC523411Specified() As Boolean
        Get
            Return Me.q06AC523411FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC523411FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5234-1-2")>
    Public Property Q06AC523412() As Short
        Get
            Return Me.q06AC523412Field
        End Get
        Set(value As Short)
            Me.q06AC523412Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC523412Specified() As Boolean
        Get
            Return Me.q06AC523412FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC523412FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5234-1-3")>
    Public Property Q06AC523413() As Short
        Get
            Return Me.q06AC523413Field
        End Get
        Set(value As Short)
            Me.q06AC523413Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC523413Specified() As Boolean
        Get
            Return Me.q06AC523413FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC523413FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5234-2 Decimal. A very large value such as 79228162514264337593543950335, the Decimal
    ''' maximum, still serializes, but anything beyond it cannot be read into this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5234-2")>
    Public Property Q06AC52342() As Decimal
        Get
            Return Me.q06AC52342Field
        End Get
        Set(value As Decimal)
            Me.q06AC52342Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52342Specified() As Boolean
        Get
            Return Me.q06AC52342FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC52342FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5235-1-1. XmlSerializer reads this element only under the exact name "Q06A-C5235-1-1". A
    ''' different case or an extra hyphen leaves the property at 0 and its flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5235-1-1")>
    Public Property Q06AC523511() As Short
        Get
            Return Me.q06AC523511Field
        End Get
        Set(value As Short)
            Me.q06AC523511Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for C5235-1-1. It is read at write time, so changing it after serialization has no
    ''' effect on XML already produced.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC523511Specified() As Boolean
        Get
            Return Me.q06AC523511FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC523511FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5235-1-2")>
    Public Property Q06AC523512() As Short
        Get
            Return Me.q06AC523512Field
        End Get
        Set(value As Short)
            Me.q06AC523512Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC523512Specified() As Boolean
        Get
            Return Me.q06AC523512FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC523512FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5235-1-3")>
    Public Property Q06AC523513() As Short
        Get
            Return Me.q06AC523513Field
        End Get
        Set(value As Short)
            Me.q06AC523513Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC523513Specified() As Boolean
        Get
            Return Me.q06AC523513FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC523513FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5235-2 Decimal. Zero written explicitly, with the flag True, comes back on read as value 0
    ''' with flag True, which keeps it distinct from an omitted amount.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5235-2")>
    Public Property Q06AC52352() As Decimal
        Get
            Return Me.q06AC52352Field
        End Get
        Set(value As Decimal)
            Me.q06AC52352Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52352Specified() As Boolean
        Get
            Return Me.q06AC52352FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC52352FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5236-1-1. Setting Q06AC523611 = 100 and Q06AC523611Specified = True writes element
    ''' Q06A-C5236-1-1 with content 100.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5236-1-1")>
    Public Property Q06AC523611() As Short
        Get
            Return Me.q06AC523611Field
        End Get
        Set(value As Short)
            Me.q06AC523611Field = value
        End Set
    End Property

    ''' <summary>
    ''' If Q06A-C5236-1-1 appears twice in the input, XmlSerializer assigns the property once per
    ''' occurrence and the later value remains; the flag is True either way.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC523611Specified() As Boolean
        Get
            Return Me.q06AC523611FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC523611FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5236-1-2")>
    Public Property Q06AC523612() As Short
        Get
            Return Me.q06AC523612Field
        End Get
        Set(value As Short)
            Me.q06AC523612Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC523612Specified() As Boolean
        Get
            Return Me.q06AC523612FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC523612FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5236-1-3")>
    Public Property Q06AC523613() As Short
        Get
            Return Me.q06AC523613Field
        End Get
        Set(value As Short)
            Me.q06AC523613Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC523613Specified() As Boolean
        Get
            Return Me.q06AC523613FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC523613FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5236-2 Decimal. The value is written in plain form such as "0.0001", not in exponent
    ''' notation, since Decimal formatting does not use exponents.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5236-2")>
    Public Property Q06AC52362() As Decimal
        Get
            Return Me.q06AC52362Field
        End Get
        Set(value As Decimal)
            Me.q06AC52362Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52362Specified() As Boolean
        Get
            Return Me.q06AC52362FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC52362FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5237 block. Q06AC523711 through Q06AC523713 and Q06AC52372 follow the same pattern, each
    ''' bound to the element with the matching hyphenated suffix.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5237-1-1")>
    Public Property Q06AC523711() As Short
        Get
            Return Me.q06AC523711Field
        End Get
        Set(value As Short)
            Me.q06AC523711Field = value
        End Set
    End Property

    ''' <summary>
    ''' When copying a value between blocks, for example from C5236-1-1 to C5237-1-1, copy the flag
    ''' as well, or the destination element will not appear.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC523711Specified() As Boolean
        Get
            Return Me.q06AC523711FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC523711FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5237-1-2")>
    Public Property Q06AC523712() As Short
        Get
            Return Me.q06AC523712Field
        End Get
        Set(value As Short)
            Me.q06AC523712Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC523712Specified() As Boolean
        Get
            Return Me.q06AC523712FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC523712FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5237-1-3")>
    Public Property Q06AC523713() As Short
        Get
            Return Me.q06AC523713Field
        End Get
        Set(value As Short)
            Me.q06AC523713Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC523713Specified() As Boolean
        Get
            Return Me.q06AC523713FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC523713FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5237-2 Decimal. Summing Q06AC52372 with another block's -2 amount stays exact in Decimal,
    ''' so 0.1 + 0.2 gives exactly 0.3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5237-2")>
    Public Property Q06AC52372() As Decimal
        Get
            Return Me.q06AC52372Field
        End Get
        Set(value As Decimal)
            Me.q06AC52372Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q06A-C5237-2. It decides presence on write, and on read it is set True only by the
    ''' serializer finding that element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC52372Specified() As Boolean
        Get
            Return Me.q06AC52372FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC52372FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The C5238 item 1-1 maps "Q06A-C5238-1-1" to Q06AC523811 and is the last property declared
    ''' here. It follows the Short and flag rules of the earlier blocks.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06A-C5238-1-1")>
    Public Property Q06AC523811() As Short
        Get
            Return Me.q06AC523811Field
        End Get
        Set(value As Short)
            Me.q06AC523811Field = value
        End Set
    End Property

    ''' <summary>
    ''' Same pairing as every other flag: the serializer writes Q06A-C5238-1-1 only when this
    ''' returns True, and sets it True after reading that element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q06AC523811Specified() As Boolean
        Get
            Return Me.q06AC523811FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q06AC523811FieldSpecified = value
        End Set
    End Property

End Class
