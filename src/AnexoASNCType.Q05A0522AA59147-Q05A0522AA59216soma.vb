' Holds a series of decimal values that XmlSerializer reads from and writes to XML elements, each
' element name fixed by the XmlElementAttribute string on its property. Every value comes as a
' pair: a Decimal property that passes straight through to its backing field, and a Boolean
' property with the Specified suffix that XmlIgnoreAttribute keeps out of the XML. The serializer
' writes an element only when its flag is True and sets the flag True when it reads the element,
' so callers must set both before serializing and check the flag after deserializing. Nothing here
' validates, rounds or computes values.
Partial Public Class AnexoASNCType

    ''' <summary>
    ''' The serializer matches the XML element by the string in this attribute, not by the property
    ''' name. Renaming the property leaves the XML unchanged, but editing the string stops existing
    ''' documents from filling this value. The element name carries hyphens that an identifier
    ''' cannot, which is why Q05A-0522A-A5914-7 appears in code as Q05A0522AA59147.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5914-7")>
    Public Property Q05A0522AA59147() As Decimal
        Get
            ' Returns the backing field as stored. On a new instance, or one deserialized from XML
            ' without this element, the field holds the Decimal default of 0, so a returned 0 on
            ' its own does not show that the element was present.
            Return Me.q05A0522AA59147Field
        End Get
        Set(value As Decimal)
            ' Storing a value here does not touch Q05A0522AA59147Specified. For example, if 250.75
            ' is assigned and the flag is still False, Serialize writes no element at all and the
            ' 250.75 is left out of the output without any error.
            Me.q05A0522AA59147Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer pairs this flag with Q05A0522AA59147 because its name is that property's name
    ''' followed by Specified. When the flag is False the element is omitted on write, and on read
    ''' the flag is set True whenever the element is found. XmlIgnoreAttribute stops the flag itself
    ''' from becoming an element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59147Specified() As Boolean
        Get
            ' After Deserialize this reads True only if the element was in the input, which makes
            ' it the way to tell a missing value from an explicit 0.
            Return Me.q05A0522AA59147FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting True while the value is still at its default makes the serializer emit the
            ' element holding 0. Setting False drops the element on the next write and leaves the
            ' stored Decimal as it was.
            Me.q05A0522AA59147FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Follows the same rules as the preceding pair, under element name Q05A-0522A-A5914-8. Decimal
    ''' cannot be Nothing, so this property and Q05A0522AA59148Specified together act as one
    ''' optional number, and code that copies either one should copy the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5914-8")>
    Public Property Q05A0522AA59148() As Decimal
        Get
            Return Me.q05A0522AA59148Field
        End Get
        Set(value As Decimal)
            ' The setter makes no range or sign check, so negative values and values with many
            ' decimal places are stored exactly as passed. Any limits must be enforced by the
            ' caller before assignment.
            Me.q05A0522AA59148Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59148Specified() As Boolean
        Get
            Return Me.q05A0522AA59148FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59148FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element name ends in -soma, and the property keeps that suffix once the hyphens are
    ''' dropped. Despite the suffix, the property only stores the Decimal it is given and derives
    ''' nothing from Q05A0522AA59147, Q05A0522AA59148 or any other member here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5914-9-soma")>
    Public Property Q05A0522AA59149soma() As Decimal
        Get
            Return Me.q05A0522AA59149somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59149somaField = value
        End Set
    End Property

    ''' <summary>
    ''' As with every flag in this class, this must be True for Q05A-0522A-A5914-9-soma to be
    ''' written. If a caller fills in the value but leaves the flag False, the XML lacks this
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59149somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59149somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59149somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element names map to property names by removing every hyphen: Q05A-0522A-A5915-1-soma
    ''' becomes Q05A0522AA59151soma. That rule holds for every pair in the class, so a property can
    ''' be found from an element name seen in a document.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5915-1-soma")>
    Public Property Q05A0522AA59151soma() As Decimal
        Get
            Return Me.q05A0522AA59151somaField
        End Get
        Set(value As Decimal)
            ' The serializer writes the stored Decimal in XML Schema decimal form with a period as
            ' the separator, whatever the current culture of the machine, so output does not
            ' change between locales.
            Me.q05A0522AA59151somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59151somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59151somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59151somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' If an input document holds text in Q05A-0522A-A5915-2-soma that is not a valid decimal, or a
    ''' number beyond the Decimal range, Deserialize fails with an exception before this setter is
    ''' called, so no value from that element reaches the field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5915-2-soma")>
    Public Property Q05A0522AA59152soma() As Decimal
        Get
            Return Me.q05A0522AA59152somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59152somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Each flag covers only its own element, so setting this one True affects only
    ''' Q05A-0522A-A5915-2-soma and none of its neighbours.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59152somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59152somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59152somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Two instances that hold the same Decimal here but different Q05A0522AA59153somaSpecified
    ''' values produce different XML, one with the element and one without. Any comparison meant to
    ''' predict the output must look at both properties.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5915-3-soma")>
    Public Property Q05A0522AA59153soma() As Decimal
        Get
            Return Me.q05A0522AA59153somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59153somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59153somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59153somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59153somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' To remove this value from the next output, a caller only needs to set
    ''' Q05A0522AA59154somaSpecified to False. Resetting the Decimal to 0 while the flag stays True
    ''' would instead emit an element that contains 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5915-4-soma")>
    Public Property Q05A0522AA59154soma() As Decimal
        Get
            Return Me.q05A0522AA59154somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59154somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59154somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59154somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59154somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The order of assignment between this property and Q05A0522AA59155somaSpecified does not
    ''' matter, because neither setter reads the other. Both must be assigned before Serialize is
    ''' called for the value to appear.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5915-5-soma")>
    Public Property Q05A0522AA59155soma() As Decimal
        Get
            Return Me.q05A0522AA59155somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59155somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59155somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59155somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59155somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal stores base-ten fractions such as 0.1 exactly, so a value assigned here passes
    ''' through XML and back without the binary rounding a Double would introduce.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5915-6-soma")>
    Public Property Q05A0522AA59156soma() As Decimal
        Get
            Return Me.q05A0522AA59156somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59156somaField = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer links this flag to its value only through the exact name Q05A0522AA59156soma
    ''' plus Specified. If either property is renamed without renaming the other to match, the
    ''' pairing is lost and the flag no longer controls whether the element is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59156somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59156somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59156somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No Order or DataType is set on this attribute, so the serializer uses its defaults for a
    ''' Decimal member. The element text is a plain xs:decimal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5915-7-soma")>
    Public Property Q05A0522AA59157soma() As Decimal
        Get
            Return Me.q05A0522AA59157somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59157somaField = value
        End Set
    End Property

    ''' <summary>
    ''' If XmlIgnoreAttribute were removed from this flag, the serializer would treat it as a
    ''' separate public member and could write it as an element of its own beside the value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59157somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59157somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59157somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer only handles public properties that can be both read and written. The public
    ''' getter and setter here are what let this value take part in both Serialize and Deserialize.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5915-8-soma")>
    Public Property Q05A0522AA59158soma() As Decimal
        Get
            Return Me.q05A0522AA59158somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59158somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59158somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59158somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59158somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5915-9-soma")>
    Public Property Q05A0522AA59159soma() As Decimal
        Get
            Return Me.q05A0522AA59159somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59159somaField = value
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the raw field. Reading it never changes state, so the serializer and any
    ''' caller can read it any number of times with the same result.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59159somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59159somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59159somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05A-0522A-A5915-1-soma through Q05A-0522A-A5916-9-soma form an unbroken run of eighteen
    ''' elements that all carry the -soma suffix. This is the tenth of them, and its pair is built
    ''' the same way as the others.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5916-1-soma")>
    Public Property Q05A0522AA59161soma() As Decimal
        Get
            Return Me.q05A0522AA59161somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59161somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59161somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59161somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59161somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5916-2-soma")>
    Public Property Q05A0522AA59162soma() As Decimal
        Get
            Return Me.q05A0522AA59162somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59162somaField = value
        End Set
    End Property

    ''' <summary>
    ''' The attribute gives no Namespace, so this element is read and written in the namespace that
    ''' applies to the enclosing type, like every other element in the class.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59162somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59162somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59162somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5916-3-soma")>
    Public Property Q05A0522AA59163soma() As Decimal
        Get
            Return Me.q05A0522AA59163somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59163somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59163somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59163somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59163somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Changing this property from Decimal to Double would change both the precision kept and the
    ''' text the serializer writes. Documents already written could then read back to slightly
    ''' different values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5916-4-soma")>
    Public Property Q05A0522AA59164soma() As Decimal
        Get
            Return Me.q05A0522AA59164somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59164somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59164somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59164somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59164somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5916-5-soma")>
    Public Property Q05A0522AA59165soma() As Decimal
        Get
            Return Me.q05A0522AA59165somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59165somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59165somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59165somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59165somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The setter does no rounding, so a value such as 1.005 stays 1.005 and is written with three
    ''' decimal places. Any rounding to a fixed number of places has to happen before assignment.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5916-6-soma")>
    Public Property Q05A0522AA59166soma() As Decimal
        Get
            Return Me.q05A0522AA59166somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59166somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59166somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59166somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59166somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5916-7-soma")>
    Public Property Q05A0522AA59167soma() As Decimal
        Get
            Return Me.q05A0522AA59167somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59167somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59167somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59167somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59167somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5916-8-soma")>
    Public Property Q05A0522AA59168soma() As Decimal
        Get
            Return Me.q05A0522AA59168somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59168somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59168somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59168somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59168somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last of the eighteen -soma elements in the A5915 and A5916 groups. From here the
    ''' naming changes, as the next pair shows.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5916-9-soma")>
    Public Property Q05A0522AA59169soma() As Decimal
        Get
            Return Me.q05A0522AA59169somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59169somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59169somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59169somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59169somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group A5917 begins here with an element that has no -soma suffix. Its property name
    ''' therefore ends in the plain digits 59171, and its flag is Q05A0522AA59171Specified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5917-1")>
    Public Property Q05A0522AA59171() As Decimal
        Get
            Return Me.q05A0522AA59171Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59171Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flags on plain elements work the same way as flags on -soma elements. True means the element
    ''' is written, and after reading, True means the element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59171Specified() As Boolean
        Get
            Return Me.q05A0522AA59171FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59171FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5917-2")>
    Public Property Q05A0522AA59172() As Decimal
        Get
            Return Me.q05A0522AA59172Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59172Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59172Specified() As Boolean
        Get
            Return Me.q05A0522AA59172FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59172FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' When filling this pair from a nullable Decimal, one approach is to assign the value and True
    ''' when it has a value, such as 45.2 and True. When it has none, set the flag to False so the
    ''' element is left out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5917-3")>
    Public Property Q05A0522AA59173() As Decimal
        Get
            Return Me.q05A0522AA59173Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59173Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59173Specified() As Boolean
        Get
            Return Me.q05A0522AA59173FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59173FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5917-4")>
    Public Property Q05A0522AA59174() As Decimal
        Get
            Return Me.q05A0522AA59174Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59174Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59174Specified() As Boolean
        Get
            Return Me.q05A0522AA59174FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59174FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer reads this getter during Serialize only after it has seen
    ''' Q05A0522AA59175Specified as True. When the flag is False, the value is never consulted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5917-5")>
    Public Property Q05A0522AA59175() As Decimal
        Get
            Return Me.q05A0522AA59175Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59175Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59175Specified() As Boolean
        Get
            Return Me.q05A0522AA59175FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59175FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5917-6")>
    Public Property Q05A0522AA59176() As Decimal
        Get
            Return Me.q05A0522AA59176Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59176Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59176Specified() As Boolean
        Get
            Return Me.q05A0522AA59176FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59176FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5917-7")>
    Public Property Q05A0522AA59177() As Decimal
        Get
            Return Me.q05A0522AA59177Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59177Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59177Specified() As Boolean
        Get
            Return Me.q05A0522AA59177FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59177FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5917-8")>
    Public Property Q05A0522AA59178() As Decimal
        Get
            Return Me.q05A0522AA59178Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59178Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59178Specified() As Boolean
        Get
            Return Me.q05A0522AA59178FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59178FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' In each of groups A5917, A5918, A5919 and A5920, positions 1 to 8 are plain elements and
    ''' position 9 carries the -soma suffix. This is position 9 of group A5917.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5917-9-soma")>
    Public Property Q05A0522AA59179soma() As Decimal
        Get
            Return Me.q05A0522AA59179somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59179somaField = value
        End Set
    End Property

    ''' <summary>
    ''' This flag controls only the -soma element of group A5917. The eight plain elements before it
    ''' each have their own flag, and nothing here ties them together, so any mix of present and
    ''' absent elements is possible.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59179somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59179somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59179somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group A5918 repeats the layout of A5917: eight plain elements from A5918-1 to A5918-8,
    ''' followed by A5918-9-soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5918-1")>
    Public Property Q05A0522AA59181() As Decimal
        Get
            Return Me.q05A0522AA59181Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59181Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59181Specified() As Boolean
        Get
            Return Me.q05A0522AA59181FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59181FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5918-2")>
    Public Property Q05A0522AA59182() As Decimal
        Get
            Return Me.q05A0522AA59182Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59182Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59182Specified() As Boolean
        Get
            Return Me.q05A0522AA59182FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59182FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5918-3")>
    Public Property Q05A0522AA59183() As Decimal
        Get
            Return Me.q05A0522AA59183Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59183Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59183Specified() As Boolean
        Get
            Return Me.q05A0522AA59183FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59183FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Text read for this element must follow the XML Schema decimal form: an optional sign, digits
    ''' and a period are accepted, but exponent notation such as 1E3 is not and makes Deserialize
    ''' fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5918-4")>
    Public Property Q05A0522AA59184() As Decimal
        Get
            Return Me.q05A0522AA59184Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59184Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59184Specified() As Boolean
        Get
            Return Me.q05A0522AA59184FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59184FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5918-5")>
    Public Property Q05A0522AA59185() As Decimal
        Get
            Return Me.q05A0522AA59185Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59185Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59185Specified() As Boolean
        Get
            Return Me.q05A0522AA59185FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59185FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5918-6")>
    Public Property Q05A0522AA59186() As Decimal
        Get
            Return Me.q05A0522AA59186Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59186Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59186Specified() As Boolean
        Get
            Return Me.q05A0522AA59186FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59186FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5918-7")>
    Public Property Q05A0522AA59187() As Decimal
        Get
            Return Me.q05A0522AA59187Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59187Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59187Specified() As Boolean
        Get
            Return Me.q05A0522AA59187FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59187FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5918-8")>
    Public Property Q05A0522AA59188() As Decimal
        Get
            Return Me.q05A0522AA59188Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59188Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59188Specified() As Boolean
        Get
            Return Me.q05A0522AA59188FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59188FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This closes group A5918. Like the other -soma members, it holds an independent stored value
    ''' that is not tied to the eight plain values before it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5918-9-soma")>
    Public Property Q05A0522AA59189soma() As Decimal
        Get
            Return Me.q05A0522AA59189somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59189somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59189somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59189somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59189somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group A5919 follows the same layout again, plain elements A5919-1 through A5919-8 and then
    ''' A5919-9-soma, each with its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5919-1")>
    Public Property Q05A0522AA59191() As Decimal
        Get
            Return Me.q05A0522AA59191Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59191Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59191Specified() As Boolean
        Get
            Return Me.q05A0522AA59191FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59191FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5919-2")>
    Public Property Q05A0522AA59192() As Decimal
        Get
            Return Me.q05A0522AA59192Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59192Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59192Specified() As Boolean
        Get
            Return Me.q05A0522AA59192FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59192FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5919-3")>
    Public Property Q05A0522AA59193() As Decimal
        Get
            Return Me.q05A0522AA59193Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59193Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59193Specified() As Boolean
        Get
            Return Me.q05A0522AA59193FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59193FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5919-4")>
    Public Property Q05A0522AA59194() As Decimal
        Get
            Return Me.q05A0522AA59194Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59194Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59194Specified() As Boolean
        Get
            Return Me.q05A0522AA59194FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59194FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A new element is added by repeating the four pieces seen here: a Decimal property with its
    ''' XmlElementAttribute, the field it reads, a Boolean property named with the Specified suffix
    ''' that carries XmlIgnoreAttribute, and that flag's field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5919-5")>
    Public Property Q05A0522AA59195() As Decimal
        Get
            Return Me.q05A0522AA59195Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59195Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59195Specified() As Boolean
        Get
            Return Me.q05A0522AA59195FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59195FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5919-6")>
    Public Property Q05A0522AA59196() As Decimal
        Get
            Return Me.q05A0522AA59196Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59196Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59196Specified() As Boolean
        Get
            Return Me.q05A0522AA59196FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59196FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5919-7")>
    Public Property Q05A0522AA59197() As Decimal
        Get
            Return Me.q05A0522AA59197Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59197Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59197Specified() As Boolean
        Get
            Return Me.q05A0522AA59197FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59197FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5919-8")>
    Public Property Q05A0522AA59198() As Decimal
        Get
            Return Me.q05A0522AA59198Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59198Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59198Specified() As Boolean
        Get
            Return Me.q05A0522AA59198FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59198FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This closes group A5919 with the same -soma naming used for A5917-9 and A5918-9.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5919-9-soma")>
    Public Property Q05A0522AA59199soma() As Decimal
        Get
            Return Me.q05A0522AA59199somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59199somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59199somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59199somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59199somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group A5920 is the fourth and last group with eight plain elements, A5920-1 through A5920-8,
    ''' followed by A5920-9-soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5920-1")>
    Public Property Q05A0522AA59201() As Decimal
        Get
            Return Me.q05A0522AA59201Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59201Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59201Specified() As Boolean
        Get
            Return Me.q05A0522AA59201FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59201FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5920-2")>
    Public Property Q05A0522AA59202() As Decimal
        Get
            Return Me.q05A0522AA59202Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59202Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59202Specified() As Boolean
        Get
            Return Me.q05A0522AA59202FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59202FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5920-3")>
    Public Property Q05A0522AA59203() As Decimal
        Get
            Return Me.q05A0522AA59203Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59203Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59203Specified() As Boolean
        Get
            Return Me.q05A0522AA59203FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59203FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5920-4")>
    Public Property Q05A0522AA59204() As Decimal
        Get
            Return Me.q05A0522AA59204Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59204Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59204Specified() As Boolean
        Get
            Return Me.q05A0522AA59204FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59204FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer builds a fresh instance on each Deserialize, so a value set on some other
    ''' instance earlier never carries over into a result read from XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5920-5")>
    Public Property Q05A0522AA59205() As Decimal
        Get
            Return Me.q05A0522AA59205Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59205Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59205Specified() As Boolean
        Get
            Return Me.q05A0522AA59205FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59205FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5920-6")>
    Public Property Q05A0522AA59206() As Decimal
        Get
            Return Me.q05A0522AA59206Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59206Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59206Specified() As Boolean
        Get
            Return Me.q05A0522AA59206FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59206FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5920-7")>
    Public Property Q05A0522AA59207() As Decimal
        Get
            Return Me.q05A0522AA59207Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59207Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59207Specified() As Boolean
        Get
            Return Me.q05A0522AA59207FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59207FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5920-8")>
    Public Property Q05A0522AA59208() As Decimal
        Get
            Return Me.q05A0522AA59208Field
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59208Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59208Specified() As Boolean
        Get
            Return Me.q05A0522AA59208FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59208FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This closes group A5920. The next group, A5921, has no plain elements at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5920-9-soma")>
    Public Property Q05A0522AA59209soma() As Decimal
        Get
            Return Me.q05A0522AA59209somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59209somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59209somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59209somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59209somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group A5921 has six elements, A5921-1-soma through A5921-6-soma, and each one carries the
    ''' suffix.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5921-1-soma")>
    Public Property Q05A0522AA59211soma() As Decimal
        Get
            Return Me.q05A0522AA59211somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59211somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59211somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59211somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59211somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5921-2-soma")>
    Public Property Q05A0522AA59212soma() As Decimal
        Get
            Return Me.q05A0522AA59212somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59212somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59212somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59212somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59212somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5921-3-soma")>
    Public Property Q05A0522AA59213soma() As Decimal
        Get
            Return Me.q05A0522AA59213somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59213somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59213somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59213somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59213somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' When an instance is copied member by member, each Specified flag must be copied along with
    ''' its Decimal. If only the values are copied, the copy's flags stay as the new instance has
    ''' them, and its XML can lose elements the source would have written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5921-4-soma")>
    Public Property Q05A0522AA59214soma() As Decimal
        Get
            Return Me.q05A0522AA59214somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59214somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59214somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59214somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59214somaFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5921-5-soma")>
    Public Property Q05A0522AA59215soma() As Decimal
        Get
            Return Me.q05A0522AA59215somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59215somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59215somaSpecified() As Boolean
        Get
            Return Me.q05A0522AA59215somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q05A0522AA59215somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05A-0522A-A5921-6-soma is the last element in this run. It is stored and flagged exactly
    ''' like the rest, with no total or check tied to the members above.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-0522A-A5921-6-soma")>
    Public Property Q05A0522AA59216soma() As Decimal
        Get
            Return Me.q05A0522AA59216somaField
        End Get
        Set(value As Decimal)
            Me.q05A0522AA59216somaField = value
        End Set
    End Property

    ''' <summary>
    ''' This is the final flag. The same rule applies here as everywhere in the class: the element
    ''' is written only while this flag reads True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q05A0522AA59216somaSpecified() As Boolean
        Get
            ' After a read, this reflects only whether Q05A-0522A-A5921-6-soma appeared in the
            ' document. It says nothing about the value's size or sign.
            Return Me.q05A0522AA59216somaFieldSpecified
        End Get
        Set(value As Boolean)
            ' A caller may set this to True even if no value was ever assigned, and the element is
            ' then written with 0.
            Me.q05A0522AA59216somaFieldSpecified = value
        End Set
    End Property

End Class
