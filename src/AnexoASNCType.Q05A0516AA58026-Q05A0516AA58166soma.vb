' Carries a block of Decimal entries of AnexoASNCType for XmlSerializer. Each entry sits in a
' plain backing field and is mapped to a fixed hyphenated element name by its XmlElement
' attribute. Beside most values sits an XmlIgnore Boolean that the serializer reads, by the
' name-plus-Specified convention, to decide whether that element is written, and that it sets to
' True when the element is read. Values and flags are separate fields with no link in code, so
' assigning a value leaves its flag unchanged and code building a document has to set both.
' Nothing here validates, rounds or computes, and members named with soma hold whatever number
' they are given.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML as an element of its own. XmlSerializer still reads
    ''' it, by the name-plus-Specified convention, to decide whether the Q05A0516AA58026 member is
    ''' written, and it sets the flag to True when reading finds that member.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58026Specified() As Boolean
        Get
            ' Returns only the stored flag and does not infer it from the value. A value of 0 with
            ' this True is still written as an element holding 0.
            Return Me.q05A0516AA58026FieldSpecified
        End Get
        Set
            ' Writing False hides the element from output but keeps the stored number, so setting
            ' True again later writes the old value once more.
            Me.q05A0516AA58026FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5802-7-soma")>  _
    Public Property Q05A0516AA58027soma() As Decimal
        Get
            ' The attribute, not the property name, fixes the XML name: Q05A0516AA58027soma maps
            ' to Q05A-0516A-A5802-7-soma. Renaming the property leaves documents unchanged, while
            ' editing the string stops existing documents from filling this member.
            Return Me.q05A0516AA58027somaField
        End Get
        Set
            ' Stored exactly as given. Nothing recalculates it from the -1, -2 or -3 entries of
            ' group 02, so any relation between those numbers has to be kept by the code that
            ' assigns them.
            Me.q05A0516AA58027somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58027somaSpecified() As Boolean
        Get
            ' With False the serializer omits the Q05A-0516A-A5802-7-soma element entirely, rather
            ' than writing it as an empty or zero element.
            Return Me.q05A0516AA58027somaFieldSpecified
        End Get
        Set
            ' The Q05A0516AA58027soma setter never touches this flag, so assigning the value alone
            ' produces no output until this is set True. The two can be set in either order.
            Me.q05A0516AA58027somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5803-1")>  _
    Public Property Q05A0516AA58031() As Decimal
        Get
            ' Element Q05A-0516A-A5803-1. The AA inside the property name is split across two
            ' hyphenated segments, 0516A and A5803, so a search in XML text has to use the
            ' hyphenated form.
            Return Me.q05A0516AA58031Field
        End Get
        Set
            ' Accepts any Decimal, negative and zero included, with no range check or rounding,
            ' and keeps the full precision of the assigned value.
            Me.q05A0516AA58031Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58031Specified() As Boolean
        Get
            ' After Deserialize this is True only when Q05A-0516A-A5803-1 appeared in the input.
            ' For an absent element the serializer calls neither setter, so value and flag keep
            ' what the constructor left.
            Return Me.q05A0516AA58031FieldSpecified
        End Get
        Set
            ' Example: with the value 150.25 and this set True, the output holds
            ' <Q05A-0516A-A5803-1>150.25</Q05A-0516A-A5803-1>. With False, no element appears for
            ' this entry.
            Me.q05A0516AA58031FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5803-2")>  _
    Public Property Q05A0516AA58032() As Decimal
        Get
            ' XmlSerializer formats the Decimal with invariant culture, so the separator is a
            ' period whatever the thread culture: 1234.5 is written as 1234.5, never 1234,5.
            Return Me.q05A0516AA58032Field
        End Get
        Set
            ' Under Option Strict Off a caller may assign a Double or String here. The conversion
            ' runs at run time at the caller's assignment, and a non-numeric string fails there
            ' with InvalidCastException.
            Me.q05A0516AA58032Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58032Specified() As Boolean
        Get
            ' On reading, element text that does not parse as a decimal, an empty element
            ' included, makes Deserialize throw InvalidOperationException rather than leaving this
            ' flag False.
            Return Me.q05A0516AA58032FieldSpecified
        End Get
        Set
            ' Gates only Q05A-0516A-A5803-2. The other entries of group 03 are written or skipped
            ' by their own flags.
            Me.q05A0516AA58032FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5803-3")>  _
    Public Property Q05A0516AA58033() As Decimal
        Get
            ' Group 03 has entries 1, 2, 3 and 7-soma and no 6, while groups 04, 05, 06 and 12 to
            ' 15 add a 6. This getter serves element Q05A-0516A-A5803-3.
            Return Me.q05A0516AA58033Field
        End Get
        Set
            ' A plain field write with no event or validation, so a change is seen only the next
            ' time the object is serialized.
            Me.q05A0516AA58033Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58033Specified() As Boolean
        Get
            Return Me.q05A0516AA58033FieldSpecified
        End Get
        Set
            ' Leaving this False drops Q05A-0516A-A5803-3 from the output even when the stored
            ' value is nonzero.
            Me.q05A0516AA58033FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5803-7-soma")>  _
    Public Property Q05A0516AA58037soma() As Decimal
        Get
            ' Returns the stored Q05A-0516A-A5803-7-soma number. It equals the total of entries
            ' 5803-1 to 5803-3 only if the assigning code made it so.
            Return Me.q05A0516AA58037somaField
        End Get
        Set
            ' Overwrites any value read by Deserialize while the flag keeps its read state, so a
            ' value replaced after loading is written back under the same element.
            Me.q05A0516AA58037somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58037somaSpecified() As Boolean
        Get
            ' Decides output of Q05A-0516A-A5803-7-soma alone. Hiding it does not hide the entries
            ' of group 03 it is named after.
            Return Me.q05A0516AA58037somaFieldSpecified
        End Get
        Set
            Me.q05A0516AA58037somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5804-1")>  _
    Public Property Q05A0516AA58041() As Decimal
        Get
            ' Maps to Q05A-0516A-A5804-1, the first entry of group 04, which has five entries: 1,
            ' 2, 3, 6 and 7-soma.
            Return Me.q05A0516AA58041Field
        End Get
        Set
            ' Zero is a valid stored value here. Whether it appears in the XML depends only on
            ' Q05A0516AA58041Specified, not on the number.
            Me.q05A0516AA58041Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58041Specified() As Boolean
        Get
            ' An object just read shows True here for each element that was in the input, which
            ' lets a load-and-save round trip reproduce which elements existed.
            Return Me.q05A0516AA58041FieldSpecified
        End Get
        Set
            Me.q05A0516AA58041FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5804-2")>  _
    Public Property Q05A0516AA58042() As Decimal
        Get
            ' Element Q05A-0516A-A5804-2. Hyphens go after Q05A, after 0516A, after A5804 and
            ' before the final 2.
            Return Me.q05A0516AA58042Field
        End Get
        Set
            ' Decimal keeps trailing zeros, so assigning 10.50 and assigning 10.5 are written as
            ' 10.50 and 10.5 even though the two compare equal.
            Me.q05A0516AA58042Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58042Specified() As Boolean
        Get
            ' The serializer reads this while writing, so changing it after a document has been
            ' produced does not alter that document.
            Return Me.q05A0516AA58042FieldSpecified
        End Get
        Set
            Me.q05A0516AA58042FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5804-3")>  _
    Public Property Q05A0516AA58043() As Decimal
        Get
            ' Maps to Q05A-0516A-A5804-3. Decimal is a value type, so the caller gets a copy and
            ' cannot change the stored field through the returned value.
            Return Me.q05A0516AA58043Field
        End Get
        Set
            Me.q05A0516AA58043Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58043Specified() As Boolean
        Get
            Return Me.q05A0516AA58043FieldSpecified
        End Get
        Set
            ' Clearing this after a load removes Q05A-0516A-A5804-3 from the next output while
            ' keeping the number available to code.
            Me.q05A0516AA58043FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5804-6")>  _
    Public Property Q05A0516AA58046() As Decimal
        Get
            ' Entry 6 of group 04, element Q05A-0516A-A5804-6, placed between 5804-3 and
            ' 5804-7-soma in declaration order.
            Return Me.q05A0516AA58046Field
        End Get
        Set
            Me.q05A0516AA58046Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58046Specified() As Boolean
        Get
            ' Reading sets this True even when the element holds 0, so a zero that was present and
            ' an element that was absent stay distinguishable.
            Return Me.q05A0516AA58046FieldSpecified
        End Get
        Set
            Me.q05A0516AA58046FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5804-7-soma")>  _
    Public Property Q05A0516AA58047soma() As Decimal
        Get
            ' Element Q05A-0516A-A5804-7-soma. The getter only returns the field and adds nothing
            ' from 5804-1, -2, -3 or -6.
            Return Me.q05A0516AA58047somaField
        End Get
        Set
            Me.q05A0516AA58047somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58047somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA58047somaFieldSpecified
        End Get
        Set
            ' Independent of every other flag in group 04, so all five have to be True for the
            ' whole group to appear.
            Me.q05A0516AA58047somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5805-1")>  _
    Public Property Q05A0516AA58051() As Decimal
        Get
            ' First entry of group 05, element Q05A-0516A-A5805-1. Groups in this class run from
            ' 02 to 16.
            Return Me.q05A0516AA58051Field
        End Get
        Set
            ' Negative numbers are stored and written as given; for example, -42.10 serializes
            ' with its minus sign and both decimal places.
            Me.q05A0516AA58051Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58051Specified() As Boolean
        Get
            Return Me.q05A0516AA58051FieldSpecified
        End Get
        Set
            ' Only the state at serialization time counts, so setting the flag before or after the
            ' value gives the same output.
            Me.q05A0516AA58051FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5805-2")>  _
    Public Property Q05A0516AA58052() As Decimal
        Get
            ' Maps to Q05A-0516A-A5805-2. The digit after the last hyphen matches the last digit
            ' of the property name.
            Return Me.q05A0516AA58052Field
        End Get
        Set
            Me.q05A0516AA58052Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58052Specified() As Boolean
        Get
            Return Me.q05A0516AA58052FieldSpecified
        End Get
        Set
            Me.q05A0516AA58052FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5805-3")>  _
    Public Property Q05A0516AA58053() As Decimal
        Get
            ' Element Q05A-0516A-A5805-3. If nothing was assigned, the getter returns whatever the
            ' constructor left, and the serializer writes it only when the flag is True.
            Return Me.q05A0516AA58053Field
        End Get
        Set
            Me.q05A0516AA58053Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58053Specified() As Boolean
        Get
            ' Deserialize assigns through the setter below, so any logic added to that setter
            ' would also run while reading.
            Return Me.q05A0516AA58053FieldSpecified
        End Get
        Set
            Me.q05A0516AA58053FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5805-6")>  _
    Public Property Q05A0516AA58056() As Decimal
        Get
            ' Entry 6 of group 05, element Q05A-0516A-A5805-6.
            Return Me.q05A0516AA58056Field
        End Get
        Set
            Me.q05A0516AA58056Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58056Specified() As Boolean
        Get
            ' In this class, entries numbered 6 occur only in groups 04, 05, 06 and 12 to 16. This
            ' flag gates the one in group 05.
            Return Me.q05A0516AA58056FieldSpecified
        End Get
        Set
            Me.q05A0516AA58056FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5805-7-soma")>  _
    Public Property Q05A0516AA58057soma() As Decimal
        Get
            ' Element Q05A-0516A-A5805-7-soma, stored independently of entries 5805-1 to 5805-6.
            Return Me.q05A0516AA58057somaField
        End Get
        Set
            Me.q05A0516AA58057somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58057somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA58057somaFieldSpecified
        End Get
        Set
            ' On an object built in code, this stays as the constructor left it until assigned.
            ' The Q05A-0516A-A5805-7-soma element is written only once it is True.
            Me.q05A0516AA58057somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5806-1")>  _
    Public Property Q05A0516AA58061() As Decimal
        Get
            ' First entry of group 06, element Q05A-0516A-A5806-1.
            Return Me.q05A0516AA58061Field
        End Get
        Set
            ' With Option Strict Off, an Integer such as 100 widens to 100 without loss. A Double
            ' outside the Decimal range fails its run-time conversion with OverflowException at
            ' the caller.
            Me.q05A0516AA58061Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58061Specified() As Boolean
        Get
            ' True after reading only if Q05A-0516A-A5806-1 was present in the input.
            Return Me.q05A0516AA58061FieldSpecified
        End Get
        Set
            Me.q05A0516AA58061FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5806-2")>  _
    Public Property Q05A0516AA58062() As Decimal
        Get
            ' Element Q05A-0516A-A5806-2. The setter and getter add no logic, so reading and
            ' writing preserve the exact Decimal.
            Return Me.q05A0516AA58062Field
        End Get
        Set
            Me.q05A0516AA58062Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58062Specified() As Boolean
        Get
            Return Me.q05A0516AA58062FieldSpecified
        End Get
        Set
            Me.q05A0516AA58062FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5806-3")>  _
    Public Property Q05A0516AA58063() As Decimal
        Get
            ' Element Q05A-0516A-A5806-3.
            Return Me.q05A0516AA58063Field
        End Get
        Set
            Me.q05A0516AA58063Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58063Specified() As Boolean
        Get
            ' When this is False the number is kept but skipped on output, so code reading the
            ' object should check the flag before treating the value as present.
            Return Me.q05A0516AA58063FieldSpecified
        End Get
        Set
            Me.q05A0516AA58063FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5806-6")>  _
    Public Property Q05A0516AA58066() As Decimal
        Get
            ' Element Q05A-0516A-A5806-6, the last entry of group 06 before its soma entry.
            Return Me.q05A0516AA58066Field
        End Get
        Set
            Me.q05A0516AA58066Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58066Specified() As Boolean
        Get
            Return Me.q05A0516AA58066FieldSpecified
        End Get
        Set
            Me.q05A0516AA58066FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5806-7-soma")>  _
    Public Property Q05A0516AA58067soma() As Decimal
        Get
            ' Element Q05A-0516A-A5806-7-soma. It holds only what was assigned or read.
            Return Me.q05A0516AA58067somaField
        End Get
        Set
            Me.q05A0516AA58067somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58067somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA58067somaFieldSpecified
        End Get
        Set
            ' Set True alongside the value when group 06 is filled in code; a value set alone is
            ' silently left out.
            Me.q05A0516AA58067somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5807-1")>  _
    Public Property Q05A0516AA58071() As Decimal
        Get
            ' Group 07 starts here, with element Q05A-0516A-A5807-1. Like groups 03 and 08 to 11,
            ' it has no entry 6.
            Return Me.q05A0516AA58071Field
        End Get
        Set
            Me.q05A0516AA58071Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58071Specified() As Boolean
        Get
            Return Me.q05A0516AA58071FieldSpecified
        End Get
        Set
            Me.q05A0516AA58071FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5807-2")>  _
    Public Property Q05A0516AA58072() As Decimal
        Get
            ' Element Q05A-0516A-A5807-2.
            Return Me.q05A0516AA58072Field
        End Get
        Set
            Me.q05A0516AA58072Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58072Specified() As Boolean
        Get
            Return Me.q05A0516AA58072FieldSpecified
        End Get
        Set
            Me.q05A0516AA58072FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5807-3")>  _
    Public Property Q05A0516AA58073() As Decimal
        Get
            ' Element Q05A-0516A-A5807-3, the last plain entry of group 07.
            Return Me.q05A0516AA58073Field
        End Get
        Set
            Me.q05A0516AA58073Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58073Specified() As Boolean
        Get
            Return Me.q05A0516AA58073FieldSpecified
        End Get
        Set
            Me.q05A0516AA58073FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5807-7-soma")>  _
    Public Property Q05A0516AA58077soma() As Decimal
        Get
            ' Element Q05A-0516A-A5807-7-soma. In group 07 the soma entry follows 5807-3 directly,
            ' because this group has no entry 6.
            Return Me.q05A0516AA58077somaField
        End Get
        Set
            Me.q05A0516AA58077somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58077somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA58077somaFieldSpecified
        End Get
        Set
            ' Clearing this suppresses only Q05A-0516A-A5807-7-soma; entries 5807-1 to -3 keep
            ' their own flags.
            Me.q05A0516AA58077somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5808-1")>  _
    Public Property Q05A0516AA58081() As Decimal
        Get
            ' Group 08 begins with element Q05A-0516A-A5808-1.
            Return Me.q05A0516AA58081Field
        End Get
        Set
            ' The incoming value replaces the field outright; no previous value is kept or
            ' compared.
            Me.q05A0516AA58081Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58081Specified() As Boolean
        Get
            Return Me.q05A0516AA58081FieldSpecified
        End Get
        Set
            Me.q05A0516AA58081FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5808-2")>  _
    Public Property Q05A0516AA58082() As Decimal
        Get
            ' Element Q05A-0516A-A5808-2.
            Return Me.q05A0516AA58082Field
        End Get
        Set
            Me.q05A0516AA58082Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58082Specified() As Boolean
        Get
            Return Me.q05A0516AA58082FieldSpecified
        End Get
        Set
            Me.q05A0516AA58082FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5808-3")>  _
    Public Property Q05A0516AA58083() As Decimal
        Get
            ' Element Q05A-0516A-A5808-3.
            Return Me.q05A0516AA58083Field
        End Get
        Set
            Me.q05A0516AA58083Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58083Specified() As Boolean
        Get
            Return Me.q05A0516AA58083FieldSpecified
        End Get
        Set
            Me.q05A0516AA58083FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5808-7-soma")>  _
    Public Property Q05A0516AA58087soma() As Decimal
        Get
            ' Element Q05A-0516A-A5808-7-soma, independent of entries 5808-1 to 5808-3.
            Return Me.q05A0516AA58087somaField
        End Get
        Set
            Me.q05A0516AA58087somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58087somaSpecified() As Boolean
        Get
            ' XmlIgnore keeps this out of the XML, so the flag's own state is never stored in a
            ' document. After a reload it is rebuilt from whether the element appeared.
            Return Me.q05A0516AA58087somaFieldSpecified
        End Get
        Set
            Me.q05A0516AA58087somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5809-1")>  _
    Public Property Q05A0516AA58091() As Decimal
        Get
            ' Group 09 begins with element Q05A-0516A-A5809-1.
            Return Me.q05A0516AA58091Field
        End Get
        Set
            Me.q05A0516AA58091Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58091Specified() As Boolean
        Get
            Return Me.q05A0516AA58091FieldSpecified
        End Get
        Set
            Me.q05A0516AA58091FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5809-2")>  _
    Public Property Q05A0516AA58092() As Decimal
        Get
            ' Element Q05A-0516A-A5809-2.
            Return Me.q05A0516AA58092Field
        End Get
        Set
            Me.q05A0516AA58092Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58092Specified() As Boolean
        Get
            Return Me.q05A0516AA58092FieldSpecified
        End Get
        Set
            Me.q05A0516AA58092FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5809-3")>  _
    Public Property Q05A0516AA58093() As Decimal
        Get
            ' Element Q05A-0516A-A5809-3.
            Return Me.q05A0516AA58093Field
        End Get
        Set
            Me.q05A0516AA58093Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58093Specified() As Boolean
        Get
            Return Me.q05A0516AA58093FieldSpecified
        End Get
        Set
            Me.q05A0516AA58093FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5809-7-soma")>  _
    Public Property Q05A0516AA58097soma() As Decimal
        Get
            ' Element Q05A-0516A-A5809-7-soma.
            Return Me.q05A0516AA58097somaField
        End Get
        Set
            Me.q05A0516AA58097somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58097somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA58097somaFieldSpecified
        End Get
        Set
            ' A soma entry is gated by its own flag like any other, so it can be written while the
            ' entries of its group are hidden, or the other way round.
            Me.q05A0516AA58097somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5810-1")>  _
    Public Property Q05A0516AA58101() As Decimal
        Get
            ' Group 10 begins with element Q05A-0516A-A5810-1. The two-digit group number means
            ' the property reads AA58101 and the element A5810-1.
            Return Me.q05A0516AA58101Field
        End Get
        Set
            Me.q05A0516AA58101Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58101Specified() As Boolean
        Get
            Return Me.q05A0516AA58101FieldSpecified
        End Get
        Set
            Me.q05A0516AA58101FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5810-2")>  _
    Public Property Q05A0516AA58102() As Decimal
        Get
            ' Element Q05A-0516A-A5810-2.
            Return Me.q05A0516AA58102Field
        End Get
        Set
            Me.q05A0516AA58102Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58102Specified() As Boolean
        Get
            Return Me.q05A0516AA58102FieldSpecified
        End Get
        Set
            Me.q05A0516AA58102FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5810-3")>  _
    Public Property Q05A0516AA58103() As Decimal
        Get
            ' Element Q05A-0516A-A5810-3.
            Return Me.q05A0516AA58103Field
        End Get
        Set
            Me.q05A0516AA58103Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58103Specified() As Boolean
        Get
            Return Me.q05A0516AA58103FieldSpecified
        End Get
        Set
            Me.q05A0516AA58103FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5810-7-soma")>  _
    Public Property Q05A0516AA58107soma() As Decimal
        Get
            ' Element Q05A-0516A-A5810-7-soma, held apart from entries 5810-1 to 5810-3.
            Return Me.q05A0516AA58107somaField
        End Get
        Set
            Me.q05A0516AA58107somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58107somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA58107somaFieldSpecified
        End Get
        Set
            Me.q05A0516AA58107somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5811-1")>  _
    Public Property Q05A0516AA58111() As Decimal
        Get
            ' Group 11 begins with element Q05A-0516A-A5811-1.
            Return Me.q05A0516AA58111Field
        End Get
        Set
            Me.q05A0516AA58111Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58111Specified() As Boolean
        Get
            Return Me.q05A0516AA58111FieldSpecified
        End Get
        Set
            Me.q05A0516AA58111FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5811-2")>  _
    Public Property Q05A0516AA58112() As Decimal
        Get
            ' Element Q05A-0516A-A5811-2.
            Return Me.q05A0516AA58112Field
        End Get
        Set
            Me.q05A0516AA58112Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58112Specified() As Boolean
        Get
            Return Me.q05A0516AA58112FieldSpecified
        End Get
        Set
            Me.q05A0516AA58112FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5811-3")>  _
    Public Property Q05A0516AA58113() As Decimal
        Get
            ' Element Q05A-0516A-A5811-3.
            Return Me.q05A0516AA58113Field
        End Get
        Set
            Me.q05A0516AA58113Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58113Specified() As Boolean
        Get
            Return Me.q05A0516AA58113FieldSpecified
        End Get
        Set
            Me.q05A0516AA58113FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5811-7-soma")>  _
    Public Property Q05A0516AA58117soma() As Decimal
        Get
            ' Element Q05A-0516A-A5811-7-soma.
            Return Me.q05A0516AA58117somaField
        End Get
        Set
            Me.q05A0516AA58117somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58117somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA58117somaFieldSpecified
        End Get
        Set
            Me.q05A0516AA58117somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5812-1")>  _
    Public Property Q05A0516AA58121() As Decimal
        Get
            ' Group 12 begins with element Q05A-0516A-A5812-1, and groups 12 to 15 all include an
            ' entry 6.
            Return Me.q05A0516AA58121Field
        End Get
        Set
            Me.q05A0516AA58121Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58121Specified() As Boolean
        Get
            Return Me.q05A0516AA58121FieldSpecified
        End Get
        Set
            Me.q05A0516AA58121FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5812-2")>  _
    Public Property Q05A0516AA58122() As Decimal
        Get
            ' Element Q05A-0516A-A5812-2.
            Return Me.q05A0516AA58122Field
        End Get
        Set
            Me.q05A0516AA58122Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58122Specified() As Boolean
        Get
            Return Me.q05A0516AA58122FieldSpecified
        End Get
        Set
            Me.q05A0516AA58122FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5812-3")>  _
    Public Property Q05A0516AA58123() As Decimal
        Get
            ' Element Q05A-0516A-A5812-3.
            Return Me.q05A0516AA58123Field
        End Get
        Set
            Me.q05A0516AA58123Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58123Specified() As Boolean
        Get
            Return Me.q05A0516AA58123FieldSpecified
        End Get
        Set
            Me.q05A0516AA58123FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5812-6")>  _
    Public Property Q05A0516AA58126() As Decimal
        Get
            ' Element Q05A-0516A-A5812-6.
            Return Me.q05A0516AA58126Field
        End Get
        Set
            Me.q05A0516AA58126Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58126Specified() As Boolean
        Get
            Return Me.q05A0516AA58126FieldSpecified
        End Get
        Set
            Me.q05A0516AA58126FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5812-7-soma")>  _
    Public Property Q05A0516AA58127soma() As Decimal
        Get
            ' Element Q05A-0516A-A5812-7-soma. Like the other soma entries, it is not derived from
            ' its group here.
            Return Me.q05A0516AA58127somaField
        End Get
        Set
            Me.q05A0516AA58127somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58127somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA58127somaFieldSpecified
        End Get
        Set
            Me.q05A0516AA58127somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5813-1")>  _
    Public Property Q05A0516AA58131() As Decimal
        Get
            ' Group 13 begins with element Q05A-0516A-A5813-1.
            Return Me.q05A0516AA58131Field
        End Get
        Set
            Me.q05A0516AA58131Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58131Specified() As Boolean
        Get
            Return Me.q05A0516AA58131FieldSpecified
        End Get
        Set
            Me.q05A0516AA58131FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5813-2")>  _
    Public Property Q05A0516AA58132() As Decimal
        Get
            ' Element Q05A-0516A-A5813-2.
            Return Me.q05A0516AA58132Field
        End Get
        Set
            Me.q05A0516AA58132Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58132Specified() As Boolean
        Get
            Return Me.q05A0516AA58132FieldSpecified
        End Get
        Set
            Me.q05A0516AA58132FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5813-3")>  _
    Public Property Q05A0516AA58133() As Decimal
        Get
            ' Element Q05A-0516A-A5813-3.
            Return Me.q05A0516AA58133Field
        End Get
        Set
            Me.q05A0516AA58133Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58133Specified() As Boolean
        Get
            Return Me.q05A0516AA58133FieldSpecified
        End Get
        Set
            Me.q05A0516AA58133FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5813-6")>  _
    Public Property Q05A0516AA58136() As Decimal
        Get
            ' Element Q05A-0516A-A5813-6.
            Return Me.q05A0516AA58136Field
        End Get
        Set
            Me.q05A0516AA58136Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58136Specified() As Boolean
        Get
            Return Me.q05A0516AA58136FieldSpecified
        End Get
        Set
            Me.q05A0516AA58136FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5813-7-soma")>  _
    Public Property Q05A0516AA58137soma() As Decimal
        Get
            ' Element Q05A-0516A-A5813-7-soma.
            Return Me.q05A0516AA58137somaField
        End Get
        Set
            Me.q05A0516AA58137somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58137somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA58137somaFieldSpecified
        End Get
        Set
            Me.q05A0516AA58137somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5814-1")>  _
    Public Property Q05A0516AA58141() As Decimal
        Get
            ' Group 14 begins with element Q05A-0516A-A5814-1.
            Return Me.q05A0516AA58141Field
        End Get
        Set
            Me.q05A0516AA58141Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58141Specified() As Boolean
        Get
            Return Me.q05A0516AA58141FieldSpecified
        End Get
        Set
            Me.q05A0516AA58141FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5814-2")>  _
    Public Property Q05A0516AA58142() As Decimal
        Get
            ' Element Q05A-0516A-A5814-2.
            Return Me.q05A0516AA58142Field
        End Get
        Set
            Me.q05A0516AA58142Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58142Specified() As Boolean
        Get
            Return Me.q05A0516AA58142FieldSpecified
        End Get
        Set
            Me.q05A0516AA58142FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5814-3")>  _
    Public Property Q05A0516AA58143() As Decimal
        Get
            ' Element Q05A-0516A-A5814-3.
            Return Me.q05A0516AA58143Field
        End Get
        Set
            Me.q05A0516AA58143Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58143Specified() As Boolean
        Get
            Return Me.q05A0516AA58143FieldSpecified
        End Get
        Set
            Me.q05A0516AA58143FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5814-6")>  _
    Public Property Q05A0516AA58146() As Decimal
        Get
            ' Element Q05A-0516A-A5814-6.
            Return Me.q05A0516AA58146Field
        End Get
        Set
            Me.q05A0516AA58146Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58146Specified() As Boolean
        Get
            Return Me.q05A0516AA58146FieldSpecified
        End Get
        Set
            Me.q05A0516AA58146FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5814-7-soma")>  _
    Public Property Q05A0516AA58147soma() As Decimal
        Get
            ' Element Q05A-0516A-A5814-7-soma.
            Return Me.q05A0516AA58147somaField
        End Get
        Set
            Me.q05A0516AA58147somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58147somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA58147somaFieldSpecified
        End Get
        Set
            Me.q05A0516AA58147somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5815-1")>  _
    Public Property Q05A0516AA58151() As Decimal
        Get
            ' Group 15 begins with element Q05A-0516A-A5815-1.
            Return Me.q05A0516AA58151Field
        End Get
        Set
            Me.q05A0516AA58151Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58151Specified() As Boolean
        Get
            Return Me.q05A0516AA58151FieldSpecified
        End Get
        Set
            Me.q05A0516AA58151FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5815-2")>  _
    Public Property Q05A0516AA58152() As Decimal
        Get
            ' Element Q05A-0516A-A5815-2.
            Return Me.q05A0516AA58152Field
        End Get
        Set
            Me.q05A0516AA58152Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58152Specified() As Boolean
        Get
            Return Me.q05A0516AA58152FieldSpecified
        End Get
        Set
            Me.q05A0516AA58152FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5815-3")>  _
    Public Property Q05A0516AA58153() As Decimal
        Get
            ' Element Q05A-0516A-A5815-3.
            Return Me.q05A0516AA58153Field
        End Get
        Set
            Me.q05A0516AA58153Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58153Specified() As Boolean
        Get
            Return Me.q05A0516AA58153FieldSpecified
        End Get
        Set
            Me.q05A0516AA58153FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5815-6")>  _
    Public Property Q05A0516AA58156() As Decimal
        Get
            ' Element Q05A-0516A-A5815-6.
            Return Me.q05A0516AA58156Field
        End Get
        Set
            Me.q05A0516AA58156Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58156Specified() As Boolean
        Get
            Return Me.q05A0516AA58156FieldSpecified
        End Get
        Set
            Me.q05A0516AA58156FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5815-7-soma")>  _
    Public Property Q05A0516AA58157soma() As Decimal
        Get
            ' Element Q05A-0516A-A5815-7-soma, the last entry 7 in this class.
            Return Me.q05A0516AA58157somaField
        End Get
        Set
            Me.q05A0516AA58157somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58157somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA58157somaFieldSpecified
        End Get
        Set
            Me.q05A0516AA58157somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5816-1-soma")>  _
    Public Property Q05A0516AA58161soma() As Decimal
        Get
            ' Group 16 differs from the others: each of its entries, 1, 2, 3 and 6, carries the
            ' soma suffix, and it has no entry 7. This one maps to Q05A-0516A-A5816-1-soma.
            Return Me.q05A0516AA58161somaField
        End Get
        Set
            Me.q05A0516AA58161somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58161somaSpecified() As Boolean
        Get
            ' Gates Q05A-0516A-A5816-1-soma the same way the plain entries are gated; the soma
            ' suffix brings no special serializer handling.
            Return Me.q05A0516AA58161somaFieldSpecified
        End Get
        Set
            Me.q05A0516AA58161somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5816-2-soma")>  _
    Public Property Q05A0516AA58162soma() As Decimal
        Get
            ' Element Q05A-0516A-A5816-2-soma.
            Return Me.q05A0516AA58162somaField
        End Get
        Set
            Me.q05A0516AA58162somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58162somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA58162somaFieldSpecified
        End Get
        Set
            Me.q05A0516AA58162somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5816-3-soma")>  _
    Public Property Q05A0516AA58163soma() As Decimal
        Get
            ' Element Q05A-0516A-A5816-3-soma.
            Return Me.q05A0516AA58163somaField
        End Get
        Set
            Me.q05A0516AA58163somaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0516AA58163somaSpecified() As Boolean
        Get
            Return Me.q05A0516AA58163somaFieldSpecified
        End Get
        Set
            Me.q05A0516AA58163somaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0516A-A5816-6-soma")>  _
    Public Property Q05A0516AA58166soma() As Decimal
        Get
            ' Element Q05A-0516A-A5816-6-soma, the last value declared in this class body.
            Return Me.q05A0516AA58166somaField
        End Get
        Set
            Me.q05A0516AA58166somaField = value
        End Set
    End Property
    
End Class
