' Holds one block of values that XmlSerializer reads from and writes to XML: whole-number entries
' under Q05-0507-Nota7, yes/no indicators and free-text comments for Nota7 to Nota10, and four
' groups of decimal entries, A1467 to A1470, under Nota10. Each value property maps to the element
' named in its XmlElementAttribute. Every value except the three comment strings has a companion
' ...Specified Boolean. By XmlSerializer's naming convention, that flag decides whether the
' element is written, and it is set to True when the element is found on read. The accessors only
' move values to and from backing fields and compute, check or derive nothing, so a caller that
' fills a value must also raise its flag or the element is dropped.
Partial Public Class AnexoAType

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0507-Nota7-A0418")> _
    Public Property Q050507Nota7A0418() As Integer
        Get
            ' Returns the stored number unchanged. When the element was absent on read, this is
            ' Integer's default of 0, so a 0 here can mean a written zero or no element at all,
            ' and only Q050507Nota7A0418Specified tells the two apart.
            Return Me.q050507Nota7A0418Field
        End Get
        Set(ByVal value As Integer)
            ' Stores the number only and leaves Q050507Nota7A0418Specified as it was. If you
            ' assign 42 and then serialize with the flag still False, the element is left out of
            ' the output.
            Me.q050507Nota7A0418Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050507Nota7A0418Specified() As Boolean
        Get
            ' XmlSerializer pairs this flag with its value by the name pattern of the value's
            ' property name followed by "Specified". If either name is renamed, the pairing is
            ' lost and the value element is then written every time, even when it was never
            ' supplied.
            Return Me.q050507Nota7A0418FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting True while the value is still 0 writes an element holding 0. Setting False
            ' hides the element on write but keeps the stored number, so switching back to True
            ' makes the same number reappear.
            Me.q050507Nota7A0418FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0507-Nota7-A0419")> _
    Public Property Q050507Nota7A0419() As Integer
        Get
            ' The name in the XML comes from the attribute string "Q05-0507-Nota7-A0419", not from
            ' the property name. Editing that string changes the document format and breaks
            ' reading existing files, while renaming the property alone does not.
            Return Me.q050507Nota7A0419Field
        End Get
        Set(ByVal value As Integer)
            ' Integer maps to a 32-bit XML number. On read, a value beyond 2,147,483,647, such as
            ' 3000000000, makes deserialization throw rather than wrap around. The Long entries
            ' from A0426 onward accept numbers that size.
            Me.q050507Nota7A0419Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050507Nota7A0419Specified() As Boolean
        Get
            ' XmlIgnoreAttribute keeps the flag itself out of the XML. It lives only in memory and
            ' is rebuilt on each read from whether the element was present.
            Return Me.q050507Nota7A0419FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050507Nota7A0419FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0507-Nota7-A0420")> _
    Public Property Q050507Nota7A0420() As Integer
        Get
            ' Nothing restricts the sign, so a stored -5 is returned as -5 and written as "-5".
            Return Me.q050507Nota7A0420Field
        End Get
        Set(ByVal value As Integer)
            ' There is no range check and no change notification; the assignment is the whole
            ' effect of the setter.
            Me.q050507Nota7A0420Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050507Nota7A0420Specified() As Boolean
        Get
            Return Me.q050507Nota7A0420FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The flag and the number can be changed in any order. Only their combined state at
            ' the moment of serialization decides the output.
            Me.q050507Nota7A0420FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0507-Nota7-A0421")> _
    Public Property Q050507Nota7A0421() As Integer
        Get
            ' This entry uses the same default-zero rule on read as A0418.
            Return Me.q050507Nota7A0421Field
        End Get
        Set(ByVal value As Integer)
            Me.q050507Nota7A0421Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050507Nota7A0421Specified() As Boolean
        Get
            Return Me.q050507Nota7A0421FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050507Nota7A0421FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0507-Nota7-A0422")> _
    Public Property Q050507Nota7A0422() As Integer
        Get
            Return Me.q050507Nota7A0422Field
        End Get
        Set(ByVal value As Integer)
            ' A value read from XML is set through this setter during deserialization, so any
            ' logic added here also runs while a document is being loaded.
            Me.q050507Nota7A0422Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050507Nota7A0422Specified() As Boolean
        Get
            Return Me.q050507Nota7A0422FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Clearing this flag before saving is the only way, within this class, to drop the
            ' A0422 element from the output while keeping its number in memory.
            Me.q050507Nota7A0422FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0507-Nota7-A0423")> _
    Public Property Q050507Nota7A0423() As Integer
        Get
            ' An element that is present but empty or non-numeric on read cannot be parsed as
            ' Integer, and deserialization fails for the whole document.
            Return Me.q050507Nota7A0423Field
        End Get
        Set(ByVal value As Integer)
            Me.q050507Nota7A0423Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050507Nota7A0423Specified() As Boolean
        Get
            Return Me.q050507Nota7A0423FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050507Nota7A0423FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0507-Nota7-A0424")> _
    Public Property Q050507Nota7A0424() As Integer
        Get
            ' The getter has no side effect, so reading it does not mark the value as specified.
            Return Me.q050507Nota7A0424Field
        End Get
        Set(ByVal value As Integer)
            Me.q050507Nota7A0424Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050507Nota7A0424Specified() As Boolean
        Get
            Return Me.q050507Nota7A0424FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050507Nota7A0424FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0507-Nota7-A0425")> _
    Public Property Q050507Nota7A0425() As Integer
        Get
            ' A0425 is the last Integer entry in this first run. From A0426 to A0430 the type is
            ' Long, so copying a Long from there into an Integer entry needs a conversion, and
            ' CInt throws OverflowException for values above 2,147,483,647.
            Return Me.q050507Nota7A0425Field
        End Get
        Set(ByVal value As Integer)
            Me.q050507Nota7A0425Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050507Nota7A0425Specified() As Boolean
        Get
            ' Read back after deserialization, this is True only if the A0425 element appeared in
            ' the input.
            Return Me.q050507Nota7A0425FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050507Nota7A0425FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0507-Nota7-A0426")> _
    Public Property Q050507Nota7A0426() As Long
        Get
            ' Long maps to a 64-bit XML number, covering up to 9,223,372,036,854,775,807. A value
            ' of 3000000000 that would not fit the Integer entries above is held here without
            ' loss.
            Return Me.q050507Nota7A0426Field
        End Get
        Set(ByVal value As Long)
            ' Any value assigned here is kept exactly, because nothing in the setter narrows it to
            ' Integer.
            Me.q050507Nota7A0426Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050507Nota7A0426Specified() As Boolean
        Get
            ' This flag gates the A0426 element the same way the Integer flags do; the wider type
            ' of the value makes no difference to how it is paired.
            Return Me.q050507Nota7A0426FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050507Nota7A0426FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0507-Nota7-A0427")> _
    Public Property Q050507Nota7A0427() As Long
        Get
            Return Me.q050507Nota7A0427Field
        End Get
        Set(ByVal value As Long)
            ' Like the other setters, this one does not touch A0427's flag, so a bulk copy of
            ' values must copy the flags as well or the elements vanish on save.
            Me.q050507Nota7A0427Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050507Nota7A0427Specified() As Boolean
        Get
            Return Me.q050507Nota7A0427FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050507Nota7A0427FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0507-Nota7-A0428")> _
    Public Property Q050507Nota7A0428() As Long
        Get
            ' Its default is 0L when the element is absent; the Specified flag again separates a
            ' written zero from a missing element.
            Return Me.q050507Nota7A0428Field
        End Get
        Set(ByVal value As Long)
            Me.q050507Nota7A0428Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050507Nota7A0428Specified() As Boolean
        Get
            Return Me.q050507Nota7A0428FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050507Nota7A0428FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0507-Nota7-A0429")> _
    Public Property Q050507Nota7A0429() As Long
        Get
            ' Being Long, this entry is read as a 64-bit number, so input in the range above
            ' Integer's limit, such as 2147483648, succeeds here.
            Return Me.q050507Nota7A0429Field
        End Get
        Set(ByVal value As Long)
            Me.q050507Nota7A0429Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050507Nota7A0429Specified() As Boolean
        Get
            Return Me.q050507Nota7A0429FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050507Nota7A0429FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0507-Nota7-A0430")> _
    Public Property Q050507Nota7A0430() As Long
        Get
            ' A0430 closes the first Long run. The next entry in this class jumps to A1508, and
            ' XmlSerializer matches elements only by their exact attribute names.
            Return Me.q050507Nota7A0430Field
        End Get
        Set(ByVal value As Long)
            Me.q050507Nota7A0430Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050507Nota7A0430Specified() As Boolean
        Get
            ' True after a read only when "Q05-0507-Nota7-A0430" was present in the input.
            Return Me.q050507Nota7A0430FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050507Nota7A0430FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0507-Nota7-A1508")> _
    Public Property Q050507Nota7A1508() As Integer
        Get
            ' The type switches back to Integer for A1508 to A1510, so values above 2,147,483,647
            ' fail on read again for these three.
            Return Me.q050507Nota7A1508Field
        End Get
        Set(ByVal value As Integer)
            ' No link to A0418 to A0430 is enforced; each Nota7 number is stored independently of
            ' the others.
            Me.q050507Nota7A1508Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050507Nota7A1508Specified() As Boolean
        Get
            Return Me.q050507Nota7A1508FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050507Nota7A1508FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0507-Nota7-A1509")> _
    Public Property Q050507Nota7A1509() As Integer
        Get
            ' This has the same 32-bit range and default of 0 as A1508.
            Return Me.q050507Nota7A1509Field
        End Get
        Set(ByVal value As Integer)
            Me.q050507Nota7A1509Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050507Nota7A1509Specified() As Boolean
        Get
            Return Me.q050507Nota7A1509FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050507Nota7A1509FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0507-Nota7-A1510")> _
    Public Property Q050507Nota7A1510() As Integer
        Get
            ' A1510 is the last Integer entry. A1511 to A1513, which follow, are Long.
            Return Me.q050507Nota7A1510Field
        End Get
        Set(ByVal value As Integer)
            Me.q050507Nota7A1510Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050507Nota7A1510Specified() As Boolean
        Get
            ' This gates the A1510 element only; the flags for neighbouring entries stay
            ' independent.
            Return Me.q050507Nota7A1510FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050507Nota7A1510FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0507-Nota7-A1511")> _
    Public Property Q050507Nota7A1511() As Long
        Get
            ' A1511 uses the 64-bit range, so a number such as 5000000000 is read and written
            ' intact.
            Return Me.q050507Nota7A1511Field
        End Get
        Set(ByVal value As Long)
            Me.q050507Nota7A1511Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050507Nota7A1511Specified() As Boolean
        Get
            Return Me.q050507Nota7A1511FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050507Nota7A1511FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0507-Nota7-A1512")> _
    Public Property Q050507Nota7A1512() As Long
        Get
            ' Returns 0L when the element was missing; check Q050507Nota7A1512Specified before
            ' treating the 0 as a real value.
            Return Me.q050507Nota7A1512Field
        End Get
        Set(ByVal value As Long)
            Me.q050507Nota7A1512Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050507Nota7A1512Specified() As Boolean
        Get
            Return Me.q050507Nota7A1512FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050507Nota7A1512FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0507-Nota7-A1513")> _
    Public Property Q050507Nota7A1513() As Long
        Get
            ' A1513 is the last numeric entry in the Nota7 group; after it come the group's
            ' comment text and then Nota8.
            Return Me.q050507Nota7A1513Field
        End Get
        Set(ByVal value As Long)
            Me.q050507Nota7A1513Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050507Nota7A1513Specified() As Boolean
        Get
            ' Setting False here removes only the A1513 element, not the rest of the Nota7 block.
            Return Me.q050507Nota7A1513FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050507Nota7A1513FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0507-Nota7-comentario")> _
    Public Property Q050507Nota7comentario() As String
        Get
            ' Returns Nothing when the element was absent on read, and an empty string when it was
            ' present but empty, so Nothing and "" tell a missing comment from a blank one.
            Return Me.q050507Nota7comentarioField
        End Get
        Set(ByVal value As String)
            ' This string has no Specified partner: Nothing omits the element, and any other
            ' string, including "", is written. Characters such as < and & are escaped by the
            ' serializer, so callers pass raw text.
            Me.q050507Nota7comentarioField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0508-Nota8-indicador")> _
    Public Property Q050508Nota8indicador() As Boolean
        Get
            ' Its default is False, so an absent element and an explicit false read back the same
            ' here; Q050508Nota8indicadorSpecified separates them.
            Return Me.q050508Nota8indicadorField
        End Get
        Set(ByVal value As Boolean)
            ' On write the serializer emits "true" or "false". On read it also accepts "1" and
            ' "0", so "1" in the input arrives here as True.
            Me.q050508Nota8indicadorField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050508Nota8indicadorSpecified() As Boolean
        Get
            ' Without this flag set to True, a True indicator is still left out of the output.
            Return Me.q050508Nota8indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The flag is separate from the comment: Q050508Nota8comentario is written whenever it
            ' is not Nothing, whatever this flag holds.
            Me.q050508Nota8indicadorFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0508-Nota8-comentario")> _
    Public Property Q050508Nota8comentario() As String
        Get
            ' This has the same Nothing-versus-empty rule as the Nota7 comment; nothing ties the
            ' text to the Nota8 indicator value.
            Return Me.q050508Nota8comentarioField
        End Get
        Set(ByVal value As String)
            Me.q050508Nota8comentarioField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0509-Nota9-indicador")> _
    Public Property Q050509Nota9indicador() As Boolean
        Get
            ' Nota9 repeats the Nota8 pattern of a Boolean defaulting to False with its own
            ' presence flag.
            Return Me.q050509Nota9indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q050509Nota9indicadorField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050509Nota9indicadorSpecified() As Boolean
        Get
            Return Me.q050509Nota9indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set True to write the indicator even when it is False, since False and absent are
            ' otherwise the same in memory.
            Me.q050509Nota9indicadorFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0509-Nota9-comentario")> _
    Public Property Q050509Nota9comentario() As String
        Get
            ' The string is returned exactly as read, with no trimming of whitespace.
            Return Me.q050509Nota9comentarioField
        End Get
        Set(ByVal value As String)
            Me.q050509Nota9comentarioField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-indicador")> _
    Public Property Q050510Nota10indicador() As Boolean
        Get
            ' Nothing here links this indicator to the Nota10 decimal groups below. A False value
            ' neither clears nor hides A1467 to A1470, which are each gated only by their own
            ' flags.
            Return Me.q050510Nota10indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10indicadorField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10indicadorSpecified() As Boolean
        Get
            Return Me.q050510Nota10indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' This controls only the "Q05-0510-Nota10-indicador" element.
            Me.q050510Nota10indicadorFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1467-1")> _
    Public Property Q050510Nota10A14671() As Decimal
        Get
            ' Its default is 0D when the element is absent.
            Return Me.q050510Nota10A14671Field
        End Get
        Set(ByVal value As Decimal)
            ' Decimal keeps its scale, so 12.50 and 12.5 compare equal but are written as "12.50"
            ' and "12.5". The serializer uses invariant formatting with a dot separator,
            ' regardless of the thread's culture.
            Me.q050510Nota10A14671Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14671Specified() As Boolean
        Get
            ' This is the first of the A1467 flags; each entry from -1 to -10 has its own.
            Return Me.q050510Nota10A14671FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14671FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1467-2")> _
    Public Property Q050510Nota10A14672() As Decimal
        Get
            ' An input written with a comma as decimal separator, such as "3,5", is not read as
            ' 3.5; the element must use a dot.
            Return Me.q050510Nota10A14672Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14672Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14672Specified() As Boolean
        Get
            Return Me.q050510Nota10A14672FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14672FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1467-3")> _
    Public Property Q050510Nota10A14673() As Decimal
        Get
            ' No rounding or limit on decimal places is applied in these accessors; the value
            ' passes through with the precision Decimal holds.
            Return Me.q050510Nota10A14673Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14673Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14673Specified() As Boolean
        Get
            Return Me.q050510Nota10A14673FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14673FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1467-4")> _
    Public Property Q050510Nota10A14674() As Decimal
        Get
            ' Negative amounts such as -100.25 are stored and written unchanged.
            Return Me.q050510Nota10A14674Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14674Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14674Specified() As Boolean
        Get
            Return Me.q050510Nota10A14674FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14674FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1467-5")> _
    Public Property Q050510Nota10A14675() As Decimal
        Get
            ' This has the same 0D default and flag rule as A1467-1.
            Return Me.q050510Nota10A14675Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14675Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14675Specified() As Boolean
        Get
            Return Me.q050510Nota10A14675FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14675FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1467-6")> _
    Public Property Q050510Nota10A14676() As Decimal
        Get
            ' Each accessor is independent, so assigning entries -1 to -8 does not update the
            ' -9-soma entry.
            Return Me.q050510Nota10A14676Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14676Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14676Specified() As Boolean
        Get
            Return Me.q050510Nota10A14676FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14676FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1467-7")> _
    Public Property Q050510Nota10A14677() As Decimal
        Get
            ' A1467-7 is stored on its own and does not touch any soma field.
            Return Me.q050510Nota10A14677Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14677Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14677Specified() As Boolean
        Get
            Return Me.q050510Nota10A14677FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14677FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1467-8")> _
    Public Property Q050510Nota10A14678() As Decimal
        Get
            ' A1467-8 is the last plain entry before the soma element of this group.
            Return Me.q050510Nota10A14678Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14678Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14678Specified() As Boolean
        Get
            ' True after a read only if "Q05-0510-Nota10-A1467-8" was in the input.
            Return Me.q050510Nota10A14678FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14678FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1467-9-soma")> _
    Public Property Q050510Nota10A14679soma() As Decimal
        Get
            ' Returns the stored value only and is not computed from A1467-1 to A1467-8. With
            ' entries of 10.00 and 5.25 and this field left unset, the getter gives 0.
            Return Me.q050510Nota10A14679somaField
        End Get
        Set(ByVal value As Decimal)
            ' Whoever produces the total must compute it, assign it here, and set
            ' Q050510Nota10A14679somaSpecified to True. Otherwise no "-9-soma" element is written.
            Me.q050510Nota10A14679somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14679somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A14679somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' A soma value read from a file is kept as given; it is not checked against the
            ' entries it follows.
            Me.q050510Nota10A14679somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1467-10")> _
    Public Property Q050510Nota10A146710() As Decimal
        Get
            ' The element "A1467-10" follows "A1467-9-soma". Removing hyphens turns "-1" and "-10"
            ' into property suffixes 1 and 10, so Q050510Nota10A14671 and Q050510Nota10A146710
            ' differ only by a trailing 0.
            Return Me.q050510Nota10A146710Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A146710Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A146710Specified() As Boolean
        Get
            Return Me.q050510Nota10A146710FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' This is the last flag of the A1467 group, which holds ten elements in all.
            Me.q050510Nota10A146710FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1468-1")> _
    Public Property Q050510Nota10A14681() As Decimal
        Get
            ' The A1468 group starts here with the same layout as A1467: entries -1 to -8, then
            ' -9-soma, then -10.
            Return Me.q050510Nota10A14681Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14681Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14681Specified() As Boolean
        Get
            Return Me.q050510Nota10A14681FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14681FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1468-2")> _
    Public Property Q050510Nota10A14682() As Decimal
        Get
            ' A Decimal element holding a non-numeric value fails deserialization.
            Return Me.q050510Nota10A14682Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14682Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14682Specified() As Boolean
        Get
            Return Me.q050510Nota10A14682FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14682FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1468-3")> _
    Public Property Q050510Nota10A14683() As Decimal
        Get
            ' This is stored independently of the A1467 entry with the same position number.
            Return Me.q050510Nota10A14683Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14683Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14683Specified() As Boolean
        Get
            Return Me.q050510Nota10A14683FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14683FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1468-4")> _
    Public Property Q050510Nota10A14684() As Decimal
        Get
            ' This has the same 0D default and flag rule as A1467-1.
            Return Me.q050510Nota10A14684Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14684Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14684Specified() As Boolean
        Get
            Return Me.q050510Nota10A14684FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14684FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1468-5")> _
    Public Property Q050510Nota10A14685() As Decimal
        Get
            ' Values are kept with the scale they were assigned, so 7.000 stays 7.000.
            Return Me.q050510Nota10A14685Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14685Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14685Specified() As Boolean
        Get
            Return Me.q050510Nota10A14685FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14685FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1468-6")> _
    Public Property Q050510Nota10A14686() As Decimal
        Get
            ' Assigning this entry leaves the A1468 soma entry unchanged.
            Return Me.q050510Nota10A14686Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14686Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14686Specified() As Boolean
        Get
            Return Me.q050510Nota10A14686FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14686FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1468-7")> _
    Public Property Q050510Nota10A14687() As Decimal
        Get
            ' This returns the stored value directly, with no rounding.
            Return Me.q050510Nota10A14687Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14687Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14687Specified() As Boolean
        Get
            Return Me.q050510Nota10A14687FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14687FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1468-8")> _
    Public Property Q050510Nota10A14688() As Decimal
        Get
            ' A1468-8 is the last plain entry before this group's soma element.
            Return Me.q050510Nota10A14688Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14688Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14688Specified() As Boolean
        Get
            Return Me.q050510Nota10A14688FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14688FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1468-9-soma")> _
    Public Property Q050510Nota10A14689soma() As Decimal
        Get
            ' Stored, not summed. Entries 1.5 and 2.5 with this field at 0 still return 0.
            Return Me.q050510Nota10A14689somaField
        End Get
        Set(ByVal value As Decimal)
            ' The caller must assign the group total and set its flag for the "A1468-9-soma"
            ' element to appear.
            Me.q050510Nota10A14689somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14689somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A14689somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14689somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1468-10")> _
    Public Property Q050510Nota10A146810() As Decimal
        Get
            ' This maps to "A1468-10"; note the property name Q050510Nota10A146810 against
            ' Q050510Nota10A14681 for "-1".
            Return Me.q050510Nota10A146810Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A146810Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A146810Specified() As Boolean
        Get
            Return Me.q050510Nota10A146810FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A146810FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1469-1")> _
    Public Property Q050510Nota10A14691() As Decimal
        Get
            ' The A1469 group starts here with the same ten-element layout.
            Return Me.q050510Nota10A14691Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14691Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14691Specified() As Boolean
        Get
            Return Me.q050510Nota10A14691FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14691FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1469-2")> _
    Public Property Q050510Nota10A14692() As Decimal
        Get
            ' This has the same 0D default and flag rule as A1467-1.
            Return Me.q050510Nota10A14692Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14692Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14692Specified() As Boolean
        Get
            Return Me.q050510Nota10A14692FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14692FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1469-3")> _
    Public Property Q050510Nota10A14693() As Decimal
        Get
            Return Me.q050510Nota10A14693Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14693Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14693Specified() As Boolean
        Get
            Return Me.q050510Nota10A14693FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14693FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1469-4")> _
    Public Property Q050510Nota10A14694() As Decimal
        Get
            ' No value crosses between groups; each A1469 entry has its own backing field.
            Return Me.q050510Nota10A14694Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14694Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14694Specified() As Boolean
        Get
            Return Me.q050510Nota10A14694FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14694FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1469-5")> _
    Public Property Q050510Nota10A14695() As Decimal
        Get
            Return Me.q050510Nota10A14695Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14695Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14695Specified() As Boolean
        Get
            Return Me.q050510Nota10A14695FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14695FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1469-6")> _
    Public Property Q050510Nota10A14696() As Decimal
        Get
            ' Assigning here does not raise Q050510Nota10A14696Specified.
            Return Me.q050510Nota10A14696Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14696Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14696Specified() As Boolean
        Get
            Return Me.q050510Nota10A14696FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14696FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1469-7")> _
    Public Property Q050510Nota10A14697() As Decimal
        Get
            Return Me.q050510Nota10A14697Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14697Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14697Specified() As Boolean
        Get
            Return Me.q050510Nota10A14697FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14697FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1469-8")> _
    Public Property Q050510Nota10A14698() As Decimal
        Get
            ' A1469-8 is the last plain entry before the A1469 soma element.
            Return Me.q050510Nota10A14698Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14698Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14698Specified() As Boolean
        Get
            Return Me.q050510Nota10A14698FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14698FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1469-9-soma")> _
    Public Property Q050510Nota10A14699soma() As Decimal
        Get
            ' Returns whatever was assigned or read and is never derived from A1469-1 to A1469-8.
            Return Me.q050510Nota10A14699somaField
        End Get
        Set(ByVal value As Decimal)
            ' The total must be computed and assigned by the caller, along with setting the flag,
            ' for the element to be written.
            Me.q050510Nota10A14699somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14699somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A14699somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14699somaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1469-10")> _
    Public Property Q050510Nota10A146910() As Decimal
        Get
            ' This maps to "A1469-10", the last element of this group.
            Return Me.q050510Nota10A146910Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A146910Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A146910Specified() As Boolean
        Get
            Return Me.q050510Nota10A146910FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A146910FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1470-1")> _
    Public Property Q050510Nota10A14701() As Decimal
        Get
            ' The A1470 group starts here; entries -1 to -8 follow the same pattern as the earlier
            ' groups.
            Return Me.q050510Nota10A14701Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14701Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14701Specified() As Boolean
        Get
            Return Me.q050510Nota10A14701FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14701FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1470-2")> _
    Public Property Q050510Nota10A14702() As Decimal
        Get
            Return Me.q050510Nota10A14702Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14702Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14702Specified() As Boolean
        Get
            Return Me.q050510Nota10A14702FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14702FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1470-3")> _
    Public Property Q050510Nota10A14703() As Decimal
        Get
            ' This has the same 0D default and flag rule as A1467-1.
            Return Me.q050510Nota10A14703Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14703Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14703Specified() As Boolean
        Get
            Return Me.q050510Nota10A14703FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14703FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1470-4")> _
    Public Property Q050510Nota10A14704() As Decimal
        Get
            Return Me.q050510Nota10A14704Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14704Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14704Specified() As Boolean
        Get
            Return Me.q050510Nota10A14704FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14704FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1470-5")> _
    Public Property Q050510Nota10A14705() As Decimal
        Get
            ' Stored alone; nothing recomputes the A1470 soma entry from it.
            Return Me.q050510Nota10A14705Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14705Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14705Specified() As Boolean
        Get
            Return Me.q050510Nota10A14705FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14705FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1470-6")> _
    Public Property Q050510Nota10A14706() As Decimal
        Get
            Return Me.q050510Nota10A14706Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14706Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14706Specified() As Boolean
        Get
            Return Me.q050510Nota10A14706FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14706FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1470-7")> _
    Public Property Q050510Nota10A14707() As Decimal
        Get
            ' The dot-separated invariant format applies on both write and read.
            Return Me.q050510Nota10A14707Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14707Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14707Specified() As Boolean
        Get
            Return Me.q050510Nota10A14707FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14707FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1470-8")> _
    Public Property Q050510Nota10A14708() As Decimal
        Get
            ' A1470-8 is the last plain entry of this group.
            Return Me.q050510Nota10A14708Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050510Nota10A14708Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14708Specified() As Boolean
        Get
            Return Me.q050510Nota10A14708FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050510Nota10A14708FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0510-Nota10-A1470-9-soma")> _
    Public Property Q050510Nota10A14709soma() As Decimal
        Get
            ' Unlike the other three groups, A1470 has no "-10" element, so the group ends at this
            ' soma entry. Like the others, it is stored as assigned and not computed.
            Return Me.q050510Nota10A14709somaField
        End Get
        Set(ByVal value As Decimal)
            ' Assign the total and set the flag below, or "Q05-0510-Nota10-A1470-9-soma" is left
            ' out of the output.
            Me.q050510Nota10A14709somaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050510Nota10A14709somaSpecified() As Boolean
        Get
            Return Me.q050510Nota10A14709somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' This is the last flag in the class; it gates only the A1470 soma element.
            Me.q050510Nota10A14709somaFieldSpecified = value
        End Set
    End Property

End Class
