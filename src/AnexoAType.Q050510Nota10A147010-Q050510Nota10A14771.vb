' Carries one block of decimal amounts of AnexoAType between objects and XML through
' XmlSerializer, each amount under its own hyphenated element name and each paired with a Boolean
' flag that decides whether the element appears at all. When writing, the serializer checks each
' flag and emits the matching element only when it is True. When reading, it calls each value
' setter for every element it finds and sets that element's flag to True. The value and the flag
' sit in separate backing fields and never update each other, so code that fills the object must
' set both. There are 62 such pairs: A1470-10, then groups A1471 to A1476 each holding items 1 to
' 8, a "-soma" item and item 10, and finally A1477-1. No member checks, rounds or derives a value.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization
Imports System.Xml.Schema

Partial Public Class AnexoAType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1470-10")>  _
    Public Property Q050510Nota10A147010() As Decimal
        Get
            ' Returns the stored amount unchanged; if the matching flag is False the serializer
            ' skips this element, so a nonzero value such as 12.5 can still be missing from the
            ' output XML.
            Return Me.q050510Nota10A147010Field
        End Get
        Set
            ' Any Decimal is accepted, zero and negatives included, with no range check; this
            ' assignment leaves Q050510Nota10A147010Specified as it was, so it must also be set to
            ' True for the element to be written.
            Me.q050510Nota10A147010Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A147010Specified() As Boolean
        Get
            ' Decimal is a value type and cannot be Nothing, so this flag is the only thing that
            ' tells an absent Q05-0510-Nota10-A1470-10 element apart from one that holds 0.
            Return Me.q050510Nota10A147010FieldSpecified
        End Get
        Set
            ' The serializer sets this to True on read when the element is present; when the
            ' element is absent it never touches the flag, so it keeps whatever value it had
            ' before.
            Me.q050510Nota10A147010FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1471-1")>  _
    Public Property Q050510Nota10A14711() As Decimal
        Get
            ' Written by the serializer as invariant-culture text, so 1234.5 appears as "1234.5"
            ' with a period whatever the current thread culture is.
            Return Me.q050510Nota10A14711Field
        End Get
        Set
            ' On read, element text is parsed as an invariant-format Decimal before this setter
            ' runs; text like "1,5" or an empty element fails to parse, and the serializer throws
            ' InvalidOperationException instead of storing anything.
            Me.q050510Nota10A14711Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14711Specified() As Boolean
        Get
            ' XmlSerializer finds this flag because its name is the value property's name plus
            ' "Specified"; if one of the two is renamed and not the other, the pairing is lost and
            ' the element is always written.
            Return Me.q050510Nota10A14711FieldSpecified
        End Get
        Set
            ' The flag can be set before or after the value, because the serializer reads both
            ' only when it writes the XML.
            Me.q050510Nota10A14711FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1471-2")>  _
    Public Property Q050510Nota10A14712() As Decimal
        Get
            ' Decimal keeps the scale it was parsed with, so "100.00" read from XML comes back
            ' here as 100.00 and is written again with both decimal places.
            Return Me.q050510Nota10A14712Field
        End Get
        Set
            ' Stored without rounding: 10.005 stays 10.005 both in memory and in the XML, so any
            ' rounding to a fixed number of places has to happen before this assignment.
            Me.q050510Nota10A14712Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14712Specified() As Boolean
        Get
            ' XmlIgnoreAttribute keeps the flag out of the XML as an element of its own; only the
            ' paired A1471-2 value element can appear.
            Return Me.q050510Nota10A14712FieldSpecified
        End Get
        Set
            ' Setting this to False on an object that was read from XML drops the element the next
            ' time it is written, but the stored amount stays in memory.
            Me.q050510Nota10A14712FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1471-3")>  _
    Public Property Q050510Nota10A14713() As Decimal
        Get
            ' Because Decimal is a value type, the caller gets its own copy, and changing that
            ' copy does not change the stored field.
            Return Me.q050510Nota10A14713Field
        End Get
        Set
            ' The element name comes from the XmlElementAttribute string, not from the property
            ' name, so renaming the property keeps the XML the same, while editing the string
            ' stops existing documents from filling this value.
            Me.q050510Nota10A14713Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14713Specified() As Boolean
        Get
            Return Me.q050510Nota10A14713FieldSpecified
        End Get
        Set
            ' With the flag True and the value left at 0, the element is written as "0"; with the
            ' flag False it is not written at all.
            Me.q050510Nota10A14713FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1471-4")>  _
    Public Property Q050510Nota10A14714() As Decimal
        Get
            ' No other member reads this value, so item 4 has no effect on the "-soma" item or on
            ' item 10 of the group.
            Return Me.q050510Nota10A14714Field
        End Get
        Set
            ' Values outside Decimal's range of about ±7.9×10^28 can never reach this setter from
            ' XML, because parsing fails first.
            Me.q050510Nota10A14714Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14714Specified() As Boolean
        Get
            Return Me.q050510Nota10A14714FieldSpecified
        End Get
        Set
            ' Flag for A1471-4; it is independent of every other flag, so any subset of the
            ' group's elements can be written.
            Me.q050510Nota10A14714FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1471-5")>  _
    Public Property Q050510Nota10A14715() As Decimal
        Get
            ' Read-only access with no side effects; calling it does not mark the element as
            ' present.
            Return Me.q050510Nota10A14715Field
        End Get
        Set
            ' Plain store; assigning the same amount twice has the same effect as assigning it
            ' once.
            Me.q050510Nota10A14715Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14715Specified() As Boolean
        Get
            Return Me.q050510Nota10A14715FieldSpecified
        End Get
        Set
            ' Clearing this flag is the way to leave A1471-5 out of the output; setting the value
            ' to 0 does not remove the element.
            Me.q050510Nota10A14715FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1471-6")>  _
    Public Property Q050510Nota10A14716() As Decimal
        Get
            ' The getter's result does not depend on the flag, so reading a value whose element
            ' was absent returns the field's current content, not an error.
            Return Me.q050510Nota10A14716Field
        End Get
        Set
            ' The setter runs once for each element found during deserialization; a document that
            ' repeats the element leaves the last value read here. Parsing checks nothing against
            ' the other items.
            Me.q050510Nota10A14716Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14716Specified() As Boolean
        Get
            Return Me.q050510Nota10A14716FieldSpecified
        End Get
        Set
            ' A True flag read after deserialization shows that A1471-6 was present in the XML,
            ' even when its amount is 0.
            Me.q050510Nota10A14716FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1471-7")>  _
    Public Property Q050510Nota10A14717() As Decimal
        Get
            ' Item 7 of group A1471, returned exactly as stored, including trailing zeros in the
            ' scale.
            Return Me.q050510Nota10A14717Field
        End Get
        Set
            ' Negative amounts such as -3.25 are stored and written with a leading minus sign;
            ' nothing here rejects them.
            Me.q050510Nota10A14717Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14717Specified() As Boolean
        Get
            Return Me.q050510Nota10A14717FieldSpecified
        End Get
        Set
            ' Kept separate from the value so that a writer can tell "not supplied" apart from a
            ' supplied zero.
            Me.q050510Nota10A14717FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1471-8")>  _
    Public Property Q050510Nota10A14718() As Decimal
        Get
            ' Last numbered item before the "-soma" element of group A1471.
            Return Me.q050510Nota10A14718Field
        End Get
        Set
            ' Changing item 8 does not update the "-soma" amount that follows; the two are stored
            ' in unrelated fields.
            Me.q050510Nota10A14718Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14718Specified() As Boolean
        Get
            Return Me.q050510Nota10A14718FieldSpecified
        End Get
        Set
            ' Setting this True while the value is still at its default writes the element with
            ' the default amount.
            Me.q050510Nota10A14718FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1471-9-soma")>  _
    Public Property Q050510Nota10A14719soma() As Decimal
        Get
            ' The "-soma" amount is stored and returned like its siblings; nothing here adds up
            ' items 1 to 8, so it equals 10 + 20 + 30 = 60 only if 60 is assigned here.
            Return Me.q050510Nota10A14719somaField
        End Get
        Set
            ' If items 1 to 8 change after this is set, the value here stays the same until it is
            ' assigned again.
            Me.q050510Nota10A14719somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14719somaSpecified() As Boolean
        Get
            ' The "-soma" element has its own flag, so it can be written while items 1 to 8 are
            ' left out, or the other way round.
            Return Me.q050510Nota10A14719somaFieldSpecified
        End Get
        Set
            ' Deserialization sets this to True only when the "-soma" element appears in the
            ' input, no matter which sibling items appeared.
            Me.q050510Nota10A14719somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1471-10")>  _
    Public Property Q050510Nota10A147110() As Decimal
        Get
            ' Item 10 comes after the "-soma" item in the group and, like it, is not tied to any
            ' other value.
            Return Me.q050510Nota10A147110Field
        End Get
        Set
            ' Stores item 10 of group A1471 as given; the serializer passes the parsed amount here
            ' during reading.
            Me.q050510Nota10A147110Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A147110Specified() As Boolean
        Get
            ' Flag for item 10; False leaves Q05-0510-Nota10-A1471-10 out of the written XML.
            Return Me.q050510Nota10A147110FieldSpecified
        End Get
        Set
            ' Must be set along with the value for a filled-in item 10 to reach the output.
            Me.q050510Nota10A147110FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1472-1")>  _
    Public Property Q050510Nota10A14721() As Decimal
        Get
            ' First item of group A1472, which has the same ten-element layout as A1471 with its
            ' own fields.
            Return Me.q050510Nota10A14721Field
        End Get
        Set
            ' Writes only this group's field; the same-numbered item of group A1471 is unaffected.
            Me.q050510Nota10A14721Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14721Specified() As Boolean
        Get
            ' Controls only Q05-0510-Nota10-A1472-1; the A1471 flags do not decide whether it is
            ' written.
            Return Me.q050510Nota10A14721FieldSpecified
        End Get
        Set
            ' Left False, the element is omitted even if the amount above was set.
            Me.q050510Nota10A14721FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1472-2")>  _
    Public Property Q050510Nota10A14722() As Decimal
        Get
            ' Returns the amount parsed from Q05-0510-Nota10-A1472-2, or whatever was assigned
            ' last.
            Return Me.q050510Nota10A14722Field
        End Get
        Set
            Me.q050510Nota10A14722Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14722Specified() As Boolean
        Get
            ' The serializer consults this getter while writing, once per object, before touching
            ' the value getter.
            Return Me.q050510Nota10A14722FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14722FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1472-3")>  _
    Public Property Q050510Nota10A14723() As Decimal
        Get
            ' Amount of item 3 in group A1472; invariant formatting means "0.5" round-trips to 0.5
            ' in any culture.
            Return Me.q050510Nota10A14723Field
        End Get
        Set
            Me.q050510Nota10A14723Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14723Specified() As Boolean
        Get
            ' Presence flag for A1472-3; False on a freshly read object means the element was
            ' absent.
            Return Me.q050510Nota10A14723FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14723FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1472-4")>  _
    Public Property Q050510Nota10A14724() As Decimal
        Get
            ' Item 4 value; reading it never raises an error, whatever the flag says.
            Return Me.q050510Nota10A14724Field
        End Get
        Set
            Me.q050510Nota10A14724Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14724Specified() As Boolean
        Get
            ' Ties the output of A1472-4 to an explicit True, separate from the stored amount.
            Return Me.q050510Nota10A14724FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14724FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1472-5")>  _
    Public Property Q050510Nota10A14725() As Decimal
        Get
            ' Returned unchanged; if 7.10 was set, the XML shows "7.10", not "7.1".
            Return Me.q050510Nota10A14725Field
        End Get
        Set
            Me.q050510Nota10A14725Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14725Specified() As Boolean
        Get
            ' Flag for A1472-5, set by the serializer when it reads that element.
            Return Me.q050510Nota10A14725FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14725FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1472-6")>  _
    Public Property Q050510Nota10A14726() As Decimal
        Get
            ' Item 6 amount, shared by nothing else in this group.
            Return Me.q050510Nota10A14726Field
        End Get
        Set
            Me.q050510Nota10A14726Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14726Specified() As Boolean
        Get
            ' When this is False, item 6 is absent from the output, however its value was reached.
            Return Me.q050510Nota10A14726FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14726FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1472-7")>  _
    Public Property Q050510Nota10A14727() As Decimal
        Get
            ' Item 7 amount of group A1472, with no bounds applied.
            Return Me.q050510Nota10A14727Field
        End Get
        Set
            Me.q050510Nota10A14727Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14727Specified() As Boolean
        Get
            ' Only a True value here puts Q05-0510-Nota10-A1472-7 into the XML.
            Return Me.q050510Nota10A14727FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14727FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1472-8")>  _
    Public Property Q050510Nota10A14728() As Decimal
        Get
            ' Last numbered item of A1472 before its "-soma" element.
            Return Me.q050510Nota10A14728Field
        End Get
        Set
            Me.q050510Nota10A14728Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14728Specified() As Boolean
        Get
            ' Independent of the "-soma" flag that follows, so item 8 can be present without it.
            Return Me.q050510Nota10A14728FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14728FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1472-9-soma")>  _
    Public Property Q050510Nota10A14729soma() As Decimal
        Get
            ' Group A1472's "-soma" amount, stored as given and never computed from items 1 to 8.
            Return Me.q050510Nota10A14729somaField
        End Get
        Set
            ' After editing items 1 to 8, this stays at its earlier value unless the caller
            ' assigns it again.
            Me.q050510Nota10A14729somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14729somaSpecified() As Boolean
        Get
            ' A "-soma" element present in the input sets this True even when the items it might
            ' relate to are absent.
            Return Me.q050510Nota10A14729somaFieldSpecified
        End Get
        Set
            ' Clear this flag to leave the A1472 "-soma" element out of the output while keeping
            ' the amount in memory.
            Me.q050510Nota10A14729somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1472-10")>  _
    Public Property Q050510Nota10A147210() As Decimal
        Get
            ' Item 10 of A1472, written after the "-soma" element and independent of it.
            Return Me.q050510Nota10A147210Field
        End Get
        Set
            Me.q050510Nota10A147210Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A147210Specified() As Boolean
        Get
            ' Flag for A1472-10, following the same omit-when-False rule as every pair in this
            ' class.
            Return Me.q050510Nota10A147210FieldSpecified
        End Get
        Set
            Me.q050510Nota10A147210FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1473-1")>  _
    Public Property Q050510Nota10A14731() As Decimal
        Get
            ' Group A1473 starts here with the same layout: items 1 to 8, a "-soma" item, then
            ' item 10.
            Return Me.q050510Nota10A14731Field
        End Get
        Set
            Me.q050510Nota10A14731Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14731Specified() As Boolean
        Get
            ' True only if the A1473-1 element was read or the flag was set by hand.
            Return Me.q050510Nota10A14731FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14731FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1473-2")>  _
    Public Property Q050510Nota10A14732() As Decimal
        Get
            ' Item 2 of A1473, unchanged from the last assignment or read.
            Return Me.q050510Nota10A14732Field
        End Get
        Set
            Me.q050510Nota10A14732Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14732Specified() As Boolean
        Get
            ' False keeps Q05-0510-Nota10-A1473-2 out of the written XML.
            Return Me.q050510Nota10A14732FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14732FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1473-3")>  _
    Public Property Q050510Nota10A14733() As Decimal
        Get
            ' Item 3 amount; as with every value here, a read of "abc" fails before reaching the
            ' setter.
            Return Me.q050510Nota10A14733Field
        End Get
        Set
            Me.q050510Nota10A14733Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14733Specified() As Boolean
        Get
            Return Me.q050510Nota10A14733FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14733FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1473-4")>  _
    Public Property Q050510Nota10A14734() As Decimal
        Get
            ' Item 4 of group A1473, returned without conversion.
            Return Me.q050510Nota10A14734Field
        End Get
        Set
            Me.q050510Nota10A14734Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14734Specified() As Boolean
        Get
            Return Me.q050510Nota10A14734FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14734FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1473-5")>  _
    Public Property Q050510Nota10A14735() As Decimal
        Get
            ' Item 5 of A1473; the scale is kept, so 5.000 stays 5.000.
            Return Me.q050510Nota10A14735Field
        End Get
        Set
            Me.q050510Nota10A14735Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14735Specified() As Boolean
        Get
            Return Me.q050510Nota10A14735FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14735FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1473-6")>  _
    Public Property Q050510Nota10A14736() As Decimal
        Get
            ' Item 6 of A1473, stored in its own backing field.
            Return Me.q050510Nota10A14736Field
        End Get
        Set
            Me.q050510Nota10A14736Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14736Specified() As Boolean
        Get
            Return Me.q050510Nota10A14736FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14736FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1473-7")>  _
    Public Property Q050510Nota10A14737() As Decimal
        Get
            ' Item 7 of A1473, with no link to items 1 to 6.
            Return Me.q050510Nota10A14737Field
        End Get
        Set
            Me.q050510Nota10A14737Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14737Specified() As Boolean
        Get
            Return Me.q050510Nota10A14737FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14737FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1473-8")>  _
    Public Property Q050510Nota10A14738() As Decimal
        Get
            ' Item 8 of A1473, the last one before the group's "-soma" element.
            Return Me.q050510Nota10A14738Field
        End Get
        Set
            Me.q050510Nota10A14738Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14738Specified() As Boolean
        Get
            Return Me.q050510Nota10A14738FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14738FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1473-9-soma")>  _
    Public Property Q050510Nota10A14739soma() As Decimal
        Get
            ' The A1473 "-soma" amount; it holds only what was assigned or read, so 1.5 + 2.5
            ' becomes 4 only if 4 is stored.
            Return Me.q050510Nota10A14739somaField
        End Get
        Set
            ' No recalculation happens on assignment; stale sums are possible if items change
            ' later.
            Me.q050510Nota10A14739somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14739somaSpecified() As Boolean
        Get
            ' Separate presence flag, so the A1473 "-soma" element is written only when this is
            ' True.
            Return Me.q050510Nota10A14739somaFieldSpecified
        End Get
        Set
            Me.q050510Nota10A14739somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1473-10")>  _
    Public Property Q050510Nota10A147310() As Decimal
        Get
            ' Item 10 of A1473, after the "-soma" element.
            Return Me.q050510Nota10A147310Field
        End Get
        Set
            Me.q050510Nota10A147310Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A147310Specified() As Boolean
        Get
            ' Flag for A1473-10; set it True alongside the value to include the element.
            Return Me.q050510Nota10A147310FieldSpecified
        End Get
        Set
            Me.q050510Nota10A147310FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1474-1")>  _
    Public Property Q050510Nota10A14741() As Decimal
        Get
            ' Group A1474 begins; its fields are distinct from those of A1473 even though the item
            ' numbers repeat.
            Return Me.q050510Nota10A14741Field
        End Get
        Set
            Me.q050510Nota10A14741Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14741Specified() As Boolean
        Get
            ' Presence flag for A1474-1, filled in by the serializer on read.
            Return Me.q050510Nota10A14741FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14741FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1474-2")>  _
    Public Property Q050510Nota10A14742() As Decimal
        Get
            ' Item 2 of A1474, returned exactly as stored.
            Return Me.q050510Nota10A14742Field
        End Get
        Set
            Me.q050510Nota10A14742Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14742Specified() As Boolean
        Get
            Return Me.q050510Nota10A14742FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14742FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1474-3")>  _
    Public Property Q050510Nota10A14743() As Decimal
        Get
            ' Item 3 of A1474; zero is a valid stored amount and is written only if the flag is
            ' True.
            Return Me.q050510Nota10A14743Field
        End Get
        Set
            Me.q050510Nota10A14743Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14743Specified() As Boolean
        Get
            Return Me.q050510Nota10A14743FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14743FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1474-4")>  _
    Public Property Q050510Nota10A14744() As Decimal
        Get
            ' Item 4 of A1474 with no validation.
            Return Me.q050510Nota10A14744Field
        End Get
        Set
            Me.q050510Nota10A14744Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14744Specified() As Boolean
        Get
            Return Me.q050510Nota10A14744FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14744FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1474-5")>  _
    Public Property Q050510Nota10A14745() As Decimal
        Get
            ' Item 5 of A1474; -0.01 is kept and written as "-0.01".
            Return Me.q050510Nota10A14745Field
        End Get
        Set
            Me.q050510Nota10A14745Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14745Specified() As Boolean
        Get
            Return Me.q050510Nota10A14745FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14745FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1474-6")>  _
    Public Property Q050510Nota10A14746() As Decimal
        Get
            ' Item 6 of A1474, in its own backing field.
            Return Me.q050510Nota10A14746Field
        End Get
        Set
            Me.q050510Nota10A14746Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14746Specified() As Boolean
        Get
            Return Me.q050510Nota10A14746FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14746FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1474-7")>  _
    Public Property Q050510Nota10A14747() As Decimal
        Get
            ' Item 7 of A1474, read through by the serializer only when its flag is True.
            Return Me.q050510Nota10A14747Field
        End Get
        Set
            Me.q050510Nota10A14747Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14747Specified() As Boolean
        Get
            Return Me.q050510Nota10A14747FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14747FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1474-8")>  _
    Public Property Q050510Nota10A14748() As Decimal
        Get
            ' Item 8 of A1474, last before the "-soma" element.
            Return Me.q050510Nota10A14748Field
        End Get
        Set
            Me.q050510Nota10A14748Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14748Specified() As Boolean
        Get
            Return Me.q050510Nota10A14748FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14748FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1474-9-soma")>  _
    Public Property Q050510Nota10A14749soma() As Decimal
        Get
            ' A1474's "-soma" amount, never derived from items 1 to 8 here.
            Return Me.q050510Nota10A14749somaField
        End Get
        Set
            ' The caller must reassign this after changing any item if the two are to stay
            ' consistent.
            Me.q050510Nota10A14749somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14749somaSpecified() As Boolean
        Get
            ' Flag for the A1474 "-soma" element, separate from every item flag.
            Return Me.q050510Nota10A14749somaFieldSpecified
        End Get
        Set
            Me.q050510Nota10A14749somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1474-10")>  _
    Public Property Q050510Nota10A147410() As Decimal
        Get
            ' Item 10 of A1474, independent of the "-soma" value before it.
            Return Me.q050510Nota10A147410Field
        End Get
        Set
            Me.q050510Nota10A147410Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A147410Specified() As Boolean
        Get
            ' False omits Q05-0510-Nota10-A1474-10 from the output.
            Return Me.q050510Nota10A147410FieldSpecified
        End Get
        Set
            Me.q050510Nota10A147410FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1475-1")>  _
    Public Property Q050510Nota10A14751() As Decimal
        Get
            ' Group A1475 begins with the same ten-element layout.
            Return Me.q050510Nota10A14751Field
        End Get
        Set
            Me.q050510Nota10A14751Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14751Specified() As Boolean
        Get
            ' Presence flag for A1475-1; a new read sets it True only for elements actually found.
            Return Me.q050510Nota10A14751FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14751FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1475-2")>  _
    Public Property Q050510Nota10A14752() As Decimal
        Get
            Return Me.q050510Nota10A14752Field
        End Get
        Set
            Me.q050510Nota10A14752Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14752Specified() As Boolean
        Get
            Return Me.q050510Nota10A14752FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14752FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1475-3")>  _
    Public Property Q050510Nota10A14753() As Decimal
        Get
            ' Item 3 of A1475, returned as stored.
            Return Me.q050510Nota10A14753Field
        End Get
        Set
            Me.q050510Nota10A14753Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14753Specified() As Boolean
        Get
            Return Me.q050510Nota10A14753FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14753FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1475-4")>  _
    Public Property Q050510Nota10A14754() As Decimal
        Get
            Return Me.q050510Nota10A14754Field
        End Get
        Set
            Me.q050510Nota10A14754Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14754Specified() As Boolean
        Get
            Return Me.q050510Nota10A14754FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14754FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1475-5")>  _
    Public Property Q050510Nota10A14755() As Decimal
        Get
            ' Item 5 of A1475; "250" read from XML gives 250 with scale zero.
            Return Me.q050510Nota10A14755Field
        End Get
        Set
            Me.q050510Nota10A14755Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14755Specified() As Boolean
        Get
            Return Me.q050510Nota10A14755FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14755FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1475-6")>  _
    Public Property Q050510Nota10A14756() As Decimal
        Get
            Return Me.q050510Nota10A14756Field
        End Get
        Set
            Me.q050510Nota10A14756Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14756Specified() As Boolean
        Get
            Return Me.q050510Nota10A14756FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14756FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1475-7")>  _
    Public Property Q050510Nota10A14757() As Decimal
        Get
            ' Item 7 of A1475, with no link to the other items.
            Return Me.q050510Nota10A14757Field
        End Get
        Set
            Me.q050510Nota10A14757Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14757Specified() As Boolean
        Get
            Return Me.q050510Nota10A14757FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14757FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1475-8")>  _
    Public Property Q050510Nota10A14758() As Decimal
        Get
            Return Me.q050510Nota10A14758Field
        End Get
        Set
            Me.q050510Nota10A14758Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14758Specified() As Boolean
        Get
            Return Me.q050510Nota10A14758FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14758FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1475-9-soma")>  _
    Public Property Q050510Nota10A14759soma() As Decimal
        Get
            ' A1475's "-soma" amount; this class stores it and never checks it against items 1 to
            ' 8.
            Return Me.q050510Nota10A14759somaField
        End Get
        Set
            ' Assigning here does not change, and is not changed by, any item in the group.
            Me.q050510Nota10A14759somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14759somaSpecified() As Boolean
        Get
            ' The "-soma" flag follows the same omit-when-False rule as the numbered items.
            Return Me.q050510Nota10A14759somaFieldSpecified
        End Get
        Set
            Me.q050510Nota10A14759somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1475-10")>  _
    Public Property Q050510Nota10A147510() As Decimal
        Get
            ' Item 10 of A1475, written after the "-soma" element.
            Return Me.q050510Nota10A147510Field
        End Get
        Set
            Me.q050510Nota10A147510Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A147510Specified() As Boolean
        Get
            ' Flag for A1475-10; it must be True for the value to be written.
            Return Me.q050510Nota10A147510FieldSpecified
        End Get
        Set
            Me.q050510Nota10A147510FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1476-1")>  _
    Public Property Q050510Nota10A14761() As Decimal
        Get
            ' Group A1476 begins, the last full group of ten elements.
            Return Me.q050510Nota10A14761Field
        End Get
        Set
            Me.q050510Nota10A14761Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14761Specified() As Boolean
        Get
            ' Presence flag for A1476-1, set on read and checked on write.
            Return Me.q050510Nota10A14761FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14761FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1476-2")>  _
    Public Property Q050510Nota10A14762() As Decimal
        Get
            Return Me.q050510Nota10A14762Field
        End Get
        Set
            Me.q050510Nota10A14762Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14762Specified() As Boolean
        Get
            Return Me.q050510Nota10A14762FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14762FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1476-3")>  _
    Public Property Q050510Nota10A14763() As Decimal
        Get
            ' Item 3 of A1476, returned unchanged.
            Return Me.q050510Nota10A14763Field
        End Get
        Set
            Me.q050510Nota10A14763Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14763Specified() As Boolean
        Get
            Return Me.q050510Nota10A14763FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14763FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1476-4")>  _
    Public Property Q050510Nota10A14764() As Decimal
        Get
            Return Me.q050510Nota10A14764Field
        End Get
        Set
            Me.q050510Nota10A14764Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14764Specified() As Boolean
        Get
            Return Me.q050510Nota10A14764FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14764FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1476-5")>  _
    Public Property Q050510Nota10A14765() As Decimal
        Get
            ' Item 5 of A1476; any Decimal that parsed is kept at full precision.
            Return Me.q050510Nota10A14765Field
        End Get
        Set
            Me.q050510Nota10A14765Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14765Specified() As Boolean
        Get
            Return Me.q050510Nota10A14765FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14765FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1476-6")>  _
    Public Property Q050510Nota10A14766() As Decimal
        Get
            Return Me.q050510Nota10A14766Field
        End Get
        Set
            Me.q050510Nota10A14766Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14766Specified() As Boolean
        Get
            Return Me.q050510Nota10A14766FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14766FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1476-7")>  _
    Public Property Q050510Nota10A14767() As Decimal
        Get
            ' Item 7 of A1476, stored on its own.
            Return Me.q050510Nota10A14767Field
        End Get
        Set
            Me.q050510Nota10A14767Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14767Specified() As Boolean
        Get
            Return Me.q050510Nota10A14767FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14767FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1476-8")>  _
    Public Property Q050510Nota10A14768() As Decimal
        Get
            Return Me.q050510Nota10A14768Field
        End Get
        Set
            Me.q050510Nota10A14768Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14768Specified() As Boolean
        Get
            Return Me.q050510Nota10A14768FieldSpecified
        End Get
        Set
            Me.q050510Nota10A14768FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1476-9-soma")>  _
    Public Property Q050510Nota10A14769soma() As Decimal
        Get
            ' A1476's "-soma" amount, held as given with no summing here.
            Return Me.q050510Nota10A14769somaField
        End Get
        Set
            ' Later edits to A1476 items leave this value unchanged.
            Me.q050510Nota10A14769somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14769somaSpecified() As Boolean
        Get
            ' Independent flag for the A1476 "-soma" element.
            Return Me.q050510Nota10A14769somaFieldSpecified
        End Get
        Set
            Me.q050510Nota10A14769somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1476-10")>  _
    Public Property Q050510Nota10A147610() As Decimal
        Get
            ' Item 10 of A1476, the last member of that group.
            Return Me.q050510Nota10A147610Field
        End Get
        Set
            Me.q050510Nota10A147610Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A147610Specified() As Boolean
        Get
            ' False leaves Q05-0510-Nota10-A1476-10 out of the output.
            Return Me.q050510Nota10A147610FieldSpecified
        End Get
        Set
            Me.q050510Nota10A147610FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1477-1")>  _
    Public Property Q050510Nota10A14771() As Decimal
        Get
            ' A1477-1 is the only A1477 element in this class; it has no "-soma" or item 10
            ' companions.
            Return Me.q050510Nota10A14771Field
        End Get
        Set
            ' Stored as given, like every other value here, with no link to the A1476 group.
            Me.q050510Nota10A14771Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050510Nota10A14771Specified() As Boolean
        Get
            ' Flag for A1477-1; False, for instance on an object read from XML that lacked the
            ' element, keeps it out of the output.
            Return Me.q050510Nota10A14771FieldSpecified
        End Get
        Set
            ' Set to True together with the value so that Q05-0510-Nota10-A1477-1 is written.
            Me.q050510Nota10A14771FieldSpecified = value
        End Set
    End Property
    
End Class
