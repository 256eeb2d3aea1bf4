' Maps part of an XML document onto public properties of the partial class AnexoAType, so that
' System.Xml.Serialization.XmlSerializer can read and write them by the element names given in the
' attributes. Notes 36 to 39 each carry a Boolean indicator and a comment string, and notes 37 and
' 39 add a repeated list of line objects. Note 40 adds a grid of Decimal elements named A0567
' through A0580, each with a numeric suffix. Value-type elements are paired with an XmlIgnore
' Boolean whose name ends in Specified; the serializer checks that flag before writing and sets it
' after reading, so callers must set both the value and its flag. The properties hold no logic and
' only read and write backing fields of the class, while Option Strict Off lets callers assign,
' for example, a Double to a Decimal property without an explicit conversion.
Option Strict Off
Option Explicit On


Partial Public Class AnexoAType
    
    ''' <summary>
    ''' Boolean element Q05-0536-Nota36-indicador. Because Boolean is a value type, the element is
    ''' written only when Q050536Nota36indicadorSpecified is True, so assigning True here without
    ''' the flag leaves it out of the output. The text is read as xsd:boolean: "true", "false", "1"
    ''' and "0" are accepted, and anything else makes the whole deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0536-Nota36-indicador")>  _
    Public Property Q050536Nota36indicador() As Boolean
        Get
            Return Me.q050536Nota36indicadorField
        End Get
        Set
            Me.q050536Nota36indicadorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML; the serializer links it to the indicator above
    ''' only through the Specified naming convention, so renaming either property silently breaks
    ''' the pairing. After reading it is True when the element was present, which lets code tell a
    ''' missing indicator from an explicit false.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050536Nota36indicadorSpecified() As Boolean
        Get
            Return Me.q050536Nota36indicadorFieldSpecified
        End Get
        Set
            Me.q050536Nota36indicadorFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' String comment for note 36, with no Specified companion. A Nothing value is omitted on
    ''' output, while an empty string is written as an empty element. Reading an empty element
    ''' yields an empty string rather than Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0536-Nota36-comentario")>  _
    Public Property Q050536Nota36comentario() As String
        Get
            Return Me.q050536Nota36comentarioField
        End Get
        Set
            Me.q050536Nota36comentarioField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Indicator for note 37, gated by the flag below. For example, a value of True with the flag
    ''' False writes nothing for this element, while a value of False with the flag True writes the
    ''' element with the text false.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0537-Nota37-indicador")>  _
    Public Property Q050537Nota37indicador() As Boolean
        Get
            Return Me.q050537Nota37indicadorField
        End Get
        Set
            Me.q050537Nota37indicadorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for the note 37 indicator. Clearing it to False is the way to drop the element
    ''' from output; the stored Boolean is then ignored when writing but kept in the object.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050537Nota37indicadorSpecified() As Boolean
        Get
            Return Me.q050537Nota37indicadorFieldSpecified
        End Get
        Set
            Me.q050537Nota37indicadorFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Array mapped as a wrapper element, Q05-0537-Nota37-lista, that holds one
    ''' Q05-0537-Nota37-linha element per item, in array order. Nothing omits the wrapper, while an
    ''' empty array writes an empty wrapper. On reading, a present wrapper produces an array,
    ''' possibly of length zero. Because IsNullable is false, a Nothing entry is not written as an
    ''' xsi:nil element. The setter keeps the caller's array reference, so later changes to that
    ''' array show up here.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q05-0537-Nota37-lista"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Q05-0537-Nota37-linha", IsNullable:=false)>  _
    Public Property Q050537Nota37lista() As AnexoATypeQ050537Nota37linha()
        Get
            Return Me.q050537Nota37listaField
        End Get
        Set
            Me.q050537Nota37listaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Comment text for note 37, following the same rules as the note 36 comment: Nothing is left
    ''' out, and an empty string becomes an empty element. It is independent of the list and the
    ''' indicator, so any combination of the three can appear.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0537-Nota37-comentario")>  _
    Public Property Q050537Nota37comentario() As String
        Get
            Return Me.q050537Nota37comentarioField
        End Get
        Set
            Me.q050537Nota37comentarioField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Indicator for note 38. Note 38 has no list, only this flag-gated Boolean and the comment
    ''' below.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0538-Nota38-indicador")>  _
    Public Property Q050538Nota38indicador() As Boolean
        Get
            Return Me.q050538Nota38indicadorField
        End Get
        Set
            Me.q050538Nota38indicadorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for the note 38 indicator. Code that reads documents should test this flag
    ''' before trusting the Boolean, because an absent element and a false element look the same
    ''' through the value alone.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050538Nota38indicadorSpecified() As Boolean
        Get
            Return Me.q050538Nota38indicadorFieldSpecified
        End Get
        Set
            Me.q050538Nota38indicadorFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Comment string for note 38. It has no presence flag, because a reference type can express
    ''' absence as Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0538-Nota38-comentario")>  _
    Public Property Q050538Nota38comentario() As String
        Get
            Return Me.q050538Nota38comentarioField
        End Get
        Set
            Me.q050538Nota38comentarioField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Indicator for note 39, written only when its Specified flag below is True. Whitespace-padded
    ''' text such as " true " is accepted on reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0539-Nota39-indicador")>  _
    Public Property Q050539Nota39indicador() As Boolean
        Get
            Return Me.q050539Nota39indicadorField
        End Get
        Set
            Me.q050539Nota39indicadorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for note 39. Deserialization sets it to True when the element appears. If the
    ''' element is absent, the flag is not touched, so a reused object keeps whatever it held
    ''' before.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050539Nota39indicadorSpecified() As Boolean
        Get
            Return Me.q050539Nota39indicadorFieldSpecified
        End Get
        Set
            Me.q050539Nota39indicadorFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Repeated lines for note 39, wrapped in Q05-0539-Nota39-lista, with each item written as
    ''' Q05-0539-Nota39-linha. Mapping rules match the note 37 list: Nothing drops the wrapper, an
    ''' empty array gives an empty wrapper, and the stored array is the caller's own reference.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q05-0539-Nota39-lista"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Q05-0539-Nota39-linha", IsNullable:=false)>  _
    Public Property Q050539Nota39lista() As AnexoATypeQ050539Nota39linha()
        Get
            Return Me.q050539Nota39listaField
        End Get
        Set
            Me.q050539Nota39listaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Comment string for note 39, written whenever it is not Nothing and independent of the
    ''' indicator and list above.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0539-Nota39-comentario")>  _
    Public Property Q050539Nota39comentario() As String
        Get
            Return Me.q050539Nota39comentarioField
        End Get
        Set
            Me.q050539Nota39comentarioField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Indicator for note 40. Nothing in this class ties it to the Decimal cells below, so each
    ''' cell still needs its own Specified flag set to be written, whatever this indicator holds.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-indicador")>  _
    Public Property Q050540Nota40indicador() As Boolean
        Get
            Return Me.q050540Nota40indicadorField
        End Get
        Set
            Me.q050540Nota40indicadorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for the note 40 indicator, set by the serializer on reading and checked by it
    ''' on writing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40indicadorSpecified() As Boolean
        Get
            Return Me.q050540Nota40indicadorFieldSpecified
        End Get
        Set
            Me.q050540Nota40indicadorFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' First Decimal cell of note 40. XmlSerializer writes a Decimal as invariant-culture text and
    ''' keeps its scale, so 1234.50D becomes "1234.50". Reading accepts a leading sign and
    ''' surrounding whitespace but rejects exponents and group separators, so "1,234.5" or "1e3"
    ''' fails the whole deserialization.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0567-1")>  _
    Public Property Q050540Nota40A05671() As Decimal
        Get
            Return Me.q050540Nota40A05671Field
        End Get
        Set
            Me.q050540Nota40A05671Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Write gate for A0567-1. Unless this is True, the Decimal above is not emitted, however it
    ''' was set. Reading the element sets it to True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05671Specified() As Boolean
        Get
            Return Me.q050540Nota40A05671FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05671FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0567-2. Setting the value and setting the flag are separate steps that can come in
    ''' either order. If the flag is True and the value was never assigned, the element carries
    ''' whatever the backing field holds.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0567-2")>  _
    Public Property Q050540Nota40A05672() As Decimal
        Get
            Return Me.q050540Nota40A05672Field
        End Get
        Set
            Me.q050540Nota40A05672Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0567-2; same convention as every Specified member in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05672Specified() As Boolean
        Get
            Return Me.q050540Nota40A05672FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05672FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0567-3. Under Option Strict Off, assigning a Double converts it implicitly, so 0.1 (a
    ''' Double) arrives as 0.1D. Assigning Double.NaN makes the conversion throw an
    ''' OverflowException before the setter runs.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0567-3")>  _
    Public Property Q050540Nota40A05673() As Decimal
        Get
            Return Me.q050540Nota40A05673Field
        End Get
        Set
            Me.q050540Nota40A05673Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0567-3.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05673Specified() As Boolean
        Get
            Return Me.q050540Nota40A05673FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05673FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0567-4. Negative amounts round-trip with a leading minus sign, so -250.00D is written
    ''' as "-250.00" and read back with the same scale.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0567-4")>  _
    Public Property Q050540Nota40A05674() As Decimal
        Get
            Return Me.q050540Nota40A05674Field
        End Get
        Set
            Me.q050540Nota40A05674Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0567-4. To clear a cell that was read from a document, set this to False;
    ''' resetting the value to 0 alone would still write "0".
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05674Specified() As Boolean
        Get
            Return Me.q050540Nota40A05674FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05674FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0568-1. Reading a number with more integer digits than Decimal can hold, which is
    ''' about 7.9 times ten to the 28th, throws during deserialization instead of being clamped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0568-1")>  _
    Public Property Q050540Nota40A05681() As Decimal
        Get
            Return Me.q050540Nota40A05681Field
        End Get
        Set
            Me.q050540Nota40A05681Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0568-1.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05681Specified() As Boolean
        Get
            Return Me.q050540Nota40A05681FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05681FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0568-2, stored and returned as given, with no rounding or range check in the accessor.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0568-2")>  _
    Public Property Q050540Nota40A05682() As Decimal
        Get
            Return Me.q050540Nota40A05682Field
        End Get
        Set
            Me.q050540Nota40A05682Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0568-2.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05682Specified() As Boolean
        Get
            Return Me.q050540Nota40A05682FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05682FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0568-3. The element name in the attribute, not the property name, decides what is read
    ''' and written, so renaming the property does not change the XML, but renaming its Specified
    ''' partner breaks the gating.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0568-3")>  _
    Public Property Q050540Nota40A05683() As Decimal
        Get
            Return Me.q050540Nota40A05683Field
        End Get
        Set
            Me.q050540Nota40A05683Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0568-3.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05683Specified() As Boolean
        Get
            Return Me.q050540Nota40A05683FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05683FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0568-4. A zero value is still written when the flag is True, for example as "0" or
    ''' "0.00" depending on the scale of the value assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0568-4")>  _
    Public Property Q050540Nota40A05684() As Decimal
        Get
            Return Me.q050540Nota40A05684Field
        End Get
        Set
            Me.q050540Nota40A05684Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0568-4.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05684Specified() As Boolean
        Get
            Return Me.q050540Nota40A05684FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05684FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0569-1; follows the same Decimal text rules as A0567-1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0569-1")>  _
    Public Property Q050540Nota40A05691() As Decimal
        Get
            Return Me.q050540Nota40A05691Field
        End Get
        Set
            Me.q050540Nota40A05691Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0569-1, False until the caller or the serializer sets it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05691Specified() As Boolean
        Get
            Return Me.q050540Nota40A05691FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05691FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0569-2. Decimal keeps trailing zeros, so 5D and 5.00D are equal in comparisons but are
    ''' written as "5" and "5.00".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0569-2")>  _
    Public Property Q050540Nota40A05692() As Decimal
        Get
            Return Me.q050540Nota40A05692Field
        End Get
        Set
            Me.q050540Nota40A05692Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0569-2.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05692Specified() As Boolean
        Get
            Return Me.q050540Nota40A05692FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05692FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0569-3. An empty element for this cell cannot be parsed as a Decimal, so reading it
    ''' fails instead of yielding 0 or leaving the flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0569-3")>  _
    Public Property Q050540Nota40A05693() As Decimal
        Get
            Return Me.q050540Nota40A05693Field
        End Get
        Set
            Me.q050540Nota40A05693Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0569-3.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05693Specified() As Boolean
        Get
            Return Me.q050540Nota40A05693FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05693FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0569-4; a plain pass-through to its backing field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0569-4")>  _
    Public Property Q050540Nota40A05694() As Decimal
        Get
            Return Me.q050540Nota40A05694Field
        End Get
        Set
            Me.q050540Nota40A05694Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0569-4.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05694Specified() As Boolean
        Get
            Return Me.q050540Nota40A05694FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05694FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0570-1. Because these cells are independent, a group may be written with only some of
    ''' its suffixes, for example -1 and -3, when only those flags are True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0570-1")>  _
    Public Property Q050540Nota40A05701() As Decimal
        Get
            Return Me.q050540Nota40A05701Field
        End Get
        Set
            Me.q050540Nota40A05701Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0570-1.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05701Specified() As Boolean
        Get
            Return Me.q050540Nota40A05701FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05701FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0570-2; assigning an Integer such as 7 widens to 7D without any conversion issue.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0570-2")>  _
    Public Property Q050540Nota40A05702() As Decimal
        Get
            Return Me.q050540Nota40A05702Field
        End Get
        Set
            Me.q050540Nota40A05702Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0570-2.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05702Specified() As Boolean
        Get
            Return Me.q050540Nota40A05702FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05702FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0570-3. A read value keeps the scale of the document text, so "12.300" arrives as
    ''' 12.300D and is written back as "12.300".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0570-3")>  _
    Public Property Q050540Nota40A05703() As Decimal
        Get
            Return Me.q050540Nota40A05703Field
        End Get
        Set
            Me.q050540Nota40A05703Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0570-3.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05703Specified() As Boolean
        Get
            Return Me.q050540Nota40A05703FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05703FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0570-4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0570-4")>  _
    Public Property Q050540Nota40A05704() As Decimal
        Get
            Return Me.q050540Nota40A05704Field
        End Get
        Set
            Me.q050540Nota40A05704Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0570-4. Like the others, it is marked XmlIgnore, so it never appears as
    ''' an element or attribute of its own.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05704Specified() As Boolean
        Get
            Return Me.q050540Nota40A05704FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05704FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0571-1. The Order parameter is not set on these attributes; XmlSerializer requires
    ''' Order on all element members of a type once any one member uses it, so adding it here means
    ''' adding it throughout AnexoAType.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0571-1")>  _
    Public Property Q050540Nota40A05711() As Decimal
        Get
            Return Me.q050540Nota40A05711Field
        End Get
        Set
            Me.q050540Nota40A05711Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0571-1.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05711Specified() As Boolean
        Get
            Return Me.q050540Nota40A05711FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05711FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0571-2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0571-2")>  _
    Public Property Q050540Nota40A05712() As Decimal
        Get
            Return Me.q050540Nota40A05712Field
        End Get
        Set
            Me.q050540Nota40A05712Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0571-2; set to True by the serializer whenever the element appears, even
    ''' with a value of 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05712Specified() As Boolean
        Get
            Return Me.q050540Nota40A05712FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05712FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0571-3. Text with a comma decimal separator, such as "3,5", is rejected because
    ''' parsing is culture-invariant.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0571-3")>  _
    Public Property Q050540Nota40A05713() As Decimal
        Get
            Return Me.q050540Nota40A05713Field
        End Get
        Set
            Me.q050540Nota40A05713Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0571-3.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05713Specified() As Boolean
        Get
            Return Me.q050540Nota40A05713FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05713FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0571-4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0571-4")>  _
    Public Property Q050540Nota40A05714() As Decimal
        Get
            Return Me.q050540Nota40A05714Field
        End Get
        Set
            Me.q050540Nota40A05714Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0571-4.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05714Specified() As Boolean
        Get
            Return Me.q050540Nota40A05714FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05714FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0572-1. A Double assigned under Option Strict Off is first rounded to a Decimal, so
    ''' 1.0E-30 becomes 0D, and it is written as "0" if the flag is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0572-1")>  _
    Public Property Q050540Nota40A05721() As Decimal
        Get
            Return Me.q050540Nota40A05721Field
        End Get
        Set
            Me.q050540Nota40A05721Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0572-1.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05721Specified() As Boolean
        Get
            Return Me.q050540Nota40A05721FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05721FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0572-2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0572-2")>  _
    Public Property Q050540Nota40A05722() As Decimal
        Get
            Return Me.q050540Nota40A05722Field
        End Get
        Set
            Me.q050540Nota40A05722Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0572-2.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05722Specified() As Boolean
        Get
            Return Me.q050540Nota40A05722FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05722FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0572-3. Leading and trailing whitespace in the element text is accepted on reading,
    ''' and the value is written back without it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0572-3")>  _
    Public Property Q050540Nota40A05723() As Decimal
        Get
            Return Me.q050540Nota40A05723Field
        End Get
        Set
            Me.q050540Nota40A05723Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0572-3.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05723Specified() As Boolean
        Get
            Return Me.q050540Nota40A05723FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05723FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0572-4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0572-4")>  _
    Public Property Q050540Nota40A05724() As Decimal
        Get
            Return Me.q050540Nota40A05724Field
        End Get
        Set
            Me.q050540Nota40A05724Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0572-4.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05724Specified() As Boolean
        Get
            Return Me.q050540Nota40A05724FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05724FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0573-1; same Decimal rules and same flag gating as the earlier note 40 cells.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0573-1")>  _
    Public Property Q050540Nota40A05731() As Decimal
        Get
            Return Me.q050540Nota40A05731Field
        End Get
        Set
            Me.q050540Nota40A05731Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0573-1.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05731Specified() As Boolean
        Get
            Return Me.q050540Nota40A05731FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05731FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0573-2. A leading plus sign, as in "+15", is accepted on reading, but output never
    ''' includes one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0573-2")>  _
    Public Property Q050540Nota40A05732() As Decimal
        Get
            Return Me.q050540Nota40A05732Field
        End Get
        Set
            Me.q050540Nota40A05732Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0573-2.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05732Specified() As Boolean
        Get
            Return Me.q050540Nota40A05732FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05732FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0573-3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0573-3")>  _
    Public Property Q050540Nota40A05733() As Decimal
        Get
            Return Me.q050540Nota40A05733Field
        End Get
        Set
            Me.q050540Nota40A05733Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0573-3.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05733Specified() As Boolean
        Get
            Return Me.q050540Nota40A05733FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05733FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0573-4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0573-4")>  _
    Public Property Q050540Nota40A05734() As Decimal
        Get
            Return Me.q050540Nota40A05734Field
        End Get
        Set
            Me.q050540Nota40A05734Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0573-4. Copying one AnexoAType into another must copy each flag along
    ''' with its value, or the copied cells vanish from the copy's XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05734Specified() As Boolean
        Get
            Return Me.q050540Nota40A05734FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05734FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0574-1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0574-1")>  _
    Public Property Q050540Nota40A05741() As Decimal
        Get
            Return Me.q050540Nota40A05741Field
        End Get
        Set
            Me.q050540Nota40A05741Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0574-1.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05741Specified() As Boolean
        Get
            Return Me.q050540Nota40A05741FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05741FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0574-2. Decimal holds up to 28 or 29 significant digits, so document text with more
    ''' fractional digits than that is rounded when read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0574-2")>  _
    Public Property Q050540Nota40A05742() As Decimal
        Get
            Return Me.q050540Nota40A05742Field
        End Get
        Set
            Me.q050540Nota40A05742Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0574-2.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05742Specified() As Boolean
        Get
            Return Me.q050540Nota40A05742FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05742FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0574-3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0574-3")>  _
    Public Property Q050540Nota40A05743() As Decimal
        Get
            Return Me.q050540Nota40A05743Field
        End Get
        Set
            Me.q050540Nota40A05743Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0574-3.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05743Specified() As Boolean
        Get
            Return Me.q050540Nota40A05743FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05743FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0574-4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0574-4")>  _
    Public Property Q050540Nota40A05744() As Decimal
        Get
            Return Me.q050540Nota40A05744Field
        End Get
        Set
            Me.q050540Nota40A05744Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0574-4.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05744Specified() As Boolean
        Get
            Return Me.q050540Nota40A05744FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05744FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0575-1; a direct getter and setter with no validation, so range checks on amounts must
    ''' happen elsewhere.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0575-1")>  _
    Public Property Q050540Nota40A05751() As Decimal
        Get
            Return Me.q050540Nota40A05751Field
        End Get
        Set
            Me.q050540Nota40A05751Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0575-1.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05751Specified() As Boolean
        Get
            Return Me.q050540Nota40A05751FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05751FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0575-2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0575-2")>  _
    Public Property Q050540Nota40A05752() As Decimal
        Get
            Return Me.q050540Nota40A05752Field
        End Get
        Set
            Me.q050540Nota40A05752Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0575-2.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05752Specified() As Boolean
        Get
            Return Me.q050540Nota40A05752FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05752FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0575-3. Element text like "1.5E2" is rejected, even though a Double would parse it,
    ''' because Decimal parsing here allows no exponent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0575-3")>  _
    Public Property Q050540Nota40A05753() As Decimal
        Get
            Return Me.q050540Nota40A05753Field
        End Get
        Set
            Me.q050540Nota40A05753Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0575-3.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05753Specified() As Boolean
        Get
            Return Me.q050540Nota40A05753FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05753FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0575-4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0575-4")>  _
    Public Property Q050540Nota40A05754() As Decimal
        Get
            Return Me.q050540Nota40A05754Field
        End Get
        Set
            Me.q050540Nota40A05754Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0575-4.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05754Specified() As Boolean
        Get
            Return Me.q050540Nota40A05754FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05754FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0576-1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0576-1")>  _
    Public Property Q050540Nota40A05761() As Decimal
        Get
            Return Me.q050540Nota40A05761Field
        End Get
        Set
            Me.q050540Nota40A05761Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0576-1.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05761Specified() As Boolean
        Get
            Return Me.q050540Nota40A05761FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05761FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0576-2. Assigning a String such as "10.5" compiles under Option Strict Off and is
    ''' converted using the current culture, so the same code can fail or give different values on
    ''' machines with other regional settings.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0576-2")>  _
    Public Property Q050540Nota40A05762() As Decimal
        Get
            Return Me.q050540Nota40A05762Field
        End Get
        Set
            Me.q050540Nota40A05762Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0576-2.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05762Specified() As Boolean
        Get
            Return Me.q050540Nota40A05762FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05762FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0576-3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0576-3")>  _
    Public Property Q050540Nota40A05763() As Decimal
        Get
            Return Me.q050540Nota40A05763Field
        End Get
        Set
            Me.q050540Nota40A05763Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0576-3.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05763Specified() As Boolean
        Get
            Return Me.q050540Nota40A05763FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05763FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0576-4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0576-4")>  _
    Public Property Q050540Nota40A05764() As Decimal
        Get
            Return Me.q050540Nota40A05764Field
        End Get
        Set
            Me.q050540Nota40A05764Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0576-4.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05764Specified() As Boolean
        Get
            Return Me.q050540Nota40A05764FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05764FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0577-1; serialized as text under the element name in its attribute, and only when the
    ''' flag below is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0577-1")>  _
    Public Property Q050540Nota40A05771() As Decimal
        Get
            Return Me.q050540Nota40A05771Field
        End Get
        Set
            Me.q050540Nota40A05771Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0577-1.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05771Specified() As Boolean
        Get
            Return Me.q050540Nota40A05771FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05771FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0577-2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0577-2")>  _
    Public Property Q050540Nota40A05772() As Decimal
        Get
            Return Me.q050540Nota40A05772Field
        End Get
        Set
            Me.q050540Nota40A05772Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0577-2.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05772Specified() As Boolean
        Get
            Return Me.q050540Nota40A05772FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05772FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0577-3. A value of -0.00D is written as "0.00", because Decimal's text form drops the
    ''' sign of zero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0577-3")>  _
    Public Property Q050540Nota40A05773() As Decimal
        Get
            Return Me.q050540Nota40A05773Field
        End Get
        Set
            Me.q050540Nota40A05773Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0577-3.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05773Specified() As Boolean
        Get
            Return Me.q050540Nota40A05773FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05773FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0577-4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0577-4")>  _
    Public Property Q050540Nota40A05774() As Decimal
        Get
            Return Me.q050540Nota40A05774Field
        End Get
        Set
            Me.q050540Nota40A05774Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0577-4.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05774Specified() As Boolean
        Get
            Return Me.q050540Nota40A05774FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05774FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0578-1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0578-1")>  _
    Public Property Q050540Nota40A05781() As Decimal
        Get
            Return Me.q050540Nota40A05781Field
        End Get
        Set
            Me.q050540Nota40A05781Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0578-1.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05781Specified() As Boolean
        Get
            Return Me.q050540Nota40A05781FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05781FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0578-2, with no link to the other A0578 cells; each one is set, flagged and written on
    ''' its own.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0578-2")>  _
    Public Property Q050540Nota40A05782() As Decimal
        Get
            Return Me.q050540Nota40A05782Field
        End Get
        Set
            Me.q050540Nota40A05782Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0578-2.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05782Specified() As Boolean
        Get
            Return Me.q050540Nota40A05782FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05782FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0578-3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0578-3")>  _
    Public Property Q050540Nota40A05783() As Decimal
        Get
            Return Me.q050540Nota40A05783Field
        End Get
        Set
            Me.q050540Nota40A05783Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0578-3.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05783Specified() As Boolean
        Get
            Return Me.q050540Nota40A05783FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05783FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0578-4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0578-4")>  _
    Public Property Q050540Nota40A05784() As Decimal
        Get
            Return Me.q050540Nota40A05784Field
        End Get
        Set
            Me.q050540Nota40A05784Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0578-4.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05784Specified() As Boolean
        Get
            Return Me.q050540Nota40A05784FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05784FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0579-1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0579-1")>  _
    Public Property Q050540Nota40A05791() As Decimal
        Get
            Return Me.q050540Nota40A05791Field
        End Get
        Set
            Me.q050540Nota40A05791Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0579-1.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05791Specified() As Boolean
        Get
            Return Me.q050540Nota40A05791FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05791FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0579-2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0579-2")>  _
    Public Property Q050540Nota40A05792() As Decimal
        Get
            Return Me.q050540Nota40A05792Field
        End Get
        Set
            Me.q050540Nota40A05792Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0579-2.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05792Specified() As Boolean
        Get
            Return Me.q050540Nota40A05792FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05792FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0579-3. Decimal text is exact, so 0.1D + 0.2D is stored and written as "0.3", with no
    ''' binary rounding.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0579-3")>  _
    Public Property Q050540Nota40A05793() As Decimal
        Get
            Return Me.q050540Nota40A05793Field
        End Get
        Set
            Me.q050540Nota40A05793Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0579-3.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05793Specified() As Boolean
        Get
            Return Me.q050540Nota40A05793FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05793FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0579-4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0579-4")>  _
    Public Property Q050540Nota40A05794() As Decimal
        Get
            Return Me.q050540Nota40A05794Field
        End Get
        Set
            Me.q050540Nota40A05794Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0579-4.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05794Specified() As Boolean
        Get
            Return Me.q050540Nota40A05794FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05794FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0580-1; same Decimal text rules as every other note 40 cell.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0580-1")>  _
    Public Property Q050540Nota40A05801() As Decimal
        Get
            Return Me.q050540Nota40A05801Field
        End Get
        Set
            Me.q050540Nota40A05801Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for A0580-1.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050540Nota40A05801Specified() As Boolean
        Get
            Return Me.q050540Nota40A05801FieldSpecified
        End Get
        Set
            Me.q050540Nota40A05801FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Cell A0580-2, a Decimal element Q05-0540-Nota40-A0580-2 that reads and writes its backing
    ''' field directly, with no rounding or range check.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0580-2")>  _
    Public Property Q050540Nota40A05802() As Decimal
        Get
            Return Me.q050540Nota40A05802Field
        End Get
        Set
            Me.q050540Nota40A05802Field = value
        End Set
    End Property
    
End Class
