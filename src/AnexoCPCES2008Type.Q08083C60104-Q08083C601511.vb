' Holds decimal amounts for a run of XML child elements of AnexoCPCES2008Type, from the flag
' Q08083C60104Specified through the element Q08-083-C6015-11, so that
' System.Xml.Serialization.XmlSerializer can read and write them. Each Decimal property is paired
' with a Boolean property whose name adds Specified; the value property maps a hyphenated element
' name onto a legal identifier, and the flag, kept out of the XML by XmlIgnore, tells the
' serializer whether to emit that element and records whether it was present when reading. Neither
' setter touches the other field, so code that fills an instance must set both the amount and its
' flag.
Imports System.Xml.Serialization
Imports System.CodeDom.Compiler

Partial Public Class AnexoCPCES2008Type

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60104Specified As Boolean
        Get
            ' The serializer reads this getter before writing the paired value property, and when
            ' it returns False that element is left out entirely rather than written with whatever
            ' amount is stored.
            Return Me.q08083C60104FieldSpecified
        End Get
        Set(value As Boolean)
            ' During deserialization the serializer assigns True here when the paired element
            ' appears in the input, which lets later code tell a supplied amount from one that was
            ' never read.
            Me.q08083C60104FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6010-5")>
    Public Property Q08083C60105() As Decimal
        Get
            ' Returns the stored amount unchanged; a Decimal field holds 0 until something assigns
            ' it, so a missing Q08-083-C6010-5 and a real zero look alike here, and
            ' Q08083C60105Specified is what separates them.
            Return Me.q08083C60105Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60105Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60105Specified As Boolean
        Get
            ' XmlIgnore keeps this flag from being written as an element of its own; its only job
            ' is to decide whether Q08-083-C6010-5 is emitted.
            Return Me.q08083C60105FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60105FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6010-6")>
    Public Property Q08083C60106() As Decimal
        Get
            ' The XML name comes from the attribute, not the property: Q08-083-C6010-6 becomes
            ' Q08083C60106 only because VB identifiers cannot contain hyphens, so renaming the
            ' property leaves the XML as it is, while editing the attribute string changes the
            ' element that is read and written.
            Return Me.q08083C60106Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60106Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60106Specified As Boolean
        Get
            Return Me.q08083C60106FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this to False drops Q08-083-C6010-6 from the next serialization but keeps
            ' the stored amount, so setting it back to True later emits the old value again.
            Me.q08083C60106FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6010-7")>
    Public Property Q08083C60107() As Decimal
        Get
            Return Me.q08083C60107Field
        End Get
        Set(ByVal value As Decimal)
            ' Accepts any Decimal with no range or scale check, so negative amounts and values
            ' such as 0.001 are stored and later written exactly as given.
            Me.q08083C60107Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60107Specified As Boolean
        Get
            ' Assigning Q08083C60107 does not raise this flag, so code that builds the object must
            ' also set it to True, in either order, or Q08-083-C6010-7 is missing from the output.
            Return Me.q08083C60107FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60107FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6010-8")>
    Public Property Q08083C60108() As Decimal
        Get
            ' Decimal is a value type, so the caller receives a copy; changing that copy does not
            ' change the amount held for Q08-083-C6010-8, and only the setter does.
            Return Me.q08083C60108Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60108Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60108Specified As Boolean
        Get
            Return Me.q08083C60108FieldSpecified
        End Get
        Set(value As Boolean)
            ' Because the serializer sets flags while reading and consults them while writing, an
            ' instance read from XML and written back emits the same set of elements it received,
            ' for example Q08-083-C6010-8 only if it was in the input.
            Me.q08083C60108FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6010-9")>
    Public Property Q08083C60109() As Decimal
        Get
            ' XmlSerializer formats Decimal values with invariant culture, so 1234.5 stored here
            ' is written as 1234.5 with a period on any machine and is parsed back the same way.
            Return Me.q08083C60109Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60109Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60109Specified As Boolean
        Get
            Return Me.q08083C60109FieldSpecified
        End Get
        Set(value As Boolean)
            ' A True flag with no amount ever assigned emits Q08-083-C6010-9 carrying 0, so raise
            ' the flag together with a real value rather than ahead of it.
            Me.q08083C60109FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6010-10")>
    Public Property Q08083C601010() As Decimal
        Get
            ' Two-digit suffixes follow the same rule: Q08-083-C6010-10 loses its hyphens and
            ' becomes Q08083C601010, so where the last hyphen stood cannot be read from the
            ' property name, and the attribute is the only exact record of it.
            Return Me.q08083C601010Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C601010Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C601010Specified As Boolean
        Get
            ' Reading this flag has no side effect and does not look at the amount, so a nonzero
            ' Q08083C601010 with this flag False is still left out of the output.
            Return Me.q08083C601010FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C601010FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6010-11")>
    Public Property Q08083C601011() As Decimal
        Get
            Return Me.q08083C601011Field
        End Get
        Set(ByVal value As Decimal)
            ' On deserialization this setter receives the parsed text of Q08-083-C6010-11; text
            ' that is not a valid decimal number, including empty content, makes the serializer
            ' fail instead of storing 0.
            Me.q08083C601011Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C601011Specified As Boolean
        Get
            ' Like every flag in this class part, this property has XmlIgnore and no element name,
            ' so it never appears in the XML; only the paired Decimal property carries a mapped
            ' name.
            Return Me.q08083C601011FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C601011FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6010-12")>
    Public Property Q08083C601012() As Decimal
        Get
            ' Passes the amount for Q08-083-C6010-12 to the serializer with no rounding, so the
            ' scale that was parsed or assigned is the scale that is written back.
            Return Me.q08083C601012Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C601012Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C601012Specified As Boolean
        Get
            Return Me.q08083C601012FieldSpecified
        End Get
        Set(value As Boolean)
            ' Writing this flag runs no check and raises no event; it only changes whether the
            ' serializer will include Q08-083-C6010-12.
            Me.q08083C601012FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6010-13")>
    Public Property Q08083C601013() As Decimal
        Get
            ' The element Q08-083-C6010-13 closes the C6010 run in this class part and maps to
            ' Q08083C601013, with the suffix 13 appended directly after C6010.
            Return Me.q08083C601013Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C601013Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C601013Specified As Boolean
        Get
            Return Me.q08083C601013FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing this flag is the way to omit Q08-083-C6010-13; resetting the amount to 0
            ' while the flag stays True still emits an element containing 0.
            Me.q08083C601013FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6011-1")>
    Public Property Q08083C60111() As Decimal
        Get
            ' A new run starts here: Q08-083-C6011-1 strips to Q08083C60111, which could also be
            ' read as C601 followed by 11, so match properties to elements by the attribute string
            ' rather than by the property name.
            Return Me.q08083C60111Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60111Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60111Specified As Boolean
        Get
            Return Me.q08083C60111FieldSpecified
        End Get
        Set(value As Boolean)
            ' Code that builds the object by hand must set this after assigning Q08083C60111,
            ' doing by hand what the serializer does when it finds Q08-083-C6011-1 in the input.
            Me.q08083C60111FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6011-2")>
    Public Property Q08083C60112() As Decimal
        Get
            ' Returns the value for Q08-083-C6011-2 directly from its backing field with no
            ' calculation or lookup, so each read gives the last value assigned by code or by the
            ' serializer.
            Return Me.q08083C60112Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60112Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60112Specified As Boolean
        Get
            Return Me.q08083C60112FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this True while Q08083C60112 still holds a leftover value publishes that
            ' value as Q08-083-C6011-2, since the flag carries no link to when the amount was set.
            Me.q08083C60112FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6011-3")>
    Public Property Q08083C60113() As Decimal
        Get
            ' XmlElementAttribute makes Q08-083-C6011-3 a child element rather than an XML
            ' attribute of the parent, so the decimal travels as element text, for example
            ' <Q08-083-C6011-3>75.5</Q08-083-C6011-3>.
            Return Me.q08083C60113Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60113Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60113Specified As Boolean
        Get
            Return Me.q08083C60113FieldSpecified
        End Get
        Set(value As Boolean)
            ' The flag for Q08-083-C6011-3 is its own field, so copying Q08083C60113 from another
            ' object without also copying this flag loses the element on output.
            Me.q08083C60113FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6011-4")>
    Public Property Q08083C60114() As Decimal
        Get
            ' Decimal holds 28 to 29 significant digits and magnitudes up to about 7.9 times ten
            ' to the 28th; element text for Q08-083-C6011-4 beyond that cannot be parsed and stops
            ' deserialization rather than being clipped.
            Return Me.q08083C60114Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60114Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60114Specified As Boolean
        Get
            Return Me.q08083C60114FieldSpecified
        End Get
        Set(value As Boolean)
            ' The amount and this flag are separate fields, so copying one without the other, as
            ' when mapping from another object, can emit a stale amount or drop a real one.
            Me.q08083C60114FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6011-5")>
    Public Property Q08083C60115() As Decimal
        Get
            ' Q08-083-C6011-5 becomes Q08083C60115 by the same hyphen removal, so a text search
            ' for the hyphenated code finds this property only through its attribute.
            Return Me.q08083C60115Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60115Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60115Specified As Boolean
        Get
            Return Me.q08083C60115FieldSpecified
        End Get
        Set(value As Boolean)
            ' True opts Q08-083-C6011-5 into the output and False opts it out, even when
            ' Q08083C60115 holds a nonzero amount.
            Me.q08083C60115FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6011-6")>
    Public Property Q08083C60116() As Decimal
        Get
            Return Me.q08083C60116Field
        End Get
        Set(ByVal value As Decimal)
            ' Both the serializer and ordinary callers assign through this setter, so any check
            ' added here would also run for every Q08-083-C6011-6 value parsed from XML.
            Me.q08083C60116Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60116Specified As Boolean
        Get
            ' The serializer looks up this flag by the name of the value property plus Specified,
            ' so renaming Q08083C60116 without renaming this flag breaks the pairing and the flag
            ' stops controlling Q08-083-C6011-6.
            Return Me.q08083C60116FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60116FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6011-7")>
    Public Property Q08083C60117() As Decimal
        Get
            Return Me.q08083C60117Field
        End Get
        Set(ByVal value As Decimal)
            ' Worked round trip: input <Q08-083-C6011-7>12.5</Q08-083-C6011-7> reaches this setter
            ' as 12.5 and sets Q08083C60117Specified to True, so serializing again writes the same
            ' element with 12.5.
            Me.q08083C60117Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60117Specified As Boolean
        Get
            Return Me.q08083C60117FieldSpecified
        End Get
        Set(value As Boolean)
            ' If Q08-083-C6011-7 is absent from the input, the serializer does not call this
            ' setter, and the flag keeps the value it had before reading.
            Me.q08083C60117FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6011-8")>
    Public Property Q08083C60118() As Decimal
        Get
            ' The getter is what the serializer uses to obtain the text of Q08-083-C6011-8, so the
            ' value returned here is exactly what appears in the output.
            Return Me.q08083C60118Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60118Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60118Specified As Boolean
        Get
            Return Me.q08083C60118FieldSpecified
        End Get
        Set(value As Boolean)
            ' Only XmlSerializer's naming convention links this flag to Q08083C60118; nothing in
            ' these accessors refers to the other property.
            Me.q08083C60118FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6011-9")>
    Public Property Q08083C60119() As Decimal
        Get
            Return Me.q08083C60119Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning 0 here is a valid amount, not a way of clearing Q08-083-C6011-9; with the
            ' flag True the element is still written with 0.
            Me.q08083C60119Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60119Specified As Boolean
        Get
            ' Checking this flag before using Q08083C60119 tells a caller whether Q08-083-C6011-9
            ' was supplied or the amount is only the field's starting value.
            Return Me.q08083C60119FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60119FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6011-10")>
    Public Property Q08083C601110() As Decimal
        Get
            ' Q08-083-C6011-10 maps to Q08083C601110; its property name is two characters longer
            ' than the one for Q08-083-C6011-1, and the extra digits are the suffix 10, not part
            ' of C6011.
            Return Me.q08083C601110Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C601110Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C601110Specified As Boolean
        Get
            Return Me.q08083C601110FieldSpecified
        End Get
        Set(value As Boolean)
            ' Turning this flag off before serializing is enough to suppress Q08-083-C6011-10; the
            ' amount can stay as it is for later use.
            Me.q08083C601110FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6011-11")>
    Public Property Q08083C601111() As Decimal
        Get
            ' Q08-083-C6011-11 is read through this getter at write time only when
            ' Q08083C601111Specified is True.
            Return Me.q08083C601111Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C601111Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C601111Specified As Boolean
        Get
            ' Each Decimal property in this class part has its own flag, so suppressing
            ' Q08-083-C6011-11 here has no effect on its neighbours -10 and -12.
            Return Me.q08083C601111FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C601111FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6011-12")>
    Public Property Q08083C601112() As Decimal
        Get
            Return Me.q08083C601112Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter stores the Decimal as given, so rounding of Q08-083-C6011-12 to a fixed
            ' number of places has to be done by the caller before assignment.
            Me.q08083C601112Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C601112Specified As Boolean
        Get
            ' Testing this flag rather than comparing Q08083C601112 with 0 is how to find out
            ' whether Q08-083-C6011-12 is set, because 0 is a legal amount.
            Return Me.q08083C601112FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C601112FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6011-13")>
    Public Property Q08083C601113() As Decimal
        Get
            ' Q08-083-C6011-13 closes the C6011 run, mapping to Q08083C601113, the same way
            ' Q08-083-C6010-13 mapped to Q08083C601013.
            Return Me.q08083C601113Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C601113Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C601113Specified As Boolean
        Get
            Return Me.q08083C601113FieldSpecified
        End Get
        Set(value As Boolean)
            ' This flag covers only Q08-083-C6011-13, with no group-level flag for the whole C6011
            ' run, so omitting the run means clearing each of its thirteen flags.
            Me.q08083C601113FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6012-1")>
    Public Property Q08083C60121() As Decimal
        Get
            ' The C6012 run starts with Q08-083-C6012-1, mapped to Q08083C60121; its members
            ' follow the same suffix order 1 to 13 as C6011.
            Return Me.q08083C60121Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60121Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60121Specified As Boolean
        Get
            Return Me.q08083C60121FieldSpecified
        End Get
        Set(value As Boolean)
            ' The serializer may create a new instance when reading, so this flag reflects only
            ' what was present in the XML document that produced that instance.
            Me.q08083C60121FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6012-2")>
    Public Property Q08083C60122() As Decimal
        Get
            ' Returns whatever amount was last stored for Q08-083-C6012-2; there is no default
            ' other than the field's own starting value.
            Return Me.q08083C60122Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60122Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60122Specified As Boolean
        Get
            Return Me.q08083C60122FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting the flag directly is the only way to control Q08-083-C6012-2; the value
            ' setter leaves this field unchanged.
            Me.q08083C60122FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6012-3")>
    Public Property Q08083C60123() As Decimal
        Get
            Return Me.q08083C60123Field
        End Get
        Set(ByVal value As Decimal)
            ' Element text such as -300.25 for Q08-083-C6012-3 is parsed and stored with its sign,
            ' since neither the serializer's decimal parsing nor this setter rejects negatives.
            Me.q08083C60123Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60123Specified As Boolean
        Get
            ' Once this flag is True, every serialization includes Q08-083-C6012-3 until some code
            ' sets it back to False.
            Return Me.q08083C60123FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60123FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6012-4")>
    Public Property Q08083C60124() As Decimal
        Get
            ' Returning the field directly means reading Q08083C60124 repeatedly has no cost
            ' beyond the read and never changes the stored amount.
            Return Me.q08083C60124Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60124Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60124Specified As Boolean
        Get
            Return Me.q08083C60124FieldSpecified
        End Get
        Set(value As Boolean)
            ' A mismatch between this flag and the stored amount is not detected anywhere in these
            ' accessors; keeping them consistent is up to the code that assigns them.
            Me.q08083C60124FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6012-5")>
    Public Property Q08083C60125() As Decimal
        Get
            ' Q08-083-C6012-5 maps to Q08083C60125; keeping the exact attribute string, including
            ' letter case and hyphens, is what keeps existing XML readable, since element names
            ' are matched exactly.
            Return Me.q08083C60125Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60125Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60125Specified As Boolean
        Get
            ' The flag governs Q08-083-C6012-5 in both directions: it is set on reading and
            ' consulted on writing, but it has no XML form of its own.
            Return Me.q08083C60125FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60125FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6012-6")>
    Public Property Q08083C60126() As Decimal
        Get
            Return Me.q08083C60126Field
        End Get
        Set(ByVal value As Decimal)
            ' A value assigned here by application code is indistinguishable afterwards from one
            ' parsed out of Q08-083-C6012-6; both land in the same field.
            Me.q08083C60126Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60126Specified As Boolean
        Get
            ' The element is emitted only when this returns True, so an instance built with no
            ' flags set produces no Q08-083-C6012-6 at all.
            Return Me.q08083C60126FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60126FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6012-7")>
    Public Property Q08083C60127() As Decimal
        Get
            ' Q08-083-C6012-7 is written from this getter using the culture-invariant decimal
            ' format, so a value like 0.5 appears as 0.5 rather than with a comma.
            Return Me.q08083C60127Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60127Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60127Specified As Boolean
        Get
            Return Me.q08083C60127FieldSpecified
        End Get
        Set(value As Boolean)
            ' When copying Q08-083-C6012-7 between two instances of this type, copy this flag as
            ' well; the amount alone will not reproduce the element.
            Me.q08083C60127FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6012-8")>
    Public Property Q08083C60128() As Decimal
        Get
            ' Decimal keeps scale, so 8 and 8.00 are equal here yet can be written differently;
            ' the stored form for Q08-083-C6012-8 is passed through as it is.
            Return Me.q08083C60128Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60128Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60128Specified As Boolean
        Get
            ' This flag answers one question only, whether Q08-083-C6012-8 takes part in
            ' serialization; it says nothing about whether the amount is valid.
            Return Me.q08083C60128FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60128FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6012-9")>
    Public Property Q08083C60129() As Decimal
        Get
            Return Me.q08083C60129Field
        End Get
        Set(ByVal value As Decimal)
            ' Text for Q08-083-C6012-9 such as 1e3 uses an exponent, and XmlSerializer's decimal
            ' parsing rejects exponent notation, so such input fails rather than storing 1000.
            Me.q08083C60129Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60129Specified As Boolean
        Get
            ' Reading this before Q08083C60129 avoids treating a never-supplied Q08-083-C6012-9 as
            ' a genuine zero.
            Return Me.q08083C60129FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60129FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6012-10")>
    Public Property Q08083C601210() As Decimal
        Get
            ' Q08-083-C6012-10 becomes Q08083C601210, again a suffix glued onto the group code, so
            ' property names in this class part grow by one character once the suffix reaches 10.
            Return Me.q08083C601210Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C601210Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C601210Specified As Boolean
        Get
            Return Me.q08083C601210FieldSpecified
        End Get
        Set(value As Boolean)
            ' The flag for Q08-083-C6012-10 can be cleared after reading to strip that element
            ' from a document that is written back, leaving every other element as read.
            Me.q08083C601210FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6012-11")>
    Public Property Q08083C601211() As Decimal
        Get
            ' The amount for Q08-083-C6012-11 lives in its own field and shares no storage with
            ' any other property in this class part.
            Return Me.q08083C601211Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C601211Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C601211Specified As Boolean
        Get
            Return Me.q08083C601211FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this to True is needed even when the intended amount is 0, because 0 is what
            ' the field holds when nothing was assigned.
            Me.q08083C601211FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6012-12")>
    Public Property Q08083C601212() As Decimal
        Get
            Return Me.q08083C601212Field
        End Get
        Set(ByVal value As Decimal)
            ' Whatever the caller assigns to Q08083C601212 replaces the previous amount
            ' completely; there is no accumulation or merging of values.
            Me.q08083C601212Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C601212Specified As Boolean
        Get
            ' This flag is consulted per element, so Q08-083-C6012-12 can be present while -11 and
            ' -13 are absent, and the serializer writes only what is flagged.
            Return Me.q08083C601212FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C601212FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6012-13")>
    Public Property Q08083C601213() As Decimal
        Get
            ' Q08-083-C6012-13 ends the C6012 run and maps to Q08083C601213, matching the -13
            ' endings of the C6010 and C6011 runs.
            Return Me.q08083C601213Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C601213Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C601213Specified As Boolean
        Get
            Return Me.q08083C601213FieldSpecified
        End Get
        Set(value As Boolean)
            ' Leaving this False omits Q08-083-C6012-13 entirely rather than writing an empty
            ' element, since an empty element could not be parsed back as a decimal.
            Me.q08083C601213FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6013-1")>
    Public Property Q08083C60131() As Decimal
        Get
            ' The C6013 run begins with Q08-083-C6013-1, mapped to Q08083C60131; as with C6011-1,
            ' the stripped name could be misread, so rely on the attribute.
            Return Me.q08083C60131Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60131Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60131Specified As Boolean
        Get
            Return Me.q08083C60131FieldSpecified
        End Get
        Set(value As Boolean)
            ' Assigning Q08083C60131 and this flag are two separate calls, and nothing enforces
            ' that both happen; forgetting the flag silently drops Q08-083-C6013-1.
            Me.q08083C60131FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6013-2")>
    Public Property Q08083C60132() As Decimal
        Get
            ' Each get of Q08083C60132 returns the current field value, so changes made through
            ' the setter are visible immediately to any later read or serialization.
            Return Me.q08083C60132Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60132Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60132Specified As Boolean
        Get
            Return Me.q08083C60132FieldSpecified
        End Get
        Set(value As Boolean)
            ' This flag is the only input the serializer uses to decide on Q08-083-C6013-2; the
            ' size or sign of the amount plays no part.
            Me.q08083C60132FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6013-3")>
    Public Property Q08083C60133() As Decimal
        Get
            ' For Q08-083-C6013-3, text with surrounding whitespace is tolerated by
            ' XmlSerializer's decimal parsing, while letters or a comma as decimal separator cause
            ' a read failure.
            Return Me.q08083C60133Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60133Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60133Specified As Boolean
        Get
            Return Me.q08083C60133FieldSpecified
        End Get
        Set(value As Boolean)
            ' After a read, False here means Q08-083-C6013-3 was not in the input, which callers
            ' can use to apply their own default instead of the field's 0.
            Me.q08083C60133FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6013-4")>
    Public Property Q08083C60134() As Decimal
        Get
            ' The amount for Q08-083-C6013-4 passes through this getter on every serialization
            ' where its flag is True, so it must already hold its final value by then.
            Return Me.q08083C60134Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60134Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60134Specified As Boolean
        Get
            Return Me.q08083C60134FieldSpecified
        End Get
        Set(value As Boolean)
            ' The flag can be changed at any time before serialization; only its value at the
            ' moment of writing decides whether Q08-083-C6013-4 is emitted.
            Me.q08083C60134FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6013-5")>
    Public Property Q08083C60135() As Decimal
        Get
            Return Me.q08083C60135Field
        End Get
        Set(ByVal value As Decimal)
            ' Storing a value here does not change any other property; the amounts in the C6013
            ' run are independent of one another in this class part.
            Me.q08083C60135Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60135Specified As Boolean
        Get
            ' Within each pair here, the flag sits directly after its value property and carries
            ' the same name plus Specified, which is the form XmlSerializer looks for.
            Return Me.q08083C60135FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60135FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6013-6")>
    Public Property Q08083C60136() As Decimal
        Get
            ' Q08-083-C6013-6 maps to Q08083C60136; a different element name in incoming XML, even
            ' with only a hyphen moved, will not match and is not read into this property.
            Return Me.q08083C60136Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60136Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60136Specified As Boolean
        Get
            Return Me.q08083C60136FieldSpecified
        End Get
        Set(value As Boolean)
            ' An unmatched or misspelled element in the input leaves this flag unset, since the
            ' serializer raises it only for the exact name Q08-083-C6013-6.
            Me.q08083C60136FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6013-7")>
    Public Property Q08083C60137() As Decimal
        Get
            Return Me.q08083C60137Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter receives Q08-083-C6013-7 only after successful parsing, so a malformed
            ' value never reaches this field; the read fails first.
            Me.q08083C60137Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60137Specified As Boolean
        Get
            ' Code that only reads amounts can ignore this flag, but code that writes XML must
            ' keep it in step with whether Q08-083-C6013-7 should appear.
            Return Me.q08083C60137FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60137FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6013-8")>
    Public Property Q08083C60138() As Decimal
        Get
            ' The getter for Q08-083-C6013-8 does no formatting; turning the Decimal into text is
            ' left entirely to the serializer.
            Return Me.q08083C60138Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60138Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60138Specified As Boolean
        Get
            Return Me.q08083C60138FieldSpecified
        End Get
        Set(value As Boolean)
            ' Like the other flags, this one stores a plain Boolean, so toggling it repeatedly
            ' before serialization has no effect beyond its final value.
            Me.q08083C60138FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6013-9")>
    Public Property Q08083C60139() As Decimal
        Get
            Return Me.q08083C60139Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning a value with many decimal places to Q08083C60139 keeps them all, up to
            ' Decimal's precision, and they appear unchanged in Q08-083-C6013-9.
            Me.q08083C60139Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60139Specified As Boolean
        Get
            ' This flag's False value after reading is the only sign that Q08-083-C6013-9 was
            ' absent; nothing else in the object records it.
            Return Me.q08083C60139FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60139FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6013-10")>
    Public Property Q08083C601310() As Decimal
        Get
            ' Q08-083-C6013-10 maps to Q08083C601310, with the same two-digit suffix handling as
            ' in the C6010, C6011 and C6012 runs.
            Return Me.q08083C601310Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C601310Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C601310Specified As Boolean
        Get
            Return Me.q08083C601310FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing this flag before writing leaves Q08-083-C6013-10 out of the document even
            ' though the amount is still held in memory.
            Me.q08083C601310FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6013-11")>
    Public Property Q08083C601311() As Decimal
        Get
            Return Me.q08083C601311Field
        End Get
        Set(ByVal value As Decimal)
            ' For Q08-083-C6013-11 the setter is the only write path, so tracing where this amount
            ' changes means finding every assignment to Q08083C601311.
            Me.q08083C601311Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C601311Specified As Boolean
        Get
            ' Any code that checks whether Q08-083-C6013-11 was supplied should read this flag
            ' rather than inspect the amount.
            Return Me.q08083C601311FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C601311FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6013-12")>
    Public Property Q08083C601312() As Decimal
        Get
            ' The serializer reads this getter only for output; during input it uses the setter,
            ' so the getter has no part in parsing Q08-083-C6013-12.
            Return Me.q08083C601312Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C601312Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C601312Specified As Boolean
        Get
            Return Me.q08083C601312FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this True marks Q08-083-C6013-12 for output regardless of whether its amount
            ' came from XML or was assigned in code.
            Me.q08083C601312FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6013-13")>
    Public Property Q08083C601313() As Decimal
        Get
            ' Q08-083-C6013-13 ends the C6013 run, mapped to Q08083C601313, following the same -13
            ' ending as the runs before it.
            Return Me.q08083C601313Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C601313Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C601313Specified As Boolean
        Get
            Return Me.q08083C601313FieldSpecified
        End Get
        Set(value As Boolean)
            ' Because no group-level switch exists, dropping the whole C6013 run from output means
            ' setting each flag from Q08083C60131Specified to this one to False.
            Me.q08083C601313FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6014-1")>
    Public Property Q08083C60141() As Decimal
        Get
            ' The C6014 run starts at Q08-083-C6014-1, mapped to Q08083C60141 by the same hyphen
            ' removal used for every run in this class part.
            Return Me.q08083C60141Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60141Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60141Specified As Boolean
        Get
            Return Me.q08083C60141FieldSpecified
        End Get
        Set(value As Boolean)
            ' The serializer raising this flag on input is what lets a read-then-write cycle keep
            ' Q08-083-C6014-1 if and only if it was present.
            Me.q08083C60141FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6014-2")>
    Public Property Q08083C60142() As Decimal
        Get
            ' Returns the stored amount for Q08-083-C6014-2 without conversion, so callers get the
            ' same Decimal that the serializer will write.
            Return Me.q08083C60142Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60142Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60142Specified As Boolean
        Get
            Return Me.q08083C60142FieldSpecified
        End Get
        Set(value As Boolean)
            ' This flag is set independently of Q08083C60142, so the two can disagree; it is the
            ' flag, not the amount, that controls output.
            Me.q08083C60142FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6014-3")>
    Public Property Q08083C60143() As Decimal
        Get
            Return Me.q08083C60143Field
        End Get
        Set(ByVal value As Decimal)
            ' A value such as 1000000.75 stored here for Q08-083-C6014-3 is written in plain
            ' digits, never with thousands separators, because the format is culture-invariant.
            Me.q08083C60143Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60143Specified As Boolean
        Get
            ' Callers deciding whether to show Q08-083-C6014-3 as blank or as a number can use
            ' this flag to make that choice.
            Return Me.q08083C60143FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60143FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6014-4")>
    Public Property Q08083C60144() As Decimal
        Get
            ' The element name Q08-083-C6014-4 is fixed by the attribute at compile time; the
            ' property offers no way to change it at run time.
            Return Me.q08083C60144Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60144Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60144Specified As Boolean
        Get
            Return Me.q08083C60144FieldSpecified
        End Get
        Set(value As Boolean)
            ' Writing this flag never alters Q08083C60144; a caller can switch output on and off
            ' without losing the amount.
            Me.q08083C60144FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6014-5")>
    Public Property Q08083C60145() As Decimal
        Get
            Return Me.q08083C60145Field
        End Get
        Set(ByVal value As Decimal)
            ' The amount for Q08-083-C6014-5 is replaced on each assignment, so the last
            ' assignment before serialization is what gets written.
            Me.q08083C60145Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60145Specified As Boolean
        Get
            ' A True flag here together with an assigned amount is what produces Q08-083-C6014-5
            ' in the output document.
            Return Me.q08083C60145FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60145FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6014-6")>
    Public Property Q08083C60146() As Decimal
        Get
            ' Q08-083-C6014-6 maps to Q08083C60146; code that looks elements up by XML name needs
            ' the attribute value, which the property name does not reproduce.
            Return Me.q08083C60146Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60146Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60146Specified As Boolean
        Get
            Return Me.q08083C60146FieldSpecified
        End Get
        Set(value As Boolean)
            ' Resetting every flag in this class part to False gives an object that writes none of
            ' these elements, while all amounts remain stored.
            Me.q08083C60146FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6014-7")>
    Public Property Q08083C60147() As Decimal
        Get
            Return Me.q08083C60147Field
        End Get
        Set(ByVal value As Decimal)
            ' Parsed input for Q08-083-C6014-7 arrives here as a Decimal, so any business rule on
            ' its range has to live in code that runs after reading.
            Me.q08083C60147Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60147Specified As Boolean
        Get
            ' The flag for Q08-083-C6014-7 is read once per serialization, so setting it during
            ' serialization from another thread is not coordinated by this property.
            Return Me.q08083C60147FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60147FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6014-8")>
    Public Property Q08083C60148() As Decimal
        Get
            ' Reading Q08083C60148 gives a meaningful amount only when its flag is True; otherwise
            ' the result is whatever the field held before.
            Return Me.q08083C60148Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60148Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60148Specified As Boolean
        Get
            Return Me.q08083C60148FieldSpecified
        End Get
        Set(value As Boolean)
            ' True here causes Q08-083-C6014-8 to be written on the next serialization; nothing
            ' resets it afterwards, so later serializations include it as well.
            Me.q08083C60148FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6014-9")>
    Public Property Q08083C60149() As Decimal
        Get
            Return Me.q08083C60149Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning the same amount twice to Q08083C60149 has no extra effect; the field
            ' simply holds that amount.
            Me.q08083C60149Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60149Specified As Boolean
        Get
            ' This flag's state is not written out, so after serializing and reading back it is
            ' recomputed purely from whether Q08-083-C6014-9 was present.
            Return Me.q08083C60149FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60149FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6014-10")>
    Public Property Q08083C601410() As Decimal
        Get
            ' Q08-083-C6014-10 becomes Q08083C601410, so sorting property names as text does not
            ' match the numeric order of the element suffixes.
            Return Me.q08083C601410Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C601410Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C601410Specified As Boolean
        Get
            Return Me.q08083C601410FieldSpecified
        End Get
        Set(value As Boolean)
            ' The flag for Q08-083-C6014-10 must be set explicitly; there is no constructor logic
            ' in this class part that raises any of these flags.
            Me.q08083C601410FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6014-11")>
    Public Property Q08083C601411() As Decimal
        Get
            ' The getter for Q08-083-C6014-11 hands back the raw field, so the serialized text
            ' reflects every digit and the sign of the stored Decimal.
            Return Me.q08083C601411Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C601411Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C601411Specified As Boolean
        Get
            Return Me.q08083C601411FieldSpecified
        End Get
        Set(value As Boolean)
            ' Turning this flag on for Q08-083-C6014-11 without meaning to publishes an amount
            ' that may be only the field's starting value.
            Me.q08083C601411FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6014-12")>
    Public Property Q08083C601412() As Decimal
        Get
            Return Me.q08083C601412Field
        End Get
        Set(ByVal value As Decimal)
            ' Values for Q08-083-C6014-12 can be assigned before or after its flag is set; only
            ' both being in place at write time matters.
            Me.q08083C601412Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C601412Specified As Boolean
        Get
            ' This flag alone decides whether Q08-083-C6014-12 appears; other flags in the C6014
            ' run have no bearing on it.
            Return Me.q08083C601412FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C601412FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6014-13")>
    Public Property Q08083C601413() As Decimal
        Get
            ' Q08-083-C6014-13 closes the C6014 run, mapped to Q08083C601413 in the same way as
            ' the other -13 elements here.
            Return Me.q08083C601413Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C601413Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C601413Specified As Boolean
        Get
            Return Me.q08083C601413FieldSpecified
        End Get
        Set(value As Boolean)
            ' As with the earlier runs, omitting every C6014 element requires clearing all
            ' thirteen flags, this one included.
            Me.q08083C601413FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6015-1")>
    Public Property Q08083C60151() As Decimal
        Get
            ' The C6015 run starts at Q08-083-C6015-1, mapped to Q08083C60151; in this class part
            ' this run ends at -11 instead of -13.
            Return Me.q08083C60151Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60151Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60151Specified As Boolean
        Get
            Return Me.q08083C60151FieldSpecified
        End Get
        Set(value As Boolean)
            ' Raising this flag is what makes Q08-083-C6015-1 appear; the serializer does the same
            ' when it reads that element.
            Me.q08083C60151FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6015-2")>
    Public Property Q08083C60152() As Decimal
        Get
            ' Returns the amount for Q08-083-C6015-2 as last stored, with no fallback or default
            ' computed here.
            Return Me.q08083C60152Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60152Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60152Specified As Boolean
        Get
            Return Me.q08083C60152FieldSpecified
        End Get
        Set(value As Boolean)
            ' A False flag leaves Q08-083-C6015-2 out without touching Q08083C60152, so the amount
            ' can still be read in code.
            Me.q08083C60152FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6015-3")>
    Public Property Q08083C60153() As Decimal
        Get
            Return Me.q08083C60153Field
        End Get
        Set(ByVal value As Decimal)
            ' The amount parsed from Q08-083-C6015-3 is stored exactly; for example input 42
            ' stores 42 and is written back as 42.
            Me.q08083C60153Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60153Specified As Boolean
        Get
            ' Before trusting Q08083C60153, check this flag to know whether Q08-083-C6015-3 was
            ' actually provided.
            Return Me.q08083C60153FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60153FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6015-4")>
    Public Property Q08083C60154() As Decimal
        Get
            ' The mapping Q08-083-C6015-4 to Q08083C60154 follows the hyphen removal used
            ' throughout, so the attribute string stays the authority on the element name.
            Return Me.q08083C60154Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60154Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60154Specified As Boolean
        Get
            Return Me.q08083C60154FieldSpecified
        End Get
        Set(value As Boolean)
            ' This flag controls only Q08-083-C6015-4; setting it has no effect on the elements
            ' for -3 or -5.
            Me.q08083C60154FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6015-5")>
    Public Property Q08083C60155() As Decimal
        Get
            Return Me.q08083C60155Field
        End Get
        Set(ByVal value As Decimal)
            ' Any Decimal assigned here, including negatives, is accepted for Q08-083-C6015-5,
            ' because this setter does no validation.
            Me.q08083C60155Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60155Specified As Boolean
        Get
            ' Serialization includes Q08-083-C6015-5 only while this returns True.
            Return Me.q08083C60155FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60155FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6015-6")>
    Public Property Q08083C60156() As Decimal
        Get
            ' Q08-083-C6015-6 is read through this getter at write time; changing the field after
            ' serialization does not alter output already produced.
            Return Me.q08083C60156Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60156Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60156Specified As Boolean
        Get
            Return Me.q08083C60156FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this flag False after reading strips Q08-083-C6015-6 from any document
            ' written from the same instance.
            Me.q08083C60156FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6015-7")>
    Public Property Q08083C60157() As Decimal
        Get
            Return Me.q08083C60157Field
        End Get
        Set(ByVal value As Decimal)
            ' The parsed text of Q08-083-C6015-7 must fit in a Decimal, or the serializer fails
            ' before this setter is reached.
            Me.q08083C60157Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60157Specified As Boolean
        Get
            ' Reading this flag tells whether Q08-083-C6015-7 took part in the last read or should
            ' take part in the next write.
            Return Me.q08083C60157FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60157FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6015-8")>
    Public Property Q08083C60158() As Decimal
        Get
            ' Returns the Q08-083-C6015-8 amount as stored, so callers see the same scale and sign
            ' that will be written.
            Return Me.q08083C60158Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C60158Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60158Specified As Boolean
        Get
            Return Me.q08083C60158FieldSpecified
        End Get
        Set(value As Boolean)
            ' The Q08-083-C6015-8 element and its flag are kept in step only by the code that
            ' assigns them.
            Me.q08083C60158FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6015-9")>
    Public Property Q08083C60159() As Decimal
        Get
            Return Me.q08083C60159Field
        End Get
        Set(ByVal value As Decimal)
            ' Storing a new amount for Q08-083-C6015-9 overwrites the old one and leaves its flag
            ' as it was.
            Me.q08083C60159Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C60159Specified As Boolean
        Get
            ' A True flag with an amount of 0 writes Q08-083-C6015-9 containing 0, which readers
            ' will treat as a supplied zero.
            Return Me.q08083C60159FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C60159FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6015-10")>
    Public Property Q08083C601510() As Decimal
        Get
            ' Q08-083-C6015-10 maps to Q08083C601510, using the same two-digit suffix pattern as
            ' the other runs.
            Return Me.q08083C601510Field
        End Get
        Set(ByVal value As Decimal)
            Me.q08083C601510Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C601510Specified As Boolean
        Get
            Return Me.q08083C601510FieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing this flag suppresses only Q08-083-C6015-10; the amount stays available to
            ' code.
            Me.q08083C601510FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-083-C6015-11")>
    Public Property Q08083C601511() As Decimal
        Get
            Return Me.q08083C601511Field
        End Get
        Set(ByVal value As Decimal)
            ' Q08-083-C6015-11 is the last element mapped in this class part and is stored as
            ' given, with no check on range or scale.
            Me.q08083C601511Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08083C601511Specified As Boolean
        Get
            ' The final flag here decides whether Q08-083-C6015-11 is written and records whether
            ' it was present on reading.
            Return Me.q08083C601511FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q08083C601511FieldSpecified = value
        End Set
    End Property

End Class
