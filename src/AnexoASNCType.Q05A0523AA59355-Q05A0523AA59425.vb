' Extends AnexoASNCType with decimal properties that XmlSerializer maps to XML elements named by
' each XmlElement attribute, such as Q05A-0523A-A5935-5 for Q05A0523AA59355. Every value property
' is paired with a Boolean flag whose name is the property name followed by Specified.
' XmlSerializer checks that flag to decide whether the element is written, and sets it to True
' when the element is read. Each pair reads and writes only its own two backing fields. Callers
' that fill the object must set both the value and its flag, or the value is silently left out of
' the output.
Imports System.Xml.Serialization


Partial Public Class AnexoASNCType
    
    ''' <summary>
    ''' The property name is the element name with its hyphens stripped: Q05A-0523A-A5935-5 becomes
    ''' Q05A0523AA59355. Renaming the property leaves the XML unchanged. Editing the attribute
    ''' string changes the element name that is both written and accepted on reading, so existing
    ''' documents would no longer bind to this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5935-5")>  _
    Public Property Q05A0523AA59355() As Decimal
        Get
            ' Decimal is a value type, so an object that never received this element returns 0
            ' here. The getter cannot tell a genuine zero from an absent element;
            ' Q05A0523AA59355Specified does that.
            Return Me.q05A0523AA59355Field
        End Get
        Set
            ' The setter stores any Decimal without range or sign checks, and it does not touch
            ' the Specified flag. Assigning 125.40 alone leaves the flag False, and the element is
            ' dropped on serialization.
            Me.q05A0523AA59355Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer recognises this flag by its name, the value property's name followed by
    ''' Specified, and XmlIgnore keeps the flag itself from appearing as an element. When False, the
    ''' serializer skips Q05A-0523A-A5935-5 entirely; when True, it writes the element even if the
    ''' value is 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59355Specified() As Boolean
        Get
            ' After deserialization this returns True only if the element was present in the
            ' input.
            Return Me.q05A0523AA59355FieldSpecified
        End Get
        Set
            ' Setting this to False removes the element from output without clearing the stored
            ' decimal. The value stays readable through Q05A0523AA59355 and reappears in XML if
            ' the flag is set back to True.
            Me.q05A0523AA59355FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' On reading, the element text is parsed as an XML decimal with invariant formatting.
    ''' "1234.56" binds to 1234.56, while "1.234,56" makes the deserializer fail with an
    ''' InvalidOperationException wrapping the parse error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5935-6")>  _
    Public Property Q05A0523AA59356() As Decimal
        Get
            ' Returns the stored number with its scale intact, so a value read from 12.50 comes
            ' back as 12.50 rather than 12.5 and is written back the same way.
            Return Me.q05A0523AA59356Field
        End Get
        Set
            ' A plain field write: no event follows and no other property of the class changes
            ' when this one is assigned.
            Me.q05A0523AA59356Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Pair to Q05A0523AA59356. With value 0 and flag True, the output is
    ''' &lt;Q05A-0523A-A5935-6&gt;0&lt;/Q05A-0523A-A5935-6&gt;. With value 0 and flag False, nothing
    ''' is written, and a reader of that output sees the flag False again.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59356Specified() As Boolean
        Get
            Return Me.q05A0523AA59356FieldSpecified
        End Get
        Set
            Me.q05A0523AA59356FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q05A-0523A-A5935-7 closes the A5935 run of elements. Negative amounts pass through unchanged
    ''' in both directions: "-15.30" read from the document becomes -15.30 here, and assigning
    ''' -15.30 writes it back with the leading minus sign.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5935-7")>  _
    Public Property Q05A0523AA59357() As Decimal
        Get
            Return Me.q05A0523AA59357Field
        End Get
        Set
            Me.q05A0523AA59357Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer checks only this Boolean and never compares the value with 0. A caller that
    ''' wants zero amounts omitted has to set it to False itself.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59357Specified() As Boolean
        Get
            Return Me.q05A0523AA59357FieldSpecified
        End Get
        Set
            Me.q05A0523AA59357FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name has two trailing numeric parts, Q05A-0523A-A5936-1-1, and both hyphens
    ''' vanish in the property name Q05A0523AA593611. Only the attribute string records where the
    ''' hyphens sat, so it alone decides which element binds here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5936-1-1")>  _
    Public Property Q05A0523AA593611() As Decimal
        Get
            Return Me.q05A0523AA593611Field
        End Get
        Set
            Me.q05A0523AA593611Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Controls output of Q05A-0523A-A5936-1-1. Setting the flag True while the value was never
    ''' assigned writes the element with content 0, since the decimal backing field defaults to
    ''' zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA593611Specified() As Boolean
        Get
            Return Me.q05A0523AA593611FieldSpecified
        End Get
        Set
            Me.q05A0523AA593611FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5936-1-2. An empty element such as &lt;Q05A-0523A-A5936-1-2/&gt; has no
    ''' digits to parse. Deserialization of the whole document then stops with an
    ''' InvalidOperationException rather than yielding 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5936-1-2")>  _
    Public Property Q05A0523AA593612() As Decimal
        Get
            Return Me.q05A0523AA593612Field
        End Get
        Set
            Me.q05A0523AA593612Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA593612Specified() As Boolean
        Get
            Return Me.q05A0523AA593612FieldSpecified
        End Get
        Set
            Me.q05A0523AA593612FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q05A-0523A-A5936-2 has a single trailing number, giving Q05A0523AA59362. Leading and
    ''' trailing whitespace inside the element is tolerated when parsing, so " 42 " reads as 42. A
    ''' group separator such as "1,000" is rejected.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5936-2")>  _
    Public Property Q05A0523AA59362() As Decimal
        Get
            Return Me.q05A0523AA59362Field
        End Get
        Set
            Me.q05A0523AA59362Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The deserializer sets this when Q05A-0523A-A5936-2 appears in the input, even if its content
    ''' is 0. True with a value of 0 therefore means an explicit zero was supplied.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59362Specified() As Boolean
        Get
            Return Me.q05A0523AA59362FieldSpecified
        End Get
        Set
            Me.q05A0523AA59362FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5936-3-1. Exponent notation is not part of the accepted decimal form, so
    ''' content like 1E3 makes deserialization fail instead of reading 1000.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5936-3-1")>  _
    Public Property Q05A0523AA593631() As Decimal
        Get
            Return Me.q05A0523AA593631Field
        End Get
        Set
            Me.q05A0523AA593631Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA593631Specified() As Boolean
        Get
            Return Me.q05A0523AA593631FieldSpecified
        End Get
        Set
            Me.q05A0523AA593631FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5936-3-2. Magnitudes beyond the Decimal range, about 7.9 × 10^28, cannot
    ''' be stored. Such content makes the read fail with an overflow wrapped in the serializer's
    ''' InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5936-3-2")>  _
    Public Property Q05A0523AA593632() As Decimal
        Get
            Return Me.q05A0523AA593632Field
        End Get
        Set
            Me.q05A0523AA593632Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA593632Specified() As Boolean
        Get
            Return Me.q05A0523AA593632FieldSpecified
        End Get
        Set
            Me.q05A0523AA593632FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5936-4. When copying values into another AnexoASNCType instance, copy this
    ''' property and Q05A0523AA59364Specified together. Copying only the decimal leaves the target's
    ''' flag False, and the element disappears from the target's XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5936-4")>  _
    Public Property Q05A0523AA59364() As Decimal
        Get
            Return Me.q05A0523AA59364Field
        End Get
        Set
            Me.q05A0523AA59364Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59364Specified() As Boolean
        Get
            Return Me.q05A0523AA59364FieldSpecified
        End Get
        Set
            Me.q05A0523AA59364FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5936-5. To test whether the source document supplied this element, read
    ''' Q05A0523AA59365Specified. Comparing this value with 0 wrongly treats an explicit 0 as
    ''' absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5936-5")>  _
    Public Property Q05A0523AA59365() As Decimal
        Get
            Return Me.q05A0523AA59365Field
        End Get
        Set
            Me.q05A0523AA59365Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Resetting Q05A0523AA59365 to 0 does not clear this flag, so the element would still be
    ''' written as 0. To drop the element, set this flag to False instead.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59365Specified() As Boolean
        Get
            Return Me.q05A0523AA59365FieldSpecified
        End Get
        Set
            Me.q05A0523AA59365FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5936-6. Writing uses invariant formatting, so output uses a period as the
    ''' decimal separator regardless of the machine's culture settings: 3.75, never 3,75.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5936-6")>  _
    Public Property Q05A0523AA59366() As Decimal
        Get
            Return Me.q05A0523AA59366Field
        End Get
        Set
            Me.q05A0523AA59366Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59366Specified() As Boolean
        Get
            Return Me.q05A0523AA59366FieldSpecified
        End Get
        Set
            Me.q05A0523AA59366FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5936-7, the last A5936 element before the soma-suffixed run. No Namespace
    ''' argument is given, so the element's namespace is decided by settings that apply to the class
    ''' as a whole rather than here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5936-7")>  _
    Public Property Q05A0523AA59367() As Decimal
        Get
            Return Me.q05A0523AA59367Field
        End Get
        Set
            Me.q05A0523AA59367Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59367Specified() As Boolean
        Get
            Return Me.q05A0523AA59367FieldSpecified
        End Get
        Set
            Me.q05A0523AA59367FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The suffix -soma is kept in both names: Q05A-0523A-A5937-1-1-soma becomes
    ''' Q05A0523AA593711soma. Apart from the name, this pair behaves exactly like the unsuffixed
    ''' ones. Nothing in it computes its value from other properties; the stored number is exactly
    ''' what the caller or the document supplied.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5937-1-1-soma")>  _
    Public Property Q05A0523AA593711soma() As Decimal
        Get
            Return Me.q05A0523AA593711somaField
        End Get
        Set
            Me.q05A0523AA593711somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The deserializer sets this flag only when Q05A-0523A-A5937-1-1-soma is present. Whether
    ''' Q05A-0523A-A5936-1-1 appears has no effect on it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA593711somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA593711somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA593711somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5937-1-2-soma. The setter stores exactly what it is given, and the value
    ''' is not checked against any other property. Any consistency between elements is up to the
    ''' code that fills the object.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5937-1-2-soma")>  _
    Public Property Q05A0523AA593712soma() As Decimal
        Get
            Return Me.q05A0523AA593712somaField
        End Get
        Set
            Me.q05A0523AA593712somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA593712somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA593712somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA593712somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5937-2-soma to Q05A0523AA59372soma. On deserialization XmlSerializer
    ''' builds a fresh instance, so if this element is absent the property reads 0 and its flag
    ''' reads False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5937-2-soma")>  _
    Public Property Q05A0523AA59372soma() As Decimal
        Get
            Return Me.q05A0523AA59372somaField
        End Get
        Set
            Me.q05A0523AA59372somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59372somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA59372somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA59372somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5937-3-1-soma. Example round trip: assign 250.00, set the flag True,
    ''' serialize, then deserialize. The new object reports 250.00 with the flag True, with scale
    ''' and sign preserved.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5937-3-1-soma")>  _
    Public Property Q05A0523AA593731soma() As Decimal
        Get
            Return Me.q05A0523AA593731somaField
        End Get
        Set
            Me.q05A0523AA593731somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA593731somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA593731somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA593731somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5937-3-2-soma")>  _
    Public Property Q05A0523AA593732soma() As Decimal
        Get
            Return Me.q05A0523AA593732somaField
        End Get
        Set
            Me.q05A0523AA593732somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer sees this flag only through the naming convention. XmlIgnore does not switch
    ''' the convention off; it only keeps the flag from becoming an element of its own.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA593732somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA593732somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA593732somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5937-4-soma. The setter raises no change notification, so other code
    ''' holding this object learns of a new value only by reading the property again.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5937-4-soma")>  _
    Public Property Q05A0523AA59374soma() As Decimal
        Get
            Return Me.q05A0523AA59374somaField
        End Get
        Set
            Me.q05A0523AA59374somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59374somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA59374somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA59374somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5937-5-soma")>  _
    Public Property Q05A0523AA59375soma() As Decimal
        Get
            Return Me.q05A0523AA59375somaField
        End Get
        Set
            Me.q05A0523AA59375somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59375somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA59375somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA59375somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5937-6-soma")>  _
    Public Property Q05A0523AA59376soma() As Decimal
        Get
            Return Me.q05A0523AA59376somaField
        End Get
        Set
            Me.q05A0523AA59376somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59376somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA59376somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA59376somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5937-7-soma, closing the soma-suffixed run. Clearing only this flag
    ''' removes just this element; the other soma elements keep their own flags and stay in the
    ''' output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5937-7-soma")>  _
    Public Property Q05A0523AA59377soma() As Decimal
        Get
            Return Me.q05A0523AA59377somaField
        End Get
        Set
            Me.q05A0523AA59377somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59377somaSpecified() As Boolean
        Get
            Return Me.q05A0523AA59377somaFieldSpecified
        End Get
        Set
            Me.q05A0523AA59377somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5938-1-1, giving Q05A0523AA593811 by the same hyphen-stripping rule. The
    ''' A5938, A5939, A5940 and A5941 groups each repeat the suffixes 1-1, 1-2, 2, 3-1, 3-2, 4, 5,
    ''' 6, 7. A typo in one attribute string makes the correctly named element in a document unknown
    ''' to the serializer. By default it skips that element without error, leaving the value 0 and
    ''' the flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5938-1-1")>  _
    Public Property Q05A0523AA593811() As Decimal
        Get
            Return Me.q05A0523AA593811Field
        End Get
        Set
            Me.q05A0523AA593811Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA593811Specified() As Boolean
        Get
            Return Me.q05A0523AA593811FieldSpecified
        End Get
        Set
            Me.q05A0523AA593811FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5938-1-2. The flags of the 1-1 and 1-2 pairs are independent fields, so an
    ''' object can carry either, both or neither of these elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5938-1-2")>  _
    Public Property Q05A0523AA593812() As Decimal
        Get
            Return Me.q05A0523AA593812Field
        End Get
        Set
            Me.q05A0523AA593812Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA593812Specified() As Boolean
        Get
            Return Me.q05A0523AA593812FieldSpecified
        End Get
        Set
            Me.q05A0523AA593812FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5938-2")>  _
    Public Property Q05A0523AA59382() As Decimal
        Get
            Return Me.q05A0523AA59382Field
        End Get
        Set
            Me.q05A0523AA59382Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59382Specified() As Boolean
        Get
            Return Me.q05A0523AA59382FieldSpecified
        End Get
        Set
            Me.q05A0523AA59382FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5938-3-1. Trailing zeros survive reading and writing because Decimal keeps
    ''' its scale. 7.000 in the input is written back as 7.000, so output may differ in text from a
    ''' freshly assigned 7.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5938-3-1")>  _
    Public Property Q05A0523AA593831() As Decimal
        Get
            Return Me.q05A0523AA593831Field
        End Get
        Set
            Me.q05A0523AA593831Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA593831Specified() As Boolean
        Get
            Return Me.q05A0523AA593831FieldSpecified
        End Get
        Set
            Me.q05A0523AA593831FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5938-3-2")>  _
    Public Property Q05A0523AA593832() As Decimal
        Get
            Return Me.q05A0523AA593832Field
        End Get
        Set
            Me.q05A0523AA593832Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA593832Specified() As Boolean
        Get
            Return Me.q05A0523AA593832FieldSpecified
        End Get
        Set
            Me.q05A0523AA593832FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5938-4. The property name is the element name with its hyphens deleted.
    ''' Searching the code by the hyphenated element name finds only this attribute string, not the
    ''' property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5938-4")>  _
    Public Property Q05A0523AA59384() As Decimal
        Get
            Return Me.q05A0523AA59384Field
        End Get
        Set
            Me.q05A0523AA59384Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59384Specified() As Boolean
        Get
            Return Me.q05A0523AA59384FieldSpecified
        End Get
        Set
            Me.q05A0523AA59384FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5938-5")>  _
    Public Property Q05A0523AA59385() As Decimal
        Get
            Return Me.q05A0523AA59385Field
        End Get
        Set
            Me.q05A0523AA59385Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59385Specified() As Boolean
        Get
            Return Me.q05A0523AA59385FieldSpecified
        End Get
        Set
            Me.q05A0523AA59385FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5938-6")>  _
    Public Property Q05A0523AA59386() As Decimal
        Get
            Return Me.q05A0523AA59386Field
        End Get
        Set
            Me.q05A0523AA59386Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59386Specified() As Boolean
        Get
            Return Me.q05A0523AA59386FieldSpecified
        End Get
        Set
            Me.q05A0523AA59386FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5938-7")>  _
    Public Property Q05A0523AA59387() As Decimal
        Get
            Return Me.q05A0523AA59387Field
        End Get
        Set
            Me.q05A0523AA59387Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59387Specified() As Boolean
        Get
            Return Me.q05A0523AA59387FieldSpecified
        End Get
        Set
            Me.q05A0523AA59387FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5939-1-1. XmlSerializer reads and writes these properties through their
    ''' public accessors, so any logic placed in the getter or setter runs during both serialization
    ''' and deserialization.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5939-1-1")>  _
    Public Property Q05A0523AA593911() As Decimal
        Get
            Return Me.q05A0523AA593911Field
        End Get
        Set
            Me.q05A0523AA593911Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA593911Specified() As Boolean
        Get
            Return Me.q05A0523AA593911FieldSpecified
        End Get
        Set
            Me.q05A0523AA593911FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5939-1-2")>  _
    Public Property Q05A0523AA593912() As Decimal
        Get
            Return Me.q05A0523AA593912Field
        End Get
        Set
            Me.q05A0523AA593912Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA593912Specified() As Boolean
        Get
            Return Me.q05A0523AA593912FieldSpecified
        End Get
        Set
            Me.q05A0523AA593912FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5939-2")>  _
    Public Property Q05A0523AA59392() As Decimal
        Get
            Return Me.q05A0523AA59392Field
        End Get
        Set
            Me.q05A0523AA59392Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59392Specified() As Boolean
        Get
            Return Me.q05A0523AA59392FieldSpecified
        End Get
        Set
            Me.q05A0523AA59392FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5939-3-1. Both accessors must stay public: XmlSerializer maps only public
    ''' properties that it can read and write. A non-public setter would take this element out of
    ''' reading and writing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5939-3-1")>  _
    Public Property Q05A0523AA593931() As Decimal
        Get
            Return Me.q05A0523AA593931Field
        End Get
        Set
            Me.q05A0523AA593931Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA593931Specified() As Boolean
        Get
            Return Me.q05A0523AA593931FieldSpecified
        End Get
        Set
            Me.q05A0523AA593931FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5939-3-2")>  _
    Public Property Q05A0523AA593932() As Decimal
        Get
            Return Me.q05A0523AA593932Field
        End Get
        Set
            Me.q05A0523AA593932Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA593932Specified() As Boolean
        Get
            Return Me.q05A0523AA593932FieldSpecified
        End Get
        Set
            Me.q05A0523AA593932FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5939-4")>  _
    Public Property Q05A0523AA59394() As Decimal
        Get
            Return Me.q05A0523AA59394Field
        End Get
        Set
            Me.q05A0523AA59394Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59394Specified() As Boolean
        Get
            Return Me.q05A0523AA59394FieldSpecified
        End Get
        Set
            Me.q05A0523AA59394FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5939-5. Decimal arithmetic on values read here is exact in base ten, so
    ''' 0.10 + 0.20 yields 0.30 without the rounding drift of Double.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5939-5")>  _
    Public Property Q05A0523AA59395() As Decimal
        Get
            Return Me.q05A0523AA59395Field
        End Get
        Set
            Me.q05A0523AA59395Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59395Specified() As Boolean
        Get
            Return Me.q05A0523AA59395FieldSpecified
        End Get
        Set
            Me.q05A0523AA59395FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5939-6")>  _
    Public Property Q05A0523AA59396() As Decimal
        Get
            Return Me.q05A0523AA59396Field
        End Get
        Set
            Me.q05A0523AA59396Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59396Specified() As Boolean
        Get
            Return Me.q05A0523AA59396FieldSpecified
        End Get
        Set
            Me.q05A0523AA59396FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5939-7")>  _
    Public Property Q05A0523AA59397() As Decimal
        Get
            Return Me.q05A0523AA59397Field
        End Get
        Set
            Me.q05A0523AA59397Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59397Specified() As Boolean
        Get
            Return Me.q05A0523AA59397FieldSpecified
        End Get
        Set
            Me.q05A0523AA59397FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5940-1-1 to Q05A0523AA594011. The group digits and item digits run
    ''' together in the property name: 5940, then 1 and 1, give 594011.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5940-1-1")>  _
    Public Property Q05A0523AA594011() As Decimal
        Get
            Return Me.q05A0523AA594011Field
        End Get
        Set
            Me.q05A0523AA594011Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA594011Specified() As Boolean
        Get
            Return Me.q05A0523AA594011FieldSpecified
        End Get
        Set
            Me.q05A0523AA594011FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5940-1-2")>  _
    Public Property Q05A0523AA594012() As Decimal
        Get
            Return Me.q05A0523AA594012Field
        End Get
        Set
            Me.q05A0523AA594012Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA594012Specified() As Boolean
        Get
            Return Me.q05A0523AA594012FieldSpecified
        End Get
        Set
            Me.q05A0523AA594012FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5940-2")>  _
    Public Property Q05A0523AA59402() As Decimal
        Get
            Return Me.q05A0523AA59402Field
        End Get
        Set
            Me.q05A0523AA59402Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59402Specified() As Boolean
        Get
            Return Me.q05A0523AA59402FieldSpecified
        End Get
        Set
            Me.q05A0523AA59402FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5940-3-1. Changing this property's type away from Decimal, for example to
    ''' Double, would change parsing and printing. Double accepts exponent notation and does not
    ''' keep trailing zeros or exact decimal fractions.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5940-3-1")>  _
    Public Property Q05A0523AA594031() As Decimal
        Get
            Return Me.q05A0523AA594031Field
        End Get
        Set
            Me.q05A0523AA594031Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA594031Specified() As Boolean
        Get
            Return Me.q05A0523AA594031FieldSpecified
        End Get
        Set
            Me.q05A0523AA594031FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5940-3-2")>  _
    Public Property Q05A0523AA594032() As Decimal
        Get
            Return Me.q05A0523AA594032Field
        End Get
        Set
            Me.q05A0523AA594032Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA594032Specified() As Boolean
        Get
            Return Me.q05A0523AA594032FieldSpecified
        End Get
        Set
            Me.q05A0523AA594032FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5940-4")>  _
    Public Property Q05A0523AA59404() As Decimal
        Get
            Return Me.q05A0523AA59404Field
        End Get
        Set
            Me.q05A0523AA59404Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59404Specified() As Boolean
        Get
            Return Me.q05A0523AA59404FieldSpecified
        End Get
        Set
            Me.q05A0523AA59404FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5940-5. The flag pairing works by name only. Renaming this property
    ''' without renaming Q05A0523AA59405Specified to match breaks the link, and the serializer would
    ''' then write the element on every call, 0 included.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5940-5")>  _
    Public Property Q05A0523AA59405() As Decimal
        Get
            Return Me.q05A0523AA59405Field
        End Get
        Set
            Me.q05A0523AA59405Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59405Specified() As Boolean
        Get
            Return Me.q05A0523AA59405FieldSpecified
        End Get
        Set
            Me.q05A0523AA59405FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5940-6")>  _
    Public Property Q05A0523AA59406() As Decimal
        Get
            Return Me.q05A0523AA59406Field
        End Get
        Set
            Me.q05A0523AA59406Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59406Specified() As Boolean
        Get
            Return Me.q05A0523AA59406FieldSpecified
        End Get
        Set
            Me.q05A0523AA59406FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5940-7")>  _
    Public Property Q05A0523AA59407() As Decimal
        Get
            Return Me.q05A0523AA59407Field
        End Get
        Set
            Me.q05A0523AA59407Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59407Specified() As Boolean
        Get
            Return Me.q05A0523AA59407FieldSpecified
        End Get
        Set
            Me.q05A0523AA59407FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5941-1-1. The stored number and its presence live in separate fields. The
    ''' element can therefore be omitted from output while a non-zero value is still held in memory.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5941-1-1")>  _
    Public Property Q05A0523AA594111() As Decimal
        Get
            Return Me.q05A0523AA594111Field
        End Get
        Set
            Me.q05A0523AA594111Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA594111Specified() As Boolean
        Get
            Return Me.q05A0523AA594111FieldSpecified
        End Get
        Set
            Me.q05A0523AA594111FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5941-1-2")>  _
    Public Property Q05A0523AA594112() As Decimal
        Get
            Return Me.q05A0523AA594112Field
        End Get
        Set
            Me.q05A0523AA594112Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA594112Specified() As Boolean
        Get
            Return Me.q05A0523AA594112FieldSpecified
        End Get
        Set
            Me.q05A0523AA594112FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5941-2")>  _
    Public Property Q05A0523AA59412() As Decimal
        Get
            Return Me.q05A0523AA59412Field
        End Get
        Set
            Me.q05A0523AA59412Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59412Specified() As Boolean
        Get
            Return Me.q05A0523AA59412FieldSpecified
        End Get
        Set
            Me.q05A0523AA59412FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5941-3-1. Both accessors are instance members with no shared state, so two
    ''' AnexoASNCType objects never see each other's values for this element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5941-3-1")>  _
    Public Property Q05A0523AA594131() As Decimal
        Get
            Return Me.q05A0523AA594131Field
        End Get
        Set
            Me.q05A0523AA594131Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA594131Specified() As Boolean
        Get
            Return Me.q05A0523AA594131FieldSpecified
        End Get
        Set
            Me.q05A0523AA594131FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5941-3-2")>  _
    Public Property Q05A0523AA594132() As Decimal
        Get
            Return Me.q05A0523AA594132Field
        End Get
        Set
            Me.q05A0523AA594132Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA594132Specified() As Boolean
        Get
            Return Me.q05A0523AA594132FieldSpecified
        End Get
        Set
            Me.q05A0523AA594132FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5941-4")>  _
    Public Property Q05A0523AA59414() As Decimal
        Get
            Return Me.q05A0523AA59414Field
        End Get
        Set
            Me.q05A0523AA59414Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59414Specified() As Boolean
        Get
            Return Me.q05A0523AA59414FieldSpecified
        End Get
        Set
            Me.q05A0523AA59414FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5941-5. A leading plus sign is accepted on reading, so "+5" reads as 5,
    ''' and it is written back as 5 without the sign.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5941-5")>  _
    Public Property Q05A0523AA59415() As Decimal
        Get
            Return Me.q05A0523AA59415Field
        End Get
        Set
            Me.q05A0523AA59415Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59415Specified() As Boolean
        Get
            Return Me.q05A0523AA59415FieldSpecified
        End Get
        Set
            Me.q05A0523AA59415FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5941-6")>  _
    Public Property Q05A0523AA59416() As Decimal
        Get
            Return Me.q05A0523AA59416Field
        End Get
        Set
            Me.q05A0523AA59416Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59416Specified() As Boolean
        Get
            Return Me.q05A0523AA59416FieldSpecified
        End Get
        Set
            Me.q05A0523AA59416FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5941-7")>  _
    Public Property Q05A0523AA59417() As Decimal
        Get
            Return Me.q05A0523AA59417Field
        End Get
        Set
            Me.q05A0523AA59417Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59417Specified() As Boolean
        Get
            Return Me.q05A0523AA59417FieldSpecified
        End Get
        Set
            Me.q05A0523AA59417FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5942-1-1 as Q05A0523AA594211, opening the A5942 group. That group stops at
    ''' item 5 instead of running to 7 like the groups before it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5942-1-1")>  _
    Public Property Q05A0523AA594211() As Decimal
        Get
            Return Me.q05A0523AA594211Field
        End Get
        Set
            Me.q05A0523AA594211Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA594211Specified() As Boolean
        Get
            Return Me.q05A0523AA594211FieldSpecified
        End Get
        Set
            Me.q05A0523AA594211FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5942-1-2")>  _
    Public Property Q05A0523AA594212() As Decimal
        Get
            Return Me.q05A0523AA594212Field
        End Get
        Set
            Me.q05A0523AA594212Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA594212Specified() As Boolean
        Get
            Return Me.q05A0523AA594212FieldSpecified
        End Get
        Set
            Me.q05A0523AA594212FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5942-2")>  _
    Public Property Q05A0523AA59422() As Decimal
        Get
            Return Me.q05A0523AA59422Field
        End Get
        Set
            Me.q05A0523AA59422Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59422Specified() As Boolean
        Get
            Return Me.q05A0523AA59422FieldSpecified
        End Get
        Set
            Me.q05A0523AA59422FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5942-3-1. On the flag, True means the element is written and, after a
    ''' read, that it was present; False means it is skipped or was absent. The decimal alone
    ''' carries neither meaning.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5942-3-1")>  _
    Public Property Q05A0523AA594231() As Decimal
        Get
            Return Me.q05A0523AA594231Field
        End Get
        Set
            Me.q05A0523AA594231Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA594231Specified() As Boolean
        Get
            Return Me.q05A0523AA594231FieldSpecified
        End Get
        Set
            Me.q05A0523AA594231FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5942-3-2")>  _
    Public Property Q05A0523AA594232() As Decimal
        Get
            Return Me.q05A0523AA594232Field
        End Get
        Set
            Me.q05A0523AA594232Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA594232Specified() As Boolean
        Get
            Return Me.q05A0523AA594232FieldSpecified
        End Get
        Set
            Me.q05A0523AA594232FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5942-4. A Decimal can never be Nothing, so without this flag XmlSerializer
    ''' would write the element on every serialization. The flag is the only way to leave it out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5942-4")>  _
    Public Property Q05A0523AA59424() As Decimal
        Get
            Return Me.q05A0523AA59424Field
        End Get
        Set
            Me.q05A0523AA59424Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59424Specified() As Boolean
        Get
            Return Me.q05A0523AA59424FieldSpecified
        End Get
        Set
            Me.q05A0523AA59424FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Binds Q05A-0523A-A5942-5, the last pair here. New pairs added after it should follow the
    ''' same shape: an XmlElement-named Decimal property plus an XmlIgnore-marked Boolean named
    ''' after it with Specified appended.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0523A-A5942-5")>  _
    Public Property Q05A0523AA59425() As Decimal
        Get
            Return Me.q05A0523AA59425Field
        End Get
        Set
            Me.q05A0523AA59425Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' When every flag in this block is False, an AnexoASNCType serializes with none of these
    ''' elements, whatever their decimal values hold.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05A0523AA59425Specified() As Boolean
        Get
            Return Me.q05A0523AA59425FieldSpecified
        End Get
        Set
            Me.q05A0523AA59425FieldSpecified = value
        End Set
    End Property
    
End Class
