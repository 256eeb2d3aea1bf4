' Holds the numeric boxes of two groups, Q08-083 and Q08-084, as 73 Decimal amounts that
' XmlSerializer reads from and writes to XML elements whose hyphenated names come from
' XmlElementAttribute strings. Each amount lives in a private field behind a public property whose
' getter and setter pass the value straight through, with no rounding, range check or arithmetic
' across boxes. Amounts come paired with Boolean companions exposed as XmlIgnore properties ending
' in Specified. XmlSerializer reads a companion when writing, to decide whether the element
' appears, and sets it when reading, to record that the element did appear. Code that fills an
' instance therefore sets an amount together with its flag, and code that reads one tests the flag
' before treating a 0 as an answer.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type
    
    ''' <summary>
    ''' Each box in this section is stored as a Decimal amount plus a Boolean flag. Decimal is a
    ''' value type and cannot be Nothing, so an unfilled box and a box filled with 0 hold the same
    ''' amount. Only the paired flag tells them apart, so code that reads these amounts should check
    ''' the flag first.
    ''' </summary>
    Private q08083C601512Field As Decimal
    
    ''' <summary>
    ''' Starts False, like every Boolean field, so a new instance writes none of these boxes until
    ''' their flags are set. XmlSerializer finds the flag through the public property named with the
    ''' "Specified" suffix, so that name has to stay paired with its amount property.
    ''' </summary>
    Private q08083C601512FieldSpecified As Boolean
    
    ''' <summary>
    ''' Box 13 keeps its own amount and flag instead of sharing state with box 12, so either box can
    ''' be present in the XML while the other is absent. Nothing in the class relates one box's
    ''' amount to another's, so totals, cross-checks and consistency between boxes fall to the code
    ''' that fills or reads the instance.
    ''' </summary>
    Private q08083C601513Field As Decimal
    
    ''' <summary>
    ''' XmlSerializer never looks at private fields, so this name plays no part in the XML. The
    ''' pairing that matters is between the public properties Q08083C601513 and
    ''' Q08083C601513Specified. Renaming the field only needs the two accessors of its property
    ''' updated to match.
    ''' </summary>
    Private q08083C601513FieldSpecified As Boolean
    
    ''' <summary>
    ''' The C6016 boxes start here and run from 1 to 13. The C6015 group in this class holds only
    ''' boxes 12 and 13.
    ''' </summary>
    Private q08083C60161Field As Decimal
    
    ''' <summary>
    ''' Presence and value are separate questions. For example, suppose boxes C6016-1 to C6016-3
    ''' were read with flags True, True and True and amounts 0, 5 and 0. All three boxes were filled
    ''' in even though only one amount is nonzero, so counting filled boxes means counting True
    ''' flags, not nonzero amounts.
    ''' </summary>
    Private q08083C60161FieldSpecified As Boolean
    
    Private q08083C60162Field As Decimal
    
    ''' <summary>
    ''' Each amount and its flag are two separate fields, written by two separate setter calls with
    ''' no lock around them. A thread that reads a box while another thread is filling it can see
    ''' the new amount with the old flag, or the reverse, so an instance shared across threads needs
    ''' outside coordination.
    ''' </summary>
    Private q08083C60162FieldSpecified As Boolean
    
    Private q08083C60163Field As Decimal
    
    Private q08083C60163FieldSpecified As Boolean
    
    Private q08083C60164Field As Decimal
    
    Private q08083C60164FieldSpecified As Boolean
    
    Private q08083C60165Field As Decimal
    
    Private q08083C60165FieldSpecified As Boolean
    
    Private q08083C60166Field As Decimal
    
    Private q08083C60166FieldSpecified As Boolean
    
    Private q08083C60167Field As Decimal
    
    Private q08083C60167FieldSpecified As Boolean
    
    ''' <summary>
    ''' Decimal stores base-10 digits exactly, so amounts such as 0.1 and 0.2 add to exactly 0.3,
    ''' where Double would give 0.30000000000000004. Totals built from these boxes therefore match
    ''' hand-added figures as long as every operand fits in 28 decimal places.
    ''' </summary>
    Private q08083C60168Field As Decimal
    
    Private q08083C60168FieldSpecified As Boolean
    
    Private q08083C60169Field As Decimal
    
    Private q08083C60169FieldSpecified As Boolean
    
    Private q08083C601610Field As Decimal
    
    Private q08083C601610FieldSpecified As Boolean
    
    Private q08083C601611Field As Decimal
    
    Private q08083C601611FieldSpecified As Boolean
    
    Private q08083C601612Field As Decimal
    
    Private q08083C601612FieldSpecified As Boolean
    
    Private q08083C601613Field As Decimal
    
    Private q08083C601613FieldSpecified As Boolean
    
    ''' <summary>
    ''' The Q08-084 boxes start here, in groups C6017 to C6020. C6017, C6018 and C6019 each run from
    ''' 1 to 15.
    ''' </summary>
    Private q08084C60171Field As Decimal
    
    ''' <summary>
    ''' In all, Q08-083 holds 15 amounts, boxes 12 and 13 of C6015 plus 13 of C6016. Q08-084 holds
    ''' 58: 15 each in C6017, C6018 and C6019, and 13 in C6020. That gives 73 amounts, and code that
    ''' walks the boxes group by group needs those per-group bounds rather than one shared count.
    ''' </summary>
    Private q08084C60171FieldSpecified As Boolean
    
    Private q08084C60172Field As Decimal
    
    Private q08084C60172FieldSpecified As Boolean
    
    Private q08084C60173Field As Decimal
    
    Private q08084C60173FieldSpecified As Boolean
    
    Private q08084C60174Field As Decimal
    
    Private q08084C60174FieldSpecified As Boolean
    
    Private q08084C60175Field As Decimal
    
    Private q08084C60175FieldSpecified As Boolean
    
    Private q08084C60176Field As Decimal
    
    Private q08084C60176FieldSpecified As Boolean
    
    Private q08084C60177Field As Decimal
    
    Private q08084C60177FieldSpecified As Boolean
    
    Private q08084C60178Field As Decimal
    
    Private q08084C60178FieldSpecified As Boolean
    
    Private q08084C60179Field As Decimal
    
    Private q08084C60179FieldSpecified As Boolean
    
    ''' <summary>
    ''' Reordering these private declarations changes nothing in the XML, because XmlSerializer
    ''' ignores private fields and takes both element names and order from the public properties.
    ''' The matching order between fields and properties has no effect on behavior.
    ''' </summary>
    Private q08084C601710Field As Decimal
    
    Private q08084C601710FieldSpecified As Boolean
    
    Private q08084C601711Field As Decimal
    
    Private q08084C601711FieldSpecified As Boolean
    
    Private q08084C601712Field As Decimal
    
    Private q08084C601712FieldSpecified As Boolean
    
    Private q08084C601713Field As Decimal
    
    Private q08084C601713FieldSpecified As Boolean
    
    Private q08084C601714Field As Decimal
    
    Private q08084C601714FieldSpecified As Boolean
    
    Private q08084C601715Field As Decimal
    
    Private q08084C601715FieldSpecified As Boolean
    
    ''' <summary>
    ''' C6018 repeats the C6017 layout, one Decimal and one Boolean per box for boxes 1 to 15.
    ''' Adding a box to any group takes four pieces that must agree: the amount field, the flag
    ''' field, the amount property with its XmlElementAttribute string, and a public Boolean
    ''' property whose name is the amount property's name plus Specified.
    ''' </summary>
    Private q08084C60181Field As Decimal
    
    Private q08084C60181FieldSpecified As Boolean
    
    Private q08084C60182Field As Decimal
    
    Private q08084C60182FieldSpecified As Boolean
    
    Private q08084C60183Field As Decimal
    
    Private q08084C60183FieldSpecified As Boolean
    
    Private q08084C60184Field As Decimal
    
    Private q08084C60184FieldSpecified As Boolean
    
    Private q08084C60185Field As Decimal
    
    Private q08084C60185FieldSpecified As Boolean
    
    Private q08084C60186Field As Decimal
    
    Private q08084C60186FieldSpecified As Boolean
    
    Private q08084C60187Field As Decimal
    
    Private q08084C60187FieldSpecified As Boolean
    
    Private q08084C60188Field As Decimal
    
    Private q08084C60188FieldSpecified As Boolean
    
    Private q08084C60189Field As Decimal
    
    Private q08084C60189FieldSpecified As Boolean
    
    Private q08084C601810Field As Decimal
    
    Private q08084C601810FieldSpecified As Boolean
    
    Private q08084C601811Field As Decimal
    
    Private q08084C601811FieldSpecified As Boolean
    
    Private q08084C601812Field As Decimal
    
    Private q08084C601812FieldSpecified As Boolean
    
    Private q08084C601813Field As Decimal
    
    Private q08084C601813FieldSpecified As Boolean
    
    Private q08084C601814Field As Decimal
    
    Private q08084C601814FieldSpecified As Boolean
    
    Private q08084C601815Field As Decimal
    
    Private q08084C601815FieldSpecified As Boolean
    
    ''' <summary>
    ''' Decimal arithmetic does not wrap. Adding the 15 C6019 amounts throws OverflowException if
    ''' the running total passes Decimal's range, rather than returning a wrong number. Amounts read
    ''' from XML are already limited to that range, so only sums and products over several boxes can
    ''' reach this.
    ''' </summary>
    Private q08084C60191Field As Decimal
    
    Private q08084C60191FieldSpecified As Boolean
    
    Private q08084C60192Field As Decimal
    
    Private q08084C60192FieldSpecified As Boolean
    
    Private q08084C60193Field As Decimal
    
    Private q08084C60193FieldSpecified As Boolean
    
    Private q08084C60194Field As Decimal
    
    Private q08084C60194FieldSpecified As Boolean
    
    Private q08084C60195Field As Decimal
    
    Private q08084C60195FieldSpecified As Boolean
    
    Private q08084C60196Field As Decimal
    
    Private q08084C60196FieldSpecified As Boolean
    
    Private q08084C60197Field As Decimal
    
    Private q08084C60197FieldSpecified As Boolean
    
    Private q08084C60198Field As Decimal
    
    Private q08084C60198FieldSpecified As Boolean
    
    Private q08084C60199Field As Decimal
    
    Private q08084C60199FieldSpecified As Boolean
    
    Private q08084C601910Field As Decimal
    
    Private q08084C601910FieldSpecified As Boolean
    
    Private q08084C601911Field As Decimal
    
    Private q08084C601911FieldSpecified As Boolean
    
    Private q08084C601912Field As Decimal
    
    Private q08084C601912FieldSpecified As Boolean
    
    Private q08084C601913Field As Decimal
    
    Private q08084C601913FieldSpecified As Boolean
    
    Private q08084C601914Field As Decimal
    
    Private q08084C601914FieldSpecified As Boolean
    
    Private q08084C601915Field As Decimal
    
    Private q08084C601915FieldSpecified As Boolean
    
    ''' <summary>
    ''' C6020 stops at box 13, two short of the 15 boxes in C6017, C6018 and C6019. A loop written
    ''' for those groups needs its upper bound lowered to 13 before it is reused here.
    ''' </summary>
    Private q08084C60201Field As Decimal
    
    Private q08084C60201FieldSpecified As Boolean
    
    Private q08084C60202Field As Decimal
    
    Private q08084C60202FieldSpecified As Boolean
    
    Private q08084C60203Field As Decimal
    
    Private q08084C60203FieldSpecified As Boolean
    
    Private q08084C60204Field As Decimal
    
    Private q08084C60204FieldSpecified As Boolean
    
    Private q08084C60205Field As Decimal
    
    Private q08084C60205FieldSpecified As Boolean
    
    Private q08084C60206Field As Decimal
    
    Private q08084C60206FieldSpecified As Boolean
    
    Private q08084C60207Field As Decimal
    
    Private q08084C60207FieldSpecified As Boolean
    
    Private q08084C60208Field As Decimal
    
    Private q08084C60208FieldSpecified As Boolean
    
    Private q08084C60209Field As Decimal
    
    Private q08084C60209FieldSpecified As Boolean
    
    Private q08084C602010Field As Decimal
    
    Private q08084C602010FieldSpecified As Boolean
    
    Private q08084C602011Field As Decimal
    
    Private q08084C602011FieldSpecified As Boolean
    
    Private q08084C602012Field As Decimal
    
    Private q08084C602012FieldSpecified As Boolean
    
    ''' <summary>
    ''' Whether the C6020-13 element is written depends on a public Boolean member named
    ''' Q08084C602013Specified or a ShouldSerializeQ08084C602013 method. When XmlSerializer finds
    ''' neither, it writes this amount on every call, 0 included, and reads it without recording
    ''' whether it was present.
    ''' </summary>
    Private q08084C602013Field As Decimal
    
    ''' <summary>
    ''' The XML element name comes from this string, not from the property name. Renaming the
    ''' property keeps the file format, while editing the string changes which element is read and
    ''' written. The property name is the element name with the hyphens removed, so
    ''' "Q08-083-C6015-12" becomes Q08083C601512.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6015-12")>  _
    Public Property Q08083C601512() As Decimal
        Get
            ' Returns 0 for a box that was absent from the XML or never set, so a zero here does
            ' not mean the box was filled in.
            Return Me.q08083C601512Field
        End Get
        Set
            ' Only the amount changes here, and the Specified flag keeps its old value. If
            ' Q08083C601512Specified is not also set to True, this box is left out when
            ' serializing.
            Me.q08083C601512Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore stops the flag itself from being written as an element. XmlSerializer still reads
    ''' it through the "&lt;property&gt;Specified" name pattern to decide whether Q08083C601512 is
    ''' written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C601512Specified() As Boolean
        Get
            ' After deserialization this is True only when the element was present in the XML, and
            ' it stays False for an absent box.
            Return Me.q08083C601512FieldSpecified
        End Get
        Set
            ' Setting False drops the element on serialization even when the amount is nonzero.
            ' Setting True writes the amount even when it is 0, so a box nobody filled in then
            ' appears with the value 0 instead of being omitted.
            Me.q08083C601512FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same pairing as the box above: the amount and its Specified flag must both be set for the
    ''' box to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6015-13")>  _
    Public Property Q08083C601513() As Decimal
        Get
            ' A compound assignment such as obj.Q08083C601513 += 5 calls this getter, adds, and
            ' then calls the setter. It updates the amount correctly but does not touch
            ' Q08083C601513Specified, so adding to a box that was never flagged changes a number
            ' that will still not be written.
            Return Me.q08083C601513Field
        End Get
        Set
            ' No check is made on the amount. Negative values and any number of decimal places are
            ' stored as given.
            Me.q08083C601513Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because of XmlIgnore, an input element named Q08083C601513Specified is not bound to this
    ''' property. The flag turns True during Deserialize only through the matching Q08-083-C6015-13
    ''' element, so XML cannot mark a box present without also supplying its amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C601513Specified() As Boolean
        Get
            Return Me.q08083C601513FieldSpecified
        End Get
        Set
            ' Setting the flag False does not clear the amount. The old number stays in the field,
            ' the getter still returns it, and setting the flag True again brings it back into the
            ' XML. Code that needs an unfilled box to read as 0 has to reset the amount as well.
            Me.q08083C601513FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A property name cannot always be split back into its element name. Q08083C601612 could read
    ''' as C6016-12 or as C601-612, so the attribute string, here "Q08-083-C6016-1", is the only
    ''' reliable source for the element name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6016-1")>  _
    Public Property Q08083C60161() As Decimal
        Get
            ' Decimal equality ignores scale, so 1.50 = 1.5 is True even though the two are
            ' written to XML as "1.50" and "1.5". Comparing amounts in code therefore cannot
            ' detect a change in the text that will be written, while comparing their ToString
            ' results can.
            Return Me.q08083C60161Field
        End Get
        Set
            Me.q08083C60161Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer honours the Specified pattern only for a public Boolean member whose name is
    ''' the amount's property name plus Specified. Making this property non-public, or changing its
    ''' name or type, would leave the serializer with no flag to consult. Q08083C60161 would then be
    ''' written every time, 0 included.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60161Specified() As Boolean
        Get
            Return Me.q08083C60161FieldSpecified
        End Get
        Set
            Me.q08083C60161FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The attribute is needed because hyphens are legal in XML element names but not in Visual
    ''' Basic identifiers. Without it, XmlSerializer would use the property name and expect an
    ''' element named Q08083C60162, which would not match XML that spells the box Q08-083-C6016-2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6016-2")>  _
    Public Property Q08083C60162() As Decimal
        Get
            Return Me.q08083C60162Field
        End Get
        Set
            ' Deserialize assigns through this setter for each matching element it reads, and
            ' Serialize reads through the getter. Any logic added to these accessors, such as
            ' validation or a side effect, therefore also runs during XML reading and writing. An
            ' exception thrown there ends the whole Deserialize call.
            Me.q08083C60162Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60162Specified() As Boolean
        Get
            Return Me.q08083C60162FieldSpecified
        End Get
        Set
            Me.q08083C60162FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XML names are case-sensitive, so only the exact string Q08-083-C6016-3 binds to this
    ''' property. An element spelled q08-083-c6016-3, or with a space or a different dash character,
    ''' is treated as unknown and skipped, leaving the amount 0 and the flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6016-3")>  _
    Public Property Q08083C60163() As Decimal
        Get
            Return Me.q08083C60163Field
        End Get
        Set
            ' Option Strict Off lets callers assign a Double, Integer or String here without an
            ' explicit conversion. A String is converted at run time with the current culture's
            ' number rules, so the same text can give different amounts on machines with different
            ' regional settings. Text that cannot be parsed throws InvalidCastException at the
            ' assignment.
            Me.q08083C60163Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60163Specified() As Boolean
        Get
            Return Me.q08083C60163FieldSpecified
        End Get
        Set
            Me.q08083C60163FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer only maps a public property that has both a public getter and a public setter.
    ''' Making either accessor of Q08083C60164 non-public would drop the box from both reading and
    ''' writing, without any error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6016-4")>  _
    Public Property Q08083C60164() As Decimal
        Get
            Return Me.q08083C60164Field
        End Get
        Set
            ' The setter stores every digit it is given, so any rounding happens before the call.
            ' Math.Round on a Decimal defaults to rounding half to even, which turns 2.345 into
            ' 2.34 and 2.355 into 2.36. With MidpointRounding.AwayFromZero the results are 2.35
            ' and 2.36.
            Me.q08083C60164Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60164Specified() As Boolean
        Get
            Return Me.q08083C60164FieldSpecified
        End Get
        Set
            Me.q08083C60164FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6016-5")>  _
    Public Property Q08083C60165() As Decimal
        Get
            Return Me.q08083C60165Field
        End Get
        Set
            Me.q08083C60165Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60165Specified() As Boolean
        Get
            Return Me.q08083C60165FieldSpecified
        End Get
        Set
            Me.q08083C60165FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element text is parsed as xs:decimal with invariant rules. Surrounding whitespace and a
    ''' leading + or - are accepted, so " +12.5 " reads as 12.5. Text with a comma, a thousands
    ''' separator, a currency sign or an exponent, such as "12,5" or "1E3", is rejected and fails
    ''' the whole Deserialize call.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6016-6")>  _
    Public Property Q08083C60166() As Decimal
        Get
            Return Me.q08083C60166Field
        End Get
        Set
            Me.q08083C60166Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60166Specified() As Boolean
        Get
            Return Me.q08083C60166FieldSpecified
        End Get
        Set
            Me.q08083C60166FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An empty element such as &lt;Q08-083-C6016-7/&gt; has no digits to parse, so it fails the
    ''' whole Deserialize call instead of reading as 0. An unfilled box is expressed by leaving the
    ''' element out, which is also what Serialize does while the flag is False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6016-7")>  _
    Public Property Q08083C60167() As Decimal
        Get
            Return Me.q08083C60167Field
        End Get
        Set
            Me.q08083C60167Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60167Specified() As Boolean
        Get
            Return Me.q08083C60167FieldSpecified
        End Get
        Set
            Me.q08083C60167FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A read followed by a write keeps the digits and scale but not the original spelling. Text
    ''' "012.50" or " +12.50 " reads as 12.50 and is written back as "12.50", so a document that is
    ''' only loaded and saved can still change byte for byte.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6016-8")>  _
    Public Property Q08083C60168() As Decimal
        Get
            Return Me.q08083C60168Field
        End Get
        Set
            Me.q08083C60168Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60168Specified() As Boolean
        Get
            Return Me.q08083C60168FieldSpecified
        End Get
        Set
            Me.q08083C60168FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6016-9")>  _
    Public Property Q08083C60169() As Decimal
        Get
            Return Me.q08083C60169Field
        End Get
        Set
            Me.q08083C60169Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore also keeps this flag out of any XML schema generated from the class. There,
    ''' because of the Specified pairing, the element Q08-083-C6016-9 appears as optional with
    ''' minOccurs 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C60169Specified() As Boolean
        Get
            Return Me.q08083C60169FieldSpecified
        End Get
        Set
            Me.q08083C60169FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' From box 10 on, the suffix has two digits, so Q08083C601610 is box 10, not box 1 followed by
    ''' a 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6016-10")>  _
    Public Property Q08083C601610() As Decimal
        Get
            ' Decimal holds at most 28 digits after the point, so the smallest positive amount it
            ' can store is 0.0000000000000000000000000001. Input text with finer digits cannot be
            ' held exactly, so the value may not compare equal to the original text after a round
            ' trip.
            Return Me.q08083C601610Field
        End Get
        Set
            Me.q08083C601610Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C601610Specified() As Boolean
        Get
            Return Me.q08083C601610FieldSpecified
        End Get
        Set
            Me.q08083C601610FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6016-11")>  _
    Public Property Q08083C601611() As Decimal
        Get
            Return Me.q08083C601611Field
        End Get
        Set
            Me.q08083C601611Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C601611Specified() As Boolean
        Get
            Return Me.q08083C601611FieldSpecified
        End Get
        Set
            Me.q08083C601611FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' With Q08083C601612 set to -1234.5 and Q08083C601612Specified set to True, Serialize emits
    ''' &lt;Q08-083-C6016-12&gt;-1234.5&lt;/Q08-083-C6016-12&gt;. With the flag False, nothing at
    ''' all is written for this box, not even an empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6016-12")>  _
    Public Property Q08083C601612() As Decimal
        Get
            Return Me.q08083C601612Field
        End Get
        Set
            Me.q08083C601612Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C601612Specified() As Boolean
        Get
            Return Me.q08083C601612FieldSpecified
        End Get
        Set
            Me.q08083C601612FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6016-13")>  _
    Public Property Q08083C601613() As Decimal
        Get
            Return Me.q08083C601613Field
        End Get
        Set
            Me.q08083C601613Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08083C601613Specified() As Boolean
        Get
            Return Me.q08083C601613FieldSpecified
        End Get
        Set
            Me.q08083C601613FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Amounts are written with invariant formatting, whatever the current culture. That means a
    ''' period as the decimal separator, no digit grouping, and a leading minus sign for negatives.
    ''' The Decimal also keeps its scale, so an amount set as 1.50 is written as "1.50" rather than
    ''' "1.5".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6017-1")>  _
    Public Property Q08084C60171() As Decimal
        Get
            ' Decimal is a value type, so the getter hands back a copy. Changing a local variable
            ' that received it leaves the box untouched. Only a call to the setter, directly or
            ' through a compound assignment, changes the stored amount.
            Return Me.q08084C60171Field
        End Get
        Set
            Me.q08084C60171Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60171Specified() As Boolean
        Get
            Return Me.q08084C60171FieldSpecified
        End Get
        Set
            Me.q08084C60171FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The naming rule lets boxes be reached by building names. "Q08084C6017" &amp; n gives the
    ''' property for box n, so n = 2 gives Q08084C60172 and n = 10 gives Q08084C601710, and adding
    ''' "Specified" gives the flag. Lookups through reflection fail at run time, not at compile
    ''' time, if a name is mistyped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6017-2")>  _
    Public Property Q08084C60172() As Decimal
        Get
            Return Me.q08084C60172Field
        End Get
        Set
            Me.q08084C60172Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60172Specified() As Boolean
        Get
            Return Me.q08084C60172FieldSpecified
        End Get
        Set
            Me.q08084C60172FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6017-3")>  _
    Public Property Q08084C60173() As Decimal
        Get
            Return Me.q08084C60173Field
        End Get
        Set
            Me.q08084C60173Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60173Specified() As Boolean
        Get
            Return Me.q08084C60173FieldSpecified
        End Get
        Set
            Me.q08084C60173FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this flag True adds only the &lt;Q08-084-C6017-4&gt; element carrying the amount.
    ''' The flag itself never appears in the XML, and a reader of the output can infer it only from
    ''' the element's presence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6017-4")>  _
    Public Property Q08084C60174() As Decimal
        Get
            Return Me.q08084C60174Field
        End Get
        Set
            Me.q08084C60174Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60174Specified() As Boolean
        Get
            Return Me.q08084C60174FieldSpecified
        End Get
        Set
            Me.q08084C60174FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6017-5")>  _
    Public Property Q08084C60175() As Decimal
        Get
            Return Me.q08084C60175Field
        End Get
        Set
            Me.q08084C60175Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60175Specified() As Boolean
        Get
            Return Me.q08084C60175FieldSpecified
        End Get
        Set
            Me.q08084C60175FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Arithmetic on amounts can raise the scale that gets written. For example, 1.5 * 1.5 gives
    ''' 2.25, and 10 / 3 gives 3.3333333333333333333333333333 with 28 decimal places. Storing a
    ''' computed value here writes all of those digits unless it was rounded first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6017-6")>  _
    Public Property Q08084C60176() As Decimal
        Get
            Return Me.q08084C60176Field
        End Get
        Set
            Me.q08084C60176Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60176Specified() As Boolean
        Get
            Return Me.q08084C60176FieldSpecified
        End Get
        Set
            Me.q08084C60176FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6017-7")>  _
    Public Property Q08084C60177() As Decimal
        Get
            Return Me.q08084C60177Field
        End Get
        Set
            Me.q08084C60177Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60177Specified() As Boolean
        Get
            Return Me.q08084C60177FieldSpecified
        End Get
        Set
            Me.q08084C60177FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6017-8")>  _
    Public Property Q08084C60178() As Decimal
        Get
            Return Me.q08084C60178Field
        End Get
        Set
            Me.q08084C60178Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60178Specified() As Boolean
        Get
            Return Me.q08084C60178FieldSpecified
        End Get
        Set
            Me.q08084C60178FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6017-9")>  _
    Public Property Q08084C60179() As Decimal
        Get
            Return Me.q08084C60179Field
        End Get
        Set
            Me.q08084C60179Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60179Specified() As Boolean
        Get
            Return Me.q08084C60179FieldSpecified
        End Get
        Set
            Me.q08084C60179FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An ordinal sort of property names puts Q08084C601710 before Q08084C60172, because the text
    ''' comparison stops at '1' against '2'. Code that lists boxes by name needs to sort by the
    ''' number after the group, not by the whole string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6017-10")>  _
    Public Property Q08084C601710() As Decimal
        Get
            Return Me.q08084C601710Field
        End Get
        Set
            Me.q08084C601710Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C601710Specified() As Boolean
        Get
            Return Me.q08084C601710FieldSpecified
        End Get
        Set
            Me.q08084C601710FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6017-11")>  _
    Public Property Q08084C601711() As Decimal
        Get
            Return Me.q08084C601711Field
        End Get
        Set
            Me.q08084C601711Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C601711Specified() As Boolean
        Get
            Return Me.q08084C601711FieldSpecified
        End Get
        Set
            Me.q08084C601711FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6017-12")>  _
    Public Property Q08084C601712() As Decimal
        Get
            Return Me.q08084C601712Field
        End Get
        Set
            Me.q08084C601712Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C601712Specified() As Boolean
        Get
            Return Me.q08084C601712FieldSpecified
        End Get
        Set
            Me.q08084C601712FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6017-13")>  _
    Public Property Q08084C601713() As Decimal
        Get
            Return Me.q08084C601713Field
        End Get
        Set
            Me.q08084C601713Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C601713Specified() As Boolean
        Get
            Return Me.q08084C601713FieldSpecified
        End Get
        Set
            Me.q08084C601713FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6017-14")>  _
    Public Property Q08084C601714() As Decimal
        Get
            Return Me.q08084C601714Field
        End Get
        Set
            Me.q08084C601714Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C601714Specified() As Boolean
        Get
            Return Me.q08084C601714FieldSpecified
        End Get
        Set
            Me.q08084C601714FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6017-15")>  _
    Public Property Q08084C601715() As Decimal
        Get
            Return Me.q08084C601715Field
        End Get
        Set
            Me.q08084C601715Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C601715Specified() As Boolean
        Get
            Return Me.q08084C601715FieldSpecified
        End Get
        Set
            Me.q08084C601715FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Deserialize throws an InvalidOperationException, with the conversion error as its inner
    ''' exception, in two cases: the value is not a valid xs:decimal, or it lies outside Decimal's
    ''' range of about plus or minus 7.9 × 10^28. No object comes back in that case, so one bad box
    ''' fails the whole read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6018-1")>  _
    Public Property Q08084C60181() As Decimal
        Get
            ' Elements whose names match no attribute, such as a Q08-084-C6018-16, do not stop
            ' Deserialize. XmlSerializer skips them and raises its UnknownElement event, so a
            ' misspelled element loses its value quietly and leaves the intended box at 0 with its
            ' flag False.
            Return Me.q08084C60181Field
        End Get
        Set
            Me.q08084C60181Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60181Specified() As Boolean
        Get
            Return Me.q08084C60181FieldSpecified
        End Get
        Set
            Me.q08084C60181FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6018-2")>  _
    Public Property Q08084C60182() As Decimal
        Get
            Return Me.q08084C60182Field
        End Get
        Set
            Me.q08084C60182Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60182Specified() As Boolean
        Get
            Return Me.q08084C60182FieldSpecified
        End Get
        Set
            Me.q08084C60182FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6018-3")>  _
    Public Property Q08084C60183() As Decimal
        Get
            Return Me.q08084C60183Field
        End Get
        Set
            Me.q08084C60183Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60183Specified() As Boolean
        Get
            Return Me.q08084C60183FieldSpecified
        End Get
        Set
            Me.q08084C60183FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6018-4")>  _
    Public Property Q08084C60184() As Decimal
        Get
            Return Me.q08084C60184Field
        End Get
        Set
            Me.q08084C60184Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60184Specified() As Boolean
        Get
            Return Me.q08084C60184FieldSpecified
        End Get
        Set
            Me.q08084C60184FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6018-5")>  _
    Public Property Q08084C60185() As Decimal
        Get
            Return Me.q08084C60185Field
        End Get
        Set
            Me.q08084C60185Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60185Specified() As Boolean
        Get
            Return Me.q08084C60185FieldSpecified
        End Get
        Set
            Me.q08084C60185FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6018-6")>  _
    Public Property Q08084C60186() As Decimal
        Get
            Return Me.q08084C60186Field
        End Get
        Set
            Me.q08084C60186Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60186Specified() As Boolean
        Get
            Return Me.q08084C60186FieldSpecified
        End Get
        Set
            Me.q08084C60186FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6018-7")>  _
    Public Property Q08084C60187() As Decimal
        Get
            Return Me.q08084C60187Field
        End Get
        Set
            Me.q08084C60187Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60187Specified() As Boolean
        Get
            Return Me.q08084C60187FieldSpecified
        End Get
        Set
            Me.q08084C60187FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6018-8")>  _
    Public Property Q08084C60188() As Decimal
        Get
            Return Me.q08084C60188Field
        End Get
        Set
            Me.q08084C60188Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60188Specified() As Boolean
        Get
            Return Me.q08084C60188FieldSpecified
        End Get
        Set
            Me.q08084C60188FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6018-9")>  _
    Public Property Q08084C60189() As Decimal
        Get
            Return Me.q08084C60189Field
        End Get
        Set
            Me.q08084C60189Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60189Specified() As Boolean
        Get
            Return Me.q08084C60189FieldSpecified
        End Get
        Set
            Me.q08084C60189FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6018-10")>  _
    Public Property Q08084C601810() As Decimal
        Get
            Return Me.q08084C601810Field
        End Get
        Set
            Me.q08084C601810Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C601810Specified() As Boolean
        Get
            Return Me.q08084C601810FieldSpecified
        End Get
        Set
            Me.q08084C601810FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6018-11")>  _
    Public Property Q08084C601811() As Decimal
        Get
            Return Me.q08084C601811Field
        End Get
        Set
            Me.q08084C601811Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C601811Specified() As Boolean
        Get
            Return Me.q08084C601811FieldSpecified
        End Get
        Set
            Me.q08084C601811FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6018-12")>  _
    Public Property Q08084C601812() As Decimal
        Get
            Return Me.q08084C601812Field
        End Get
        Set
            Me.q08084C601812Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C601812Specified() As Boolean
        Get
            Return Me.q08084C601812FieldSpecified
        End Get
        Set
            Me.q08084C601812FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6018-13")>  _
    Public Property Q08084C601813() As Decimal
        Get
            Return Me.q08084C601813Field
        End Get
        Set
            Me.q08084C601813Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C601813Specified() As Boolean
        Get
            Return Me.q08084C601813FieldSpecified
        End Get
        Set
            Me.q08084C601813FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6018-14")>  _
    Public Property Q08084C601814() As Decimal
        Get
            Return Me.q08084C601814Field
        End Get
        Set
            Me.q08084C601814Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C601814Specified() As Boolean
        Get
            Return Me.q08084C601814FieldSpecified
        End Get
        Set
            Me.q08084C601814FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6018-15")>  _
    Public Property Q08084C601815() As Decimal
        Get
            Return Me.q08084C601815Field
        End Get
        Set
            Me.q08084C601815Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C601815Specified() As Boolean
        Get
            Return Me.q08084C601815FieldSpecified
        End Get
        Set
            Me.q08084C601815FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Moving a property within the class can change where its element appears in the written XML.
    ''' The element name itself comes only from the attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6019-1")>  _
    Public Property Q08084C60191() As Decimal
        Get
            Return Me.q08084C60191Field
        End Get
        Set
            Me.q08084C60191Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60191Specified() As Boolean
        Get
            Return Me.q08084C60191FieldSpecified
        End Get
        Set
            Me.q08084C60191FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6019-2")>  _
    Public Property Q08084C60192() As Decimal
        Get
            Return Me.q08084C60192Field
        End Get
        Set
            Me.q08084C60192Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60192Specified() As Boolean
        Get
            Return Me.q08084C60192FieldSpecified
        End Get
        Set
            Me.q08084C60192FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6019-3")>  _
    Public Property Q08084C60193() As Decimal
        Get
            Return Me.q08084C60193Field
        End Get
        Set
            Me.q08084C60193Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60193Specified() As Boolean
        Get
            Return Me.q08084C60193FieldSpecified
        End Get
        Set
            Me.q08084C60193FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6019-4")>  _
    Public Property Q08084C60194() As Decimal
        Get
            Return Me.q08084C60194Field
        End Get
        Set
            Me.q08084C60194Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60194Specified() As Boolean
        Get
            Return Me.q08084C60194FieldSpecified
        End Get
        Set
            Me.q08084C60194FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6019-5")>  _
    Public Property Q08084C60195() As Decimal
        Get
            Return Me.q08084C60195Field
        End Get
        Set
            Me.q08084C60195Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60195Specified() As Boolean
        Get
            Return Me.q08084C60195FieldSpecified
        End Get
        Set
            Me.q08084C60195FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6019-6")>  _
    Public Property Q08084C60196() As Decimal
        Get
            Return Me.q08084C60196Field
        End Get
        Set
            Me.q08084C60196Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60196Specified() As Boolean
        Get
            Return Me.q08084C60196FieldSpecified
        End Get
        Set
            Me.q08084C60196FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6019-7")>  _
    Public Property Q08084C60197() As Decimal
        Get
            Return Me.q08084C60197Field
        End Get
        Set
            Me.q08084C60197Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60197Specified() As Boolean
        Get
            Return Me.q08084C60197FieldSpecified
        End Get
        Set
            Me.q08084C60197FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6019-8")>  _
    Public Property Q08084C60198() As Decimal
        Get
            Return Me.q08084C60198Field
        End Get
        Set
            Me.q08084C60198Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60198Specified() As Boolean
        Get
            Return Me.q08084C60198FieldSpecified
        End Get
        Set
            Me.q08084C60198FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6019-9")>  _
    Public Property Q08084C60199() As Decimal
        Get
            Return Me.q08084C60199Field
        End Get
        Set
            Me.q08084C60199Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60199Specified() As Boolean
        Get
            Return Me.q08084C60199FieldSpecified
        End Get
        Set
            Me.q08084C60199FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each XmlElementAttribute string has to stay unique within the type. If this one were edited
    ''' to Q08-084-C6019-11 while Q08084C601911 kept the same string, creating an XmlSerializer for
    ''' the type would throw InvalidOperationException, because two members would map to one
    ''' element. The error appears at that point, not at compile time.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6019-10")>  _
    Public Property Q08084C601910() As Decimal
        Get
            Return Me.q08084C601910Field
        End Get
        Set
            Me.q08084C601910Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C601910Specified() As Boolean
        Get
            Return Me.q08084C601910FieldSpecified
        End Get
        Set
            Me.q08084C601910FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6019-11")>  _
    Public Property Q08084C601911() As Decimal
        Get
            Return Me.q08084C601911Field
        End Get
        Set
            Me.q08084C601911Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C601911Specified() As Boolean
        Get
            Return Me.q08084C601911FieldSpecified
        End Get
        Set
            Me.q08084C601911FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6019-12")>  _
    Public Property Q08084C601912() As Decimal
        Get
            Return Me.q08084C601912Field
        End Get
        Set
            Me.q08084C601912Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C601912Specified() As Boolean
        Get
            Return Me.q08084C601912FieldSpecified
        End Get
        Set
            Me.q08084C601912FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6019-13")>  _
    Public Property Q08084C601913() As Decimal
        Get
            Return Me.q08084C601913Field
        End Get
        Set
            Me.q08084C601913Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C601913Specified() As Boolean
        Get
            Return Me.q08084C601913FieldSpecified
        End Get
        Set
            Me.q08084C601913FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6019-14")>  _
    Public Property Q08084C601914() As Decimal
        Get
            Return Me.q08084C601914Field
        End Get
        Set
            Me.q08084C601914Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C601914Specified() As Boolean
        Get
            Return Me.q08084C601914FieldSpecified
        End Get
        Set
            Me.q08084C601914FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6019-15")>  _
    Public Property Q08084C601915() As Decimal
        Get
            Return Me.q08084C601915Field
        End Get
        Set
            Me.q08084C601915Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C601915Specified() As Boolean
        Get
            Return Me.q08084C601915FieldSpecified
        End Get
        Set
            Me.q08084C601915FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The C6020 boxes start here and run from 1 to 13.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6020-1")>  _
    Public Property Q08084C60201() As Decimal
        Get
            ' Reading an amount never touches its flag, so code that only inspects boxes cannot
            ' change what a later Serialize writes. Only the setters of the amounts and of the
            ' Specified properties change that outcome.
            Return Me.q08084C60201Field
        End Get
        Set
            Me.q08084C60201Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60201Specified() As Boolean
        Get
            Return Me.q08084C60201FieldSpecified
        End Get
        Set
            Me.q08084C60201FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6020-2")>  _
    Public Property Q08084C60202() As Decimal
        Get
            Return Me.q08084C60202Field
        End Get
        Set
            Me.q08084C60202Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60202Specified() As Boolean
        Get
            Return Me.q08084C60202FieldSpecified
        End Get
        Set
            Me.q08084C60202FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6020-3")>  _
    Public Property Q08084C60203() As Decimal
        Get
            Return Me.q08084C60203Field
        End Get
        Set
            Me.q08084C60203Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60203Specified() As Boolean
        Get
            Return Me.q08084C60203FieldSpecified
        End Get
        Set
            Me.q08084C60203FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6020-4")>  _
    Public Property Q08084C60204() As Decimal
        Get
            Return Me.q08084C60204Field
        End Get
        Set
            Me.q08084C60204Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60204Specified() As Boolean
        Get
            Return Me.q08084C60204FieldSpecified
        End Get
        Set
            Me.q08084C60204FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6020-5")>  _
    Public Property Q08084C60205() As Decimal
        Get
            Return Me.q08084C60205Field
        End Get
        Set
            Me.q08084C60205Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60205Specified() As Boolean
        Get
            Return Me.q08084C60205FieldSpecified
        End Get
        Set
            Me.q08084C60205FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6020-6")>  _
    Public Property Q08084C60206() As Decimal
        Get
            Return Me.q08084C60206Field
        End Get
        Set
            Me.q08084C60206Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60206Specified() As Boolean
        Get
            Return Me.q08084C60206FieldSpecified
        End Get
        Set
            Me.q08084C60206FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6020-7")>  _
    Public Property Q08084C60207() As Decimal
        Get
            Return Me.q08084C60207Field
        End Get
        Set
            Me.q08084C60207Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60207Specified() As Boolean
        Get
            Return Me.q08084C60207FieldSpecified
        End Get
        Set
            Me.q08084C60207FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6020-8")>  _
    Public Property Q08084C60208() As Decimal
        Get
            Return Me.q08084C60208Field
        End Get
        Set
            Me.q08084C60208Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60208Specified() As Boolean
        Get
            Return Me.q08084C60208FieldSpecified
        End Get
        Set
            Me.q08084C60208FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6020-9")>  _
    Public Property Q08084C60209() As Decimal
        Get
            Return Me.q08084C60209Field
        End Get
        Set
            Me.q08084C60209Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C60209Specified() As Boolean
        Get
            Return Me.q08084C60209FieldSpecified
        End Get
        Set
            Me.q08084C60209FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6020-10")>  _
    Public Property Q08084C602010() As Decimal
        Get
            Return Me.q08084C602010Field
        End Get
        Set
            Me.q08084C602010Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C602010Specified() As Boolean
        Get
            Return Me.q08084C602010FieldSpecified
        End Get
        Set
            Me.q08084C602010FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6020-11")>  _
    Public Property Q08084C602011() As Decimal
        Get
            Return Me.q08084C602011Field
        End Get
        Set
            Me.q08084C602011Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C602011Specified() As Boolean
        Get
            Return Me.q08084C602011FieldSpecified
        End Get
        Set
            Me.q08084C602011FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag and the amount can be set in either order with the same result, because neither
    ''' setter reads the other field. Only their values at the moment Serialize runs decide what is
    ''' written for C6020-12.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6020-12")>  _
    Public Property Q08084C602012() As Decimal
        Get
            Return Me.q08084C602012Field
        End Get
        Set
            Me.q08084C602012Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08084C602012Specified() As Boolean
        Get
            Return Me.q08084C602012FieldSpecified
        End Get
        Set
            Me.q08084C602012FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-084-C6020-13")>  _
    Public Property Q08084C602013() As Decimal
        Get
            Return Me.q08084C602013Field
        End Get
        Set
            Me.q08084C602013Field = value
        End Set
    End Property
    
End Class
