' Maps the Nota42 to Nota45 elements of the AnexoA XML onto typed properties so that XmlSerializer
' can read and write them, and each XML element name is set by the attribute string rather than
' the property name. Each Decimal, Long or Boolean value is paired with an XmlIgnore'd Boolean
' flag whose name ends in "Specified". The serializer writes a value's element only while that
' flag is True, and sets the flag to True when it reads the element. The String comments and the
' Nota44 row array have no flag and are left out when they hold Nothing. A caller that fills in a
' number must also set its flag, or the value is silently dropped on output.
Imports System.Xml.Serialization

Partial Public Class AnexoAType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050542Nota42A05982somaSpecified() As Boolean
        Get
            ' Returns the presence flag that XmlSerializer checks, by its "Specified" name suffix,
            ' before writing the Q050542Nota42A05982soma element. While this is False, that
            ' element is not written, even if the decimal holds a nonzero amount.
            Return Me.q050542Nota42A05982somaFieldSpecified
        End Get
        Set
            ' When the element is present in the input, the deserializer calls this setter with
            ' True. Code that builds a document must set it itself, because assigning the amount
            ' does not touch this flag.
            Me.q050542Nota42A05982somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0542-Nota42-A0598-3-soma")>  _
    Public Property Q050542Nota42A05983soma() As Decimal
        Get
            ' Returns the stored decimal, which is 0 both when it was never set and when the
            ' element was absent from the input. Read Q050542Nota42A05983somaSpecified to tell
            ' those two cases apart.
            Return Me.q050542Nota42A05983somaField
        End Get
        Set
            ' Stores the amount and nothing else. Assigning 150.25 alone still writes no
            ' "Q05-0542-Nota42-A0598-3-soma" element until Q050542Nota42A05983somaSpecified is
            ' also set to True.
            Me.q050542Nota42A05983somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050542Nota42A05983somaSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML text itself. It exists only as the side
            ' channel the serializer consults for the matching value property.
            Return Me.q050542Nota42A05983somaFieldSpecified
        End Get
        Set
            ' Setting False after a document was read drops the element from the next
            ' serialization, while the stored decimal stays unchanged and is still readable.
            Me.q050542Nota42A05983somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0542-Nota42-comentario")>  _
    Public Property Q050542Nota42comentario() As String
        Get
            ' As a reference type, the Nota42 comment needs no Specified flag. Nothing means no
            ' element is written, and an absent element leaves this as Nothing after reading.
            Return Me.q050542Nota42comentarioField
        End Get
        Set
            ' An empty string is not the same as Nothing here. An empty string is written as an
            ' empty "Q05-0542-Nota42-comentario" element, while Nothing writes no element at all.
            Me.q050542Nota42comentarioField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0543-Nota43-indicador")>  _
    Public Property Q050543Nota43indicador() As Boolean
        Get
            ' A Boolean defaults to False, so a False read from here is ambiguous on its own.
            ' Q050543Nota43indicadorSpecified shows whether the element was actually present.
            Return Me.q050543Nota43indicadorField
        End Get
        Set
            ' This is serialized as the schema boolean text "true" or "false". On input, "1" and
            ' "0" are also accepted for this type.
            Me.q050543Nota43indicadorField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050543Nota43indicadorSpecified() As Boolean
        Get
            ' Pairs with Q050543Nota43indicador. Without it set to True, an indicator assigned
            ' True is never written to the output.
            Return Me.q050543Nota43indicadorFieldSpecified
        End Get
        Set
            ' The deserializer sets this flag to True when it meets "Q05-0543-Nota43-indicador". A
            ' caller can clear it to omit the indicator entirely rather than send False.
            Me.q050543Nota43indicadorFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0543-Nota43-A0599")>  _
    Public Property Q050543Nota43A0599() As Decimal
        Get
            ' The decimal is read from the element text using invariant formatting. "1234.56"
            ' parses, but a text such as "1.234,56" makes deserialization of the whole document
            ' fail with an exception.
            Return Me.q050543Nota43A0599Field
        End Get
        Set
            ' Assigning a value here only matters for output once Q050543Nota43A0599Specified is
            ' True. The two must be set together.
            Me.q050543Nota43A0599Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050543Nota43A0599Specified() As Boolean
        Get
            ' This is the flag for the "Q05-0543-Nota43-A0599" element. False means it was absent
            ' on input, or it will be omitted on output.
            Return Me.q050543Nota43A0599FieldSpecified
        End Get
        Set
            Me.q050543Nota43A0599FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0543-Nota43-A1401")>  _
    Public Property Q050543Nota43A1401() As Decimal
        Get
            ' Maps the "Q05-0543-Nota43-A1401" element. The hyphens are dropped in the property
            ' name, so match schema fields by the attribute string, not by the property name.
            Return Me.q050543Nota43A1401Field
        End Get
        Set
            ' Setting this stores the amount only. Q050543Nota43A1401Specified must also become
            ' True for the element to appear.
            Me.q050543Nota43A1401Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050543Nota43A1401Specified() As Boolean
        Get
            ' The serializer reads this to decide whether to write A1401. Its value is False until
            ' something sets it.
            Return Me.q050543Nota43A1401FieldSpecified
        End Get
        Set
            Me.q050543Nota43A1401FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0543-Nota43-A1402")>  _
    Public Property Q050543Nota43A1402() As Decimal
        Get
            ' Returns the A1402 amount, or 0 if it was never assigned and never read.
            Return Me.q050543Nota43A1402Field
        End Get
        Set
            ' This stores the value without any range or sign check, so negative amounts pass
            ' through unchanged.
            Me.q050543Nota43A1402Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050543Nota43A1402Specified() As Boolean
        Get
            ' This is the presence flag for A1402. It is set by the deserializer when the element
            ' is read, and by the caller when building output.
            Return Me.q050543Nota43A1402FieldSpecified
        End Get
        Set
            Me.q050543Nota43A1402FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0543-Nota43-A1403")>  _
    Public Property Q050543Nota43A1403() As Decimal
        Get
            ' Returns the A1403 amount as stored. No other member in this file reads or changes
            ' it.
            Return Me.q050543Nota43A1403Field
        End Get
        Set
            ' Remember to pair this with Q050543Nota43A1403Specified = True, or the assigned
            ' amount is lost when serializing.
            Me.q050543Nota43A1403Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050543Nota43A1403Specified() As Boolean
        Get
            ' This is the presence flag for A1403. It is never written into the XML itself,
            ' because of XmlIgnore.
            Return Me.q050543Nota43A1403FieldSpecified
        End Get
        Set
            Me.q050543Nota43A1403FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0543-Nota43-A1404-soma")>  _
    Public Property Q050543Nota43A1404soma() As Decimal
        Get
            ' Returns the stored A1404 sum. Nothing here computes it from A1401, A1402 or A1403,
            ' so it only reflects what was read or assigned.
            Return Me.q050543Nota43A1404somaField
        End Get
        Set
            ' Changing any of A1401 to A1403 does not update this sum automatically. A caller that
            ' edits those amounts must assign this one separately.
            Me.q050543Nota43A1404somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050543Nota43A1404somaSpecified() As Boolean
        Get
            ' This flag controls whether "Q05-0543-Nota43-A1404-soma" is written. It is
            ' independent of the flags of the amounts it sits beside.
            Return Me.q050543Nota43A1404somaFieldSpecified
        End Get
        Set
            Me.q050543Nota43A1404somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0543-Nota43-comentario")>  _
    Public Property Q050543Nota43comentario() As String
        Get
            ' Returns the free-text comment for Nota43. It is Nothing when the element was absent,
            ' and an empty string when the element was present but empty.
            Return Me.q050543Nota43comentarioField
        End Get
        Set
            ' Stores the text as given. XmlSerializer escapes characters such as "<" and "&" when
            ' writing, so they need no escaping by the caller.
            Me.q050543Nota43comentarioField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-indicador")>  _
    Public Property Q050544Nota44indicador() As Boolean
        Get
            ' Returns the Nota44 indicator. Like the Nota43 one, it defaults to False and relies
            ' on its Specified flag to mean "present".
            Return Me.q050544Nota44indicadorField
        End Get
        Set
            Me.q050544Nota44indicadorField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44indicadorSpecified() As Boolean
        Get
            ' This is the presence flag for "Q05-0544-Nota44-indicador". It is True after reading
            ' whenever that element existed, whether its text was true or false.
            Return Me.q050544Nota44indicadorFieldSpecified
        End Get
        Set
            Me.q050544Nota44indicadorFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("Q05-0544-Nota44-lista"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Q05-0544-Nota44-linha", IsNullable:=false)>  _
    Public Property Q050544Nota44lista() As AnexoATypeQ050544Nota44linha()
        Get
            ' Returns the Nota44 rows, taken from the "Q05-0544-Nota44-linha" children of the
            ' "Q05-0544-Nota44-lista" wrapper. Nothing means no wrapper element is written on
            ' output.
            Return Me.q050544Nota44listaField
        End Get
        Set
            ' The setter keeps the array reference passed in, so later changes to its elements
            ' through another variable show up here. Arrays have a fixed size, so to add a row,
            ' build a longer array and assign it back through this property.
            Me.q050544Nota44listaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1405-3-soma")>  _
    Public Property Q050544Nota44A14053soma() As Decimal
        Get
            ' Property names join the element parts without hyphens. For example,
            ' Q050544Nota44A14053soma is the element "Q05-0544-Nota44-A1405-3-soma".
            Return Me.q050544Nota44A14053somaField
        End Get
        Set
            ' Nothing here sums the rows in Q050544Nota44lista, so this total only holds what the
            ' caller or the input supplied.
            Me.q050544Nota44A14053somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14053somaSpecified() As Boolean
        Get
            ' This is the presence flag for the A1405 sum. Leave it False to omit the sum element,
            ' even when the value is 0.
            Return Me.q050544Nota44A14053somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14053somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1406-3-soma")>  _
    Public Property Q050544Nota44A14063soma() As Decimal
        Get
            ' Returns the A1406 sum as stored. It is a separate field from each row's own values.
            Return Me.q050544Nota44A14063somaField
        End Get
        Set
            ' After assigning a value, also set Q050544Nota44A14063somaSpecified to True, or the
            ' sum is dropped on output.
            Me.q050544Nota44A14063somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14063somaSpecified() As Boolean
        Get
            ' This flag is True after reading only if "Q05-0544-Nota44-A1406-3-soma" was present.
            Return Me.q050544Nota44A14063somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14063somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1407-3-soma")>  _
    Public Property Q050544Nota44A14073soma() As Decimal
        Get
            ' Returns the A1407 sum, or 0 when absent. Use the Specified flag rather than
            ' comparing with 0.
            Return Me.q050544Nota44A14073somaField
        End Get
        Set
            Me.q050544Nota44A14073somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14073somaSpecified() As Boolean
        Get
            ' This is the flag that decides whether A1407-3-soma is written out.
            Return Me.q050544Nota44A14073somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14073somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1408-3-soma")>  _
    Public Property Q050544Nota44A14083soma() As Decimal
        Get
            ' Returns the A1408 sum. Its type is Decimal, so amounts such as 1234.56 are held
            ' without the rounding error of binary floating point.
            Return Me.q050544Nota44A14083somaField
        End Get
        Set
            Me.q050544Nota44A14083somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14083somaSpecified() As Boolean
        Get
            ' This is the presence flag for the A1408 sum.
            Return Me.q050544Nota44A14083somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14083somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1409-3-soma")>  _
    Public Property Q050544Nota44A14093soma() As Decimal
        Get
            ' Returns the A1409 sum as last assigned or read.
            Return Me.q050544Nota44A14093somaField
        End Get
        Set
            Me.q050544Nota44A14093somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14093somaSpecified() As Boolean
        Get
            ' This is the presence flag for A1409. A value assigned without setting it is never
            ' serialized.
            Return Me.q050544Nota44A14093somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14093somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1410-3-soma")>  _
    Public Property Q050544Nota44A14103soma() As Decimal
        Get
            ' Returns the A1410 sum. No member in this file validates or recomputes it.
            Return Me.q050544Nota44A14103somaField
        End Get
        Set
            Me.q050544Nota44A14103somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14103somaSpecified() As Boolean
        Get
            ' This is the presence flag for A1410, set to True by the deserializer when the
            ' element appears.
            Return Me.q050544Nota44A14103somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14103somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1411-3-soma")>  _
    Public Property Q050544Nota44A14113soma() As Decimal
        Get
            ' Returns the A1411 sum.
            Return Me.q050544Nota44A14113somaField
        End Get
        Set
            Me.q050544Nota44A14113somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14113somaSpecified() As Boolean
        Get
            ' This is the presence flag for the A1411 sum.
            Return Me.q050544Nota44A14113somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14113somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1412-3-soma")>  _
    Public Property Q050544Nota44A14123soma() As Decimal
        Get
            ' Returns the A1412 sum, or 0 if it is unset.
            Return Me.q050544Nota44A14123somaField
        End Get
        Set
            Me.q050544Nota44A14123somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14123somaSpecified() As Boolean
        Get
            ' This is the presence flag for the A1412 sum.
            Return Me.q050544Nota44A14123somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14123somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1413-3-soma")>  _
    Public Property Q050544Nota44A14133soma() As Decimal
        Get
            ' Returns the A1413 sum.
            Return Me.q050544Nota44A14133somaField
        End Get
        Set
            Me.q050544Nota44A14133somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14133somaSpecified() As Boolean
        Get
            ' This is the presence flag for A1413. False on output means the element is omitted,
            ' not written as 0.
            Return Me.q050544Nota44A14133somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14133somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1414-3-soma")>  _
    Public Property Q050544Nota44A14143soma() As Decimal
        Get
            ' Returns the A1414 sum.
            Return Me.q050544Nota44A14143somaField
        End Get
        Set
            Me.q050544Nota44A14143somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14143somaSpecified() As Boolean
        Get
            ' This is the presence flag for the A1414 sum.
            Return Me.q050544Nota44A14143somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14143somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1415-3-soma")>  _
    Public Property Q050544Nota44A14153soma() As Decimal
        Get
            ' Returns the A1415 sum.
            Return Me.q050544Nota44A14153somaField
        End Get
        Set
            Me.q050544Nota44A14153somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14153somaSpecified() As Boolean
        Get
            ' This is the presence flag for the A1415 sum.
            Return Me.q050544Nota44A14153somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14153somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1416-3-soma")>  _
    Public Property Q050544Nota44A14163soma() As Decimal
        Get
            ' Returns the A1416 sum.
            Return Me.q050544Nota44A14163somaField
        End Get
        Set
            Me.q050544Nota44A14163somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14163somaSpecified() As Boolean
        Get
            ' This is the presence flag for the A1416 sum.
            Return Me.q050544Nota44A14163somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14163somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1417-3-soma")>  _
    Public Property Q050544Nota44A14173soma() As Decimal
        Get
            ' Returns the A1417 sum.
            Return Me.q050544Nota44A14173somaField
        End Get
        Set
            Me.q050544Nota44A14173somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14173somaSpecified() As Boolean
        Get
            ' This is the presence flag for the A1417 sum.
            Return Me.q050544Nota44A14173somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14173somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1418-3-soma")>  _
    Public Property Q050544Nota44A14183soma() As Decimal
        Get
            ' Returns the A1418 sum.
            Return Me.q050544Nota44A14183somaField
        End Get
        Set
            Me.q050544Nota44A14183somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14183somaSpecified() As Boolean
        Get
            ' This is the presence flag for the A1418 sum.
            Return Me.q050544Nota44A14183somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14183somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1419-3-soma")>  _
    Public Property Q050544Nota44A14193soma() As Decimal
        Get
            ' Returns the A1419 sum.
            Return Me.q050544Nota44A14193somaField
        End Get
        Set
            Me.q050544Nota44A14193somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14193somaSpecified() As Boolean
        Get
            ' This is the presence flag for the A1419 sum.
            Return Me.q050544Nota44A14193somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14193somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1420-3-soma")>  _
    Public Property Q050544Nota44A14203soma() As Decimal
        Get
            ' Returns the A1420 sum.
            Return Me.q050544Nota44A14203somaField
        End Get
        Set
            Me.q050544Nota44A14203somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14203somaSpecified() As Boolean
        Get
            ' This is the presence flag for the A1420 sum.
            Return Me.q050544Nota44A14203somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14203somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1421-3-soma")>  _
    Public Property Q050544Nota44A14213soma() As Decimal
        Get
            ' Returns the A1421 sum.
            Return Me.q050544Nota44A14213somaField
        End Get
        Set
            Me.q050544Nota44A14213somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14213somaSpecified() As Boolean
        Get
            ' This is the presence flag for the A1421 sum.
            Return Me.q050544Nota44A14213somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14213somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1422-3-soma")>  _
    Public Property Q050544Nota44A14223soma() As Decimal
        Get
            ' Returns the A1422 sum.
            Return Me.q050544Nota44A14223somaField
        End Get
        Set
            Me.q050544Nota44A14223somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14223somaSpecified() As Boolean
        Get
            ' This is the presence flag for the A1422 sum.
            Return Me.q050544Nota44A14223somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14223somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1423-3-soma")>  _
    Public Property Q050544Nota44A14233soma() As Decimal
        Get
            ' Returns the A1423 sum.
            Return Me.q050544Nota44A14233somaField
        End Get
        Set
            Me.q050544Nota44A14233somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14233somaSpecified() As Boolean
        Get
            ' This is the presence flag for the A1423 sum.
            Return Me.q050544Nota44A14233somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14233somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1424-3-soma")>  _
    Public Property Q050544Nota44A14243soma() As Decimal
        Get
            ' Returns the A1424 sum.
            Return Me.q050544Nota44A14243somaField
        End Get
        Set
            Me.q050544Nota44A14243somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14243somaSpecified() As Boolean
        Get
            ' This is the presence flag for the A1424 sum.
            Return Me.q050544Nota44A14243somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14243somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1425-3-soma")>  _
    Public Property Q050544Nota44A14253soma() As Long
        Get
            ' Unlike the other Nota44 sums, this one is a Long. The element text must be a whole
            ' number such as "1200", and a text like "1200.50" makes deserialization fail.
            Return Me.q050544Nota44A14253somaField
        End Get
        Set
            ' Assigning from a Decimal needs a conversion, and CLng rounds halves to even.
            ' CLng(1200.5D) gives 1200, while CLng(1201.5D) gives 1202.
            Me.q050544Nota44A14253somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14253somaSpecified() As Boolean
        Get
            ' This is the presence flag for the Long A1425 sum. It works the same way as the
            ' Decimal flags.
            Return Me.q050544Nota44A14253somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14253somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1426-3-soma")>  _
    Public Property Q050544Nota44A14263soma() As Decimal
        Get
            ' Returns the A1426 sum, which is back to the Decimal type.
            Return Me.q050544Nota44A14263somaField
        End Get
        Set
            Me.q050544Nota44A14263somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14263somaSpecified() As Boolean
        Get
            ' This is the presence flag for the A1426 sum.
            Return Me.q050544Nota44A14263somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14263somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1427-3-soma")>  _
    Public Property Q050544Nota44A14273soma() As Decimal
        Get
            ' Returns the A1427 sum.
            Return Me.q050544Nota44A14273somaField
        End Get
        Set
            Me.q050544Nota44A14273somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14273somaSpecified() As Boolean
        Get
            ' This is the presence flag for the A1427 sum.
            Return Me.q050544Nota44A14273somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14273somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1428-3-soma")>  _
    Public Property Q050544Nota44A14283soma() As Decimal
        Get
            ' Returns the A1428 sum, the last of the Nota44 totals in this file.
            Return Me.q050544Nota44A14283somaField
        End Get
        Set
            Me.q050544Nota44A14283somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14283somaSpecified() As Boolean
        Get
            ' This is the presence flag for the A1428 sum.
            Return Me.q050544Nota44A14283somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14283somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-comentario")>  _
    Public Property Q050544Nota44comentario() As String
        Get
            ' Returns the Nota44 comment. Nothing omits the element, and an empty string writes it
            ' empty.
            Return Me.q050544Nota44comentarioField
        End Get
        Set
            Me.q050544Nota44comentarioField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-indicador")>  _
    Public Property Q050545Nota45indicador() As Boolean
        Get
            ' Returns the Nota45 indicator. It defaults to False and is paired with
            ' Q050545Nota45indicadorSpecified.
            Return Me.q050545Nota45indicadorField
        End Get
        Set
            Me.q050545Nota45indicadorField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45indicadorSpecified() As Boolean
        Get
            ' The deserializer sets this flag to True when "Q05-0545-Nota45-indicador" is present.
            Return Me.q050545Nota45indicadorFieldSpecified
        End Get
        Set
            Me.q050545Nota45indicadorFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-A1429-1")>  _
    Public Property Q050545Nota45A14291() As Decimal
        Get
            ' The Nota45 amounts come in pairs, with a trailing 1 or 2 in the property name for
            ' the "-1" and "-2" columns. For example, Q050545Nota45A14291 is
            ' "Q05-0545-Nota45-A1429-1".
            Return Me.q050545Nota45A14291Field
        End Get
        Set
            ' This stores the column 1 amount of A1429 only. The column 2 amount is a separate
            ' field with its own flag.
            Me.q050545Nota45A14291Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45A14291Specified() As Boolean
        Get
            ' This is the presence flag for A1429-1. It is independent of A1429-2, so one column
            ' can be written without the other.
            Return Me.q050545Nota45A14291FieldSpecified
        End Get
        Set
            Me.q050545Nota45A14291FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-A1429-2")>  _
    Public Property Q050545Nota45A14292() As Decimal
        Get
            ' Returns the column 2 amount of A1429.
            Return Me.q050545Nota45A14292Field
        End Get
        Set
            Me.q050545Nota45A14292Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45A14292Specified() As Boolean
        Get
            ' This is the presence flag for A1429-2.
            Return Me.q050545Nota45A14292FieldSpecified
        End Get
        Set
            Me.q050545Nota45A14292FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-A1430-1")>  _
    Public Property Q050545Nota45A14301() As Decimal
        Get
            ' Returns the A1430 column 1 amount.
            Return Me.q050545Nota45A14301Field
        End Get
        Set
            Me.q050545Nota45A14301Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45A14301Specified() As Boolean
        Get
            ' This is the presence flag for A1430-1.
            Return Me.q050545Nota45A14301FieldSpecified
        End Get
        Set
            Me.q050545Nota45A14301FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-A1430-2")>  _
    Public Property Q050545Nota45A14302() As Decimal
        Get
            ' Returns the A1430 column 2 amount.
            Return Me.q050545Nota45A14302Field
        End Get
        Set
            Me.q050545Nota45A14302Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45A14302Specified() As Boolean
        Get
            ' This is the presence flag for A1430-2.
            Return Me.q050545Nota45A14302FieldSpecified
        End Get
        Set
            Me.q050545Nota45A14302FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-A1431-1")>  _
    Public Property Q050545Nota45A14311() As Decimal
        Get
            ' Returns the A1431 column 1 amount.
            Return Me.q050545Nota45A14311Field
        End Get
        Set
            Me.q050545Nota45A14311Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45A14311Specified() As Boolean
        Get
            ' This is the presence flag for A1431-1.
            Return Me.q050545Nota45A14311FieldSpecified
        End Get
        Set
            Me.q050545Nota45A14311FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-A1431-2")>  _
    Public Property Q050545Nota45A14312() As Decimal
        Get
            ' Returns the A1431 column 2 amount.
            Return Me.q050545Nota45A14312Field
        End Get
        Set
            Me.q050545Nota45A14312Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45A14312Specified() As Boolean
        Get
            ' This is the presence flag for A1431-2.
            Return Me.q050545Nota45A14312FieldSpecified
        End Get
        Set
            Me.q050545Nota45A14312FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-A1432-1")>  _
    Public Property Q050545Nota45A14321() As Decimal
        Get
            ' Returns the A1432 column 1 amount.
            Return Me.q050545Nota45A14321Field
        End Get
        Set
            Me.q050545Nota45A14321Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45A14321Specified() As Boolean
        Get
            ' This is the presence flag for A1432-1.
            Return Me.q050545Nota45A14321FieldSpecified
        End Get
        Set
            Me.q050545Nota45A14321FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-A1432-2")>  _
    Public Property Q050545Nota45A14322() As Decimal
        Get
            ' Returns the A1432 column 2 amount.
            Return Me.q050545Nota45A14322Field
        End Get
        Set
            Me.q050545Nota45A14322Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45A14322Specified() As Boolean
        Get
            ' This is the presence flag for A1432-2.
            Return Me.q050545Nota45A14322FieldSpecified
        End Get
        Set
            Me.q050545Nota45A14322FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-A1433-1")>  _
    Public Property Q050545Nota45A14331() As Decimal
        Get
            ' Returns the A1433 column 1 amount.
            Return Me.q050545Nota45A14331Field
        End Get
        Set
            Me.q050545Nota45A14331Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45A14331Specified() As Boolean
        Get
            ' This is the presence flag for A1433-1.
            Return Me.q050545Nota45A14331FieldSpecified
        End Get
        Set
            Me.q050545Nota45A14331FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-A1433-2")>  _
    Public Property Q050545Nota45A14332() As Decimal
        Get
            ' Returns the A1433 column 2 amount.
            Return Me.q050545Nota45A14332Field
        End Get
        Set
            Me.q050545Nota45A14332Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45A14332Specified() As Boolean
        Get
            ' This is the presence flag for A1433-2.
            Return Me.q050545Nota45A14332FieldSpecified
        End Get
        Set
            Me.q050545Nota45A14332FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-A1434-1")>  _
    Public Property Q050545Nota45A14341() As Decimal
        Get
            ' Returns the A1434 column 1 amount.
            Return Me.q050545Nota45A14341Field
        End Get
        Set
            Me.q050545Nota45A14341Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45A14341Specified() As Boolean
        Get
            ' This is the presence flag for A1434-1.
            Return Me.q050545Nota45A14341FieldSpecified
        End Get
        Set
            Me.q050545Nota45A14341FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-A1434-2")>  _
    Public Property Q050545Nota45A14342() As Decimal
        Get
            ' Returns the A1434 column 2 amount.
            Return Me.q050545Nota45A14342Field
        End Get
        Set
            Me.q050545Nota45A14342Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45A14342Specified() As Boolean
        Get
            ' This is the presence flag for A1434-2.
            Return Me.q050545Nota45A14342FieldSpecified
        End Get
        Set
            Me.q050545Nota45A14342FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-A1435-1")>  _
    Public Property Q050545Nota45A14351() As Decimal
        Get
            ' Returns the A1435 column 1 amount.
            Return Me.q050545Nota45A14351Field
        End Get
        Set
            Me.q050545Nota45A14351Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45A14351Specified() As Boolean
        Get
            ' This is the presence flag for A1435-1.
            Return Me.q050545Nota45A14351FieldSpecified
        End Get
        Set
            Me.q050545Nota45A14351FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-A1435-2")>  _
    Public Property Q050545Nota45A14352() As Decimal
        Get
            ' Returns the A1435 column 2 amount.
            Return Me.q050545Nota45A14352Field
        End Get
        Set
            Me.q050545Nota45A14352Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45A14352Specified() As Boolean
        Get
            ' This is the presence flag for A1435-2.
            Return Me.q050545Nota45A14352FieldSpecified
        End Get
        Set
            Me.q050545Nota45A14352FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-A1436-1")>  _
    Public Property Q050545Nota45A14361() As Decimal
        Get
            ' Returns the A1436 column 1 amount.
            Return Me.q050545Nota45A14361Field
        End Get
        Set
            Me.q050545Nota45A14361Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45A14361Specified() As Boolean
        Get
            ' This is the presence flag for A1436-1.
            Return Me.q050545Nota45A14361FieldSpecified
        End Get
        Set
            Me.q050545Nota45A14361FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-A1436-2")>  _
    Public Property Q050545Nota45A14362() As Decimal
        Get
            ' Returns the A1436 column 2 amount.
            Return Me.q050545Nota45A14362Field
        End Get
        Set
            Me.q050545Nota45A14362Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45A14362Specified() As Boolean
        Get
            ' This is the presence flag for A1436-2.
            Return Me.q050545Nota45A14362FieldSpecified
        End Get
        Set
            Me.q050545Nota45A14362FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-A1437-1")>  _
    Public Property Q050545Nota45A14371() As Decimal
        Get
            ' Returns the A1437 column 1 amount.
            Return Me.q050545Nota45A14371Field
        End Get
        Set
            Me.q050545Nota45A14371Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45A14371Specified() As Boolean
        Get
            ' This is the presence flag for A1437-1.
            Return Me.q050545Nota45A14371FieldSpecified
        End Get
        Set
            Me.q050545Nota45A14371FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-A1437-2")>  _
    Public Property Q050545Nota45A14372() As Decimal
        Get
            ' Returns the A1437 column 2 amount.
            Return Me.q050545Nota45A14372Field
        End Get
        Set
            Me.q050545Nota45A14372Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45A14372Specified() As Boolean
        Get
            ' This is the presence flag for A1437-2.
            Return Me.q050545Nota45A14372FieldSpecified
        End Get
        Set
            Me.q050545Nota45A14372FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-A1438-1-soma")>  _
    Public Property Q050545Nota45A14381soma() As Decimal
        Get
            ' Returns the stored column 1 sum. Nothing here adds up A1429-1 to A1437-1, so a
            ' caller that changes those amounts must assign this sum itself.
            Return Me.q050545Nota45A14381somaField
        End Get
        Set
            ' Setting this does not set Q050545Nota45A14381somaSpecified. Without that flag, the
            ' sum is not written.
            Me.q050545Nota45A14381somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45A14381somaSpecified() As Boolean
        Get
            ' This is the presence flag for "Q05-0545-Nota45-A1438-1-soma".
            Return Me.q050545Nota45A14381somaFieldSpecified
        End Get
        Set
            Me.q050545Nota45A14381somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-A1438-2-soma")>  _
    Public Property Q050545Nota45A14382soma() As Decimal
        Get
            ' Returns the stored column 2 sum. Like the column 1 sum, it is held as given and not
            ' derived from the column 2 amounts.
            Return Me.q050545Nota45A14382somaField
        End Get
        Set
            Me.q050545Nota45A14382somaField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45A14382somaSpecified() As Boolean
        Get
            ' This is the presence flag for "Q05-0545-Nota45-A1438-2-soma".
            Return Me.q050545Nota45A14382somaFieldSpecified
        End Get
        Set
            Me.q050545Nota45A14382somaFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-A1439-1")>  _
    Public Property Q050545Nota45A14391() As Decimal
        Get
            ' Returns the A1439 column 1 amount. It sits after the sums in this file, but is
            ' otherwise handled like the A1429 to A1437 pairs.
            Return Me.q050545Nota45A14391Field
        End Get
        Set
            Me.q050545Nota45A14391Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45A14391Specified() As Boolean
        Get
            ' This is the presence flag for A1439-1.
            Return Me.q050545Nota45A14391FieldSpecified
        End Get
        Set
            Me.q050545Nota45A14391FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-A1439-2")>  _
    Public Property Q050545Nota45A14392() As Decimal
        Get
            ' Returns the A1439 column 2 amount.
            Return Me.q050545Nota45A14392Field
        End Get
        Set
            Me.q050545Nota45A14392Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45A14392Specified() As Boolean
        Get
            ' This is the presence flag for A1439-2.
            Return Me.q050545Nota45A14392FieldSpecified
        End Get
        Set
            Me.q050545Nota45A14392FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-A1440-1")>  _
    Public Property Q050545Nota45A14401() As Decimal
        Get
            ' Returns the A1440 column 1 amount.
            Return Me.q050545Nota45A14401Field
        End Get
        Set
            Me.q050545Nota45A14401Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45A14401Specified() As Boolean
        Get
            ' This is the presence flag for A1440-1.
            Return Me.q050545Nota45A14401FieldSpecified
        End Get
        Set
            Me.q050545Nota45A14401FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-A1440-2")>  _
    Public Property Q050545Nota45A14402() As Decimal
        Get
            ' Returns the A1440 column 2 amount.
            Return Me.q050545Nota45A14402Field
        End Get
        Set
            Me.q050545Nota45A14402Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45A14402Specified() As Boolean
        Get
            ' This is the presence flag for A1440-2.
            Return Me.q050545Nota45A14402FieldSpecified
        End Get
        Set
            Me.q050545Nota45A14402FieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0545-Nota45-A1441-1")>  _
    Public Property Q050545Nota45A14411() As Decimal
        Get
            ' Returns the A1441 column 1 amount, which is 0 when unset. Check
            ' Q050545Nota45A14411Specified before treating 0 as a real value.
            Return Me.q050545Nota45A14411Field
        End Get
        Set
            ' This stores the A1441-1 amount. It is written only after the matching flag is also
            ' set to True.
            Me.q050545Nota45A14411Field = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050545Nota45A14411Specified() As Boolean
        Get
            ' This is the presence flag for "Q05-0545-Nota45-A1441-1". It is True after reading
            ' only if that element was present.
            Return Me.q050545Nota45A14411FieldSpecified
        End Get
        Set
            ' Clearing this flag omits A1441-1 from the next serialization, while keeping the
            ' stored amount readable.
            Me.q050545Nota45A14411FieldSpecified = Value
        End Set
    End Property
    
End Class
