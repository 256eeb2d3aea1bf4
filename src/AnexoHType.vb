' Holds the values of one annex of a declaration in a form that XmlSerializer can write to XML and
' read back. Each scalar value has a private field and a public property. Beside each one sits a
' Boolean field with a public Specified property that decides whether its element appears, and two
' array properties carry repeating lines whose types are declared elsewhere. On writing, the
' serializer walks the public properties in declaration order and emits only flagged values and
' lists that are not Nothing. On reading, it fills the values it finds and turns on their flags,
' and because the accessors only store and return fields, no call order is required and every
' check or total lives in the calling code.
Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' One annex of the declaration, shaped for XmlSerializer. Each public property maps to one
''' element of the published schema. XmlSerializer writes them in the order the properties are
''' declared here, which is the order the schema's sequence expects. Moving a property, even one
''' whose number looks out of place, changes the output order, and the file then no longer
''' matches the schema. The Namespace in XmlType is the schema's target namespace and every
''' element is written in it, so the string must match character for character. The class is
''' marked as tool output and is not Partial, so checks, totals and defaults belong in the code
''' that fills it. Serializable covers only the binary formatters and has no effect on the XML.
''' DebuggerStepThrough makes Step Into pass over these accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2012")>  _
Public Class AnexoHType
    
    ''' <summary>
    ''' Fields come in pairs: a value, then a Boolean saying whether that value's element is
    ''' present. Only the public properties are serialized, so the order of these private fields
    ''' has no effect on the XML; the order of the properties does. A new instance has every
    ''' value at 0, every flag False and both lists Nothing, so serializing it writes none of
    ''' this annex's child elements.
    ''' </summary>
    Private q03H01Field As Long
    
    ''' <summary>
    ''' Backs Q03H01Specified. Right after a read it is True exactly when a Q03-H01 element was
    ''' found, even if that element held 0, so it records presence in the input as well as choosing
    ''' what is written.
    ''' </summary>
    Private q03H01FieldSpecified As Boolean
    
    ''' <summary>
    ''' Long spans -9223372036854775808 to 9223372036854775807, so an amount such as 12345678901
    ''' fits here, where a 32-bit Integer, capped at 2147483647, would not.
    ''' </summary>
    Private q03H02Field As Long
    
    ''' <summary>
    ''' Starts False, so Q03-H02 stays out of the output until a caller sets Q03H02Specified or a
    ''' read finds the element.
    ''' </summary>
    Private q03H02FieldSpecified As Boolean
    
    Private q03H04Field As Long
    
    Private q03H04FieldSpecified As Boolean
    
    Private q03H05Field As Long
    
    Private q03H05FieldSpecified As Boolean
    
    ''' <summary>
    ''' The numbers in field names match the element names, not the position: this field feeds
    ''' Q03-H82 through Q03H82, whichever fields surround it.
    ''' </summary>
    Private q03H82Field As Long
    
    Private q03H82FieldSpecified As Boolean
    
    Private q03H06Field As Long
    
    Private q03H06FieldSpecified As Boolean
    
    Private q03H07Field As Long
    
    Private q03H07FieldSpecified As Boolean
    
    Private q03H08Field As Long
    
    Private q03H08FieldSpecified As Boolean
    
    Private q03H09Field As Long
    
    Private q03H09FieldSpecified As Boolean
    
    Private q03H10Field As Long
    
    Private q03H10FieldSpecified As Boolean
    
    Private q03H11Field As Long
    
    Private q03H11FieldSpecified As Boolean
    
    Private q03H84Field As Long
    
    Private q03H84FieldSpecified As Boolean
    
    Private q03H12Field As Long
    
    Private q03H12FieldSpecified As Boolean
    
    Private q03H13Field As Long
    
    Private q03H13FieldSpecified As Boolean
    
    Private q03H14Field As Long
    
    Private q03H14FieldSpecified As Boolean
    
    Private q03H16Field As Long
    
    Private q03H16FieldSpecified As Boolean
    
    Private q03H17Field As Long
    
    Private q03H17FieldSpecified As Boolean
    
    Private q03H18Field As Long
    
    Private q03H18FieldSpecified As Boolean
    
    Private q03H19Field As Long
    
    Private q03H19FieldSpecified As Boolean
    
    Private q03H20Field As Long
    
    Private q03H20FieldSpecified As Boolean
    
    Private q03H21Field As Long
    
    Private q03H21FieldSpecified As Boolean
    
    Private q03H22Field As Long
    
    Private q03H22FieldSpecified As Boolean
    
    Private q03H23Field As Long
    
    Private q03H23FieldSpecified As Boolean
    
    Private q03H24Field As Long
    
    Private q03H24FieldSpecified As Boolean
    
    Private q03H25Field As Long
    
    Private q03H25FieldSpecified As Boolean
    
    Private q03H26Field As Long
    
    Private q03H26FieldSpecified As Boolean
    
    Private q03H27Field As Long
    
    Private q03H27FieldSpecified As Boolean
    
    Private q03H28Field As Long
    
    Private q03H28FieldSpecified As Boolean
    
    Private q03H29Field As Long
    
    Private q03H29FieldSpecified As Boolean
    
    Private q03H31Field As Long
    
    Private q03H31FieldSpecified As Boolean
    
    Private q03H32Field As Long
    
    Private q03H32FieldSpecified As Boolean
    
    Private q03H83Field As Long
    
    Private q03H83FieldSpecified As Boolean
    
    Private q03H33Field As Long
    
    Private q03H33FieldSpecified As Boolean
    
    Private q03H34Field As Long
    
    Private q03H34FieldSpecified As Boolean
    
    Private q03H35Field As Long
    
    Private q03H35FieldSpecified As Boolean
    
    Private q03H36Field As Long
    
    Private q03H36FieldSpecified As Boolean
    
    Private q03H37Field As Long
    
    Private q03H37FieldSpecified As Boolean
    
    Private q03H38Field As Long
    
    Private q03H38FieldSpecified As Boolean
    
    Private q03H85Field As Long
    
    Private q03H85FieldSpecified As Boolean
    
    Private q03H39Field As Long
    
    Private q03H39FieldSpecified As Boolean
    
    Private q03H40Field As Long
    
    Private q03H40FieldSpecified As Boolean
    
    Private q03H41Field As Long
    
    Private q03H41FieldSpecified As Boolean
    
    Private q03H43Field As Long
    
    Private q03H43FieldSpecified As Boolean
    
    Private q03H44Field As Long
    
    Private q03H44FieldSpecified As Boolean
    
    Private q03H45Field As Long
    
    Private q03H45FieldSpecified As Boolean
    
    Private q03H46Field As Long
    
    Private q03H46FieldSpecified As Boolean
    
    Private q03H47Field As Long
    
    Private q03H47FieldSpecified As Boolean
    
    Private q03H48Field As Long
    
    Private q03H48FieldSpecified As Boolean
    
    Private q03H49Field As Long
    
    Private q03H49FieldSpecified As Boolean
    
    Private q03H50Field As Long
    
    Private q03H50FieldSpecified As Boolean
    
    Private q03H51Field As Long
    
    Private q03H51FieldSpecified As Boolean
    
    Private q03H52Field As Long
    
    Private q03H52FieldSpecified As Boolean
    
    Private q03H53Field As Long
    
    Private q03H53FieldSpecified As Boolean
    
    Private q03H54Field As Long
    
    Private q03H54FieldSpecified As Boolean
    
    Private q03H55Field As Long
    
    Private q03H55FieldSpecified As Boolean
    
    Private q03H56Field As Long
    
    Private q03H56FieldSpecified As Boolean
    
    Private q03H58Field As Long
    
    Private q03H58FieldSpecified As Boolean
    
    Private q03H59Field As Long
    
    Private q03H59FieldSpecified As Boolean
    
    Private q03H60Field As Long
    
    Private q03H60FieldSpecified As Boolean
    
    Private q03H61Field As Long
    
    Private q03H61FieldSpecified As Boolean
    
    Private q03H62Field As Long
    
    Private q03H62FieldSpecified As Boolean
    
    Private q03H63Field As Long
    
    Private q03H63FieldSpecified As Boolean
    
    Private q03H64Field As Long
    
    Private q03H64FieldSpecified As Boolean
    
    Private q03H65Field As Long
    
    Private q03H65FieldSpecified As Boolean
    
    Private q03H66Field As Long
    
    Private q03H66FieldSpecified As Boolean
    
    Private q03H67Field As Long
    
    Private q03H67FieldSpecified As Boolean
    
    Private q03H68Field As Long
    
    Private q03H68FieldSpecified As Boolean
    
    Private q03H69Field As Long
    
    Private q03H69FieldSpecified As Boolean
    
    Private q03H70Field As Long
    
    Private q03H70FieldSpecified As Boolean
    
    Private q03H71Field As Long
    
    Private q03H71FieldSpecified As Boolean
    
    Private q03H72Field As Long
    
    Private q03H72FieldSpecified As Boolean
    
    Private q03H73Field As Long
    
    Private q03H73FieldSpecified As Boolean
    
    Private q03H74Field As Long
    
    Private q03H74FieldSpecified As Boolean
    
    Private q03H75Field As Long
    
    Private q03H75FieldSpecified As Boolean
    
    Private q03H76Field As Long
    
    Private q03H76FieldSpecified As Boolean
    
    Private q03H77Field As Long
    
    Private q03H77FieldSpecified As Boolean
    
    Private q03H78Field As Long
    
    Private q03H78FieldSpecified As Boolean
    
    Private q03H79Field As Long
    
    Private q03H79FieldSpecified As Boolean
    
    Private q03H80Field As Long
    
    Private q03H80FieldSpecified As Boolean
    
    Private q03H86Field As Long
    
    Private q03H86FieldSpecified As Boolean
    
    Private q03H81Field As Long
    
    Private q03H81FieldSpecified As Boolean
    
    ''' <summary>
    ''' First of the 24 Long fields numbered H101 to H124. They pair with flags in the same way as
    ''' the 81 Long values above, for 105 Long values in all.
    ''' </summary>
    Private q03H101Field As Long
    
    Private q03H101FieldSpecified As Boolean
    
    Private q03H102Field As Long
    
    Private q03H102FieldSpecified As Boolean
    
    Private q03H103Field As Long
    
    Private q03H103FieldSpecified As Boolean
    
    Private q03H104Field As Long
    
    Private q03H104FieldSpecified As Boolean
    
    Private q03H105Field As Long
    
    Private q03H105FieldSpecified As Boolean
    
    Private q03H106Field As Long
    
    Private q03H106FieldSpecified As Boolean
    
    Private q03H107Field As Long
    
    Private q03H107FieldSpecified As Boolean
    
    Private q03H108Field As Long
    
    Private q03H108FieldSpecified As Boolean
    
    Private q03H109Field As Long
    
    Private q03H109FieldSpecified As Boolean
    
    Private q03H110Field As Long
    
    Private q03H110FieldSpecified As Boolean
    
    Private q03H111Field As Long
    
    Private q03H111FieldSpecified As Boolean
    
    Private q03H112Field As Long
    
    Private q03H112FieldSpecified As Boolean
    
    Private q03H113Field As Long
    
    Private q03H113FieldSpecified As Boolean
    
    Private q03H114Field As Long
    
    Private q03H114FieldSpecified As Boolean
    
    Private q03H115Field As Long
    
    Private q03H115FieldSpecified As Boolean
    
    Private q03H116Field As Long
    
    Private q03H116FieldSpecified As Boolean
    
    Private q03H117Field As Long
    
    Private q03H117FieldSpecified As Boolean
    
    Private q03H118Field As Long
    
    Private q03H118FieldSpecified As Boolean
    
    Private q03H119Field As Long
    
    Private q03H119FieldSpecified As Boolean
    
    Private q03H120Field As Long
    
    Private q03H120FieldSpecified As Boolean
    
    Private q03H121Field As Long
    
    Private q03H121FieldSpecified As Boolean
    
    Private q03H122Field As Long
    
    Private q03H122FieldSpecified As Boolean
    
    Private q03H123Field As Long
    
    Private q03H123FieldSpecified As Boolean
    
    Private q03H124Field As Long
    
    ''' <summary>
    ''' Closes the Long pairs. The members that follow use SByte, Decimal and Boolean, whose ranges
    ''' and text forms differ from Long, so code that treats every value as a Long has to stop at
    ''' this pair.
    ''' </summary>
    Private q03H124FieldSpecified As Boolean
    
    ''' <summary>
    ''' The option is held as a signed byte, so only -128 to 127 can be stored. An incoming
    ''' value outside that range makes deserialization throw instead of being clamped.
    ''' </summary>
    Private q030331opcaoField As SByte
    
    ''' <summary>
    ''' After a read this is True whenever Q03-033-1-opcao appeared, including with text 0, and
    ''' False otherwise, which is the only record of whether the input carried an option.
    ''' </summary>
    Private q030331opcaoFieldSpecified As Boolean
    
    ''' <summary>
    ''' These three values and the two Q04 values are Decimal, unlike the Long values of the
    ''' rest of section 03, so only they can carry fractions. A fractional text in one of the
    ''' Long elements makes deserialization throw.
    ''' </summary>
    Private q03H125Field As Decimal
    
    ''' <summary>
    ''' Guards Q03-H125 on both paths: writing skips the element while this is False, and reading
    ''' sets it to True when the element is present.
    ''' </summary>
    Private q03H125FieldSpecified As Boolean
    
    ''' <summary>
    ''' Decimal keeps base-10 digits exactly, up to 28 or 29 significant ones. 0.1D + 0.2D therefore
    ''' equals 0.3D here, while the same sum in Double gives 0.30000000000000004.
    ''' </summary>
    Private q03H126Field As Decimal
    
    Private q03H126FieldSpecified As Boolean
    
    Private q03H127Field As Decimal
    
    Private q03H127FieldSpecified As Boolean
    
    ''' <summary>
    ''' A Boolean value with its own flag gives three states: absent (flag False), false, and
    ''' true. The value alone cannot tell absent from false.
    ''' </summary>
    Private q030333opcaoField As Boolean
    
    ''' <summary>
    ''' Reading sets this to True for either text, true or false. A check that looks only at the
    ''' value would misreport a declared false as an absent option, so the flag has to be tested
    ''' first.
    ''' </summary>
    Private q030333opcaoFieldSpecified As Boolean
    
    ''' <summary>
    ''' Both lists are declared as arrays of lines, and neither has a Specified flag.
    ''' Whether a list element is written depends only on whether its field is Nothing.
    ''' </summary>
    Private q030334listaField() As AnexoHTypeQ030334listaQ030334linha
    
    ''' <summary>
    ''' This list is independent of the one above. Filling one does not touch the other, and
    ''' each stays Nothing until assigned.
    ''' </summary>
    Private q04listaField() As AnexoHTypeQ04listaQ04linha
    
    ''' <summary>
    ''' The two Q04 totals are written after the Q04 lines, because their properties are
    ''' declared after Q04lista.
    ''' </summary>
    Private q04H175Field As Decimal
    
    ''' <summary>
    ''' Backs Q04H175Specified. It does not depend on whether Q04lista holds lines, so the total and
    ''' the list are switched on separately.
    ''' </summary>
    Private q04H175FieldSpecified As Boolean
    
    Private q04H190Field As Decimal
    
    ''' <summary>
    ''' Backs Q04H190Specified, the flag of the last element this annex can write.
    ''' </summary>
    Private q04H190FieldSpecified As Boolean
    
    ''' <summary>
    ''' The string in XmlElement is the element name in the XML and must match the schema
    ''' exactly, hyphen included. The VB property name plays no part in the output. A Long is
    ''' written as a plain integer in invariant form, -1500 as "-1500", with no grouping or
    ''' currency sign. No range check is made: negative values are stored and written as given.
    ''' Incoming text that is not a whole number within the Long range makes deserialization
    ''' throw.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H01")>  _
    Public Property Q03H01() As Long
        Get
            ' After reading XML that lacks this element, this returns 0 and the flag stays
            ' False. Code that sums or checks values must look at the flag to tell a declared
            ' 0 from an absent field.
            Return Me.q03H01Field
        End Get
        Set
            ' Assigning a value does not set Q03H01Specified. A caller that fills the value
            ' and forgets the flag gets no element in the output, and the value is dropped
            ' without any error. The same holds for every value property in this class.
            Me.q03H01Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer treats a public Boolean named after a member plus "Specified" as that
    ''' member's presence switch. On writing it emits Q03-H01 only while this is True, and on
    ''' reading it sets this to True when the element is present. XmlIgnore keeps the switch
    ''' itself out of the XML. Renaming either property breaks the pairing, and the element is
    ''' then always written, 0 included.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H01Specified() As Boolean
        Get
            ' Reports the flag alone and never inspects the value, so True with a stored 0 still
            ' counts as a present element.
            Return Me.q03H01FieldSpecified
        End Get
        Set
            ' Setting this to False hides the value without clearing it, and setting it back
            ' to True writes the old value again. Setting it to True while the value is still
            ' 0 writes an explicit 0 element.
            Me.q03H01FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No H03 member exists. An incoming Q03-H03 element matches nothing; XmlSerializer raises
    ''' its UnknownElement event for it and otherwise skips it rather than failing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H02")>  _
    Public Property Q03H02() As Long
        Get
            ' Returns the stored number whether or not Q03H02Specified is set. A reader of this
            ' property cannot tell from the result alone whether Q03-H02 will be written.
            Return Me.q03H02Field
        End Get
        Set
            ' Any Long is accepted. Code that adds several of these values, such as Q03H01 +
            ' Q03H02, works in Long and, with the default VB overflow checks, raises
            ' OverflowException if the sum passes 9223372036854775807.
            Me.q03H02Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Worked case: Q03H02 = 750 with this flag True puts &lt;Q03-H02&gt;750&lt;/Q03-H02&gt; after
    ''' any Q03-H01 and before any Q03-H04. With the flag False nothing appears there, and 750 stays
    ''' only in memory.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H02Specified() As Boolean
        Get
            Return Me.q03H02FieldSpecified
        End Get
        Set
            ' Only the flag's state at the moment Serialize runs matters, so setting it before or
            ' after assigning Q03H02 gives the same output.
            Me.q03H02FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A reader matches the text Q03-H04 exactly, hyphen and case included. An element named Q03H04
    ''' or q03-h04 is not read into this property, which then keeps 0 with its flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H04")>  _
    Public Property Q03H04() As Long
        Get
            ' Between a read and a write the field can hold whatever was last assigned, not only
            ' 0. A stored 0 for an absent element is certain only in a new or freshly read
            ' instance.
            Return Me.q03H04Field
        End Get
        Set
            Me.q03H04Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Code that copies values from one annex to another has to copy this flag as well. Copying
    ''' Q03H04 alone leaves the element out of the copy's XML even though the number is there.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H04Specified() As Boolean
        Get
            Return Me.q03H04FieldSpecified
        End Get
        Set
            Me.q03H04FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Incoming text must be a whole number in invariant form: 42 reads as 42, while 42.0 or 1,000
    ''' make Deserialize throw an InvalidOperationException that wraps the parse error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H05")>  _
    Public Property Q03H05() As Long
        Get
            Return Me.q03H05Field
        End Get
        Set
            Me.q03H05Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Totals over present values need the flags. Example: Q03H04 = 100 with its flag True and
    ''' Q03H05 = 40 with its flag False add up to 100 when only flagged values count. They add up to
    ''' 140 if flags are ignored, even though Q03-H05 is absent from the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H05Specified() As Boolean
        Get
            Return Me.q03H05FieldSpecified
        End Get
        Set
            Me.q03H05FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q03-H82 sits between H05 and H06 because that is where the schema's sequence places it;
    ''' the numbers are element names, not a sort key. Sorting the properties by number would
    ''' move it past H81 and write it out of sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H82")>  _
    Public Property Q03H82() As Long
        Get
            Return Me.q03H82Field
        End Get
        Set
            Me.q03H82Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H82Specified() As Boolean
        Get
            Return Me.q03H82FieldSpecified
        End Get
        Set
            Me.q03H82FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H06")>  _
    Public Property Q03H06() As Long
        Get
            Return Me.q03H06Field
        End Get
        Set
            Me.q03H06Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H06Specified() As Boolean
        Get
            Return Me.q03H06FieldSpecified
        End Get
        Set
            Me.q03H06FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Elements are matched in the namespace set on the class. A Q03-H07 element in no namespace,
    ''' or in another one, is not read into this property, so the value stays 0 and Q03H07Specified
    ''' stays False, with no exception raised.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H07")>  _
    Public Property Q03H07() As Long
        Get
            Return Me.q03H07Field
        End Get
        Set
            Me.q03H07Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H07Specified() As Boolean
        Get
            Return Me.q03H07FieldSpecified
        End Get
        Set
            Me.q03H07FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An empty &lt;Q03-H08/&gt; is not read as 0. An empty string is not a valid Long, so
    ''' Deserialize throws instead of leaving a zero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H08")>  _
    Public Property Q03H08() As Long
        Get
            Return Me.q03H08Field
        End Get
        Set
            Me.q03H08Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H08Specified() As Boolean
        Get
            Return Me.q03H08FieldSpecified
        End Get
        Set
            Me.q03H08FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H09")>  _
    Public Property Q03H09() As Long
        Get
            Return Me.q03H09Field
        End Get
        Set
            Me.q03H09Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H09Specified() As Boolean
        Get
            Return Me.q03H09FieldSpecified
        End Get
        Set
            Me.q03H09FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The extremes of Long are written as their exact text, for example -9223372036854775808, and
    ''' read back unchanged. Text one step beyond either end in incoming XML makes Deserialize throw
    ''' rather than wrap around.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H10")>  _
    Public Property Q03H10() As Long
        Get
            Return Me.q03H10Field
        End Get
        Set
            Me.q03H10Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H10Specified() As Boolean
        Get
            Return Me.q03H10FieldSpecified
        End Get
        Set
            Me.q03H10FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Text with leading zeros is accepted on reading and normalized on writing:
    ''' &lt;Q03-H11&gt;007&lt;/Q03-H11&gt; reads as 7 and is written back as 7. A round trip can
    ''' therefore change the text while keeping the number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H11")>  _
    Public Property Q03H11() As Long
        Get
            Return Me.q03H11Field
        End Get
        Set
            Me.q03H11Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H11Specified() As Boolean
        Get
            Return Me.q03H11FieldSpecified
        End Get
        Set
            Me.q03H11FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q03-H84 is written between H11 and H12, its place in the schema's sequence, and must
    ''' stay declared here for that reason.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H84")>  _
    Public Property Q03H84() As Long
        Get
            Return Me.q03H84Field
        End Get
        Set
            Me.q03H84Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H84Specified() As Boolean
        Get
            Return Me.q03H84FieldSpecified
        End Get
        Set
            Me.q03H84FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H12")>  _
    Public Property Q03H12() As Long
        Get
            Return Me.q03H12Field
        End Get
        Set
            ' Values computed as Decimal or Double need converting before they land here. CLng
            ' rounds halves to the even neighbour, so 10.5 becomes 10 and 11.5 becomes 12, whereas
            ' Fix and Math.Truncate cut toward zero, giving 10 and 11. With Option Strict Off, an
            ' implicit conversion rounds like CLng.
            Me.q03H12Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H12Specified() As Boolean
        Get
            Return Me.q03H12FieldSpecified
        End Get
        Set
            Me.q03H12FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Both accessors are needed. XmlSerializer leaves out a public property that has no setter, so
    ''' making Q03H13 ReadOnly would drop Q03-H13 from both output and input.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H13")>  _
    Public Property Q03H13() As Long
        Get
            Return Me.q03H13Field
        End Get
        Set
            Me.q03H13Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H13Specified() As Boolean
        Get
            Return Me.q03H13FieldSpecified
        End Get
        Set
            Me.q03H13FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Narrowing the type to Integer would cap the value at 2147483647. Incoming Q03-H14 text above
    ''' that, which Long reads without trouble, would then make Deserialize throw.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H14")>  _
    Public Property Q03H14() As Long
        Get
            Return Me.q03H14Field
        End Get
        Set
            Me.q03H14Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H14Specified() As Boolean
        Get
            Return Me.q03H14FieldSpecified
        End Get
        Set
            Me.q03H14FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The numbering skips H15 here, and H30, H42 and H57 further down, as it skipped H03
    ''' above. An element with one of those names in incoming XML is not read into anything. A
    ''' property added for such a name would write an element the schema's sequence does not
    ''' list at that place.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H16")>  _
    Public Property Q03H16() As Long
        Get
            Return Me.q03H16Field
        End Get
        Set
            Me.q03H16Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H16Specified() As Boolean
        Get
            Return Me.q03H16FieldSpecified
        End Get
        Set
            Me.q03H16FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H17")>  _
    Public Property Q03H17() As Long
        Get
            Return Me.q03H17Field
        End Get
        Set
            Me.q03H17Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H17Specified() As Boolean
        Get
            Return Me.q03H17FieldSpecified
        End Get
        Set
            Me.q03H17FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H18")>  _
    Public Property Q03H18() As Long
        Get
            Return Me.q03H18Field
        End Get
        Set
            Me.q03H18Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H18Specified() As Boolean
        Get
            Return Me.q03H18FieldSpecified
        End Get
        Set
            Me.q03H18FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H19")>  _
    Public Property Q03H19() As Long
        Get
            Return Me.q03H19Field
        End Get
        Set
            Me.q03H19Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H19Specified() As Boolean
        Get
            Return Me.q03H19FieldSpecified
        End Get
        Set
            Me.q03H19FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H20")>  _
    Public Property Q03H20() As Long
        Get
            ' Round trip example: Q03H20 = 900 with Q03H20Specified False is written as no
            ' element, so deserializing that XML gives Q03H20 = 0 and the flag False. Only flagged
            ' values survive a write followed by a read.
            Return Me.q03H20Field
        End Get
        Set
            Me.q03H20Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H20Specified() As Boolean
        Get
            Return Me.q03H20FieldSpecified
        End Get
        Set
            Me.q03H20FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H21")>  _
    Public Property Q03H21() As Long
        Get
            Return Me.q03H21Field
        End Get
        Set
            ' Assignment raises no event and touches nothing else, so UI bindings or caches that
            ' mirror this value are not told of the change.
            Me.q03H21Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H21Specified() As Boolean
        Get
            Return Me.q03H21FieldSpecified
        End Get
        Set
            Me.q03H21FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H22")>  _
    Public Property Q03H22() As Long
        Get
            Return Me.q03H22Field
        End Get
        Set
            Me.q03H22Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H22Specified() As Boolean
        Get
            Return Me.q03H22FieldSpecified
        End Get
        Set
            Me.q03H22FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H23")>  _
    Public Property Q03H23() As Long
        Get
            Return Me.q03H23Field
        End Get
        Set
            Me.q03H23Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H23Specified() As Boolean
        Get
            ' Returns the stored flag without deriving it from the value. A nonzero Q03H23 can sit
            ' behind a False flag, as 900 does in the round trip noted at Q03H20.
            Return Me.q03H23FieldSpecified
        End Get
        Set
            Me.q03H23FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H24")>  _
    Public Property Q03H24() As Long
        Get
            Return Me.q03H24Field
        End Get
        Set
            Me.q03H24Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H24Specified() As Boolean
        Get
            Return Me.q03H24FieldSpecified
        End Get
        Set
            Me.q03H24FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' AnexoHType does not override Equals, so two instances holding the same values and flags are
    ''' unequal under Equals, which compares references. Comparing two annexes means comparing each
    ''' value and flag, or comparing their serialized XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H25")>  _
    Public Property Q03H25() As Long
        Get
            Return Me.q03H25Field
        End Get
        Set
            Me.q03H25Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H25Specified() As Boolean
        Get
            Return Me.q03H25FieldSpecified
        End Get
        Set
            Me.q03H25FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H26")>  _
    Public Property Q03H26() As Long
        Get
            ' Right after Deserialize, every value whose flag is False is 0. That link is not kept
            ' afterwards, because assignments can leave a nonzero value behind a False flag.
            Return Me.q03H26Field
        End Get
        Set
            Me.q03H26Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H26Specified() As Boolean
        Get
            Return Me.q03H26FieldSpecified
        End Get
        Set
            Me.q03H26FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H27")>  _
    Public Property Q03H27() As Long
        Get
            Return Me.q03H27Field
        End Get
        Set
            Me.q03H27Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H27Specified() As Boolean
        Get
            Return Me.q03H27FieldSpecified
        End Get
        Set
            Me.q03H27FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H28")>  _
    Public Property Q03H28() As Long
        Get
            Return Me.q03H28Field
        End Get
        Set
            Me.q03H28Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H28Specified() As Boolean
        Get
            Return Me.q03H28FieldSpecified
        End Get
        Set
            Me.q03H28FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H29")>  _
    Public Property Q03H29() As Long
        Get
            Return Me.q03H29Field
        End Get
        Set
            Me.q03H29Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H29Specified() As Boolean
        Get
            Return Me.q03H29FieldSpecified
        End Get
        Set
            Me.q03H29FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H31")>  _
    Public Property Q03H31() As Long
        Get
            Return Me.q03H31Field
        End Get
        Set
            Me.q03H31Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H31Specified() As Boolean
        Get
            Return Me.q03H31FieldSpecified
        End Get
        Set
            Me.q03H31FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H32")>  _
    Public Property Q03H32() As Long
        Get
            Return Me.q03H32Field
        End Get
        Set
            Me.q03H32Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H32Specified() As Boolean
        Get
            Return Me.q03H32FieldSpecified
        End Get
        Set
            Me.q03H32FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q03-H83 is written after H32 and before H33, so it stays between them here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H83")>  _
    Public Property Q03H83() As Long
        Get
            ' Its value and flag follow the same rules as the H32 and H33 members around it; only
            ' its position in the output is special.
            Return Me.q03H83Field
        End Get
        Set
            Me.q03H83Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H83Specified() As Boolean
        Get
            Return Me.q03H83FieldSpecified
        End Get
        Set
            Me.q03H83FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H33")>  _
    Public Property Q03H33() As Long
        Get
            Return Me.q03H33Field
        End Get
        Set
            Me.q03H33Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H33Specified() As Boolean
        Get
            Return Me.q03H33FieldSpecified
        End Get
        Set
            Me.q03H33FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H34")>  _
    Public Property Q03H34() As Long
        Get
            Return Me.q03H34Field
        End Get
        Set
            Me.q03H34Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H34Specified() As Boolean
        Get
            Return Me.q03H34FieldSpecified
        End Get
        Set
            Me.q03H34FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H35")>  _
    Public Property Q03H35() As Long
        Get
            Return Me.q03H35Field
        End Get
        Set
            Me.q03H35Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H35Specified() As Boolean
        Get
            Return Me.q03H35FieldSpecified
        End Get
        Set
            Me.q03H35FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H36")>  _
    Public Property Q03H36() As Long
        Get
            ' Writing only calls the getters, which return fields without changing them.
            ' Serializing the same instance twice, with no assignments in between, therefore
            ' yields the same XML.
            Return Me.q03H36Field
        End Get
        Set
            Me.q03H36Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H36Specified() As Boolean
        Get
            Return Me.q03H36FieldSpecified
        End Get
        Set
            Me.q03H36FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H37")>  _
    Public Property Q03H37() As Long
        Get
            Return Me.q03H37Field
        End Get
        Set
            Me.q03H37Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H37Specified() As Boolean
        Get
            Return Me.q03H37FieldSpecified
        End Get
        Set
            Me.q03H37FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H38")>  _
    Public Property Q03H38() As Long
        Get
            Return Me.q03H38Field
        End Get
        Set
            Me.q03H38Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H38Specified() As Boolean
        Get
            Return Me.q03H38FieldSpecified
        End Get
        Set
            Me.q03H38FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q03-H85 is written between H38 and H39, so it stays between them here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H85")>  _
    Public Property Q03H85() As Long
        Get
            Return Me.q03H85Field
        End Get
        Set
            Me.q03H85Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H85Specified() As Boolean
        Get
            Return Me.q03H85FieldSpecified
        End Get
        Set
            Me.q03H85FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H39")>  _
    Public Property Q03H39() As Long
        Get
            Return Me.q03H39Field
        End Get
        Set
            Me.q03H39Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H39Specified() As Boolean
        Get
            Return Me.q03H39FieldSpecified
        End Get
        Set
            Me.q03H39FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H40")>  _
    Public Property Q03H40() As Long
        Get
            ' Deserialize builds a new AnexoHType; it does not fill an existing instance. Values
            ' and flags in an object the program already holds stay as they were.
            Return Me.q03H40Field
        End Get
        Set
            Me.q03H40Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H40Specified() As Boolean
        Get
            Return Me.q03H40FieldSpecified
        End Get
        Set
            Me.q03H40FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H41")>  _
    Public Property Q03H41() As Long
        Get
            Return Me.q03H41Field
        End Get
        Set
            Me.q03H41Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H41Specified() As Boolean
        Get
            Return Me.q03H41FieldSpecified
        End Get
        Set
            Me.q03H41FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H43")>  _
    Public Property Q03H43() As Long
        Get
            Return Me.q03H43Field
        End Get
        Set
            Me.q03H43Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H43Specified() As Boolean
        Get
            Return Me.q03H43FieldSpecified
        End Get
        Set
            Me.q03H43FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H44")>  _
    Public Property Q03H44() As Long
        Get
            Return Me.q03H44Field
        End Get
        Set
            Me.q03H44Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H44Specified() As Boolean
        Get
            Return Me.q03H44FieldSpecified
        End Get
        Set
            Me.q03H44FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H45")>  _
    Public Property Q03H45() As Long
        Get
            Return Me.q03H45Field
        End Get
        Set
            Me.q03H45Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H45Specified() As Boolean
        Get
            Return Me.q03H45FieldSpecified
        End Get
        Set
            Me.q03H45FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H46")>  _
    Public Property Q03H46() As Long
        Get
            Return Me.q03H46Field
        End Get
        Set
            Me.q03H46Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag has to remain Public. The serializer finds the pairing only through a public member
    ''' named Q03H46Specified; if this were made Private, Q03-H46 would be written on every call, 0
    ''' included.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H46Specified() As Boolean
        Get
            Return Me.q03H46FieldSpecified
        End Get
        Set
            Me.q03H46FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H47")>  _
    Public Property Q03H47() As Long
        Get
            Return Me.q03H47Field
        End Get
        Set
            Me.q03H47Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H47Specified() As Boolean
        Get
            ' Serves as the presence test when values are shown. A form that shows a blank for
            ' absent elements and 0 for declared zeros reads this before Q03H47.
            Return Me.q03H47FieldSpecified
        End Get
        Set
            Me.q03H47FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H48")>  _
    Public Property Q03H48() As Long
        Get
            Return Me.q03H48Field
        End Get
        Set
            Me.q03H48Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H48Specified() As Boolean
        Get
            Return Me.q03H48FieldSpecified
        End Get
        Set
            Me.q03H48FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H49")>  _
    Public Property Q03H49() As Long
        Get
            Return Me.q03H49Field
        End Get
        Set
            Me.q03H49Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H49Specified() As Boolean
        Get
            Return Me.q03H49FieldSpecified
        End Get
        Set
            Me.q03H49FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H50")>  _
    Public Property Q03H50() As Long
        Get
            Return Me.q03H50Field
        End Get
        Set
            Me.q03H50Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H50Specified() As Boolean
        Get
            Return Me.q03H50FieldSpecified
        End Get
        Set
            Me.q03H50FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H51")>  _
    Public Property Q03H51() As Long
        Get
            Return Me.q03H51Field
        End Get
        Set
            Me.q03H51Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H51Specified() As Boolean
        Get
            Return Me.q03H51FieldSpecified
        End Get
        Set
            Me.q03H51FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H52")>  _
    Public Property Q03H52() As Long
        Get
            Return Me.q03H52Field
        End Get
        Set
            Me.q03H52Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H52Specified() As Boolean
        Get
            Return Me.q03H52FieldSpecified
        End Get
        Set
            Me.q03H52FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning Q03H51 := 150 leaves Q03H53 and every other member as they were. A caller that
    ''' keeps one value as the sum of others has to recompute it after each change.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H53")>  _
    Public Property Q03H53() As Long
        Get
            Return Me.q03H53Field
        End Get
        Set
            Me.q03H53Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H53Specified() As Boolean
        Get
            Return Me.q03H53FieldSpecified
        End Get
        Set
            Me.q03H53FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H54")>  _
    Public Property Q03H54() As Long
        Get
            Return Me.q03H54Field
        End Get
        Set
            Me.q03H54Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H54Specified() As Boolean
        Get
            Return Me.q03H54FieldSpecified
        End Get
        Set
            Me.q03H54FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H55")>  _
    Public Property Q03H55() As Long
        Get
            Return Me.q03H55Field
        End Get
        Set
            Me.q03H55Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H55Specified() As Boolean
        Get
            Return Me.q03H55FieldSpecified
        End Get
        Set
            Me.q03H55FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H56")>  _
    Public Property Q03H56() As Long
        Get
            Return Me.q03H56Field
        End Get
        Set
            Me.q03H56Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H56Specified() As Boolean
        Get
            Return Me.q03H56FieldSpecified
        End Get
        Set
            Me.q03H56FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H58")>  _
    Public Property Q03H58() As Long
        Get
            Return Me.q03H58Field
        End Get
        Set
            Me.q03H58Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H58Specified() As Boolean
        Get
            Return Me.q03H58FieldSpecified
        End Get
        Set
            Me.q03H58FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H59")>  _
    Public Property Q03H59() As Long
        Get
            Return Me.q03H59Field
        End Get
        Set
            Me.q03H59Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H59Specified() As Boolean
        Get
            Return Me.q03H59FieldSpecified
        End Get
        Set
            Me.q03H59FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H60")>  _
    Public Property Q03H60() As Long
        Get
            ' Callers holding values in Integer variables convert with CInt, which throws
            ' OverflowException when this getter returns more than 2147483647, for example
            ' 3000000000.
            Return Me.q03H60Field
        End Get
        Set
            Me.q03H60Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H60Specified() As Boolean
        Get
            Return Me.q03H60FieldSpecified
        End Get
        Set
            Me.q03H60FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' There is no collection of the values. Work over all of them, such as clearing every element
    ''' or counting the present ones, has to name each pair in turn or use reflection over the
    ''' Specified properties.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H61")>  _
    Public Property Q03H61() As Long
        Get
            Return Me.q03H61Field
        End Get
        Set
            Me.q03H61Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H61Specified() As Boolean
        Get
            Return Me.q03H61FieldSpecified
        End Get
        Set
            Me.q03H61FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H62")>  _
    Public Property Q03H62() As Long
        Get
            Return Me.q03H62Field
        End Get
        Set
            Me.q03H62Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H62Specified() As Boolean
        Get
            Return Me.q03H62FieldSpecified
        End Get
        Set
            Me.q03H62FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H63")>  _
    Public Property Q03H63() As Long
        Get
            ' The getter only returns a field, so reading any value, present or not, cannot fail
            ' at any point in the object's life.
            Return Me.q03H63Field
        End Get
        Set
            Me.q03H63Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H63Specified() As Boolean
        Get
            Return Me.q03H63FieldSpecified
        End Get
        Set
            Me.q03H63FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H64")>  _
    Public Property Q03H64() As Long
        Get
            Return Me.q03H64Field
        End Get
        Set
            Me.q03H64Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H64Specified() As Boolean
        Get
            Return Me.q03H64FieldSpecified
        End Get
        Set
            Me.q03H64FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H65")>  _
    Public Property Q03H65() As Long
        Get
            Return Me.q03H65Field
        End Get
        Set
            Me.q03H65Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H65Specified() As Boolean
        Get
            Return Me.q03H65FieldSpecified
        End Get
        Set
            Me.q03H65FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reflection sees Q03H66 and Q03H66Specified as two separate properties. The element name
    ''' Q03-H66 is reachable only through the XmlElement attribute on the value property, not from
    ''' the VB name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H66")>  _
    Public Property Q03H66() As Long
        Get
            Return Me.q03H66Field
        End Get
        Set
            Me.q03H66Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H66Specified() As Boolean
        Get
            Return Me.q03H66FieldSpecified
        End Get
        Set
            Me.q03H66FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H67")>  _
    Public Property Q03H67() As Long
        Get
            Return Me.q03H67Field
        End Get
        Set
            Me.q03H67Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H67Specified() As Boolean
        Get
            Return Me.q03H67FieldSpecified
        End Get
        Set
            Me.q03H67FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each element name may be used by one member only. Copying a block like this one and leaving
    ''' the name as Q03-H68 makes the XmlSerializer constructor throw InvalidOperationException when
    ''' it reflects the type, before any XML is read or written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H68")>  _
    Public Property Q03H68() As Long
        Get
            Return Me.q03H68Field
        End Get
        Set
            Me.q03H68Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H68Specified() As Boolean
        Get
            Return Me.q03H68FieldSpecified
        End Get
        Set
            Me.q03H68FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H69")>  _
    Public Property Q03H69() As Long
        Get
            Return Me.q03H69Field
        End Get
        Set
            Me.q03H69Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H69Specified() As Boolean
        Get
            Return Me.q03H69FieldSpecified
        End Get
        Set
            Me.q03H69FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H70")>  _
    Public Property Q03H70() As Long
        Get
            Return Me.q03H70Field
        End Get
        Set
            Me.q03H70Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H70Specified() As Boolean
        Get
            Return Me.q03H70FieldSpecified
        End Get
        Set
            Me.q03H70FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H71")>  _
    Public Property Q03H71() As Long
        Get
            Return Me.q03H71Field
        End Get
        Set
            Me.q03H71Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H71Specified() As Boolean
        Get
            Return Me.q03H71FieldSpecified
        End Get
        Set
            Me.q03H71FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H72")>  _
    Public Property Q03H72() As Long
        Get
            Return Me.q03H72Field
        End Get
        Set
            Me.q03H72Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H72Specified() As Boolean
        Get
            Return Me.q03H72FieldSpecified
        End Get
        Set
            Me.q03H72FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H73")>  _
    Public Property Q03H73() As Long
        Get
            Return Me.q03H73Field
        End Get
        Set
            Me.q03H73Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H73Specified() As Boolean
        Get
            Return Me.q03H73FieldSpecified
        End Get
        Set
            Me.q03H73FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No member sets an Order on XmlElement. If a change gave Order to one member, the serializer
    ''' would demand it on every other element member of the class, so output order here rests on
    ''' declaration position alone.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H74")>  _
    Public Property Q03H74() As Long
        Get
            Return Me.q03H74Field
        End Get
        Set
            Me.q03H74Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H74Specified() As Boolean
        Get
            Return Me.q03H74FieldSpecified
        End Get
        Set
            Me.q03H74FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H75")>  _
    Public Property Q03H75() As Long
        Get
            Return Me.q03H75Field
        End Get
        Set
            Me.q03H75Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H75Specified() As Boolean
        Get
            Return Me.q03H75FieldSpecified
        End Get
        Set
            Me.q03H75FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H76")>  _
    Public Property Q03H76() As Long
        Get
            Return Me.q03H76Field
        End Get
        Set
            Me.q03H76Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H76Specified() As Boolean
        Get
            Return Me.q03H76FieldSpecified
        End Get
        Set
            Me.q03H76FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H77")>  _
    Public Property Q03H77() As Long
        Get
            Return Me.q03H77Field
        End Get
        Set
            Me.q03H77Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H77Specified() As Boolean
        Get
            Return Me.q03H77FieldSpecified
        End Get
        Set
            Me.q03H77FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H78")>  _
    Public Property Q03H78() As Long
        Get
            Return Me.q03H78Field
        End Get
        Set
            Me.q03H78Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H78Specified() As Boolean
        Get
            Return Me.q03H78FieldSpecified
        End Get
        Set
            Me.q03H78FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H79")>  _
    Public Property Q03H79() As Long
        Get
            Return Me.q03H79Field
        End Get
        Set
            Me.q03H79Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H79Specified() As Boolean
        Get
            Return Me.q03H79FieldSpecified
        End Get
        Set
            Me.q03H79FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H80")>  _
    Public Property Q03H80() As Long
        Get
            Return Me.q03H80Field
        End Get
        Set
            Me.q03H80Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H80Specified() As Boolean
        Get
            Return Me.q03H80FieldSpecified
        End Get
        Set
            Me.q03H80FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q03-H86 is written before H81, so H81, not H86, closes the first numbered run in the
    ''' output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H86")>  _
    Public Property Q03H86() As Long
        Get
            Return Me.q03H86Field
        End Get
        Set
            Me.q03H86Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H86Specified() As Boolean
        Get
            Return Me.q03H86FieldSpecified
        End Get
        Set
            Me.q03H86FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A new section 03 Long whose schema place falls between two existing elements goes between
    ''' their property blocks. It needs a value property whose XmlElement carries the element name,
    ''' and a public Boolean property named after it plus Specified, marked XmlIgnore, each with its
    ''' own backing field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H81")>  _
    Public Property Q03H81() As Long
        Get
            Return Me.q03H81Field
        End Get
        Set
            Me.q03H81Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H81Specified() As Boolean
        Get
            Return Me.q03H81FieldSpecified
        End Get
        Set
            Me.q03H81FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' From here the numbers restart at H101 and run without gaps to H124. This run is written
    ''' after H81 and before the option and Decimal members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H101")>  _
    Public Property Q03H101() As Long
        Get
            ' Values in this second run are read and written like those in the first. The restart
            ' of the numbering changes only where they appear, not their type or text form.
            Return Me.q03H101Field
        End Get
        Set
            Me.q03H101Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H101Specified() As Boolean
        Get
            Return Me.q03H101FieldSpecified
        End Get
        Set
            Me.q03H101FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H102")>  _
    Public Property Q03H102() As Long
        Get
            Return Me.q03H102Field
        End Get
        Set
            Me.q03H102Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H102Specified() As Boolean
        Get
            Return Me.q03H102FieldSpecified
        End Get
        Set
            Me.q03H102FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H103")>  _
    Public Property Q03H103() As Long
        Get
            Return Me.q03H103Field
        End Get
        Set
            Me.q03H103Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H103Specified() As Boolean
        Get
            Return Me.q03H103FieldSpecified
        End Get
        Set
            Me.q03H103FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H104")>  _
    Public Property Q03H104() As Long
        Get
            Return Me.q03H104Field
        End Get
        Set
            Me.q03H104Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H104Specified() As Boolean
        Get
            Return Me.q03H104FieldSpecified
        End Get
        Set
            Me.q03H104FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H105")>  _
    Public Property Q03H105() As Long
        Get
            Return Me.q03H105Field
        End Get
        Set
            Me.q03H105Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H105Specified() As Boolean
        Get
            Return Me.q03H105FieldSpecified
        End Get
        Set
            Me.q03H105FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H106")>  _
    Public Property Q03H106() As Long
        Get
            Return Me.q03H106Field
        End Get
        Set
            Me.q03H106Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H106Specified() As Boolean
        Get
            Return Me.q03H106FieldSpecified
        End Get
        Set
            Me.q03H106FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H107")>  _
    Public Property Q03H107() As Long
        Get
            Return Me.q03H107Field
        End Get
        Set
            Me.q03H107Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H107Specified() As Boolean
        Get
            Return Me.q03H107FieldSpecified
        End Get
        Set
            Me.q03H107FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H108")>  _
    Public Property Q03H108() As Long
        Get
            Return Me.q03H108Field
        End Get
        Set
            Me.q03H108Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H108Specified() As Boolean
        Get
            Return Me.q03H108FieldSpecified
        End Get
        Set
            Me.q03H108FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H109")>  _
    Public Property Q03H109() As Long
        Get
            Return Me.q03H109Field
        End Get
        Set
            Me.q03H109Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H109Specified() As Boolean
        Get
            Return Me.q03H109FieldSpecified
        End Get
        Set
            Me.q03H109FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H110")>  _
    Public Property Q03H110() As Long
        Get
            Return Me.q03H110Field
        End Get
        Set
            Me.q03H110Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H110Specified() As Boolean
        Get
            Return Me.q03H110FieldSpecified
        End Get
        Set
            Me.q03H110FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H111")>  _
    Public Property Q03H111() As Long
        Get
            Return Me.q03H111Field
        End Get
        Set
            Me.q03H111Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H111Specified() As Boolean
        Get
            Return Me.q03H111FieldSpecified
        End Get
        Set
            Me.q03H111FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H112")>  _
    Public Property Q03H112() As Long
        Get
            ' CDec of this value is exact, because Decimal holds every Long without loss. Totals
            ' that mix these Long values with the Decimal ones can be worked in Decimal without
            ' rounding the Long side.
            Return Me.q03H112Field
        End Get
        Set
            Me.q03H112Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H112Specified() As Boolean
        Get
            Return Me.q03H112FieldSpecified
        End Get
        Set
            Me.q03H112FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H113")>  _
    Public Property Q03H113() As Long
        Get
            Return Me.q03H113Field
        End Get
        Set
            Me.q03H113Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H113Specified() As Boolean
        Get
            Return Me.q03H113FieldSpecified
        End Get
        Set
            Me.q03H113FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H114")>  _
    Public Property Q03H114() As Long
        Get
            Return Me.q03H114Field
        End Get
        Set
            Me.q03H114Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H114Specified() As Boolean
        Get
            Return Me.q03H114FieldSpecified
        End Get
        Set
            Me.q03H114FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H115")>  _
    Public Property Q03H115() As Long
        Get
            ' Converting to Double loses exactness above 9007199254740992; for example,
            ' 9007199254740993 becomes 9007199254740992. Sums meant for this element stay exact
            ' only in Long or Decimal.
            Return Me.q03H115Field
        End Get
        Set
            Me.q03H115Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H115Specified() As Boolean
        Get
            Return Me.q03H115FieldSpecified
        End Get
        Set
            Me.q03H115FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H116")>  _
    Public Property Q03H116() As Long
        Get
            Return Me.q03H116Field
        End Get
        Set
            Me.q03H116Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H116Specified() As Boolean
        Get
            Return Me.q03H116FieldSpecified
        End Get
        Set
            Me.q03H116FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H117")>  _
    Public Property Q03H117() As Long
        Get
            Return Me.q03H117Field
        End Get
        Set
            Me.q03H117Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H117Specified() As Boolean
        Get
            Return Me.q03H117FieldSpecified
        End Get
        Set
            Me.q03H117FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H118")>  _
    Public Property Q03H118() As Long
        Get
            ' An object initializer such as New AnexoHType With {.Q03H118 = 5} leaves
            ' Q03H118Specified False. The initializer needs .Q03H118Specified = True as well for
            ' Q03-H118 to be written.
            Return Me.q03H118Field
        End Get
        Set
            Me.q03H118Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H118Specified() As Boolean
        Get
            Return Me.q03H118FieldSpecified
        End Get
        Set
            Me.q03H118FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H119")>  _
    Public Property Q03H119() As Long
        Get
            Return Me.q03H119Field
        End Get
        Set
            Me.q03H119Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H119Specified() As Boolean
        Get
            Return Me.q03H119FieldSpecified
        End Get
        Set
            Me.q03H119FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H120")>  _
    Public Property Q03H120() As Long
        Get
            Return Me.q03H120Field
        End Get
        Set
            Me.q03H120Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H120Specified() As Boolean
        Get
            Return Me.q03H120FieldSpecified
        End Get
        Set
            Me.q03H120FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H121")>  _
    Public Property Q03H121() As Long
        Get
            Return Me.q03H121Field
        End Get
        Set
            Me.q03H121Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H121Specified() As Boolean
        Get
            ' A validation that tests this flag before the value, as in If x.Q03H121Specified
            ' AndAlso x.Q03H121 < 0, does not judge an absent element with its 0 default as a
            ' declared 0.
            Return Me.q03H121FieldSpecified
        End Get
        Set
            Me.q03H121FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H122")>  _
    Public Property Q03H122() As Long
        Get
            Return Me.q03H122Field
        End Get
        Set
            Me.q03H122Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H122Specified() As Boolean
        Get
            Return Me.q03H122FieldSpecified
        End Get
        Set
            Me.q03H122FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H123")>  _
    Public Property Q03H123() As Long
        Get
            Return Me.q03H123Field
        End Get
        Set
            Me.q03H123Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H123Specified() As Boolean
        Get
            Return Me.q03H123FieldSpecified
        End Get
        Set
            Me.q03H123FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' H124 is the last Long value. The signed-byte option follows it in the output, then the
    ''' three Decimal values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H124")>  _
    Public Property Q03H124() As Long
        Get
            Return Me.q03H124Field
        End Get
        Set
            Me.q03H124Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H124Specified() As Boolean
        Get
            Return Me.q03H124FieldSpecified
        End Get
        Set
            Me.q03H124FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name Q03-033-1-opcao has a different shape from the H-numbered ones and must
    ''' be kept exactly as written. The value is written as a plain signed integer, 2 as "2". It
    ''' goes out only while Q030331opcaoSpecified is True; the 0 default alone says nothing
    ''' about whether an option was chosen.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-033-1-opcao")>  _
    Public Property Q030331opcao() As SByte
        Get
            ' On reading, text such as 200 or -129 is outside SByte and makes Deserialize throw,
            ' while -1 is stored and written back as -1.
            Return Me.q030331opcaoField
        End Get
        Set
            ' Callers converting from Integer use CSByte, which throws OverflowException for 128
            ' or more before this setter runs. Values already in range are stored unchanged.
            Me.q030331opcaoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Leaving this False is the only way to send no choice; 0 with the flag True is sent as an
    ''' explicit option 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q030331opcaoSpecified() As Boolean
        Get
            Return Me.q030331opcaoFieldSpecified
        End Get
        Set
            Me.q030331opcaoFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal is written in invariant form and keeps its scale. 1234.5D comes out as "1234.5"
    ''' and 1234.50D as "1234.50", always with a dot as separator, whatever the Windows regional
    ''' settings. This class applies no rounding and no digit limit.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-H125")>  _
    Public Property Q03H125() As Decimal
        Get
            ' Reading keeps the scale of the text: 1234.50 reads back as 1234.50D and is written
            ' as 1234.50 again. It compares equal to 1234.5D, yet its text differs, so checks on
            ' the XML text see a difference where numeric checks see none.
            Return Me.q03H125Field
        End Get
        Set
            ' Numbers parsed from user input under a culture that uses a comma, where
            ' Decimal.Parse turns 1,5 into 1.5, reach this setter as values and are written with a
            ' dot. The XML text 1,5 itself makes Deserialize throw.
            Me.q03H125Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' As with the Long values, only this flag tells a Decimal 0 from an absent element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H125Specified() As Boolean
        Get
            Return Me.q03H125FieldSpecified
        End Get
        Set
            Me.q03H125FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H126")>  _
    Public Property Q03H126() As Decimal
        Get
            Return Me.q03H126Field
        End Get
        Set
            ' No rounding happens here, so callers round before assigning. Math.Round(2.345D, 2)
            ' gives 2.34 by rounding halves to even, and Math.Round(2.345D, 2,
            ' MidpointRounding.AwayFromZero) gives 2.35.
            Me.q03H126Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H126Specified() As Boolean
        Get
            Return Me.q03H126FieldSpecified
        End Get
        Set
            Me.q03H126FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03-H127")>  _
    Public Property Q03H127() As Decimal
        Get
            Return Me.q03H127Field
        End Get
        Set
            Me.q03H127Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03H127Specified() As Boolean
        Get
            ' A present but empty <Q03-H127/> element is not read as 0. Empty text is not a valid
            ' Decimal and makes Deserialize throw.
            Return Me.q03H127FieldSpecified
        End Get
        Set
            Me.q03H127FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as "true" or "false"; on reading, "1" and "0" are also accepted. It sits between
    ''' the Decimal values and the lists in the output, so it must stay declared here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-033-3-opcao")>  _
    Public Property Q030333opcao() As Boolean
        Get
            ' Text 1 reads as True and is written back as true, so a round trip can change the
            ' text while keeping the meaning.
            Return Me.q030333opcaoField
        End Get
        Set
            Me.q030333opcaoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' While this is False, the option is left out even when its value is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q030333opcaoSpecified() As Boolean
        Get
            ' Reading accepts lower-case true and false and the digits 1 and 0. Text such as True
            ' with a capital, or yes, makes Deserialize throw.
            Return Me.q030333opcaoFieldSpecified
        End Get
        Set
            Me.q030333opcaoFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as a Q03-033-4-lista wrapper holding Q03-033-4-linha items. With IsNullable
    ''' left at its default on XmlArray, a Nothing list writes no wrapper at all, while an empty
    ''' array writes an empty wrapper element. IsNullable:=false on the items means no item is
    ''' written with xsi:nil. The order of the two attributes has no effect.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Q03-033-4-linha", GetType(AnexoHTypeQ030334listaQ030334linha), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("Q03-033-4-lista")>  _
    Public Property Q030334lista() As AnexoHTypeQ030334listaQ030334linha()
        Get
            ' Returns the stored array itself, so changing its entries changes this annex
            ' directly.
            Return Me.q030334listaField
        End Get
        Set
            ' The setter keeps the caller's array by reference rather than a copy. Later
            ' changes the caller makes to that array show up in the next serialization.
            ' Assigning Nothing removes the whole list from the output.
            Me.q030334listaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a Q04-lista wrapper with Q04-linha items. Being declared after every section
    ''' 03 member, the whole Q04 block follows section 03 in the output. Nothing and empty
    ''' behave as for the list above: no wrapper versus an empty wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q04-lista"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Q04-linha", GetType(AnexoHTypeQ04listaQ04linha), IsNullable:=false)>  _
    Public Property Q04lista() As AnexoHTypeQ04listaQ04linha()
        Get
            ' Returns the stored array itself, not a copy.
            Return Me.q04listaField
        End Get
        Set
            ' Stored by reference, as with the list above.
            Me.q04listaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Declared after Q04lista, so it is written after the list's lines; moving it above the
    ''' list would put it out of sequence. The class does not derive this from the lines:
    ''' whatever is assigned is sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-H175")>  _
    Public Property Q04H175() As Decimal
        Get
            ' A flagged 0.00D is written as 0.00 and a flagged 0D as 0. Both mean zero, but the
            ' text follows the scale the caller used.
            Return Me.q04H175Field
        End Get
        Set
            ' The setter accepts negative and fractional totals alike, such as -12.75D, and stores
            ' them as given.
            Me.q04H175Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Left False, Q04-H175 is omitted even when the Q04 list has lines.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04H175Specified() As Boolean
        Get
            ' Returns only the flag. It does not look at whether Q04lista is Nothing, empty or
            ' filled.
            Return Me.q04H175FieldSpecified
        End Get
        Set
            Me.q04H175FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-H190 is the last element of this annex in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-H190")>  _
    Public Property Q04H190() As Decimal
        Get
            ' Members are written in declaration order, so any property declared below this block
            ' would be written after Q04-H190.
            Return Me.q04H190Field
        End Get
        Set
            Me.q04H190Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Left False, Q04-H190 is omitted whatever value it holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04H190Specified() As Boolean
        Get
            ' False on a new instance and after reading XML that has no Q04-H190 element.
            Return Me.q04H190FieldSpecified
        End Get
        Set
            ' As with every setter in the class, this only stores the flag. Nothing here checks
            ' what Q04H190 holds when the flag is turned on.
            Me.q04H190FieldSpecified = value
        End Set
    End Property
End Class
