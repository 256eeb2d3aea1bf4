' Maps one stretch of the AnexoAType XML document onto typed properties for
' System.Xml.Serialization. Every property here only reads or writes its own backing field, with
' no checks and no computed values. Decimal and Boolean value properties are paired by name with
' Boolean ...Specified flags. XmlSerializer writes the element only while the matching flag is
' True, and sets the flag to True when it reads that element. The flags carry XmlIgnore, so they
' never become elements themselves. The String comment properties have no flag; a Nothing string
' is simply left out. No setter touches another property, so callers must set a value and its flag
' together.
Imports System.Xml.Serialization

Partial Public Class AnexoAType

    ''' <summary>
    ''' Presence flag that XmlSerializer pairs with Q050510Nota10A14993 because the names match with
    ''' the Specified suffix. XmlIgnore stops the flag itself from being written as an element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14993Specified() As Boolean
        Get
            ' Returns the stored flag, which says whether the A1499-3 element takes part in
            ' serialization, independent of the numeric value held.
            Return Me.q050510Nota10A14993FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting False suppresses the element on the next Serialize even when the value is
            ' nonzero. For example, a value of 3.75 with this flag False produces no A1499-3
            ' element in the output.
            Me.q050510Nota10A14993FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The XML element name keeps its dashes while the property name drops them, so
    ''' "Q05-0510-Nota10-A1499-4-soma" binds to Q050510Nota10A14994soma. Renaming the property
    ''' leaves the XML format unchanged. Editing this string changes which element is read and
    ''' written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1499-4-soma")>
    Public Property Q050510Nota10A14994soma() As Decimal
        Get
            ' A Decimal cannot be Nothing. When the element is absent on read, this keeps whatever
            ' the instance already held, so only Q050510Nota10A14994somaSpecified tells "absent"
            ' apart from a real 0.
            Return Me.q050510Nota10A14994somaField
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value as given; nothing here derives it from the -1 to -3 columns or
            ' checks it against them. Assigning 10 leaves the Specified flag unchanged, so the
            ' element stays out of the XML until that flag is set.
            Me.q050510Nota10A14994somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Companion flag for the A1499-4-soma value. XmlSerializer matches it to that property through
    ''' the exact name with the Specified suffix.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A14994somaSpecified() As Boolean
        Get
            ' True after deserializing a document that contained the
            ' "Q05-0510-Nota10-A1499-4-soma" element, even if that element held 0.
            Return Me.q050510Nota10A14994somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Callers building a document set this to True together with the value. Clearing it is
            ' how an entry is removed from the output without resetting the Decimal.
            Me.q050510Nota10A14994somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First column of row A1500, laid out like A1499: three plain columns followed by a -4-soma
    ''' column, each with its own presence flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1500-1")>
    Public Property Q050510Nota10A15001() As Decimal
        Get
            ' Returns the raw Decimal, which carries up to 28–29 significant digits. The value is
            ' written with invariant culture, so output such as "1234.5" uses a dot regardless of
            ' the machine's locale.
            Return Me.q050510Nota10A15001Field
        End Get
        Set(ByVal value As Decimal)
            ' Accepts any Decimal, including negatives; no range or sign rule is enforced here.
            Me.q050510Nota10A15001Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for A1500-1. If it is False, the element is left out on serialization.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15001Specified() As Boolean
        Get
            ' Read this before trusting Q050510Nota10A15001, because an absent element and an
            ' element holding 0 otherwise look the same.
            Return Me.q050510Nota10A15001FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15001FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second column of row A1500. The element text must parse as xs:decimal; empty or non-numeric
    ''' text makes XmlSerializer.Deserialize throw InvalidOperationException for the whole document.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1500-2")>
    Public Property Q050510Nota10A15002() As Decimal
        Get
            Return Me.q050510Nota10A15002Field
        End Get
        Set(ByVal value As Decimal)
            ' Plain field store. Because no setter fires on deserialization order or cross-checks,
            ' a value set here never adjusts any other column.
            Me.q050510Nota10A15002Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15002Specified() As Boolean
        Get
            Return Me.q050510Nota10A15002FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15002FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third column of row A1500. XML names are case-sensitive, so an element spelled
    ''' "q05-0510-nota10-a1500-3" would not bind here and would be ignored as unknown.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1500-3")>
    Public Property Q050510Nota10A15003() As Decimal
        Get
            Return Me.q050510Nota10A15003Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15003Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for A1500-3, consulted by XmlSerializer only through its name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15003Specified() As Boolean
        Get
            Return Me.q050510Nota10A15003FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15003FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Stored -4-soma entry of row A1500. Its value is written exactly as assigned, never
    ''' recalculated from Q050510Nota10A15001 to Q050510Nota10A15003.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1500-4-soma")>
    Public Property Q050510Nota10A15004soma() As Decimal
        Get
            Return Me.q050510Nota10A15004somaField
        End Get
        Set(ByVal value As Decimal)
            ' A value whose XML text exceeds the Decimal range, about ±7.9e28, fails on
            ' deserialization rather than being truncated.
            Me.q050510Nota10A15004somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for A1500-4-soma. Rows A1501 onward repeat this four-column value-and-flag layout up to
    ''' A1507.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15004somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A15004somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15004somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First column of row A1501. As in every row, column numbers 1 to 4 map to trailing digits in
    ''' the property name, so "A1501-1" becomes A15011.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1501-1")>
    Public Property Q050510Nota10A15011() As Decimal
        Get
            Return Me.q050510Nota10A15011Field
        End Get
        Set(ByVal value As Decimal)
            ' Setting this without also setting Q050510Nota10A15011Specified to True leaves the
            ' element missing from the serialized document.
            Me.q050510Nota10A15011Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for A1501-1. XmlIgnore keeps it out of the XML, and its only effect is through
    ''' XmlSerializer's name convention.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15011Specified() As Boolean
        Get
            Return Me.q050510Nota10A15011FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15011FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second column of row A1501, bound to "Q05-0510-Nota10-A1501-2".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1501-2")>
    Public Property Q050510Nota10A15012() As Decimal
        Get
            Return Me.q050510Nota10A15012Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15012Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for A1501-2. After a round trip it is True exactly when the source XML had that
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15012Specified() As Boolean
        Get
            Return Me.q050510Nota10A15012FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15012FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third column of row A1501. A value of 0 with its flag True is written as an element
    ''' containing 0, unlike a False flag, which writes nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1501-3")>
    Public Property Q050510Nota10A15013() As Decimal
        Get
            Return Me.q050510Nota10A15013Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15013Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15013Specified() As Boolean
        Get
            Return Me.q050510Nota10A15013FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15013FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Stored -4-soma entry of row A1501, independent of the other columns.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1501-4-soma")>
    Public Property Q050510Nota10A15014soma() As Decimal
        Get
            Return Me.q050510Nota10A15014somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15014somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for A1501-4-soma. It must be set True for the value to appear in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15014somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A15014somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15014somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First column of row A1502, mapped from "Q05-0510-Nota10-A1502-1".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1502-1")>
    Public Property Q050510Nota10A15021() As Decimal
        Get
            Return Me.q050510Nota10A15021Field
        End Get
        Set(ByVal value As Decimal)
            ' Overwrites any earlier value with no history kept. Reading the property back returns
            ' exactly this Decimal.
            Me.q050510Nota10A15021Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15021Specified() As Boolean
        Get
            Return Me.q050510Nota10A15021FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15021FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second column of row A1502. The getter and setter only pass the field through.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1502-2")>
    Public Property Q050510Nota10A15022() As Decimal
        Get
            Return Me.q050510Nota10A15022Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15022Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for A1502-2. Clearing it keeps the numeric value in memory but hides it from
    ''' serialization.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15022Specified() As Boolean
        Get
            Return Me.q050510Nota10A15022FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15022FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third column of row A1502.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1502-3")>
    Public Property Q050510Nota10A15023() As Decimal
        Get
            Return Me.q050510Nota10A15023Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15023Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15023Specified() As Boolean
        Get
            Return Me.q050510Nota10A15023FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15023FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Stored -4-soma entry of row A1502. For example, assigning 7 here while columns 1 to 3 hold
    ''' 2, 2 and 2 is accepted unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1502-4-soma")>
    Public Property Q050510Nota10A15024soma() As Decimal
        Get
            Return Me.q050510Nota10A15024somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15024somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for A1502-4-soma.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15024somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A15024somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15024somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First column of row A1503, mapped from "Q05-0510-Nota10-A1503-1".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1503-1")>
    Public Property Q050510Nota10A15031() As Decimal
        Get
            Return Me.q050510Nota10A15031Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15031Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for A1503-1. XmlSerializer sets it True during Deserialize only when the element is
    ''' present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15031Specified() As Boolean
        Get
            Return Me.q050510Nota10A15031FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15031FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second column of row A1503.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1503-2")>
    Public Property Q050510Nota10A15032() As Decimal
        Get
            Return Me.q050510Nota10A15032Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15032Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15032Specified() As Boolean
        Get
            Return Me.q050510Nota10A15032FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15032FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third column of row A1503. Unknown or misspelled sibling elements do not raise errors by
    ''' default; they are ignored, so a typo in source XML shows up as a False flag here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1503-3")>
    Public Property Q050510Nota10A15033() As Decimal
        Get
            Return Me.q050510Nota10A15033Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15033Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15033Specified() As Boolean
        Get
            Return Me.q050510Nota10A15033FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15033FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Stored -4-soma entry of row A1503.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1503-4-soma")>
    Public Property Q050510Nota10A15034soma() As Decimal
        Get
            Return Me.q050510Nota10A15034somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15034somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for A1503-4-soma. It follows the same rule as every flag in this class: False means the
    ''' element is omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15034somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A15034somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15034somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First column of row A1504, mapped from "Q05-0510-Nota10-A1504-1".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1504-1")>
    Public Property Q050510Nota10A15041() As Decimal
        Get
            Return Me.q050510Nota10A15041Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15041Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15041Specified() As Boolean
        Get
            Return Me.q050510Nota10A15041FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15041FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second column of row A1504.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1504-2")>
    Public Property Q050510Nota10A15042() As Decimal
        Get
            Return Me.q050510Nota10A15042Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15042Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for A1504-2.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15042Specified() As Boolean
        Get
            Return Me.q050510Nota10A15042FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15042FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third column of row A1504. Being a Decimal, it keeps exact base-10 fractions such as 0.1
    ''' without binary rounding.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1504-3")>
    Public Property Q050510Nota10A15043() As Decimal
        Get
            Return Me.q050510Nota10A15043Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15043Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15043Specified() As Boolean
        Get
            Return Me.q050510Nota10A15043FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15043FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Stored -4-soma entry of row A1504.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1504-4-soma")>
    Public Property Q050510Nota10A15044soma() As Decimal
        Get
            Return Me.q050510Nota10A15044somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15044somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15044somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A15044somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15044somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First column of row A1505, mapped from "Q05-0510-Nota10-A1505-1".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1505-1")>
    Public Property Q050510Nota10A15051() As Decimal
        Get
            Return Me.q050510Nota10A15051Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15051Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for A1505-1.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15051Specified() As Boolean
        Get
            Return Me.q050510Nota10A15051FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15051FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second column of row A1505.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1505-2")>
    Public Property Q050510Nota10A15052() As Decimal
        Get
            Return Me.q050510Nota10A15052Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15052Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15052Specified() As Boolean
        Get
            Return Me.q050510Nota10A15052FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15052FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third column of row A1505.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1505-3")>
    Public Property Q050510Nota10A15053() As Decimal
        Get
            Return Me.q050510Nota10A15053Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15053Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15053Specified() As Boolean
        Get
            Return Me.q050510Nota10A15053FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15053FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Stored -4-soma entry of row A1505, set only by callers or by deserialization.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1505-4-soma")>
    Public Property Q050510Nota10A15054soma() As Decimal
        Get
            Return Me.q050510Nota10A15054somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15054somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15054somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A15054somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15054somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First column of row A1506, mapped from "Q05-0510-Nota10-A1506-1".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1506-1")>
    Public Property Q050510Nota10A15061() As Decimal
        Get
            Return Me.q050510Nota10A15061Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15061Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15061Specified() As Boolean
        Get
            Return Me.q050510Nota10A15061FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15061FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second column of row A1506.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1506-2")>
    Public Property Q050510Nota10A15062() As Decimal
        Get
            Return Me.q050510Nota10A15062Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15062Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15062Specified() As Boolean
        Get
            Return Me.q050510Nota10A15062FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15062FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third column of row A1506.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1506-3")>
    Public Property Q050510Nota10A15063() As Decimal
        Get
            Return Me.q050510Nota10A15063Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15063Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15063Specified() As Boolean
        Get
            Return Me.q050510Nota10A15063FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15063FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Stored -4-soma entry of row A1506.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1506-4-soma")>
    Public Property Q050510Nota10A15064soma() As Decimal
        Get
            Return Me.q050510Nota10A15064somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15064somaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15064somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A15064somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15064somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First column of row A1507, the last Nota10 row, mapped from "Q05-0510-Nota10-A1507-1".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1507-1")>
    Public Property Q050510Nota10A15071() As Decimal
        Get
            Return Me.q050510Nota10A15071Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15071Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15071Specified() As Boolean
        Get
            Return Me.q050510Nota10A15071FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15071FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second column of row A1507.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1507-2")>
    Public Property Q050510Nota10A15072() As Decimal
        Get
            Return Me.q050510Nota10A15072Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15072Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15072Specified() As Boolean
        Get
            Return Me.q050510Nota10A15072FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15072FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third column of row A1507.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1507-3")>
    Public Property Q050510Nota10A15073() As Decimal
        Get
            Return Me.q050510Nota10A15073Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15073Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15073Specified() As Boolean
        Get
            Return Me.q050510Nota10A15073FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15073FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Stored -4-soma entry of row A1507. It closes the numeric part of Nota10.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1507-4-soma")>
    Public Property Q050510Nota10A15074soma() As Decimal
        Get
            Return Me.q050510Nota10A15074somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A15074somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for A1507-4-soma, the final flag of the Nota10 table.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050510Nota10A15074somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A15074somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A15074somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Free-text comment for Nota10. Strings need no Specified flag: XmlSerializer skips the
    ''' element when the value is Nothing and writes an empty element for "", so those two cases
    ''' produce different XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-comentario")>
    Public Property Q050510Nota10comentario() As String
        Get
            Return Me.q050510Nota10comentarioField
        End Get
        Set(ByVal value As String)
            ' Stores the reference as given. No trimming or length limit is applied here.
            Me.q050510Nota10comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean indicator for Nota11. A value of False is still written, as "false", when its flag
    ''' is True. On read the element text may be "true", "false", "1" or "0".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0511-Nota11-indicador")>
    Public Property Q050511Nota11indicador() As Boolean
        Get
            Return Me.q050511Nota11indicadorField
        End Get
        Set(ByVal value As Boolean)
            ' Without Q050511Nota11indicadorSpecified set to True, this value is never written,
            ' whether it is True or False.
            Me.q050511Nota11indicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the Nota11 indicator. It is the only way to tell "answered False" from "not
    ''' present", because the Boolean itself defaults to False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050511Nota11indicadorSpecified() As Boolean
        Get
            Return Me.q050511Nota11indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050511Nota11indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Comment text for Nota11. It is serialized independently of the indicator, so a comment can
    ''' appear with no indicator element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0511-Nota11-comentario")>
    Public Property Q050511Nota11comentario() As String
        Get
            Return Me.q050511Nota11comentarioField
        End Get
        Set(ByVal value As String)
            Me.q050511Nota11comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean indicator for Nota12, bound to "Q05-0512-Nota12-indicador".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0512-Nota12-indicador")>
    Public Property Q050512Nota12indicador() As Boolean
        Get
            Return Me.q050512Nota12indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q050512Nota12indicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the Nota12 indicator.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050512Nota12indicadorSpecified() As Boolean
        Get
            Return Me.q050512Nota12indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050512Nota12indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Comment text for Nota12. Nothing means the element is absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0512-Nota12-comentario")>
    Public Property Q050512Nota12comentario() As String
        Get
            Return Me.q050512Nota12comentarioField
        End Get
        Set(ByVal value As String)
            Me.q050512Nota12comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean indicator for Nota13. It is followed by a table of rows A0431 to A0436, each with
    ''' four plain columns -1 to -4 and no -soma column.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0513-Nota13-indicador")>
    Public Property Q050513Nota13indicador() As Boolean
        Get
            Return Me.q050513Nota13indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q050513Nota13indicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for the Nota13 indicator. It is set independently of the table flags below; nothing
    ''' links the indicator to whether any table cell is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050513Nota13indicadorSpecified() As Boolean
        Get
            Return Me.q050513Nota13indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050513Nota13indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First column of row A0431 in Nota13, mapped from "Q05-0513-Nota13-A0431-1".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0513-Nota13-A0431-1")>
    Public Property Q050513Nota13A04311() As Decimal
        Get
            Return Me.q050513Nota13A04311Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050513Nota13A04311Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for A0431-1.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050513Nota13A04311Specified() As Boolean
        Get
            Return Me.q050513Nota13A04311FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050513Nota13A04311FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second column of row A0431.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0513-Nota13-A0431-2")>
    Public Property Q050513Nota13A04312() As Decimal
        Get
            Return Me.q050513Nota13A04312Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050513Nota13A04312Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050513Nota13A04312Specified() As Boolean
        Get
            Return Me.q050513Nota13A04312FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050513Nota13A04312FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third column of row A0431.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0513-Nota13-A0431-3")>
    Public Property Q050513Nota13A04313() As Decimal
        Get
            Return Me.q050513Nota13A04313Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050513Nota13A04313Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050513Nota13A04313Specified() As Boolean
        Get
            Return Me.q050513Nota13A04313FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050513Nota13A04313FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth column of row A0431. Unlike the Nota10 rows, this is a plain column named "-4" rather
    ''' than "-4-soma".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0513-Nota13-A0431-4")>
    Public Property Q050513Nota13A04314() As Decimal
        Get
            Return Me.q050513Nota13A04314Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050513Nota13A04314Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for A0431-4.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050513Nota13A04314Specified() As Boolean
        Get
            Return Me.q050513Nota13A04314FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050513Nota13A04314FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First column of row A0432.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0513-Nota13-A0432-1")>
    Public Property Q050513Nota13A04321() As Decimal
        Get
            Return Me.q050513Nota13A04321Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050513Nota13A04321Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050513Nota13A04321Specified() As Boolean
        Get
            Return Me.q050513Nota13A04321FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050513Nota13A04321FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second column of row A0432.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0513-Nota13-A0432-2")>
    Public Property Q050513Nota13A04322() As Decimal
        Get
            Return Me.q050513Nota13A04322Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050513Nota13A04322Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050513Nota13A04322Specified() As Boolean
        Get
            Return Me.q050513Nota13A04322FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050513Nota13A04322FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third column of row A0432.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0513-Nota13-A0432-3")>
    Public Property Q050513Nota13A04323() As Decimal
        Get
            Return Me.q050513Nota13A04323Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050513Nota13A04323Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050513Nota13A04323Specified() As Boolean
        Get
            Return Me.q050513Nota13A04323FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050513Nota13A04323FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth column of row A0432.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0513-Nota13-A0432-4")>
    Public Property Q050513Nota13A04324() As Decimal
        Get
            Return Me.q050513Nota13A04324Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050513Nota13A04324Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050513Nota13A04324Specified() As Boolean
        Get
            Return Me.q050513Nota13A04324FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050513Nota13A04324FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First column of row A0433, mapped from "Q05-0513-Nota13-A0433-1".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0513-Nota13-A0433-1")>
    Public Property Q050513Nota13A04331() As Decimal
        Get
            Return Me.q050513Nota13A04331Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050513Nota13A04331Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050513Nota13A04331Specified() As Boolean
        Get
            Return Me.q050513Nota13A04331FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050513Nota13A04331FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second column of row A0433.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0513-Nota13-A0433-2")>
    Public Property Q050513Nota13A04332() As Decimal
        Get
            Return Me.q050513Nota13A04332Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050513Nota13A04332Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050513Nota13A04332Specified() As Boolean
        Get
            Return Me.q050513Nota13A04332FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050513Nota13A04332FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third column of row A0433.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0513-Nota13-A0433-3")>
    Public Property Q050513Nota13A04333() As Decimal
        Get
            Return Me.q050513Nota13A04333Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050513Nota13A04333Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050513Nota13A04333Specified() As Boolean
        Get
            Return Me.q050513Nota13A04333FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050513Nota13A04333FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth column of row A0433.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0513-Nota13-A0433-4")>
    Public Property Q050513Nota13A04334() As Decimal
        Get
            Return Me.q050513Nota13A04334Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050513Nota13A04334Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050513Nota13A04334Specified() As Boolean
        Get
            Return Me.q050513Nota13A04334FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050513Nota13A04334FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First column of row A0434.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0513-Nota13-A0434-1")>
    Public Property Q050513Nota13A04341() As Decimal
        Get
            Return Me.q050513Nota13A04341Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050513Nota13A04341Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050513Nota13A04341Specified() As Boolean
        Get
            Return Me.q050513Nota13A04341FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050513Nota13A04341FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second column of row A0434.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0513-Nota13-A0434-2")>
    Public Property Q050513Nota13A04342() As Decimal
        Get
            Return Me.q050513Nota13A04342Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050513Nota13A04342Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050513Nota13A04342Specified() As Boolean
        Get
            Return Me.q050513Nota13A04342FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050513Nota13A04342FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third column of row A0434.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0513-Nota13-A0434-3")>
    Public Property Q050513Nota13A04343() As Decimal
        Get
            Return Me.q050513Nota13A04343Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050513Nota13A04343Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050513Nota13A04343Specified() As Boolean
        Get
            Return Me.q050513Nota13A04343FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050513Nota13A04343FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth column of row A0434.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0513-Nota13-A0434-4")>
    Public Property Q050513Nota13A04344() As Decimal
        Get
            Return Me.q050513Nota13A04344Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050513Nota13A04344Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050513Nota13A04344Specified() As Boolean
        Get
            Return Me.q050513Nota13A04344FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050513Nota13A04344FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First column of row A0435, mapped from "Q05-0513-Nota13-A0435-1".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0513-Nota13-A0435-1")>
    Public Property Q050513Nota13A04351() As Decimal
        Get
            Return Me.q050513Nota13A04351Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050513Nota13A04351Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050513Nota13A04351Specified() As Boolean
        Get
            Return Me.q050513Nota13A04351FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050513Nota13A04351FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second column of row A0435.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0513-Nota13-A0435-2")>
    Public Property Q050513Nota13A04352() As Decimal
        Get
            Return Me.q050513Nota13A04352Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050513Nota13A04352Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050513Nota13A04352Specified() As Boolean
        Get
            Return Me.q050513Nota13A04352FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050513Nota13A04352FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third column of row A0435.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0513-Nota13-A0435-3")>
    Public Property Q050513Nota13A04353() As Decimal
        Get
            Return Me.q050513Nota13A04353Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050513Nota13A04353Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050513Nota13A04353Specified() As Boolean
        Get
            Return Me.q050513Nota13A04353FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050513Nota13A04353FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth column of row A0435.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0513-Nota13-A0435-4")>
    Public Property Q050513Nota13A04354() As Decimal
        Get
            Return Me.q050513Nota13A04354Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050513Nota13A04354Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050513Nota13A04354Specified() As Boolean
        Get
            Return Me.q050513Nota13A04354FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050513Nota13A04354FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First column of row A0436, the last Nota13 row.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0513-Nota13-A0436-1")>
    Public Property Q050513Nota13A04361() As Decimal
        Get
            Return Me.q050513Nota13A04361Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050513Nota13A04361Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050513Nota13A04361Specified() As Boolean
        Get
            Return Me.q050513Nota13A04361FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050513Nota13A04361FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second column of row A0436.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0513-Nota13-A0436-2")>
    Public Property Q050513Nota13A04362() As Decimal
        Get
            Return Me.q050513Nota13A04362Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050513Nota13A04362Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050513Nota13A04362Specified() As Boolean
        Get
            Return Me.q050513Nota13A04362FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050513Nota13A04362FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Third column of row A0436.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0513-Nota13-A0436-3")>
    Public Property Q050513Nota13A04363() As Decimal
        Get
            Return Me.q050513Nota13A04363Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050513Nota13A04363Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for A0436-3. As elsewhere, True after a read means the element was present, whatever
    ''' number it held.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q050513Nota13A04363Specified() As Boolean
        Get
            Return Me.q050513Nota13A04363FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050513Nota13A04363FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Fourth column of row A0436, mapped from "Q05-0513-Nota13-A0436-4". Its getter and setter
    ''' only pass the backing field through, like every other property in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0513-Nota13-A0436-4")>
    Public Property Q050513Nota13A04364() As Decimal
        Get
            Return Me.q050513Nota13A04364Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050513Nota13A04364Field = value
        End Set
    End Property

End Class
