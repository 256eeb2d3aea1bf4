' Maps one stretch of an XML form section onto typed properties, so XmlSerializer can read and
' write it. Each property reads or writes a single backing field and carries the exact element
' name in its XmlElementAttribute. The XmlIgnore Boolean that shares its name plus "Specified"
' tells the serializer whether to write that element. The serializer sets that Boolean to True
' when it reads the element. Integer cells use Long, amount cells use Decimal, flags use Boolean,
' and notes use String, which has no flag and is left out when it is Nothing. Nothing here
' validates or links values, so callers must set each value and its flag together.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Xml.Schema


Partial Public Class AnexoCType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070707Nota7C0643Specified() As Boolean
        Get
            ' XmlSerializer pairs this flag with a member named Q070707Nota7C0643 purely through
            ' the Specified suffix on the name, so renaming either side breaks the link and that
            ' element would then be written every time.
            Return Me.q070707Nota7C0643FieldSpecified
        End Get
        Set
            ' Setting False hides the Q07-0707-Nota7-C0643 element on output without touching any
            ' stored value, so switching the flag back on restores what was there before.
            Me.q070707Nota7C0643FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0707-Nota7-C0644")>  _
    Public Property Q070707Nota7C0644() As Long
        Get
            ' A zero here can mean a reported zero or an element that never appeared, because 0 is
            ' also the Long default; read Q070707Nota7C0644Specified to tell the two apart.
            Return Me.q070707Nota7C0644Field
        End Get
        Set
            ' Only the number is stored and the flag is not touched, so assigning 500 while
            ' Q070707Nota7C0644Specified is False still writes no Q07-0707-Nota7-C0644 element.
            Me.q070707Nota7C0644Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070707Nota7C0644Specified() As Boolean
        Get
            ' XmlIgnore keeps the flag itself out of the XML; after reading into a new instance it
            ' is True when a Q07-0707-Nota7-C0644 element was present and stays False otherwise.
            Return Me.q070707Nota7C0644FieldSpecified
        End Get
        Set
            ' The value setter and the flag setter are independent, so they may be assigned in
            ' either order before serializing.
            Me.q070707Nota7C0644FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0707-Nota7-C0645")>  _
    Public Property Q070707Nota7C0645() As Long
        Get
            ' The Long is written as plain xs:long text with no group separators, so 1234567
            ' becomes "1234567"; input text beyond the 64-bit range makes deserialization throw
            ' rather than truncate.
            Return Me.q070707Nota7C0645Field
        End Get
        Set
            ' No range or sign check happens here, so -250 is stored as given and later written as
            ' "-250".
            Me.q070707Nota7C0645Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070707Nota7C0645Specified() As Boolean
        Get
            ' Flags start as False on a new instance, so a freshly created object writes none of
            ' these optional numeric elements until a caller switches them on.
            Return Me.q070707Nota7C0645FieldSpecified
        End Get
        Set
            ' Code that copies data from another instance must copy this flag as well as the
            ' value, or the element silently disappears from the copy's XML.
            Me.q070707Nota7C0645FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0707-Nota7-C0646")>  _
    Public Property Q070707Nota7C0646() As Long
        Get
            ' The property name drops the hyphens of its element name because hyphens are not
            ' legal in VB identifiers; the XmlElementAttribute, not the property name, fixes the
            ' XML name "Q07-0707-Nota7-C0646".
            Return Me.q070707Nota7C0646Field
        End Get
        Set
            ' Renaming this property does not change the XML, since the element name comes from
            ' the attribute above it.
            Me.q070707Nota7C0646Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070707Nota7C0646Specified() As Boolean
        Get
            ' Reading the flag has no side effects; it reports the last value assigned either by a
            ' caller or by the serializer.
            Return Me.q070707Nota7C0646FieldSpecified
        End Get
        Set
            Me.q070707Nota7C0646FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0707-Nota7-C0647")>  _
    Public Property Q070707Nota7C0647() As Long
        Get
            ' Returns whatever number was last stored, even when the flag is False, so a stale
            ' value can remain in memory after the element has been switched off.
            Return Me.q070707Nota7C0647Field
        End Get
        Set
            Me.q070707Nota7C0647Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070707Nota7C0647Specified() As Boolean
        Get
            Return Me.q070707Nota7C0647FieldSpecified
        End Get
        Set
            ' To drop Q07-0707-Nota7-C0647 from the output it is enough to set False here; zeroing
            ' the number is not required.
            Me.q070707Nota7C0647FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0707-Nota7-C0648")>  _
    Public Property Q070707Nota7C0648() As Long
        Get
            Return Me.q070707Nota7C0648Field
        End Get
        Set
            ' The Nota7 cells C0644 to C0651 are Long, so no fraction can be held; code compiled
            ' with Option Strict Off that assigns 12.7D here gets 13, because VB rounds on that
            ' conversion.
            Me.q070707Nota7C0648Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070707Nota7C0648Specified() As Boolean
        Get
            Return Me.q070707Nota7C0648FieldSpecified
        End Get
        Set
            ' Setting True on a new instance without assigning the number writes the default,
            ' producing a Q07-0707-Nota7-C0648 element with text "0".
            Me.q070707Nota7C0648FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0707-Nota7-C0649")>  _
    Public Property Q070707Nota7C0649() As Long
        Get
            Return Me.q070707Nota7C0649Field
        End Get
        Set
            ' The stored value survives repeated serializations; nothing here resets it after
            ' writing.
            Me.q070707Nota7C0649Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070707Nota7C0649Specified() As Boolean
        Get
            Return Me.q070707Nota7C0649FieldSpecified
        End Get
        Set
            ' On deserialization the serializer assigns True through this setter when it meets the
            ' element, so any logic added to this setter would also run during reads.
            Me.q070707Nota7C0649FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0707-Nota7-C0650")>  _
    Public Property Q070707Nota7C0650() As Long
        Get
            Return Me.q070707Nota7C0650Field
        End Get
        Set
            ' Element text such as "12.0" or "abc" is not valid xs:long and makes deserialization
            ' fail, because the target type here is Long.
            Me.q070707Nota7C0650Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070707Nota7C0650Specified() As Boolean
        Get
            Return Me.q070707Nota7C0650FieldSpecified
        End Get
        Set
            ' This is the last flag among the Nota7 numeric cells; the note text that follows has
            ' no flag of its own.
            Me.q070707Nota7C0650FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0707-Nota7-C0651")>  _
    Public Property Q070707Nota7C0651() As Long
        Get
            Return Me.q070707Nota7C0651Field
        End Get
        Set
            ' Assigning Long.MaxValue, 9223372036854775807, is accepted and written in full; the
            ' setter itself has no overflow path.
            Me.q070707Nota7C0651Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070707Nota7C0651Specified() As Boolean
        Get
            Return Me.q070707Nota7C0651FieldSpecified
        End Get
        Set
            Me.q070707Nota7C0651FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0707-Nota7-comentario")>  _
    Public Property Q070707Nota7comentario() As String
        Get
            ' Because this note is a String, it needs no Specified flag: the serializer leaves out
            ' Q07-0707-Nota7-comentario when the value is Nothing, since IsNullable is not set on
            ' the attribute.
            Return Me.q070707Nota7comentarioField
        End Get
        Set
            ' An empty string is not the same as Nothing: "" still produces an empty
            ' Q07-0707-Nota7-comentario element, so assign Nothing to omit it.
            Me.q070707Nota7comentarioField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0708-Nota8-indicador")>  _
    Public Property Q070708Nota8indicador() As Boolean
        Get
            ' A False from this getter is ambiguous on its own, because False is also the default
            ' when Q07-0708-Nota8-indicador is absent; Q070708Nota8indicadorSpecified resolves it.
            Return Me.q070708Nota8indicadorField
        End Get
        Set
            ' With the flag set, False is written as "false" and True as "true"; on input the
            ' serializer also accepts "1" and "0".
            Me.q070708Nota8indicadorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070708Nota8indicadorSpecified() As Boolean
        Get
            Return Me.q070708Nota8indicadorFieldSpecified
        End Get
        Set
            ' Keep this True whenever a False indicator must appear explicitly in the XML;
            ' otherwise the element is simply omitted.
            Me.q070708Nota8indicadorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0708-Nota8-C0652")>  _
    Public Property Q070708Nota8C0652() As Decimal
        Get
            ' The Nota8 cells switch to Decimal, which keeps its scale, so 10.50 is written as
            ' "10.50", not "10.5".
            Return Me.q070708Nota8C0652Field
        End Get
        Set
            ' The text is formatted with the invariant culture, so 1234.5 appears as "1234.5" with
            ' a period and no thousands separator, whatever the machine's regional settings are.
            Me.q070708Nota8C0652Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070708Nota8C0652Specified() As Boolean
        Get
            Return Me.q070708Nota8C0652FieldSpecified
        End Get
        Set
            ' As with the Long cells, a Decimal left at 0 with this flag False is omitted, while 0
            ' with the flag True is written as "0".
            Me.q070708Nota8C0652FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0708-Nota8-C0653")>  _
    Public Property Q070708Nota8C0653() As Decimal
        Get
            ' Decimal avoids binary rounding, so a value such as 0.1 read from the XML is held
            ' exactly rather than as an approximation.
            Return Me.q070708Nota8C0653Field
        End Get
        Set
            Me.q070708Nota8C0653Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070708Nota8C0653Specified() As Boolean
        Get
            Return Me.q070708Nota8C0653FieldSpecified
        End Get
        Set
            ' The serializer, not this class, turns the flag on when reading; code that builds the
            ' object by hand must do the same.
            Me.q070708Nota8C0653FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0708-Nota8-C0654")>  _
    Public Property Q070708Nota8C0654() As Decimal
        Get
            ' A negative amount such as -75.25 is accepted and written with a leading minus sign;
            ' nothing here enforces a sign.
            Return Me.q070708Nota8C0654Field
        End Get
        Set
            Me.q070708Nota8C0654Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070708Nota8C0654Specified() As Boolean
        Get
            Return Me.q070708Nota8C0654FieldSpecified
        End Get
        Set
            ' Switching this off for output does not clear the Decimal, so reading
            ' Q070708Nota8C0654 afterwards still returns the old amount.
            Me.q070708Nota8C0654FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0708-Nota8-C0655")>  _
    Public Property Q070708Nota8C0655() As Decimal
        Get
            Return Me.q070708Nota8C0655Field
        End Get
        Set
            ' Text in exponent form, for example "1E3", is rejected when deserializing into this
            ' Decimal, because xs:decimal allows no exponent.
            Me.q070708Nota8C0655Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070708Nota8C0655Specified() As Boolean
        Get
            Return Me.q070708Nota8C0655FieldSpecified
        End Get
        Set
            Me.q070708Nota8C0655FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0708-Nota8-C0656")>  _
    Public Property Q070708Nota8C0656() As Decimal
        Get
            ' Every getter in this class returns its field directly, so reading costs only a field
            ' access and cannot throw.
            Return Me.q070708Nota8C0656Field
        End Get
        Set
            Me.q070708Nota8C0656Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070708Nota8C0656Specified() As Boolean
        Get
            Return Me.q070708Nota8C0656FieldSpecified
        End Get
        Set
            ' Set this in step with Q070708Nota8C0656 whenever the amount is filled in; forgetting
            ' it leaves the amount out of the generated XML.
            Me.q070708Nota8C0656FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0708-Nota8-C0657")>  _
    Public Property Q070708Nota8C0657() As Decimal
        Get
            Return Me.q070708Nota8C0657Field
        End Get
        Set
            ' Leading or trailing whitespace around the number is tolerated when reading, but a
            ' thousands separator, as in "1,000", is not.
            Me.q070708Nota8C0657Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070708Nota8C0657Specified() As Boolean
        Get
            Return Me.q070708Nota8C0657FieldSpecified
        End Get
        Set
            Me.q070708Nota8C0657FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0708-Nota8-C0658")>  _
    Public Property Q070708Nota8C0658() As Decimal
        Get
            Return Me.q070708Nota8C0658Field
        End Get
        Set
            ' Decimal holds up to 28 or 29 significant digits; the setter stores the value with
            ' its scale unchanged and does no rounding.
            Me.q070708Nota8C0658Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070708Nota8C0658Specified() As Boolean
        Get
            Return Me.q070708Nota8C0658FieldSpecified
        End Get
        Set
            Me.q070708Nota8C0658FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0708-Nota8-C0659")>  _
    Public Property Q070708Nota8C0659() As Decimal
        Get
            ' Reading this before deserialization, or on an object whose element was absent,
            ' yields 0.
            Return Me.q070708Nota8C0659Field
        End Get
        Set
            Me.q070708Nota8C0659Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070708Nota8C0659Specified() As Boolean
        Get
            Return Me.q070708Nota8C0659FieldSpecified
        End Get
        Set
            ' A reused instance keeps its earlier flags, so reset them explicitly before refilling
            ' it, or amounts from the previous fill will still be written.
            Me.q070708Nota8C0659FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0708-Nota8-C0660")>  _
    Public Property Q070708Nota8C0660() As Decimal
        Get
            Return Me.q070708Nota8C0660Field
        End Get
        Set
            Me.q070708Nota8C0660Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070708Nota8C0660Specified() As Boolean
        Get
            Return Me.q070708Nota8C0660FieldSpecified
        End Get
        Set
            ' The Nota8 block has eleven Decimal cells, C0652 to C0662, and each has its own flag;
            ' no cell or flag depends on another.
            Me.q070708Nota8C0660FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0708-Nota8-C0661")>  _
    Public Property Q070708Nota8C0661() As Decimal
        Get
            Return Me.q070708Nota8C0661Field
        End Get
        Set
            ' No total or cross-check between the Nota8 cells is computed in this class; any such
            ' sum is up to the caller.
            Me.q070708Nota8C0661Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070708Nota8C0661Specified() As Boolean
        Get
            Return Me.q070708Nota8C0661FieldSpecified
        End Get
        Set
            Me.q070708Nota8C0661FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0708-Nota8-C0662")>  _
    Public Property Q070708Nota8C0662() As Decimal
        Get
            Return Me.q070708Nota8C0662Field
        End Get
        Set
            Me.q070708Nota8C0662Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070708Nota8C0662Specified() As Boolean
        Get
            Return Me.q070708Nota8C0662FieldSpecified
        End Get
        Set
            Me.q070708Nota8C0662FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0708-Nota8-comentario")>  _
    Public Property Q070708Nota8comentario() As String
        Get
            ' Returns Nothing when the Q07-0708-Nota8-comentario element was absent from the
            ' input, and an empty string when it was present but empty.
            Return Me.q070708Nota8comentarioField
        End Get
        Set
            ' The serializer escapes the text on output, so characters such as < and & may be
            ' stored here as plain text.
            Me.q070708Nota8comentarioField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0709-Nota9-indicador")>  _
    Public Property Q070709Nota9indicador() As Boolean
        Get
            ' From Nota9 through Nota21 each note is only a Boolean indicator plus a free-text
            ' note, with no numeric cells.
            Return Me.q070709Nota9indicadorField
        End Get
        Set
            Me.q070709Nota9indicadorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070709Nota9indicadorSpecified() As Boolean
        Get
            ' After deserialization this is True only if Q07-0709-Nota9-indicador was present,
            ' which lets a caller tell an unanswered indicator from an explicit false.
            Return Me.q070709Nota9indicadorFieldSpecified
        End Get
        Set
            Me.q070709Nota9indicadorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0709-Nota9-comentario")>  _
    Public Property Q070709Nota9comentario() As String
        Get
            ' A note whose element is missing stays Nothing, so guard against Nothing before
            ' calling string methods on the result.
            Return Me.q070709Nota9comentarioField
        End Get
        Set
            Me.q070709Nota9comentarioField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0710-Nota10-indicador")>  _
    Public Property Q070710Nota10indicador() As Boolean
        Get
            Return Me.q070710Nota10indicadorField
        End Get
        Set
            ' Text other than "true", "false", "1" or "0" in Q07-0710-Nota10-indicador makes
            ' deserialization fail rather than defaulting to False.
            Me.q070710Nota10indicadorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070710Nota10indicadorSpecified() As Boolean
        Get
            Return Me.q070710Nota10indicadorFieldSpecified
        End Get
        Set
            Me.q070710Nota10indicadorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0710-Nota10-comentario")>  _
    Public Property Q070710Nota10comentario() As String
        Get
            Return Me.q070710Nota10comentarioField
        End Get
        Set
            ' Strings are immutable, so the stored text cannot change later through the caller's
            ' variable.
            Me.q070710Nota10comentarioField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0711-Nota11-indicador")>  _
    Public Property Q070711Nota11indicador() As Boolean
        Get
            Return Me.q070711Nota11indicadorField
        End Get
        Set
            Me.q070711Nota11indicadorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070711Nota11indicadorSpecified() As Boolean
        Get
            Return Me.q070711Nota11indicadorFieldSpecified
        End Get
        Set
            Me.q070711Nota11indicadorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0711-Nota11-comentario")>  _
    Public Property Q070711Nota11comentario() As String
        Get
            Return Me.q070711Nota11comentarioField
        End Get
        Set
            ' Leading and trailing whitespace in the note is kept as given; this setter does not
            ' trim.
            Me.q070711Nota11comentarioField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0712-Nota12-indicador")>  _
    Public Property Q070712Nota12indicador() As Boolean
        Get
            Return Me.q070712Nota12indicadorField
        End Get
        Set
            ' Assigning True here without setting Q070712Nota12indicadorSpecified leaves the
            ' indicator out of the XML entirely.
            Me.q070712Nota12indicadorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070712Nota12indicadorSpecified() As Boolean
        Get
            Return Me.q070712Nota12indicadorFieldSpecified
        End Get
        Set
            Me.q070712Nota12indicadorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0712-Nota12-comentario")>  _
    Public Property Q070712Nota12comentario() As String
        Get
            Return Me.q070712Nota12comentarioField
        End Get
        Set
            Me.q070712Nota12comentarioField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0713-Nota13-indicador")>  _
    Public Property Q070713Nota13indicador() As Boolean
        Get
            Return Me.q070713Nota13indicadorField
        End Get
        Set
            Me.q070713Nota13indicadorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070713Nota13indicadorSpecified() As Boolean
        Get
            Return Me.q070713Nota13indicadorFieldSpecified
        End Get
        Set
            Me.q070713Nota13indicadorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0713-Nota13-comentario")>  _
    Public Property Q070713Nota13comentario() As String
        Get
            Return Me.q070713Nota13comentarioField
        End Get
        Set
            ' Notes of any length are stored without truncation; any length limit has to be
            ' enforced before assignment.
            Me.q070713Nota13comentarioField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0714-Nota14-indicador")>  _
    Public Property Q070714Nota14indicador() As Boolean
        Get
            Return Me.q070714Nota14indicadorField
        End Get
        Set
            Me.q070714Nota14indicadorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070714Nota14indicadorSpecified() As Boolean
        Get
            Return Me.q070714Nota14indicadorFieldSpecified
        End Get
        Set
            Me.q070714Nota14indicadorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0714-Nota14-comentario")>  _
    Public Property Q070714Nota14comentario() As String
        Get
            Return Me.q070714Nota14comentarioField
        End Get
        Set
            Me.q070714Nota14comentarioField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0715-Nota15-indicador")>  _
    Public Property Q070715Nota15indicador() As Boolean
        Get
            ' The getter does not consult the flag, so the caller decides whether a stored False
            ' is meaningful.
            Return Me.q070715Nota15indicadorField
        End Get
        Set
            Me.q070715Nota15indicadorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070715Nota15indicadorSpecified() As Boolean
        Get
            Return Me.q070715Nota15indicadorFieldSpecified
        End Get
        Set
            Me.q070715Nota15indicadorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0715-Nota15-comentario")>  _
    Public Property Q070715Nota15comentario() As String
        Get
            Return Me.q070715Nota15comentarioField
        End Get
        Set
            Me.q070715Nota15comentarioField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0716-Nota16-indicador")>  _
    Public Property Q070716Nota16indicador() As Boolean
        Get
            Return Me.q070716Nota16indicadorField
        End Get
        Set
            ' Each indicator from Nota9 to Nota22 is an independent Boolean; setting one has no
            ' effect on the others or on any note text.
            Me.q070716Nota16indicadorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070716Nota16indicadorSpecified() As Boolean
        Get
            Return Me.q070716Nota16indicadorFieldSpecified
        End Get
        Set
            Me.q070716Nota16indicadorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0716-Nota16-comentario")>  _
    Public Property Q070716Nota16comentario() As String
        Get
            ' The note is independent of the indicator: it is written whenever it is not Nothing,
            ' even if the indicator element is omitted.
            Return Me.q070716Nota16comentarioField
        End Get
        Set
            Me.q070716Nota16comentarioField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0717-Nota17-indicador")>  _
    Public Property Q070717Nota17indicador() As Boolean
        Get
            Return Me.q070717Nota17indicadorField
        End Get
        Set
            Me.q070717Nota17indicadorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070717Nota17indicadorSpecified() As Boolean
        Get
            Return Me.q070717Nota17indicadorFieldSpecified
        End Get
        Set
            Me.q070717Nota17indicadorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0717-Nota17-comentario")>  _
    Public Property Q070717Nota17comentario() As String
        Get
            ' The Nota17 note is held exactly as assigned; no normalisation of line endings or
            ' case happens here.
            Return Me.q070717Nota17comentarioField
        End Get
        Set
            Me.q070717Nota17comentarioField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0718-Nota18-indicador")>  _
    Public Property Q070718Nota18indicador() As Boolean
        Get
            Return Me.q070718Nota18indicadorField
        End Get
        Set
            Me.q070718Nota18indicadorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070718Nota18indicadorSpecified() As Boolean
        Get
            Return Me.q070718Nota18indicadorFieldSpecified
        End Get
        Set
            Me.q070718Nota18indicadorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0718-Nota18-comentario")>  _
    Public Property Q070718Nota18comentario() As String
        Get
            Return Me.q070718Nota18comentarioField
        End Get
        Set
            Me.q070718Nota18comentarioField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0719-Nota19-indicador")>  _
    Public Property Q070719Nota19indicador() As Boolean
        Get
            Return Me.q070719Nota19indicadorField
        End Get
        Set
            Me.q070719Nota19indicadorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070719Nota19indicadorSpecified() As Boolean
        Get
            Return Me.q070719Nota19indicadorFieldSpecified
        End Get
        Set
            Me.q070719Nota19indicadorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0719-Nota19-comentario")>  _
    Public Property Q070719Nota19comentario() As String
        Get
            Return Me.q070719Nota19comentarioField
        End Get
        Set
            Me.q070719Nota19comentarioField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0720-Nota20-indicador")>  _
    Public Property Q070720Nota20indicador() As Boolean
        Get
            Return Me.q070720Nota20indicadorField
        End Get
        Set
            Me.q070720Nota20indicadorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070720Nota20indicadorSpecified() As Boolean
        Get
            Return Me.q070720Nota20indicadorFieldSpecified
        End Get
        Set
            Me.q070720Nota20indicadorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0720-Nota20-comentario")>  _
    Public Property Q070720Nota20comentario() As String
        Get
            ' The note is returned by reference, which for an immutable String behaves the same as
            ' a copy.
            Return Me.q070720Nota20comentarioField
        End Get
        Set
            Me.q070720Nota20comentarioField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0721-Nota21-indicador")>  _
    Public Property Q070721Nota21indicador() As Boolean
        Get
            Return Me.q070721Nota21indicadorField
        End Get
        Set
            Me.q070721Nota21indicadorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070721Nota21indicadorSpecified() As Boolean
        Get
            Return Me.q070721Nota21indicadorFieldSpecified
        End Get
        Set
            Me.q070721Nota21indicadorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0721-Nota21-comentario")>  _
    Public Property Q070721Nota21comentario() As String
        Get
            Return Me.q070721Nota21comentarioField
        End Get
        Set
            Me.q070721Nota21comentarioField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-indicador")>  _
    Public Property Q070722Nota22indicador() As Boolean
        Get
            ' Nota22 carries both an indicator and a grid of numeric cells; the indicator does not
            ' gate the cells, so cells whose flags are set are written even when it is False.
            Return Me.q070722Nota22indicadorField
        End Get
        Set
            Me.q070722Nota22indicadorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22indicadorSpecified() As Boolean
        Get
            Return Me.q070722Nota22indicadorFieldSpecified
        End Get
        Set
            Me.q070722Nota22indicadorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0765-1")>  _
    Public Property Q070722Nota22C07651() As Long
        Get
            ' Rows C0765 to C0768 of Nota22 each start with a Long in column 1, followed by
            ' Decimal columns 2 to 5; the hyphen before the column number is dropped in the
            ' property name, so "C0765-1" becomes C07651.
            Return Me.q070722Nota22C07651Field
        End Get
        Set
            ' Because column 1 is Long, it cannot hold a fraction; element text such as "2.5" here
            ' makes deserialization fail.
            Me.q070722Nota22C07651Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07651Specified() As Boolean
        Get
            Return Me.q070722Nota22C07651FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07651FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0765-2")>  _
    Public Property Q070722Nota22C07652() As Decimal
        Get
            ' Column 2 onward is Decimal, unlike column 1; code that moves values into column 1
            ' must convert, and VB rounds halves to even, so CLng(2.5D) gives 2 while CLng(3.5D)
            ' gives 4.
            Return Me.q070722Nota22C07652Field
        End Get
        Set
            Me.q070722Nota22C07652Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07652Specified() As Boolean
        Get
            Return Me.q070722Nota22C07652FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07652FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0765-3")>  _
    Public Property Q070722Nota22C07653() As Decimal
        Get
            Return Me.q070722Nota22C07653Field
        End Get
        Set
            Me.q070722Nota22C07653Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07653Specified() As Boolean
        Get
            Return Me.q070722Nota22C07653FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07653FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0765-4")>  _
    Public Property Q070722Nota22C07654() As Decimal
        Get
            Return Me.q070722Nota22C07654Field
        End Get
        Set
            Me.q070722Nota22C07654Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07654Specified() As Boolean
        Get
            Return Me.q070722Nota22C07654FieldSpecified
        End Get
        Set
            ' Each of the twenty flagged Nota22 cells in rows C0765 to C0768 is switched on
            ' separately, so filling a whole row means setting five flags, one per column.
            Me.q070722Nota22C07654FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0765-5")>  _
    Public Property Q070722Nota22C07655() As Decimal
        Get
            Return Me.q070722Nota22C07655Field
        End Get
        Set
            Me.q070722Nota22C07655Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07655Specified() As Boolean
        Get
            Return Me.q070722Nota22C07655FieldSpecified
        End Get
        Set
            ' Column 5 closes the C0765 row; hiding the whole row from the output means setting
            ' all five of its flags to False.
            Me.q070722Nota22C07655FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0766-1")>  _
    Public Property Q070722Nota22C07661() As Long
        Get
            ' Row C0766 repeats the layout of C0765, a Long followed by four Decimals; the rows
            ' share no storage, so filling one does not fill another.
            Return Me.q070722Nota22C07661Field
        End Get
        Set
            Me.q070722Nota22C07661Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07661Specified() As Boolean
        Get
            Return Me.q070722Nota22C07661FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07661FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0766-2")>  _
    Public Property Q070722Nota22C07662() As Decimal
        Get
            Return Me.q070722Nota22C07662Field
        End Get
        Set
            Me.q070722Nota22C07662Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07662Specified() As Boolean
        Get
            Return Me.q070722Nota22C07662FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07662FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0766-3")>  _
    Public Property Q070722Nota22C07663() As Decimal
        Get
            Return Me.q070722Nota22C07663Field
        End Get
        Set
            Me.q070722Nota22C07663Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07663Specified() As Boolean
        Get
            Return Me.q070722Nota22C07663FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07663FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0766-4")>  _
    Public Property Q070722Nota22C07664() As Decimal
        Get
            Return Me.q070722Nota22C07664Field
        End Get
        Set
            Me.q070722Nota22C07664Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07664Specified() As Boolean
        Get
            Return Me.q070722Nota22C07664FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07664FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0766-5")>  _
    Public Property Q070722Nota22C07665() As Decimal
        Get
            Return Me.q070722Nota22C07665Field
        End Get
        Set
            ' Sums across a row, such as 100.25 plus 50.75 in columns 2 and 3 giving 151.00, are
            ' left to the caller; no cell here is derived from another.
            Me.q070722Nota22C07665Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07665Specified() As Boolean
        Get
            Return Me.q070722Nota22C07665FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07665FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0767-1")>  _
    Public Property Q070722Nota22C07671() As Long
        Get
            ' Row C0767 again starts with a Long; reading it while its flag is False returns 0 or
            ' the last value assigned, never an error.
            Return Me.q070722Nota22C07671Field
        End Get
        Set
            Me.q070722Nota22C07671Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07671Specified() As Boolean
        Get
            Return Me.q070722Nota22C07671FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07671FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0767-2")>  _
    Public Property Q070722Nota22C07672() As Decimal
        Get
            Return Me.q070722Nota22C07672Field
        End Get
        Set
            Me.q070722Nota22C07672Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07672Specified() As Boolean
        Get
            Return Me.q070722Nota22C07672FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07672FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0767-3")>  _
    Public Property Q070722Nota22C07673() As Decimal
        Get
            Return Me.q070722Nota22C07673Field
        End Get
        Set
            Me.q070722Nota22C07673Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07673Specified() As Boolean
        Get
            Return Me.q070722Nota22C07673FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07673FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0767-4")>  _
    Public Property Q070722Nota22C07674() As Decimal
        Get
            Return Me.q070722Nota22C07674Field
        End Get
        Set
            Me.q070722Nota22C07674Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07674Specified() As Boolean
        Get
            Return Me.q070722Nota22C07674FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07674FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0767-5")>  _
    Public Property Q070722Nota22C07675() As Decimal
        Get
            Return Me.q070722Nota22C07675Field
        End Get
        Set
            Me.q070722Nota22C07675Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07675Specified() As Boolean
        Get
            Return Me.q070722Nota22C07675FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07675FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0768-1")>  _
    Public Property Q070722Nota22C07681() As Long
        Get
            ' Row C0768 is the last of the four five-column rows, and its cells have the same
            ' Long-then-Decimal types as rows C0765 to C0767.
            Return Me.q070722Nota22C07681Field
        End Get
        Set
            Me.q070722Nota22C07681Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07681Specified() As Boolean
        Get
            Return Me.q070722Nota22C07681FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07681FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0768-2")>  _
    Public Property Q070722Nota22C07682() As Decimal
        Get
            Return Me.q070722Nota22C07682Field
        End Get
        Set
            Me.q070722Nota22C07682Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07682Specified() As Boolean
        Get
            Return Me.q070722Nota22C07682FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07682FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0768-3")>  _
    Public Property Q070722Nota22C07683() As Decimal
        Get
            Return Me.q070722Nota22C07683Field
        End Get
        Set
            Me.q070722Nota22C07683Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07683Specified() As Boolean
        Get
            Return Me.q070722Nota22C07683FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07683FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0768-4")>  _
    Public Property Q070722Nota22C07684() As Decimal
        Get
            Return Me.q070722Nota22C07684Field
        End Get
        Set
            Me.q070722Nota22C07684Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07684Specified() As Boolean
        Get
            Return Me.q070722Nota22C07684FieldSpecified
        End Get
        Set
            Me.q070722Nota22C07684FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0768-5")>  _
    Public Property Q070722Nota22C07685() As Decimal
        Get
            Return Me.q070722Nota22C07685Field
        End Get
        Set
            Me.q070722Nota22C07685Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070722Nota22C07685Specified() As Boolean
        Get
            Return Me.q070722Nota22C07685FieldSpecified
        End Get
        Set
            ' Setting this to True emits Q07-0722-Nota22-C0768-5 with the stored Decimal, for
            ' instance "0" if no amount was ever assigned.
            Me.q070722Nota22C07685FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0722-Nota22-C0769-1")>  _
    Public Property Q070722Nota22C07691() As Long
        Get
            ' Column 1 of row C0769 is a Long, matching the first column of rows C0765 to C0768,
            ' and it maps to element Q07-0722-Nota22-C0769-1.
            Return Me.q070722Nota22C07691Field
        End Get
        Set
            ' Like every setter here, this stores the value only and does no validation, range
            ' check or change notification.
            Me.q070722Nota22C07691Field = value
        End Set
    End Property
    
End Class
