' Maps a block of decimal amounts to XML elements named in the pattern Q05A-05081A-A563n-k, so
' that XmlSerializer can read and write them through property names without hyphens. Each amount
' property is paired with a Boolean property of the same name plus Specified. When writing, the
' serializer emits an element only while its flag is True, and when reading it sets the flag to
' True for each element it finds. The flags are marked XmlIgnore, so they never appear as elements
' themselves. Every accessor only reads or stores its own backing field, so nothing here checks,
' rounds or computes one value from another.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType
'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56309somaSpecified As Boolean
    Get
        ' Pairs by exact name with the Q05A05081AA56309soma member. XmlSerializer calls this
        ' getter while writing and emits that element only when it returns True, so an amount
        ' whose flag is False is left out of the output whatever its value.
        Return Me.q05A05081AA56309somaFieldSpecified
    End Get
    Set
        ' During reading the serializer calls this setter with True when it meets the element.
        ' When the element is absent the setter is not called, so a fresh object keeps False, and
        ' an omitted element can be told apart from one holding 0.
        Me.q05A05081AA56309somaFieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5630-10-soma")>  _
Public Property Q05A05081AA563010soma As Decimal
    Get
        ' Decimal is a value type and cannot be Nothing, so a new object returns 0 here until
        ' something is assigned. Only the matching Specified flag tells whether the A5630-10-soma
        ' element exists; this value never does.
        Return Me.q05A05081AA563010somaField
    End Get
    Set
        ' Storing a value does not touch Q05A05081AA563010somaSpecified. Assigning 150.25 here
        ' while that flag is still False gives output with no A5630-10-soma element at all.
        Me.q05A05081AA563010somaField = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA563010somaSpecified As Boolean
    Get
        ' Turning this on while the amount is still at its default of 0 writes the element with
        ' content 0, which a later reader sees as an explicit zero rather than a missing entry.
        Return Me.q05A05081AA563010somaFieldSpecified
    End Get
    Set
        ' Nothing here resets this flag when the amount changes. To drop the element from the
        ' output, set this to False; setting the amount to 0 keeps the element and writes 0.
        Me.q05A05081AA563010somaFieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5631-1")>  _
Public Property Q05A05081AA56311 As Decimal
    Get
        ' The XML name comes from the attribute string, not from the property name. Element
        ' Q05A-05081A-A5631-1 is read into this field, and the property is called Q05A05081AA56311
        ' because VB identifiers cannot contain hyphens. Renaming the property leaves the XML
        ' unchanged, while editing the string changes which element is read and written.
        Return Me.q05A05081AA56311Field
    End Get
    Set
        ' XmlSerializer converts Decimal with invariant formatting, so 1234.5 is written as 1234.5
        ' whatever the current culture. Text such as 1.234,5 is not a valid decimal and makes the
        ' whole Deserialize call throw, rather than leaving this field as it was.
        Me.q05A05081AA56311Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56311Specified As Boolean
    Get
        ' The serializer matches this flag to its amount by the exact name Q05A05081AA56311 plus
        ' Specified. If one name is changed without the other, the pairing is lost: the flag
        ' becomes an ignored property and the amount is written every time.
        Return Me.q05A05081AA56311FieldSpecified
    End Get
    Set
        ' Amount and flag sit in separate fields. Code that copies amounts from one instance to
        ' another must copy the flags too, or the target keeps writing its own earlier choice of
        ' elements.
        Me.q05A05081AA56311FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5631-2")>  _
Public Property Q05A05081AA56312 As Decimal
    Get
        ' Items 1 to 8 of a group differ only in the last character of the attribute string, here
        ' A5631-2 for Q05A05081AA56312. A slip in that string quietly sends the value to another
        ' element name instead of failing to compile.
        Return Me.q05A05081AA56312Field
    End Get
    Set
        ' No range or sign check is made: -12.5 and 0.001 are both stored as given and written
        ' back unchanged when the flag is True.
        Me.q05A05081AA56312Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56312Specified As Boolean
    Get
        Return Me.q05A05081AA56312FieldSpecified
    End Get
    Set
        ' Keeping this flag False is the only way to leave A5631-2 out of the output. An amount of
        ' 0 with the flag True still produces the element.
        Me.q05A05081AA56312FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5631-3")>  _
Public Property Q05A05081AA56313 As Decimal
    Get
        ' Input text beyond the range of Decimal, about 7.9 × 10^28 in magnitude, makes
        ' deserialization fail with an exception rather than store a clamped value here.
        Return Me.q05A05081AA56313Field
    End Get
    Set
        ' The value is held exactly in base ten, so 0.1 + 0.2 assigned here is stored as 0.3, with
        ' none of the binary rounding a Double would add before writing.
        Me.q05A05081AA56313Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56313Specified As Boolean
    Get
        Return Me.q05A05081AA56313FieldSpecified
    End Get
    Set
        Me.q05A05081AA56313FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5631-4")>  _
Public Property Q05A05081AA56314 As Decimal
    Get
        ' Decimal keeps the scale it was parsed with. Input 1.50 is held with two decimal places
        ' and written back as 1.50, not 1.5; arithmetic done on the value before writing can
        ' change that scale.
        Return Me.q05A05081AA56314Field
    End Get
    Set
        Me.q05A05081AA56314Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56314Specified As Boolean
    Get
        ' The flag has only two states. An element that is present but empty, such as
        ' <Q05A-05081A-A5631-4/>, does not parse as a Decimal, so it makes reading fail instead of
        ' setting this flag with a zero amount.
        Return Me.q05A05081AA56314FieldSpecified
    End Get
    Set
        Me.q05A05081AA56314FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5631-5")>  _
Public Property Q05A05081AA56315 As Decimal
    Get
        ' Input 1E3 is rejected because decimal text in XML has no exponent form. Whitespace
        ' around the number, as in " 12.5 ", is accepted and trimmed.
        Return Me.q05A05081AA56315Field
    End Get
    Set
        Me.q05A05081AA56315Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56315Specified As Boolean
    Get
        ' The flag belongs to the instance, so one object reused for several documents carries its
        ' flags over. An element switched on for one output is still written in the next until its
        ' flag is cleared.
        Return Me.q05A05081AA56315FieldSpecified
    End Get
    Set
        Me.q05A05081AA56315FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5631-6")>  _
Public Property Q05A05081AA56316 As Decimal
    Get
        ' The attribute gives no Namespace, so A5631-6 is written in the namespace in force for
        ' the enclosing element, and it must carry that namespace on input to be matched.
        Return Me.q05A05081AA56316Field
    End Get
    Set
        Me.q05A05081AA56316Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56316Specified As Boolean
    Get
        Return Me.q05A05081AA56316FieldSpecified
    End Get
    Set
        ' The serializer reads this flag only while it writes. Changing it afterwards has no
        ' effect on output that has already been produced.
        Me.q05A05081AA56316FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5631-7")>  _
Public Property Q05A05081AA56317 As Decimal
    Get
        ' No change event is raised from this setter, so anything that shows or caches these
        ' amounts must read them again after an assignment or a deserialization.
        Return Me.q05A05081AA56317Field
    End Get
    Set
        Me.q05A05081AA56317Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56317Specified As Boolean
    Get
        Return Me.q05A05081AA56317FieldSpecified
    End Get
    Set
        Me.q05A05081AA56317FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5631-8")>  _
Public Property Q05A05081AA56318 As Decimal
    Get
        ' A5631-8 is the highest item of group A5631 here. The next member jumps straight to the
        ' -10-soma element, and this group has no -9 element.
        Return Me.q05A05081AA56318Field
    End Get
    Set
        Me.q05A05081AA56318Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56318Specified As Boolean
    Get
        ' Each flag is independent, so any subset of items 1 to 8 can be written; for example,
        ' only items 2 and 8 appear when just their two flags are True.
        Return Me.q05A05081AA56318FieldSpecified
    End Get
    Set
        Me.q05A05081AA56318FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5631-10-soma")>  _
Public Property Q05A05081AA563110soma As Decimal
    Get
        ' Q05A05081AA563110soma joins group digit 1 with the 10 from A5631-10-soma. The setter
        ' stores whatever it is given, so if items 1 to 8 are each set to 10, this still holds 0,
        ' or whatever was last assigned or read, rather than 80.
        Return Me.q05A05081AA563110somaField
    End Get
    Set
        Me.q05A05081AA563110somaField = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA563110somaSpecified As Boolean
    Get
        ' The -10-soma entry has its own flag, like each item. A document can therefore carry this
        ' entry without any of the items, or the items without it.
        Return Me.q05A05081AA563110somaFieldSpecified
    End Get
    Set
        Me.q05A05081AA563110somaFieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5632-1")>  _
Public Property Q05A05081AA56321 As Decimal
    Get
        ' Group A5632 repeats the layout of A5631 one digit up. A5632-1 maps to Q05A05081AA56321,
        ' whose name ends in the group digits 5632 followed by item number 1.
        Return Me.q05A05081AA56321Field
    End Get
    Set
        Me.q05A05081AA56321Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56321Specified As Boolean
    Get
        Return Me.q05A05081AA56321FieldSpecified
    End Get
    Set
        Me.q05A05081AA56321FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5632-2")>  _
Public Property Q05A05081AA56322 As Decimal
    Get
        ' The accessors hold no lock. When several threads use one instance, they need to
        ' coordinate among themselves if reads and writes of these amounts must stay consistent.
        Return Me.q05A05081AA56322Field
    End Get
    Set
        Me.q05A05081AA56322Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56322Specified As Boolean
    Get
        Return Me.q05A05081AA56322FieldSpecified
    End Get
    Set
        Me.q05A05081AA56322FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5632-3")>  _
Public Property Q05A05081AA56323 As Decimal
    Get
        ' Each setter writes only its own field, so changing A5632-3 leaves every other amount and
        ' every flag unchanged.
        Return Me.q05A05081AA56323Field
    End Get
    Set
        Me.q05A05081AA56323Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56323Specified As Boolean
    Get
        Return Me.q05A05081AA56323FieldSpecified
    End Get
    Set
        Me.q05A05081AA56323FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5632-4")>  _
Public Property Q05A05081AA56324 As Decimal
    Get
        Return Me.q05A05081AA56324Field
    End Get
    Set
        Me.q05A05081AA56324Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56324Specified As Boolean
    Get
        ' The setter accepts any Boolean at any time. Switching the flag on for A5632-4 before its
        ' amount is assigned simply writes 0 if serialization runs in between.
        Return Me.q05A05081AA56324FieldSpecified
    End Get
    Set
        Me.q05A05081AA56324FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5632-5")>  _
Public Property Q05A05081AA56325 As Decimal
    Get
        Return Me.q05A05081AA56325Field
    End Get
    Set
        Me.q05A05081AA56325Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56325Specified As Boolean
    Get
        Return Me.q05A05081AA56325FieldSpecified
    End Get
    Set
        Me.q05A05081AA56325FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5632-6")>  _
Public Property Q05A05081AA56326 As Decimal
    Get
        ' No Order is set on these attributes. The serializer writes elements in the order
        ' reflection reports the properties, which normally follows their declaration order here,
        ' so moving a property can move its element in the output.
        Return Me.q05A05081AA56326Field
    End Get
    Set
        Me.q05A05081AA56326Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56326Specified As Boolean
    Get
        Return Me.q05A05081AA56326FieldSpecified
    End Get
    Set
        Me.q05A05081AA56326FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5632-7")>  _
Public Property Q05A05081AA56327 As Decimal
    Get
        Return Me.q05A05081AA56327Field
    End Get
    Set
        Me.q05A05081AA56327Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56327Specified As Boolean
    Get
        Return Me.q05A05081AA56327FieldSpecified
    End Get
    Set
        Me.q05A05081AA56327FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5632-8")>  _
Public Property Q05A05081AA56328 As Decimal
    Get
        ' A5632-8 closes the items of its group, following the same one-to-eight run as A5631.
        Return Me.q05A05081AA56328Field
    End Get
    Set
        Me.q05A05081AA56328Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56328Specified As Boolean
    Get
        Return Me.q05A05081AA56328FieldSpecified
    End Get
    Set
        Me.q05A05081AA56328FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5632-10-soma")>  _
Public Property Q05A05081AA563210soma As Decimal
    Get
        ' A5632-10-soma becomes Q05A05081AA563210soma. Removing the hyphens cannot make it collide
        ' with an item name, because item names end in a single digit and never in soma.
        Return Me.q05A05081AA563210somaField
    End Get
    Set
        Me.q05A05081AA563210somaField = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA563210somaSpecified As Boolean
    Get
        ' On reading, this flag turns True only when A5632-10-soma itself is present. The presence
        ' of items 1 to 8 of the group has no effect on it.
        Return Me.q05A05081AA563210somaFieldSpecified
    End Get
    Set
        Me.q05A05081AA563210somaFieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5633-1")>  _
Public Property Q05A05081AA56331 As Decimal
    Get
        ' Group A5633 begins here. Its element A5633-1 maps to Q05A05081AA56331 by the same rule
        ' of dropping hyphens.
        Return Me.q05A05081AA56331Field
    End Get
    Set
        Me.q05A05081AA56331Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56331Specified As Boolean
    Get
        Return Me.q05A05081AA56331FieldSpecified
    End Get
    Set
        Me.q05A05081AA56331FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5633-2")>  _
Public Property Q05A05081AA56332 As Decimal
    Get
        Return Me.q05A05081AA56332Field
    End Get
    Set
        Me.q05A05081AA56332Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56332Specified As Boolean
    Get
        Return Me.q05A05081AA56332FieldSpecified
    End Get
    Set
        Me.q05A05081AA56332FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5633-3")>  _
Public Property Q05A05081AA56333 As Decimal
    Get
        ' A value read from the input replaces whatever was assigned before deserialization, and
        ' the flag is set True along with it.
        Return Me.q05A05081AA56333Field
    End Get
    Set
        Me.q05A05081AA56333Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56333Specified As Boolean
    Get
        Return Me.q05A05081AA56333FieldSpecified
    End Get
    Set
        Me.q05A05081AA56333FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5633-4")>  _
Public Property Q05A05081AA56334 As Decimal
    Get
        ' If the element does not appear in the input, this field keeps any value already in the
        ' object, because only elements that are present cause a setter call.
        Return Me.q05A05081AA56334Field
    End Get
    Set
        Me.q05A05081AA56334Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56334Specified As Boolean
    Get
        Return Me.q05A05081AA56334FieldSpecified
    End Get
    Set
        Me.q05A05081AA56334FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5633-5")>  _
Public Property Q05A05081AA56335 As Decimal
    Get
        Return Me.q05A05081AA56335Field
    End Get
    Set
        Me.q05A05081AA56335Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56335Specified As Boolean
    Get
        Return Me.q05A05081AA56335FieldSpecified
    End Get
    Set
        Me.q05A05081AA56335FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5633-6")>  _
Public Property Q05A05081AA56336 As Decimal
    Get
        ' Any Decimal, including Decimal.MaxValue, is accepted and written in full as plain digits
        ' without an exponent.
        Return Me.q05A05081AA56336Field
    End Get
    Set
        Me.q05A05081AA56336Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56336Specified As Boolean
    Get
        Return Me.q05A05081AA56336FieldSpecified
    End Get
    Set
        Me.q05A05081AA56336FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5633-7")>  _
Public Property Q05A05081AA56337 As Decimal
    Get
        Return Me.q05A05081AA56337Field
    End Get
    Set
        Me.q05A05081AA56337Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56337Specified As Boolean
    Get
        Return Me.q05A05081AA56337FieldSpecified
    End Get
    Set
        Me.q05A05081AA56337FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5633-8")>  _
Public Property Q05A05081AA56338 As Decimal
    Get
        ' A5633-8 is the last item of group A5633 before its total entry.
        Return Me.q05A05081AA56338Field
    End Get
    Set
        Me.q05A05081AA56338Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56338Specified As Boolean
    Get
        Return Me.q05A05081AA56338FieldSpecified
    End Get
    Set
        Me.q05A05081AA56338FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5633-10-soma")>  _
Public Property Q05A05081AA563310soma As Decimal
    Get
        ' A5633-10-soma maps to Q05A05081AA563310soma. Like the other totals, it is stored exactly
        ' as assigned or read.
        Return Me.q05A05081AA563310somaField
    End Get
    Set
        Me.q05A05081AA563310somaField = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA563310somaSpecified As Boolean
    Get
        Return Me.q05A05081AA563310somaFieldSpecified
    End Get
    Set
        Me.q05A05081AA563310somaFieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5634-1")>  _
Public Property Q05A05081AA56341 As Decimal
    Get
        ' Group A5634 starts here, and A5634-1 maps to Q05A05081AA56341.
        Return Me.q05A05081AA56341Field
    End Get
    Set
        Me.q05A05081AA56341Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56341Specified As Boolean
    Get
        Return Me.q05A05081AA56341FieldSpecified
    End Get
    Set
        Me.q05A05081AA56341FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5634-2")>  _
Public Property Q05A05081AA56342 As Decimal
    Get
        Return Me.q05A05081AA56342Field
    End Get
    Set
        Me.q05A05081AA56342Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56342Specified As Boolean
    Get
        Return Me.q05A05081AA56342FieldSpecified
    End Get
    Set
        Me.q05A05081AA56342FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5634-3")>  _
Public Property Q05A05081AA56343 As Decimal
    Get
        ' Negative zero cannot be told apart from zero once it is stored here, so -0 read from the
        ' input is written back as 0.
        Return Me.q05A05081AA56343Field
    End Get
    Set
        Me.q05A05081AA56343Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56343Specified As Boolean
    Get
        Return Me.q05A05081AA56343FieldSpecified
    End Get
    Set
        Me.q05A05081AA56343FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5634-4")>  _
Public Property Q05A05081AA56344 As Decimal
    Get
        Return Me.q05A05081AA56344Field
    End Get
    Set
        Me.q05A05081AA56344Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56344Specified As Boolean
    Get
        Return Me.q05A05081AA56344FieldSpecified
    End Get
    Set
        Me.q05A05081AA56344FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5634-5")>  _
Public Property Q05A05081AA56345 As Decimal
    Get
        ' Because the flag and the value are set separately, a caller that fills amounts from
        ' another source should set the flag in the same step, so that no value is written or
        ' omitted by accident.
        Return Me.q05A05081AA56345Field
    End Get
    Set
        Me.q05A05081AA56345Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56345Specified As Boolean
    Get
        Return Me.q05A05081AA56345FieldSpecified
    End Get
    Set
        Me.q05A05081AA56345FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5634-6")>  _
Public Property Q05A05081AA56346 As Decimal
    Get
        Return Me.q05A05081AA56346Field
    End Get
    Set
        Me.q05A05081AA56346Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56346Specified As Boolean
    Get
        Return Me.q05A05081AA56346FieldSpecified
    End Get
    Set
        Me.q05A05081AA56346FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5634-7")>  _
Public Property Q05A05081AA56347 As Decimal
    Get
        Return Me.q05A05081AA56347Field
    End Get
    Set
        Me.q05A05081AA56347Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56347Specified As Boolean
    Get
        Return Me.q05A05081AA56347FieldSpecified
    End Get
    Set
        Me.q05A05081AA56347FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5634-8")>  _
Public Property Q05A05081AA56348 As Decimal
    Get
        ' A5634-8 closes the items of group A5634.
        Return Me.q05A05081AA56348Field
    End Get
    Set
        Me.q05A05081AA56348Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56348Specified As Boolean
    Get
        Return Me.q05A05081AA56348FieldSpecified
    End Get
    Set
        Me.q05A05081AA56348FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5634-10-soma")>  _
Public Property Q05A05081AA563410soma As Decimal
    Get
        ' A5634-10-soma maps to Q05A05081AA563410soma, the same pattern used by the totals of
        ' groups 0 to 6.
        Return Me.q05A05081AA563410somaField
    End Get
    Set
        Me.q05A05081AA563410somaField = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA563410somaSpecified As Boolean
    Get
        Return Me.q05A05081AA563410somaFieldSpecified
    End Get
    Set
        Me.q05A05081AA563410somaFieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5635-1")>  _
Public Property Q05A05081AA56351 As Decimal
    Get
        ' Group A5635 starts here with A5635-1, which maps to Q05A05081AA56351.
        Return Me.q05A05081AA56351Field
    End Get
    Set
        Me.q05A05081AA56351Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56351Specified As Boolean
    Get
        Return Me.q05A05081AA56351FieldSpecified
    End Get
    Set
        Me.q05A05081AA56351FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5635-2")>  _
Public Property Q05A05081AA56352 As Decimal
    Get
        Return Me.q05A05081AA56352Field
    End Get
    Set
        Me.q05A05081AA56352Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56352Specified As Boolean
    Get
        Return Me.q05A05081AA56352FieldSpecified
    End Get
    Set
        Me.q05A05081AA56352FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5635-3")>  _
Public Property Q05A05081AA56353 As Decimal
    Get
        ' The element name A5635-3 is written literally in the attribute. Correcting the property
        ' name Q05A05081AA56353 would not alter the XML.
        Return Me.q05A05081AA56353Field
    End Get
    Set
        Me.q05A05081AA56353Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56353Specified As Boolean
    Get
        Return Me.q05A05081AA56353FieldSpecified
    End Get
    Set
        Me.q05A05081AA56353FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5635-4")>  _
Public Property Q05A05081AA56354 As Decimal
    Get
        Return Me.q05A05081AA56354Field
    End Get
    Set
        Me.q05A05081AA56354Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56354Specified As Boolean
    Get
        Return Me.q05A05081AA56354FieldSpecified
    End Get
    Set
        Me.q05A05081AA56354FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5635-5")>  _
Public Property Q05A05081AA56355 As Decimal
    Get
        Return Me.q05A05081AA56355Field
    End Get
    Set
        Me.q05A05081AA56355Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56355Specified As Boolean
    Get
        Return Me.q05A05081AA56355FieldSpecified
    End Get
    Set
        Me.q05A05081AA56355FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5635-6")>  _
Public Property Q05A05081AA56356 As Decimal
    Get
        ' Reading accepts a leading sign, so both -4.20 and +4.20 fill this field, and the scale
        ' of two places is kept.
        Return Me.q05A05081AA56356Field
    End Get
    Set
        Me.q05A05081AA56356Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56356Specified As Boolean
    Get
        Return Me.q05A05081AA56356FieldSpecified
    End Get
    Set
        Me.q05A05081AA56356FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5635-7")>  _
Public Property Q05A05081AA56357 As Decimal
    Get
        Return Me.q05A05081AA56357Field
    End Get
    Set
        Me.q05A05081AA56357Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56357Specified As Boolean
    Get
        Return Me.q05A05081AA56357FieldSpecified
    End Get
    Set
        Me.q05A05081AA56357FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5635-8")>  _
Public Property Q05A05081AA56358 As Decimal
    Get
        Return Me.q05A05081AA56358Field
    End Get
    Set
        Me.q05A05081AA56358Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56358Specified As Boolean
    Get
        Return Me.q05A05081AA56358FieldSpecified
    End Get
    Set
        Me.q05A05081AA56358FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5635-9")>  _
Public Property Q05A05081AA56359 As Decimal
    Get
        ' A5635-9 is the only ninth item in this class. It maps to Q05A05081AA56359 and comes
        ' between A5635-8 and A5635-10-soma in the member order.
        Return Me.q05A05081AA56359Field
    End Get
    Set
        Me.q05A05081AA56359Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56359Specified As Boolean
    Get
        ' Like the other flags, this one stays False unless A5635-9 is present on input or is set
        ' by a caller, so the ninth element is omitted by default.
        Return Me.q05A05081AA56359FieldSpecified
    End Get
    Set
        Me.q05A05081AA56359FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5635-10-soma")>  _
Public Property Q05A05081AA563510soma As Decimal
    Get
        ' Q05A05081AA563510soma and Q05A05081AA56359 differ in both length and suffix, so removing
        ' the hyphens from A5635-10-soma and A5635-9 still leaves two distinct properties.
        Return Me.q05A05081AA563510somaField
    End Get
    Set
        Me.q05A05081AA563510somaField = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA563510somaSpecified As Boolean
    Get
        Return Me.q05A05081AA563510somaFieldSpecified
    End Get
    Set
        Me.q05A05081AA563510somaFieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5636-1")>  _
Public Property Q05A05081AA56361 As Decimal
    Get
        ' Group A5636 starts here, and A5636-1 maps to Q05A05081AA56361.
        Return Me.q05A05081AA56361Field
    End Get
    Set
        Me.q05A05081AA56361Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56361Specified As Boolean
    Get
        Return Me.q05A05081AA56361FieldSpecified
    End Get
    Set
        Me.q05A05081AA56361FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5636-2")>  _
Public Property Q05A05081AA56362 As Decimal
    Get
        Return Me.q05A05081AA56362Field
    End Get
    Set
        Me.q05A05081AA56362Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56362Specified As Boolean
    Get
        Return Me.q05A05081AA56362FieldSpecified
    End Get
    Set
        Me.q05A05081AA56362FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5636-3")>  _
Public Property Q05A05081AA56363 As Decimal
    Get
        Return Me.q05A05081AA56363Field
    End Get
    Set
        Me.q05A05081AA56363Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56363Specified As Boolean
    Get
        Return Me.q05A05081AA56363FieldSpecified
    End Get
    Set
        Me.q05A05081AA56363FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5636-4")>  _
Public Property Q05A05081AA56364 As Decimal
    Get
        ' Each getter returns the current field value directly, so reading the value has no side
        ' effects and does not change the flag.
        Return Me.q05A05081AA56364Field
    End Get
    Set
        Me.q05A05081AA56364Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56364Specified As Boolean
    Get
        Return Me.q05A05081AA56364FieldSpecified
    End Get
    Set
        Me.q05A05081AA56364FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5636-5")>  _
Public Property Q05A05081AA56365 As Decimal
    Get
        Return Me.q05A05081AA56365Field
    End Get
    Set
        Me.q05A05081AA56365Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56365Specified As Boolean
    Get
        Return Me.q05A05081AA56365FieldSpecified
    End Get
    Set
        Me.q05A05081AA56365FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5636-6")>  _
Public Property Q05A05081AA56366 As Decimal
    Get
        Return Me.q05A05081AA56366Field
    End Get
    Set
        Me.q05A05081AA56366Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56366Specified As Boolean
    Get
        Return Me.q05A05081AA56366FieldSpecified
    End Get
    Set
        Me.q05A05081AA56366FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5636-7")>  _
Public Property Q05A05081AA56367 As Decimal
    Get
        Return Me.q05A05081AA56367Field
    End Get
    Set
        Me.q05A05081AA56367Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56367Specified As Boolean
    Get
        Return Me.q05A05081AA56367FieldSpecified
    End Get
    Set
        Me.q05A05081AA56367FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5636-8")>  _
Public Property Q05A05081AA56368 As Decimal
    Get
        ' A5636-8 is the last item of group A5636.
        Return Me.q05A05081AA56368Field
    End Get
    Set
        Me.q05A05081AA56368Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56368Specified As Boolean
    Get
        Return Me.q05A05081AA56368FieldSpecified
    End Get
    Set
        Me.q05A05081AA56368FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5636-10-soma")>  _
Public Property Q05A05081AA563610soma As Decimal
    Get
        ' A5636-10-soma maps to Q05A05081AA563610soma, the last -10-soma entry declared here.
        Return Me.q05A05081AA563610somaField
    End Get
    Set
        Me.q05A05081AA563610somaField = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA563610somaSpecified As Boolean
    Get
        Return Me.q05A05081AA563610somaFieldSpecified
    End Get
    Set
        Me.q05A05081AA563610somaFieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5637-1")>  _
Public Property Q05A05081AA56371 As Decimal
    Get
        ' Group A5637 starts here with A5637-1, which maps to Q05A05081AA56371.
        Return Me.q05A05081AA56371Field
    End Get
    Set
        Me.q05A05081AA56371Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56371Specified As Boolean
    Get
        Return Me.q05A05081AA56371FieldSpecified
    End Get
    Set
        Me.q05A05081AA56371FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5637-2")>  _
Public Property Q05A05081AA56372 As Decimal
    Get
        Return Me.q05A05081AA56372Field
    End Get
    Set
        Me.q05A05081AA56372Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56372Specified As Boolean
    Get
        Return Me.q05A05081AA56372FieldSpecified
    End Get
    Set
        Me.q05A05081AA56372FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5637-3")>  _
Public Property Q05A05081AA56373 As Decimal
    Get
        Return Me.q05A05081AA56373Field
    End Get
    Set
        Me.q05A05081AA56373Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56373Specified As Boolean
    Get
        Return Me.q05A05081AA56373FieldSpecified
    End Get
    Set
        Me.q05A05081AA56373FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5637-4")>  _
Public Property Q05A05081AA56374 As Decimal
    Get
        Return Me.q05A05081AA56374Field
    End Get
    Set
        Me.q05A05081AA56374Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56374Specified As Boolean
    Get
        Return Me.q05A05081AA56374FieldSpecified
    End Get
    Set
        Me.q05A05081AA56374FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5637-5")>  _
Public Property Q05A05081AA56375 As Decimal
    Get
        ' A value that is assigned but never flagged stays in memory and can still be read back
        ' through this getter, even though it is absent from any XML produced.
        Return Me.q05A05081AA56375Field
    End Get
    Set
        Me.q05A05081AA56375Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56375Specified As Boolean
    Get
        Return Me.q05A05081AA56375FieldSpecified
    End Get
    Set
        Me.q05A05081AA56375FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5637-6")>  _
Public Property Q05A05081AA56376 As Decimal
    Get
        Return Me.q05A05081AA56376Field
    End Get
    Set
        Me.q05A05081AA56376Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56376Specified As Boolean
    Get
        Return Me.q05A05081AA56376FieldSpecified
    End Get
    Set
        Me.q05A05081AA56376FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5637-7")>  _
Public Property Q05A05081AA56377 As Decimal
    Get
        Return Me.q05A05081AA56377Field
    End Get
    Set
        Me.q05A05081AA56377Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56377Specified As Boolean
    Get
        Return Me.q05A05081AA56377FieldSpecified
    End Get
    Set
        Me.q05A05081AA56377FieldSpecified = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlElementAttribute("Q05A-05081A-A5637-8")>  _
Public Property Q05A05081AA56378 As Decimal
    Get
        ' A5637-8 is the last amount declared here. It follows the same pattern of a stored value
        ' with a separate presence flag.
        Return Me.q05A05081AA56378Field
    End Get
    Set
        Me.q05A05081AA56378Field = Value
    End Set
End Property

'''<remarks/>
<System.Xml.Serialization.XmlIgnoreAttribute()>  _
Public Property Q05A05081AA56378Specified As Boolean
    Get
        ' The serializer consults this flag last among the flags declared here, so with no Order
        ' set, A5637-8 is normally the final element of this set when its flag is True.
        Return Me.q05A05081AA56378FieldSpecified
    End Get
    Set
        ' Clearing this flag removes A5637-8 from later output but leaves its stored amount
        ' intact, so setting the flag to True again writes that earlier value.
        Me.q05A05081AA56378FieldSpecified = Value
    End Set
End Property

End Class
