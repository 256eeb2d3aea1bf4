' Holds a block of Decimal amounts that XmlSerializer maps to XML elements named like
' "Q063-B0818-4", each property simply reading and writing its own backing field. Alongside the
' amounts sit Boolean properties ending in Specified, kept out of the XML by XmlIgnore. By
' XmlSerializer's naming convention, each such flag decides whether its matching element is
' written, and the serializer sets it to True when that element is read. Because a Decimal cannot
' be Nothing, the flag is the only thing that separates an absent element from an explicit 0. Code
' that fills an instance by hand must set an amount and its flag together, since neither setter
' touches the other member.
Imports System
Imports System.Xml.Serialization
Imports System.Xml.Schema

Partial Public Class AnexoBType

    Inherits Object

    ''' <summary>
    ''' XmlSerializer links this flag to the member named Q063B08179 purely by the Specified suffix.
    ''' When the flag is False that element is left out of the output, and on a read the serializer
    ''' sets it to True only when the element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08179Specified() As Boolean
        Get
            ' Returns the stored flag alone and never looks at the amount, so a nonzero Q063B08179
            ' with this flag False still produces no element.
            Return Me.q063B08179FieldSpecified
        End Get
        Set
            ' Only the flag changes here. Lowering it does not reset the amount, so raising it
            ' again later brings the earlier number back into the output.
            Me.q063B08179FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The attribute string is the element name used in the XML; hyphens cannot appear in a VB
    ''' identifier, so the property name drops them and the attribute alone decides the mapping.
    ''' Here "Q063-B0817-10" becomes Q063B081710, which must not be read as item 0 of some group
    ''' B08171.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0817-10")>  _
    Public Property Q063B081710() As Decimal
        Get
            ' Decimal is a value type, so on a fresh instance this returns 0, exactly what an
            ' element holding 0 would give; only Q063B081710Specified distinguishes the two cases.
            Return Me.q063B081710Field
        End Get
        Set
            ' Accepts any Decimal without a range check and leaves Q063B081710Specified as it was.
            ' An assignment made in code without raising that flag is silently dropped when the
            ' object is serialized.
            Me.q063B081710Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer finds this flag by name, so renaming it or Q063B081710 alone breaks the pair.
    ''' The element would then be written on every serialization, even as a default 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081710Specified() As Boolean
        Get
            Return Me.q063B081710FieldSpecified
        End Get
        Set
            Me.q063B081710FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' On a read the element text is parsed with invariant rules, so "1234.56" binds while
    ''' "1234,56" is rejected. The whole Deserialize call then fails with an
    ''' InvalidOperationException wrapping the parse error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0817-11")>  _
    Public Property Q063B081711() As Decimal
        Get
            Return Me.q063B081711Field
        End Get
        Set
            ' Keeps the number with the scale it was given, and the serializer writes that scale
            ' back, so 5.10 is emitted as "5.10" while 5.1 is emitted as "5.1".
            Me.q063B081711Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Carries no value of its own in the XML. Its only job is to tell the serializer whether the
    ''' "Q063-B0817-11" element exists, both when writing and after reading.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081711Specified() As Boolean
        Get
            Return Me.q063B081711FieldSpecified
        End Get
        Set
            Me.q063B081711FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The name "Q063-B0817-12" is matched exactly, including case. An element spelled any other
    ''' way does not bind here, and this property keeps 0 with its flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0817-12")>  _
    Public Property Q063B081712() As Decimal
        Get
            Return Me.q063B081712Field
        End Get
        Set
            Me.q063B081712Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A newly constructed object starts with this False, so an instance built in code writes no
    ''' "Q063-B0817-12" element until the flag is raised.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081712Specified() As Boolean
        Get
            Return Me.q063B081712FieldSpecified
        End Get
        Set
            Me.q063B081712FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal holds 28 to 29 significant digits within about plus or minus 7.9 × 10^28. Element
    ''' text beyond that range cannot be stored and makes the read fail rather than being clamped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0817-13")>  _
    Public Property Q063B081713() As Decimal
        Get
            Return Me.q063B081713Field
        End Get
        Set
            Me.q063B081713Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' After a read this is True whenever the element was present, even if its value was 0; that is
    ''' what separates an explicit zero from a missing entry.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081713Specified() As Boolean
        Get
            Return Me.q063B081713FieldSpecified
        End Get
        Set
            Me.q063B081713FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No Order argument is given on the attribute, so this value has no explicit position. Its
    ''' place in the output follows how the serializer enumerates the members of the class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0817-14")>  _
    Public Property Q063B081714() As Decimal
        Get
            Return Me.q063B081714Field
        End Get
        Set
            ' Leading and trailing whitespace around the number is tolerated on read, so an
            ' element containing " 42 " still sets this field to 42.
            Me.q063B081714Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Copying data between two instances must copy this flag along with Q063B081714. Copying only
    ''' the amount leaves the target's flag False, and the element disappears from its output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081714Specified() As Boolean
        Get
            Return Me.q063B081714FieldSpecified
        End Get
        Set
            Me.q063B081714FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The invariant parse used for Decimal elements does not accept exponent notation, so a
    ''' document carrying "1E3" here fails to load even though the number fits easily.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0817-15")>  _
    Public Property Q063B081715() As Decimal
        Get
            Return Me.q063B081715Field
        End Get
        Set
            Me.q063B081715Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must stay public with both accessors: the serializer reads it while writing and assigns it
    ''' while reading, and a read-only flag could not be raised on deserialization.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081715Specified() As Boolean
        Get
            Return Me.q063B081715FieldSpecified
        End Get
        Set
            Me.q063B081715FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' "Q063-B0818-1" maps to Q063B08181, while "Q063-B0818-10" maps to Q063B081810 further down.
    ''' The two names differ only by a trailing 0, so check edits against the attribute string
    ''' rather than the property name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0818-1")>  _
    Public Property Q063B08181() As Decimal
        Get
            Return Me.q063B08181Field
        End Get
        Set
            Me.q063B08181Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Paired with Q063B08181 and is the sole switch for that element: the amount goes into or out
    ''' of the XML only as this flag says.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08181Specified() As Boolean
        Get
            Return Me.q063B08181FieldSpecified
        End Get
        Set
            Me.q063B08181FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A leading sign is accepted on read, so "-12.5" and "+12.5" both bind, and a negative amount
    ''' is written back with its minus sign.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0818-2")>  _
    Public Property Q063B08182() As Decimal
        Get
            Return Me.q063B08182Field
        End Get
        Set
            Me.q063B08182Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08182Specified() As Boolean
        Get
            Return Me.q063B08182FieldSpecified
        End Get
        Set
            Me.q063B08182FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Group separators are not part of the accepted format, so "1,000" in this element fails the
    ''' read; the document must carry "1000".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0818-3")>  _
    Public Property Q063B08183() As Decimal
        Get
            Return Me.q063B08183Field
        End Get
        Set
            Me.q063B08183Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Keeping this False is the only way to send nothing for "Q063-B0818-3". Setting Q063B08183 to
    ''' 0 alone does not remove the element once the flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08183Specified() As Boolean
        Get
            Return Me.q063B08183FieldSpecified
        End Get
        Set
            Me.q063B08183FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer binds a simple-typed property only when it is public with both a getter and a
    ''' setter. Dropping either accessor would quietly remove "Q063-B0818-4" from both reading and
    ''' writing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0818-4")>  _
    Public Property Q063B08184() As Decimal
        Get
            Return Me.q063B08184Field
        End Get
        Set
            Me.q063B08184Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08184Specified() As Boolean
        Get
            Return Me.q063B08184FieldSpecified
        End Get
        Set
            Me.q063B08184FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Amounts are stored as Decimal, so base-10 fractions stay exact: adding 0.1 and 0.2 taken
    ''' from two such elements gives exactly 0.3, which a binary floating type would not.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0818-5")>  _
    Public Property Q063B08185() As Decimal
        Get
            Return Me.q063B08185Field
        End Get
        Set
            Me.q063B08185Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing ties this flag to the amount's value. As soon as this is True, the serializer writes
    ''' "Q063-B0818-5" with whatever Q063B08185 holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08185Specified() As Boolean
        Get
            Return Me.q063B08185FieldSpecified
        End Get
        Set
            Me.q063B08185FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' 1.0 and 1.00 compare equal as Decimal values but serialize differently. Comparing two
    ''' documents as text can therefore report a change where a comparison of these properties finds
    ''' none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0818-6")>  _
    Public Property Q063B08186() As Decimal
        Get
            Return Me.q063B08186Field
        End Get
        Set
            Me.q063B08186Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08186Specified() As Boolean
        Get
            Return Me.q063B08186FieldSpecified
        End Get
        Set
            Me.q063B08186FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No Namespace argument is given, so when serialized the element takes the namespace in effect
    ''' for its enclosing type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0818-7")>  _
    Public Property Q063B08187() As Decimal
        Get
            Return Me.q063B08187Field
        End Get
        Set
            Me.q063B08187Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08187Specified() As Boolean
        Get
            Return Me.q063B08187FieldSpecified
        End Get
        Set
            Me.q063B08187FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Zero is written as "0" and 0.00 as "0.00"; either way the element appears only while
    ''' Q063B08188Specified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0818-8")>  _
    Public Property Q063B08188() As Decimal
        Get
            Return Me.q063B08188Field
        End Get
        Set
            Me.q063B08188Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08188Specified() As Boolean
        Get
            Return Me.q063B08188FieldSpecified
        End Get
        Set
            Me.q063B08188FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like every amount here, the getter and setter do no conversion or validation, so whatever
    ''' the serializer parsed is exactly what callers see.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0818-9")>  _
    Public Property Q063B08189() As Decimal
        Get
            Return Me.q063B08189Field
        End Get
        Set
            Me.q063B08189Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08189Specified() As Boolean
        Get
            Return Me.q063B08189FieldSpecified
        End Get
        Set
            Me.q063B08189FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' "Q063-B0818-10" is the two-digit counterpart of "Q063-B0818-1". Its property Q063B081810
    ''' differs from Q063B08181 only by a trailing 0, and the attribute string is what keeps them
    ''' apart.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0818-10")>  _
    Public Property Q063B081810() As Decimal
        Get
            Return Me.q063B081810Field
        End Get
        Set
            Me.q063B081810Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Raised by the serializer when "Q063-B0818-10" is read. A caller checking for presence should
    ''' test this flag rather than comparing Q063B081810 with 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081810Specified() As Boolean
        Get
            Return Me.q063B081810FieldSpecified
        End Get
        Set
            Me.q063B081810FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0818-11")>  _
    Public Property Q063B081811() As Decimal
        Get
            Return Me.q063B081811Field
        End Get
        Set
            Me.q063B081811Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081811Specified() As Boolean
        Get
            Return Me.q063B081811FieldSpecified
        End Get
        Set
            Me.q063B081811FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The setter has no side effects, so assigning the same number repeatedly is harmless and
    ''' changes nothing in the XML unless the flag also changes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0818-12")>  _
    Public Property Q063B081812() As Decimal
        Get
            Return Me.q063B081812Field
        End Get
        Set
            Me.q063B081812Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081812Specified() As Boolean
        Get
            Return Me.q063B081812FieldSpecified
        End Get
        Set
            Me.q063B081812FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0818-13")>  _
    Public Property Q063B081813() As Decimal
        Get
            Return Me.q063B081813Field
        End Get
        Set
            Me.q063B081813Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081813Specified() As Boolean
        Get
            Return Me.q063B081813FieldSpecified
        End Get
        Set
            Me.q063B081813FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0818-14")>  _
    Public Property Q063B081814() As Decimal
        Get
            Return Me.q063B081814Field
        End Get
        Set
            Me.q063B081814Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081814Specified() As Boolean
        Get
            Return Me.q063B081814FieldSpecified
        End Get
        Set
            Me.q063B081814FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' "Q063-B0818-15" is the last item with the "Q063-B0818-" prefix; the next property switches
    ''' to "Q063-B0819-".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0818-15")>  _
    Public Property Q063B081815() As Decimal
        Get
            Return Me.q063B081815Field
        End Get
        Set
            Me.q063B081815Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081815Specified() As Boolean
        Get
            Return Me.q063B081815FieldSpecified
        End Get
        Set
            Me.q063B081815FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A new prefix, "Q063-B0819-", starts here with item 1. The property shape is unchanged; only
    ''' the attribute string and the backing fields differ.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0819-1")>  _
    Public Property Q063B08191() As Decimal
        Get
            Return Me.q063B08191Field
        End Get
        Set
            Me.q063B08191Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08191Specified() As Boolean
        Get
            Return Me.q063B08191FieldSpecified
        End Get
        Set
            Me.q063B08191FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0819-2")>  _
    Public Property Q063B08192() As Decimal
        Get
            Return Me.q063B08192Field
        End Get
        Set
            Me.q063B08192Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Leaving this False on write omits the element entirely rather than writing an empty or nil
    ''' element, since the Decimal member has no nullable form.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08192Specified() As Boolean
        Get
            Return Me.q063B08192FieldSpecified
        End Get
        Set
            Me.q063B08192FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0819-3")>  _
    Public Property Q063B08193() As Decimal
        Get
            Return Me.q063B08193Field
        End Get
        Set
            Me.q063B08193Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08193Specified() As Boolean
        Get
            Return Me.q063B08193FieldSpecified
        End Get
        Set
            Me.q063B08193FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An element holding text that is not a number at all, for example "n/a", stops
    ''' deserialization of the whole document, not just of this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0819-4")>  _
    Public Property Q063B08194() As Decimal
        Get
            Return Me.q063B08194Field
        End Get
        Set
            Me.q063B08194Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08194Specified() As Boolean
        Get
            Return Me.q063B08194FieldSpecified
        End Get
        Set
            Me.q063B08194FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0819-5")>  _
    Public Property Q063B08195() As Decimal
        Get
            Return Me.q063B08195Field
        End Get
        Set
            Me.q063B08195Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08195Specified() As Boolean
        Get
            Return Me.q063B08195FieldSpecified
        End Get
        Set
            Me.q063B08195FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0819-6")>  _
    Public Property Q063B08196() As Decimal
        Get
            Return Me.q063B08196Field
        End Get
        Set
            Me.q063B08196Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08196Specified() As Boolean
        Get
            Return Me.q063B08196FieldSpecified
        End Get
        Set
            Me.q063B08196FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0819-7")>  _
    Public Property Q063B08197() As Decimal
        Get
            Return Me.q063B08197Field
        End Get
        Set
            Me.q063B08197Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Raising this flag without ever assigning Q063B08197 leaves 0 in place, so the output then
    ''' carries "0" for "Q063-B0819-7".
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08197Specified() As Boolean
        Get
            Return Me.q063B08197FieldSpecified
        End Get
        Set
            Me.q063B08197FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0819-8")>  _
    Public Property Q063B08198() As Decimal
        Get
            Return Me.q063B08198Field
        End Get
        Set
            Me.q063B08198Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This flag is independent of every other flag in the class, so turning it on adds exactly one
    ''' element, "Q063-B0819-8", and nothing else.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08198Specified() As Boolean
        Get
            Return Me.q063B08198FieldSpecified
        End Get
        Set
            Me.q063B08198FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0819-9")>  _
    Public Property Q063B08199() As Decimal
        Get
            Return Me.q063B08199Field
        End Get
        Set
            Me.q063B08199Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08199Specified() As Boolean
        Get
            Return Me.q063B08199FieldSpecified
        End Get
        Set
            Me.q063B08199FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' "Q063-B0819-10" maps to Q063B081910. As with the previous prefix, compare against the
    ''' attribute before editing, since Q063B08191 is a different element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0819-10")>  _
    Public Property Q063B081910() As Decimal
        Get
            Return Me.q063B081910Field
        End Get
        Set
            Me.q063B081910Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081910Specified() As Boolean
        Get
            Return Me.q063B081910FieldSpecified
        End Get
        Set
            Me.q063B081910FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0819-11")>  _
    Public Property Q063B081911() As Decimal
        Get
            Return Me.q063B081911Field
        End Get
        Set
            Me.q063B081911Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081911Specified() As Boolean
        Get
            Return Me.q063B081911FieldSpecified
        End Get
        Set
            Me.q063B081911FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0819-12")>  _
    Public Property Q063B081912() As Decimal
        Get
            Return Me.q063B081912Field
        End Get
        Set
            Me.q063B081912Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081912Specified() As Boolean
        Get
            Return Me.q063B081912FieldSpecified
        End Get
        Set
            Me.q063B081912FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0819-13")>  _
    Public Property Q063B081913() As Decimal
        Get
            Return Me.q063B081913Field
        End Get
        Set
            Me.q063B081913Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reset this to False when an amount should be withdrawn from the next serialization.
    ''' Assigning 0 to Q063B081913 would still send "0".
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081913Specified() As Boolean
        Get
            Return Me.q063B081913FieldSpecified
        End Get
        Set
            Me.q063B081913FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0819-14")>  _
    Public Property Q063B081914() As Decimal
        Get
            Return Me.q063B081914Field
        End Get
        Set
            Me.q063B081914Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081914Specified() As Boolean
        Get
            Return Me.q063B081914FieldSpecified
        End Get
        Set
            Me.q063B081914FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' "Q063-B0819-15" is the last item with the "Q063-B0819-" prefix; the next property switches
    ''' to "Q063-B0820-".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0819-15")>  _
    Public Property Q063B081915() As Decimal
        Get
            Return Me.q063B081915Field
        End Get
        Set
            Me.q063B081915Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B081915Specified() As Boolean
        Get
            Return Me.q063B081915FieldSpecified
        End Get
        Set
            Me.q063B081915FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The prefix "Q063-B0820-" starts here. A new item added in this style needs both the element
    ''' attribute and a matching XmlIgnore'd Specified flag to behave like its neighbours.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0820-1")>  _
    Public Property Q063B08201() As Decimal
        Get
            Return Me.q063B08201Field
        End Get
        Set
            Me.q063B08201Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08201Specified() As Boolean
        Get
            Return Me.q063B08201FieldSpecified
        End Get
        Set
            Me.q063B08201FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0820-2")>  _
    Public Property Q063B08202() As Decimal
        Get
            Return Me.q063B08202Field
        End Get
        Set
            Me.q063B08202Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08202Specified() As Boolean
        Get
            Return Me.q063B08202FieldSpecified
        End Get
        Set
            Me.q063B08202FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0820-3")>  _
    Public Property Q063B08203() As Decimal
        Get
            Return Me.q063B08203Field
        End Get
        Set
            Me.q063B08203Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' After a read, this is False for a document that lacks "Q063-B0820-3", and Q063B08203 then
    ''' still holds the default 0 rather than any value from the input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08203Specified() As Boolean
        Get
            Return Me.q063B08203FieldSpecified
        End Get
        Set
            Me.q063B08203FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0820-4")>  _
    Public Property Q063B08204() As Decimal
        Get
            Return Me.q063B08204Field
        End Get
        Set
            Me.q063B08204Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08204Specified() As Boolean
        Get
            Return Me.q063B08204FieldSpecified
        End Get
        Set
            Me.q063B08204FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0820-5")>  _
    Public Property Q063B08205() As Decimal
        Get
            Return Me.q063B08205Field
        End Get
        Set
            Me.q063B08205Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08205Specified() As Boolean
        Get
            Return Me.q063B08205FieldSpecified
        End Get
        Set
            Me.q063B08205FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The value is exchanged as culture-independent text, so the same document reads identically
    ''' whatever regional settings the process runs under.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0820-6")>  _
    Public Property Q063B08206() As Decimal
        Get
            Return Me.q063B08206Field
        End Get
        Set
            Me.q063B08206Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08206Specified() As Boolean
        Get
            Return Me.q063B08206FieldSpecified
        End Get
        Set
            Me.q063B08206FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0820-7")>  _
    Public Property Q063B08207() As Decimal
        Get
            Return Me.q063B08207Field
        End Get
        Set
            Me.q063B08207Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08207Specified() As Boolean
        Get
            Return Me.q063B08207FieldSpecified
        End Get
        Set
            Me.q063B08207FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0820-8")>  _
    Public Property Q063B08208() As Decimal
        Get
            Return Me.q063B08208Field
        End Get
        Set
            Me.q063B08208Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08208Specified() As Boolean
        Get
            Return Me.q063B08208FieldSpecified
        End Get
        Set
            Me.q063B08208FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0820-9")>  _
    Public Property Q063B08209() As Decimal
        Get
            Return Me.q063B08209Field
        End Get
        Set
            Me.q063B08209Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08209Specified() As Boolean
        Get
            Return Me.q063B08209FieldSpecified
        End Get
        Set
            Me.q063B08209FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' "Q063-B0820-10" maps to Q063B082010, not to the item Q063B08201 plus a digit; the attribute
    ''' is authoritative.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0820-10")>  _
    Public Property Q063B082010() As Decimal
        Get
            Return Me.q063B082010Field
        End Get
        Set
            Me.q063B082010Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082010Specified() As Boolean
        Get
            Return Me.q063B082010FieldSpecified
        End Get
        Set
            Me.q063B082010FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0820-11")>  _
    Public Property Q063B082011() As Decimal
        Get
            Return Me.q063B082011Field
        End Get
        Set
            Me.q063B082011Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082011Specified() As Boolean
        Get
            Return Me.q063B082011FieldSpecified
        End Get
        Set
            Me.q063B082011FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0820-12")>  _
    Public Property Q063B082012() As Decimal
        Get
            Return Me.q063B082012Field
        End Get
        Set
            Me.q063B082012Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialization writes "Q063-B0820-12" only when this is True at the moment of the call;
    ''' changing it afterwards has no effect on XML already produced.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082012Specified() As Boolean
        Get
            Return Me.q063B082012FieldSpecified
        End Get
        Set
            Me.q063B082012FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0820-13")>  _
    Public Property Q063B082013() As Decimal
        Get
            Return Me.q063B082013Field
        End Get
        Set
            Me.q063B082013Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082013Specified() As Boolean
        Get
            Return Me.q063B082013FieldSpecified
        End Get
        Set
            Me.q063B082013FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0820-14")>  _
    Public Property Q063B082014() As Decimal
        Get
            Return Me.q063B082014Field
        End Get
        Set
            Me.q063B082014Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082014Specified() As Boolean
        Get
            Return Me.q063B082014FieldSpecified
        End Get
        Set
            Me.q063B082014FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' "Q063-B0820-15" is the last item with the "Q063-B0820-" prefix; the next property switches
    ''' to "Q063-B0821-".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0820-15")>  _
    Public Property Q063B082015() As Decimal
        Get
            Return Me.q063B082015Field
        End Get
        Set
            Me.q063B082015Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082015Specified() As Boolean
        Get
            Return Me.q063B082015FieldSpecified
        End Get
        Set
            Me.q063B082015FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The prefix "Q063-B0821-" starts here with item 1, mapped to Q063B08211.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0821-1")>  _
    Public Property Q063B08211() As Decimal
        Get
            Return Me.q063B08211Field
        End Get
        Set
            Me.q063B08211Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08211Specified() As Boolean
        Get
            Return Me.q063B08211FieldSpecified
        End Get
        Set
            Me.q063B08211FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0821-2")>  _
    Public Property Q063B08212() As Decimal
        Get
            Return Me.q063B08212Field
        End Get
        Set
            Me.q063B08212Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08212Specified() As Boolean
        Get
            Return Me.q063B08212FieldSpecified
        End Get
        Set
            Me.q063B08212FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0821-3")>  _
    Public Property Q063B08213() As Decimal
        Get
            Return Me.q063B08213Field
        End Get
        Set
            Me.q063B08213Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Paired with Q063B08213 by the Specified suffix alone. Keeping the exact spelling of both
    ''' names is what makes the serializer honour it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08213Specified() As Boolean
        Get
            Return Me.q063B08213FieldSpecified
        End Get
        Set
            Me.q063B08213FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0821-4")>  _
    Public Property Q063B08214() As Decimal
        Get
            Return Me.q063B08214Field
        End Get
        Set
            Me.q063B08214Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08214Specified() As Boolean
        Get
            Return Me.q063B08214FieldSpecified
        End Get
        Set
            Me.q063B08214FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0821-5")>  _
    Public Property Q063B08215() As Decimal
        Get
            Return Me.q063B08215Field
        End Get
        Set
            Me.q063B08215Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08215Specified() As Boolean
        Get
            Return Me.q063B08215FieldSpecified
        End Get
        Set
            Me.q063B08215FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal arithmetic on these amounts throws on overflow rather than wrapping, so totals built
    ''' from several elements near the type's limit fail loudly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0821-6")>  _
    Public Property Q063B08216() As Decimal
        Get
            Return Me.q063B08216Field
        End Get
        Set
            Me.q063B08216Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08216Specified() As Boolean
        Get
            Return Me.q063B08216FieldSpecified
        End Get
        Set
            Me.q063B08216FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0821-7")>  _
    Public Property Q063B08217() As Decimal
        Get
            Return Me.q063B08217Field
        End Get
        Set
            Me.q063B08217Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08217Specified() As Boolean
        Get
            Return Me.q063B08217FieldSpecified
        End Get
        Set
            Me.q063B08217FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0821-8")>  _
    Public Property Q063B08218() As Decimal
        Get
            Return Me.q063B08218Field
        End Get
        Set
            Me.q063B08218Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08218Specified() As Boolean
        Get
            Return Me.q063B08218FieldSpecified
        End Get
        Set
            Me.q063B08218FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0821-9")>  _
    Public Property Q063B08219() As Decimal
        Get
            Return Me.q063B08219Field
        End Get
        Set
            Me.q063B08219Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08219Specified() As Boolean
        Get
            Return Me.q063B08219FieldSpecified
        End Get
        Set
            Me.q063B08219FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' "Q063-B0821-10" maps to Q063B082110, while Q063B08211 is "Q063-B0821-1". The trailing 0
    ''' belongs to the item number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0821-10")>  _
    Public Property Q063B082110() As Decimal
        Get
            Return Me.q063B082110Field
        End Get
        Set
            Me.q063B082110Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082110Specified() As Boolean
        Get
            Return Me.q063B082110FieldSpecified
        End Get
        Set
            Me.q063B082110FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0821-11")>  _
    Public Property Q063B082111() As Decimal
        Get
            Return Me.q063B082111Field
        End Get
        Set
            Me.q063B082111Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082111Specified() As Boolean
        Get
            Return Me.q063B082111FieldSpecified
        End Get
        Set
            Me.q063B082111FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0821-12")>  _
    Public Property Q063B082112() As Decimal
        Get
            Return Me.q063B082112Field
        End Get
        Set
            Me.q063B082112Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Read by the serializer while writing: True emits "Q063-B0821-12" with the current amount,
    ''' and False skips it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082112Specified() As Boolean
        Get
            Return Me.q063B082112FieldSpecified
        End Get
        Set
            Me.q063B082112FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0821-13")>  _
    Public Property Q063B082113() As Decimal
        Get
            Return Me.q063B082113Field
        End Get
        Set
            Me.q063B082113Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082113Specified() As Boolean
        Get
            Return Me.q063B082113FieldSpecified
        End Get
        Set
            Me.q063B082113FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0821-14")>  _
    Public Property Q063B082114() As Decimal
        Get
            Return Me.q063B082114Field
        End Get
        Set
            Me.q063B082114Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082114Specified() As Boolean
        Get
            Return Me.q063B082114FieldSpecified
        End Get
        Set
            Me.q063B082114FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' "Q063-B0821-15" is the last item with the "Q063-B0821-" prefix; the next property switches
    ''' to "Q063-B0822-".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0821-15")>  _
    Public Property Q063B082115() As Decimal
        Get
            Return Me.q063B082115Field
        End Get
        Set
            Me.q063B082115Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B082115Specified() As Boolean
        Get
            Return Me.q063B082115FieldSpecified
        End Get
        Set
            Me.q063B082115FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The prefix "Q063-B0822-" starts here with item 1, mapped to Q063B08221.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0822-1")>  _
    Public Property Q063B08221() As Decimal
        Get
            Return Me.q063B08221Field
        End Get
        Set
            Me.q063B08221Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08221Specified() As Boolean
        Get
            Return Me.q063B08221FieldSpecified
        End Get
        Set
            Me.q063B08221FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0822-2")>  _
    Public Property Q063B08222() As Decimal
        Get
            Return Me.q063B08222Field
        End Get
        Set
            Me.q063B08222Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08222Specified() As Boolean
        Get
            Return Me.q063B08222FieldSpecified
        End Get
        Set
            Me.q063B08222FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0822-3")>  _
    Public Property Q063B08223() As Decimal
        Get
            Return Me.q063B08223Field
        End Get
        Set
            Me.q063B08223Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A document that omits "Q063-B0822-3" leaves this False, which lets callers skip Q063B08223
    ''' instead of treating its 0 as data.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08223Specified() As Boolean
        Get
            Return Me.q063B08223FieldSpecified
        End Get
        Set
            Me.q063B08223FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0822-4")>  _
    Public Property Q063B08224() As Decimal
        Get
            Return Me.q063B08224Field
        End Get
        Set
            Me.q063B08224Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08224Specified() As Boolean
        Get
            Return Me.q063B08224FieldSpecified
        End Get
        Set
            Me.q063B08224FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0822-5")>  _
    Public Property Q063B08225() As Decimal
        Get
            Return Me.q063B08225Field
        End Get
        Set
            Me.q063B08225Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08225Specified() As Boolean
        Get
            Return Me.q063B08225FieldSpecified
        End Get
        Set
            Me.q063B08225FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An element text such as "7.25" binds to exactly 7.25, with no binary rounding, because the
    ''' parse goes straight to Decimal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0822-6")>  _
    Public Property Q063B08226() As Decimal
        Get
            Return Me.q063B08226Field
        End Get
        Set
            Me.q063B08226Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08226Specified() As Boolean
        Get
            Return Me.q063B08226FieldSpecified
        End Get
        Set
            Me.q063B08226FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0822-7")>  _
    Public Property Q063B08227() As Decimal
        Get
            Return Me.q063B08227Field
        End Get
        Set
            Me.q063B08227Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08227Specified() As Boolean
        Get
            Return Me.q063B08227FieldSpecified
        End Get
        Set
            Me.q063B08227FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0822-8")>  _
    Public Property Q063B08228() As Decimal
        Get
            Return Me.q063B08228Field
        End Get
        Set
            Me.q063B08228Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08228Specified() As Boolean
        Get
            Return Me.q063B08228FieldSpecified
        End Get
        Set
            Me.q063B08228FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0822-9")>  _
    Public Property Q063B08229() As Decimal
        Get
            Return Me.q063B08229Field
        End Get
        Set
            Me.q063B08229Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063B08229Specified() As Boolean
        Get
            Return Me.q063B08229FieldSpecified
        End Get
        Set
            Me.q063B08229FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' "Q063-B0822-10" maps to Q063B082210, while Q063B08221 further up is "Q063-B0822-1". The
    ''' trailing 0 is part of the item number, not a separate digit.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0822-10")>  _
    Public Property Q063B082210() As Decimal
        Get
            ' Returns 0 until the amount is set, either by code or by reading a document that
            ' contains "Q063-B0822-10".
            Return Me.q063B082210Field
        End Get
        Set
            ' Same storage rule as the other amounts: any Decimal is kept as given, scale
            ' included, and nothing else in the instance changes.
            Me.q063B082210Field = value
        End Set
    End Property
    
End Class
