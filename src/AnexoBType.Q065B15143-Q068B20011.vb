' Maps one stretch of numeric entries of an XML document onto typed properties, so that
' System.Xml.Serialization.XmlSerializer can read and write them, each accessor doing a single
' read or write of a backing field named after its property. Element names contain hyphens, which
' a VB identifier cannot hold, so XmlElementAttribute binds each property to its exact element
' name. Every numeric property but the final one is followed by an XmlIgnore Boolean flag that the
' serializer treats as its Specified companion: the element is written only while the flag is
' True, and reading a document raises the flag for each element it finds. In the Q065 rows, column
' 1 is a Long and columns 2 and 3 are Decimal, and a single array property wraps repeated line
' elements inside a list element. Assigning a value never changes its flag, so code that builds an
' instance must set both before serializing.
Partial Public Class AnexoBType


    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1514-3")> _
    Public Property Q065B15143() As Decimal
        Get
            ' Returns the stored amount unchanged; on an instance that no document or caller has
            ' filled, the field still holds Decimal's default of 0, which looks the same as a real
            ' zero unless Q065B15143Specified is checked as well.
            Return Me.q065B15143Field
        End Get
        Set(value As Decimal)
            ' Stores the value only and leaves Q065B15143Specified as it was, so assigning 250.75
            ' to a fresh instance keeps the flag False and XmlSerializer writes no Q065-B1514-3
            ' element for it.
            Me.q065B15143Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15143Specified() As Boolean
        Get
            ' XmlSerializer finds this flag by its name, the property name plus Specified, and
            ' consults it when writing: True emits Q065-B1514-3 from q065B15143Field, and False
            ' skips the element whatever the field holds.
            Return Me.q065B15143FieldSpecified
        End Get
        Set(value As Boolean)
            ' When deserializing, the serializer sets this to True as it meets the matching
            ' element, and an absent element leaves it False, so after a read False means the
            ' element was missing, not that it was zero.
            Me.q065B15143FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1515-1")> _
    Public Property Q065B15151() As Long
        Get
            ' Column 1 of each Q065 row is a Long, so its element text must be an integer within
            ' Int64 range; text such as 12.5, or a number past 9,223,372,036,854,775,807, makes
            ' XmlSerializer.Deserialize throw an InvalidOperationException instead of filling this
            ' field.
            Return Me.q065B15151Field
        End Get
        Set(value As Long)
            ' Accepts any Int64, negatives included, with no range check; the number reaches the
            ' XML only once Q065B15151Specified is also True.
            Me.q065B15151Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15151Specified() As Boolean
        Get
            ' XmlIgnore keeps the flag out of the document, so it never appears as an element of
            ' its own; its only role in serialization is to decide whether Q065-B1515-1 is
            ' written.
            Return Me.q065B15151FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting the flag back to False drops the element from output without erasing the
            ' number: q065B15151Field keeps, say, 7, and raising the flag again writes 7 once
            ' more.
            Me.q065B15151FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1515-2")> _
    Public Property Q065B15152() As Decimal
        Get
            ' Decimal keeps the scale it was given, so 100.50 read from the document comes back
            ' here as 100.50 and is written back with its trailing zero, while 100.5 stays 100.5;
            ' the two texts differ even though they compare equal.
            Return Me.q065B15152Field
        End Get
        Set(value As Decimal)
            ' Decimal holds base-ten digits exactly, so 0.1 set here is written as 0.1 rather than
            ' as the nearest binary fraction a Double would keep.
            Me.q065B15152Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15152Specified() As Boolean
        Get
            ' Like every flag here it starts False on a new instance, because Boolean fields
            ' default to False, so a freshly built object serializes with none of these elements
            ' until flags are raised.
            Return Me.q065B15152FieldSpecified
        End Get
        Set(value As Boolean)
            ' Neither this setter nor the value setter reads the other, so when filling from code
            ' the amount and the flag can be assigned in either order.
            Me.q065B15152FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1515-3")> _
    Public Property Q065B15153() As Decimal
        Get
            ' Column 3 of the row is also Decimal, so unlike column 1 it can carry fractions; a
            ' document value of 3.333 arrives here with all three places.
            Return Me.q065B15153Field
        End Get
        Set(value As Decimal)
            Me.q065B15153Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15153Specified() As Boolean
        Get
            Return Me.q065B15153FieldSpecified
        End Get
        Set(value As Boolean)
            ' Raising the flag while q065B15153Field is still 0 makes the serializer write the
            ' element with text 0, so zero and absent are two distinct outputs chosen by this flag
            ' alone.
            Me.q065B15153FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1516-1")> _
    Public Property Q065B15161() As Long
        Get
            ' An empty element such as <Q065-B1516-1/> has no digits to parse into a Long, so
            ' reading it fails the whole Deserialize call instead of leaving this field at 0.
            Return Me.q065B15161Field
        End Get
        Set(value As Long)
            ' The setter takes any Long from code, but on the reading side the text must be a
            ' plain integer: 1500 parses, while 1,500 with a grouping comma fails.
            Me.q065B15161Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15161Specified() As Boolean
        Get
            Return Me.q065B15161FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15161FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1516-2")> _
    Public Property Q065B15162() As Decimal
        Get
            ' Output text for Decimal comes from XmlConvert, which ignores the current culture, so
            ' 1234.56 is written with a period even when the running thread's culture uses a comma
            ' as the decimal separator.
            Return Me.q065B15162Field
        End Get
        Set(value As Decimal)
            Me.q065B15162Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15162Specified() As Boolean
        Get
            ' Reading this flag is the dependable way to tell whether the document carried
            ' Q065-B1516-2; comparing the value with 0 cannot tell an explicit 0 from an absent
            ' element.
            Return Me.q065B15162FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15162FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1516-3")> _
    Public Property Q065B15163() As Decimal
        Get
            ' Returns the field directly; because Decimal is a value type, the caller gets its own
            ' copy and changing it does not alter this instance until the setter is called.
            Return Me.q065B15163Field
        End Get
        Set(value As Decimal)
            Me.q065B15163Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15163Specified() As Boolean
        Get
            Return Me.q065B15163FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15163FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1517-1")> _
    Public Property Q065B15171() As Long
        Get
            ' Reading allows a leading sign, so -42 in the document yields -42 here; the bounds
            ' come from the Long type alone, since this accessor performs no check.
            Return Me.q065B15171Field
        End Get
        Set(value As Long)
            Me.q065B15171Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15171Specified() As Boolean
        Get
            Return Me.q065B15171FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15171FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1517-2")> _
    Public Property Q065B15172() As Decimal
        Get
            Return Me.q065B15172Field
        End Get
        Set(value As Decimal)
            ' Negative amounts pass through unchanged: -3.25 assigned here is written as -3.25
            ' once Q065B15172Specified is True.
            Me.q065B15172Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15172Specified() As Boolean
        Get
            Return Me.q065B15172FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15172FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1517-3")> _
    Public Property Q065B15173() As Decimal
        Get
            Return Me.q065B15173Field
        End Get
        Set(value As Decimal)
            Me.q065B15173Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15173Specified() As Boolean
        Get
            Return Me.q065B15173FieldSpecified
        End Get
        Set(value As Boolean)
            ' The three flags of a row are independent, so clearing all three removes the whole
            ' row from output, and clearing only the middle one writes columns 1 and 3 alone.
            Me.q065B15173FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1518-1")> _
    Public Property Q065B15181() As Long
        Get
            ' The property name is only the handle used in code; the XML contract is the string
            ' Q065-B1518-1 in the attribute, so renaming the property leaves documents untouched,
            ' while editing that string stops existing elements from matching and leaves this at 0
            ' with its flag False.
            Return Me.q065B15181Field
        End Get
        Set(value As Long)
            Me.q065B15181Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15181Specified() As Boolean
        Get
            Return Me.q065B15181FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15181FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1518-2")> _
    Public Property Q065B15182() As Decimal
        Get
            Return Me.q065B15182Field
        End Get
        Set(value As Decimal)
            ' Scale is part of the stored value, so assigning 5.0 writes 5.0 and assigning 5
            ' writes 5; if output must match an earlier document text for text, keep the scale
            ' that was read.
            Me.q065B15182Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15182Specified() As Boolean
        Get
            Return Me.q065B15182FieldSpecified
        End Get
        Set(value As Boolean)
            ' A flag set True on its own, with no value ever assigned, still yields an element:
            ' here Q065-B1518-2 would be written as 0.
            Me.q065B15182FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1518-3")> _
    Public Property Q065B15183() As Decimal
        Get
            Return Me.q065B15183Field
        End Get
        Set(value As Decimal)
            Me.q065B15183Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15183Specified() As Boolean
        Get
            Return Me.q065B15183FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15183FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1519-1")> _
    Public Property Q065B15191() As Long
        Get
            ' XML names are case-sensitive, so an element spelled q065-b1519-1 in lower case does
            ' not bind here; the serializer treats it as unknown, and this value stays at its
            ' default with its flag False.
            Return Me.q065B15191Field
        End Get
        Set(value As Long)
            Me.q065B15191Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15191Specified() As Boolean
        Get
            Return Me.q065B15191FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15191FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1519-2")> _
    Public Property Q065B15192() As Decimal
        Get
            Return Me.q065B15192Field
        End Get
        Set(value As Decimal)
            ' Parsing accepts a sign, digits and one decimal point, so 1000 succeeds while
            ' exponent notation such as 1E3 fails the Deserialize call.
            Me.q065B15192Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15192Specified() As Boolean
        Get
            Return Me.q065B15192FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15192FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1519-3")> _
    Public Property Q065B15193() As Decimal
        Get
            Return Me.q065B15193Field
        End Get
        Set(value As Decimal)
            Me.q065B15193Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15193Specified() As Boolean
        Get
            Return Me.q065B15193FieldSpecified
        End Get
        Set(value As Boolean)
            ' Callers that test presence before reading the value keep document zeros and missing
            ' entries apart; this applies to every flag down the file.
            Me.q065B15193FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1520-1")> _
    Public Property Q065B15201() As Long
        Get
            ' Because reading records presence in the flag and the value in the field,
            ' deserializing a document and serializing the result reproduces this element exactly
            ' when it was present and omits it when it was not.
            Return Me.q065B15201Field
        End Get
        Set(value As Long)
            Me.q065B15201Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15201Specified() As Boolean
        Get
            Return Me.q065B15201FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15201FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1520-2")> _
    Public Property Q065B15202() As Decimal
        Get
            Return Me.q065B15202Field
        End Get
        Set(value As Decimal)
            ' Writing an amount here on an instance that was read from a document, where the flag
            ' is already True, changes the output at once; on a built instance the same assignment
            ' stays invisible until the flag is raised.
            Me.q065B15202Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15202Specified() As Boolean
        Get
            Return Me.q065B15202FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15202FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1520-3")> _
    Public Property Q065B15203() As Decimal
        Get
            Return Me.q065B15203Field
        End Get
        Set(value As Decimal)
            Me.q065B15203Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15203Specified() As Boolean
        Get
            Return Me.q065B15203FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing this flag on a deserialized instance is how one entry can be left out of
            ' the next write without touching the stored number.
            Me.q065B15203FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1521-1")> _
    Public Property Q065B15211() As Long
        Get
            ' Long's range is -9,223,372,036,854,775,808 to 9,223,372,036,854,775,807, and the
            ' largest value is written back digit for digit as 9223372036854775807.
            Return Me.q065B15211Field
        End Get
        Set(value As Long)
            Me.q065B15211Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15211Specified() As Boolean
        Get
            Return Me.q065B15211FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15211FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1521-2")> _
    Public Property Q065B15212() As Decimal
        Get
            Return Me.q065B15212Field
        End Get
        Set(value As Decimal)
            ' Code that combines the second columns across rows should test each flag first: with
            ' entries 10 and 20 set and a third unset, the average is 15 over the two present
            ' values but 10 if the unset 0 is counted.
            Me.q065B15212Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15212Specified() As Boolean
        Get
            Return Me.q065B15212FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15212FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1521-3")> _
    Public Property Q065B15213() As Decimal
        Get
            Return Me.q065B15213Field
        End Get
        Set(value As Decimal)
            Me.q065B15213Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15213Specified() As Boolean
        Get
            Return Me.q065B15213FieldSpecified
        End Get
        Set(value As Boolean)
            ' Like the others, this flag carries no link to the value beyond its name, so nothing
            ' stops it being True while the field holds a value never taken from any document.
            Me.q065B15213FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1522-1")> _
    Public Property Q065B15221() As Long
        Get
            ' To copy an entry between instances, copy both the value and Q065B15221Specified;
            ' copying only the number means the target writes the element only if its own flag was
            ' already True.
            Return Me.q065B15221Field
        End Get
        Set(value As Long)
            Me.q065B15221Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15221Specified() As Boolean
        Get
            Return Me.q065B15221FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15221FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1522-2")> _
    Public Property Q065B15222() As Decimal
        Get
            Return Me.q065B15222Field
        End Get
        Set(value As Decimal)
            ' Assigning from Double needs a conversion, for example CDec(0.1R), which yields 0.1;
            ' an implicit conversion from Double is rejected under Option Strict On.
            Me.q065B15222Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15222Specified() As Boolean
        Get
            Return Me.q065B15222FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15222FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1522-3")> _
    Public Property Q065B15223() As Decimal
        Get
            Return Me.q065B15223Field
        End Get
        Set(value As Decimal)
            Me.q065B15223Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15223Specified() As Boolean
        Get
            Return Me.q065B15223FieldSpecified
        End Get
        Set(value As Boolean)
            ' Resetting an entry to look never-filled takes two assignments: the value back to 0
            ' and this flag back to False.
            Me.q065B15223FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1523-1")> _
    Public Property Q065B15231() As Long
        Get
            ' Long leaves no room for fractions, so a column-1 value of 4 stays 4, and code that
            ' divides it should convert to Decimal first to avoid the integer division of the \
            ' operator.
            Return Me.q065B15231Field
        End Get
        Set(value As Long)
            Me.q065B15231Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15231Specified() As Boolean
        Get
            Return Me.q065B15231FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15231FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1523-2")> _
    Public Property Q065B15232() As Decimal
        Get
            Return Me.q065B15232Field
        End Get
        Set(value As Decimal)
            ' The getter and setter involve no caching or events, so a value set here is exactly
            ' what the next read returns and what the serializer writes.
            Me.q065B15232Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15232Specified() As Boolean
        Get
            Return Me.q065B15232FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15232FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1523-3")> _
    Public Property Q065B15233() As Decimal
        Get
            Return Me.q065B15233Field
        End Get
        Set(value As Decimal)
            Me.q065B15233Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15233Specified() As Boolean
        Get
            Return Me.q065B15233FieldSpecified
        End Get
        Set(value As Boolean)
            ' XmlIgnore applies to the flag only; the value property above keeps its
            ' XmlElementAttribute, and both together make up one optional element.
            Me.q065B15233FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1524-1")> _
    Public Property Q065B15241() As Long
        Get
            ' Column 1 is typed Long in every Q065 row from 1515 onward, so a document that puts a
            ' decimal point in any of these elements fails to load as a whole, not just for that
            ' row.
            Return Me.q065B15241Field
        End Get
        Set(value As Long)
            Me.q065B15241Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15241Specified() As Boolean
        Get
            Return Me.q065B15241FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15241FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1524-2")> _
    Public Property Q065B15242() As Decimal
        Get
            Return Me.q065B15242Field
        End Get
        Set(value As Decimal)
            ' Values are not rounded anywhere in these accessors; 19.999 set here is written as
            ' 19.999, and any rounding must happen in the code that assigns.
            Me.q065B15242Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15242Specified() As Boolean
        Get
            Return Me.q065B15242FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15242FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1524-3")> _
    Public Property Q065B15243() As Decimal
        Get
            Return Me.q065B15243Field
        End Get
        Set(value As Decimal)
            Me.q065B15243Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15243Specified() As Boolean
        Get
            Return Me.q065B15243FieldSpecified
        End Get
        Set(value As Boolean)
            ' Because the serializer raises this flag only for elements it reads, a document that
            ' omits row 1524 entirely leaves all three of its flags False.
            Me.q065B15243FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1525-1")> _
    Public Property Q065B15251() As Long
        Get
            ' A value of 0 read from an explicit <Q065-B1525-1>0</Q065-B1525-1> arrives with its
            ' flag True, while the same 0 from an absent element has the flag False, as shown by
            ' Q065B15251Specified.
            Return Me.q065B15251Field
        End Get
        Set(value As Long)
            Me.q065B15251Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15251Specified() As Boolean
        Get
            Return Me.q065B15251FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15251FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1525-2")> _
    Public Property Q065B15252() As Decimal
        Get
            Return Me.q065B15252Field
        End Get
        Set(value As Decimal)
            ' Decimal arithmetic on these amounts, such as adding columns 2 and 3, stays exact:
            ' 0.1 plus 0.2 gives 0.3, so sums written back need no tolerance.
            Me.q065B15252Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15252Specified() As Boolean
        Get
            Return Me.q065B15252FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15252FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1525-3")> _
    Public Property Q065B15253() As Decimal
        Get
            Return Me.q065B15253Field
        End Get
        Set(value As Decimal)
            Me.q065B15253Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15253Specified() As Boolean
        Get
            Return Me.q065B15253FieldSpecified
        End Get
        Set(value As Boolean)
            ' Toggling this flag has no side effects on neighbouring entries; each Specified
            ' property reaches only its own backing field.
            Me.q065B15253FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1526-1")> _
    Public Property Q065B15261() As Long
        Get
            ' Leading zeros in the document text, as in 007, parse to 7, and the serializer writes
            ' 7 back, so such text does not survive a round trip unchanged.
            Return Me.q065B15261Field
        End Get
        Set(value As Long)
            Me.q065B15261Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15261Specified() As Boolean
        Get
            Return Me.q065B15261FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15261FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1526-2")> _
    Public Property Q065B15262() As Decimal
        Get
            Return Me.q065B15262Field
        End Get
        Set(value As Decimal)
            ' Overflow is possible only in code that combines these values, not in the setter:
            ' Decimal addition past about 7.9×10^28 throws an OverflowException before reaching
            ' this property.
            Me.q065B15262Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15262Specified() As Boolean
        Get
            Return Me.q065B15262FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15262FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1526-3")> _
    Public Property Q065B15263() As Decimal
        Get
            Return Me.q065B15263Field
        End Get
        Set(value As Decimal)
            Me.q065B15263Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15263Specified() As Boolean
        Get
            Return Me.q065B15263FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting the flag from deserialized state elsewhere follows the same rule as in code:
            ' True means write, and nothing here verifies that the value was ever assigned.
            Me.q065B15263FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1527-1")> _
    Public Property Q065B15271() As Long
        Get
            ' A serialized value of 0 for this Long is written as 0, without a sign or a fraction,
            ' even when it was read as -0.
            Return Me.q065B15271Field
        End Get
        Set(value As Long)
            Me.q065B15271Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15271Specified() As Boolean
        Get
            Return Me.q065B15271FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15271FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1527-2")> _
    Public Property Q065B15272() As Decimal
        Get
            Return Me.q065B15272Field
        End Get
        Set(value As Decimal)
            ' Trailing zeros read from the document are kept: 12.000 becomes a Decimal with three
            ' places and is written back as 12.000.
            Me.q065B15272Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15272Specified() As Boolean
        Get
            Return Me.q065B15272FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15272FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1527-3")> _
    Public Property Q065B15273() As Decimal
        Get
            Return Me.q065B15273Field
        End Get
        Set(value As Decimal)
            Me.q065B15273Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15273Specified() As Boolean
        Get
            Return Me.q065B15273FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting all three flags of row 1527 True on a fresh instance writes three elements
            ' with text 0, 0 and 0, since the fields hold their defaults.
            Me.q065B15273FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1528-1")> _
    Public Property Q065B15281() As Long
        Get
            ' Each Long getter returns a copy, as Long is a value type, so incrementing the result
            ' in calling code does nothing to this field until it is assigned back.
            Return Me.q065B15281Field
        End Get
        Set(value As Long)
            Me.q065B15281Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15281Specified() As Boolean
        Get
            Return Me.q065B15281FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15281FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1528-2")> _
    Public Property Q065B15282() As Decimal
        Get
            Return Me.q065B15282Field
        End Get
        Set(value As Decimal)
            ' The setter performs no validation, so any range limit on these amounts must be
            ' enforced by the caller before assignment.
            Me.q065B15282Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15282Specified() As Boolean
        Get
            Return Me.q065B15282FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15282FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1528-3")> _
    Public Property Q065B15283() As Decimal
        Get
            Return Me.q065B15283Field
        End Get
        Set(value As Decimal)
            Me.q065B15283Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15283Specified() As Boolean
        Get
            Return Me.q065B15283FieldSpecified
        End Get
        Set(value As Boolean)
            ' This flag and the field beside it make up the whole state of one optional element;
            ' nothing else in the shown code reads either of them.
            Me.q065B15283FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1529-1")> _
    Public Property Q065B15291() As Long
        Get
            ' A document with surrounding whitespace in the element text, such as a space before
            ' 12, still reads as 12, because XmlConvert trims leading and trailing white space
            ' when parsing integers.
            Return Me.q065B15291Field
        End Get
        Set(value As Long)
            Me.q065B15291Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15291Specified() As Boolean
        Get
            Return Me.q065B15291FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15291FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1529-2")> _
    Public Property Q065B15292() As Decimal
        Get
            Return Me.q065B15292Field
        End Get
        Set(value As Decimal)
            ' Decimal keeps up to 28 or 29 significant digits, so an amount such as 1234567.89
            ' fits with room to spare, and no digits are lost between document and field.
            Me.q065B15292Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15292Specified() As Boolean
        Get
            Return Me.q065B15292FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15292FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1529-3")> _
    Public Property Q065B15293() As Decimal
        Get
            Return Me.q065B15293Field
        End Get
        Set(value As Decimal)
            Me.q065B15293Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15293Specified() As Boolean
        Get
            Return Me.q065B15293FieldSpecified
        End Get
        Set(value As Boolean)
            ' An XmlIgnore flag is never read from the document, so an element in the XML named
            ' Q065B15293Specified would not set it; only the presence of Q065-B1529-3 does.
            Me.q065B15293FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1530-1")> _
    Public Property Q065B15301() As Long
        Get
            ' Row 1530 follows the same layout as the rows before it: an integer in column 1 read
            ' as Long, and two Decimal amounts in columns 2 and 3.
            Return Me.q065B15301Field
        End Get
        Set(value As Long)
            Me.q065B15301Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15301Specified() As Boolean
        Get
            Return Me.q065B15301FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15301FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1530-2")> _
    Public Property Q065B15302() As Decimal
        Get
            Return Me.q065B15302Field
        End Get
        Set(value As Decimal)
            ' Assigning Decimal.MinValue or Decimal.MaxValue is accepted and written in full, 29
            ' digits with a leading minus for the former.
            Me.q065B15302Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15302Specified() As Boolean
        Get
            Return Me.q065B15302FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15302FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1530-3")> _
    Public Property Q065B15303() As Decimal
        Get
            Return Me.q065B15303Field
        End Get
        Set(value As Decimal)
            Me.q065B15303Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15303Specified() As Boolean
        Get
            Return Me.q065B15303FieldSpecified
        End Get
        Set(value As Boolean)
            ' Raising this flag is required before writing even when the field was assigned,
            ' because the setter of Q065B15303 leaves it untouched.
            Me.q065B15303FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1531-1")> _
    Public Property Q065B15311() As Long
        Get
            ' A value read here is always a whole number within Int64 range, because the element
            ' text must parse as an integer; fractions never reach this field.
            Return Me.q065B15311Field
        End Get
        Set(value As Long)
            Me.q065B15311Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15311Specified() As Boolean
        Get
            Return Me.q065B15311FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15311FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1531-2")> _
    Public Property Q065B15312() As Decimal
        Get
            Return Me.q065B15312Field
        End Get
        Set(value As Decimal)
            ' Values assigned from calculations keep whatever scale the arithmetic produced: 1.10
            ' multiplied by 2 gives 2.20, which is written as 2.20.
            Me.q065B15312Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15312Specified() As Boolean
        Get
            Return Me.q065B15312FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15312FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1531-3")> _
    Public Property Q065B15313() As Decimal
        Get
            Return Me.q065B15313Field
        End Get
        Set(value As Decimal)
            Me.q065B15313Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15313Specified() As Boolean
        Get
            Return Me.q065B15313FieldSpecified
        End Get
        Set(value As Boolean)
            ' Serializing an instance whose flags are all False writes none of this file's
            ' optional elements at all, leaving only whatever the class's other members
            ' contribute.
            Me.q065B15313FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1532-1")> _
    Public Property Q065B15321() As Long
        Get
            ' Column 1 of row 1532 can hold negatives like every Long here; -1 is read and written
            ' as -1.
            Return Me.q065B15321Field
        End Get
        Set(value As Long)
            Me.q065B15321Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15321Specified() As Boolean
        Get
            Return Me.q065B15321FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15321FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1532-2")> _
    Public Property Q065B15322() As Decimal
        Get
            Return Me.q065B15322Field
        End Get
        Set(value As Decimal)
            ' A Decimal assigned here from an Integer, for example 5, widens implicitly and is
            ' written as 5 with no fractional part.
            Me.q065B15322Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15322Specified() As Boolean
        Get
            Return Me.q065B15322FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15322FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1532-3")> _
    Public Property Q065B15323() As Decimal
        Get
            Return Me.q065B15323Field
        End Get
        Set(value As Decimal)
            Me.q065B15323Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15323Specified() As Boolean
        Get
            Return Me.q065B15323FieldSpecified
        End Get
        Set(value As Boolean)
            ' The flag may be set True before or after the value; the serializer reads both only
            ' when Serialize runs.
            Me.q065B15323FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1533-1")> _
    Public Property Q065B15331() As Long
        Get
            ' Reading stops at the first element whose text fails to parse, so a bad value in row
            ' 1533 prevents every later property in the document from being filled as well.
            Return Me.q065B15331Field
        End Get
        Set(value As Long)
            Me.q065B15331Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15331Specified() As Boolean
        Get
            Return Me.q065B15331FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15331FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1533-2")> _
    Public Property Q065B15332() As Decimal
        Get
            Return Me.q065B15332Field
        End Get
        Set(value As Decimal)
            ' Decimal's 0 and 0.00 compare equal but are written differently: 0 becomes 0 and 0.00
            ' becomes 0.00.
            Me.q065B15332Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15332Specified() As Boolean
        Get
            Return Me.q065B15332FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15332FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1533-3")> _
    Public Property Q065B15333() As Decimal
        Get
            Return Me.q065B15333Field
        End Get
        Set(value As Decimal)
            Me.q065B15333Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15333Specified() As Boolean
        Get
            Return Me.q065B15333FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing this flag after a read keeps the document value in q065B15333Field
            ' available to code while omitting Q065-B1533-3 from the next write.
            Me.q065B15333FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1534-1")> _
    Public Property Q065B15341() As Long
        Get
            ' The Long getter never returns Nothing, since value types always hold a value; an
            ' unread entry is 0, and the flag is the only record of absence.
            Return Me.q065B15341Field
        End Get
        Set(value As Long)
            Me.q065B15341Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15341Specified() As Boolean
        Get
            Return Me.q065B15341FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15341FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1534-2")> _
    Public Property Q065B15342() As Decimal
        Get
            Return Me.q065B15342Field
        End Get
        Set(value As Decimal)
            ' Assigning a rounded value such as Math.Round(2.345D, 2) stores 2.34, since
            ' Math.Round on a Decimal uses banker's rounding by default; the setter stores it as
            ' given.
            Me.q065B15342Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15342Specified() As Boolean
        Get
            Return Me.q065B15342FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15342FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1534-3")> _
    Public Property Q065B15343() As Decimal
        Get
            Return Me.q065B15343Field
        End Get
        Set(value As Decimal)
            Me.q065B15343Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15343Specified() As Boolean
        Get
            Return Me.q065B15343FieldSpecified
        End Get
        Set(value As Boolean)
            ' Code filling the three columns of row 1534 from another record should set each flag
            ' from whether that source entry exists, not from whether its value is nonzero.
            Me.q065B15343FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1535-1")> _
    Public Property Q065B15351() As Long
        Get
            ' An entry written as +5 parses to 5 and is written back as 5, so a leading plus sign
            ' does not survive a round trip.
            Return Me.q065B15351Field
        End Get
        Set(value As Long)
            Me.q065B15351Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15351Specified() As Boolean
        Get
            Return Me.q065B15351FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15351FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1535-2")> _
    Public Property Q065B15352() As Decimal
        Get
            Return Me.q065B15352Field
        End Get
        Set(value As Decimal)
            ' Values flow through unchanged in both directions; any conversion between units or
            ' currencies belongs in the calling code.
            Me.q065B15352Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15352Specified() As Boolean
        Get
            Return Me.q065B15352FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15352FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1535-3")> _
    Public Property Q065B15353() As Decimal
        Get
            Return Me.q065B15353Field
        End Get
        Set(value As Decimal)
            Me.q065B15353Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15353Specified() As Boolean
        Get
            Return Me.q065B15353FieldSpecified
        End Get
        Set(value As Boolean)
            ' Each flag here defaults to False and stays False unless a document element or a
            ' caller raises it; nothing clears it automatically.
            Me.q065B15353FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1536-1")> _
    Public Property Q065B15361() As Long
        Get
            ' Row 1536 uses the same integer-then-two-amounts layout, so the same parsing rules
            ' apply to its column 1 as to every earlier one.
            Return Me.q065B15361Field
        End Get
        Set(value As Long)
            Me.q065B15361Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15361Specified() As Boolean
        Get
            Return Me.q065B15361FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15361FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1536-2")> _
    Public Property Q065B15362() As Decimal
        Get
            Return Me.q065B15362Field
        End Get
        Set(value As Decimal)
            ' A caller comparing two instances must compare both value and flag for each entry,
            ' since equal values with different flags produce different XML.
            Me.q065B15362Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15362Specified() As Boolean
        Get
            Return Me.q065B15362FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15362FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1536-3")> _
    Public Property Q065B15363() As Decimal
        Get
            Return Me.q065B15363Field
        End Get
        Set(value As Decimal)
            Me.q065B15363Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15363Specified() As Boolean
        Get
            Return Me.q065B15363FieldSpecified
        End Get
        Set(value As Boolean)
            ' With this flag False, Q065-B1536-3 is left out of output even if q065B15363Field
            ' holds a nonzero amount such as 88.8.
            Me.q065B15363FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1537-1")> _
    Public Property Q065B15371() As Long
        Get
            ' Row 1537 is the last Q065 row here; its Long in column 1 follows the same parsing
            ' rules as those above.
            Return Me.q065B15371Field
        End Get
        Set(value As Long)
            Me.q065B15371Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15371Specified() As Boolean
        Get
            Return Me.q065B15371FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15371FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1537-2")> _
    Public Property Q065B15372() As Decimal
        Get
            Return Me.q065B15372Field
        End Get
        Set(value As Decimal)
            ' An amount of 1000000.00 is written as 1000000.00, with no grouping separators,
            ' because XmlConvert output never uses them.
            Me.q065B15372Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15372Specified() As Boolean
        Get
            Return Me.q065B15372FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q065B15372FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q065-B1537-3")> _
    Public Property Q065B15373() As Decimal
        Get
            Return Me.q065B15373Field
        End Get
        Set(value As Decimal)
            Me.q065B15373Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q065B15373Specified() As Boolean
        Get
            Return Me.q065B15373FieldSpecified
        End Get
        Set(value As Boolean)
            ' After this flag, the Q065 group ends and the Q066 entries begin, each a single
            ' Decimal with its own flag rather than a three-column row.
            Me.q065B15373FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q066-B1601")> _
    Public Property Q066B1601() As Decimal
        Get
            ' The Q066 elements carry no column suffix, and each is a Decimal, so all four accept
            ' fractional amounts, unlike column 1 of the Q065 rows.
            Return Me.q066B1601Field
        End Get
        Set(value As Decimal)
            ' Stores the amount without touching Q066B1601Specified; assigning 12.5 alone leaves
            ' Q066-B1601 absent from the output of a fresh instance.
            Me.q066B1601Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q066B1601Specified() As Boolean
        Get
            ' True makes the serializer write Q066-B1601 from q066B1601Field, and a read of a
            ' document containing that element leaves this True.
            Return Me.q066B1601FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q066B1601FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q066-B1602")> _
    Public Property Q066B1602() As Decimal
        Get
            Return Me.q066B1602Field
        End Get
        Set(value As Decimal)
            ' As with the Q065 amounts, the scale given is the scale written: 7.50 stays 7.50.
            Me.q066B1602Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q066B1602Specified() As Boolean
        Get
            Return Me.q066B1602FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q066B1602FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q066-B1603")> _
    Public Property Q066B1603() As Decimal
        Get
            ' Reads the amount bound to Q066-B1603; with Q066B1603Specified False this is the
            ' Decimal default of 0 on a fresh instance.
            Return Me.q066B1603Field
        End Get
        Set(value As Decimal)
            Me.q066B1603Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q066B1603Specified() As Boolean
        Get
            Return Me.q066B1603FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this True while the value is 0 writes Q066-B1603 with text 0, which a reader
            ' of the document would see as an explicit zero.
            Me.q066B1603FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q066-B1604")> _
    Public Property Q066B1604() As Decimal
        Get
            ' Last of the four Q066 amounts; the same presence rules hold, so reading its flag
            ' tells a missing element from a stored 0.
            Return Me.q066B1604Field
        End Get
        Set(value As Decimal)
            Me.q066B1604Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q066B1604Specified() As Boolean
        Get
            Return Me.q066B1604FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing this flag omits Q066-B1604 on the next write while q066B1604Field keeps its
            ' amount.
            Me.q066B1604FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q067-B1651")> _
    Public Property Q067B1651() As Decimal
        Get
            ' Bound to Q067-B1651, a single Decimal that precedes the Q067 list in this class; its
            ' presence is tracked by Q067B1651Specified like the amounts above.
            Return Me.q067B1651Field
        End Get
        Set(value As Decimal)
            Me.q067B1651Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q067B1651Specified() As Boolean
        Get
            ' Presence for Q067-B1651 is read from here, since a stored 0 cannot tell an explicit
            ' zero from a missing element.
            Return Me.q067B1651FieldSpecified
        End Get
        Set(value As Boolean)
            ' Assign True together with the value when building an instance, or Q067-B1651 is left
            ' out of the output.
            Me.q067B1651FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Q067-linha", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("Q067-lista")> _
    Public Property Q067lista() As AnexoBTypeQ067linha()
        Get
            ' Returns the array itself, not a copy, so changing an element of the returned array
            ' changes this instance; when no Q067-lista element was read and nothing was assigned,
            ' this is Nothing, and a present but empty wrapper yields an array of Length 0.
            Return Me.q067listaField
        End Get
        Set(value As AnexoBTypeQ067linha())
            ' Keeps the caller's array reference; when serializing, Nothing writes no Q067-lista
            ' wrapper, while an array of three items writes the wrapper with three Q067-linha
            ' children in array order, and because IsNullable is False a Nothing item is skipped
            ' rather than written as a nil element.
            Me.q067listaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q068-B2001-1")> _
    Public Property Q068B20011() As Decimal
        Get
            ' Bound to Q068-B2001-1; on an instance where it was never read or assigned, it
            ' returns the Decimal default of 0.
            Return Me.q068B20011Field
        End Get
        Set(value As Decimal)
            ' Stores the amount given, keeping its scale, so 45.10 assigned here is written as
            ' 45.10.
            Me.q068B20011Field = value
        End Set
    End Property

End Class
