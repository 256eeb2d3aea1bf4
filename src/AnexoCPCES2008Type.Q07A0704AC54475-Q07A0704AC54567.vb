' Holds a block of numeric answers for XmlSerializer, mapping each property to an XML element
' whose hyphenated name comes from its XmlElement attribute. From C5448 onward the entries come in
' rows numbered -1 to -7, where the -1 entry is a Long and -2 to -7 are Decimal. Value properties
' are paired with a Boolean ...Specified property that XmlSerializer reads to decide whether to
' write the element, and that it sets when it reads one. Every accessor only reads or writes a
' backing field, so nothing is computed or checked here. To get a value into the output, callers
' must set both the value and its flag.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization
Imports System.Xml.Schema


Partial Public Class AnexoCPCES2008Type
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54475Specified() As Boolean
        Get
            ' Returns the flag for the Q07A0704AC54475 value. XmlIgnore keeps the flag itself out
            ' of the XML, but XmlSerializer still finds it by its Specified name suffix and uses
            ' it to decide whether that value's element is written.
            Return Me.q07A0704AC54475FieldSpecified
        End Get
        Set
            ' Storing False suppresses the matching element on the next serialization while the
            ' Q07A0704AC54475 value stays in memory. Deserialization stores True here whenever
            ' that element is present in the input.
            Me.q07A0704AC54475FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5447-6")>  _
    Public Property Q07A0704AC54476() As Decimal
        Get
            ' Returns the stored Decimal for element Q07A-0704A-C5447-6. The property name is that
            ' element name with the hyphens removed, because hyphens cannot appear in a VB
            ' identifier; the attribute restores the real name.
            Return Me.q07A0704AC54476Field
        End Get
        Set
            ' Stores any Decimal without range or sign checks and leaves Q07A0704AC54476Specified
            ' untouched. Assigning 12.5 alone therefore keeps the element out of the output until
            ' the flag is also set.
            Me.q07A0704AC54476Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54476Specified() As Boolean
        Get
            ' A Decimal cannot be Nothing, so this flag is the only way to tell an absent element
            ' from one that holds 0. It reads False until code sets it or the element is
            ' deserialized.
            Return Me.q07A0704AC54476FieldSpecified
        End Get
        Set
            ' Example: with the value at 0 and this flag True, XmlSerializer writes
            ' <Q07A-0704A-C5447-6>0</Q07A-0704A-C5447-6>; with the flag False, nothing at all is
            ' written for this entry.
            Me.q07A0704AC54476FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5447-7")>  _
    Public Property Q07A0704AC54477() As Decimal
        Get
            ' Returns the stored Decimal for Q07A-0704A-C5447-7. It is 0 on a new object and also
            ' after reading a document in which the element was absent.
            Return Me.q07A0704AC54477Field
        End Get
        Set
            ' Leaves the paired Q07A0704AC54477Specified flag unchanged, so code that fills values
            ' must set both for the number to be serialized.
            Me.q07A0704AC54477Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54477Specified() As Boolean
        Get
            ' Read by XmlSerializer when writing. A False result skips element Q07A-0704A-C5447-7
            ' entirely; it does not write an empty or zero element.
            Return Me.q07A0704AC54477FieldSpecified
        End Get
        Set
            ' XmlSerializer sets this to True while reading a document that contains
            ' Q07A-0704A-C5447-7. If it is left False on a newly built object, the value is never
            ' written.
            Me.q07A0704AC54477FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5448-1")>  _
    Public Property Q07A0704AC54481() As Long
        Get
            ' Returns the Long for Q07A-0704A-C5448-1, the first entry of its row. In every later
            ' row shown, the -1 entry is also Long while -2 to -7 are Decimal.
            Return Me.q07A0704AC54481Field
        End Get
        Set
            ' Accepts any 64-bit integer. When reading XML, the element text must parse as a whole
            ' number within the Long range; text such as 3.0 or a value past the range makes
            ' deserialization fail rather than truncate.
            Me.q07A0704AC54481Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54481Specified() As Boolean
        Get
            ' A stored 0 and an absent element look the same in the Long itself, so only this flag
            ' separates the two cases for Q07A-0704A-C5448-1.
            Return Me.q07A0704AC54481FieldSpecified
        End Get
        Set
            ' Must be set to True after assigning Q07A0704AC54481 when building output, because
            ' the value setter does not change it.
            Me.q07A0704AC54481FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5448-2")>  _
    Public Property Q07A0704AC54482() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5448-2. XmlSerializer formats Decimal text with
            ' the invariant culture, so 1234.5 is written with a period whatever the thread
            ' culture.
            Return Me.q07A0704AC54482Field
        End Get
        Set
            ' Stored exactly as given with no rounding. A value such as 1234.567 keeps all three
            ' decimal places in memory and in the element text.
            Me.q07A0704AC54482Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54482Specified() As Boolean
        Get
            ' Companion flag for Q07A-0704A-C5448-2. XmlIgnore prevents it from becoming an
            ' element of its own named Q07A0704AC54482Specified.
            Return Me.q07A0704AC54482FieldSpecified
        End Get
        Set
            ' Setting False after a round trip drops this element on the next write, while the
            ' value stays readable through Q07A0704AC54482.
            Me.q07A0704AC54482FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5448-3")>  _
    Public Property Q07A0704AC54483() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5448-3 without consulting the flag. Callers must
            ' check Q07A0704AC54483Specified to know whether 0 means a missing element.
            Return Me.q07A0704AC54483Field
        End Get
        Set
            ' Negative and zero values are accepted alike; no bounds are checked here, so any
            ' limits on these numbers must be enforced by the caller.
            Me.q07A0704AC54483Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54483Specified() As Boolean
        Get
            ' XmlSerializer pairs this property with Q07A0704AC54483 purely by name. Renaming
            ' either side without the other breaks the link, and the element would then always be
            ' written.
            Return Me.q07A0704AC54483FieldSpecified
        End Get
        Set
            Me.q07A0704AC54483FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5448-4")>  _
    Public Property Q07A0704AC54484() As Decimal
        Get
            ' Returns the Decimal bound to Q07A-0704A-C5448-4. Changing the string in the
            ' attribute above changes the XML contract, not just this property.
            Return Me.q07A0704AC54484Field
        End Get
        Set
            ' Under Option Strict Off, assigning a Double expression here compiles with an
            ' implicit conversion to Decimal, so binary rounding in the source expression can
            ' carry into the stored value.
            Me.q07A0704AC54484Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54484Specified() As Boolean
        Get
            Return Me.q07A0704AC54484FieldSpecified
        End Get
        Set
            ' Set this together with Q07A0704AC54484. Nothing synchronizes the two fields, so a
            ' concurrent reader can see a new value with an old flag.
            Me.q07A0704AC54484FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5448-5")>  _
    Public Property Q07A0704AC54485() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5448-5. When reading, XmlSerializer parses the
            ' element text as xs:decimal, so exponent forms such as 1E3 are rejected rather than
            ' converted.
            Return Me.q07A0704AC54485Field
        End Get
        Set
            Me.q07A0704AC54485Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54485Specified() As Boolean
        Get
            ' Flag for Q07A-0704A-C5448-5. Setting it True without ever assigning the value makes
            ' the serializer write the default 0 for this element.
            Return Me.q07A0704AC54485FieldSpecified
        End Get
        Set
            Me.q07A0704AC54485FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5448-6")>  _
    Public Property Q07A0704AC54486() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5448-6. Text beyond the Decimal range of about
            ' 7.9E28 in magnitude fails to deserialize instead of being clipped.
            Return Me.q07A0704AC54486Field
        End Get
        Set
            Me.q07A0704AC54486Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54486Specified() As Boolean
        Get
            Return Me.q07A0704AC54486FieldSpecified
        End Get
        Set
            ' Controls output of Q07A-0704A-C5448-6 only; each flag in this class affects just its
            ' own element and never its neighbours.
            Me.q07A0704AC54486FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5448-7")>  _
    Public Property Q07A0704AC54487() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5448-7, the last entry of that row; the next
            ' element, Q07A-0704A-C5449-1, begins a new row with a Long.
            Return Me.q07A0704AC54487Field
        End Get
        Set
            ' Setters here update one field each and never recalculate other entries, so any
            ' totals or cross-checks between row entries live outside this class.
            Me.q07A0704AC54487Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54487Specified() As Boolean
        Get
            Return Me.q07A0704AC54487FieldSpecified
        End Get
        Set
            Me.q07A0704AC54487FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5449-1")>  _
    Public Property Q07A0704AC54491() As Long
        Get
            ' Returns the Long for Q07A-0704A-C5449-1. Its type differs from the Decimal entries
            ' after it, so fractional input is accepted for -2 to -7 but not here.
            Return Me.q07A0704AC54491Field
        End Get
        Set
            ' A value assigned here must still be marked with Q07A0704AC54491Specified = True. For
            ' example, storing 7 with the flag False produces no C5449-1 element.
            Me.q07A0704AC54491Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54491Specified() As Boolean
        Get
            ' Returns the flag that XmlSerializer checks before writing Q07A-0704A-C5449-1; it is
            ' False by default for a new object.
            Return Me.q07A0704AC54491FieldSpecified
        End Get
        Set
            Me.q07A0704AC54491FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5449-2")>  _
    Public Property Q07A0704AC54492() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5449-2; the name mapping follows the same rule
            ' of dropping the three hyphens from the element name.
            Return Me.q07A0704AC54492Field
        End Get
        Set
            Me.q07A0704AC54492Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54492Specified() As Boolean
        Get
            ' Flag for Q07A-0704A-C5449-2. After deserialization it is True exactly when the
            ' element appeared, even if the element's text was 0.
            Return Me.q07A0704AC54492FieldSpecified
        End Get
        Set
            Me.q07A0704AC54492FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5449-3")>  _
    Public Property Q07A0704AC54493() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5449-3; trailing zeros read from text such as
            ' 2.50 are kept in the Decimal's scale.
            Return Me.q07A0704AC54493Field
        End Get
        Set
            Me.q07A0704AC54493Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54493Specified() As Boolean
        Get
            Return Me.q07A0704AC54493FieldSpecified
        End Get
        Set
            ' Clearing this flag is the way to remove Q07A-0704A-C5449-3 from output; assigning 0
            ' to the value alone still writes <Q07A-0704A-C5449-3>0</Q07A-0704A-C5449-3> if the
            ' flag is True.
            Me.q07A0704AC54493FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5449-4")>  _
    Public Property Q07A0704AC54494() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5449-4 as stored, with no defaulting or lookup
            ' beyond the backing field.
            Return Me.q07A0704AC54494Field
        End Get
        Set
            Me.q07A0704AC54494Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54494Specified() As Boolean
        Get
            Return Me.q07A0704AC54494FieldSpecified
        End Get
        Set
            ' Setter for the C5449-4 flag. It stores what it is given and does not inspect the
            ' current value.
            Me.q07A0704AC54494FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5449-5")>  _
    Public Property Q07A0704AC54495() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5449-5. Because it is a value type, callers get
            ' a copy, and changing it does not affect the object until assigned back.
            Return Me.q07A0704AC54495Field
        End Get
        Set
            Me.q07A0704AC54495Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54495Specified() As Boolean
        Get
            Return Me.q07A0704AC54495FieldSpecified
        End Get
        Set
            ' Flag for Q07A-0704A-C5449-5, consulted only during serialization. Ordinary code
            ' reading the value ignores it unless it checks it explicitly.
            Me.q07A0704AC54495FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5449-6")>  _
    Public Property Q07A0704AC54496() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5449-6. Whitespace around the number in the
            ' element text is tolerated when XmlSerializer reads it.
            Return Me.q07A0704AC54496Field
        End Get
        Set
            Me.q07A0704AC54496Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54496Specified() As Boolean
        Get
            Return Me.q07A0704AC54496FieldSpecified
        End Get
        Set
            ' Toggling this flag from True to False and back restores output of Q07A-0704A-C5449-6
            ' with the unchanged stored value.
            Me.q07A0704AC54496FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5449-7")>  _
    Public Property Q07A0704AC54497() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5449-7, which closes that row of seven entries.
            Return Me.q07A0704AC54497Field
        End Get
        Set
            Me.q07A0704AC54497Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54497Specified() As Boolean
        Get
            Return Me.q07A0704AC54497FieldSpecified
        End Get
        Set
            ' Flag for the last entry of row C5449. Like the others, it must be set explicitly
            ' when the object is built in code rather than read from XML.
            Me.q07A0704AC54497FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5450-1")>  _
    Public Property Q07A0704AC54501() As Long
        Get
            ' Returns the Long for Q07A-0704A-C5450-1. The Long range of about ±9.22E18 bounds
            ' what can be read from or written to this element.
            Return Me.q07A0704AC54501Field
        End Get
        Set
            ' Example: assigning 42 and setting Q07A0704AC54501Specified to True yields
            ' <Q07A-0704A-C5450-1>42</Q07A-0704A-C5450-1> on output.
            Me.q07A0704AC54501Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54501Specified() As Boolean
        Get
            Return Me.q07A0704AC54501FieldSpecified
        End Get
        Set
            Me.q07A0704AC54501FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5450-2")>  _
    Public Property Q07A0704AC54502() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5450-2; a leading minus sign in the element text
            ' is accepted and stored as a negative value.
            Return Me.q07A0704AC54502Field
        End Get
        Set
            Me.q07A0704AC54502Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54502Specified() As Boolean
        Get
            Return Me.q07A0704AC54502FieldSpecified
        End Get
        Set
            ' Flag for Q07A-0704A-C5450-2, following the same write-if-True and set-on-read
            ' behaviour as every other flag in this class.
            Me.q07A0704AC54502FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5450-3")>  _
    Public Property Q07A0704AC54503() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5450-3 unchanged from the last assignment or
            ' deserialization.
            Return Me.q07A0704AC54503Field
        End Get
        Set
            Me.q07A0704AC54503Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54503Specified() As Boolean
        Get
            Return Me.q07A0704AC54503FieldSpecified
        End Get
        Set
            Me.q07A0704AC54503FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5450-4")>  _
    Public Property Q07A0704AC54504() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5450-4; element text with thousands separators
            ' such as 1,000 is not valid decimal and fails to deserialize.
            Return Me.q07A0704AC54504Field
        End Get
        Set
            Me.q07A0704AC54504Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54504Specified() As Boolean
        Get
            Return Me.q07A0704AC54504FieldSpecified
        End Get
        Set
            Me.q07A0704AC54504FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5450-5")>  _
    Public Property Q07A0704AC54505() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5450-5, with 0 as the value whenever neither
            ' code nor input supplied one.
            Return Me.q07A0704AC54505Field
        End Get
        Set
            Me.q07A0704AC54505Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54505Specified() As Boolean
        Get
            Return Me.q07A0704AC54505FieldSpecified
        End Get
        Set
            ' XmlIgnore matters here: without it the flag would itself be written as a Boolean
            ' element alongside Q07A-0704A-C5450-5.
            Me.q07A0704AC54505FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5450-6")>  _
    Public Property Q07A0704AC54506() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5450-6; the attribute name, not the property
            ' name, must match incoming element names for the value to be filled.
            Return Me.q07A0704AC54506Field
        End Get
        Set
            Me.q07A0704AC54506Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54506Specified() As Boolean
        Get
            Return Me.q07A0704AC54506FieldSpecified
        End Get
        Set
            Me.q07A0704AC54506FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5450-7")>  _
    Public Property Q07A0704AC54507() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5450-7, the final entry of row C5450.
            Return Me.q07A0704AC54507Field
        End Get
        Set
            Me.q07A0704AC54507Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54507Specified() As Boolean
        Get
            Return Me.q07A0704AC54507FieldSpecified
        End Get
        Set
            Me.q07A0704AC54507FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5451-1")>  _
    Public Property Q07A0704AC54511() As Long
        Get
            ' Returns the Long for Q07A-0704A-C5451-1. An element with an empty body fails to
            ' parse as a Long instead of yielding 0.
            Return Me.q07A0704AC54511Field
        End Get
        Set
            Me.q07A0704AC54511Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54511Specified() As Boolean
        Get
            Return Me.q07A0704AC54511FieldSpecified
        End Get
        Set
            ' Flag for Q07A-0704A-C5451-1. Copying values between objects should copy this flag
            ' too, or the copied value is silently left out of the output.
            Me.q07A0704AC54511FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5451-2")>  _
    Public Property Q07A0704AC54512() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5451-2, read straight from its backing field.
            Return Me.q07A0704AC54512Field
        End Get
        Set
            Me.q07A0704AC54512Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54512Specified() As Boolean
        Get
            Return Me.q07A0704AC54512FieldSpecified
        End Get
        Set
            Me.q07A0704AC54512FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5451-3")>  _
    Public Property Q07A0704AC54513() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5451-3. A plus sign before the number is also
            ' accepted when reading element text.
            Return Me.q07A0704AC54513Field
        End Get
        Set
            Me.q07A0704AC54513Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54513Specified() As Boolean
        Get
            Return Me.q07A0704AC54513FieldSpecified
        End Get
        Set
            Me.q07A0704AC54513FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5451-4")>  _
    Public Property Q07A0704AC54514() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5451-4, whose output depends on
            ' Q07A0704AC54514Specified as described for the earlier entries.
            Return Me.q07A0704AC54514Field
        End Get
        Set
            Me.q07A0704AC54514Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54514Specified() As Boolean
        Get
            Return Me.q07A0704AC54514FieldSpecified
        End Get
        Set
            Me.q07A0704AC54514FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5451-5")>  _
    Public Property Q07A0704AC54515() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5451-5. Reading this property never alters the
            ' flag or any other field.
            Return Me.q07A0704AC54515Field
        End Get
        Set
            Me.q07A0704AC54515Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54515Specified() As Boolean
        Get
            Return Me.q07A0704AC54515FieldSpecified
        End Get
        Set
            Me.q07A0704AC54515FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5451-6")>  _
    Public Property Q07A0704AC54516() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5451-6; its scale from input, for example 3.000,
            ' is preserved when it is written back.
            Return Me.q07A0704AC54516Field
        End Get
        Set
            Me.q07A0704AC54516Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54516Specified() As Boolean
        Get
            Return Me.q07A0704AC54516FieldSpecified
        End Get
        Set
            Me.q07A0704AC54516FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5451-7")>  _
    Public Property Q07A0704AC54517() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5451-7, which ends row C5451.
            Return Me.q07A0704AC54517Field
        End Get
        Set
            Me.q07A0704AC54517Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54517Specified() As Boolean
        Get
            Return Me.q07A0704AC54517FieldSpecified
        End Get
        Set
            Me.q07A0704AC54517FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5452-1")>  _
    Public Property Q07A0704AC54521() As Long
        Get
            ' Returns the Long for Q07A-0704A-C5452-1; like each -1 entry, it only ever holds
            ' whole numbers.
            Return Me.q07A0704AC54521Field
        End Get
        Set
            Me.q07A0704AC54521Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54521Specified() As Boolean
        Get
            Return Me.q07A0704AC54521FieldSpecified
        End Get
        Set
            ' Flag for Q07A-0704A-C5452-1. When it is False, an existing non-zero value here is
            ' still not emitted.
            Me.q07A0704AC54521FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5452-2")>  _
    Public Property Q07A0704AC54522() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5452-2, mapped from element name
            ' Q07A-0704A-C5452-2.
            Return Me.q07A0704AC54522Field
        End Get
        Set
            Me.q07A0704AC54522Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54522Specified() As Boolean
        Get
            Return Me.q07A0704AC54522FieldSpecified
        End Get
        Set
            Me.q07A0704AC54522FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5452-3")>  _
    Public Property Q07A0704AC54523() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5452-3, stored without any normalization.
            Return Me.q07A0704AC54523Field
        End Get
        Set
            Me.q07A0704AC54523Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54523Specified() As Boolean
        Get
            Return Me.q07A0704AC54523FieldSpecified
        End Get
        Set
            Me.q07A0704AC54523FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5452-4")>  _
    Public Property Q07A0704AC54524() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5452-4. An input element with a value and no
            ' flag handling on the caller's side still sets the flag True during reading.
            Return Me.q07A0704AC54524Field
        End Get
        Set
            Me.q07A0704AC54524Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54524Specified() As Boolean
        Get
            Return Me.q07A0704AC54524FieldSpecified
        End Get
        Set
            Me.q07A0704AC54524FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5452-5")>  _
    Public Property Q07A0704AC54525() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5452-5; 0 here is only meaningful together with
            ' Q07A0704AC54525Specified.
            Return Me.q07A0704AC54525Field
        End Get
        Set
            Me.q07A0704AC54525Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54525Specified() As Boolean
        Get
            Return Me.q07A0704AC54525FieldSpecified
        End Get
        Set
            Me.q07A0704AC54525FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5452-6")>  _
    Public Property Q07A0704AC54526() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5452-6, with the same no-validation setter as
            ' its row neighbours.
            Return Me.q07A0704AC54526Field
        End Get
        Set
            Me.q07A0704AC54526Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54526Specified() As Boolean
        Get
            Return Me.q07A0704AC54526FieldSpecified
        End Get
        Set
            Me.q07A0704AC54526FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5452-7")>  _
    Public Property Q07A0704AC54527() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5452-7, the last entry of row C5452.
            Return Me.q07A0704AC54527Field
        End Get
        Set
            Me.q07A0704AC54527Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54527Specified() As Boolean
        Get
            Return Me.q07A0704AC54527FieldSpecified
        End Get
        Set
            Me.q07A0704AC54527FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5453-1")>  _
    Public Property Q07A0704AC54531() As Long
        Get
            ' Returns the Long for Q07A-0704A-C5453-1. Assigning a Decimal here under Option
            ' Strict Off converts implicitly and can raise an overflow for out-of-range values.
            Return Me.q07A0704AC54531Field
        End Get
        Set
            Me.q07A0704AC54531Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54531Specified() As Boolean
        Get
            Return Me.q07A0704AC54531FieldSpecified
        End Get
        Set
            ' Flag for Q07A-0704A-C5453-1, set automatically only by deserialization and otherwise
            ' only by callers.
            Me.q07A0704AC54531FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5453-2")>  _
    Public Property Q07A0704AC54532() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5453-2 from its backing field.
            Return Me.q07A0704AC54532Field
        End Get
        Set
            Me.q07A0704AC54532Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54532Specified() As Boolean
        Get
            Return Me.q07A0704AC54532FieldSpecified
        End Get
        Set
            Me.q07A0704AC54532FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5453-3")>  _
    Public Property Q07A0704AC54533() As Decimal
        Get
            Return Me.q07A0704AC54533Field
        End Get
        Set
            Me.q07A0704AC54533Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54533Specified() As Boolean
        Get
            Return Me.q07A0704AC54533FieldSpecified
        End Get
        Set
            Me.q07A0704AC54533FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5453-4")>  _
    Public Property Q07A0704AC54534() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5453-4. The element is written only when the
            ' matching Specified flag is True at serialization time.
            Return Me.q07A0704AC54534Field
        End Get
        Set
            Me.q07A0704AC54534Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54534Specified() As Boolean
        Get
            Return Me.q07A0704AC54534FieldSpecified
        End Get
        Set
            Me.q07A0704AC54534FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5453-5")>  _
    Public Property Q07A0704AC54535() As Decimal
        Get
            Return Me.q07A0704AC54535Field
        End Get
        Set
            Me.q07A0704AC54535Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54535Specified() As Boolean
        Get
            Return Me.q07A0704AC54535FieldSpecified
        End Get
        Set
            Me.q07A0704AC54535FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5453-6")>  _
    Public Property Q07A0704AC54536() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5453-6; negative inputs such as -0.5 round-trip
            ' unchanged.
            Return Me.q07A0704AC54536Field
        End Get
        Set
            Me.q07A0704AC54536Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54536Specified() As Boolean
        Get
            Return Me.q07A0704AC54536FieldSpecified
        End Get
        Set
            Me.q07A0704AC54536FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5453-7")>  _
    Public Property Q07A0704AC54537() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5453-7, closing row C5453.
            Return Me.q07A0704AC54537Field
        End Get
        Set
            Me.q07A0704AC54537Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54537Specified() As Boolean
        Get
            Return Me.q07A0704AC54537FieldSpecified
        End Get
        Set
            Me.q07A0704AC54537FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5454-1")>  _
    Public Property Q07A0704AC54541() As Long
        Get
            ' Returns the Long for Q07A-0704A-C5454-1, starting row C5454 with the integer entry.
            Return Me.q07A0704AC54541Field
        End Get
        Set
            Me.q07A0704AC54541Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54541Specified() As Boolean
        Get
            Return Me.q07A0704AC54541FieldSpecified
        End Get
        Set
            ' Flag for Q07A-0704A-C5454-1. Default False means a freshly constructed object
            ' serializes no C5454 elements until flags are set.
            Me.q07A0704AC54541FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5454-2")>  _
    Public Property Q07A0704AC54542() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5454-2 as last assigned.
            Return Me.q07A0704AC54542Field
        End Get
        Set
            Me.q07A0704AC54542Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54542Specified() As Boolean
        Get
            Return Me.q07A0704AC54542FieldSpecified
        End Get
        Set
            Me.q07A0704AC54542FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5454-3")>  _
    Public Property Q07A0704AC54543() As Decimal
        Get
            Return Me.q07A0704AC54543Field
        End Get
        Set
            Me.q07A0704AC54543Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54543Specified() As Boolean
        Get
            Return Me.q07A0704AC54543FieldSpecified
        End Get
        Set
            Me.q07A0704AC54543FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5454-4")>  _
    Public Property Q07A0704AC54544() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5454-4; the setter below accepts any value,
            ' including 0 and negatives.
            Return Me.q07A0704AC54544Field
        End Get
        Set
            Me.q07A0704AC54544Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54544Specified() As Boolean
        Get
            Return Me.q07A0704AC54544FieldSpecified
        End Get
        Set
            Me.q07A0704AC54544FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5454-5")>  _
    Public Property Q07A0704AC54545() As Decimal
        Get
            Return Me.q07A0704AC54545Field
        End Get
        Set
            Me.q07A0704AC54545Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54545Specified() As Boolean
        Get
            Return Me.q07A0704AC54545FieldSpecified
        End Get
        Set
            Me.q07A0704AC54545FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5454-6")>  _
    Public Property Q07A0704AC54546() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5454-6, paired with Q07A0704AC54546Specified by
            ' name.
            Return Me.q07A0704AC54546Field
        End Get
        Set
            Me.q07A0704AC54546Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54546Specified() As Boolean
        Get
            Return Me.q07A0704AC54546FieldSpecified
        End Get
        Set
            Me.q07A0704AC54546FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5454-7")>  _
    Public Property Q07A0704AC54547() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5454-7, the final entry of row C5454.
            Return Me.q07A0704AC54547Field
        End Get
        Set
            Me.q07A0704AC54547Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54547Specified() As Boolean
        Get
            Return Me.q07A0704AC54547FieldSpecified
        End Get
        Set
            Me.q07A0704AC54547FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5455-1")>  _
    Public Property Q07A0704AC54551() As Long
        Get
            ' Returns the Long for Q07A-0704A-C5455-1. Element text such as 5 reads back as 5 with
            ' the flag set True.
            Return Me.q07A0704AC54551Field
        End Get
        Set
            Me.q07A0704AC54551Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54551Specified() As Boolean
        Get
            Return Me.q07A0704AC54551FieldSpecified
        End Get
        Set
            ' Flag for Q07A-0704A-C5455-1; storing False here is how a reset object stops emitting
            ' this entry.
            Me.q07A0704AC54551FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5455-2")>  _
    Public Property Q07A0704AC54552() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5455-2 without any calculation.
            Return Me.q07A0704AC54552Field
        End Get
        Set
            Me.q07A0704AC54552Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54552Specified() As Boolean
        Get
            Return Me.q07A0704AC54552FieldSpecified
        End Get
        Set
            Me.q07A0704AC54552FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5455-3")>  _
    Public Property Q07A0704AC54553() As Decimal
        Get
            Return Me.q07A0704AC54553Field
        End Get
        Set
            Me.q07A0704AC54553Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54553Specified() As Boolean
        Get
            Return Me.q07A0704AC54553FieldSpecified
        End Get
        Set
            Me.q07A0704AC54553FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5455-4")>  _
    Public Property Q07A0704AC54554() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5455-4; only the element text parses into it,
            ' never attributes.
            Return Me.q07A0704AC54554Field
        End Get
        Set
            Me.q07A0704AC54554Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54554Specified() As Boolean
        Get
            Return Me.q07A0704AC54554FieldSpecified
        End Get
        Set
            Me.q07A0704AC54554FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5455-5")>  _
    Public Property Q07A0704AC54555() As Decimal
        Get
            Return Me.q07A0704AC54555Field
        End Get
        Set
            Me.q07A0704AC54555Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54555Specified() As Boolean
        Get
            Return Me.q07A0704AC54555FieldSpecified
        End Get
        Set
            Me.q07A0704AC54555FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5455-6")>  _
    Public Property Q07A0704AC54556() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5455-6, governed in output by
            ' Q07A0704AC54556Specified.
            Return Me.q07A0704AC54556Field
        End Get
        Set
            Me.q07A0704AC54556Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54556Specified() As Boolean
        Get
            Return Me.q07A0704AC54556FieldSpecified
        End Get
        Set
            Me.q07A0704AC54556FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5455-7")>  _
    Public Property Q07A0704AC54557() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5455-7, which ends row C5455.
            Return Me.q07A0704AC54557Field
        End Get
        Set
            Me.q07A0704AC54557Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54557Specified() As Boolean
        Get
            Return Me.q07A0704AC54557FieldSpecified
        End Get
        Set
            Me.q07A0704AC54557FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5456-1")>  _
    Public Property Q07A0704AC54561() As Long
        Get
            ' Returns the Long for Q07A-0704A-C5456-1, the integer entry that opens row C5456.
            Return Me.q07A0704AC54561Field
        End Get
        Set
            Me.q07A0704AC54561Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54561Specified() As Boolean
        Get
            Return Me.q07A0704AC54561FieldSpecified
        End Get
        Set
            ' Flag for Q07A-0704A-C5456-1; it must be True for this row's first element to appear
            ' in the output.
            Me.q07A0704AC54561FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5456-2")>  _
    Public Property Q07A0704AC54562() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5456-2 from its backing field.
            Return Me.q07A0704AC54562Field
        End Get
        Set
            Me.q07A0704AC54562Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54562Specified() As Boolean
        Get
            Return Me.q07A0704AC54562FieldSpecified
        End Get
        Set
            Me.q07A0704AC54562FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5456-3")>  _
    Public Property Q07A0704AC54563() As Decimal
        Get
            Return Me.q07A0704AC54563Field
        End Get
        Set
            Me.q07A0704AC54563Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54563Specified() As Boolean
        Get
            Return Me.q07A0704AC54563FieldSpecified
        End Get
        Set
            Me.q07A0704AC54563FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5456-4")>  _
    Public Property Q07A0704AC54564() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5456-4; precision beyond 28 significant digits
            ' in the input cannot be held by a Decimal.
            Return Me.q07A0704AC54564Field
        End Get
        Set
            Me.q07A0704AC54564Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54564Specified() As Boolean
        Get
            Return Me.q07A0704AC54564FieldSpecified
        End Get
        Set
            Me.q07A0704AC54564FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5456-5")>  _
    Public Property Q07A0704AC54565() As Decimal
        Get
            Return Me.q07A0704AC54565Field
        End Get
        Set
            Me.q07A0704AC54565Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54565Specified() As Boolean
        Get
            Return Me.q07A0704AC54565FieldSpecified
        End Get
        Set
            Me.q07A0704AC54565FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5456-6")>  _
    Public Property Q07A0704AC54566() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5456-6; as with the rest, a zero value is
            ' written only when its flag says so.
            Return Me.q07A0704AC54566Field
        End Get
        Set
            Me.q07A0704AC54566Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07A0704AC54566Specified() As Boolean
        Get
            Return Me.q07A0704AC54566FieldSpecified
        End Get
        Set
            Me.q07A0704AC54566FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5456-7")>  _
    Public Property Q07A0704AC54567() As Decimal
        Get
            ' Returns the Decimal for Q07A-0704A-C5456-7, the last entry of row C5456.
            Return Me.q07A0704AC54567Field
        End Get
        Set
            ' Stores the value for Q07A-0704A-C5456-7 without checks, following the same pattern
            ' as every other Decimal setter here.
            Me.q07A0704AC54567Field = value
        End Set
    End Property
End Class
