' Maps a block of numbered answers onto XML elements for XmlSerializer, as one part of the partial
' AnexoBType class. Each answer is a Decimal, Boolean or Date property. Its XmlElementAttribute
' gives the element name, which keeps the hyphens that a Visual Basic identifier cannot hold. Most
' answers are paired with an XmlIgnore Boolean whose name ends in Specified. On writing,
' XmlSerializer reads that flag to decide whether to emit the element, and on reading it sets the
' flag when the element is present. The accessors only store and return their backing fields, with
' no validation or conversion of their own.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization


Partial Public Class AnexoBType
    
    ''' <summary>
    ''' The property drops the hyphens but the element name keeps them. Renaming the property leaves
    ''' the XML unchanged, while editing this string changes both the element that is written and
    ''' the one that is matched when reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3832-1")>  _
    Public Property Q063AB38321() As Decimal
        Get
            ' A Decimal cannot be Nothing, so an answer that was never set reads as 0 here. Only
            ' Q063AB38321Specified tells a real zero apart from an omitted answer.
            Return Me.q063AB38321Field
        End Get
        Set
            ' Assigning the amount leaves Q063AB38321Specified untouched. The caller must also set
            ' that flag to True, or the serializer drops the element from the output even though
            ' the value is stored.
            Me.q063AB38321Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag from becoming an element of its own. XmlSerializer links it to
    ''' Q063AB38321 purely through the Specified suffix, so renaming either property without the
    ''' other breaks the link.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38321Specified() As Boolean
        Get
            ' After deserialization this is True only when the Q063A-B3832-1 element appeared in
            ' the input. On an object built in code it returns whatever the caller last assigned.
            Return Me.q063AB38321FieldSpecified
        End Get
        Set
            ' Setting False hides the element on output but does not clear the stored amount. If
            ' the flag is later set back to True, the old value is written again.
            Me.q063AB38321FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the second of nine elements that share the Q063A-B3832 prefix and differ only in the
    ''' trailing digit. Each of the nine has its own value and flag, so they are written or omitted
    ''' independently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3832-2")>  _
    Public Property Q063AB38322() As Decimal
        Get
            ' The getter has no guard, so reading this answer before any assignment or
            ' deserialization returns 0D rather than raising an error.
            Return Me.q063AB38322Field
        End Get
        Set
            ' Any Decimal is accepted here, including negative values and zero. No range check is
            ' made at this point.
            Me.q063AB38322Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag and the value are held separately. A flag set to True over a value that was never
    ''' assigned writes the element with the text 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38322Specified() As Boolean
        Get
            Return Me.q063AB38322FieldSpecified
        End Get
        Set
            Me.q063AB38322FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer formats Decimal text with invariant culture, so the separator is always a
    ''' period whatever the thread culture. A value of 1234.5 is written as 1234.5, with no grouping
    ''' separators.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3832-3")>  _
    Public Property Q063AB38323() As Decimal
        Get
            Return Me.q063AB38323Field
        End Get
        Set
            ' Decimal keeps its scale, so text such as 12.50 read into this property is held as
            ' 12.50 and written back with the trailing zero.
            Me.q063AB38323Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' If the Q063A-B3832-3 element holds text that is not a valid decimal, for instance an empty
    ''' element, Deserialize throws InvalidOperationException; the flag is not simply left False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38323Specified() As Boolean
        Get
            Return Me.q063AB38323FieldSpecified
        End Get
        Set
            Me.q063AB38323FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The accepted range is that of Decimal, about plus or minus 7.9 times ten to the 28th.
    ''' Element text with a larger magnitude makes the whole read fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3832-4")>  _
    Public Property Q063AB38324() As Decimal
        Get
            Return Me.q063AB38324Field
        End Get
        Set
            ' Decimal arithmetic on these amounts is exact in base ten. For example, 0.1 plus 0.2
            ' stored here reads back as exactly 0.3, with no binary rounding.
            Me.q063AB38324Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Code that combines several of these answers sees 0 for every omitted one unless it checks
    ''' each flag. An omitted answer and an explicit zero therefore add up the same way.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38324Specified() As Boolean
        Get
            Return Me.q063AB38324FieldSpecified
        End Get
        Set
            Me.q063AB38324FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3832-5")>  _
    Public Property Q063AB38325() As Decimal
        Get
            ' Decimal is a value type, so the caller receives a copy. Changing the returned number
            ' does not alter the stored answer until it is assigned back through the setter.
            Return Me.q063AB38325Field
        End Get
        Set
            Me.q063AB38325Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer recognises this pairing only because the flag is public and has a setter.
    ''' Without the setter, presence in the input could not be recorded on reading.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38325Specified() As Boolean
        Get
            Return Me.q063AB38325FieldSpecified
        End Get
        Set
            Me.q063AB38325FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element has no Namespace argument, so it takes the namespace of the containing
    ''' AnexoBType element. The same holds for every element in this file.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3832-6")>  _
    Public Property Q063AB38326() As Decimal
        Get
            Return Me.q063AB38326Field
        End Get
        Set
            ' Negative amounts are stored and written with a leading minus sign. For example,
            ' -250.75 appears as -250.75 in the element text.
            Me.q063AB38326Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' When this is False the element is left out entirely; no empty element is written in its
    ''' place.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38326Specified() As Boolean
        Get
            Return Me.q063AB38326FieldSpecified
        End Get
        Set
            Me.q063AB38326FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' None of the XmlElementAttribute uses here gives an Order. XmlSerializer therefore writes the
    ''' elements in the order it reflects the members. Adding Order to only some members of the type
    ''' makes the serializer reject the type, so an Order must be added to all of them or to none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3832-7")>  _
    Public Property Q063AB38327() As Decimal
        Get
            Return Me.q063AB38327Field
        End Get
        Set
            Me.q063AB38327Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' On reading, elements without Order may arrive in any sequence. The flag is set for
    ''' Q063A-B3832-7 wherever that element appears among its siblings.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38327Specified() As Boolean
        Get
            Return Me.q063AB38327FieldSpecified
        End Get
        Set
            Me.q063AB38327FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading goes through XmlConvert, which allows a leading sign, a decimal point and
    ''' surrounding white space. Text such as 1E3 or 1,000 is rejected, so the read fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3832-8")>  _
    Public Property Q063AB38328() As Decimal
        Get
            Return Me.q063AB38328Field
        End Get
        Set
            Me.q063AB38328Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing here synchronises access. An object whose values and flags are being changed on one
    ''' thread may be written with an inconsistent pair if it is serialized on another.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38328Specified() As Boolean
        Get
            Return Me.q063AB38328FieldSpecified
        End Get
        Set
            Me.q063AB38328FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last of the nine Q063A-B3832 elements. The numbering then moves to the Q064A-B39
    ''' block that follows.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3832-9")>  _
    Public Property Q063AB38329() As Decimal
        Get
            Return Me.q063AB38329Field
        End Get
        Set
            Me.q063AB38329Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38329Specified() As Boolean
        Get
            Return Me.q063AB38329FieldSpecified
        End Get
        Set
            ' Clearing the flag is how a caller withdraws an answer. The stored amount stays in
            ' place but no longer reaches the XML.
            Me.q063AB38329FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This starts a contiguous run of 61 elements, Q064A-B3901 through Q064A-B3961. Each property
    ''' name is its element name with the hyphen removed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3901")>  _
    Public Property Q064AB3901() As Decimal
        Get
            ' Like the earlier amounts, this returns 0 when Q064A-B3901 was absent from the input.
            ' Code must check Q064AB3901Specified before treating the zero as an answer.
            Return Me.q064AB3901Field
        End Get
        Set
            Me.q064AB3901Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer also honours a ShouldSerialize method for the same member. If one were added
    ''' for Q064AB3901, it and this flag would both take part in deciding whether the element is
    ''' output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3901Specified() As Boolean
        Get
            Return Me.q064AB3901FieldSpecified
        End Get
        Set
            Me.q064AB3901FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element names are matched exactly and case-sensitively on reading. An element spelled
    ''' q064A-B3902 does not bind to this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3902")>  _
    Public Property Q064AB3902() As Decimal
        Get
            Return Me.q064AB3902Field
        End Get
        Set
            Me.q064AB3902Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' An input element whose name matches nothing is skipped, and XmlSerializer raises its
    ''' UnknownElement event. A misspelled Q064A-B3902 therefore leaves this flag False without any
    ''' exception.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3902Specified() As Boolean
        Get
            Return Me.q064AB3902FieldSpecified
        End Get
        Set
            Me.q064AB3902FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Without a DefaultValueAttribute the serializer does not suppress zeros on its own. Only the
    ''' Specified flag decides whether a zero is written for Q064A-B3903.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3903")>  _
    Public Property Q064AB3903() As Decimal
        Get
            Return Me.q064AB3903Field
        End Get
        Set
            Me.q064AB3903Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3903Specified() As Boolean
        Get
            Return Me.q064AB3903FieldSpecified
        End Get
        Set
            ' The serializer sets this to True as it reads the element, so the flag must stay
            ' writable for presence to be recorded.
            Me.q064AB3903FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The number in each element name rises by one with each pair, and the property order follows
    ''' it. Because reflection order drives output order here, moving this declaration may move the
    ''' element in the written XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3904")>  _
    Public Property Q064AB3904() As Decimal
        Get
            Return Me.q064AB3904Field
        End Get
        Set
            ' The setter stores the value directly, so a value read from XML and one assigned in
            ' code are indistinguishable afterwards. Only the flag records whether an answer
            ' exists.
            Me.q064AB3904Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3904Specified() As Boolean
        Get
            Return Me.q064AB3904FieldSpecified
        End Get
        Set
            Me.q064AB3904FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Whole amounts are written without a decimal point. For example, 500 appears as 500 and
    ''' 500.00 appears as 500.00, since each keeps the scale it was given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3905")>  _
    Public Property Q064AB3905() As Decimal
        Get
            Return Me.q064AB3905Field
        End Get
        Set
            Me.q064AB3905Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3905Specified() As Boolean
        Get
            Return Me.q064AB3905FieldSpecified
        End Get
        Set
            Me.q064AB3905FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The form of each of the 61 Q064A-B39 entries is the same: a Decimal value with its own flag.
    ''' Any change to how one is read or written applies to the others only if it is repeated for
    ''' each one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3906")>  _
    Public Property Q064AB3906() As Decimal
        Get
            Return Me.q064AB3906Field
        End Get
        Set
            Me.q064AB3906Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3906Specified() As Boolean
        Get
            ' Reading an object that was neither deserialized nor filled in returns False here,
            ' because a Boolean field starts at False.
            Return Me.q064AB3906FieldSpecified
        End Get
        Set
            Me.q064AB3906FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3907")>  _
    Public Property Q064AB3907() As Decimal
        Get
            Return Me.q064AB3907Field
        End Get
        Set
            Me.q064AB3907Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3907Specified() As Boolean
        Get
            Return Me.q064AB3907FieldSpecified
        End Get
        Set
            Me.q064AB3907FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Leading and trailing white space around the number is accepted on reading. For example, an
    ''' element holding " 42 " stores 42, and it is written back as 42 without the spaces.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3908")>  _
    Public Property Q064AB3908() As Decimal
        Get
            Return Me.q064AB3908Field
        End Get
        Set
            Me.q064AB3908Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3908Specified() As Boolean
        Get
            Return Me.q064AB3908FieldSpecified
        End Get
        Set
            Me.q064AB3908FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each accessor reads and writes only its own backing field. No setter in this file updates
    ''' another answer, recalculates a total or validates against a sibling element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3909")>  _
    Public Property Q064AB3909() As Decimal
        Get
            Return Me.q064AB3909Field
        End Get
        Set
            Me.q064AB3909Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3909Specified() As Boolean
        Get
            Return Me.q064AB3909FieldSpecified
        End Get
        Set
            ' Setting this True before assigning the value is as valid as the reverse. The
            ' serializer looks only at both fields at the moment it writes.
            Me.q064AB3909FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q064A-B3910 follows the same pairing as the entries before it. An answer is emitted only
    ''' when its flag is True, whatever value is stored.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3910")>  _
    Public Property Q064AB3910() As Decimal
        Get
            Return Me.q064AB3910Field
        End Get
        Set
            Me.q064AB3910Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3910Specified() As Boolean
        Get
            Return Me.q064AB3910FieldSpecified
        End Get
        Set
            Me.q064AB3910FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3911")>  _
    Public Property Q064AB3911() As Decimal
        Get
            Return Me.q064AB3911Field
        End Get
        Set
            Me.q064AB3911Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag for Q064A-B3911 is independent of Q064A-B3910 and Q064A-B3912. Presence of
    ''' neighbouring elements in the input has no effect on it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3911Specified() As Boolean
        Get
            Return Me.q064AB3911FieldSpecified
        End Get
        Set
            Me.q064AB3911FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3912")>  _
    Public Property Q064AB3912() As Decimal
        Get
            Return Me.q064AB3912Field
        End Get
        Set
            Me.q064AB3912Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3912Specified() As Boolean
        Get
            Return Me.q064AB3912FieldSpecified
        End Get
        Set
            Me.q064AB3912FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Text with more fractional digits than Decimal can hold is accepted as long as the magnitude
    ''' fits. A value near the top of the range keeps fewer fractional digits.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3913")>  _
    Public Property Q064AB3913() As Decimal
        Get
            Return Me.q064AB3913Field
        End Get
        Set
            Me.q064AB3913Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3913Specified() As Boolean
        Get
            Return Me.q064AB3913FieldSpecified
        End Get
        Set
            Me.q064AB3913FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3914")>  _
    Public Property Q064AB3914() As Decimal
        Get
            Return Me.q064AB3914Field
        End Get
        Set
            Me.q064AB3914Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Deserializing into a fresh object leaves this False for every element that was missing. A
    ''' partially filled document therefore produces a mix of set and unset flags rather than an
    ''' error.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3914Specified() As Boolean
        Get
            Return Me.q064AB3914FieldSpecified
        End Get
        Set
            Me.q064AB3914FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3915")>  _
    Public Property Q064AB3915() As Decimal
        Get
            Return Me.q064AB3915Field
        End Get
        Set
            Me.q064AB3915Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3915Specified() As Boolean
        Get
            Return Me.q064AB3915FieldSpecified
        End Get
        Set
            Me.q064AB3915FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element keeps the letter case shown here, with an uppercase Q, A and B. The serializer
    ''' writes it exactly this way.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3916")>  _
    Public Property Q064AB3916() As Decimal
        Get
            Return Me.q064AB3916Field
        End Get
        Set
            Me.q064AB3916Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3916Specified() As Boolean
        Get
            Return Me.q064AB3916FieldSpecified
        End Get
        Set
            Me.q064AB3916FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3917")>  _
    Public Property Q064AB3917() As Decimal
        Get
            Return Me.q064AB3917Field
        End Get
        Set
            Me.q064AB3917Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flags are not reset by the serializer when writing, so writing the same object twice
    ''' produces the same set of elements both times.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3917Specified() As Boolean
        Get
            Return Me.q064AB3917FieldSpecified
        End Get
        Set
            Me.q064AB3917FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3918")>  _
    Public Property Q064AB3918() As Decimal
        Get
            Return Me.q064AB3918Field
        End Get
        Set
            Me.q064AB3918Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3918Specified() As Boolean
        Get
            Return Me.q064AB3918FieldSpecified
        End Get
        Set
            Me.q064AB3918FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q064A-B3919 is stored with full Decimal precision. A value such as 0.005 is not rounded to
    ''' cents on the way in or out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3919")>  _
    Public Property Q064AB3919() As Decimal
        Get
            Return Me.q064AB3919Field
        End Get
        Set
            Me.q064AB3919Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3919Specified() As Boolean
        Get
            Return Me.q064AB3919FieldSpecified
        End Get
        Set
            Me.q064AB3919FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3920")>  _
    Public Property Q064AB3920() As Decimal
        Get
            Return Me.q064AB3920Field
        End Get
        Set
            Me.q064AB3920Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A caller copying answers between two objects must copy both the value and this flag. Copying
    ''' only the value leaves Q064A-B3920 omitted in the copy.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3920Specified() As Boolean
        Get
            Return Me.q064AB3920FieldSpecified
        End Get
        Set
            Me.q064AB3920FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3921")>  _
    Public Property Q064AB3921() As Decimal
        Get
            Return Me.q064AB3921Field
        End Get
        Set
            Me.q064AB3921Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3921Specified() As Boolean
        Get
            Return Me.q064AB3921FieldSpecified
        End Get
        Set
            Me.q064AB3921FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Writing ignores the thread culture. On a machine whose culture uses a comma separator, 3.75
    ''' is still written as 3.75 in Q064A-B3922.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3922")>  _
    Public Property Q064AB3922() As Decimal
        Get
            Return Me.q064AB3922Field
        End Get
        Set
            Me.q064AB3922Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3922Specified() As Boolean
        Get
            Return Me.q064AB3922FieldSpecified
        End Get
        Set
            Me.q064AB3922FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3923")>  _
    Public Property Q064AB3923() As Decimal
        Get
            Return Me.q064AB3923Field
        End Get
        Set
            Me.q064AB3923Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' False here after a read means the element was absent or named differently in the input. It
    ''' does not mean the amount was zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3923Specified() As Boolean
        Get
            Return Me.q064AB3923FieldSpecified
        End Get
        Set
            Me.q064AB3923FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3924")>  _
    Public Property Q064AB3924() As Decimal
        Get
            Return Me.q064AB3924Field
        End Get
        Set
            Me.q064AB3924Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3924Specified() As Boolean
        Get
            Return Me.q064AB3924FieldSpecified
        End Get
        Set
            Me.q064AB3924FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Amounts entered with Option Strict Off may arrive from Double or String sources through
    ''' implicit conversion. For example, the string 7.5 converts using the current culture before
    ''' being stored here, unlike the invariant parsing used when reading XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3925")>  _
    Public Property Q064AB3925() As Decimal
        Get
            Return Me.q064AB3925Field
        End Get
        Set
            Me.q064AB3925Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3925Specified() As Boolean
        Get
            Return Me.q064AB3925FieldSpecified
        End Get
        Set
            Me.q064AB3925FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3926")>  _
    Public Property Q064AB3926() As Decimal
        Get
            Return Me.q064AB3926Field
        End Get
        Set
            Me.q064AB3926Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' For a new object, the value of Q064A-B3926 stays hidden until this flag is set, even after
    ''' an amount is assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3926Specified() As Boolean
        Get
            Return Me.q064AB3926FieldSpecified
        End Get
        Set
            Me.q064AB3926FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3927")>  _
    Public Property Q064AB3927() As Decimal
        Get
            Return Me.q064AB3927Field
        End Get
        Set
            Me.q064AB3927Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3927Specified() As Boolean
        Get
            Return Me.q064AB3927FieldSpecified
        End Get
        Set
            Me.q064AB3927FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A change to this element name must also be made wherever the same name appears in the
    ''' documents being read. Otherwise matching fails silently and the answer reads as absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3928")>  _
    Public Property Q064AB3928() As Decimal
        Get
            Return Me.q064AB3928Field
        End Get
        Set
            Me.q064AB3928Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3928Specified() As Boolean
        Get
            Return Me.q064AB3928FieldSpecified
        End Get
        Set
            Me.q064AB3928FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3929")>  _
    Public Property Q064AB3929() As Decimal
        Get
            Return Me.q064AB3929Field
        End Get
        Set
            Me.q064AB3929Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' After a read, this and the value agree: True with the parsed amount, or False with 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3929Specified() As Boolean
        Get
            Return Me.q064AB3929FieldSpecified
        End Get
        Set
            Me.q064AB3929FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3930")>  _
    Public Property Q064AB3930() As Decimal
        Get
            Return Me.q064AB3930Field
        End Get
        Set
            Me.q064AB3930Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3930Specified() As Boolean
        Get
            Return Me.q064AB3930FieldSpecified
        End Get
        Set
            Me.q064AB3930FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q064A-B3931 carries no per-element conversion settings. Any DataType or IsNullable argument
    ''' added here would change how every reader of this XML sees the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3931")>  _
    Public Property Q064AB3931() As Decimal
        Get
            Return Me.q064AB3931Field
        End Get
        Set
            Me.q064AB3931Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3931Specified() As Boolean
        Get
            Return Me.q064AB3931FieldSpecified
        End Get
        Set
            Me.q064AB3931FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3932")>  _
    Public Property Q064AB3932() As Decimal
        Get
            Return Me.q064AB3932Field
        End Get
        Set
            Me.q064AB3932Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because the element is omitted rather than emitted empty when this is False, a document read
    ''' back from this output leaves the flag False again. The round trip therefore preserves
    ''' absence.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3932Specified() As Boolean
        Get
            Return Me.q064AB3932FieldSpecified
        End Get
        Set
            Me.q064AB3932FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3933")>  _
    Public Property Q064AB3933() As Decimal
        Get
            Return Me.q064AB3933Field
        End Get
        Set
            Me.q064AB3933Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3933Specified() As Boolean
        Get
            Return Me.q064AB3933FieldSpecified
        End Get
        Set
            Me.q064AB3933FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The number 3934 in the element name is only part of a label. The serializer treats it as an
    ''' opaque name with no numeric meaning.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3934")>  _
    Public Property Q064AB3934() As Decimal
        Get
            Return Me.q064AB3934Field
        End Get
        Set
            Me.q064AB3934Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3934Specified() As Boolean
        Get
            Return Me.q064AB3934FieldSpecified
        End Get
        Set
            Me.q064AB3934FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3935")>  _
    Public Property Q064AB3935() As Decimal
        Get
            Return Me.q064AB3935Field
        End Get
        Set
            Me.q064AB3935Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this True on an unset answer publishes a zero for Q064A-B3935. That zero then
    ''' becomes indistinguishable from a zero the user actually entered.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3935Specified() As Boolean
        Get
            Return Me.q064AB3935FieldSpecified
        End Get
        Set
            Me.q064AB3935FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3936")>  _
    Public Property Q064AB3936() As Decimal
        Get
            Return Me.q064AB3936Field
        End Get
        Set
            Me.q064AB3936Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3936Specified() As Boolean
        Get
            Return Me.q064AB3936FieldSpecified
        End Get
        Set
            Me.q064AB3936FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q064A-B3937 reads and writes the same way as its neighbours. Its position in the output
    ''' depends on its position among the declarations.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3937")>  _
    Public Property Q064AB3937() As Decimal
        Get
            Return Me.q064AB3937Field
        End Get
        Set
            Me.q064AB3937Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3937Specified() As Boolean
        Get
            Return Me.q064AB3937FieldSpecified
        End Get
        Set
            Me.q064AB3937FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3938")>  _
    Public Property Q064AB3938() As Decimal
        Get
            Return Me.q064AB3938Field
        End Get
        Set
            Me.q064AB3938Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' When building output from a form, each answer the user left empty should leave its flag
    ''' False. Once the flag is True, a zero is written as a real answer.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3938Specified() As Boolean
        Get
            Return Me.q064AB3938FieldSpecified
        End Get
        Set
            Me.q064AB3938FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3939")>  _
    Public Property Q064AB3939() As Decimal
        Get
            Return Me.q064AB3939Field
        End Get
        Set
            Me.q064AB3939Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3939Specified() As Boolean
        Get
            Return Me.q064AB3939FieldSpecified
        End Get
        Set
            Me.q064AB3939FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' For Q064A-B3940, an input of 1000.10 is stored with scale 2 and written as 1000.10. An input
    ''' of 1000.1 is written as 1000.1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3940")>  _
    Public Property Q064AB3940() As Decimal
        Get
            Return Me.q064AB3940Field
        End Get
        Set
            Me.q064AB3940Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3940Specified() As Boolean
        Get
            Return Me.q064AB3940FieldSpecified
        End Get
        Set
            Me.q064AB3940FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3941")>  _
    Public Property Q064AB3941() As Decimal
        Get
            Return Me.q064AB3941Field
        End Get
        Set
            Me.q064AB3941Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Only True or False can be stored here; the flag has no third state. An answer given as
    ''' absent and one never touched look the same.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3941Specified() As Boolean
        Get
            Return Me.q064AB3941FieldSpecified
        End Get
        Set
            Me.q064AB3941FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3942")>  _
    Public Property Q064AB3942() As Decimal
        Get
            Return Me.q064AB3942Field
        End Get
        Set
            Me.q064AB3942Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3942Specified() As Boolean
        Get
            Return Me.q064AB3942FieldSpecified
        End Get
        Set
            Me.q064AB3942FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An element that appears empty in the input, with no text, fails Decimal parsing. That
    ''' failure makes the whole Deserialize call throw, not just this answer.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3943")>  _
    Public Property Q064AB3943() As Decimal
        Get
            Return Me.q064AB3943Field
        End Get
        Set
            Me.q064AB3943Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3943Specified() As Boolean
        Get
            Return Me.q064AB3943FieldSpecified
        End Get
        Set
            Me.q064AB3943FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3944")>  _
    Public Property Q064AB3944() As Decimal
        Get
            Return Me.q064AB3944Field
        End Get
        Set
            Me.q064AB3944Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer uses this flag and the value as a pair. Code that resets an answer usually
    ''' clears both so that a stale amount cannot resurface.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3944Specified() As Boolean
        Get
            Return Me.q064AB3944FieldSpecified
        End Get
        Set
            Me.q064AB3944FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3945")>  _
    Public Property Q064AB3945() As Decimal
        Get
            Return Me.q064AB3945Field
        End Get
        Set
            Me.q064AB3945Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3945Specified() As Boolean
        Get
            Return Me.q064AB3945FieldSpecified
        End Get
        Set
            Me.q064AB3945FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q064A-B3946 accepts a leading plus sign on reading. For example, +12 is stored as 12 and
    ''' written without the sign.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3946")>  _
    Public Property Q064AB3946() As Decimal
        Get
            Return Me.q064AB3946Field
        End Get
        Set
            Me.q064AB3946Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3946Specified() As Boolean
        Get
            Return Me.q064AB3946FieldSpecified
        End Get
        Set
            Me.q064AB3946FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3947")>  _
    Public Property Q064AB3947() As Decimal
        Get
            Return Me.q064AB3947Field
        End Get
        Set
            Me.q064AB3947Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3947Specified() As Boolean
        Get
            Return Me.q064AB3947FieldSpecified
        End Get
        Set
            Me.q064AB3947FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No attribute here marks the element as required, so its absence from the input is never an
    ''' error for Q064A-B3948.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3948")>  _
    Public Property Q064AB3948() As Decimal
        Get
            Return Me.q064AB3948Field
        End Get
        Set
            Me.q064AB3948Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3948Specified() As Boolean
        Get
            Return Me.q064AB3948FieldSpecified
        End Get
        Set
            Me.q064AB3948FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3949")>  _
    Public Property Q064AB3949() As Decimal
        Get
            Return Me.q064AB3949Field
        End Get
        Set
            Me.q064AB3949Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This flag describes only Q064A-B3949. Counting how many answers are present in the block
    ''' means checking each Specified flag in turn.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3949Specified() As Boolean
        Get
            Return Me.q064AB3949FieldSpecified
        End Get
        Set
            Me.q064AB3949FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3950")>  _
    Public Property Q064AB3950() As Decimal
        Get
            Return Me.q064AB3950Field
        End Get
        Set
            Me.q064AB3950Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3950Specified() As Boolean
        Get
            Return Me.q064AB3950FieldSpecified
        End Get
        Set
            Me.q064AB3950FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Exact base-ten storage means a sum such as 19.99 plus 0.01 of values from this block equals
    ''' exactly 20.00.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3951")>  _
    Public Property Q064AB3951() As Decimal
        Get
            Return Me.q064AB3951Field
        End Get
        Set
            Me.q064AB3951Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3951Specified() As Boolean
        Get
            Return Me.q064AB3951FieldSpecified
        End Get
        Set
            Me.q064AB3951FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3952")>  _
    Public Property Q064AB3952() As Decimal
        Get
            Return Me.q064AB3952Field
        End Get
        Set
            Me.q064AB3952Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3952Specified() As Boolean
        Get
            Return Me.q064AB3952FieldSpecified
        End Get
        Set
            Me.q064AB3952FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q064A-B3953 is treated like every other amount in the block. Nothing in the attribute or
    ''' accessors gives it special parsing or formatting.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3953")>  _
    Public Property Q064AB3953() As Decimal
        Get
            Return Me.q064AB3953Field
        End Get
        Set
            Me.q064AB3953Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3953Specified() As Boolean
        Get
            Return Me.q064AB3953FieldSpecified
        End Get
        Set
            Me.q064AB3953FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3954")>  _
    Public Property Q064AB3954() As Decimal
        Get
            Return Me.q064AB3954Field
        End Get
        Set
            Me.q064AB3954Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Deserializing into an object that already holds answers leaves this flag as it was when the
    ''' element is absent. The serializer normally builds a fresh instance, though, so stale flags
    ''' arise only from objects reused in code.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3954Specified() As Boolean
        Get
            Return Me.q064AB3954FieldSpecified
        End Get
        Set
            Me.q064AB3954FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3955")>  _
    Public Property Q064AB3955() As Decimal
        Get
            Return Me.q064AB3955Field
        End Get
        Set
            Me.q064AB3955Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3955Specified() As Boolean
        Get
            Return Me.q064AB3955FieldSpecified
        End Get
        Set
            Me.q064AB3955FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The numbers in the element names continue past 3950 without a break up to 3961. The property
    ''' order matches that run.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3956")>  _
    Public Property Q064AB3956() As Decimal
        Get
            Return Me.q064AB3956Field
        End Get
        Set
            Me.q064AB3956Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3956Specified() As Boolean
        Get
            Return Me.q064AB3956FieldSpecified
        End Get
        Set
            Me.q064AB3956FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3957")>  _
    Public Property Q064AB3957() As Decimal
        Get
            Return Me.q064AB3957Field
        End Get
        Set
            Me.q064AB3957Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag for Q064A-B3957 changes only through this setter, either by the caller or by
    ''' XmlSerializer during a read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3957Specified() As Boolean
        Get
            Return Me.q064AB3957FieldSpecified
        End Get
        Set
            Me.q064AB3957FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3958")>  _
    Public Property Q064AB3958() As Decimal
        Get
            Return Me.q064AB3958Field
        End Get
        Set
            Me.q064AB3958Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3958Specified() As Boolean
        Get
            Return Me.q064AB3958FieldSpecified
        End Get
        Set
            Me.q064AB3958FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q064A-B3959 is one of the last three entries in the Q064A-B39 run. Its handling is the same
    ''' as the first entry's.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3959")>  _
    Public Property Q064AB3959() As Decimal
        Get
            Return Me.q064AB3959Field
        End Get
        Set
            Me.q064AB3959Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3959Specified() As Boolean
        Get
            Return Me.q064AB3959FieldSpecified
        End Get
        Set
            Me.q064AB3959FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3960")>  _
    Public Property Q064AB3960() As Decimal
        Get
            Return Me.q064AB3960Field
        End Get
        Set
            Me.q064AB3960Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This flag gates the output of Q064A-B3960. When it is False, only the element disappears and
    ''' the stored amount is kept.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3960Specified() As Boolean
        Get
            Return Me.q064AB3960FieldSpecified
        End Get
        Set
            Me.q064AB3960FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q064A-B3961 closes the 61-element run. The Q07 block that follows switches from amounts to
    ''' Boolean, Date and Decimal answers.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q064A-B3961")>  _
    Public Property Q064AB3961() As Decimal
        Get
            Return Me.q064AB3961Field
        End Get
        Set
            Me.q064AB3961Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q064AB3961Specified() As Boolean
        Get
            Return Me.q064AB3961FieldSpecified
        End Get
        Set
            Me.q064AB3961FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Boolean text is parsed as xs:boolean, so true, false, 1 and 0 are all accepted on
    ''' reading. The serializer always writes true or false, so an input of 1 comes back out as
    ''' true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-1-2")>  _
    Public Property Q0712() As Boolean
        Get
            ' An unset answer returns False. Only Q0712Specified separates that from an explicit
            ' false in the input.
            Return Me.q0712Field
        End Get
        Set
            ' Storing False is a real answer. With the flag set, it is written as false rather
            ' than omitted.
            Me.q0712Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Together with the value, this flag gives three states: element absent, element false, or
    ''' element true.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0712Specified() As Boolean
        Get
            Return Me.q0712FieldSpecified
        End Get
        Set
            Me.q0712FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType date makes the serializer write only the calendar day in yyyy-MM-dd form. Any time
    ''' of day held in the value is dropped from the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-3", DataType:="date")>  _
    Public Property Q073() As Date
        Get
            ' When nothing was assigned or read, this returns Date.MinValue. That value is written
            ' only if Q073Specified is True.
            Return Me.q073Field
        End Get
        Set
            ' A value carrying a time of day is stored whole, but after a round trip through XML
            ' it comes back at midnight of the same day.
            Me.q073Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence of Q07-3 is tracked here just as for the amounts. A Date cannot be Nothing, so this
    ''' flag is the only sign that the date was supplied.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q073Specified() As Boolean
        Get
            Return Me.q073FieldSpecified
        End Get
        Set
            Me.q073FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q07-4-5 uses the same xs:boolean parsing as Q07-1-2. For example, an input of 0 reads as
    ''' False and the flag is set to True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-4-5")>  _
    Public Property Q0745() As Boolean
        Get
            Return Me.q0745Field
        End Get
        Set
            Me.q0745Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' When this is False, Q07-4-5 is omitted even if the stored value is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0745Specified() As Boolean
        Get
            Return Me.q0745FieldSpecified
        End Get
        Set
            Me.q0745FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q07-6 is the only Decimal in the Q07 block here. It follows the same invariant parsing and
    ''' formatting as the Q063 and Q064 amounts.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-6")>  _
    Public Property Q076() As Decimal
        Get
            Return Me.q076Field
        End Get
        Set
            Me.q076Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' After a read, this is True only if Q07-6 was present with a valid decimal. An invalid one
    ''' makes Deserialize throw instead.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q076Specified() As Boolean
        Get
            Return Me.q076FieldSpecified
        End Get
        Set
            Me.q076FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q07-7-8 holds a Boolean read as xs:boolean, so an input of 1 stores True and is written back
    ''' as true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-7-8")>  _
    Public Property Q0778() As Boolean
        Get
            ' The getter returns False when nothing was read or assigned. The default and an
            ' explicit false look the same from here.
            Return Me.q0778Field
        End Get
        Set
            ' The setter stores the given Boolean with no conversion. Under Option Strict Off, a
            ' numeric source converts so that zero becomes False and any other number becomes
            ' True.
            Me.q0778Field = value
        End Set
    End Property
End Class
