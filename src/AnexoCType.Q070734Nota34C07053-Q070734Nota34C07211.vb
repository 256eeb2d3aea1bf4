' Holds one run of numeric cells of AnexoCType for XmlSerializer. Each cell is a Decimal property
' paired with a Boolean Specified property, both over backing fields. XmlElementAttribute fixes
' each XML element name, such as Q07-0734-Nota34-C0709-2, and the property name is that text with
' its hyphens dropped, so renaming a property leaves the XML unchanged. On writing, XmlSerializer
' emits a cell's element only while its Specified flag is True; on reading, it stores the parsed
' number and sets the flag to True for each element it finds. Callers filling a cell in code must
' set both the value and its flag, in either order, because the accessors only store and return
' and do no rounding, range check or validation.
Option Strict Off
Option Explicit On

Partial Public Class AnexoCType

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07053Specified() As Boolean
        Get
            ' XmlSerializer reads this before writing the value element paired with this flag; a
            ' False result drops that element entirely, whatever the Decimal holds.
            Return Me.q070734Nota34C07053FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' XmlSerializer calls this setter with True after reading the matching element, so
            ' after Deserialize a False here means the element was absent from the input, not that
            ' it held zero.
            Me.q070734Nota34C07053FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0705-4")>
    Public Property Q070734Nota34C07054() As Decimal
        Get
            ' Returns the stored Decimal unchanged. On an instance never assigned and never read
            ' from XML it is 0, the Decimal default, which looks the same as a real zero, so check
            ' Q070734Nota34C07054Specified to tell them apart.
            Return Me.q070734Nota34C07054Field
        End Get
        Set(ByVal value As Decimal)
            ' With Option Strict Off a caller may assign a Double, Integer or String here, and VB
            ' converts it at run time using the current culture. A non-numeric string raises
            ' InvalidCastException at the call site, so this line never runs for it.
            Me.q070734Nota34C07054Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07054Specified() As Boolean
        Get
            Return Me.q070734Nota34C07054FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting Q070734Nota34C07054 alone does not change this flag. For example, assigning
            ' 150.25 while this stays False writes nothing for element Q07-0734-Nota34-C0705-4.
            Me.q070734Nota34C07054FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0706-1")>
    Public Property Q070734Nota34C07061() As Decimal
        Get
            Return Me.q070734Nota34C07061Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value exactly as given, scale included, so 10.50 stays 10.50.
            ' XmlSerializer then writes it with invariant culture as "10.50", with a dot separator
            ' in every locale.
            Me.q070734Nota34C07061Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07061Specified() As Boolean
        Get
            Return Me.q070734Nota34C07061FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Clearing this flag removes element Q07-0734-Nota34-C0706-1 from the output while its
            ' number stays in memory; setting it back to True restores the element with the old
            ' value.
            Me.q070734Nota34C07061FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0706-2")>
    Public Property Q070734Nota34C07062() As Decimal
        Get
            ' Reading has no side effect: it never touches Q070734Nota34C07062Specified, so
            ' inspecting a cell does not change what gets serialized.
            Return Me.q070734Nota34C07062Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07062Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07062Specified() As Boolean
        Get
            Return Me.q070734Nota34C07062FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The XmlIgnore attribute above keeps this flag from being written as an element or
            ' attribute of its own; it only decides whether Q07-0734-Nota34-C0706-2 appears.
            Me.q070734Nota34C07062FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0706-3")>
    Public Property Q070734Nota34C07063() As Decimal
        Get
            Return Me.q070734Nota34C07063Field
        End Get
        Set(ByVal value As Decimal)
            ' Negative numbers and values with up to 28 decimal places are stored as they are. No
            ' bounds apply here, so any business limits must be enforced by whoever assigns.
            Me.q070734Nota34C07063Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07063Specified() As Boolean
        Get
            ' XmlSerializer pairs this member with Q070734Nota34C07063 by name, the value
            ' property's name plus Specified. If either is renamed without the other, the pairing
            ' is lost and the value element is written on every serialization.
            Return Me.q070734Nota34C07063FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07063FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0706-4")>
    Public Property Q070734Nota34C07064() As Decimal
        Get
            Return Me.q070734Nota34C07064Field
        End Get
        Set(ByVal value As Decimal)
            ' On reading, text in Q07-0734-Nota34-C0706-4 that is not a valid decimal, an empty
            ' element included, makes XmlSerializer.Deserialize throw InvalidOperationException
            ' instead of leaving this at 0.
            Me.q070734Nota34C07064Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07064Specified() As Boolean
        Get
            Return Me.q070734Nota34C07064FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Nothing ties this flag to the stored number. True with a value of 0 writes the
            ' element with text 0, and False with a value of 99 writes nothing.
            Me.q070734Nota34C07064FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0707-1")>
    Public Property Q070734Nota34C07071() As Decimal
        Get
            ' On a new instance the cell for element Q07-0734-Nota34-C0707-1 holds 0 with its flag
            ' False, so an untouched cell is left out of the output.
            Return Me.q070734Nota34C07071Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07071Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07071Specified() As Boolean
        Get
            Return Me.q070734Nota34C07071FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' After a document is read, this flag is True only if Q07-0734-Nota34-C0707-1 was
            ' present, so serializing the same object again reproduces that element and no extra
            ' one.
            Me.q070734Nota34C07071FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0707-2")>
    Public Property Q070734Nota34C07072() As Decimal
        Get
            Return Me.q070734Nota34C07072Field
        End Get
        Set(ByVal value As Decimal)
            ' Decimal is a value type, so the caller's number is stored by value and later changes
            ' to the caller's variable do not reach this cell. With Option Strict Off, a Double
            ' beyond the Decimal range, such as 1E30, raises OverflowException during conversion.
            Me.q070734Nota34C07072Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07072Specified() As Boolean
        Get
            ' Reports whether Q07-0734-Nota34-C0707-2 will be emitted. Code that sums cells can
            ' use it to tell a cell that was never filled, which still reads as 0, from a filled
            ' zero.
            Return Me.q070734Nota34C07072FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07072FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0707-3")>
    Public Property Q070734Nota34C07073() As Decimal
        Get
            Return Me.q070734Nota34C07073Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning 0D here and setting Q070734Nota34C07073Specified to True writes element
            ' Q07-0734-Nota34-C0707-3 with text 0; the same 0D with the flag False writes nothing.
            Me.q070734Nota34C07073Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07073Specified() As Boolean
        Get
            Return Me.q070734Nota34C07073FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' During Deserialize, XmlSerializer only ever sets this to True. A False value
            ' therefore comes from the field default or from caller code.
            Me.q070734Nota34C07073FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0707-4")>
    Public Property Q070734Nota34C07074() As Decimal
        Get
            ' The property name is the element name Q07-0734-Nota34-C0707-4 with its four hyphens
            ' removed. The attribute, not this name, decides what appears in the XML.
            Return Me.q070734Nota34C07074Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07074Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07074Specified() As Boolean
        Get
            Return Me.q070734Nota34C07074FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The flag and the value are separate fields written by separate calls. Setting the
            ' flag before the value or after it gives the same serialized result.
            Me.q070734Nota34C07074FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0708-1")>
    Public Property Q070734Nota34C07081() As Decimal
        Get
            ' Returns whatever was last stored, whether by caller code or by XmlSerializer while
            ' reading element Q07-0734-Nota34-C0708-1.
            Return Me.q070734Nota34C07081Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07081Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07081Specified() As Boolean
        Get
            Return Me.q070734Nota34C07081FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Leave this False for a cell that should stay out of the document even though
            ' Q070734Nota34C07081 may hold a leftover number.
            Me.q070734Nota34C07081FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0708-2")>
    Public Property Q070734Nota34C07082() As Decimal
        Get
            Return Me.q070734Nota34C07082Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the number without rounding. A value such as 1.005 keeps all three decimals,
            ' and the written element shows them all.
            Me.q070734Nota34C07082Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07082Specified() As Boolean
        Get
            ' Consulted by XmlSerializer for each serialization, so toggling it between two
            ' Serialize calls changes whether Q07-0734-Nota34-C0708-2 appears in the second
            ' output.
            Return Me.q070734Nota34C07082FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07082FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0708-3")>
    Public Property Q070734Nota34C07083() As Decimal
        Get
            Return Me.q070734Nota34C07083Field
        End Get
        Set(ByVal value As Decimal)
            ' Changing the element name in the attribute above changes the XML produced and
            ' expected for this cell. Documents that still use Q07-0734-Nota34-C0708-3 would then
            ' leave this cell at 0 with its flag False.
            Me.q070734Nota34C07083Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07083Specified() As Boolean
        Get
            Return Me.q070734Nota34C07083FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' When element Q07-0734-Nota34-C0708-3 is missing from the input, XmlSerializer never
            ' calls this setter, and the flag keeps its default False.
            Me.q070734Nota34C07083FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0708-4")>
    Public Property Q070734Nota34C07084() As Decimal
        Get
            Return Me.q070734Nota34C07084Field
        End Get
        Set(ByVal value As Decimal)
            ' With Option Strict Off, assigning the String "2500" stores 2500D after a run-time
            ' conversion, and assigning Nothing stores 0 because VB converts Nothing to the
            ' Decimal default.
            Me.q070734Nota34C07084Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07084Specified() As Boolean
        Get
            Return Me.q070734Nota34C07084FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The XmlIgnore attribute on this flag keeps it out of the XML; only the presence or
            ' absence of Q07-0734-Nota34-C0708-4 reflects it.
            Me.q070734Nota34C07084FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0709-1")>
    Public Property Q070734Nota34C07091() As Decimal
        Get
            Return Me.q070734Nota34C07091Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the number for element Q07-0734-Nota34-C0709-1 as is. Writing it out also
            ' needs Q070734Nota34C07091Specified set to True.
            Me.q070734Nota34C07091Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07091Specified() As Boolean
        Get
            ' A False result means XmlSerializer skips Q07-0734-Nota34-C0709-1 entirely. The
            ' output then holds no element at all, not an empty one.
            Return Me.q070734Nota34C07091FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07091FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0709-2")>
    Public Property Q070734Nota34C07092() As Decimal
        Get
            Return Me.q070734Nota34C07092Field
        End Get
        Set(ByVal value As Decimal)
            ' The element name fixed in the attribute above, Q07-0734-Nota34-C0709-2, must match
            ' the input document exactly, including case and hyphens. Otherwise XmlSerializer
            ' treats the element as unknown and this cell stays unset.
            Me.q070734Nota34C07092Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07092Specified() As Boolean
        Get
            Return Me.q070734Nota34C07092FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set to True by XmlSerializer whenever Q07-0734-Nota34-C0709-2 is read, even when its
            ' text is 0, so a read zero stays distinct from an absent cell.
            Me.q070734Nota34C07092FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0709-3")>
    Public Property Q070734Nota34C07093() As Decimal
        Get
            ' Reading this getter alone cannot tell a stored zero from a cell that was never set;
            ' pair it with Q070734Nota34C07093Specified.
            Return Me.q070734Nota34C07093Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07093Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07093Specified() As Boolean
        Get
            Return Me.q070734Nota34C07093FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Caller code that fills this cell must set this flag as well. Assigning
            ' Q070734Nota34C07093 = 42 alone leaves element Q07-0734-Nota34-C0709-3 out of the
            ' output.
            Me.q070734Nota34C07093FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0709-4")>
    Public Property Q070734Nota34C07094() As Decimal
        Get
            Return Me.q070734Nota34C07094Field
        End Get
        Set(ByVal value As Decimal)
            ' Values are written with invariant culture no matter the thread's locale, so 1234.5
            ' becomes "1234.5", never "1234,5", for element Q07-0734-Nota34-C0709-4.
            Me.q070734Nota34C07094Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07094Specified() As Boolean
        Get
            Return Me.q070734Nota34C07094FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' This flag has no default other than False, and nothing here resets it after
            ' serialization, so once set it stays True until caller code clears it.
            Me.q070734Nota34C07094FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0710-1")>
    Public Property Q070734Nota34C07101() As Decimal
        Get
            Return Me.q070734Nota34C07101Field
        End Get
        Set(ByVal value As Decimal)
            ' No check ties this number to the other cells. Any relation such as sums across
            ' Q07-0734-Nota34-C0710-1 to -4 is outside these accessors.
            Me.q070734Nota34C07101Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07101Specified() As Boolean
        Get
            Return Me.q070734Nota34C07101FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Drives only element Q07-0734-Nota34-C0710-1. Each cell has its own flag, so setting
            ' one does not affect its neighbours.
            Me.q070734Nota34C07101FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0710-2")>
    Public Property Q070734Nota34C07102() As Decimal
        Get
            ' Returns the stored Decimal for element Q07-0734-Nota34-C0710-2 and is also what
            ' XmlSerializer reads when it writes that element.
            Return Me.q070734Nota34C07102Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07102Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07102Specified() As Boolean
        Get
            Return Me.q070734Nota34C07102FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Marked XmlIgnore so it is not itself serialized. XmlSerializer still finds it by the
            ' Specified suffix on the value property's name.
            Me.q070734Nota34C07102FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0710-3")>
    Public Property Q070734Nota34C07103() As Decimal
        Get
            Return Me.q070734Nota34C07103Field
        End Get
        Set(ByVal value As Decimal)
            ' With Option Strict Off, a Double such as 0.1 is converted to Decimal at run time
            ' when assigned. The stored result is the Decimal nearest the Double, which the
            ' serialized text then shows.
            Me.q070734Nota34C07103Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07103Specified() As Boolean
        Get
            Return Me.q070734Nota34C07103FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' After reading a document that contains Q07-0734-Nota34-C0710-3, this is True. A
            ' caller that wants to drop the cell before writing again must set it to False.
            Me.q070734Nota34C07103FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0710-4")>
    Public Property Q070734Nota34C07104() As Decimal
        Get
            Return Me.q070734Nota34C07104Field
        End Get
        Set(ByVal value As Decimal)
            ' Large values up to the Decimal maximum of about 7.9E28 are stored without loss. XML
            ' text beyond that range fails deserialization with InvalidOperationException.
            Me.q070734Nota34C07104Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07104Specified() As Boolean
        Get
            Return Me.q070734Nota34C07104FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' True with Q070734Nota34C07104 still at 0 writes element Q07-0734-Nota34-C0710-4
            ' holding 0, which a reader cannot tell from an entered zero.
            Me.q070734Nota34C07104FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0711-1")>
    Public Property Q070734Nota34C07111() As Decimal
        Get
            Return Me.q070734Nota34C07111Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the number for element Q07-0734-Nota34-C0711-1. The scale of the Decimal is
            ' kept, so 7D and 7.00D produce different text when written.
            Me.q070734Nota34C07111Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07111Specified() As Boolean
        Get
            ' XmlSerializer reads this once per serialization of the object, so it reflects
            ' whatever state callers left at that moment.
            Return Me.q070734Nota34C07111FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07111FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0711-2")>
    Public Property Q070734Nota34C07112() As Decimal
        Get
            Return Me.q070734Nota34C07112Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning here never sets Q070734Nota34C07112Specified. Both must be set for
            ' Q07-0734-Nota34-C0711-2 to be written.
            Me.q070734Nota34C07112Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07112Specified() As Boolean
        Get
            Return Me.q070734Nota34C07112FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set to True by XmlSerializer after it reads Q07-0734-Nota34-C0711-2; otherwise it
            ' stays at the False default.
            Me.q070734Nota34C07112FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0711-3")>
    Public Property Q070734Nota34C07113() As Decimal
        Get
            Return Me.q070734Nota34C07113Field
        End Get
        Set(ByVal value As Decimal)
            ' A negative number such as -15.75 is stored and written as "-15.75"; no sign rule
            ' applies in these accessors.
            Me.q070734Nota34C07113Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07113Specified() As Boolean
        Get
            ' With this False, element Q07-0734-Nota34-C0711-3 is left out even if its Decimal
            ' holds a non-zero number from earlier code.
            Return Me.q070734Nota34C07113FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07113FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0711-4")>
    Public Property Q070734Nota34C07114() As Decimal
        Get
            Return Me.q070734Nota34C07114Field
        End Get
        Set(ByVal value As Decimal)
            ' With Option Strict Off, a String written with the current culture's separator
            ' converts correctly, but the same text read on a machine with a different culture may
            ' fail or give another number. Numbers read from XML are not affected, since
            ' XmlSerializer uses invariant culture.
            Me.q070734Nota34C07114Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07114Specified() As Boolean
        Get
            Return Me.q070734Nota34C07114FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The XmlIgnore attribute above keeps this Boolean out of the XML; only whether
            ' Q07-0734-Nota34-C0711-4 is present reveals it.
            Me.q070734Nota34C07114FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0712-1")>
    Public Property Q070734Nota34C07121() As Decimal
        Get
            ' Holds 0 until assigned or read from element Q07-0734-Nota34-C0712-1. Check
            ' Q070734Nota34C07121Specified before treating that 0 as data.
            Return Me.q070734Nota34C07121Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07121Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07121Specified() As Boolean
        Get
            Return Me.q070734Nota34C07121FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Clearing this before serializing drops Q07-0734-Nota34-C0712-1 from the output but
            ' keeps the number, so setting it to True again restores the same value.
            Me.q070734Nota34C07121FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0712-2")>
    Public Property Q070734Nota34C07122() As Decimal
        Get
            Return Me.q070734Nota34C07122Field
        End Get
        Set(ByVal value As Decimal)
            ' The property name Q070734Nota34C07122 is the attribute's Q07-0734-Nota34-C0712-2
            ' minus its hyphens. Only the attribute text is matched against the XML.
            Me.q070734Nota34C07122Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07122Specified() As Boolean
        Get
            Return Me.q070734Nota34C07122FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Both True and False are accepted at any time, and the value setter does not depend
            ' on this flag.
            Me.q070734Nota34C07122FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0712-3")>
    Public Property Q070734Nota34C07123() As Decimal
        Get
            Return Me.q070734Nota34C07123Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the Decimal as is. No rounding to a fixed number of decimals takes place, so
            ' 3.14159 is written with all five decimals.
            Me.q070734Nota34C07123Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07123Specified() As Boolean
        Get
            Return Me.q070734Nota34C07123FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Written True by XmlSerializer when element Q07-0734-Nota34-C0712-3 is present in the
            ' input, including when its value is 0.
            Me.q070734Nota34C07123FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0712-4")>
    Public Property Q070734Nota34C07124() As Decimal
        Get
            Return Me.q070734Nota34C07124Field
        End Get
        Set(ByVal value As Decimal)
            ' With Option Strict Off, assigning a Boolean converts True to -1 and False to 0. The
            ' stored Decimal then serializes as -1 or 0.
            Me.q070734Nota34C07124Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07124Specified() As Boolean
        Get
            Return Me.q070734Nota34C07124FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Controls only Q07-0734-Nota34-C0712-4. Leaving it False keeps the cell out of the
            ' document whatever the stored number is.
            Me.q070734Nota34C07124FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0713-1")>
    Public Property Q070734Nota34C07131() As Decimal
        Get
            Return Me.q070734Nota34C07131Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the number for element Q07-0734-Nota34-C0713-1 and needs
            ' Q070734Nota34C07131Specified set to True before it is written.
            Me.q070734Nota34C07131Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07131Specified() As Boolean
        Get
            Return Me.q070734Nota34C07131FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Nothing resets this after a Serialize call, so one object serialized twice gives the
            ' same elements both times unless caller code changes the flags in between.
            Me.q070734Nota34C07131FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0713-2")>
    Public Property Q070734Nota34C07132() As Decimal
        Get
            Return Me.q070734Nota34C07132Field
        End Get
        Set(ByVal value As Decimal)
            ' Returns the raw stored Decimal. For example, after reading element text "0.50" it
            ' returns 0.50D, which still compares equal to 0.5D.
            Me.q070734Nota34C07132Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07132Specified() As Boolean
        Get
            Return Me.q070734Nota34C07132FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The XmlIgnore attribute above keeps this flag from appearing as XML; XmlSerializer
            ' uses it only to decide on Q07-0734-Nota34-C0713-2.
            Me.q070734Nota34C07132FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0713-3")>
    Public Property Q070734Nota34C07133() As Decimal
        Get
            Return Me.q070734Nota34C07133Field
        End Get
        Set(ByVal value As Decimal)
            ' Invalid XML text such as "abc" in Q07-0734-Nota34-C0713-3 stops Deserialize with
            ' InvalidOperationException, so this setter never receives a bad value from
            ' XmlSerializer.
            Me.q070734Nota34C07133Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07133Specified() As Boolean
        Get
            Return Me.q070734Nota34C07133FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' A False value after deserializing means Q07-0734-Nota34-C0713-3 was absent. The
            ' Decimal then holds 0 and should not be read as an entered zero.
            Me.q070734Nota34C07133FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0713-4")>
    Public Property Q070734Nota34C07134() As Decimal
        Get
            Return Me.q070734Nota34C07134Field
        End Get
        Set(ByVal value As Decimal)
            ' Stored by value, since Decimal is a value type. Later changes to the caller's
            ' variable do not reach this cell.
            Me.q070734Nota34C07134Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07134Specified() As Boolean
        Get
            Return Me.q070734Nota34C07134FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Assigning Q070734Nota34C07134 does not set this flag; set it to True to emit element
            ' Q07-0734-Nota34-C0713-4.
            Me.q070734Nota34C07134FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0714-1")>
    Public Property Q070734Nota34C07141() As Decimal
        Get
            Return Me.q070734Nota34C07141Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the number for element Q07-0734-Nota34-C0714-1 without validation. Any limits
            ' on this cell must be checked before assignment.
            Me.q070734Nota34C07141Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07141Specified() As Boolean
        Get
            ' False by default on a new instance, so a freshly built AnexoCType writes no
            ' Q07-0734-Nota34-C0714-1 element.
            Return Me.q070734Nota34C07141FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07141FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0714-2")>
    Public Property Q070734Nota34C07142() As Decimal
        Get
            Return Me.q070734Nota34C07142Field
        End Get
        Set(ByVal value As Decimal)
            ' With Option Strict Off, assigning an Integer such as 120 widens exactly to 120D,
            ' while assigning a Single or Double can pick up binary rounding before it is stored.
            Me.q070734Nota34C07142Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07142Specified() As Boolean
        Get
            Return Me.q070734Nota34C07142FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' XmlSerializer links this flag to Q070734Nota34C07142 through the shared name prefix,
            ' so both names must change together.
            Me.q070734Nota34C07142FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0714-3")>
    Public Property Q070734Nota34C07143() As Decimal
        Get
            Return Me.q070734Nota34C07143Field
        End Get
        Set(ByVal value As Decimal)
            ' Holds the cell for element Q07-0734-Nota34-C0714-3, which is 0 until assigned or
            ' read from XML.
            Me.q070734Nota34C07143Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07143Specified() As Boolean
        Get
            Return Me.q070734Nota34C07143FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' True when Q07-0734-Nota34-C0714-3 was read from input or when caller code set it.
            ' Either way the element is written on the next serialization.
            Me.q070734Nota34C07143FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0714-4")>
    Public Property Q070734Nota34C07144() As Decimal
        Get
            Return Me.q070734Nota34C07144Field
        End Get
        Set(ByVal value As Decimal)
            ' Setting 0D together with a True Q070734Nota34C07144Specified writes
            ' Q07-0734-Nota34-C0714-4 with text 0, which differs from leaving the cell out.
            Me.q070734Nota34C07144Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07144Specified() As Boolean
        Get
            Return Me.q070734Nota34C07144FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The XmlIgnore attribute above keeps this flag out of the XML; it exists only to
            ' steer the element for Q070734Nota34C07144.
            Me.q070734Nota34C07144FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0715-1")>
    Public Property Q070734Nota34C07151() As Decimal
        Get
            Return Me.q070734Nota34C07151Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the number for element Q07-0734-Nota34-C0715-1 unchanged; rounding and range
            ' checks, if needed, happen outside these accessors.
            Me.q070734Nota34C07151Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07151Specified() As Boolean
        Get
            Return Me.q070734Nota34C07151FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Clearing this after deserializing removes Q07-0734-Nota34-C0715-1 from the next
            ' output while the read number stays available in code.
            Me.q070734Nota34C07151FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0715-2")>
    Public Property Q070734Nota34C07152() As Decimal
        Get
            ' Returns the stored number; a cell never assigned and never read returns 0D.
            Return Me.q070734Nota34C07152Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07152Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07152Specified() As Boolean
        Get
            Return Me.q070734Nota34C07152FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Must be set to True by caller code that fills Q070734Nota34C07152, because the value
            ' setter leaves it untouched.
            Me.q070734Nota34C07152FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0715-3")>
    Public Property Q070734Nota34C07153() As Decimal
        Get
            Return Me.q070734Nota34C07153Field
        End Get
        Set(ByVal value As Decimal)
            ' The attribute above binds this cell to element Q07-0734-Nota34-C0715-3; editing that
            ' text changes both reading and writing of the cell.
            Me.q070734Nota34C07153Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07153Specified() As Boolean
        Get
            Return Me.q070734Nota34C07153FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' XmlSerializer sets this to True after reading Q07-0734-Nota34-C0715-3 and never
            ' clears it.
            Me.q070734Nota34C07153FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0715-4")>
    Public Property Q070734Nota34C07154() As Decimal
        Get
            Return Me.q070734Nota34C07154Field
        End Get
        Set(ByVal value As Decimal)
            ' Written out with invariant culture, so 0.75 appears as "0.75" in element
            ' Q07-0734-Nota34-C0715-4 on any machine.
            Me.q070734Nota34C07154Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07154Specified() As Boolean
        Get
            Return Me.q070734Nota34C07154FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' With this False, no element is written for Q070734Nota34C07154, so a reader of the
            ' XML sees the cell as absent.
            Me.q070734Nota34C07154FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0716-1")>
    Public Property Q070734Nota34C07161() As Decimal
        Get
            Return Me.q070734Nota34C07161Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the number for element Q07-0734-Nota34-C0716-1. With Option Strict Off, a
            ' non-numeric String assigned here throws InvalidCastException before the store.
            Me.q070734Nota34C07161Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07161Specified() As Boolean
        Get
            Return Me.q070734Nota34C07161FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Defaults to False, so the cell for Q07-0734-Nota34-C0716-1 stays out of the XML
            ' until this is set.
            Me.q070734Nota34C07161FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0716-2")>
    Public Property Q070734Nota34C07162() As Decimal
        Get
            Return Me.q070734Nota34C07162Field
        End Get
        Set(ByVal value As Decimal)
            ' Keeps the Decimal's scale, so 5.0D is written as "5.0" and 5D as "5" in element
            ' Q07-0734-Nota34-C0716-2.
            Me.q070734Nota34C07162Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07162Specified() As Boolean
        Get
            Return Me.q070734Nota34C07162FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Marked XmlIgnore so it never shows in the XML; it only decides whether
            ' Q07-0734-Nota34-C0716-2 is written.
            Me.q070734Nota34C07162FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0716-3")>
    Public Property Q070734Nota34C07163() As Decimal
        Get
            Return Me.q070734Nota34C07163Field
        End Get
        Set(ByVal value As Decimal)
            ' No check links this cell to any other; the setter stores the number for element
            ' Q07-0734-Nota34-C0716-3 as given.
            Me.q070734Nota34C07163Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07163Specified() As Boolean
        Get
            Return Me.q070734Nota34C07163FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' True after reading Q07-0734-Nota34-C0716-3 from XML, even for the text 0. A False
            ' value after reading means the element was absent.
            Me.q070734Nota34C07163FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0716-4")>
    Public Property Q070734Nota34C07164() As Decimal
        Get
            Return Me.q070734Nota34C07164Field
        End Get
        Set(ByVal value As Decimal)
            ' Returns 0 for a cell that was never filled, the same as for an entered zero, so
            ' check Q070734Nota34C07164Specified first.
            Me.q070734Nota34C07164Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07164Specified() As Boolean
        Get
            Return Me.q070734Nota34C07164FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Assigning Q070734Nota34C07164 does not set this flag. Leaving it False drops element
            ' Q07-0734-Nota34-C0716-4 from the output.
            Me.q070734Nota34C07164FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0717-1")>
    Public Property Q070734Nota34C07171() As Decimal
        Get
            Return Me.q070734Nota34C07171Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the number for element Q07-0734-Nota34-C0717-1; a value read from XML arrives
            ' here through this same setter.
            Me.q070734Nota34C07171Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07171Specified() As Boolean
        Get
            ' Consulted by XmlSerializer at write time only, so its value while the object is
            ' built does not matter until Serialize runs.
            Return Me.q070734Nota34C07171FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07171FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0717-2")>
    Public Property Q070734Nota34C07172() As Decimal
        Get
            Return Me.q070734Nota34C07172Field
        End Get
        Set(ByVal value As Decimal)
            ' With Option Strict Off, a Double larger than the Decimal range raises
            ' OverflowException when converted, so nothing is stored for Q07-0734-Nota34-C0717-2.
            Me.q070734Nota34C07172Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07172Specified() As Boolean
        Get
            Return Me.q070734Nota34C07172FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Pairs with Q070734Nota34C07172 through its name; XmlSerializer finds it by the
            ' Specified suffix, not through any attribute.
            Me.q070734Nota34C07172FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0717-3")>
    Public Property Q070734Nota34C07173() As Decimal
        Get
            Return Me.q070734Nota34C07173Field
        End Get
        Set(ByVal value As Decimal)
            ' The property name drops the hyphens of element Q07-0734-Nota34-C0717-3; only the
            ' attribute text must match the XML.
            Me.q070734Nota34C07173Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07173Specified() As Boolean
        Get
            Return Me.q070734Nota34C07173FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' XmlSerializer sets this to True once Q07-0734-Nota34-C0717-3 is read, and only
            ' caller code can set it back to False.
            Me.q070734Nota34C07173FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0717-4")>
    Public Property Q070734Nota34C07174() As Decimal
        Get
            Return Me.q070734Nota34C07174Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores any Decimal, negatives and zero included, for element
            ' Q07-0734-Nota34-C0717-4; validation belongs to the caller.
            Me.q070734Nota34C07174Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07174Specified() As Boolean
        Get
            Return Me.q070734Nota34C07174FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The XmlIgnore attribute above keeps this flag out of the XML; False here omits
            ' Q07-0734-Nota34-C0717-4.
            Me.q070734Nota34C07174FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0718-1")>
    Public Property Q070734Nota34C07181() As Decimal
        Get
            Return Me.q070734Nota34C07181Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the number for element Q07-0734-Nota34-C0718-1; its flag
            ' Q070734Nota34C07181Specified must also be True for output.
            Me.q070734Nota34C07181Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07181Specified() As Boolean
        Get
            ' Reading this has no side effect and tells whether Q07-0734-Nota34-C0718-1 will
            ' appear on the next serialization.
            Return Me.q070734Nota34C07181FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07181FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0718-2")>
    Public Property Q070734Nota34C07182() As Decimal
        Get
            Return Me.q070734Nota34C07182Field
        End Get
        Set(ByVal value As Decimal)
            ' Text in Q07-0734-Nota34-C0718-2 must parse as a decimal with a dot separator; "1,5"
            ' fails Deserialize with InvalidOperationException.
            Me.q070734Nota34C07182Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07182Specified() As Boolean
        Get
            Return Me.q070734Nota34C07182FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Clearing this keeps the stored number but removes element Q07-0734-Nota34-C0718-2
            ' from the output.
            Me.q070734Nota34C07182FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0718-3")>
    Public Property Q070734Nota34C07183() As Decimal
        Get
            Return Me.q070734Nota34C07183Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the number unchanged; 2.500D keeps its three decimals and is written as
            ' "2.500".
            Me.q070734Nota34C07183Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07183Specified() As Boolean
        Get
            Return Me.q070734Nota34C07183FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Defaults to False, so a new instance writes no Q07-0734-Nota34-C0718-3 element until
            ' caller code or XmlSerializer sets this.
            Me.q070734Nota34C07183FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0718-4")>
    Public Property Q070734Nota34C07184() As Decimal
        Get
            Return Me.q070734Nota34C07184Field
        End Get
        Set(ByVal value As Decimal)
            ' With Option Strict Off, assigning Nothing stores 0D, the Decimal default. The flag
            ' is unaffected, so the cell is still written if Q070734Nota34C07184Specified is True.
            Me.q070734Nota34C07184Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07184Specified() As Boolean
        Get
            Return Me.q070734Nota34C07184FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' True together with a stored 0 writes Q07-0734-Nota34-C0718-4 holding 0. Leave it
            ' False to have the cell absent.
            Me.q070734Nota34C07184FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0719-1")>
    Public Property Q070734Nota34C07191() As Decimal
        Get
            Return Me.q070734Nota34C07191Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the number for element Q07-0734-Nota34-C0719-1; the value setter does not
            ' touch the flag that controls output.
            Me.q070734Nota34C07191Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07191Specified() As Boolean
        Get
            ' XmlSerializer checks this at each serialization; False skips Q07-0734-Nota34-C0719-1
            ' completely.
            Return Me.q070734Nota34C07191FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07191FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0719-2")>
    Public Property Q070734Nota34C07192() As Decimal
        Get
            Return Me.q070734Nota34C07192Field
        End Get
        Set(ByVal value As Decimal)
            ' Decimal keeps up to 28 decimal places here, so the number is stored exactly as
            ' assigned, without the binary rounding of Double.
            Me.q070734Nota34C07192Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07192Specified() As Boolean
        Get
            Return Me.q070734Nota34C07192FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Set to True by XmlSerializer whenever Q07-0734-Nota34-C0719-2 appears in the input.
            Me.q070734Nota34C07192FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0719-3")>
    Public Property Q070734Nota34C07193() As Decimal
        Get
            Return Me.q070734Nota34C07193Field
        End Get
        Set(ByVal value As Decimal)
            ' Returns the stored number for element Q07-0734-Nota34-C0719-3; XmlSerializer reads
            ' it through this getter only when the paired flag is True.
            Me.q070734Nota34C07193Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07193Specified() As Boolean
        Get
            Return Me.q070734Nota34C07193FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The XmlIgnore attribute above keeps this Boolean out of the XML. It is matched to
            ' Q070734Nota34C07193 by name.
            Me.q070734Nota34C07193FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0719-4")>
    Public Property Q070734Nota34C07194() As Decimal
        Get
            Return Me.q070734Nota34C07194Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the number for element Q07-0734-Nota34-C0719-4 with no range check; the
            ' caller must limit the magnitude if needed.
            Me.q070734Nota34C07194Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07194Specified() As Boolean
        Get
            Return Me.q070734Nota34C07194FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Leaving this False omits Q07-0734-Nota34-C0719-4 even when Q070734Nota34C07194 holds
            ' a non-zero number.
            Me.q070734Nota34C07194FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0720-1")>
    Public Property Q070734Nota34C07201() As Decimal
        Get
            Return Me.q070734Nota34C07201Field
        End Get
        Set(ByVal value As Decimal)
            ' With Option Strict Off, the String "3.5" converts only where the current culture
            ' uses a dot separator; under a comma culture it gives a different number or fails.
            Me.q070734Nota34C07201Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07201Specified() As Boolean
        Get
            Return Me.q070734Nota34C07201FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' False by default; becomes True when XmlSerializer reads Q07-0734-Nota34-C0720-1 or
            ' when caller code sets it.
            Me.q070734Nota34C07201FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0720-2")>
    Public Property Q070734Nota34C07202() As Decimal
        Get
            Return Me.q070734Nota34C07202Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the number for element Q07-0734-Nota34-C0720-2; the attribute text, not this
            ' property's name, is what the XML uses.
            Me.q070734Nota34C07202Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07202Specified() As Boolean
        Get
            Return Me.q070734Nota34C07202FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' XmlSerializer finds this flag by the Specified suffix on Q070734Nota34C07202, so
            ' renaming one without the other breaks the link.
            Me.q070734Nota34C07202FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0720-3")>
    Public Property Q070734Nota34C07203() As Decimal
        Get
            Return Me.q070734Nota34C07203Field
        End Get
        Set(ByVal value As Decimal)
            ' Returns 0 when element Q07-0734-Nota34-C0720-3 was absent from the input.
            ' Q070734Nota34C07203Specified then reads False.
            Me.q070734Nota34C07203Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07203Specified() As Boolean
        Get
            Return Me.q070734Nota34C07203FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting the value does not set this; for example, Q070734Nota34C07203 = 8 with this
            ' still False writes no element.
            Me.q070734Nota34C07203FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0720-4")>
    Public Property Q070734Nota34C07204() As Decimal
        Get
            Return Me.q070734Nota34C07204Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the number as given; XmlSerializer writes it with invariant culture, so 9.99
            ' appears as "9.99" in element Q07-0734-Nota34-C0720-4.
            Me.q070734Nota34C07204Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07204Specified() As Boolean
        Get
            Return Me.q070734Nota34C07204FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' The XmlIgnore attribute above keeps this flag out of the XML; it only chooses
            ' whether Q07-0734-Nota34-C0720-4 is written.
            Me.q070734Nota34C07204FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0721-1")>
    Public Property Q070734Nota34C07211() As Decimal
        Get
            ' Returns the stored number for element Q07-0734-Nota34-C0721-1, which is 0 until
            ' assigned or read from XML.
            Return Me.q070734Nota34C07211Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value as given, with no rounding, range check or change to its flag.
            ' Caller code must also set Q070734Nota34C07211Specified for the element to be
            ' written.
            Me.q070734Nota34C07211Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07211Specified() As Boolean
        Get
            ' XmlSerializer reads this before writing Q07-0734-Nota34-C0721-1; a False result
            ' leaves that element out of the document.
            Return Me.q070734Nota34C07211FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' XmlSerializer sets this to True after reading Q07-0734-Nota34-C0721-1. False after
            ' reading means the element was absent, not that it held zero.
            Me.q070734Nota34C07211FieldSpecified = value
        End Set
    End Property
End Class
