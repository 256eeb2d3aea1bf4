' Holds decimal amounts for AnexoASNCType and controls which of them XmlSerializer writes and
' reads back. Each amount is a pair of public properties. One is a Decimal that
' XmlElementAttribute maps to a hyphenated element name. The other is a Boolean with the same name
' plus Specified, marked XmlIgnore, which the serializer checks before writing the element and
' sets after reading it. Every accessor only reads or writes its own field, so the pairs share no
' state and need no call order beyond setting both halves of a pair before serializing. Rows A5733
' to A5737 run through numbered items to an 11-soma entry, A5738 holds only -soma entries, and
' A5739-1 closes the block.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5733-4")>
    Public Property Q05A05121AA57334() As Decimal
        Get
            ' Each amount here is a Decimal, a value type, so a field that was never filled in
            ' still reads back as 0. The paired Specified flag is what tells a blank field
            ' from a real zero. With the flag False the element is left out of the XML. With
            ' it True the element is written even for 0, as
            ' <Q05A-05121A-A5733-4>0</Q05A-05121A-A5733-4>.
            Return Me.q05A05121AA57334Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning an amount does not touch Q05A05121AA57334Specified. A caller that sets
            ' only the amount keeps the value in memory, but XmlSerializer still leaves the
            ' element out while the flag is False, so the two must be set together.
            Me.q05A05121AA57334Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57334Specified() As Boolean
        Get
            ' XmlSerializer finds this flag by name alone: it must be the amount property's
            ' name followed by Specified. If either name changes, the pairing is lost without
            ' any error, and the amount is then written on every serialization, with blank
            ' fields going out as 0.
            Return Me.q05A05121AA57334FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' When the XML is read back, XmlSerializer sets this flag to True for each element
            ' it finds. It leaves the flag False for any element absent from the file.
            Me.q05A05121AA57334FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5733-5")>
    Public Property Q05A05121AA57335() As Decimal
        Get
            ' The element name comes from the XmlElementAttribute string, not from the
            ' property name, since hyphenated names cannot be Visual Basic identifiers.
            ' Renaming the property leaves the XML unchanged, while editing the string changes
            ' the element that is written and the one looked for on reading.
            Return Me.q05A05121AA57335Field
        End Get
        Set(ByVal value As Decimal)
            ' XmlSerializer writes the amount with invariant culture whatever the thread
            ' culture is. 1234.5 is written as "1234.5", never as "1.234,5", and a negative
            ' amount keeps its leading minus sign.
            Me.q05A05121AA57335Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57335Specified() As Boolean
        Get
            ' XmlIgnoreAttribute keeps this flag out of the XML. Its only effect on the output
            ' is whether Q05A-05121A-A5733-5 appears.
            Return Me.q05A05121AA57335FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Clearing the flag does not reset the stored amount, and the getter of
            ' Q05A05121AA57335 goes on returning the old value. Code that reads amounts back
            ' has to test the flag to tell blank from filled.
            Me.q05A05121AA57335FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5733-6")>
    Public Property Q05A05121AA57336() As Decimal
        Get
            ' A Decimal keeps its scale, and so does the text written for it. 1234.50D is
            ' written as "1234.50" and 1234.5D as "1234.5", so two equal amounts can look
            ' different in the file.
            Return Me.q05A05121AA57336Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter does no range or sign check. Any Decimal is accepted and written
            ' exactly as assigned, including negative amounts.
            Me.q05A05121AA57336Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57336Specified() As Boolean
        Get
            ' The backing fields differ from the properties by a Field suffix rather than by case.
            ' Visual Basic identifiers ignore case, so q05A05121AA57336 would be the same name as
            ' the property Q05A05121AA57336. The flag's field ends in FieldSpecified while its
            ' property ends in Specified, so a text search for one name does not find the other.
            Return Me.q05A05121AA57336FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The amount and this flag can be assigned in either order, because nothing reads them
            ' together until serialization runs. Only their state at that moment counts, so an
            ' amount assigned after its flag was cleared is still left out.
            Me.q05A05121AA57336FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5733-7")>
    Public Property Q05A05121AA57337() As Decimal
        Get
            ' Both accessors are Public, and XmlSerializer needs that: it writes only public
            ' properties it can read and fills only those it can set. With a Private or Friend
            ' setter the property would count as read-only, and Q05A-05121A-A5733-7 would drop out
            ' of both writing and reading without any error.
            Return Me.q05A05121AA57337Field
        End Get
        Set(ByVal value As Decimal)
            ' An Integer or Long widens to Decimal with no cast and keeps scale 0. Assigning 100
            ' writes 100, while assigning 100.00D writes 100.00, although the two compare equal.
            Me.q05A05121AA57337Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57337Specified() As Boolean
        Get
            ' Reading an amount never touches its flag. Code that only reads Q05A05121AA57337 to
            ' show it leaves this flag as it was, so a shown 0 says nothing about whether the
            ' element will be written.
            Return Me.q05A05121AA57337FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' A flag stays True until something assigns False. An instance reused for a second
            ' document still carries every flag set for the first. Each entry the second document
            ' lacks therefore needs its flag cleared, or the earlier amount is written again.
            Me.q05A05121AA57337FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5733-8")>
    Public Property Q05A05121AA57338() As Decimal
        Get
            ' A Double has to be converted before it can be stored here, and that conversion keeps
            ' fifteen significant digits. CDec(1 / 3) gives 0.333333333333333, and that is exactly
            ' the text later written.
            Return Me.q05A05121AA57338Field
        End Get
        Set(ByVal value As Decimal)
            ' Decimal division keeps up to 28 decimal places. Assigning 10D / 3D stores
            ' 3.3333333333333333333333333333, and the serializer writes every one of those digits.
            ' An amount wanted with two places has to be rounded before it reaches this setter.
            Me.q05A05121AA57338Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57338Specified() As Boolean
        Get
            ' A Boolean field that was never assigned holds False, so an amount whose flag has
            ' never been set is not written at all.
            Return Me.q05A05121AA57338FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Rounding done before assignment follows the .NET midpoint rules.
            ' Decimal.Round(2.345D, 2) gives 2.34 by taking the even neighbour. Math.Round(2.345D,
            ' 2, MidpointRounding.AwayFromZero) gives 2.35.
            Me.q05A05121AA57338FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5733-9")>
    Public Property Q05A05121AA57339() As Decimal
        Get
            ' The attribute names no namespace, so the element takes the namespace the serializer
            ' applies to the enclosing AnexoASNCType element. On reading, an element with the same
            ' local name in a different namespace does not match, and this pair stays unread.
            Return Me.q05A05121AA57339Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter only stores the value. It raises no change event, so a form or grid bound
            ' to this property is not told about assignments made in code.
            Me.q05A05121AA57339Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57339Specified() As Boolean
        Get
            ' Element names are matched by exact, case-sensitive text when reading. Take a file
            ' holding q05a-05121a-a5733-9. The serializer skips that unknown element without
            ' throwing, the amount keeps its value, and this flag stays False.
            Return Me.q05A05121AA57339FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Two objects holding the same amounts can still write different XML, since the output
            ' depends on each flag too. Copying an amount from one object to another with an
            ' assignment carries only the number. The target's flag has to be copied as well, or
            ' the target does not write it.
            Me.q05A05121AA57339FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5733-10")>
    Public Property Q05A05121AA573310() As Decimal
        Get
            ' The property name is the element name with its hyphens removed.
            ' Q05A-05121A-A5733-10 becomes Q05A05121AA573310, where the trailing 10 is item
            ' ten, not item one followed by a zero.
            Return Me.q05A05121AA573310Field
        End Get
        Set(ByVal value As Decimal)
            ' On reading, the text is parsed with invariant rules. They allow a leading sign, a
            ' decimal point and surrounding white space, but no exponent and no group separator.
            ' 1E3 and 1,234.5 both make deserialization throw, while +12.5 padded with spaces
            ' reads as 12.5.
            Me.q05A05121AA573310Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA573310Specified() As Boolean
        Get
            ' Flags are checked one pair at a time, so a row can be written with gaps. With flags
            ' True only for A5733-4 and A5733-10, the XML holds those two elements and nothing at
            ' all for items 5 to 9, not even empty ones.
            Return Me.q05A05121AA573310FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Reading that same XML back sets only those two flags. Items 5 to 9 keep their flags
            ' False, so their amounts must not be taken as values read from the file.
            Me.q05A05121AA573310FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5733-11-soma")>
    Public Property Q05A05121AA573311soma() As Decimal
        Get
            ' This -soma amount is stored and returned exactly as assigned. The setter does no
            ' arithmetic and checks nothing against the A5733 amounts above it, so whatever is
            ' set here is what gets written.
            Return Me.q05A05121AA573311somaField
        End Get
        Set(ByVal value As Decimal)
            ' A total worked out by the caller before assignment is exact in Decimal for ordinary
            ' amounts. 0.1D + 0.2D is exactly 0.3, whereas the Double sum 0.1 + 0.2 is not.
            Me.q05A05121AA573311somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA573311somaSpecified() As Boolean
        Get
            ' This flag works as for any other amount. The -soma element is left out while it
            ' is False, even when the numbered A5733 elements beside it are written.
            Return Me.q05A05121AA573311somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA573311somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5734-1")>
    Public Property Q05A05121AA57341() As Decimal
        Get
            ' The A5734 row repeats the A5733 layout: items 1 to 10 with their own flags, then
            ' an 11-soma entry. Each pair is independent, so filling one item says nothing
            ' about its neighbours.
            Return Me.q05A05121AA57341Field
        End Get
        Set(ByVal value As Decimal)
            ' The doubled A in the property name comes from joining the letters on each side of a
            ' hyphen, so 05121A-A5734 becomes 05121AA5734. The full element Q05A-05121A-A5734-1
            ' thus turns into Q05A05121AA57341.
            Me.q05A05121AA57341Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57341Specified() As Boolean
        Get
            ' For an element absent from the file, deserialization leaves the amount at
            ' whatever value the object already held. Only this flag, set to False, shows that
            ' nothing was read.
            Return Me.q05A05121AA57341FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Code that reaches these pairs by name, such as reflection or data binding, must use
            ' the property names. Queries on the written XML, such as XPath or LINQ to XML, must
            ' use the hyphenated element names. The two never coincide in this class.
            Me.q05A05121AA57341FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5734-2")>
    Public Property Q05A05121AA57342() As Decimal
        Get
            ' Reading keeps the scale of the text. An element holding 1234.50 deserializes to a
            ' Decimal with two decimal places, so serializing that object again writes 1234.50
            ' unchanged, not 1234.5.
            Return Me.q05A05121AA57342Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57342Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57342Specified() As Boolean
        Get
            Return Me.q05A05121AA57342FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57342FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5734-3")>
    Public Property Q05A05121AA57343() As Decimal
        Get
            Return Me.q05A05121AA57343Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57343Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57343Specified() As Boolean
        Get
            Return Me.q05A05121AA57343FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57343FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5734-4")>
    Public Property Q05A05121AA57344() As Decimal
        Get
            Return Me.q05A05121AA57344Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57344Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57344Specified() As Boolean
        Get
            Return Me.q05A05121AA57344FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57344FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5734-5")>
    Public Property Q05A05121AA57345() As Decimal
        Get
            Return Me.q05A05121AA57345Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57345Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57345Specified() As Boolean
        Get
            Return Me.q05A05121AA57345FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57345FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5734-6")>
    Public Property Q05A05121AA57346() As Decimal
        Get
            ' The getter returns the Decimal by value. Changing a local variable that holds the
            ' result leaves the stored amount as it was, and only an assignment through the setter
            ' changes it.
            Return Me.q05A05121AA57346Field
        End Get
        Set(ByVal value As Decimal)
            ' Q05A05121AA57346 += 5 runs the getter, adds 5 and then runs this setter. The new
            ' amount is stored, but the flag is left exactly as it was before.
            Me.q05A05121AA57346Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57346Specified() As Boolean
        Get
            Return Me.q05A05121AA57346FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57346FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5734-7")>
    Public Property Q05A05121AA57347() As Decimal
        Get
            Return Me.q05A05121AA57347Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57347Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57347Specified() As Boolean
        Get
            Return Me.q05A05121AA57347FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57347FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5734-8")>
    Public Property Q05A05121AA57348() As Decimal
        Get
            Return Me.q05A05121AA57348Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57348Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57348Specified() As Boolean
        Get
            Return Me.q05A05121AA57348FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57348FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5734-9")>
    Public Property Q05A05121AA57349() As Decimal
        Get
            Return Me.q05A05121AA57349Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57349Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57349Specified() As Boolean
        Get
            Return Me.q05A05121AA57349FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57349FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5734-10")>
    Public Property Q05A05121AA573410() As Decimal
        Get
            ' Here too the trailing 10 in Q05A05121AA573410 comes from the element suffix -10.
            ' Dropping the hyphens is the only change from the element name.
            Return Me.q05A05121AA573410Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA573410Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA573410Specified() As Boolean
        Get
            Return Me.q05A05121AA573410FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA573410FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5734-11-soma")>
    Public Property Q05A05121AA573411soma() As Decimal
        Get
            Return Me.q05A05121AA573411somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA573411somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA573411somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA573411somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA573411somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5735-1")>
    Public Property Q05A05121AA57351() As Decimal
        Get
            ' An element that is present but empty cannot be read back. An empty string does
            ' not parse as a Decimal, so deserialization throws, and a blank field therefore
            ' has to be left out rather than written empty.
            Return Me.q05A05121AA57351Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57351Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57351Specified() As Boolean
        Get
            Return Me.q05A05121AA57351FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57351FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5735-2")>
    Public Property Q05A05121AA57352() As Decimal
        Get
            ' A value in the XML outside the Decimal range, roughly plus or minus 7.9 × 10^28,
            ' also makes deserialization throw instead of being stored here.
            Return Me.q05A05121AA57352Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57352Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57352Specified() As Boolean
        Get
            Return Me.q05A05121AA57352FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57352FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5735-3")>
    Public Property Q05A05121AA57353() As Decimal
        Get
            ' When any amount in a file cannot be parsed, Deserialize throws
            ' InvalidOperationException with the parse failure as its InnerException. The caller
            ' gets no object back, not one with this pair merely left unset.
            Return Me.q05A05121AA57353Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57353Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57353Specified() As Boolean
        Get
            Return Me.q05A05121AA57353FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57353FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5735-4")>
    Public Property Q05A05121AA57354() As Decimal
        Get
            ' Each attribute string has to stay unique within the type. If two properties mapped
            ' to the same element name, creating an XmlSerializer for AnexoASNCType would throw
            ' InvalidOperationException before any XML was touched.
            Return Me.q05A05121AA57354Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57354Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57354Specified() As Boolean
        Get
            Return Me.q05A05121AA57354FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57354FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5735-5")>
    Public Property Q05A05121AA57355() As Decimal
        Get
            Return Me.q05A05121AA57355Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57355Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57355Specified() As Boolean
        Get
            Return Me.q05A05121AA57355FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57355FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5735-6")>
    Public Property Q05A05121AA57356() As Decimal
        Get
            ' Decimal arithmetic in a caller rounds at 28 to 29 significant digits. 1D / 3D * 3D
            ' gives 0.9999999999999999999999999999, not 1, and if assigned here that value is
            ' written exactly as it is.
            Return Me.q05A05121AA57356Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57356Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57356Specified() As Boolean
        Get
            Return Me.q05A05121AA57356FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57356FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5735-7")>
    Public Property Q05A05121AA57357() As Decimal
        Get
            ' The Decimal returned here formats by the current culture when its own ToString is
            ' called. Under a culture with a comma decimal separator, 1234.5 shows as 1234,5,
            ' unlike the invariant text the serializer writes, so displayed text can differ from
            ' the file.
            Return Me.q05A05121AA57357Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57357Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57357Specified() As Boolean
        Get
            Return Me.q05A05121AA57357FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57357FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5735-8")>
    Public Property Q05A05121AA57358() As Decimal
        Get
            ' Parsing input before assignment can shift values. Decimal.Parse("1,5",
            ' CultureInfo.InvariantCulture) returns 15, because its default number style accepts
            ' group separators. Input written with comma decimals needs its matching culture to
            ' come out as 1.5.
            Return Me.q05A05121AA57358Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57358Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57358Specified() As Boolean
        Get
            Return Me.q05A05121AA57358FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57358FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5735-9")>
    Public Property Q05A05121AA57359() As Decimal
        Get
            Return Me.q05A05121AA57359Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57359Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57359Specified() As Boolean
        Get
            Return Me.q05A05121AA57359FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57359FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5735-10")>
    Public Property Q05A05121AA573510() As Decimal
        Get
            ' Reading keeps the number but not its exact spelling. 007.50 and +7.50 both read as
            ' 7.50 and are written back as 7.50. Leading zeros and a plus sign are lost on a round
            ' trip, while trailing zeros stay.
            Return Me.q05A05121AA573510Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA573510Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA573510Specified() As Boolean
        Get
            Return Me.q05A05121AA573510FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA573510FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5735-11-soma")>
    Public Property Q05A05121AA573511soma() As Decimal
        Get
            ' Without the attribute, Q05A05121AA573511soma could be split in more than one way,
            ' for example as row A57351 or as A5735 with item 11. Only the string
            ' Q05A-05121A-A5735-11-soma fixes it as item 11 of row A5735, so the attribute is the
            ' guide when matching a property to a file entry.
            Return Me.q05A05121AA573511somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA573511somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA573511somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA573511somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA573511somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5736-1")>
    Public Property Q05A05121AA57361() As Decimal
        Get
            Return Me.q05A05121AA57361Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57361Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57361Specified() As Boolean
        Get
            Return Me.q05A05121AA57361FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57361FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5736-2")>
    Public Property Q05A05121AA57362() As Decimal
        Get
            Return Me.q05A05121AA57362Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57362Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57362Specified() As Boolean
        Get
            Return Me.q05A05121AA57362FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57362FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5736-3")>
    Public Property Q05A05121AA57363() As Decimal
        Get
            Return Me.q05A05121AA57363Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57363Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57363Specified() As Boolean
        Get
            Return Me.q05A05121AA57363FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57363FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5736-4")>
    Public Property Q05A05121AA57364() As Decimal
        Get
            ' No DefaultValueAttribute is applied, so the serializer has no default to compare
            ' with and decides by the flag alone. An amount is never dropped just because it
            ' equals some default.
            Return Me.q05A05121AA57364Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57364Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57364Specified() As Boolean
        Get
            Return Me.q05A05121AA57364FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57364FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5736-5")>
    Public Property Q05A05121AA57365() As Decimal
        Get
            Return Me.q05A05121AA57365Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57365Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57365Specified() As Boolean
        Get
            Return Me.q05A05121AA57365FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57365FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5736-6")>
    Public Property Q05A05121AA57366() As Decimal
        Get
            Return Me.q05A05121AA57366Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57366Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57366Specified() As Boolean
        Get
            Return Me.q05A05121AA57366FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57366FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5736-7")>
    Public Property Q05A05121AA57367() As Decimal
        Get
            Return Me.q05A05121AA57367Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57367Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57367Specified() As Boolean
        Get
            Return Me.q05A05121AA57367FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57367FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5736-8")>
    Public Property Q05A05121AA57368() As Decimal
        Get
            Return Me.q05A05121AA57368Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57368Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57368Specified() As Boolean
        Get
            Return Me.q05A05121AA57368FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57368FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5736-9")>
    Public Property Q05A05121AA57369() As Decimal
        Get
            Return Me.q05A05121AA57369Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57369Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57369Specified() As Boolean
        Get
            Return Me.q05A05121AA57369FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57369FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5736-10")>
    Public Property Q05A05121AA573610() As Decimal
        Get
            Return Me.q05A05121AA573610Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA573610Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA573610Specified() As Boolean
        Get
            Return Me.q05A05121AA573610FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA573610FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5736-11-soma")>
    Public Property Q05A05121AA573611soma() As Decimal
        Get
            ' Adding amounts near Decimal.MaxValue throws OverflowException in the caller's code
            ' instead of wrapping around. A total that overflowed therefore never reaches this
            ' setter as a wrong number.
            Return Me.q05A05121AA573611somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA573611somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA573611somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA573611somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA573611somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5737-1")>
    Public Property Q05A05121AA57371() As Decimal
        Get
            Return Me.q05A05121AA57371Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57371Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57371Specified() As Boolean
        Get
            Return Me.q05A05121AA57371FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57371FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5737-2")>
    Public Property Q05A05121AA57372() As Decimal
        Get
            Return Me.q05A05121AA57372Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57372Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57372Specified() As Boolean
        Get
            Return Me.q05A05121AA57372FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57372FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5737-3")>
    Public Property Q05A05121AA57373() As Decimal
        Get
            Return Me.q05A05121AA57373Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57373Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57373Specified() As Boolean
        Get
            Return Me.q05A05121AA57373FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57373FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5737-4")>
    Public Property Q05A05121AA57374() As Decimal
        Get
            Return Me.q05A05121AA57374Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57374Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57374Specified() As Boolean
        Get
            Return Me.q05A05121AA57374FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57374FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5737-5")>
    Public Property Q05A05121AA57375() As Decimal
        Get
            ' Rounding never adds places. Decimal.Round(7D, 2) is still 7 and is written as 7, not
            ' 7.00, so values in the same row can carry different numbers of decimals.
            Return Me.q05A05121AA57375Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57375Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57375Specified() As Boolean
        Get
            Return Me.q05A05121AA57375FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57375FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5737-6")>
    Public Property Q05A05121AA57376() As Decimal
        Get
            Return Me.q05A05121AA57376Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57376Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57376Specified() As Boolean
        Get
            Return Me.q05A05121AA57376FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57376FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5737-7")>
    Public Property Q05A05121AA57377() As Decimal
        Get
            Return Me.q05A05121AA57377Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57377Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57377Specified() As Boolean
        Get
            Return Me.q05A05121AA57377FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57377FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5737-8")>
    Public Property Q05A05121AA57378() As Decimal
        Get
            ' A Decimal is never written in exponent form. 0.0000001D goes out as 0.0000001, and
            ' 1000000000000D as 1000000000000, whatever the size of the amount.
            Return Me.q05A05121AA57378Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57378Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57378Specified() As Boolean
        Get
            Return Me.q05A05121AA57378FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57378FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5737-9")>
    Public Property Q05A05121AA57379() As Decimal
        Get
            Return Me.q05A05121AA57379Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57379Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57379Specified() As Boolean
        Get
            Return Me.q05A05121AA57379FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57379FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5737-10")>
    Public Property Q05A05121AA573710() As Decimal
        Get
            Return Me.q05A05121AA573710Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA573710Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA573710Specified() As Boolean
        Get
            Return Me.q05A05121AA573710FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA573710FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5737-11-soma")>
    Public Property Q05A05121AA573711soma() As Decimal
        Get
            ' Rounding items before summing can give a different total than rounding the sum.
            ' Three items of 0.005 each round to zero with Decimal.Round at two places, so their
            ' rounded sum is 0. Their unrounded sum 0.015 rounds to 0.02.
            Return Me.q05A05121AA573711somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA573711somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA573711somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA573711somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA573711somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5738-1-soma")>
    Public Property Q05A05121AA57381soma() As Decimal
        Get
            ' Every element of the A5738 row carries the -soma suffix, items 1 to 11 alike.
            ' Each one is still a plain stored Decimal with its own flag and is written only
            ' when that flag is True.
            Return Me.q05A05121AA57381somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57381somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57381somaSpecified() As Boolean
        Get
            ' The flags of the A5738 row are not linked to the flags of the rows above it.
            ' Setting amounts in A5733 to A5737 does not cause any A5738 element to be
            ' written.
            Return Me.q05A05121AA57381somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57381somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5738-2-soma")>
    Public Property Q05A05121AA57382soma() As Decimal
        Get
            Return Me.q05A05121AA57382somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57382somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57382somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA57382somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57382somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5738-3-soma")>
    Public Property Q05A05121AA57383soma() As Decimal
        Get
            Return Me.q05A05121AA57383somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57383somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57383somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA57383somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57383somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5738-4-soma")>
    Public Property Q05A05121AA57384soma() As Decimal
        Get
            Return Me.q05A05121AA57384somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57384somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57384somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA57384somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57384somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5738-5-soma")>
    Public Property Q05A05121AA57385soma() As Decimal
        Get
            Return Me.q05A05121AA57385somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57385somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57385somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA57385somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57385somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5738-6-soma")>
    Public Property Q05A05121AA57386soma() As Decimal
        Get
            Return Me.q05A05121AA57386somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57386somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57386somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA57386somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57386somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5738-7-soma")>
    Public Property Q05A05121AA57387soma() As Decimal
        Get
            Return Me.q05A05121AA57387somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57387somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57387somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA57387somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57387somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5738-8-soma")>
    Public Property Q05A05121AA57388soma() As Decimal
        Get
            Return Me.q05A05121AA57388somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57388somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57388somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA57388somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57388somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5738-9-soma")>
    Public Property Q05A05121AA57389soma() As Decimal
        Get
            Return Me.q05A05121AA57389somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA57389somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57389somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA57389somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57389somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5738-10-soma")>
    Public Property Q05A05121AA573810soma() As Decimal
        Get
            Return Me.q05A05121AA573810somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA573810somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA573810somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA573810somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA573810somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5738-11-soma")>
    Public Property Q05A05121AA573811soma() As Decimal
        Get
            ' Visual Basic would accept Q05A05121AA573811SOMA as this same member, because
            ' identifiers ignore case. Element names in the file are compared with case, though,
            ' so the lowercase soma in the attribute string is the spelling the XML has to carry.
            Return Me.q05A05121AA573811somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q05A05121AA573811somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA573811somaSpecified() As Boolean
        Get
            Return Me.q05A05121AA573811somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA573811somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-05121A-A5739-1")>
    Public Property Q05A05121AA57391() As Decimal
        Get
            ' Q05A-05121A-A5739-1 follows the same rule as every other pair in this class. The
            ' amount is written only while Q05A05121AA57391Specified is True, and reading the
            ' file back sets that flag only when the element is present.
            Return Me.q05A05121AA57391Field
        End Get
        Set(ByVal value As Decimal)
            ' A Decimal is 16 bytes, and .NET guarantees atomic writes only for values no wider
            ' than a native pointer. A thread reading this amount while another thread assigns it
            ' can see a mix of old and new bytes.
            Me.q05A05121AA57391Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A05121AA57391Specified() As Boolean
        Get
            ' The getters and setters read and write their fields directly, with no locking.
            ' Setting an amount and its flag from two threads without outside locking can
            ' leave them out of step when the object is serialized.
            Return Me.q05A05121AA57391FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05A05121AA57391FieldSpecified = value
        End Set
    End Property

End Class
