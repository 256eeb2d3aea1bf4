' Maps one annex element to a plain object for XmlSerializer. Calling code sets a value property
' and its Specified flag for each box it fills, then serializes the object, and deserializing
' fills the same pairs back from the XML. The class has nothing but fields and pass-through
' accessors, so it does no sums, range checks or cross-checks between boxes, and no box depends on
' another. Output order follows the order of the public properties, from Q03 through the Q08
' amounts, and the id goes on the annex element as an attribute. Option Strict Off lets callers
' assign values of other types, which are converted only at run time.
Option Strict Off
Option Explicit On


''' <summary>
''' Holds one annex for XmlSerializer. Each box is a pair of members: the value, and a Boolean
''' saying whether the box was filled in. XmlSerializer links a public Boolean property named after
''' a member plus "Specified" to that member. When writing, it leaves the element out while the flag
''' is False. When reading, it sets the flag to True only for elements that are present. A new
''' instance therefore has every flag False, and serializing it as is writes the annex element with
''' no box children.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoMType
    
    ''' <summary>
    ''' An SByte holds only -128 through 127. With Option Strict Off, assigning an Integer to
    ''' Q03opcao compiles, and a value outside that range throws OverflowException at run time. An
    ''' XML value outside the range makes Deserialize fail with an exception.
    ''' </summary>
    Private q03opcaoField As SByte
    
    ''' <summary>
    ''' Kept apart from the SByte because each of its 256 values can be a real answer, which leaves
    ''' no spare value to mark a blank box; only this flag marks one.
    ''' </summary>
    Private q03opcaoFieldSpecified As Boolean
    
    ''' <summary>
    ''' Amount fields start at 0 with their flag False. A 0 with the flag False is a blank box and
    ''' is not written. A 0 with the flag True is written as an explicit zero. Code that tests only
    ''' the value cannot tell a blank box from one filled with zero.
    ''' </summary>
    Private q04M01Field As Decimal
    
    ''' <summary>
    ''' Starts False, so a new instance writes no Q04-M01 even though the amount reads 0. Only the
    ''' Q04M01Specified setter changes it, and that setter is called either by calling code or by
    ''' Deserialize when the element is present.
    ''' </summary>
    Private q04M01FieldSpecified As Boolean
    
    ''' <summary>
    ''' Each amount field from here on pairs with the Boolean declared right after it. XmlSerializer
    ''' links a pair through the public property names, not these private ones, so renaming a
    ''' private field alone leaves the XML as it is.
    ''' </summary>
    Private q04M02Field As Decimal
    
    ''' <summary>
    ''' No member of the class reads these flags, so keeping a flag in step with its amount is up to
    ''' the calling code; assigning an amount never turns its flag on.
    ''' </summary>
    Private q04M02FieldSpecified As Boolean
    
    Private q04M03Field As Decimal
    
    Private q04M03FieldSpecified As Boolean
    
    Private q04M04Field As Decimal
    
    Private q04M04FieldSpecified As Boolean
    
    Private q04M05Field As Decimal
    
    Private q04M05FieldSpecified As Boolean
    
    Private q04M06Field As Decimal
    
    Private q04M06FieldSpecified As Boolean
    
    Private q04M07Field As Decimal
    
    Private q04M07FieldSpecified As Boolean
    
    Private q04M08Field As Decimal
    
    Private q04M08FieldSpecified As Boolean
    
    Private q04M09Field As Decimal
    
    Private q04M09FieldSpecified As Boolean
    
    Private q04M10Field As Decimal
    
    Private q04M10FieldSpecified As Boolean
    
    Private q04M11Field As Decimal
    
    Private q04M11FieldSpecified As Boolean
    
    Private q04M12Field As Decimal
    
    Private q04M12FieldSpecified As Boolean
    
    Private q04M13Field As Decimal
    
    Private q04M13FieldSpecified As Boolean
    
    Private q04M14Field As Decimal
    
    Private q04M14FieldSpecified As Boolean
    
    Private q04M15Field As Decimal
    
    Private q04M15FieldSpecified As Boolean
    
    Private q04M16Field As Decimal
    
    Private q04M16FieldSpecified As Boolean
    
    Private q04M17Field As Decimal
    
    Private q04M17FieldSpecified As Boolean
    
    Private q04M18Field As Decimal
    
    Private q04M18FieldSpecified As Boolean
    
    Private q04M19Field As Decimal
    
    Private q04M19FieldSpecified As Boolean
    
    ''' <summary>
    ''' The order of the private fields has no effect on the XML; only the order of the public
    ''' properties decides where each element is written.
    ''' </summary>
    Private q04M60Field As Decimal
    
    Private q04M60FieldSpecified As Boolean
    
    Private q04M61Field As Decimal
    
    Private q04M61FieldSpecified As Boolean
    
    Private q04M62Field As Decimal
    
    Private q04M62FieldSpecified As Boolean
    
    Private q04M63Field As Decimal
    
    Private q04M63FieldSpecified As Boolean
    
    Private q04M64Field As Decimal
    
    Private q04M64FieldSpecified As Boolean
    
    ''' <summary>
    ''' A Decimal holds up to 28 or 29 significant digits. An amount in the XML beyond that range
    ''' makes Deserialize throw instead of rounding, and no object is returned for the document at
    ''' all.
    ''' </summary>
    Private q05M20Field As Decimal
    
    ''' <summary>
    ''' XmlSerializer creates the object through the implicit parameterless constructor. Adding a
    ''' constructor with parameters without also declaring a parameterless one would stop
    ''' XmlSerializer from handling this type.
    ''' </summary>
    Private q05M20FieldSpecified As Boolean
    
    Private q05M21Field As Decimal
    
    Private q05M21FieldSpecified As Boolean
    
    Private q05M22Field As Decimal
    
    Private q05M22FieldSpecified As Boolean
    
    Private q05M23Field As Decimal
    
    Private q05M23FieldSpecified As Boolean
    
    Private q05M24Field As Decimal
    
    Private q05M24FieldSpecified As Boolean
    
    Private q05M25Field As Decimal
    
    Private q05M25FieldSpecified As Boolean
    
    Private q05M26Field As Decimal
    
    Private q05M26FieldSpecified As Boolean
    
    Private q05M27Field As Decimal
    
    Private q05M27FieldSpecified As Boolean
    
    Private q05M28Field As Decimal
    
    Private q05M28FieldSpecified As Boolean
    
    Private q05M29Field As Decimal
    
    Private q05M29FieldSpecified As Boolean
    
    Private q05M30Field As Decimal
    
    Private q05M30FieldSpecified As Boolean
    
    Private q05M31Field As Decimal
    
    Private q05M31FieldSpecified As Boolean
    
    Private q05M32Field As Decimal
    
    Private q05M32FieldSpecified As Boolean
    
    Private q05M33Field As Decimal
    
    Private q05M33FieldSpecified As Boolean
    
    Private q05M34Field As Decimal
    
    Private q05M34FieldSpecified As Boolean
    
    Private q05M35Field As Decimal
    
    Private q05M35FieldSpecified As Boolean
    
    Private q05M36Field As Decimal
    
    Private q05M36FieldSpecified As Boolean
    
    ''' <summary>
    ''' Across all groups, M01 to M75 each appear exactly once as a Decimal box, together with one
    ''' SByte and one Boolean box, which makes 77 value-and-flag pairs in all.
    ''' </summary>
    Private q05M65Field As Decimal
    
    Private q05M65FieldSpecified As Boolean
    
    Private q05M66Field As Decimal
    
    Private q05M66FieldSpecified As Boolean
    
    Private q05M67Field As Decimal
    
    Private q05M67FieldSpecified As Boolean
    
    Private q05M68Field As Decimal
    
    Private q05M68FieldSpecified As Boolean
    
    Private q05M69Field As Decimal
    
    Private q05M69FieldSpecified As Boolean
    
    Private q05M70Field As Decimal
    
    Private q05M70FieldSpecified As Boolean
    
    Private q05M71Field As Decimal
    
    Private q05M71FieldSpecified As Boolean
    
    Private q05M72Field As Decimal
    
    Private q05M72FieldSpecified As Boolean
    
    Private q05M73Field As Decimal
    
    Private q05M73FieldSpecified As Boolean
    
    Private q05M74Field As Decimal
    
    Private q05M74FieldSpecified As Boolean
    
    Private q05M75Field As Decimal
    
    Private q05M75FieldSpecified As Boolean
    
    ''' <summary>
    ''' Decimal keeps the scale that arithmetic gives it, and that scale is what gets written: 2.5D
    ''' * 2D is 5.0 and is written as "5.0", while 10D and 10.00D compare equal but are written as
    ''' "10" and "10.00".
    ''' </summary>
    Private q06M37Field As Decimal
    
    Private q06M37FieldSpecified As Boolean
    
    Private q06M38Field As Decimal
    
    Private q06M38FieldSpecified As Boolean
    
    Private q06M39Field As Decimal
    
    Private q06M39FieldSpecified As Boolean
    
    Private q06M40Field As Decimal
    
    Private q06M40FieldSpecified As Boolean
    
    Private q06M41Field As Decimal
    
    Private q06M41FieldSpecified As Boolean
    
    Private q06M42Field As Decimal
    
    Private q06M42FieldSpecified As Boolean
    
    Private q06M43Field As Decimal
    
    Private q06M43FieldSpecified As Boolean
    
    Private q06M44Field As Decimal
    
    Private q06M44FieldSpecified As Boolean
    
    ''' <summary>
    ''' Nothing here stops a negative amount; -15.3D with its flag True is written as "-15.3".
    ''' </summary>
    Private q07M45Field As Decimal
    
    Private q07M45FieldSpecified As Boolean
    
    Private q07M46Field As Decimal
    
    Private q07M46FieldSpecified As Boolean
    
    Private q07M47Field As Decimal
    
    Private q07M47FieldSpecified As Boolean
    
    Private q07M48Field As Decimal
    
    Private q07M48FieldSpecified As Boolean
    
    Private q07M49Field As Decimal
    
    Private q07M49FieldSpecified As Boolean
    
    Private q07M50Field As Decimal
    
    Private q07M50FieldSpecified As Boolean
    
    Private q07M51Field As Decimal
    
    Private q07M51FieldSpecified As Boolean
    
    Private q07M52Field As Decimal
    
    Private q07M52FieldSpecified As Boolean
    
    Private q07M53Field As Decimal
    
    Private q07M53FieldSpecified As Boolean
    
    Private q07M54Field As Decimal
    
    Private q07M54FieldSpecified As Boolean
    
    Private q07M55Field As Decimal
    
    Private q07M55FieldSpecified As Boolean
    
    Private q07M56Field As Decimal
    
    Private q07M56FieldSpecified As Boolean
    
    ''' <summary>
    ''' This is the only Boolean box and it has three states. With the flag False it is unanswered
    ''' and not written, whatever the value. With the flag True it is written as "true" or "false".
    ''' </summary>
    Private q0812Field As Boolean
    
    ''' <summary>
    ''' A False flag hides the value whether it is True or False, so a box left blank and a box
    ''' answered False differ only in this flag.
    ''' </summary>
    Private q0812FieldSpecified As Boolean
    
    ''' <summary>
    ''' If any element's text cannot be parsed, Deserialize throws InvalidOperationException with
    ''' the parse error as its inner exception and the line and position in its message, which is
    ''' how the failing box can be found.
    ''' </summary>
    Private q08M57Field As Decimal
    
    Private q08M57FieldSpecified As Boolean
    
    Private q08M58Field As Decimal
    
    Private q08M58FieldSpecified As Boolean
    
    Private q08M59Field As Decimal
    
    Private q08M59FieldSpecified As Boolean
    
    ''' <summary>
    ''' The id has no Specified partner. It is an XML attribute, and XmlSerializer leaves the
    ''' attribute out while the string is Nothing.
    ''' </summary>
    Private idField As String
    
    ''' <summary>
    ''' Element names such as "Q03-opcao" contain hyphens, which VB identifiers cannot, so the XML
    ''' name lives only in this attribute. Renaming the property leaves the XML unchanged. Changing
    ''' the string changes the XML, and files using the old name then no longer fill this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03-opcao")>  _
    Public Property Q03opcao() As SByte
        Get
            ' Returns 0 both when the box was never set and when it was set to 0. Check
            ' Q03opcaoSpecified to tell these apart.
            Return Me.q03opcaoField
        End Get
        Set
            ' Under Option Strict Off a Double is rounded to the nearest integer, with halves
            ' going to the even one: assigning 2.5 stores 2 and 3.5 stores 4. The flag is not
            ' touched.
            Me.q03opcaoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag from being written as an element of its own. XmlSerializer still
    ''' reads and sets it through the name match with Q03opcao. If a rename breaks that match, the
    ''' value is no longer treated as optional and is always written, even as 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03opcaoSpecified() As Boolean
        Get
            ' After Deserialize this reads True only if a Q03-opcao element was present, even when
            ' that element held 0, and False if the element was missing.
            Return Me.q03opcaoFieldSpecified
        End Get
        Set
            ' Setting it True while the value is still 0 writes the element with the text 0, which
            ' a reader of the XML sees as an answered box.
            Me.q03opcaoFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning Q04M01 alone changes nothing in the output; Q04M01Specified must also be True.
    ''' Example: Q04M01 = 1234.50D with the flag True writes &lt;Q04-M01&gt;1234.50&lt;/Q04-M01&gt;.
    ''' The "." separator is used whatever the machine's culture, and both decimal places are kept
    ''' because Decimal keeps its scale. Reading accepts only that plain form: "1.234,50" or "1E3"
    ''' make Deserialize fail. A missing element leaves 0 with the flag False, the same as a blank
    ''' box, and raises no error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-M01")>  _
    Public Property Q04M01() As Decimal
        Get
            ' Deserialize builds a fresh instance, so a value read here comes only from the
            ' current input and never from a previous file.
            Return Me.q04M01Field
        End Get
        Set
            ' No check on sign, size or number of decimal places is made here. Whatever is
            ' assigned is written once the flag is True.
            Me.q04M01Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Every ...Specified property below works like this one. Set it to True whenever the matching
    ''' value is assigned, and to False to clear the box. Assigning 0 does not clear a box.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04M01Specified() As Boolean
        Get
            ' Deserialize sets this True by itself when the element appears, so code that only
            ' reads files never needs to set it; code that builds an annex must.
            Return Me.q04M01FieldSpecified
        End Get
        Set
            ' Setting the flag does not touch the value. Clearing it and setting it again brings
            ' back the old amount, not 0.
            Me.q04M01FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' With Option Strict Off, assigning a String to this property compiles and converts the text
    ''' using the current culture, unlike the XML, which is read and written in one fixed format.
    ''' The same text can therefore give different amounts on machines with different decimal
    ''' separators.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-M02")>  _
    Public Property Q04M02() As Decimal
        Get
            ' When amounts are summed, the values alone give the same total for a blank box and a
            ' zero box: M01 = 100 plus a blank M02 still adds to 100. The flags matter only for
            ' which elements are written.
            Return Me.q04M02Field
        End Get
        Set
            ' Assigning a Double compiles under Option Strict Off and goes through the Decimal
            ' conversion, which keeps at most 15 significant digits, so the Double sum 0.1 + 0.2
            ' is stored with the value 0.3, not 0.30000000000000004.
            Me.q04M02Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The two setters of a pair can be called in either order; Serialize looks at the value and
    ''' the flag only when it runs.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04M02Specified() As Boolean
        Get
            ' Serialize reads this flag but never changes it, so one instance can be serialized
            ' many times and writes the same elements each time.
            Return Me.q04M02FieldSpecified
        End Get
        Set
            ' Setting the flag False after a file was read drops Q04-M02 from the next output,
            ' while the value read from the file stays in the property.
            Me.q04M02FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading matches the element name exactly, including case, so an element named Q04-m03 is not
    ''' read into this property. XmlSerializer skips unknown elements by default instead of failing,
    ''' so the flag stays False and no error shows the mismatch.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-M03")>  _
    Public Property Q04M03() As Decimal
        Get
            ' On reading, surrounding whitespace and a leading sign are accepted: the text "
            ' 0012.30 " gives 12.30, which is written back as "12.30", so leading zeros do not
            ' survive a round trip.
            Return Me.q04M03Field
        End Get
        Set
            Me.q04M03Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04M03Specified() As Boolean
        Get
            Return Me.q04M03FieldSpecified
        End Get
        Set
            ' Setting this True without ever assigning Q04M03 writes the default 0, so a new box
            ' needs its value assigned as well as its flag set.
            Me.q04M03FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-M04")>  _
    Public Property Q04M04() As Decimal
        Get
            Return Me.q04M04Field
        End Get
        Set
            ' Assigning Nothing stores 0, the Decimal default, and leaves the flag as it was, so
            ' Nothing does not clear a box either.
            Me.q04M04Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04M04Specified() As Boolean
        Get
            Return Me.q04M04FieldSpecified
        End Get
        Set
            ' Setting the flag to the value it already has changes nothing, and there is no event
            ' or change marker, so the class cannot tell callers which boxes were changed.
            Me.q04M04FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An empty element for this box, with no text, does not count as a blank box: the empty text
    ''' cannot be parsed as a number and Deserialize throws, unlike when the element is missing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-M05")>  _
    Public Property Q04M05() As Decimal
        Get
            Return Me.q04M05Field
        End Get
        Set
            Me.q04M05Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A repeated Q04-M05 element is read only once. The reader XmlSerializer builds treats the
    ''' second one as unknown, so the first value is kept.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04M05Specified() As Boolean
        Get
            Return Me.q04M05FieldSpecified
        End Get
        Set
            Me.q04M05FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading does not need the elements in declaration order. Without explicit Order values, the
    ''' reader accepts each known element wherever it appears among the children, while writing
    ''' always uses declaration order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-M06")>  _
    Public Property Q04M06() As Decimal
        Get
            Return Me.q04M06Field
        End Get
        Set
            ' The value is stored as given, with no rounding to cents: 10.005D stays 10.005 and is
            ' written with three decimal places.
            Me.q04M06Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04M06Specified() As Boolean
        Get
            Return Me.q04M06FieldSpecified
        End Get
        Set
            Me.q04M06FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-M07")>  _
    Public Property Q04M07() As Decimal
        Get
            Return Me.q04M07Field
        End Get
        Set
            ' Math.Round(x, 2) applied before assigning gives two decimal places, but by default
            ' it rounds halves to even: 10.005D becomes 10.00, while MidpointRounding.AwayFromZero
            ' gives 10.01.
            Me.q04M07Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04M07Specified() As Boolean
        Get
            Return Me.q04M07FieldSpecified
        End Get
        Set
            Me.q04M07FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-M08")>  _
    Public Property Q04M08() As Decimal
        Get
            Return Me.q04M08Field
        End Get
        Set
            ' Copying a box from one annex to another needs both properties. Copying only Q04M08
            ' carries the amount, but the target's flag stays as it was, so a target with its flag
            ' False still leaves the box out.
            Me.q04M08Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04M08Specified() As Boolean
        Get
            Return Me.q04M08FieldSpecified
        End Get
        Set
            Me.q04M08FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-M09")>  _
    Public Property Q04M09() As Decimal
        Get
            Return Me.q04M09Field
        End Get
        Set
            Me.q04M09Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04M09Specified() As Boolean
        Get
            ' Finding whether any box in a group is filled means checking every flag in it; the
            ' class keeps no count or summary of filled boxes.
            Return Me.q04M09FieldSpecified
        End Get
        Set
            Me.q04M09FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-M10")>  _
    Public Property Q04M10() As Decimal
        Get
            Return Me.q04M10Field
        End Get
        Set
            Me.q04M10Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04M10Specified() As Boolean
        Get
            Return Me.q04M10FieldSpecified
        End Get
        Set
            Me.q04M10FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-M11")>  _
    Public Property Q04M11() As Decimal
        Get
            ' Equals is the inherited reference comparison, so two annexes with identical boxes
            ' are not equal by it; comparing them means checking each value and each flag.
            Return Me.q04M11Field
        End Get
        Set
            Me.q04M11Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04M11Specified() As Boolean
        Get
            Return Me.q04M11FieldSpecified
        End Get
        Set
            Me.q04M11FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-M12")>  _
    Public Property Q04M12() As Decimal
        Get
            Return Me.q04M12Field
        End Get
        Set
            Me.q04M12Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04M12Specified() As Boolean
        Get
            Return Me.q04M12FieldSpecified
        End Get
        Set
            Me.q04M12FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-M13")>  _
    Public Property Q04M13() As Decimal
        Get
            Return Me.q04M13Field
        End Get
        Set
            Me.q04M13Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04M13Specified() As Boolean
        Get
            Return Me.q04M13FieldSpecified
        End Get
        Set
            Me.q04M13FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-M14")>  _
    Public Property Q04M14() As Decimal
        Get
            Return Me.q04M14Field
        End Get
        Set
            ' Assigning an Integer or Long converts without loss and with scale 0, so 1500 is
            ' written as "1500", not "1500.00".
            Me.q04M14Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04M14Specified() As Boolean
        Get
            Return Me.q04M14FieldSpecified
        End Get
        Set
            Me.q04M14FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-M15")>  _
    Public Property Q04M15() As Decimal
        Get
            Return Me.q04M15Field
        End Get
        Set
            Me.q04M15Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A new box needs both a value property and a Specified property named after it that carries
    ''' this XmlIgnore attribute; its place among the properties sets its place in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04M15Specified() As Boolean
        Get
            Return Me.q04M15FieldSpecified
        End Get
        Set
            Me.q04M15FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-M16")>  _
    Public Property Q04M16() As Decimal
        Get
            Return Me.q04M16Field
        End Get
        Set
            Me.q04M16Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04M16Specified() As Boolean
        Get
            Return Me.q04M16FieldSpecified
        End Get
        Set
            Me.q04M16FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-M17")>  _
    Public Property Q04M17() As Decimal
        Get
            Return Me.q04M17Field
        End Get
        Set
            ' Assigning a Single goes through a conversion that keeps at most 7 significant
            ' digits, so 123456.78F is stored as 123456.8 and the cents are lost before they get
            ' here.
            Me.q04M17Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04M17Specified() As Boolean
        Get
            Return Me.q04M17FieldSpecified
        End Get
        Set
            Me.q04M17FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-M18")>  _
    Public Property Q04M18() As Decimal
        Get
            Return Me.q04M18Field
        End Get
        Set
            Me.q04M18Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04M18Specified() As Boolean
        Get
            Return Me.q04M18FieldSpecified
        End Get
        Set
            ' To clear every box, a new instance is simpler than setting all 77 flags to False,
            ' since nothing in the class resets them in one step.
            Me.q04M18FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-M19")>  _
    Public Property Q04M19() As Decimal
        Get
            Return Me.q04M19Field
        End Get
        Set
            Me.q04M19Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04M19Specified() As Boolean
        Get
            Return Me.q04M19FieldSpecified
        End Get
        Set
            Me.q04M19FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04 declares M01 to M19 and then M60 to M64, not in numeric order. XmlSerializer writes
    ''' elements in member order as reflection returns it, which in practice is declaration order.
    ''' Sorting or moving these properties changes the element order in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-M60")>  _
    Public Property Q04M60() As Decimal
        Get
            ' M60 to M64 belong to Q04 only by element name; nothing here links them to M01 to M19
            ' or compares them with those boxes.
            Return Me.q04M60Field
        End Get
        Set
            Me.q04M60Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04M60Specified() As Boolean
        Get
            Return Me.q04M60FieldSpecified
        End Get
        Set
            Me.q04M60FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-M61")>  _
    Public Property Q04M61() As Decimal
        Get
            Return Me.q04M61Field
        End Get
        Set
            Me.q04M61Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04M61Specified() As Boolean
        Get
            Return Me.q04M61FieldSpecified
        End Get
        Set
            Me.q04M61FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-M62")>  _
    Public Property Q04M62() As Decimal
        Get
            Return Me.q04M62Field
        End Get
        Set
            Me.q04M62Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04M62Specified() As Boolean
        Get
            Return Me.q04M62FieldSpecified
        End Get
        Set
            Me.q04M62FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-M63")>  _
    Public Property Q04M63() As Decimal
        Get
            Return Me.q04M63Field
        End Get
        Set
            Me.q04M63Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04M63Specified() As Boolean
        Get
            Return Me.q04M63FieldSpecified
        End Get
        Set
            Me.q04M63FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-M64")>  _
    Public Property Q04M64() As Decimal
        Get
            Return Me.q04M64Field
        End Get
        Set
            Me.q04M64Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04M64Specified() As Boolean
        Get
            Return Me.q04M64FieldSpecified
        End Get
        Set
            Me.q04M64FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q05 boxes follow every Q04 box in the output because they are declared after them. They keep
    ''' the same value-and-flag pairing, with element names prefixed "Q05-".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-M20")>  _
    Public Property Q05M20() As Decimal
        Get
            Return Me.q05M20Field
        End Get
        Set
            Me.q05M20Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M20Specified() As Boolean
        Get
            Return Me.q05M20FieldSpecified
        End Get
        Set
            ' The annex is a reference type: two variables holding the same instance see each
            ' other's flag changes, and serializing through either one writes the same boxes.
            Me.q05M20FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M21")>  _
    Public Property Q05M21() As Decimal
        Get
            Return Me.q05M21Field
        End Get
        Set
            ' Decimal sums are exact in base ten: 0.1D + 0.2D is exactly 0.3, so totals built from
            ' these values match the cents that were entered.
            Me.q05M21Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M21Specified() As Boolean
        Get
            Return Me.q05M21FieldSpecified
        End Get
        Set
            Me.q05M21FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M22")>  _
    Public Property Q05M22() As Decimal
        Get
            Return Me.q05M22Field
        End Get
        Set
            Me.q05M22Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M22Specified() As Boolean
        Get
            Return Me.q05M22FieldSpecified
        End Get
        Set
            Me.q05M22FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M23")>  _
    Public Property Q05M23() As Decimal
        Get
            Return Me.q05M23Field
        End Get
        Set
            Me.q05M23Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M23Specified() As Boolean
        Get
            Return Me.q05M23FieldSpecified
        End Get
        Set
            Me.q05M23FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M24")>  _
    Public Property Q05M24() As Decimal
        Get
            Return Me.q05M24Field
        End Get
        Set
            Me.q05M24Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M24Specified() As Boolean
        Get
            Return Me.q05M24FieldSpecified
        End Get
        Set
            Me.q05M24FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M25")>  _
    Public Property Q05M25() As Decimal
        Get
            Return Me.q05M25Field
        End Get
        Set
            Me.q05M25Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M25Specified() As Boolean
        Get
            Return Me.q05M25FieldSpecified
        End Get
        Set
            ' Deserialize does not check the input against any schema here; it checks only that
            ' the text of each present element parses as its type.
            Me.q05M25FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M26")>  _
    Public Property Q05M26() As Decimal
        Get
            Return Me.q05M26Field
        End Get
        Set
            Me.q05M26Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M26Specified() As Boolean
        Get
            Return Me.q05M26FieldSpecified
        End Get
        Set
            Me.q05M26FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M27")>  _
    Public Property Q05M27() As Decimal
        Get
            Return Me.q05M27Field
        End Get
        Set
            Me.q05M27Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M27Specified() As Boolean
        Get
            Return Me.q05M27FieldSpecified
        End Get
        Set
            Me.q05M27FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M28")>  _
    Public Property Q05M28() As Decimal
        Get
            Return Me.q05M28Field
        End Get
        Set
            ' Serialize likewise writes any Decimal and any combination of flags without comparing
            ' them with a schema, so it can produce a file that a schema check elsewhere would
            ' reject.
            Me.q05M28Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M28Specified() As Boolean
        Get
            Return Me.q05M28FieldSpecified
        End Get
        Set
            Me.q05M28FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M29")>  _
    Public Property Q05M29() As Decimal
        Get
            Return Me.q05M29Field
        End Get
        Set
            Me.q05M29Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M29Specified() As Boolean
        Get
            Return Me.q05M29FieldSpecified
        End Get
        Set
            Me.q05M29FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M30")>  _
    Public Property Q05M30() As Decimal
        Get
            Return Me.q05M30Field
        End Get
        Set
            Me.q05M30Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M30Specified() As Boolean
        Get
            ' Because Deserialize sets flags only for elements that are present, a box whose flag
            ' is False after reading was missing from the input, not empty; an empty element would
            ' have made the read throw.
            Return Me.q05M30FieldSpecified
        End Get
        Set
            Me.q05M30FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M31")>  _
    Public Property Q05M31() As Decimal
        Get
            Return Me.q05M31Field
        End Get
        Set
            Me.q05M31Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M31Specified() As Boolean
        Get
            Return Me.q05M31FieldSpecified
        End Get
        Set
            Me.q05M31FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M32")>  _
    Public Property Q05M32() As Decimal
        Get
            Return Me.q05M32Field
        End Get
        Set
            Me.q05M32Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M32Specified() As Boolean
        Get
            Return Me.q05M32FieldSpecified
        End Get
        Set
            Me.q05M32FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M33")>  _
    Public Property Q05M33() As Decimal
        Get
            Return Me.q05M33Field
        End Get
        Set
            Me.q05M33Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M33Specified() As Boolean
        Get
            Return Me.q05M33FieldSpecified
        End Get
        Set
            Me.q05M33FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M34")>  _
    Public Property Q05M34() As Decimal
        Get
            Return Me.q05M34Field
        End Get
        Set
            Me.q05M34Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M34Specified() As Boolean
        Get
            Return Me.q05M34FieldSpecified
        End Get
        Set
            Me.q05M34FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M35")>  _
    Public Property Q05M35() As Decimal
        Get
            Return Me.q05M35Field
        End Get
        Set
            Me.q05M35Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M35Specified() As Boolean
        Get
            Return Me.q05M35FieldSpecified
        End Get
        Set
            Me.q05M35FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M36")>  _
    Public Property Q05M36() As Decimal
        Get
            Return Me.q05M36Field
        End Get
        Set
            Me.q05M36Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M36Specified() As Boolean
        Get
            Return Me.q05M36FieldSpecified
        End Get
        Set
            Me.q05M36FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' As in Q04, M65 to M75 come after M36 rather than in numeric order. Keep this declaration
    ''' order so the output order stays the same.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-M65")>  _
    Public Property Q05M65() As Decimal
        Get
            Return Me.q05M65Field
        End Get
        Set
            Me.q05M65Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M65Specified() As Boolean
        Get
            Return Me.q05M65FieldSpecified
        End Get
        Set
            Me.q05M65FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M66")>  _
    Public Property Q05M66() As Decimal
        Get
            Return Me.q05M66Field
        End Get
        Set
            Me.q05M66Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M66Specified() As Boolean
        Get
            Return Me.q05M66FieldSpecified
        End Get
        Set
            Me.q05M66FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M67")>  _
    Public Property Q05M67() As Decimal
        Get
            Return Me.q05M67Field
        End Get
        Set
            Me.q05M67Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M67Specified() As Boolean
        Get
            Return Me.q05M67FieldSpecified
        End Get
        Set
            Me.q05M67FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M68")>  _
    Public Property Q05M68() As Decimal
        Get
            Return Me.q05M68Field
        End Get
        Set
            Me.q05M68Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M68Specified() As Boolean
        Get
            Return Me.q05M68FieldSpecified
        End Get
        Set
            Me.q05M68FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M69")>  _
    Public Property Q05M69() As Decimal
        Get
            Return Me.q05M69Field
        End Get
        Set
            Me.q05M69Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M69Specified() As Boolean
        Get
            Return Me.q05M69FieldSpecified
        End Get
        Set
            Me.q05M69FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M70")>  _
    Public Property Q05M70() As Decimal
        Get
            Return Me.q05M70Field
        End Get
        Set
            Me.q05M70Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M70Specified() As Boolean
        Get
            Return Me.q05M70FieldSpecified
        End Get
        Set
            Me.q05M70FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M71")>  _
    Public Property Q05M71() As Decimal
        Get
            Return Me.q05M71Field
        End Get
        Set
            Me.q05M71Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M71Specified() As Boolean
        Get
            Return Me.q05M71FieldSpecified
        End Get
        Set
            Me.q05M71FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M72")>  _
    Public Property Q05M72() As Decimal
        Get
            Return Me.q05M72Field
        End Get
        Set
            Me.q05M72Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M72Specified() As Boolean
        Get
            Return Me.q05M72FieldSpecified
        End Get
        Set
            Me.q05M72FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M73")>  _
    Public Property Q05M73() As Decimal
        Get
            Return Me.q05M73Field
        End Get
        Set
            Me.q05M73Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M73Specified() As Boolean
        Get
            Return Me.q05M73FieldSpecified
        End Get
        Set
            Me.q05M73FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M74")>  _
    Public Property Q05M74() As Decimal
        Get
            Return Me.q05M74Field
        End Get
        Set
            Me.q05M74Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M74Specified() As Boolean
        Get
            Return Me.q05M74FieldSpecified
        End Get
        Set
            Me.q05M74FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-M75")>  _
    Public Property Q05M75() As Decimal
        Get
            Return Me.q05M75Field
        End Get
        Set
            Me.q05M75Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05M75Specified() As Boolean
        Get
            Return Me.q05M75FieldSpecified
        End Get
        Set
            Me.q05M75FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q06 and the Q07 group that follows use the same pairing. Only the element prefix and the
    ''' place in the output order change.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-M37")>  _
    Public Property Q06M37() As Decimal
        Get
            ' Values read from a file keep the scale of their text: "250" reads as 250 and
            ' "250.00" as 250.00, and each is written back in the form it was read.
            Return Me.q06M37Field
        End Get
        Set
            Me.q06M37Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06M37Specified() As Boolean
        Get
            Return Me.q06M37FieldSpecified
        End Get
        Set
            Me.q06M37FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-M38")>  _
    Public Property Q06M38() As Decimal
        Get
            Return Me.q06M38Field
        End Get
        Set
            Me.q06M38Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06M38Specified() As Boolean
        Get
            Return Me.q06M38FieldSpecified
        End Get
        Set
            Me.q06M38FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-M39")>  _
    Public Property Q06M39() As Decimal
        Get
            Return Me.q06M39Field
        End Get
        Set
            Me.q06M39Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06M39Specified() As Boolean
        Get
            Return Me.q06M39FieldSpecified
        End Get
        Set
            Me.q06M39FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-M40")>  _
    Public Property Q06M40() As Decimal
        Get
            Return Me.q06M40Field
        End Get
        Set
            Me.q06M40Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06M40Specified() As Boolean
        Get
            Return Me.q06M40FieldSpecified
        End Get
        Set
            Me.q06M40FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-M41")>  _
    Public Property Q06M41() As Decimal
        Get
            Return Me.q06M41Field
        End Get
        Set
            Me.q06M41Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06M41Specified() As Boolean
        Get
            Return Me.q06M41FieldSpecified
        End Get
        Set
            Me.q06M41FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-M42")>  _
    Public Property Q06M42() As Decimal
        Get
            Return Me.q06M42Field
        End Get
        Set
            Me.q06M42Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06M42Specified() As Boolean
        Get
            Return Me.q06M42FieldSpecified
        End Get
        Set
            Me.q06M42FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-M43")>  _
    Public Property Q06M43() As Decimal
        Get
            Return Me.q06M43Field
        End Get
        Set
            Me.q06M43Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06M43Specified() As Boolean
        Get
            Return Me.q06M43FieldSpecified
        End Get
        Set
            Me.q06M43FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-M44")>  _
    Public Property Q06M44() As Decimal
        Get
            Return Me.q06M44Field
        End Get
        Set
            Me.q06M44Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06M44Specified() As Boolean
        Get
            Return Me.q06M44FieldSpecified
        End Get
        Set
            ' M44 is the last Q06 box and the next property starts the Q07 group, so a property
            ' added between them would land between the two groups in the output.
            Me.q06M44FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-M45")>  _
    Public Property Q07M45() As Decimal
        Get
            Return Me.q07M45Field
        End Get
        Set
            Me.q07M45Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07M45Specified() As Boolean
        Get
            Return Me.q07M45FieldSpecified
        End Get
        Set
            Me.q07M45FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-M46")>  _
    Public Property Q07M46() As Decimal
        Get
            Return Me.q07M46Field
        End Get
        Set
            Me.q07M46Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07M46Specified() As Boolean
        Get
            Return Me.q07M46FieldSpecified
        End Get
        Set
            Me.q07M46FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-M47")>  _
    Public Property Q07M47() As Decimal
        Get
            Return Me.q07M47Field
        End Get
        Set
            Me.q07M47Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07M47Specified() As Boolean
        Get
            Return Me.q07M47FieldSpecified
        End Get
        Set
            Me.q07M47FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-M48")>  _
    Public Property Q07M48() As Decimal
        Get
            Return Me.q07M48Field
        End Get
        Set
            Me.q07M48Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07M48Specified() As Boolean
        Get
            ' A flag set True stays True when the value changes later, so lowering an amount to 0
            ' still writes that box with the text 0.
            Return Me.q07M48FieldSpecified
        End Get
        Set
            Me.q07M48FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-M49")>  _
    Public Property Q07M49() As Decimal
        Get
            Return Me.q07M49Field
        End Get
        Set
            Me.q07M49Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07M49Specified() As Boolean
        Get
            Return Me.q07M49FieldSpecified
        End Get
        Set
            Me.q07M49FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-M50")>  _
    Public Property Q07M50() As Decimal
        Get
            Return Me.q07M50Field
        End Get
        Set
            Me.q07M50Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07M50Specified() As Boolean
        Get
            Return Me.q07M50FieldSpecified
        End Get
        Set
            Me.q07M50FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-M51")>  _
    Public Property Q07M51() As Decimal
        Get
            Return Me.q07M51Field
        End Get
        Set
            ' Division keeps only the scale it needs when the result ends: 10D / 4D is 2.5 and is
            ' written as "2.5", while 1D / 3D fills 28 decimal places and is written that way
            ' unless it is rounded first.
            Me.q07M51Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07M51Specified() As Boolean
        Get
            Return Me.q07M51FieldSpecified
        End Get
        Set
            Me.q07M51FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-M52")>  _
    Public Property Q07M52() As Decimal
        Get
            Return Me.q07M52Field
        End Get
        Set
            Me.q07M52Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07M52Specified() As Boolean
        Get
            Return Me.q07M52FieldSpecified
        End Get
        Set
            Me.q07M52FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-M53")>  _
    Public Property Q07M53() As Decimal
        Get
            Return Me.q07M53Field
        End Get
        Set
            Me.q07M53Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07M53Specified() As Boolean
        Get
            Return Me.q07M53FieldSpecified
        End Get
        Set
            Me.q07M53FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-M54")>  _
    Public Property Q07M54() As Decimal
        Get
            Return Me.q07M54Field
        End Get
        Set
            Me.q07M54Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07M54Specified() As Boolean
        Get
            Return Me.q07M54FieldSpecified
        End Get
        Set
            Me.q07M54FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-M55")>  _
    Public Property Q07M55() As Decimal
        Get
            Return Me.q07M55Field
        End Get
        Set
            Me.q07M55Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07M55Specified() As Boolean
        Get
            Return Me.q07M55FieldSpecified
        End Get
        Set
            Me.q07M55FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-M56")>  _
    Public Property Q07M56() As Decimal
        Get
            Return Me.q07M56Field
        End Get
        Set
            Me.q07M56Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07M56Specified() As Boolean
        Get
            Return Me.q07M56FieldSpecified
        End Get
        Set
            ' Q07M56 is the last amount before the Boolean box Q0812 in declaration order, so an
            ' amount added after it still comes ahead of Q08-1-2 in the output.
            Me.q07M56FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name is "Q08-1-2", while the property is Q0812; search by the XML name when
    ''' matching input. XmlSerializer writes "true" or "false" and accepts "1" and "0" as well when
    ''' reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-1-2")>  _
    Public Property Q0812() As Boolean
        Get
            ' The reader accepts only lower-case true and false, or 1 and 0, so an element holding
            ' True or yes makes Deserialize throw.
            Return Me.q0812Field
        End Get
        Set
            ' Under Option Strict Off an Integer converts with any nonzero value giving True, so
            ' assigning 2 or -1 stores True and 0 stores False; a String such as yes throws
            ' InvalidCastException.
            Me.q0812Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Leave this False for an unanswered box. Set it to True to send an explicit "false" as well
    ''' as "true".
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0812Specified() As Boolean
        Get
            ' After Deserialize this is True whenever a Q08-1-2 element was present, including one
            ' holding false or 0.
            Return Me.q0812FieldSpecified
        End Get
        Set
            Me.q0812FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Q08 amounts are declared after the Boolean box, so they follow "Q08-1-2" in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-M57")>  _
    Public Property Q08M57() As Decimal
        Get
            Return Me.q08M57Field
        End Get
        Set
            Me.q08M57Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08M57Specified() As Boolean
        Get
            Return Me.q08M57FieldSpecified
        End Get
        Set
            Me.q08M57FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-M58")>  _
    Public Property Q08M58() As Decimal
        Get
            Return Me.q08M58Field
        End Get
        Set
            Me.q08M58Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08M58Specified() As Boolean
        Get
            Return Me.q08M58FieldSpecified
        End Get
        Set
            Me.q08M58FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-M59")>  _
    Public Property Q08M59() As Decimal
        Get
            Return Me.q08M59Field
        End Get
        Set
            ' Q08M59 is the last element property, so a box added after it is written after
            ' Q08-M59; the id attribute's place in the class does not affect element order.
            Me.q08M59Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08M59Specified() As Boolean
        Get
            Return Me.q08M59FieldSpecified
        End Get
        Set
            Me.q08M59FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an attribute of the annex element, not as a child, so it does not affect element
    ''' order. Nothing omits it; any other string is written as given, with no check on format.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property id() As String
        Get
            ' Returns Nothing until it is assigned, or read from an input that carries the
            ' attribute.
            Return Me.idField
        End Get
        Set
            ' The attribute name is "id" as written, and matching is case-sensitive, so an input
            ' attribute named ID leaves this Nothing. An ampersand or quote in the value is
            ' escaped when written and comes back unchanged when read.
            Me.idField = value
        End Set
    End Property
End Class
