' Holds seventy-six optional decimal values of AnexoCType, written to and read from XML elements
' named Q06-C0411-1 through Q06-C0429-4. Each value has a Boolean partner that XmlSerializer uses
' under the name-plus-Specified convention: an element is written only when its partner is True,
' and reading an element sets both the value and the partner. The partners carry XmlIgnore, so
' they never appear as elements themselves. Every accessor only copies to or from its backing
' field, with no checks or side effects. Option Strict Off allows implicit narrowing conversions
' here, and Option Explicit On still requires declared variables.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization
Imports System.Xml.Schema

Partial Public Class AnexoCType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0411-1")>  _
    Public Property Q06C04111() As Decimal
        Get
            ' The XML name comes from the attribute, not from the property. Q06C04111 is read and
            ' written as Q06-C0411-1, with the digits split into group 0411 and item 1. Renaming
            ' the property therefore leaves the XML unchanged, and editing the string changes it.
            Return Me.q06C04111Field
        End Get
        Set
            ' Storing a value does not touch Q06C04111Specified. A caller that assigns 12.5 here
            ' but leaves the flag False gets no Q06-C0411-1 element in the output.
            Me.q06C04111Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04111Specified() As Boolean
        Get
            ' On a new instance this is False, because an unassigned Boolean field defaults to
            ' False. After deserialization it is True only if Q06-C0411-1 was present in the
            ' input.
            Return Me.q06C04111FieldSpecified
        End Get
        Set
            ' Setting this to False drops the element from the next serialization, but the stored
            ' decimal stays, so Q06C04111 still returns its old value.
            Me.q06C04111FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0411-2")>  _
    Public Property Q06C04112() As Decimal
        Get
            ' When Q06-C0411-2 is missing from the input, this returns the Decimal default of 0.
            ' That looks the same as an explicit 0, and only Q06C04112Specified tells the two
            ' cases apart.
            Return Me.q06C04112Field
        End Get
        Set
            ' Any Decimal is accepted here, including negative values and values with many
            ' fractional digits. No range check or rounding is applied before storing.
            Me.q06C04112Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04112Specified() As Boolean
        Get
            Return Me.q06C04112FieldSpecified
        End Get
        Set
            Me.q06C04112FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0411-3")>  _
    Public Property Q06C04113() As Decimal
        Get
            ' The serializer writes a Decimal in invariant culture without grouping separators, so
            ' 1234.5 appears as 1234.5 on every machine, whatever its regional settings.
            Return Me.q06C04113Field
        End Get
        Set
            Me.q06C04113Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04113Specified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML. Without it, the serializer would also emit
            ' an element named Q06C04113Specified.
            Return Me.q06C04113FieldSpecified
        End Get
        Set
            Me.q06C04113FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0411-4")>  _
    Public Property Q06C04114() As Decimal
        Get
            Return Me.q06C04114Field
        End Get
        Set
            ' The serializer links this value to Q06C04114Specified only by matching the property
            ' name plus the suffix Specified. If either property is renamed alone, the link breaks
            ' and the element is then always written.
            Me.q06C04114Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04114Specified() As Boolean
        Get
            Return Me.q06C04114FieldSpecified
        End Get
        Set
            Me.q06C04114FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0412-1")>  _
    Public Property Q06C04121() As Decimal
        Get
            ' A Decimal keeps its scale. An input of 2.50 reads back as 2.50 and is written out
            ' again as 2.50, not as 2.5.
            Return Me.q06C04121Field
        End Get
        Set
            Me.q06C04121Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04121Specified() As Boolean
        Get
            Return Me.q06C04121FieldSpecified
        End Get
        Set
            ' Neither accessor reads the other, so the order of assignment does not matter.
            ' Setting this flag before or after Q06C04121 gives the same output.
            Me.q06C04121FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0412-2")>  _
    Public Property Q06C04122() As Decimal
        Get
            Return Me.q06C04122Field
        End Get
        Set
            ' An empty element such as Q06-C0412-2 with no text cannot be parsed as a Decimal.
            ' Deserialize then throws an InvalidOperationException instead of leaving this value
            ' at 0.
            Me.q06C04122Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04122Specified() As Boolean
        Get
            Return Me.q06C04122FieldSpecified
        End Get
        Set
            Me.q06C04122FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0412-3")>  _
    Public Property Q06C04123() As Decimal
        Get
            Return Me.q06C04123Field
        End Get
        Set
            Me.q06C04123Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04123Specified() As Boolean
        Get
            ' With this flag True and Q06C04123 still at 0, the output contains Q06-C0412-3 with
            ' text 0. An explicit zero is therefore kept distinct from an absent element.
            Return Me.q06C04123FieldSpecified
        End Get
        Set
            Me.q06C04123FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0412-4")>  _
    Public Property Q06C04124() As Decimal
        Get
            Return Me.q06C04124Field
        End Get
        Set
            ' Negative values pass through unchanged. Storing -3.75 here produces -3.75 as the
            ' element text once the flag is True.
            Me.q06C04124Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04124Specified() As Boolean
        Get
            Return Me.q06C04124FieldSpecified
        End Get
        Set
            Me.q06C04124FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0413-1")>  _
    Public Property Q06C04131() As Decimal
        Get
            ' A Decimal cannot be Nothing, so an absent Q06-C0413-1 is represented only by the
            ' Specified flag and never by a special value in this field.
            Return Me.q06C04131Field
        End Get
        Set
            Me.q06C04131Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04131Specified() As Boolean
        Get
            Return Me.q06C04131FieldSpecified
        End Get
        Set
            ' To remove Q06-C0413-1 from the output, clear this flag. Assigning 0 to Q06C04131
            ' while the flag stays True still writes the element with text 0.
            Me.q06C04131FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0413-2")>  _
    Public Property Q06C04132() As Decimal
        Get
            Return Me.q06C04132Field
        End Get
        Set
            ' Element text that exceeds the Decimal range, about 7.9 times ten to the 28th, fails
            ' to parse. The serializer reports that failure as an InvalidOperationException.
            Me.q06C04132Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04132Specified() As Boolean
        Get
            Return Me.q06C04132FieldSpecified
        End Get
        Set
            Me.q06C04132FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0413-3")>  _
    Public Property Q06C04133() As Decimal
        Get
            ' Input is parsed in invariant culture, so text using a comma as the decimal mark,
            ' such as 1,5, is rejected rather than read as 1.5.
            Return Me.q06C04133Field
        End Get
        Set
            Me.q06C04133Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04133Specified() As Boolean
        Get
            Return Me.q06C04133FieldSpecified
        End Get
        Set
            Me.q06C04133FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0413-4")>  _
    Public Property Q06C04134() As Decimal
        Get
            Return Me.q06C04134Field
        End Get
        Set
            ' A round trip keeps the value. Reading Q06-C0413-4 with text 7 sets this field to 7
            ' and the flag to True, and serializing the same object writes 7 again.
            Me.q06C04134Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04134Specified() As Boolean
        Get
            Return Me.q06C04134FieldSpecified
        End Get
        Set
            Me.q06C04134FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0414-1")>  _
    Public Property Q06C04141() As Decimal
        Get
            ' The same name mapping applies in every group. Q06C04141 is bound to Q06-C0414-1,
            ' where only the group digits change from 0411 to 0414.
            Return Me.q06C04141Field
        End Get
        Set
            Me.q06C04141Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04141Specified() As Boolean
        Get
            ' Code that consumes Q06C04141 should check this flag first. When it is False, the
            ' value is either the default 0 or a value left over from an earlier assignment.
            Return Me.q06C04141FieldSpecified
        End Get
        Set
            Me.q06C04141FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0414-2")>  _
    Public Property Q06C04142() As Decimal
        Get
            Return Me.q06C04142Field
        End Get
        Set
            ' The setter raises no change notification, so other code sees the new value only when
            ' it next reads Q06C04142.
            Me.q06C04142Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04142Specified() As Boolean
        Get
            Return Me.q06C04142FieldSpecified
        End Get
        Set
            Me.q06C04142FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0414-3")>  _
    Public Property Q06C04143() As Decimal
        Get
            Return Me.q06C04143Field
        End Get
        Set
            Me.q06C04143Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04143Specified() As Boolean
        Get
            Return Me.q06C04143FieldSpecified
        End Get
        Set
            ' Copying data from another AnexoCType needs both assignments. Copying only Q06C04143
            ' leaves this flag as it was, so the copied value may be left out of the output.
            Me.q06C04143FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0414-4")>  _
    Public Property Q06C04144() As Decimal
        Get
            ' The stored value is returned exactly, with no rounding, so 0.125 comes back as
            ' 0.125.
            Return Me.q06C04144Field
        End Get
        Set
            Me.q06C04144Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04144Specified() As Boolean
        Get
            Return Me.q06C04144FieldSpecified
        End Get
        Set
            Me.q06C04144FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0415-1")>  _
    Public Property Q06C04151() As Decimal
        Get
            ' Q06C04151 maps to Q06-C0415-1. Changing the attribute string alone changes the XML
            ' contract, even though the property name stays the same.
            Return Me.q06C04151Field
        End Get
        Set
            Me.q06C04151Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04151Specified() As Boolean
        Get
            Return Me.q06C04151FieldSpecified
        End Get
        Set
            ' Setting True with no value assigned publishes the default 0, so the output then
            ' contains Q06-C0415-1 with text 0.
            Me.q06C04151FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0415-2")>  _
    Public Property Q06C04152() As Decimal
        Get
            Return Me.q06C04152Field
        End Get
        Set
            ' Overwriting a value keeps the current flag state. If the flag is already True, the
            ' new value replaces the old one in the next output.
            Me.q06C04152Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04152Specified() As Boolean
        Get
            Return Me.q06C04152FieldSpecified
        End Get
        Set
            Me.q06C04152FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0415-3")>  _
    Public Property Q06C04153() As Decimal
        Get
            Return Me.q06C04153Field
        End Get
        Set
            Me.q06C04153Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04153Specified() As Boolean
        Get
            ' This flag is what lets a missing Q06-C0415-3 be told apart from one carrying 0. Both
            ' leave Q06C04153 at 0, but only the present element makes this True.
            Return Me.q06C04153FieldSpecified
        End Get
        Set
            Me.q06C04153FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0415-4")>  _
    Public Property Q06C04154() As Decimal
        Get
            Return Me.q06C04154Field
        End Get
        Set
            ' Decimal addition and other arithmetic done before assigning here can overflow in the
            ' calling code. This setter itself cannot fail.
            Me.q06C04154Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04154Specified() As Boolean
        Get
            Return Me.q06C04154FieldSpecified
        End Get
        Set
            Me.q06C04154FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0416-1")>  _
    Public Property Q06C04161() As Decimal
        Get
            ' Q06C04161 is read from and written to Q06-C0416-1. The XmlElement attribute gives no
            ' namespace, so the element takes the namespace that applies to the class.
            Return Me.q06C04161Field
        End Get
        Set
            Me.q06C04161Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04161Specified() As Boolean
        Get
            Return Me.q06C04161FieldSpecified
        End Get
        Set
            ' The serializer's test is applied per element. Turning this flag on affects only
            ' Q06-C0416-1, and leaves the other fields in group 0416 unchanged.
            Me.q06C04161FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0416-2")>  _
    Public Property Q06C04162() As Decimal
        Get
            Return Me.q06C04162Field
        End Get
        Set
            ' Values such as 1000000.01 are stored exactly, because Decimal is base ten. There is
            ' no binary rounding as with Double.
            Me.q06C04162Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04162Specified() As Boolean
        Get
            Return Me.q06C04162FieldSpecified
        End Get
        Set
            Me.q06C04162FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0416-3")>  _
    Public Property Q06C04163() As Decimal
        Get
            Return Me.q06C04163Field
        End Get
        Set
            Me.q06C04163Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04163Specified() As Boolean
        Get
            ' After Deserialize, this is True only when Q06-C0416-3 was in the input. An object
            ' built in code starts with it False until a caller sets it.
            Return Me.q06C04163FieldSpecified
        End Get
        Set
            Me.q06C04163FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0416-4")>  _
    Public Property Q06C04164() As Decimal
        Get
            Return Me.q06C04164Field
        End Get
        Set
            ' Storing here is enough for in-memory use. The flag matters only when the object is
            ' serialized, so reading Q06C04164 in code does not depend on it.
            Me.q06C04164Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04164Specified() As Boolean
        Get
            Return Me.q06C04164FieldSpecified
        End Get
        Set
            Me.q06C04164FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0417-1")>  _
    Public Property Q06C04171() As Decimal
        Get
            ' Q06C04171 maps to Q06-C0417-1. The property and the element differ only by the
            ' hyphens, and the serializer uses the string from the attribute.
            Return Me.q06C04171Field
        End Get
        Set
            Me.q06C04171Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04171Specified() As Boolean
        Get
            Return Me.q06C04171FieldSpecified
        End Get
        Set
            ' To write Q06-C0417-1, set both members. For example, assign 42 to Q06C04171 and True
            ' here, and the output contains Q06-C0417-1 with text 42.
            Me.q06C04171FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0417-2")>  _
    Public Property Q06C04172() As Decimal
        Get
            Return Me.q06C04172Field
        End Get
        Set
            ' No default other than 0 is set anywhere in this file. A newly created object holds 0
            ' here until a value is assigned or read from XML.
            Me.q06C04172Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04172Specified() As Boolean
        Get
            Return Me.q06C04172FieldSpecified
        End Get
        Set
            Me.q06C04172FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0417-3")>  _
    Public Property Q06C04173() As Decimal
        Get
            Return Me.q06C04173Field
        End Get
        Set
            Me.q06C04173Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04173Specified() As Boolean
        Get
            ' A False result does not mean Q06C04173 is 0. The value may have been assigned while
            ' the flag was never set.
            Return Me.q06C04173FieldSpecified
        End Get
        Set
            Me.q06C04173FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0417-4")>  _
    Public Property Q06C04174() As Decimal
        Get
            Return Me.q06C04174Field
        End Get
        Set
            ' Element text with surrounding whitespace is tolerated when parsing, but text with
            ' letters, such as 12a, makes Deserialize throw.
            Me.q06C04174Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04174Specified() As Boolean
        Get
            Return Me.q06C04174FieldSpecified
        End Get
        Set
            Me.q06C04174FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0418-1")>  _
    Public Property Q06C04181() As Decimal
        Get
            ' Q06C04181 corresponds to Q06-C0418-1. Because XML names are case sensitive, the
            ' attribute string must match the input exactly, including capitals and hyphens.
            Return Me.q06C04181Field
        End Get
        Set
            Me.q06C04181Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04181Specified() As Boolean
        Get
            Return Me.q06C04181FieldSpecified
        End Get
        Set
            ' This flag and Q06C04181 form one logical optional field. Code that sets one member
            ' should usually decide about the other in the same step.
            Me.q06C04181FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0418-2")>  _
    Public Property Q06C04182() As Decimal
        Get
            Return Me.q06C04182Field
        End Get
        Set
            ' An assigned value of 99.999 is kept with its three fractional digits. It is written
            ' out as 99.999 when the flag is True.
            Me.q06C04182Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04182Specified() As Boolean
        Get
            Return Me.q06C04182FieldSpecified
        End Get
        Set
            Me.q06C04182FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0418-3")>  _
    Public Property Q06C04183() As Decimal
        Get
            Return Me.q06C04183Field
        End Get
        Set
            Me.q06C04183Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04183Specified() As Boolean
        Get
            ' The serializer reads this getter once for each object it writes, to decide whether
            ' to emit Q06-C0418-3.
            Return Me.q06C04183FieldSpecified
        End Get
        Set
            Me.q06C04183FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0418-4")>  _
    Public Property Q06C04184() As Decimal
        Get
            Return Me.q06C04184Field
        End Get
        Set
            ' Large values stay exact up to the Decimal limit. For example, 123456789012.34 keeps
            ' every digit through assignment and serialization.
            Me.q06C04184Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04184Specified() As Boolean
        Get
            Return Me.q06C04184FieldSpecified
        End Get
        Set
            Me.q06C04184FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0419-1")>  _
    Public Property Q06C04191() As Decimal
        Get
            ' Q06C04191 is bound to Q06-C0419-1. An element named slightly differently in the
            ' input, such as Q06-C0419-01, is not matched to this property.
            Return Me.q06C04191Field
        End Get
        Set
            Me.q06C04191Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04191Specified() As Boolean
        Get
            Return Me.q06C04191FieldSpecified
        End Get
        Set
            ' Setting True on an object whose Q06C04191 was never assigned emits Q06-C0419-1 with
            ' text 0. That may be read downstream as a real zero.
            Me.q06C04191FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0419-2")>  _
    Public Property Q06C04192() As Decimal
        Get
            Return Me.q06C04192Field
        End Get
        Set
            ' The setter stores the value even when the flag is False, so a later change of the
            ' flag to True can publish a value assigned long before.
            Me.q06C04192Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04192Specified() As Boolean
        Get
            Return Me.q06C04192FieldSpecified
        End Get
        Set
            Me.q06C04192FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0419-3")>  _
    Public Property Q06C04193() As Decimal
        Get
            Return Me.q06C04193Field
        End Get
        Set
            Me.q06C04193Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04193Specified() As Boolean
        Get
            ' The getter is a plain field read and is cheap to call repeatedly, for example in a
            ' loop that counts the present elements of group 0419.
            Return Me.q06C04193FieldSpecified
        End Get
        Set
            Me.q06C04193FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0419-4")>  _
    Public Property Q06C04194() As Decimal
        Get
            Return Me.q06C04194Field
        End Get
        Set
            ' Passing a value with trailing zeros, such as 5.00, keeps scale 2, and the output
            ' text is 5.00.
            Me.q06C04194Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04194Specified() As Boolean
        Get
            Return Me.q06C04194FieldSpecified
        End Get
        Set
            Me.q06C04194FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0420-1")>  _
    Public Property Q06C04201() As Decimal
        Get
            ' Q06C04201 maps to Q06-C0420-1. The serializer uses this string both when writing and
            ' when matching input, so the two directions always agree.
            Return Me.q06C04201Field
        End Get
        Set
            Me.q06C04201Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04201Specified() As Boolean
        Get
            Return Me.q06C04201FieldSpecified
        End Get
        Set
            ' Clearing this flag on an object read from XML removes Q06-C0420-1 from a
            ' re-serialized copy, while Q06C04201 still holds the value that was read.
            Me.q06C04201FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0420-2")>  _
    Public Property Q06C04202() As Decimal
        Get
            Return Me.q06C04202Field
        End Get
        Set
            ' Assigning a value of 0 here is indistinguishable in memory from never assigning one.
            ' The flag records the difference.
            Me.q06C04202Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04202Specified() As Boolean
        Get
            Return Me.q06C04202FieldSpecified
        End Get
        Set
            Me.q06C04202FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0420-3")>  _
    Public Property Q06C04203() As Decimal
        Get
            Return Me.q06C04203Field
        End Get
        Set
            Me.q06C04203Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04203Specified() As Boolean
        Get
            ' An input containing Q06-C0420-3 with text 0 makes this True and leaves Q06C04203 at
            ' 0, which is the explicit-zero case.
            Return Me.q06C04203FieldSpecified
        End Get
        Set
            Me.q06C04203FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0420-4")>  _
    Public Property Q06C04204() As Decimal
        Get
            Return Me.q06C04204Field
        End Get
        Set
            ' The setter has no locking, and the value and its flag are two separate fields, so a
            ' caller that changes both does so in two separate steps.
            Me.q06C04204Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04204Specified() As Boolean
        Get
            Return Me.q06C04204FieldSpecified
        End Get
        Set
            Me.q06C04204FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0421-1")>  _
    Public Property Q06C04211() As Decimal
        Get
            ' Q06C04211 is read and written as Q06-C0421-1, with group 0421 item 1, following the
            ' same pattern as every other group here.
            Return Me.q06C04211Field
        End Get
        Set
            Me.q06C04211Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04211Specified() As Boolean
        Get
            Return Me.q06C04211FieldSpecified
        End Get
        Set
            ' Because of XmlIgnore, no input element can set this flag directly. Only the presence
            ' of Q06-C0421-1 makes the serializer set it.
            Me.q06C04211FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0421-2")>  _
    Public Property Q06C04212() As Decimal
        Get
            Return Me.q06C04212Field
        End Get
        Set
            ' Any Decimal fits, including Decimal.MinValue and Decimal.MaxValue. Both serialize as
            ' their full digit strings.
            Me.q06C04212Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04212Specified() As Boolean
        Get
            Return Me.q06C04212FieldSpecified
        End Get
        Set
            Me.q06C04212FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0421-3")>  _
    Public Property Q06C04213() As Decimal
        Get
            Return Me.q06C04213Field
        End Get
        Set
            Me.q06C04213Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04213Specified() As Boolean
        Get
            ' Checking this is the only way to know whether Q06C04213 came from the input, because
            ' the value alone cannot show that.
            Return Me.q06C04213FieldSpecified
        End Get
        Set
            Me.q06C04213FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0421-4")>  _
    Public Property Q06C04214() As Decimal
        Get
            Return Me.q06C04214Field
        End Get
        Set
            ' A value stored here while the flag is False is simply carried in memory, and it is
            ' never lost by serialization, which only reads it.
            Me.q06C04214Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04214Specified() As Boolean
        Get
            Return Me.q06C04214FieldSpecified
        End Get
        Set
            Me.q06C04214FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0422-1")>  _
    Public Property Q06C04221() As Decimal
        Get
            ' Q06C04221 corresponds to Q06-C0422-1. Duplicate Q06-C0422-1 elements in one input
            ' are not merged: the value comes from the elements the serializer reads.
            Return Me.q06C04221Field
        End Get
        Set
            Me.q06C04221Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04221Specified() As Boolean
        Get
            Return Me.q06C04221FieldSpecified
        End Get
        Set
            ' Setting this flag is idempotent. Assigning True twice leaves the same state and the
            ' same output as assigning it once.
            Me.q06C04221FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0422-2")>  _
    Public Property Q06C04222() As Decimal
        Get
            Return Me.q06C04222Field
        End Get
        Set
            ' Values with up to 28 fractional digits fit in a Decimal. Assigning 0.0000001 keeps
            ' it exactly and writes it without exponent notation.
            Me.q06C04222Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04222Specified() As Boolean
        Get
            Return Me.q06C04222FieldSpecified
        End Get
        Set
            Me.q06C04222FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0422-3")>  _
    Public Property Q06C04223() As Decimal
        Get
            Return Me.q06C04223Field
        End Get
        Set
            Me.q06C04223Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04223Specified() As Boolean
        Get
            ' A True here after Deserialize guarantees that Q06C04223 holds the parsed element
            ' text, because a parse failure would have thrown instead.
            Return Me.q06C04223FieldSpecified
        End Get
        Set
            Me.q06C04223FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0422-4")>  _
    Public Property Q06C04224() As Decimal
        Get
            Return Me.q06C04224Field
        End Get
        Set
            ' Reassigning the same value has no visible effect, since the setter only overwrites
            ' the field.
            Me.q06C04224Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04224Specified() As Boolean
        Get
            Return Me.q06C04224FieldSpecified
        End Get
        Set
            Me.q06C04224FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0423-1")>  _
    Public Property Q06C04231() As Decimal
        Get
            ' Q06C04231 maps to Q06-C0423-1. The mapping is fixed at compile time by the attribute
            ' and cannot be changed per call.
            Return Me.q06C04231Field
        End Get
        Set
            Me.q06C04231Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04231Specified() As Boolean
        Get
            Return Me.q06C04231FieldSpecified
        End Get
        Set
            ' For output with only some of group 0423, set just the wanted flags. Leaving this
            ' False omits Q06-C0423-1 even if the other three are written.
            Me.q06C04231FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0423-2")>  _
    Public Property Q06C04232() As Decimal
        Get
            Return Me.q06C04232Field
        End Get
        Set
            ' The field keeps whatever was assigned last, whether from code or from XML. The two
            ' sources are not tracked separately.
            Me.q06C04232Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04232Specified() As Boolean
        Get
            Return Me.q06C04232FieldSpecified
        End Get
        Set
            Me.q06C04232FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0423-3")>  _
    Public Property Q06C04233() As Decimal
        Get
            Return Me.q06C04233Field
        End Get
        Set
            Me.q06C04233Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04233Specified() As Boolean
        Get
            ' The getter does not inspect Q06C04233. A True flag with any value, including 0 or a
            ' negative number, means the element will be written.
            Return Me.q06C04233FieldSpecified
        End Get
        Set
            Me.q06C04233FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0423-4")>  _
    Public Property Q06C04234() As Decimal
        Get
            Return Me.q06C04234Field
        End Get
        Set
            ' Assigning -0.5 stores a negative fraction, which is written as -0.5 when the flag is
            ' True.
            Me.q06C04234Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04234Specified() As Boolean
        Get
            Return Me.q06C04234FieldSpecified
        End Get
        Set
            Me.q06C04234FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0424-1")>  _
    Public Property Q06C04241() As Decimal
        Get
            ' Q06C04241 is bound to Q06-C0424-1, group 0424 item 1, by the attribute string rather
            ' than by the property name.
            Return Me.q06C04241Field
        End Get
        Set
            Me.q06C04241Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04241Specified() As Boolean
        Get
            Return Me.q06C04241FieldSpecified
        End Get
        Set
            ' Setting this flag to False after reading leaves Q06C04241 available in memory for
            ' calculations while omitting it from re-serialized output.
            Me.q06C04241FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0424-2")>  _
    Public Property Q06C04242() As Decimal
        Get
            Return Me.q06C04242Field
        End Get
        Set
            ' No conversion happens in the setter. Under Option Strict Off, an assignment from a
            ' Double or a String elsewhere in this file would be converted implicitly before
            ' reaching this point.
            Me.q06C04242Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04242Specified() As Boolean
        Get
            Return Me.q06C04242FieldSpecified
        End Get
        Set
            Me.q06C04242FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0424-3")>  _
    Public Property Q06C04243() As Decimal
        Get
            Return Me.q06C04243Field
        End Get
        Set
            Me.q06C04243Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04243Specified() As Boolean
        Get
            ' This getter returns the flag field alone, and it never derives presence from
            ' Q06C04243 being nonzero.
            Return Me.q06C04243FieldSpecified
        End Get
        Set
            Me.q06C04243FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0424-4")>  _
    Public Property Q06C04244() As Decimal
        Get
            Return Me.q06C04244Field
        End Get
        Set
            ' For example, storing 250 here and then setting the flag writes Q06-C0424-4 with text
            ' 250.
            Me.q06C04244Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04244Specified() As Boolean
        Get
            Return Me.q06C04244FieldSpecified
        End Get
        Set
            Me.q06C04244FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0425-1")>  _
    Public Property Q06C04251() As Decimal
        Get
            ' Q06C04251 maps to Q06-C0425-1. A consumer expecting a different element name sees
            ' nothing unless this attribute string is changed to match.
            Return Me.q06C04251Field
        End Get
        Set
            Me.q06C04251Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04251Specified() As Boolean
        Get
            Return Me.q06C04251FieldSpecified
        End Get
        Set
            ' If this flag is True but Q06C04251 has not been assigned yet, the output still shows
            ' 0 for Q06-C0425-1.
            Me.q06C04251FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0425-2")>  _
    Public Property Q06C04252() As Decimal
        Get
            Return Me.q06C04252Field
        End Get
        Set
            ' Values stored here survive a serialize and deserialize cycle only if the flag is
            ' True at write time. Otherwise the reread object holds 0.
            Me.q06C04252Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04252Specified() As Boolean
        Get
            Return Me.q06C04252FieldSpecified
        End Get
        Set
            Me.q06C04252FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0425-3")>  _
    Public Property Q06C04253() As Decimal
        Get
            Return Me.q06C04253Field
        End Get
        Set
            Me.q06C04253Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04253Specified() As Boolean
        Get
            ' Test this before using Q06C04253 in a sum, so that values read as absent are not
            ' counted as zeros.
            Return Me.q06C04253FieldSpecified
        End Get
        Set
            Me.q06C04253FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0425-4")>  _
    Public Property Q06C04254() As Decimal
        Get
            Return Me.q06C04254Field
        End Get
        Set
            ' The setter accepts 0 and stores it like any other value. Whether it is written
            ' depends only on Q06C04254Specified.
            Me.q06C04254Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04254Specified() As Boolean
        Get
            Return Me.q06C04254FieldSpecified
        End Get
        Set
            Me.q06C04254FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0426-1")>  _
    Public Property Q06C04261() As Decimal
        Get
            ' Q06C04261 is read and written as Q06-C0426-1, with the digit after the last hyphen
            ' giving the item within group 0426.
            Return Me.q06C04261Field
        End Get
        Set
            Me.q06C04261Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04261Specified() As Boolean
        Get
            Return Me.q06C04261FieldSpecified
        End Get
        Set
            ' The serializer sets this True when it reads Q06-C0426-1. Code that builds objects by
            ' hand must set it to get the same output.
            Me.q06C04261FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0426-2")>  _
    Public Property Q06C04262() As Decimal
        Get
            Return Me.q06C04262Field
        End Get
        Set
            ' Assigning 3.14159 keeps all five fractional digits, and the output text matches
            ' exactly.
            Me.q06C04262Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04262Specified() As Boolean
        Get
            Return Me.q06C04262FieldSpecified
        End Get
        Set
            Me.q06C04262FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0426-3")>  _
    Public Property Q06C04263() As Decimal
        Get
            Return Me.q06C04263Field
        End Get
        Set
            Me.q06C04263Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04263Specified() As Boolean
        Get
            ' Reading this flag never changes state, so it can be checked any number of times
            ' before serialization.
            Return Me.q06C04263FieldSpecified
        End Get
        Set
            Me.q06C04263FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0426-4")>  _
    Public Property Q06C04264() As Decimal
        Get
            Return Me.q06C04264Field
        End Get
        Set
            ' A value stored here without setting the flag is invisible in XML. That is a common
            ' source of silently missing elements.
            Me.q06C04264Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04264Specified() As Boolean
        Get
            Return Me.q06C04264FieldSpecified
        End Get
        Set
            Me.q06C04264FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0427-1")>  _
    Public Property Q06C04271() As Decimal
        Get
            ' Q06C04271 maps to Q06-C0427-1. Every group from 0411 to 0429 uses the same four-item
            ' layout.
            Return Me.q06C04271Field
        End Get
        Set
            Me.q06C04271Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04271Specified() As Boolean
        Get
            Return Me.q06C04271FieldSpecified
        End Get
        Set
            ' Clearing this flag and serializing produces no Q06-C0427-1 at all, not an empty
            ' element, so readers see it as absent.
            Me.q06C04271FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0427-2")>  _
    Public Property Q06C04272() As Decimal
        Get
            Return Me.q06C04272Field
        End Get
        Set
            ' Decimal values from arithmetic keep the scale produced by it. For example, 1.10
            ' times 2 gives 2.20 and is written as 2.20.
            Me.q06C04272Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04272Specified() As Boolean
        Get
            Return Me.q06C04272FieldSpecified
        End Get
        Set
            Me.q06C04272FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0427-3")>  _
    Public Property Q06C04273() As Decimal
        Get
            Return Me.q06C04273Field
        End Get
        Set
            Me.q06C04273Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04273Specified() As Boolean
        Get
            ' A False value here after reading means Q06-C0427-3 was absent. Q06C04273 is then
            ' still 0, unless code has assigned something since.
            Return Me.q06C04273FieldSpecified
        End Get
        Set
            Me.q06C04273FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0427-4")>  _
    Public Property Q06C04274() As Decimal
        Get
            Return Me.q06C04274Field
        End Get
        Set
            ' Storing here is independent of the other three fields in group 0427. Each field has
            ' its own backing value and its own flag.
            Me.q06C04274Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04274Specified() As Boolean
        Get
            Return Me.q06C04274FieldSpecified
        End Get
        Set
            Me.q06C04274FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0428-1")>  _
    Public Property Q06C04281() As Decimal
        Get
            ' Q06C04281 corresponds to Q06-C0428-1. The element is written only when
            ' Q06C04281Specified is True at serialization time.
            Return Me.q06C04281Field
        End Get
        Set
            Me.q06C04281Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04281Specified() As Boolean
        Get
            Return Me.q06C04281FieldSpecified
        End Get
        Set
            ' To mark Q06-C0428-1 as present with the value 15.75, assign that to Q06C04281 and
            ' then set this flag to True.
            Me.q06C04281FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0428-2")>  _
    Public Property Q06C04282() As Decimal
        Get
            Return Me.q06C04282Field
        End Get
        Set
            ' No validation means out-of-domain values, such as negative amounts, are stored and
            ' written as they are, for the receiver to judge.
            Me.q06C04282Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04282Specified() As Boolean
        Get
            Return Me.q06C04282FieldSpecified
        End Get
        Set
            Me.q06C04282FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0428-3")>  _
    Public Property Q06C04283() As Decimal
        Get
            Return Me.q06C04283Field
        End Get
        Set
            Me.q06C04283Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04283Specified() As Boolean
        Get
            ' The getter reports only whether Q06-C0428-3 will be written, or was read. It says
            ' nothing about whether Q06C04283 is nonzero.
            Return Me.q06C04283FieldSpecified
        End Get
        Set
            Me.q06C04283FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0428-4")>  _
    Public Property Q06C04284() As Decimal
        Get
            Return Me.q06C04284Field
        End Get
        Set
            ' The value stays in this field until it is overwritten. Clearing the flag does not
            ' reset it to 0.
            Me.q06C04284Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04284Specified() As Boolean
        Get
            Return Me.q06C04284FieldSpecified
        End Get
        Set
            Me.q06C04284FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0429-1")>  _
    Public Property Q06C04291() As Decimal
        Get
            ' Q06C04291 is read and written as Q06-C0429-1, group 0429 item 1, which opens the
            ' last group in this file.
            Return Me.q06C04291Field
        End Get
        Set
            Me.q06C04291Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04291Specified() As Boolean
        Get
            Return Me.q06C04291FieldSpecified
        End Get
        Set
            ' Like every other flag here, this one has to be set explicitly by code unless the
            ' object came from Deserialize with Q06-C0429-1 present.
            Me.q06C04291FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0429-2")>  _
    Public Property Q06C04292() As Decimal
        Get
            Return Me.q06C04292Field
        End Get
        Set
            ' Storing 0.01 keeps it exactly. With the flag True, it is written as 0.01 under
            ' Q06-C0429-2.
            Me.q06C04292Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04292Specified() As Boolean
        Get
            Return Me.q06C04292FieldSpecified
        End Get
        Set
            Me.q06C04292FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0429-3")>  _
    Public Property Q06C04293() As Decimal
        Get
            Return Me.q06C04293Field
        End Get
        Set
            Me.q06C04293Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04293Specified() As Boolean
        Get
            ' A True here with Q06C04293 at 0 means the element was present with a zero value, or
            ' a caller marked it present without assigning a value.
            Return Me.q06C04293FieldSpecified
        End Get
        Set
            Me.q06C04293FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0429-4")>  _
    Public Property Q06C04294() As Decimal
        Get
            Return Me.q06C04294Field
        End Get
        Set
            ' This is the last value setter in the file and behaves like the rest: the value is
            ' stored without checks, and output depends on Q06C04294Specified.
            Me.q06C04294Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04294Specified() As Boolean
        Get
            ' Returns the flag that decides whether Q06-C0429-4, the last element this file
            ' defines, is written. When it is False, the serializer skips the element entirely.
            Return Me.q06C04294FieldSpecified
        End Get
        Set
            Me.q06C04294FieldSpecified = value
        End Set
    End Property
    
End Class
