' Binds a block of numeric XML elements, named in the form Q07A-0702A-C5413-1, to properties of
' the partial class AnexoCPCES2008Type so XmlSerializer can read and write them. Each Decimal
' property names its element in an XmlElement attribute and is paired with a Boolean property of
' the same name ending in Specified. The serializer writes the element only when that flag is
' True, and sets the flag to True when it reads the element. Value and flag are kept in separate
' fields that neither setter links, so code filling the object must set both. The final property
' holds a Long.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54124Specified() As Boolean
        Get
            ' XmlSerializer finds this flag through the Specified suffix on the Q07A0702AC54124
            ' name and reads it before writing that element. False, the default for a new object,
            ' leaves the element out entirely rather than writing a 0.
            Return Me.q07A0702AC54124FieldSpecified
        End Get
        Set
            ' Setting False hides the value from the output without clearing it, so the stored
            ' number is written again as soon as the flag returns to True.
            Me.q07A0702AC54124FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5413-1")>
    Public Property Q07A0702AC54131() As Decimal
        Get
            ' The element name is the property name with hyphens restored: Q07A0702AC54131 becomes
            ' Q07A-0702A-C5413-1. The XML depends only on that string, so renaming the property
            ' leaves the output unchanged, while editing the string stops existing documents from
            ' binding here.
            Return Me.q07A0702AC54131Field
        End Get
        Set
            ' The setter only stores the number and leaves Q07A0702AC54131Specified alone, so
            ' assigning 150.25 while the flag is still False produces no element and the amount is
            ' lost on output.
            Me.q07A0702AC54131Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54131Specified() As Boolean
        Get
            ' XmlIgnore keeps the flag itself out of the XML, while the Specified naming pattern
            ' still ties it to Q07A0702AC54131 for the serializer.
            Return Me.q07A0702AC54131FieldSpecified
        End Get
        Set
            ' When the element is missing from the input, the serializer does not call this
            ' setter, so the flag stays False and the paired value stays 0. Readers must check the
            ' flag to tell a real zero from an absent entry.
            Me.q07A0702AC54131FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5413-2")>
    Public Property Q07A0702AC54132() As Decimal
        Get
            ' Decimal holds base-ten values exactly, so an amount such as 0.10 goes through a read
            ' and a write without the binary rounding a Double would bring.
            Return Me.q07A0702AC54132Field
        End Get
        Set
            ' No range or sign check is made, so negative amounts and zero are stored as given;
            ' any limits have to be applied by the caller before assignment.
            Me.q07A0702AC54132Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54132Specified() As Boolean
        Get
            ' After a read this flag is True only if Q07A-0702A-C5413-2 was present, so the set of
            ' True flags records which entries the input document contained.
            Return Me.q07A0702AC54132FieldSpecified
        End Get
        Set
            Me.q07A0702AC54132FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5413-3")>
    Public Property Q07A0702AC54133() As Decimal
        Get
            ' Bound to Q07A-0702A-C5413-3: the final digit of the property name becomes the
            ' hyphenated suffix, and the four digits before it follow the C in the third part.
            Return Me.q07A0702AC54133Field
        End Get
        Set
            Me.q07A0702AC54133Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54133Specified() As Boolean
        Get
            ' To drop this entry from the output, set this flag to False rather than setting the
            ' value to 0, since a 0 with the flag True is still written as an element.
            Return Me.q07A0702AC54133FieldSpecified
        End Get
        Set
            Me.q07A0702AC54133FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5413-4")>
    Public Property Q07A0702AC54134() As Decimal
        Get
            ' Element text is parsed with invariant XML number rules, so 1234.5 binds. A comma
            ' form such as 1234,5 fails, and Deserialize throws an InvalidOperationException for
            ' the whole document.
            Return Me.q07A0702AC54134Field
        End Get
        Set
            Me.q07A0702AC54134Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54134Specified() As Boolean
        Get
            ' Each entry has its own flag, so within the C5413 code the four entries can be
            ' written or left out independently of one another.
            Return Me.q07A0702AC54134FieldSpecified
        End Get
        Set
            Me.q07A0702AC54134FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5414-1")>
    Public Property Q07A0702AC54141() As Decimal
        Get
            ' First entry of the C5414 code. Its element Q07A-0702A-C5414-1 follows the same
            ' layout as C5413, with only the code in the third hyphenated part changing.
            Return Me.q07A0702AC54141Field
        End Get
        Set
            ' Writes straight to the backing field. Because the type is Decimal rather than a
            ' nullable Decimal, the only way to record that no value was given is to leave
            ' Q07A0702AC54141Specified False.
            Me.q07A0702AC54141Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54141Specified() As Boolean
        Get
            Return Me.q07A0702AC54141FieldSpecified
        End Get
        Set
            Me.q07A0702AC54141FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5414-2")>
    Public Property Q07A0702AC54142() As Decimal
        Get
            ' An element with no text is not read as 0: empty text cannot be parsed as a decimal,
            ' so deserialization of the document fails.
            Return Me.q07A0702AC54142Field
        End Get
        Set
            Me.q07A0702AC54142Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54142Specified() As Boolean
        Get
            Return Me.q07A0702AC54142FieldSpecified
        End Get
        Set
            Me.q07A0702AC54142FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5414-3")>
    Public Property Q07A0702AC54143() As Decimal
        Get
            ' Decimal covers roughly plus or minus 7.9 × 10^28. Element text beyond that range
            ' overflows during reading and surfaces as an InvalidOperationException from
            ' Deserialize.
            Return Me.q07A0702AC54143Field
        End Get
        Set
            Me.q07A0702AC54143Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54143Specified() As Boolean
        Get
            ' Value and flag are separate instance fields, so copying this entry to another object
            ' means copying Q07A0702AC54143 and Q07A0702AC54143Specified together.
            Return Me.q07A0702AC54143FieldSpecified
        End Get
        Set
            Me.q07A0702AC54143FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0702A-C5414-4")>
    Public Property Q07A0702AC54144() As Decimal
        Get
            ' The next property switches the middle part of the element names from 0702A to 0703A,
            ' so this is the final entry written under Q07A-0702A in this file.
            Return Me.q07A0702AC54144Field
        End Get
        Set
            Me.q07A0702AC54144Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0702AC54144Specified() As Boolean
        Get
            ' Like every flag here, this is a plain stored Boolean with no logic, so it can
            ' disagree with the value, for example True over an unassigned 0.
            Return Me.q07A0702AC54144FieldSpecified
        End Get
        Set
            Me.q07A0702AC54144FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5415-1")>
    Public Property Q07A0703AC54151() As Decimal
        Get
            ' The middle part changes here: Q07A0703AC54151 binds Q07A-0703A-C5415-1, and the
            ' 0703A codes run from C5415 up to C5428 in this file.
            Return Me.q07A0703AC54151Field
        End Get
        Set
            ' As in the 0702A entries, this assignment leaves Q07A0703AC54151Specified unchanged;
            ' the flag must also be set to True for the value to reach the output.
            Me.q07A0703AC54151Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54151Specified() As Boolean
        Get
            ' The C5415 code has four entries, suffixes 1 to 4, each with its own flag, so one can
            ' be written while its neighbours stay out.
            Return Me.q07A0703AC54151FieldSpecified
        End Get
        Set
            Me.q07A0703AC54151FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5415-2")>
    Public Property Q07A0703AC54152() As Decimal
        Get
            ' Reading the element text -12.5 stores -12.5 here, since the decimal parser accepts a
            ' leading minus sign; leading and trailing whitespace in the text is also tolerated.
            Return Me.q07A0703AC54152Field
        End Get
        Set
            Me.q07A0703AC54152Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54152Specified() As Boolean
        Get
            ' Setting flags to True in bulk writes the default 0 for every entry whose value was
            ' never assigned, so flag only the entries that really hold data.
            Return Me.q07A0703AC54152FieldSpecified
        End Get
        Set
            Me.q07A0703AC54152FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5415-3")>
    Public Property Q07A0703AC54153() As Decimal
        Get
            ' Exponent forms such as 1E3 are not valid decimal text for XML, so an element written
            ' that way fails to bind here even though the number would fit.
            Return Me.q07A0703AC54153Field
        End Get
        Set
            Me.q07A0703AC54153Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54153Specified() As Boolean
        Get
            Return Me.q07A0703AC54153FieldSpecified
        End Get
        Set
            ' A True flag is what makes the serializer emit Q07A-0703A-C5415-3 on output; this
            ' setter does not check whether a value was assigned first.
            Me.q07A0703AC54153FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5415-4")>
    Public Property Q07A0703AC54154() As Decimal
        Get
            ' Traced round trip: reading an element Q07A-0703A-C5415-4 with text 42 sets this
            ' field to 42 and the flag to True, so writing the object again emits the element with
            ' the same value.
            Return Me.q07A0703AC54154Field
        End Get
        Set
            Me.q07A0703AC54154Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54154Specified() As Boolean
        Get
            ' Values and flags are set by separate calls with no locking, so another thread can
            ' observe a new value together with an old flag between the two assignments.
            Return Me.q07A0703AC54154FieldSpecified
        End Get
        Set
            Me.q07A0703AC54154FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5416-1")>
    Public Property Q07A0703AC54161() As Decimal
        Get
            ' Q07A0703AC54161 to Q07A0703AC54164 make up the C5416 code. Matching is done on the
            ' attribute string, here Q07A-0703A-C5416-1, not on the property name.
            Return Me.q07A0703AC54161Field
        End Get
        Set
            Me.q07A0703AC54161Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54161Specified() As Boolean
        Get
            ' Code outside serialization can use this getter to tell whether Q07A0703AC54161 came
            ' from the document or is only the default 0.
            Return Me.q07A0703AC54161FieldSpecified
        End Get
        Set
            Me.q07A0703AC54161FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5416-2")>
    Public Property Q07A0703AC54162() As Decimal
        Get
            ' Property and element differ only by hyphens: removing them from Q07A-0703A-C5416-2
            ' gives Q07A0703AC54162, which helps when searching for the property that holds a
            ' given element.
            Return Me.q07A0703AC54162Field
        End Get
        Set
            Me.q07A0703AC54162Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54162Specified() As Boolean
        Get
            Return Me.q07A0703AC54162FieldSpecified
        End Get
        Set
            ' Clearing this flag after a read suppresses Q07A-0703A-C5416-2 in the next write,
            ' while its number stays in memory for later use.
            Me.q07A0703AC54162FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5416-3")>
    Public Property Q07A0703AC54163() As Decimal
        Get
            ' The value returned is whatever was last stored, either by the serializer during a
            ' read or by a direct assignment; no rounding or scaling is applied on the way out.
            Return Me.q07A0703AC54163Field
        End Get
        Set
            Me.q07A0703AC54163Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54163Specified() As Boolean
        Get
            Return Me.q07A0703AC54163FieldSpecified
        End Get
        Set
            Me.q07A0703AC54163FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5416-4")>
    Public Property Q07A0703AC54164() As Decimal
        Get
            ' Last entry of the C5416 code; the following property begins C5417 with suffix 1,
            ' keeping the same four-entry pattern.
            Return Me.q07A0703AC54164Field
        End Get
        Set
            Me.q07A0703AC54164Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54164Specified() As Boolean
        Get
            ' Setting this flag True while Q07A0703AC54164 still holds its default writes an
            ' element with text 0, which a reader cannot tell apart from an entered zero.
            Return Me.q07A0703AC54164FieldSpecified
        End Get
        Set
            Me.q07A0703AC54164FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5417-1")>
    Public Property Q07A0703AC54171() As Decimal
        Get
            ' The C5417 code starts here with element Q07A-0703A-C5417-1. Like every Decimal
            ' property in this file, it reads 0 until assigned or filled by a read.
            Return Me.q07A0703AC54171Field
        End Get
        Set
            Me.q07A0703AC54171Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54171Specified() As Boolean
        Get
            ' Only the flag decides output: a value of 0 with this flag True is still written, and
            ' a nonzero value with it False is not.
            Return Me.q07A0703AC54171FieldSpecified
        End Get
        Set
            Me.q07A0703AC54171FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5417-2")>
    Public Property Q07A0703AC54172() As Decimal
        Get
            ' A value assigned here is kept at full Decimal precision, up to 28 or 29 significant
            ' digits; any rounding to a fixed number of places has to happen before assignment.
            Return Me.q07A0703AC54172Field
        End Get
        Set
            Me.q07A0703AC54172Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54172Specified() As Boolean
        Get
            ' The serializer sets this True on reading Q07A-0703A-C5417-2. It does not touch the
            ' flags of absent elements, which keep their initial False.
            Return Me.q07A0703AC54172FieldSpecified
        End Get
        Set
            Me.q07A0703AC54172FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5417-3")>
    Public Property Q07A0703AC54173() As Decimal
        Get
            ' Mapping example for this entry: Q07A0703AC54173 reads and writes Q07A-0703A-C5417-3,
            ' with the last name digit 3 becoming the final hyphenated part.
            Return Me.q07A0703AC54173Field
        End Get
        Set
            Me.q07A0703AC54173Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54173Specified() As Boolean
        Get
            Return Me.q07A0703AC54173FieldSpecified
        End Get
        Set
            Me.q07A0703AC54173FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5417-4")>
    Public Property Q07A0703AC54174() As Decimal
        Get
            ' Final entry of the C5417 code; its flag below controls the element
            ' Q07A-0703A-C5417-4 in the same way as the other flags.
            Return Me.q07A0703AC54174Field
        End Get
        Set
            Me.q07A0703AC54174Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54174Specified() As Boolean
        Get
            Return Me.q07A0703AC54174FieldSpecified
        End Get
        Set
            Me.q07A0703AC54174FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5418-1")>
    Public Property Q07A0703AC54181() As Decimal
        Get
            ' C5418 entries keep the four-entry layout. Adding an entry means adding a value
            ' property, a Specified property and both backing fields, with the element string in
            ' the hyphenated form, such as Q07A-0703A-C5418-1.
            Return Me.q07A0703AC54181Field
        End Get
        Set
            Me.q07A0703AC54181Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54181Specified() As Boolean
        Get
            ' The serializer pairs this flag with its value purely by name. Renaming
            ' Q07A0703AC54181 without renaming this flag to match silently unpairs them, and the
            ' element would then always be written.
            Return Me.q07A0703AC54181FieldSpecified
        End Get
        Set
            Me.q07A0703AC54181FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5418-2")>
    Public Property Q07A0703AC54182() As Decimal
        Get
            ' The returned Decimal is a value type, so a caller that changes its copy does not
            ' change the stored entry; only the setter updates Q07A0703AC54182.
            Return Me.q07A0703AC54182Field
        End Get
        Set
            Me.q07A0703AC54182Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54182Specified() As Boolean
        Get
            Return Me.q07A0703AC54182FieldSpecified
        End Get
        Set
            Me.q07A0703AC54182FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5418-3")>
    Public Property Q07A0703AC54183() As Decimal
        Get
            ' Element Q07A-0703A-C5418-3 binds here. Text with surrounding spaces, for example a
            ' padded 7.5, is trimmed by the parser and stored as 7.5.
            Return Me.q07A0703AC54183Field
        End Get
        Set
            Me.q07A0703AC54183Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54183Specified() As Boolean
        Get
            Return Me.q07A0703AC54183FieldSpecified
        End Get
        Set
            Me.q07A0703AC54183FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5418-4")>
    Public Property Q07A0703AC54184() As Decimal
        Get
            ' With the element absent on read, this returns 0, the same as an explicit 0, so the
            ' paired flag is the only sign of which case applies.
            Return Me.q07A0703AC54184Field
        End Get
        Set
            Me.q07A0703AC54184Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54184Specified() As Boolean
        Get
            Return Me.q07A0703AC54184FieldSpecified
        End Get
        Set
            Me.q07A0703AC54184FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5419-1")>
    Public Property Q07A0703AC54191() As Decimal
        Get
            ' The C5419 code starts here with element Q07A-0703A-C5419-1, using the same
            ' value-plus-flag pair as every earlier code.
            Return Me.q07A0703AC54191Field
        End Get
        Set
            Me.q07A0703AC54191Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54191Specified() As Boolean
        Get
            ' If this flag is left False after Q07A0703AC54191 is assigned, the amount is absent
            ' from the written XML even though the object holds it.
            Return Me.q07A0703AC54191FieldSpecified
        End Get
        Set
            Me.q07A0703AC54191FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5419-2")>
    Public Property Q07A0703AC54192() As Decimal
        Get
            Return Me.q07A0703AC54192Field
        End Get
        Set
            Me.q07A0703AC54192Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54192Specified() As Boolean
        Get
            Return Me.q07A0703AC54192FieldSpecified
        End Get
        Set
            Me.q07A0703AC54192FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5419-3")>
    Public Property Q07A0703AC54193() As Decimal
        Get
            ' Worked case: assigning 1000.005 stores exactly 1000.005, since Decimal keeps the
            ' three decimal places that a binary Double could only approximate.
            Return Me.q07A0703AC54193Field
        End Get
        Set
            Me.q07A0703AC54193Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54193Specified() As Boolean
        Get
            Return Me.q07A0703AC54193FieldSpecified
        End Get
        Set
            Me.q07A0703AC54193FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5419-4")>
    Public Property Q07A0703AC54194() As Decimal
        Get
            ' Closing entry of C5419, bound to Q07A-0703A-C5419-4; the next code, C5420, follows
            ' the same layout.
            Return Me.q07A0703AC54194Field
        End Get
        Set
            Me.q07A0703AC54194Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54194Specified() As Boolean
        Get
            Return Me.q07A0703AC54194FieldSpecified
        End Get
        Set
            Me.q07A0703AC54194FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5420-1")>
    Public Property Q07A0703AC54201() As Decimal
        Get
            ' Element Q07A-0703A-C5420-1 binds here. The C code in the name, 5420, is the first
            ' four digits after AC, and the final 1 is the suffix.
            Return Me.q07A0703AC54201Field
        End Get
        Set
            Me.q07A0703AC54201Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54201Specified() As Boolean
        Get
            ' The serializer reads this flag only when writing; on reading, the element's presence
            ' alone decides whether it is set to True.
            Return Me.q07A0703AC54201FieldSpecified
        End Get
        Set
            Me.q07A0703AC54201FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5420-2")>
    Public Property Q07A0703AC54202() As Decimal
        Get
            ' Reading Q07A-0703A-C5420-2 with text 0 stores 0 and sets the flag True, so a
            ' document that states zero keeps that zero on the next write.
            Return Me.q07A0703AC54202Field
        End Get
        Set
            Me.q07A0703AC54202Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54202Specified() As Boolean
        Get
            Return Me.q07A0703AC54202FieldSpecified
        End Get
        Set
            Me.q07A0703AC54202FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5420-3")>
    Public Property Q07A0703AC54203() As Decimal
        Get
            ' Decimal arithmetic on values read from here, such as summing the four C5420 entries,
            ' stays exact; mixing in Double values forces conversions that can round.
            Return Me.q07A0703AC54203Field
        End Get
        Set
            Me.q07A0703AC54203Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54203Specified() As Boolean
        Get
            Return Me.q07A0703AC54203FieldSpecified
        End Get
        Set
            Me.q07A0703AC54203FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5420-4")>
    Public Property Q07A0703AC54204() As Decimal
        Get
            ' Final C5420 entry, element Q07A-0703A-C5420-4, whose output depends on
            ' Q07A0703AC54204Specified just below.
            Return Me.q07A0703AC54204Field
        End Get
        Set
            Me.q07A0703AC54204Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54204Specified() As Boolean
        Get
            Return Me.q07A0703AC54204FieldSpecified
        End Get
        Set
            Me.q07A0703AC54204FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5421-1")>
    Public Property Q07A0703AC54211() As Decimal
        Get
            ' C5421 begins here. Q07A0703AC54211 maps to Q07A-0703A-C5421-1 by putting back the
            ' hyphens after Q07A, after 0703A and before the final digit.
            Return Me.q07A0703AC54211Field
        End Get
        Set
            Me.q07A0703AC54211Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54211Specified() As Boolean
        Get
            ' This flag is never serialized itself because of XmlIgnore, so a document cannot
            ' contain a Q07A0703AC54211Specified element that would bind here.
            Return Me.q07A0703AC54211FieldSpecified
        End Get
        Set
            Me.q07A0703AC54211FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5421-2")>
    Public Property Q07A0703AC54212() As Decimal
        Get
            ' Stored and returned unchanged; nothing in these accessors clamps, rounds or converts
            ' Q07A0703AC54212.
            Return Me.q07A0703AC54212Field
        End Get
        Set
            Me.q07A0703AC54212Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54212Specified() As Boolean
        Get
            Return Me.q07A0703AC54212FieldSpecified
        End Get
        Set
            Me.q07A0703AC54212FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5421-3")>
    Public Property Q07A0703AC54213() As Decimal
        Get
            ' Worked case: an input document holding Q07A-0703A-C5421-3 with 12.75 leaves this at
            ' 12.75 and its flag True, while absent siblings keep 0 and False.
            Return Me.q07A0703AC54213Field
        End Get
        Set
            Me.q07A0703AC54213Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54213Specified() As Boolean
        Get
            Return Me.q07A0703AC54213FieldSpecified
        End Get
        Set
            Me.q07A0703AC54213FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5421-4")>
    Public Property Q07A0703AC54214() As Decimal
        Get
            ' Last of the C5421 entries. The four flags of this code are independent, so any
            ' subset of C5421-1 to C5421-4 can be written.
            Return Me.q07A0703AC54214Field
        End Get
        Set
            Me.q07A0703AC54214Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54214Specified() As Boolean
        Get
            Return Me.q07A0703AC54214FieldSpecified
        End Get
        Set
            Me.q07A0703AC54214FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5422-1")>
    Public Property Q07A0703AC54221() As Decimal
        Get
            ' C5422 begins here. The element string Q07A-0703A-C5422-1 must stay unique in the
            ' class, because two members mapped to the same element name make the serializer
            ' refuse to build a mapping for the type.
            Return Me.q07A0703AC54221Field
        End Get
        Set
            Me.q07A0703AC54221Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54221Specified() As Boolean
        Get
            Return Me.q07A0703AC54221FieldSpecified
        End Get
        Set
            Me.q07A0703AC54221FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5422-2")>
    Public Property Q07A0703AC54222() As Decimal
        Get
            ' Maps to Q07A-0703A-C5422-2. An input element with a misspelled name is not matched
            ' here, so the value stays 0 and its flag stays False.
            Return Me.q07A0703AC54222Field
        End Get
        Set
            Me.q07A0703AC54222Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54222Specified() As Boolean
        Get
            Return Me.q07A0703AC54222FieldSpecified
        End Get
        Set
            Me.q07A0703AC54222FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5422-3")>
    Public Property Q07A0703AC54223() As Decimal
        Get
            ' Reading this getter before any assignment or read returns 0, the default for a
            ' Decimal field.
            Return Me.q07A0703AC54223Field
        End Get
        Set
            Me.q07A0703AC54223Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54223Specified() As Boolean
        Get
            Return Me.q07A0703AC54223FieldSpecified
        End Get
        Set
            Me.q07A0703AC54223FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5422-4")>
    Public Property Q07A0703AC54224() As Decimal
        Get
            ' Final C5422 entry, element Q07A-0703A-C5422-4; its flag just below is all that
            ' decides whether this element is written.
            Return Me.q07A0703AC54224Field
        End Get
        Set
            Me.q07A0703AC54224Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54224Specified() As Boolean
        Get
            Return Me.q07A0703AC54224FieldSpecified
        End Get
        Set
            Me.q07A0703AC54224FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5423-1")>
    Public Property Q07A0703AC54231() As Decimal
        Get
            ' C5423 begins here at Q07A-0703A-C5423-1. Changing the property type away from
            ' Decimal would change which element text can be read, for example whole numbers only
            ' for Long.
            Return Me.q07A0703AC54231Field
        End Get
        Set
            Me.q07A0703AC54231Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54231Specified() As Boolean
        Get
            ' The flag getter simply returns the stored field, so its value reflects the last read
            ' or the last explicit assignment, whichever came later.
            Return Me.q07A0703AC54231FieldSpecified
        End Get
        Set
            Me.q07A0703AC54231FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5423-2")>
    Public Property Q07A0703AC54232() As Decimal
        Get
            Return Me.q07A0703AC54232Field
        End Get
        Set
            Me.q07A0703AC54232Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54232Specified() As Boolean
        Get
            Return Me.q07A0703AC54232FieldSpecified
        End Get
        Set
            Me.q07A0703AC54232FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5423-3")>
    Public Property Q07A0703AC54233() As Decimal
        Get
            ' Worked mapping: Q07A0703AC54233 becomes Q07A-0703A-C5423-3, splitting after Q07A,
            ' after 0703A and before the final 3.
            Return Me.q07A0703AC54233Field
        End Get
        Set
            Me.q07A0703AC54233Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54233Specified() As Boolean
        Get
            Return Me.q07A0703AC54233FieldSpecified
        End Get
        Set
            Me.q07A0703AC54233FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5423-4")>
    Public Property Q07A0703AC54234() As Decimal
        Get
            ' Closing entry of C5423; from here the codes continue with C5424 to C5428 under the
            ' same 0703A middle part.
            Return Me.q07A0703AC54234Field
        End Get
        Set
            Me.q07A0703AC54234Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54234Specified() As Boolean
        Get
            Return Me.q07A0703AC54234FieldSpecified
        End Get
        Set
            Me.q07A0703AC54234FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5424-1")>
    Public Property Q07A0703AC54241() As Decimal
        Get
            ' C5424 opens at Q07A-0703A-C5424-1; on a new object its Decimal starts at 0 and its
            ' flag at False.
            Return Me.q07A0703AC54241Field
        End Get
        Set
            Me.q07A0703AC54241Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54241Specified() As Boolean
        Get
            Return Me.q07A0703AC54241FieldSpecified
        End Get
        Set
            Me.q07A0703AC54241FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5424-2")>
    Public Property Q07A0703AC54242() As Decimal
        Get
            Return Me.q07A0703AC54242Field
        End Get
        Set
            Me.q07A0703AC54242Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54242Specified() As Boolean
        Get
            Return Me.q07A0703AC54242FieldSpecified
        End Get
        Set
            Me.q07A0703AC54242FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5424-3")>
    Public Property Q07A0703AC54243() As Decimal
        Get
            ' For the input text 3.14159, this stores 3.14159 with all five decimal places;
            ' nothing here rounds to currency precision.
            Return Me.q07A0703AC54243Field
        End Get
        Set
            Me.q07A0703AC54243Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54243Specified() As Boolean
        Get
            Return Me.q07A0703AC54243FieldSpecified
        End Get
        Set
            Me.q07A0703AC54243FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5424-4")>
    Public Property Q07A0703AC54244() As Decimal
        Get
            ' Final C5424 entry. A 0 here with its flag False is omitted on write, while the same
            ' 0 with the flag True is written.
            Return Me.q07A0703AC54244Field
        End Get
        Set
            Me.q07A0703AC54244Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54244Specified() As Boolean
        Get
            Return Me.q07A0703AC54244FieldSpecified
        End Get
        Set
            Me.q07A0703AC54244FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5425-1")>
    Public Property Q07A0703AC54251() As Decimal
        Get
            ' C5425 opens here with element Q07A-0703A-C5425-1, paired with the flag
            ' Q07A0703AC54251Specified below.
            Return Me.q07A0703AC54251Field
        End Get
        Set
            Me.q07A0703AC54251Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54251Specified() As Boolean
        Get
            Return Me.q07A0703AC54251FieldSpecified
        End Get
        Set
            Me.q07A0703AC54251FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5425-2")>
    Public Property Q07A0703AC54252() As Decimal
        Get
            ' Element Q07A-0703A-C5425-2. Text such as 1,000.00 with a thousands separator fails
            ' to parse as XML decimal text and aborts the read.
            Return Me.q07A0703AC54252Field
        End Get
        Set
            Me.q07A0703AC54252Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54252Specified() As Boolean
        Get
            Return Me.q07A0703AC54252FieldSpecified
        End Get
        Set
            Me.q07A0703AC54252FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5425-3")>
    Public Property Q07A0703AC54253() As Decimal
        Get
            Return Me.q07A0703AC54253Field
        End Get
        Set
            Me.q07A0703AC54253Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54253Specified() As Boolean
        Get
            Return Me.q07A0703AC54253FieldSpecified
        End Get
        Set
            Me.q07A0703AC54253FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5425-4")>
    Public Property Q07A0703AC54254() As Decimal
        Get
            ' Closing entry of C5425, element Q07A-0703A-C5425-4; C5426 follows.
            Return Me.q07A0703AC54254Field
        End Get
        Set
            Me.q07A0703AC54254Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54254Specified() As Boolean
        Get
            Return Me.q07A0703AC54254FieldSpecified
        End Get
        Set
            Me.q07A0703AC54254FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5426-1")>
    Public Property Q07A0703AC54261() As Decimal
        Get
            ' C5426 opens at Q07A-0703A-C5426-1. The Q07A-0703A prefix is shared by every element
            ' from C5415 to C5428, so only the C code and suffix tell them apart.
            Return Me.q07A0703AC54261Field
        End Get
        Set
            Me.q07A0703AC54261Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54261Specified() As Boolean
        Get
            Return Me.q07A0703AC54261FieldSpecified
        End Get
        Set
            Me.q07A0703AC54261FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5426-2")>
    Public Property Q07A0703AC54262() As Decimal
        Get
            Return Me.q07A0703AC54262Field
        End Get
        Set
            Me.q07A0703AC54262Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54262Specified() As Boolean
        Get
            Return Me.q07A0703AC54262FieldSpecified
        End Get
        Set
            Me.q07A0703AC54262FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5426-3")>
    Public Property Q07A0703AC54263() As Decimal
        Get
            ' Worked case for the C5426 code: assigning 0.5 and setting the flag True writes this
            ' element with text 0.5.
            Return Me.q07A0703AC54263Field
        End Get
        Set
            Me.q07A0703AC54263Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54263Specified() As Boolean
        Get
            Return Me.q07A0703AC54263FieldSpecified
        End Get
        Set
            Me.q07A0703AC54263FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5426-4")>
    Public Property Q07A0703AC54264() As Decimal
        Get
            Return Me.q07A0703AC54264Field
        End Get
        Set
            Me.q07A0703AC54264Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54264Specified() As Boolean
        Get
            Return Me.q07A0703AC54264FieldSpecified
        End Get
        Set
            Me.q07A0703AC54264FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5427-1")>
    Public Property Q07A0703AC54271() As Decimal
        Get
            ' C5427 starts with element Q07A-0703A-C5427-1. Values here are independent of every
            ' other entry, since no accessor reads another field.
            Return Me.q07A0703AC54271Field
        End Get
        Set
            Me.q07A0703AC54271Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54271Specified() As Boolean
        Get
            Return Me.q07A0703AC54271FieldSpecified
        End Get
        Set
            Me.q07A0703AC54271FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5427-2")>
    Public Property Q07A0703AC54272() As Decimal
        Get
            Return Me.q07A0703AC54272Field
        End Get
        Set
            Me.q07A0703AC54272Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54272Specified() As Boolean
        Get
            Return Me.q07A0703AC54272FieldSpecified
        End Get
        Set
            Me.q07A0703AC54272FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5427-3")>
    Public Property Q07A0703AC54273() As Decimal
        Get
            ' Element Q07A-0703A-C5427-3 maps here. The setter accepts any Decimal, so very large
            ' values up to the Decimal limit are stored and later written in full.
            Return Me.q07A0703AC54273Field
        End Get
        Set
            Me.q07A0703AC54273Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54273Specified() As Boolean
        Get
            Return Me.q07A0703AC54273FieldSpecified
        End Get
        Set
            Me.q07A0703AC54273FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5427-4")>
    Public Property Q07A0703AC54274() As Decimal
        Get
            Return Me.q07A0703AC54274Field
        End Get
        Set
            Me.q07A0703AC54274Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54274Specified() As Boolean
        Get
            Return Me.q07A0703AC54274FieldSpecified
        End Get
        Set
            Me.q07A0703AC54274FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5428-1")>
    Public Property Q07A0703AC54281() As Decimal
        Get
            ' C5428, the last code under 0703A in this file, opens here with element
            ' Q07A-0703A-C5428-1.
            Return Me.q07A0703AC54281Field
        End Get
        Set
            Me.q07A0703AC54281Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54281Specified() As Boolean
        Get
            Return Me.q07A0703AC54281FieldSpecified
        End Get
        Set
            Me.q07A0703AC54281FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5428-2")>
    Public Property Q07A0703AC54282() As Decimal
        Get
            Return Me.q07A0703AC54282Field
        End Get
        Set
            Me.q07A0703AC54282Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54282Specified() As Boolean
        Get
            Return Me.q07A0703AC54282FieldSpecified
        End Get
        Set
            Me.q07A0703AC54282FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5428-3")>
    Public Property Q07A0703AC54283() As Decimal
        Get
            ' Mapping check: stripping the hyphens from Q07A-0703A-C5428-3 yields Q07A0703AC54283,
            ' this property's name.
            Return Me.q07A0703AC54283Field
        End Get
        Set
            Me.q07A0703AC54283Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54283Specified() As Boolean
        Get
            Return Me.q07A0703AC54283FieldSpecified
        End Get
        Set
            Me.q07A0703AC54283FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0703A-C5428-4")>
    Public Property Q07A0703AC54284() As Decimal
        Get
            ' Last Decimal entry in the file, element Q07A-0703A-C5428-4, whose output is governed
            ' by Q07A0703AC54284Specified below.
            Return Me.q07A0703AC54284Field
        End Get
        Set
            Me.q07A0703AC54284Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q07A0703AC54284Specified() As Boolean
        Get
            ' Like the other flags, this one is read by XmlSerializer through its name, so it must
            ' keep the exact name Q07A0703AC54284 plus Specified.
            Return Me.q07A0703AC54284FieldSpecified
        End Get
        Set
            Me.q07A0703AC54284FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07A-0704A-C5429-1")>
    Public Property Q07A0704AC54291() As Long
        Get
            ' This entry binds Q07A-0704A-C5429-1 and holds a Long, so element text must be a
            ' whole number: 12 binds, while 12.5 or 1E3 fails to parse and the read throws.
            Return Me.q07A0704AC54291Field
        End Get
        Set
            ' Long ranges from -9,223,372,036,854,775,808 to 9,223,372,036,854,775,807, and text
            ' outside that range overflows on read. A new object holds 0 here until a value is
            ' assigned.
            Me.q07A0704AC54291Field = Value
        End Set
    End Property

End Class
