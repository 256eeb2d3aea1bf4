' Holds a run of Decimal amounts of AnexoBType for XmlSerializer, each bound to a hyphenated XML
' element name and set beside Boolean XxxSpecified flags that the serializer pairs with the
' amounts by name. On write, the serializer checks a flag and writes the element for its amount
' only when the flag is True. On read, it parses the element text into the amount and sets the
' matching flag to True. Amount and flag never read each other, so calling code has to set both
' before calling Serialize, in either order. The amounts form a Q04 group with -1 and -2 suffixes,
' followed by a Q04A group with -1 to -4 suffixes.
Imports System.Xml.Serialization

Partial Public Class AnexoBType

    ''' <summary>
    ''' XmlSerializer pairs a Boolean property named XxxSpecified with the member Xxx by name alone,
    ''' across all parts of this Partial class. When the flag is False, the element for Xxx is
    ''' skipped on write. On read, the serializer sets the flag to True only when that element was
    ''' present. Renaming either half breaks the pairing without any error, and the value is then
    ''' written every time.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04B03351Specified As Boolean
        Get
            ' The flag is stored, not computed from the amount. A nonzero value with the flag
            ' False is still left out, and the two can disagree in memory.
            Return Me.q04B03351FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Clearing the flag does not reset the amount. Q04B03351 keeps its old value in memory
            ' and only stops being written.
            Me.q04B03351FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The attribute supplies the XML name, which holds hyphens a VB identifier cannot. The
    ''' property name is that string with the hyphens dropped, so Q04-B0335-2 becomes Q04B03352.
    ''' Renaming the property leaves the XML unchanged, but editing the string changes the format.
    ''' XmlSerializer skips unknown elements on read by default, so a mismatched name leaves the
    ''' value at 0 and the flag False with no error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0335-2")>
    Public Property Q04B03352 As Decimal
        Get
            ' Decimal is a value type and cannot be Nothing, so an absent element reads back as 0.
            ' Only Q04B03352Specified tells an explicit zero from a missing field. Value 0 with
            ' the flag True writes the element holding 0, while value 0 with the flag False writes
            ' nothing.
            Return Me.q04B03352Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning an amount here never sets Q04B03352Specified, so code that sets only the
            ' value loses it on save. After Q04B03352 = 1250.50D with the flag still False, no
            ' Q04-B0335-2 element is written at all. Set the flag to True in the same step.
            Me.q04B03352Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. Its only effect on the output is whether
    ''' Q04-B0335-2 appears.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04B03352Specified As Boolean
        Get
            ' Reading this flag is the only way to learn whether a loaded document contained
            ' Q04-B0335-2, since an amount of 0 looks the same either way.
            Return Me.q04B03352FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting True when Q04B03352 was never assigned still writes the element, holding 0,
            ' because the Decimal field starts at 0.
            Me.q04B03352FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each -1/-2 pair has its own flag, so Q04-B0336-1 can be written without Q04-B0336-2 and the
    ''' reverse. Nothing here keeps the two in step.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0336-1")>
    Public Property Q04B03361 As Decimal
        Get
            ' The amount is written in invariant form. That means a period as decimal point, no
            ' group separators, and the stored scale kept. For example, 100.50D writes 100.50
            ' while 100.5D writes 100.5, whatever the culture of the machine.
            Return Me.q04B03361Field
        End Get
        Set(ByVal value As Decimal)
            ' On read the text must parse as an xs:decimal. An empty element, an exponent such as
            ' 1E3, a comma as separator, or a number beyond Decimal's range of about 7.9E28 either
            ' way makes Deserialize throw InvalidOperationException rather than store 0.
            Me.q04B03361Field = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: reading &lt;Q04-B0336-1&gt;0&lt;/Q04-B0336-1&gt; leaves Q04B03361 at 0 and
    ''' turns this flag True, so writing the instance back out reproduces the zero element instead
    ''' of dropping it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04B03361Specified As Boolean
        Get
            ' A new instance starts with every flag False, so an instance built in code writes no
            ' amounts until flags are set. Deserialize also starts from False and turns on only
            ' the flags of the elements it met.
            Return Me.q04B03361FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The serializer records presence through this setter while reading, so it has to stay
            ' public and writable.
            Me.q04B03361FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: with Q04B03362 = -42.75D and Q04B03362Specified True, the output holds
    ''' &lt;Q04-B0336-2&gt;-42.75&lt;/Q04-B0336-2&gt;.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0336-2")>
    Public Property Q04B03362 As Decimal
        Get
            ' No rounding, range check or sign check happens here. Negative amounts are stored and
            ' written with a leading minus, and any number of decimal places passes through
            ' unchanged.
            Return Me.q04B03362Field
        End Get
        Set(ByVal value As Decimal)
            ' On read the element text may carry a leading plus or minus sign and surrounding
            ' white space, so " +15.0 " stores 15.0, and the next write emits 15.0 without the
            ' plus.
            Me.q04B03362Field = value
        End Set
    End Property

    ''' <summary>
    ''' Copying between instances needs both properties: target.Q04B03362 = source.Q04B03362 alone
    ''' leaves target's flag at its own value, so the copied amount may still be left out of
    ''' target's XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04B03362Specified As Boolean
        Get
            ' Returns the stored flag unchanged, so right after a load it is True exactly when the
            ' input carried Q04-B0336-2 under this type's element, until calling code assigns it.
            Return Me.q04B03362FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Assigning the same value twice has no further effect, because only the flag's value
            ' at the moment Serialize runs counts, so it can be toggled freely beforehand.
            Me.q04B03362FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No Order argument is given, so elements are written in the order the serializer finds
    ''' members on the type, and moving a declaration can move its element. Order cannot be added to
    ''' this one element alone, because XmlSerializer rejects a type where some elements carry Order
    ''' and others do not.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0337-1")>
    Public Property Q04B03371 As Decimal
        Get
            ' The serializer calls this getter on write only after it finds Q04B03371Specified
            ' True, so with the flag False whatever is stored here never reaches the output.
            Return Me.q04B03371Field
        End Get
        Set(ByVal value As Decimal)
            ' The serializer calls this setter on read with the parsed amount. For example,
            ' <Q04-B0337-1>3.140</Q04-B0337-1> stores 3.140, with the trailing zero kept in the
            ' Decimal's scale.
            Me.q04B03371Field = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case for the 0337 pair: Q04B03371 = 5D and Q04B03371Specified = True, with
    ''' Q04B03372Specified left False, writes Q04-B0337-1 holding 5 and no Q04-B0337-2 element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04B03371Specified As Boolean
        Get
            Return Me.q04B03371FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The flag is a plain Boolean with no third state, so "never set" and "set to False"
            ' cannot be told apart, and both leave Q04-B0337-1 out.
            Me.q04B03371FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No Namespace argument is given, so the element takes the namespace in effect for this type.
    ''' The name string alone identifies the field within it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0337-2")>
    Public Property Q04B03372 As Decimal
        Get
            ' Decimal equality ignores scale, so 2D = 2.00D is True. Yet the two serialize as 2
            ' and 2.00, and comparing stored amounts says nothing about whether their written
            ' texts match.
            Return Me.q04B03372Field
        End Get
        Set(ByVal value As Decimal)
            ' Nothing in this setter touches Q04B03371, so the -1 and -2 amounts of 0337 can hold
            ' unrelated values, including one negative and one positive.
            Me.q04B03372Field = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer sets this flag on read only after it matches the exact element name. XML
    ''' names are case-sensitive, so an element spelled q04-b0337-2 counts as unknown and leaves the
    ''' flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04B03372Specified As Boolean
        Get
            Return Me.q04B03372FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set this together with the amount, for example Q04B03372 = 80D and then
            ' Q04B03372Specified = True. Neither assignment reads the other, so the order of the
            ' two does not matter.
            Me.q04B03372FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The property accepts any Decimal, including Decimal.MaxValue, which writes as
    ''' 79228162514264337593543950335 and reads back unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0338-1")>
    Public Property Q04B03381 As Decimal
        Get
            ' Returns the stored Decimal by value, so changing the returned copy in calling code
            ' leaves this field as it was. To change it, assign through the setter.
            Return Me.q04B03381Field
        End Get
        Set(ByVal value As Decimal)
            ' When the element text fails to parse, the exception is raised before this setter is
            ' called, so the field is never handed a default in place of bad input.
            Me.q04B03381Field = value
        End Set
    End Property

    ''' <summary>
    ''' Whether Q04-B0338-1 appears depends on this flag at the moment Serialize runs, not on its
    ''' value when the amount was assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04B03381Specified As Boolean
        Get
            Return Me.q04B03381FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04B03381FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The attribute maps the property to a simple element holding only the decimal text, with no
    ''' attributes or child elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0338-2")>
    Public Property Q04B03382 As Decimal
        Get
            ' Decimal keeps amounts such as 0.10 exact in memory and in the written text, where a
            ' Double would not round-trip every decimal fraction.
            Return Me.q04B03382Field
        End Get
        Set(ByVal value As Decimal)
            ' The serializer does not check that the -1 and -2 amounts of 0338 agree in sign or
            ' size. Each is parsed and stored on its own.
            Me.q04B03382Field = value
        End Set
    End Property

    ''' <summary>
    ''' To test a loaded instance, check If x.Q04B03382Specified first. When it is True the amount
    ''' came from the document, and otherwise x.Q04B03382 holds the default 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04B03382Specified As Boolean
        Get
            Return Me.q04B03382FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04B03382FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: reading &lt;Q04-B0339-1&gt;-0.5&lt;/Q04-B0339-1&gt; stores -0.5 and sets
    ''' Q04B03391Specified True, and writing the instance back yields the same text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0339-1")>
    Public Property Q04B03391 As Decimal
        Get
            ' VB identifiers are case-insensitive, so a backing field named q04B03391 would clash
            ' with the property Q04B03391. The Field suffix keeps the two distinct.
            Return Me.q04B03391Field
        End Get
        Set(ByVal value As Decimal)
            ' Every Decimal value is accepted here and nothing rejects negatives or large amounts,
            ' so any range rule for Q04-B0339-1 can only be enforced by the caller.
            Me.q04B03391Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04B03391Specified As Boolean
        Get
            ' After a load this holds True only if the input carried Q04-B0339-1 in the namespace
            ' this type reads. The same name in another namespace is skipped as unknown.
            Return Me.q04B03391FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04B03391FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case with both 0339 flags True: Q04B03391 = 12D and Q04B03392 = 12.00D write 12 and
    ''' 12.00, two texts for equal numbers.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0339-2")>
    Public Property Q04B03392 As Decimal
        Get
            Return Me.q04B03392Field
        End Get
        Set(ByVal value As Decimal)
            ' This setter raises no change notification, so anything that caches Q04B03392 sees a
            ' new value only when it reads the property again.
            Me.q04B03392Field = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: after loading a document without Q04-B0339-2, this flag is False and Q04B03392
    ''' is 0. Saving without changes leaves the element out again, so absence survives the round
    ''' trip.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04B03392Specified As Boolean
        Get
            Return Me.q04B03392FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04B03392FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each element name must be unique within this type. Copying a block without changing the
    ''' string makes the XmlSerializer constructor throw, because the name is already present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0340-1")>
    Public Property Q04B03401 As Decimal
        Get
            ' Worked case for 0340: Q04B03401 = 250D with Q04B03401Specified True writes
            ' <Q04-B0340-1>250</Q04-B0340-1>.
            Return Me.q04B03401Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04B03401Field = value
        End Set
    End Property

    ''' <summary>
    ''' The pairing with Q04B03401 is worked out from the type when the XmlSerializer is built, not
    ''' per instance, so the same rule applies to every instance that serializer handles.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04B03401Specified As Boolean
        Get
            Return Me.q04B03401FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04B03401FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: a caller that assigns Q04B03401 and Q04B03402 but sets only Q04B03401Specified
    ''' gets Q04-B0340-1 in the output and loses the Q04-B0340-2 amount.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0340-2")>
    Public Property Q04B03402 As Decimal
        Get
            Return Me.q04B03402Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04B03402Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04B03402Specified As Boolean
        Get
            Return Me.q04B03402FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04B03402FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-B0341-1")>
    Public Property Q04B03411 As Decimal
        Get
            ' Code that totals amounts has to decide what a False flag means. With Q04B03411 = 30D
            ' and the flag False, the output has no Q04-B0341-1, yet the property still reads 30.
            Return Me.q04B03411Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04B03411Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04B03411Specified As Boolean
        Get
            Return Me.q04B03411FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04B03411FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: Q04B03412 = 1000D - 1000.00D stores 0.00, because subtraction keeps the larger
    ''' scale, so the element is written as 0.00 rather than 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0341-2")>
    Public Property Q04B03412 As Decimal
        Get
            Return Me.q04B03412Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04B03412Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04B03412Specified As Boolean
        Get
            Return Me.q04B03412FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04B03412FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: Q04B03421 = Q04B03411 + Q04B03412 computes the sum only at the moment of
    ''' assignment. Later changes to those two amounts do not update this stored field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0342-1")>
    Public Property Q04B03421 As Decimal
        Get
            Return Me.q04B03421Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04B03421Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04B03421Specified As Boolean
        Get
            Return Me.q04B03421FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04B03421FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-B0342-2")>
    Public Property Q04B03422 As Decimal
        Get
            Return Me.q04B03422Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04B03422Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04B03422Specified As Boolean
        Get
            Return Me.q04B03422FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04B03422FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: Q04B03431 = 0.5D with its flag True writes 0.5 with a leading zero, and on read
    ''' both 0.5 and .5 parse to 0.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0343-1")>
    Public Property Q04B03431 As Decimal
        Get
            Return Me.q04B03431Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04B03431Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04B03431Specified As Boolean
        Get
            Return Me.q04B03431FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04B03431FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-B0343-2")>
    Public Property Q04B03432 As Decimal
        Get
            Return Me.q04B03432Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04B03432Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04B03432Specified As Boolean
        Get
            Return Me.q04B03432FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04B03432FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: after loading a document that holds Q04-B0344-1 as 12 and no Q04-B0344-2,
    ''' Q04B03441 is 12 with its flag True, and Q04B03442 is 0 with its flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0344-1")>
    Public Property Q04B03441 As Decimal
        Get
            Return Me.q04B03441Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04B03441Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04B03441Specified As Boolean
        Get
            Return Me.q04B03441FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04B03441FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-B0344-2")>
    Public Property Q04B03442 As Decimal
        Get
            Return Me.q04B03442Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04B03442Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04B03442Specified As Boolean
        Get
            Return Me.q04B03442FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04B03442FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Deserialize creates fresh objects for what it reads rather than filling existing ones, so
    ''' flags left True on an older instance never carry into a newly loaded one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0345-1")>
    Public Property Q04B03451 As Decimal
        Get
            Return Me.q04B03451Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04B03451Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04B03451Specified As Boolean
        Get
            Return Me.q04B03451FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04B03451FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04-B0345-2")>
    Public Property Q04B03452 As Decimal
        Get
            Return Me.q04B03452Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04B03452Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04B03452Specified As Boolean
        Get
            Return Me.q04B03452FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04B03452FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This group uses the Q04A prefix with suffixes -1 to -4, and the same hyphen-dropping rule
    ''' applies, so Q04A-B0401-1 gives Q04AB04011. Each of the four values carries its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0401-1")>
    Public Property Q04AB04011 As Decimal
        Get
            ' Worked case: Q04AB04011 = 12.5D with its flag True writes
            ' <Q04A-B0401-1>12.5</Q04A-B0401-1>.
            Return Me.q04AB04011Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04011Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04011Specified As Boolean
        Get
            Return Me.q04AB04011FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04011FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case with mixed flags: if Q04AB04011Specified and Q04AB04013Specified are True and
    ''' the other two 0401 flags are False, only the -1 and -3 elements are written, with nothing in
    ''' place of the gaps.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0401-2")>
    Public Property Q04AB04012 As Decimal
        Get
            Return Me.q04AB04012Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04012Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04012Specified As Boolean
        Get
            Return Me.q04AB04012FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04012FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: serializing an instance whose four 0401 flags are all False writes none of the
    ''' Q04A-B0401 elements, even when all four amounts are nonzero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0401-3")>
    Public Property Q04AB04013 As Decimal
        Get
            Return Me.q04AB04013Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04013Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04013Specified As Boolean
        Get
            Return Me.q04AB04013FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04013FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' To blank the whole 0401 group, set its four flags False. Setting the four amounts to 0
    ''' instead still writes four zero elements wherever a flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0401-4")>
    Public Property Q04AB04014 As Decimal
        Get
            Return Me.q04AB04014Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04014Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04014Specified As Boolean
        Get
            Return Me.q04AB04014FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04014FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' To learn whether a loaded document had any 0402 amount, check the four flags
    ''' Q04AB04021Specified to Q04AB04024Specified. The amounts alone cannot tell, because each
    ''' reads 0 when absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0402-1")>
    Public Property Q04AB04021 As Decimal
        Get
            Return Me.q04AB04021Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04021Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04021Specified As Boolean
        Get
            Return Me.q04AB04021FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04021FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: loading a document with only &lt;Q04A-B0402-2&gt;40&lt;/Q04A-B0402-2&gt; gives
    ''' Q04AB04022 = 40 with its flag True, while the other three 0402 amounts read 0 with flags
    ''' False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0402-2")>
    Public Property Q04AB04022 As Decimal
        Get
            Return Me.q04AB04022Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04022Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04022Specified As Boolean
        Get
            Return Me.q04AB04022FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04022FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0402-3")>
    Public Property Q04AB04023 As Decimal
        Get
            Return Me.q04AB04023Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04023Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04023Specified As Boolean
        Get
            Return Me.q04AB04023FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04023FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0402-4")>
    Public Property Q04AB04024 As Decimal
        Get
            Return Me.q04AB04024Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04024Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04024Specified As Boolean
        Get
            Return Me.q04AB04024FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04024FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: Q04AB04031 = -1234.5678D with its flag True writes -1234.5678, keeping the sign
    ''' and all four decimal places.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0403-1")>
    Public Property Q04AB04031 As Decimal
        Get
            Return Me.q04AB04031Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04031Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04031Specified As Boolean
        Get
            Return Me.q04AB04031FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04031FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0403-2")>
    Public Property Q04AB04032 As Decimal
        Get
            Return Me.q04AB04032Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04032Field = value
        End Set
    End Property

    ''' <summary>
    ''' Because the flag is stored apart from the amount, setting Q04AB04032Specified True before
    ''' assigning Q04AB04032 works equally well, as long as both are done before Serialize.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04032Specified As Boolean
        Get
            Return Me.q04AB04032FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04032FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0403-3")>
    Public Property Q04AB04033 As Decimal
        Get
            Return Me.q04AB04033Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04033Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04033Specified As Boolean
        Get
            Return Me.q04AB04033FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04033FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0403-4")>
    Public Property Q04AB04034 As Decimal
        Get
            Return Me.q04AB04034Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04034Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04034Specified As Boolean
        Get
            Return Me.q04AB04034FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04034FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: setting the four 0404 amounts to 1, 2, 3 and 4 with all four flags True writes
    ''' four elements, Q04A-B0404-1 to Q04A-B0404-4, holding 1, 2, 3 and 4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0404-1")>
    Public Property Q04AB04041 As Decimal
        Get
            Return Me.q04AB04041Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04041Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04041Specified As Boolean
        Get
            Return Me.q04AB04041FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04041FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0404-2")>
    Public Property Q04AB04042 As Decimal
        Get
            Return Me.q04AB04042Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04042Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04042Specified As Boolean
        Get
            Return Me.q04AB04042FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04042FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0404-3")>
    Public Property Q04AB04043 As Decimal
        Get
            Return Me.q04AB04043Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04043Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04043Specified As Boolean
        Get
            Return Me.q04AB04043FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04043FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0404-4")>
    Public Property Q04AB04044 As Decimal
        Get
            Return Me.q04AB04044Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04044Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04044Specified As Boolean
        Get
            Return Me.q04AB04044FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04044FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: the smallest positive Decimal, 0.0000000000000000000000000001, is written in
    ''' that plain form with no exponent and reads back equal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0405-1")>
    Public Property Q04AB04051 As Decimal
        Get
            Return Me.q04AB04051Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04051Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04051Specified As Boolean
        Get
            Return Me.q04AB04051FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04051FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0405-2")>
    Public Property Q04AB04052 As Decimal
        Get
            Return Me.q04AB04052Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04052Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04052Specified As Boolean
        Get
            Return Me.q04AB04052FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04052FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0405-3")>
    Public Property Q04AB04053 As Decimal
        Get
            Return Me.q04AB04053Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04053Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04053Specified As Boolean
        Get
            Return Me.q04AB04053FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04053FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0405-4")>
    Public Property Q04AB04054 As Decimal
        Get
            Return Me.q04AB04054Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04054Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04054Specified As Boolean
        Get
            Return Me.q04AB04054FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04054FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: after Q04AB04061 = 99.99D with the flag True, setting the flag False drops
    ''' Q04A-B0406-1 from the output. Setting it True again brings back 99.99, because the amount
    ''' was kept.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0406-1")>
    Public Property Q04AB04061 As Decimal
        Get
            Return Me.q04AB04061Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04061Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04061Specified As Boolean
        Get
            Return Me.q04AB04061FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04061FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0406-2")>
    Public Property Q04AB04062 As Decimal
        Get
            Return Me.q04AB04062Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04062Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04062Specified As Boolean
        Get
            Return Me.q04AB04062FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04062FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0406-3")>
    Public Property Q04AB04063 As Decimal
        Get
            Return Me.q04AB04063Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04063Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04063Specified As Boolean
        Get
            Return Me.q04AB04063FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04063FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0406-4")>
    Public Property Q04AB04064 As Decimal
        Get
            Return Me.q04AB04064Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04064Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04064Specified As Boolean
        Get
            Return Me.q04AB04064FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04064FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: reading &lt;Q04A-B0407-1&gt;007.50&lt;/Q04A-B0407-1&gt; stores 7.50, and the
    ''' next write emits 7.50 without the leading zeros.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0407-1")>
    Public Property Q04AB04071 As Decimal
        Get
            Return Me.q04AB04071Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04071Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04071Specified As Boolean
        Get
            Return Me.q04AB04071FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04071FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0407-2")>
    Public Property Q04AB04072 As Decimal
        Get
            Return Me.q04AB04072Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04072Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04072Specified As Boolean
        Get
            Return Me.q04AB04072FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04072FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0407-3")>
    Public Property Q04AB04073 As Decimal
        Get
            Return Me.q04AB04073Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04073Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04073Specified As Boolean
        Get
            Return Me.q04AB04073FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04073FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0407-4")>
    Public Property Q04AB04074 As Decimal
        Get
            Return Me.q04AB04074Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04074Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04074Specified As Boolean
        Get
            Return Me.q04AB04074FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04074FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: Q04AB04081 = 100D and Q04AB04082 = 100D with both flags True write two equal
    ''' amounts. Nothing merges them, because each element has its own member.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0408-1")>
    Public Property Q04AB04081 As Decimal
        Get
            Return Me.q04AB04081Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04081Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04081Specified As Boolean
        Get
            Return Me.q04AB04081FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04081FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0408-2")>
    Public Property Q04AB04082 As Decimal
        Get
            Return Me.q04AB04082Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04082Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04082Specified As Boolean
        Get
            Return Me.q04AB04082FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04082FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0408-3")>
    Public Property Q04AB04083 As Decimal
        Get
            Return Me.q04AB04083Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04083Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04083Specified As Boolean
        Get
            Return Me.q04AB04083FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04083FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0408-4")>
    Public Property Q04AB04084 As Decimal
        Get
            Return Me.q04AB04084Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04084Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04084Specified As Boolean
        Get
            Return Me.q04AB04084FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04084FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: Q04AB04091 = 1.10D + 2.20D stores 3.30, because Decimal addition keeps the
    ''' larger scale, and the element is written as 3.30.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0409-1")>
    Public Property Q04AB04091 As Decimal
        Get
            Return Me.q04AB04091Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04091Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04091Specified As Boolean
        Get
            Return Me.q04AB04091FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04091FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0409-2")>
    Public Property Q04AB04092 As Decimal
        Get
            Return Me.q04AB04092Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04092Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04092Specified As Boolean
        Get
            Return Me.q04AB04092FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04092FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0409-3")>
    Public Property Q04AB04093 As Decimal
        Get
            Return Me.q04AB04093Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04093Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04093Specified As Boolean
        Get
            Return Me.q04AB04093FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04093FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0409-4")>
    Public Property Q04AB04094 As Decimal
        Get
            Return Me.q04AB04094Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04094Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04094Specified As Boolean
        Get
            Return Me.q04AB04094FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04094FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: Q04AB04101 = 10D / 4D stores 2.5 and writes 2.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0410-1")>
    Public Property Q04AB04101 As Decimal
        Get
            Return Me.q04AB04101Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04101Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04101Specified As Boolean
        Get
            Return Me.q04AB04101FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04101FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0410-2")>
    Public Property Q04AB04102 As Decimal
        Get
            Return Me.q04AB04102Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04102Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04102Specified As Boolean
        Get
            Return Me.q04AB04102FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04102FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0410-3")>
    Public Property Q04AB04103 As Decimal
        Get
            Return Me.q04AB04103Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04103Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04103Specified As Boolean
        Get
            Return Me.q04AB04103FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04103FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0410-4")>
    Public Property Q04AB04104 As Decimal
        Get
            Return Me.q04AB04104Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04104Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04104Specified As Boolean
        Get
            Return Me.q04AB04104FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04104FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: Q04AB04111 = 3D * 1.50D stores 4.50, because Decimal multiplication adds the
    ''' scales of its operands, and the element is written as 4.50.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0411-1")>
    Public Property Q04AB04111 As Decimal
        Get
            Return Me.q04AB04111Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04111Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04111Specified As Boolean
        Get
            Return Me.q04AB04111FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04111FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0411-2")>
    Public Property Q04AB04112 As Decimal
        Get
            Return Me.q04AB04112Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04112Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04112Specified As Boolean
        Get
            Return Me.q04AB04112FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04112FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0411-3")>
    Public Property Q04AB04113 As Decimal
        Get
            Return Me.q04AB04113Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04113Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04113Specified As Boolean
        Get
            Return Me.q04AB04113FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04113FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0411-4")>
    Public Property Q04AB04114 As Decimal
        Get
            Return Me.q04AB04114Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04114Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04114Specified As Boolean
        Get
            Return Me.q04AB04114FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04114FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: Decimal.Round(2.345D, 2) gives 2.34 under the default round-half-to-even rule,
    ''' so rounding before assignment here changes what is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0412-1")>
    Public Property Q04AB04121 As Decimal
        Get
            Return Me.q04AB04121Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04121Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04121Specified As Boolean
        Get
            Return Me.q04AB04121FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04121FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0412-2")>
    Public Property Q04AB04122 As Decimal
        Get
            Return Me.q04AB04122Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04122Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04122Specified As Boolean
        Get
            Return Me.q04AB04122FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04122FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0412-3")>
    Public Property Q04AB04123 As Decimal
        Get
            Return Me.q04AB04123Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04123Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04123Specified As Boolean
        Get
            Return Me.q04AB04123FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04123FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0412-4")>
    Public Property Q04AB04124 As Decimal
        Get
            Return Me.q04AB04124Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04124Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04124Specified As Boolean
        Get
            Return Me.q04AB04124FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04124FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: Q04AB04131 = Decimal.MinValue writes -79228162514264337593543950335, and
    ''' reading that text back gives the same value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0413-1")>
    Public Property Q04AB04131 As Decimal
        Get
            Return Me.q04AB04131Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04131Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04131Specified As Boolean
        Get
            Return Me.q04AB04131FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04131FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0413-2")>
    Public Property Q04AB04132 As Decimal
        Get
            Return Me.q04AB04132Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04132Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04132Specified As Boolean
        Get
            Return Me.q04AB04132FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04132FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0413-3")>
    Public Property Q04AB04133 As Decimal
        Get
            Return Me.q04AB04133Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04133Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04133Specified As Boolean
        Get
            Return Me.q04AB04133FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04133FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0413-4")>
    Public Property Q04AB04134 As Decimal
        Get
            Return Me.q04AB04134Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04AB04134Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04AB04134Specified As Boolean
        Get
            Return Me.q04AB04134FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04AB04134FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The same mapping holds here, so Q04A-B0414-1 gives Q04AB04141.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-B0414-1")>
    Public Property Q04AB04141 As Decimal
        Get
            ' Worked case: reading <Q04A-B0414-1>60</Q04A-B0414-1> stores 60 here through the
            ' setter below, and this getter then returns 60.
            Return Me.q04AB04141Field
        End Get
        Set(ByVal value As Decimal)
            ' Like the other setters, this one stores the value without checking it, so any
            ' Decimal assigned here is kept as is until the next assignment or load.
            Me.q04AB04141Field = value
        End Set
    End Property

End Class
