' Maps a long run of numbered decimal XML elements onto AnexoBType for XmlSerializer, from
' Q063-B0827-12 through Q063-B0832-12, plus a leading presence flag for Q063-B0827-11. Each value
' property reads and writes its own backing field and carries the element name, which is the
' property name with hyphens put back. Each companion Specified Boolean is hidden from XML by
' XmlIgnore and tells the serializer whether to emit the matching element; on reading, the
' serializer sets that flag to True for each element it finds. A value and its flag are separate
' state: assigning one never changes the other, so callers must set both before serializing or the
' element is silently dropped. No property validates, rounds or converts its input.
Imports System.Xml.Serialization

Partial Public Class AnexoBType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082711Specified() As Boolean
        Get
            ' Returns the flag XmlSerializer checks before writing element Q063-B0827-11; while it
            ' is False that element is left out of the output whatever its amount holds.
            Return Me.q063B082711FieldSpecified
        End Get
        Set
            ' The serializer calls this with True whenever it reads a Q063-B0827-11 element, so
            ' after a read the flag records whether the element was present in the input.
            Me.q063B082711FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0827-12")>  _
    Public Property Q063B082712() As Decimal
        Get
            ' Yields the stored amount as is; a Decimal field never assigned holds 0D, which looks
            ' the same as an explicit zero, so only Q063B082712Specified tells an absent element
            ' from a real 0.
            Return Me.q063B082712Field
        End Get
        Set
            ' Assigning here leaves Q063B082712Specified untouched: storing 250.75 while that flag
            ' is False still writes no Q063-B0827-12 element at all.
            Me.q063B082712Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082712Specified() As Boolean
        Get
            ' XmlSerializer finds this flag only by the exact name Q063B082712 followed by
            ' Specified; renaming either property breaks the pair, and the element would then be
            ' written on every serialization.
            Return Me.q063B082712FieldSpecified
        End Get
        Set
            ' Setting this False drops Q063-B0827-12 from the next output while the stored amount
            ' is kept, so a caller can hide a value without losing it.
            Me.q063B082712FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0827-13")>  _
    Public Property Q063B082713() As Decimal
        Get
            ' Decimal keeps the scale it was parsed with, so text 1.50 in Q063-B0827-13 comes back
            ' as 1.50, not 1.5, and is written back with both digits.
            Return Me.q063B082713Field
        End Get
        Set
            ' No range check or rounding happens here; a negative amount or one with many decimal
            ' places is stored exactly and written with a period as decimal separator, whatever
            ' the current culture.
            Me.q063B082713Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082713Specified() As Boolean
        Get
            ' Reading this in application code shows whether Q063-B0827-13 was present in the last
            ' deserialized input or has been switched on since.
            Return Me.q063B082713FieldSpecified
        End Get
        Set
            ' Both accessors are public so the serializer can read the flag when writing and set
            ' it when reading; a read-only flag could not record presence on input.
            Me.q063B082713FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0827-14")>  _
    Public Property Q063B082714() As Decimal
        Get
            ' Returns the amount tied to element Q063-B0827-14, the property name with its hyphens
            ' restored.
            Return Me.q063B082714Field
        End Get
        Set
            ' An input element spelled q063-b0827-14 in other letter case does not match, because
            ' XML names are case-sensitive; the serializer skips it as unknown and never calls
            ' this setter.
            Me.q063B082714Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082714Specified() As Boolean
        Get
            ' False here with a non-zero Q063B082714 means the amount was set in code but will not
            ' be written until this flag is raised.
            Return Me.q063B082714FieldSpecified
        End Get
        Set
            ' The order of the two assignments does not matter, since neither setter reads the
            ' other; both only need to happen before serializing.
            Me.q063B082714FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0827-15")>  _
    Public Property Q063B082715() As Decimal
        Get
            ' An empty Q063-B0827-15 element cannot be parsed as a Decimal, so the Deserialize
            ' call fails with an exception instead of leaving 0 here.
            Return Me.q063B082715Field
        End Get
        Set
            ' Closes the B0827 indices; the next property starts the B0828 indices again at 1.
            Me.q063B082715Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082715Specified() As Boolean
        Get
            ' Stays False after reading a document without Q063-B0827-15 even if a neighbour such
            ' as Q063-B0827-14 was present, because each flag is set only for its own element.
            Return Me.q063B082715FieldSpecified
        End Get
        Set
            ' Clearing this after a read makes the next write leave Q063-B0827-15 out although
            ' Q063B082715 still holds the amount read in.
            Me.q063B082715FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0828-1")>  _
    Public Property Q063B08281() As Decimal
        Get
            ' Holds the value for Q063-B0828-1; its name Q063B08281 differs from Q063B082810 only
            ' by the trailing zero, so take care when mapping an index to a property.
            Return Me.q063B08281Field
        End Get
        Set
            ' Example: storing 12 here and True in Q063B08281Specified produces one Q063-B0828-1
            ' element whose text is 12.
            Me.q063B08281Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08281Specified() As Boolean
        Get
            ' XmlIgnore keeps this flag from appearing in the XML as an element or attribute of
            ' its own.
            Return Me.q063B08281FieldSpecified
        End Get
        Set
            ' Set True by the serializer on reading Q063-B0828-1; code that fills the object by
            ' hand has to set it itself.
            Me.q063B08281FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0828-2")>  _
    Public Property Q063B08282() As Decimal
        Get
            ' Returns whatever was last stored; nothing recomputes it from other properties.
            Return Me.q063B08282Field
        End Get
        Set
            ' Any Decimal from Decimal.MinValue to Decimal.MaxValue is accepted; arithmetic that
            ' overflows in the caller throws OverflowException there, before this setter is
            ' reached.
            Me.q063B08282Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08282Specified() As Boolean
        Get
            ' Tells the serializer whether to emit Q063-B0828-2; with it False a filled Q063B08282
            ' is silently omitted.
            Return Me.q063B08282FieldSpecified
        End Get
        Set
            ' Writing the object does not reset this flag, so serializing the same instance twice
            ' emits Q063-B0828-2 both times.
            Me.q063B08282FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0828-3")>  _
    Public Property Q063B08283() As Decimal
        Get
            ' Returns 0D if the field was never assigned; Q063-B0828-3 is written because
            ' Q063B08283Specified is True, never merely because this is non-zero.
            Return Me.q063B08283Field
        End Get
        Set
            ' The setter is a plain field store and raises no event, so observers are not told the
            ' amount changed.
            Me.q063B08283Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08283Specified() As Boolean
        Get
            ' True here emits Q063-B0828-3 even when its amount is 0, writing the text 0.
            Return Me.q063B08283FieldSpecified
        End Get
        Set
            ' Example: after reading an input whose Q063-B0828-3 holds 7.25, this is True and
            ' Q063B08283 returns 7.25.
            Me.q063B08283FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0828-4")>  _
    Public Property Q063B08284() As Decimal
        Get
            ' A plain field read with no locking; the amount and its flag live in separate fields
            ' and are read separately.
            Return Me.q063B08284Field
        End Get
        Set
            ' The serializer calls this setter with the parsed amount for each Q063-B0828-4
            ' element it reads.
            Me.q063B08284Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08284Specified() As Boolean
        Get
            ' Controls output of Q063-B0828-4 alone; every index has its own independent flag.
            Return Me.q063B08284FieldSpecified
        End Get
        Set
            ' Raise this together with assigning Q063B08284 when building an instance in code.
            Me.q063B08284FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0828-5")>  _
    Public Property Q063B08285() As Decimal
        Get
            ' Returns the stored value for Q063-B0828-5 with no conversion.
            Return Me.q063B08285Field
        End Get
        Set
            ' Storing 0 here does not remove Q063-B0828-5 from output; only a False
            ' Q063B08285Specified does that.
            Me.q063B08285Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08285Specified() As Boolean
        Get
            ' Read at write time, so toggling it after a serialization affects only later writes.
            Return Me.q063B08285FieldSpecified
        End Get
        Set
            ' An input containing Q063-B0828-5 makes the serializer call this with True.
            Me.q063B08285FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0828-6")>  _
    Public Property Q063B08286() As Decimal
        Get
            ' Reports the last stored amount for Q063-B0828-6, trailing zeros of its scale
            ' included.
            Return Me.q063B08286Field
        End Get
        Set
            ' Example: a value parsed from text 3.100 keeps three decimal places, so the output
            ' text for Q063-B0828-6 is 3.100 again.
            Me.q063B08286Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08286Specified() As Boolean
        Get
            ' Reports whether Q063-B0828-6 will be emitted on the next write.
            Return Me.q063B08286FieldSpecified
        End Get
        Set
            ' The Q063B08286 setter does not touch this, so code that assigns the amount must set
            ' it too.
            Me.q063B08286FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0828-7")>  _
    Public Property Q063B08287() As Decimal
        Get
            Return Me.q063B08287Field
        End Get
        Set
            ' Stored verbatim with no rounding to a fixed number of places, so 10.005 stays 10.005
            ' in output.
            Me.q063B08287Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08287Specified() As Boolean
        Get
            ' With True here and Q063B08287 at 0, the output carries Q063-B0828-7 with text 0
            ' rather than omitting it.
            Return Me.q063B08287FieldSpecified
        End Get
        Set
            ' Changes the XML only through its effect on whether Q063-B0828-7 is written.
            Me.q063B08287FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0828-8")>  _
    Public Property Q063B08288() As Decimal
        Get
            ' Returns the amount for Q063-B0828-8.
            Return Me.q063B08288Field
        End Get
        Set
            ' The serializer parses the text as xs:decimal before calling this, so an exponent
            ' form such as 1e3 in Q063-B0828-8 makes Deserialize fail.
            Me.q063B08288Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08288Specified() As Boolean
        Get
            ' Gates emission of Q063-B0828-8 independently of its amount.
            Return Me.q063B08288FieldSpecified
        End Get
        Set
            Me.q063B08288FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0828-9")>  _
    Public Property Q063B08289() As Decimal
        Get
            ' Returns the Q063-B0828-9 amount; a never-assigned Decimal field reads as 0D.
            Return Me.q063B08289Field
        End Get
        Set
            ' Setting the amount alone does not emit Q063-B0828-9.
            Me.q063B08289Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08289Specified() As Boolean
        Get
            ' Flag for Q063-B0828-9 only; flags for other indices are unaffected.
            Return Me.q063B08289FieldSpecified
        End Get
        Set
            Me.q063B08289FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0828-10")>  _
    Public Property Q063B082810() As Decimal
        Get
            ' Element Q063-B0828-10 binds here and not to Q063B08281, because the serializer
            ' matches on the name in the attribute, not on the property name.
            Return Me.q063B082810Field
        End Get
        Set
            ' Receives the value read from Q063-B0828-10.
            Me.q063B082810Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082810Specified() As Boolean
        Get
            ' Paired by name with Q063B082810; the trailing 10 is part of the index, not a
            ' separate suffix.
            Return Me.q063B082810FieldSpecified
        End Get
        Set
            ' Set True so Q063-B0828-10 is written.
            Me.q063B082810FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0828-11")>  _
    Public Property Q063B082811() As Decimal
        Get
            ' Returns the amount for Q063-B0828-11.
            Return Me.q063B082811Field
        End Get
        Set
            ' No validation: a value far outside any expected range for Q063-B0828-11 is stored
            ' and written unchanged.
            Me.q063B082811Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082811Specified() As Boolean
        Get
            ' False means Q063-B0828-11 is absent from output even when the amount is set.
            Return Me.q063B082811FieldSpecified
        End Get
        Set
            ' After a read this says whether Q063-B0828-11 was in the input.
            Me.q063B082811FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0828-12")>  _
    Public Property Q063B082812() As Decimal
        Get
            ' Returns the amount for Q063-B0828-12.
            Return Me.q063B082812Field
        End Get
        Set
            ' Example: assigning -4.5 stores -4.5 and, with the flag True, writes text -4.5 for
            ' Q063-B0828-12.
            Me.q063B082812Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082812Specified() As Boolean
        Get
            ' Decides whether Q063-B0828-12 appears in the output.
            Return Me.q063B082812FieldSpecified
        End Get
        Set
            Me.q063B082812FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0828-13")>  _
    Public Property Q063B082813() As Decimal
        Get
            ' Returns the amount for Q063-B0828-13.
            Return Me.q063B082813Field
        End Get
        Set
            ' If the input holds Q063-B0828-13, its parsed value arrives here before the matching
            ' flag is set.
            Me.q063B082813Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082813Specified() As Boolean
        Get
            ' Independent of Q063B082812Specified and Q063B082814Specified; setting one leaves the
            ' others as they were.
            Return Me.q063B082813FieldSpecified
        End Get
        Set
            Me.q063B082813FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0828-14")>  _
    Public Property Q063B082814() As Decimal
        Get
            ' Returns the amount for Q063-B0828-14.
            Return Me.q063B082814Field
        End Get
        Set
            Me.q063B082814Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082814Specified() As Boolean
        Get
            ' Whitespace around the number in Q063-B0828-14 is accepted on reading, but the flag
            ' is raised only if the element exists at all.
            Return Me.q063B082814FieldSpecified
        End Get
        Set
            Me.q063B082814FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0828-15")>  _
    Public Property Q063B082815() As Decimal
        Get
            ' Returns the amount for Q063-B0828-15, the last B0828 index.
            Return Me.q063B082815Field
        End Get
        Set
            ' Closes the B0828 indices; B0829 starts again at index 1 below.
            Me.q063B082815Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082815Specified() As Boolean
        Get
            ' Flag for Q063-B0828-15.
            Return Me.q063B082815FieldSpecified
        End Get
        Set
            Me.q063B082815FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0829-1")>  _
    Public Property Q063B08291() As Decimal
        Get
            ' Opens the B0829 indices; returns the amount for Q063-B0829-1, whose property name
            ' again differs from the index-10 property only by a trailing zero.
            Return Me.q063B08291Field
        End Get
        Set
            ' Stores the value for Q063-B0829-1 without checking it.
            Me.q063B08291Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08291Specified() As Boolean
        Get
            ' Gates Q063-B0829-1 on output.
            Return Me.q063B08291FieldSpecified
        End Get
        Set
            ' The serializer sets this True when Q063-B0829-1 is read.
            Me.q063B08291FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0829-2")>  _
    Public Property Q063B08292() As Decimal
        Get
            ' Returns the amount for Q063-B0829-2.
            Return Me.q063B08292Field
        End Get
        Set
            ' A caller copying amounts from another instance must copy the flag too, or the copy
            ' stops emitting Q063-B0829-2.
            Me.q063B08292Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08292Specified() As Boolean
        Get
            ' Flag for Q063-B0829-2.
            Return Me.q063B08292FieldSpecified
        End Get
        Set
            Me.q063B08292FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0829-3")>  _
    Public Property Q063B08293() As Decimal
        Get
            ' Returns the amount for Q063-B0829-3.
            Return Me.q063B08293Field
        End Get
        Set
            ' Example: with 0.01 stored and the flag True, Q063-B0829-3 is written as 0.01.
            Me.q063B08293Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08293Specified() As Boolean
        Get
            ' While False, Q063-B0829-3 is left out of the output.
            Return Me.q063B08293FieldSpecified
        End Get
        Set
            Me.q063B08293FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0829-4")>  _
    Public Property Q063B08294() As Decimal
        Get
            ' Returns the amount for Q063-B0829-4.
            Return Me.q063B08294Field
        End Get
        Set
            Me.q063B08294Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08294Specified() As Boolean
        Get
            ' Gates Q063-B0829-4; True is needed even for a zero amount to appear.
            Return Me.q063B08294FieldSpecified
        End Get
        Set
            Me.q063B08294FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0829-5")>  _
    Public Property Q063B08295() As Decimal
        Get
            ' Returns the amount for Q063-B0829-5.
            Return Me.q063B08295Field
        End Get
        Set
            ' Overwrites any earlier value for Q063-B0829-5 with no history kept.
            Me.q063B08295Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08295Specified() As Boolean
        Get
            ' Flag for Q063-B0829-5.
            Return Me.q063B08295FieldSpecified
        End Get
        Set
            Me.q063B08295FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0829-6")>  _
    Public Property Q063B08296() As Decimal
        Get
            ' Returns the amount for Q063-B0829-6.
            Return Me.q063B08296Field
        End Get
        Set
            Me.q063B08296Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08296Specified() As Boolean
        Get
            ' Reports whether Q063-B0829-6 will be written.
            Return Me.q063B08296FieldSpecified
        End Get
        Set
            Me.q063B08296FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0829-7")>  _
    Public Property Q063B08297() As Decimal
        Get
            ' Returns the amount for Q063-B0829-7.
            Return Me.q063B08297Field
        End Get
        Set
            ' Stores the value for Q063-B0829-7 exactly, scale included.
            Me.q063B08297Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08297Specified() As Boolean
        Get
            ' Flag for Q063-B0829-7.
            Return Me.q063B08297FieldSpecified
        End Get
        Set
            Me.q063B08297FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0829-8")>  _
    Public Property Q063B08298() As Decimal
        Get
            ' Returns the amount for Q063-B0829-8.
            Return Me.q063B08298Field
        End Get
        Set
            Me.q063B08298Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08298Specified() As Boolean
        Get
            ' A False flag with a non-zero amount means Q063-B0829-8 is held in memory but not
            ' serialized.
            Return Me.q063B08298FieldSpecified
        End Get
        Set
            Me.q063B08298FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0829-9")>  _
    Public Property Q063B08299() As Decimal
        Get
            ' Returns the amount for Q063-B0829-9.
            Return Me.q063B08299Field
        End Get
        Set
            Me.q063B08299Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08299Specified() As Boolean
        Get
            ' Flag for Q063-B0829-9.
            Return Me.q063B08299FieldSpecified
        End Get
        Set
            Me.q063B08299FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0829-10")>  _
    Public Property Q063B082910() As Decimal
        Get
            ' Returns the amount for Q063-B0829-10, distinct from Q063B08291 despite the similar
            ' name.
            Return Me.q063B082910Field
        End Get
        Set
            ' Bound to element Q063-B0829-10 through the attribute name.
            Me.q063B082910Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082910Specified() As Boolean
        Get
            ' Flag for Q063-B0829-10.
            Return Me.q063B082910FieldSpecified
        End Get
        Set
            Me.q063B082910FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0829-11")>  _
    Public Property Q063B082911() As Decimal
        Get
            ' Returns the amount for Q063-B0829-11.
            Return Me.q063B082911Field
        End Get
        Set
            Me.q063B082911Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082911Specified() As Boolean
        Get
            ' Flag for Q063-B0829-11.
            Return Me.q063B082911FieldSpecified
        End Get
        Set
            Me.q063B082911FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0829-12")>  _
    Public Property Q063B082912() As Decimal
        Get
            ' Returns the amount for Q063-B0829-12.
            Return Me.q063B082912Field
        End Get
        Set
            Me.q063B082912Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082912Specified() As Boolean
        Get
            ' Flag for Q063-B0829-12.
            Return Me.q063B082912FieldSpecified
        End Get
        Set
            Me.q063B082912FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0829-13")>  _
    Public Property Q063B082913() As Decimal
        Get
            ' Returns the amount for Q063-B0829-13.
            Return Me.q063B082913Field
        End Get
        Set
            Me.q063B082913Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082913Specified() As Boolean
        Get
            ' Flag for Q063-B0829-13.
            Return Me.q063B082913FieldSpecified
        End Get
        Set
            Me.q063B082913FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0829-14")>  _
    Public Property Q063B082914() As Decimal
        Get
            ' Returns the amount for Q063-B0829-14.
            Return Me.q063B082914Field
        End Get
        Set
            Me.q063B082914Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082914Specified() As Boolean
        Get
            ' Flag for Q063-B0829-14.
            Return Me.q063B082914FieldSpecified
        End Get
        Set
            Me.q063B082914FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0829-15")>  _
    Public Property Q063B082915() As Decimal
        Get
            ' Returns the amount for Q063-B0829-15, the last B0829 index.
            Return Me.q063B082915Field
        End Get
        Set
            ' Closes the B0829 indices; B0830 starts below.
            Me.q063B082915Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082915Specified() As Boolean
        Get
            ' Flag for Q063-B0829-15.
            Return Me.q063B082915FieldSpecified
        End Get
        Set
            Me.q063B082915FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0830-1")>  _
    Public Property Q063B08301() As Decimal
        Get
            ' Opens the B0830 indices; returns the amount for Q063-B0830-1.
            Return Me.q063B08301Field
        End Get
        Set
            ' Stores the value for Q063-B0830-1; the flag below must also be set for it to be
            ' written.
            Me.q063B08301Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08301Specified() As Boolean
        Get
            ' Flag for Q063-B0830-1.
            Return Me.q063B08301FieldSpecified
        End Get
        Set
            Me.q063B08301FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0830-2")>  _
    Public Property Q063B08302() As Decimal
        Get
            ' Returns the amount for Q063-B0830-2.
            Return Me.q063B08302Field
        End Get
        Set
            Me.q063B08302Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08302Specified() As Boolean
        Get
            ' Flag for Q063-B0830-2.
            Return Me.q063B08302FieldSpecified
        End Get
        Set
            Me.q063B08302FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0830-3")>  _
    Public Property Q063B08303() As Decimal
        Get
            ' Returns the amount for Q063-B0830-3.
            Return Me.q063B08303Field
        End Get
        Set
            Me.q063B08303Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08303Specified() As Boolean
        Get
            ' Flag for Q063-B0830-3.
            Return Me.q063B08303FieldSpecified
        End Get
        Set
            Me.q063B08303FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0830-4")>  _
    Public Property Q063B08304() As Decimal
        Get
            ' Returns the amount for Q063-B0830-4.
            Return Me.q063B08304Field
        End Get
        Set
            Me.q063B08304Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08304Specified() As Boolean
        Get
            ' Flag for Q063-B0830-4.
            Return Me.q063B08304FieldSpecified
        End Get
        Set
            Me.q063B08304FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0830-5")>  _
    Public Property Q063B08305() As Decimal
        Get
            ' Returns the amount for Q063-B0830-5.
            Return Me.q063B08305Field
        End Get
        Set
            Me.q063B08305Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08305Specified() As Boolean
        Get
            ' Flag for Q063-B0830-5.
            Return Me.q063B08305FieldSpecified
        End Get
        Set
            Me.q063B08305FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0830-6")>  _
    Public Property Q063B08306() As Decimal
        Get
            ' Returns the amount for Q063-B0830-6.
            Return Me.q063B08306Field
        End Get
        Set
            Me.q063B08306Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08306Specified() As Boolean
        Get
            ' Flag for Q063-B0830-6.
            Return Me.q063B08306FieldSpecified
        End Get
        Set
            Me.q063B08306FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0830-7")>  _
    Public Property Q063B08307() As Decimal
        Get
            ' Returns the amount for Q063-B0830-7.
            Return Me.q063B08307Field
        End Get
        Set
            Me.q063B08307Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08307Specified() As Boolean
        Get
            ' Flag for Q063-B0830-7.
            Return Me.q063B08307FieldSpecified
        End Get
        Set
            Me.q063B08307FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0830-8")>  _
    Public Property Q063B08308() As Decimal
        Get
            ' Returns the amount for Q063-B0830-8.
            Return Me.q063B08308Field
        End Get
        Set
            Me.q063B08308Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08308Specified() As Boolean
        Get
            ' Flag for Q063-B0830-8.
            Return Me.q063B08308FieldSpecified
        End Get
        Set
            Me.q063B08308FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0830-9")>  _
    Public Property Q063B08309() As Decimal
        Get
            ' Returns the amount for Q063-B0830-9.
            Return Me.q063B08309Field
        End Get
        Set
            Me.q063B08309Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08309Specified() As Boolean
        Get
            ' Flag for Q063-B0830-9.
            Return Me.q063B08309FieldSpecified
        End Get
        Set
            Me.q063B08309FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0830-10")>  _
    Public Property Q063B083010() As Decimal
        Get
            ' Returns the amount for Q063-B0830-10, not to be confused with Q063B08301.
            Return Me.q063B083010Field
        End Get
        Set
            Me.q063B083010Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B083010Specified() As Boolean
        Get
            ' Flag for Q063-B0830-10.
            Return Me.q063B083010FieldSpecified
        End Get
        Set
            Me.q063B083010FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0830-11")>  _
    Public Property Q063B083011() As Decimal
        Get
            ' Returns the amount for Q063-B0830-11.
            Return Me.q063B083011Field
        End Get
        Set
            Me.q063B083011Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B083011Specified() As Boolean
        Get
            ' Flag for Q063-B0830-11.
            Return Me.q063B083011FieldSpecified
        End Get
        Set
            Me.q063B083011FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0830-12")>  _
    Public Property Q063B083012() As Decimal
        Get
            ' Returns the amount for Q063-B0830-12.
            Return Me.q063B083012Field
        End Get
        Set
            Me.q063B083012Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B083012Specified() As Boolean
        Get
            ' Flag for Q063-B0830-12.
            Return Me.q063B083012FieldSpecified
        End Get
        Set
            Me.q063B083012FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0830-13")>  _
    Public Property Q063B083013() As Decimal
        Get
            ' Returns the amount for Q063-B0830-13.
            Return Me.q063B083013Field
        End Get
        Set
            Me.q063B083013Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B083013Specified() As Boolean
        Get
            ' Flag for Q063-B0830-13.
            Return Me.q063B083013FieldSpecified
        End Get
        Set
            Me.q063B083013FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0830-14")>  _
    Public Property Q063B083014() As Decimal
        Get
            ' Returns the amount for Q063-B0830-14.
            Return Me.q063B083014Field
        End Get
        Set
            Me.q063B083014Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B083014Specified() As Boolean
        Get
            ' Flag for Q063-B0830-14.
            Return Me.q063B083014FieldSpecified
        End Get
        Set
            Me.q063B083014FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0830-15")>  _
    Public Property Q063B083015() As Decimal
        Get
            ' Returns the amount for Q063-B0830-15, the last B0830 index.
            Return Me.q063B083015Field
        End Get
        Set
            Me.q063B083015Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B083015Specified() As Boolean
        Get
            ' Flag for Q063-B0830-15.
            Return Me.q063B083015FieldSpecified
        End Get
        Set
            Me.q063B083015FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0831-1")>  _
    Public Property Q063B08311() As Decimal
        Get
            ' Opens the B0831 indices; returns the amount for Q063-B0831-1.
            Return Me.q063B08311Field
        End Get
        Set
            ' Stores the value for Q063-B0831-1 with no check.
            Me.q063B08311Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08311Specified() As Boolean
        Get
            ' Flag for Q063-B0831-1.
            Return Me.q063B08311FieldSpecified
        End Get
        Set
            Me.q063B08311FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0831-2")>  _
    Public Property Q063B08312() As Decimal
        Get
            ' Returns the amount for Q063-B0831-2.
            Return Me.q063B08312Field
        End Get
        Set
            Me.q063B08312Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08312Specified() As Boolean
        Get
            ' Flag for Q063-B0831-2.
            Return Me.q063B08312FieldSpecified
        End Get
        Set
            Me.q063B08312FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0831-3")>  _
    Public Property Q063B08313() As Decimal
        Get
            ' Returns the amount for Q063-B0831-3.
            Return Me.q063B08313Field
        End Get
        Set
            Me.q063B08313Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08313Specified() As Boolean
        Get
            ' Flag for Q063-B0831-3.
            Return Me.q063B08313FieldSpecified
        End Get
        Set
            Me.q063B08313FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0831-4")>  _
    Public Property Q063B08314() As Decimal
        Get
            ' Returns the amount for Q063-B0831-4.
            Return Me.q063B08314Field
        End Get
        Set
            Me.q063B08314Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08314Specified() As Boolean
        Get
            ' Flag for Q063-B0831-4.
            Return Me.q063B08314FieldSpecified
        End Get
        Set
            Me.q063B08314FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0831-5")>  _
    Public Property Q063B08315() As Decimal
        Get
            ' Returns the amount for Q063-B0831-5.
            Return Me.q063B08315Field
        End Get
        Set
            Me.q063B08315Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08315Specified() As Boolean
        Get
            ' Flag for Q063-B0831-5.
            Return Me.q063B08315FieldSpecified
        End Get
        Set
            Me.q063B08315FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0831-6")>  _
    Public Property Q063B08316() As Decimal
        Get
            ' Returns the amount for Q063-B0831-6.
            Return Me.q063B08316Field
        End Get
        Set
            Me.q063B08316Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08316Specified() As Boolean
        Get
            ' Flag for Q063-B0831-6.
            Return Me.q063B08316FieldSpecified
        End Get
        Set
            Me.q063B08316FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0831-7")>  _
    Public Property Q063B08317() As Decimal
        Get
            ' Returns the amount for Q063-B0831-7.
            Return Me.q063B08317Field
        End Get
        Set
            Me.q063B08317Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08317Specified() As Boolean
        Get
            ' Flag for Q063-B0831-7.
            Return Me.q063B08317FieldSpecified
        End Get
        Set
            Me.q063B08317FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0831-8")>  _
    Public Property Q063B08318() As Decimal
        Get
            ' Returns the amount for Q063-B0831-8.
            Return Me.q063B08318Field
        End Get
        Set
            Me.q063B08318Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08318Specified() As Boolean
        Get
            ' Flag for Q063-B0831-8.
            Return Me.q063B08318FieldSpecified
        End Get
        Set
            Me.q063B08318FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0831-9")>  _
    Public Property Q063B08319() As Decimal
        Get
            ' Returns the amount for Q063-B0831-9.
            Return Me.q063B08319Field
        End Get
        Set
            Me.q063B08319Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08319Specified() As Boolean
        Get
            ' Flag for Q063-B0831-9.
            Return Me.q063B08319FieldSpecified
        End Get
        Set
            Me.q063B08319FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0831-10")>  _
    Public Property Q063B083110() As Decimal
        Get
            ' Returns the amount for Q063-B0831-10, distinct from Q063B08311.
            Return Me.q063B083110Field
        End Get
        Set
            Me.q063B083110Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B083110Specified() As Boolean
        Get
            ' Flag for Q063-B0831-10.
            Return Me.q063B083110FieldSpecified
        End Get
        Set
            Me.q063B083110FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0831-11")>  _
    Public Property Q063B083111() As Decimal
        Get
            ' Returns the amount for Q063-B0831-11.
            Return Me.q063B083111Field
        End Get
        Set
            Me.q063B083111Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B083111Specified() As Boolean
        Get
            ' Flag for Q063-B0831-11.
            Return Me.q063B083111FieldSpecified
        End Get
        Set
            Me.q063B083111FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0831-12")>  _
    Public Property Q063B083112() As Decimal
        Get
            ' Returns the amount for Q063-B0831-12.
            Return Me.q063B083112Field
        End Get
        Set
            Me.q063B083112Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B083112Specified() As Boolean
        Get
            ' Flag for Q063-B0831-12.
            Return Me.q063B083112FieldSpecified
        End Get
        Set
            Me.q063B083112FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0831-13")>  _
    Public Property Q063B083113() As Decimal
        Get
            ' Returns the amount for Q063-B0831-13.
            Return Me.q063B083113Field
        End Get
        Set
            Me.q063B083113Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B083113Specified() As Boolean
        Get
            ' Flag for Q063-B0831-13.
            Return Me.q063B083113FieldSpecified
        End Get
        Set
            Me.q063B083113FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0831-14")>  _
    Public Property Q063B083114() As Decimal
        Get
            ' Returns the amount for Q063-B0831-14.
            Return Me.q063B083114Field
        End Get
        Set
            Me.q063B083114Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B083114Specified() As Boolean
        Get
            ' Flag for Q063-B0831-14.
            Return Me.q063B083114FieldSpecified
        End Get
        Set
            Me.q063B083114FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0831-15")>  _
    Public Property Q063B083115() As Decimal
        Get
            ' Returns the amount for Q063-B0831-15, the last B0831 index.
            Return Me.q063B083115Field
        End Get
        Set
            Me.q063B083115Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B083115Specified() As Boolean
        Get
            ' Flag for Q063-B0831-15.
            Return Me.q063B083115FieldSpecified
        End Get
        Set
            Me.q063B083115FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0832-1")>  _
    Public Property Q063B08321() As Decimal
        Get
            ' Opens the B0832 indices; returns the amount for Q063-B0832-1.
            Return Me.q063B08321Field
        End Get
        Set
            ' Stores the value for Q063-B0832-1 with no check.
            Me.q063B08321Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08321Specified() As Boolean
        Get
            ' Flag for Q063-B0832-1.
            Return Me.q063B08321FieldSpecified
        End Get
        Set
            Me.q063B08321FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0832-2")>  _
    Public Property Q063B08322() As Decimal
        Get
            ' Returns the amount for Q063-B0832-2.
            Return Me.q063B08322Field
        End Get
        Set
            Me.q063B08322Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08322Specified() As Boolean
        Get
            ' Flag for Q063-B0832-2.
            Return Me.q063B08322FieldSpecified
        End Get
        Set
            Me.q063B08322FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0832-3")>  _
    Public Property Q063B08323() As Decimal
        Get
            ' Returns the amount for Q063-B0832-3.
            Return Me.q063B08323Field
        End Get
        Set
            Me.q063B08323Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08323Specified() As Boolean
        Get
            ' Flag for Q063-B0832-3.
            Return Me.q063B08323FieldSpecified
        End Get
        Set
            Me.q063B08323FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0832-4")>  _
    Public Property Q063B08324() As Decimal
        Get
            ' Returns the amount for Q063-B0832-4.
            Return Me.q063B08324Field
        End Get
        Set
            Me.q063B08324Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08324Specified() As Boolean
        Get
            ' Flag for Q063-B0832-4.
            Return Me.q063B08324FieldSpecified
        End Get
        Set
            Me.q063B08324FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0832-5")>  _
    Public Property Q063B08325() As Decimal
        Get
            ' Returns the amount for Q063-B0832-5.
            Return Me.q063B08325Field
        End Get
        Set
            Me.q063B08325Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08325Specified() As Boolean
        Get
            ' Flag for Q063-B0832-5.
            Return Me.q063B08325FieldSpecified
        End Get
        Set
            Me.q063B08325FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0832-6")>  _
    Public Property Q063B08326() As Decimal
        Get
            ' Returns the amount for Q063-B0832-6.
            Return Me.q063B08326Field
        End Get
        Set
            Me.q063B08326Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08326Specified() As Boolean
        Get
            ' Flag for Q063-B0832-6.
            Return Me.q063B08326FieldSpecified
        End Get
        Set
            Me.q063B08326FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0832-7")>  _
    Public Property Q063B08327() As Decimal
        Get
            ' Returns the amount for Q063-B0832-7.
            Return Me.q063B08327Field
        End Get
        Set
            Me.q063B08327Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08327Specified() As Boolean
        Get
            ' Flag for Q063-B0832-7.
            Return Me.q063B08327FieldSpecified
        End Get
        Set
            Me.q063B08327FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0832-8")>  _
    Public Property Q063B08328() As Decimal
        Get
            ' Returns the amount for Q063-B0832-8.
            Return Me.q063B08328Field
        End Get
        Set
            Me.q063B08328Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08328Specified() As Boolean
        Get
            ' Flag for Q063-B0832-8.
            Return Me.q063B08328FieldSpecified
        End Get
        Set
            Me.q063B08328FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0832-9")>  _
    Public Property Q063B08329() As Decimal
        Get
            ' Returns the amount for Q063-B0832-9.
            Return Me.q063B08329Field
        End Get
        Set
            Me.q063B08329Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08329Specified() As Boolean
        Get
            ' Flag for Q063-B0832-9.
            Return Me.q063B08329FieldSpecified
        End Get
        Set
            Me.q063B08329FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0832-10")>  _
    Public Property Q063B083210() As Decimal
        Get
            ' Returns the amount for Q063-B0832-10, distinct from Q063B08321.
            Return Me.q063B083210Field
        End Get
        Set
            Me.q063B083210Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B083210Specified() As Boolean
        Get
            ' Flag for Q063-B0832-10.
            Return Me.q063B083210FieldSpecified
        End Get
        Set
            Me.q063B083210FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0832-11")>  _
    Public Property Q063B083211() As Decimal
        Get
            ' Returns the amount for Q063-B0832-11.
            Return Me.q063B083211Field
        End Get
        Set
            Me.q063B083211Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B083211Specified() As Boolean
        Get
            ' Flag for Q063-B0832-11.
            Return Me.q063B083211FieldSpecified
        End Get
        Set
            Me.q063B083211FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0832-12")>  _
    Public Property Q063B083212() As Decimal
        Get
            ' Returns the amount for Q063-B0832-12, the last element in this sequence.
            Return Me.q063B083212Field
        End Get
        Set
            ' Stores the value for Q063-B0832-12 unchanged, with the same scale and sign rules as
            ' every other amount here.
            Me.q063B083212Field = value
        End Set
    End Property
    
End Class
