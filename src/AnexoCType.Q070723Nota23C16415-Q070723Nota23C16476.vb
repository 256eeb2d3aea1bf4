' Holds 62 decimal amounts, each read from and written to its own XML element, from
' Q07-0723-Nota23-C1641-5 through Q07-0723-Nota23-C1647-6, with XmlSerializer mapping each
' property to its element. Each amount has a Boolean property with the same name plus Specified,
' marked XmlIgnore. XmlSerializer reads that flag to decide whether to write the element, and sets
' it to True when it finds the element while reading. An amount and its flag live in separate
' fields, and neither property touches the other's field. A caller who assigns an amount must also
' set the flag, or the element is left out of the output.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Partial Public Class AnexoCType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1641-5")>  _
    Public Property Q070723Nota23C16415() As Decimal
        Get
            ' Returns the stored amount whether or not its flag is set. A new instance therefore
            ' reads 0 here, even though element Q07-0723-Nota23-C1641-5 would not be written.
            Return Me.q070723Nota23C16415Field
        End Get
        Set
            ' Only the amount changes here. Assigning 12.5D leaves Q070723Nota23C16415Specified
            ' False, so XmlSerializer still omits the element until the flag is set to True.
            Me.q070723Nota23C16415Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16415Specified() As Boolean
        Get
            ' XmlSerializer reads this flag before writing Q07-0723-Nota23-C1641-5. True writes
            ' the element with the stored amount, and False skips it entirely.
            Return Me.q070723Nota23C16415FieldSpecified
        End Get
        Set
            ' When reading, XmlSerializer sets this to True on finding the element. A document
            ' holding the element with text 0 gives amount 0 with flag True, which differs from an
            ' absent element.
            Me.q070723Nota23C16415FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1641-6")>  _
    Public Property Q070723Nota23C16416() As Decimal
        Get
            ' The property name is the element name without its hyphens, so
            ' Q07-0723-Nota23-C1641-6 maps to Q070723Nota23C16416. Code that builds property names
            ' from element names must strip them the same way.
            Return Me.q070723Nota23C16416Field
        End Get
        Set
            Me.q070723Nota23C16416Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16416Specified() As Boolean
        Get
            Return Me.q070723Nota23C16416FieldSpecified
        End Get
        Set
            ' XmlIgnore keeps this Boolean from being written as an element of its own. Without
            ' it, the output would carry an extra Q070723Nota23C16416Specified element beside the
            ' decimal.
            Me.q070723Nota23C16416FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1641-7")>  _
    Public Property Q070723Nota23C16417() As Decimal
        Get
            Return Me.q070723Nota23C16417Field
        End Get
        Set
            ' With Option Strict Off, a Double such as 3.75 is converted to Decimal implicitly
            ' when assigned here. A value outside the Decimal range raises OverflowException at
            ' the caller.
            Me.q070723Nota23C16417Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16417Specified() As Boolean
        Get
            Return Me.q070723Nota23C16417FieldSpecified
        End Get
        Set
            ' Setting this to False drops the element from the output but keeps the amount in its
            ' field. Setting it back to True writes the earlier amount again.
            Me.q070723Nota23C16417FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1641-8")>  _
    Public Property Q070723Nota23C16418() As Decimal
        Get
            ' Decimal keeps trailing zeros in its scale, so an amount assigned as 10.50D is
            ' written as 10.50 rather than 10.5.
            Return Me.q070723Nota23C16418Field
        End Get
        Set
            Me.q070723Nota23C16418Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16418Specified() As Boolean
        Get
            ' When comparing two instances, check this flag before the amount. Two instances that
            ' both omit the element may still hold different amounts.
            Return Me.q070723Nota23C16418FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16418FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1641-9")>  _
    Public Property Q070723Nota23C16419() As Decimal
        Get
            Return Me.q070723Nota23C16419Field
        End Get
        Set
            ' The amount and its flag are set by separate statements in separate properties. A
            ' thread reading between the two assignments can see the new amount with the old flag.
            Me.q070723Nota23C16419Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16419Specified() As Boolean
        Get
            ' Flag True with amount 0 writes an element with text 0, and flag False with any
            ' amount writes no element. These are the only two outcomes for
            ' Q07-0723-Nota23-C1641-9.
            Return Me.q070723Nota23C16419FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16419FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1641-10")>  _
    Public Property Q070723Nota23C164110() As Decimal
        Get
            ' The two-digit suffix of element Q07-0723-Nota23-C1641-10 is joined straight after
            ' 1641, giving 164110 in the property name. The suffix boundary therefore cannot be
            ' read back from the property name alone.
            Return Me.q070723Nota23C164110Field
        End Get
        Set
            Me.q070723Nota23C164110Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C164110Specified() As Boolean
        Get
            Return Me.q070723Nota23C164110FieldSpecified
        End Get
        Set
            ' Ends the C1641 run of six elements, suffixes 5 through 10. Each of the six has its
            ' own flag, and no flag is set by another.
            Me.q070723Nota23C164110FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1642-1")>  _
    Public Property Q070723Nota23C16421() As Decimal
        Get
            ' Element Q07-0723-Nota23-C1642-1 opens the C1642 run, which, like the C1643 through
            ' C1646 runs, covers suffixes 1 through 10.
            Return Me.q070723Nota23C16421Field
        End Get
        Set
            Me.q070723Nota23C16421Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16421Specified() As Boolean
        Get
            ' A new instance reports False here, so serializing it before any assignment writes no
            ' C1642-1 element.
            Return Me.q070723Nota23C16421FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16421FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1642-2")>  _
    Public Property Q070723Nota23C16422() As Decimal
        Get
            Return Me.q070723Nota23C16422Field
        End Get
        Set
            ' Negative amounts are stored as given, with no sign or range check in the setter.
            ' Assigning -250D writes the element text -250.
            Me.q070723Nota23C16422Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16422Specified() As Boolean
        Get
            ' The getter returns the field directly with no computation, so reading it during
            ' serialization has no side effect on the amount.
            Return Me.q070723Nota23C16422FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16422FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1642-3")>  _
    Public Property Q070723Nota23C16423() As Decimal
        Get
            Return Me.q070723Nota23C16423Field
        End Get
        Set
            ' Assigning 0D neither adds nor removes the element, because the flag alone decides
            ' presence. A zero amount is written whenever the flag is True.
            Me.q070723Nota23C16423Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16423Specified() As Boolean
        Get
            Return Me.q070723Nota23C16423FieldSpecified
        End Get
        Set
            ' An object filled by hand and then reused keeps a True flag for
            ' Q07-0723-Nota23-C1642-3 until code sets it back to False here.
            Me.q070723Nota23C16423FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1642-4")>  _
    Public Property Q070723Nota23C16424() As Decimal
        Get
            ' XmlSerializer writes Decimal text with invariant formatting. An amount of 1234.5
            ' appears as 1234.5, with a dot and no group separator, whatever the current culture.
            Return Me.q070723Nota23C16424Field
        End Get
        Set
            Me.q070723Nota23C16424Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16424Specified() As Boolean
        Get
            ' The flag is the only presence signal for C1642-4, because a Decimal property cannot
            ' hold Nothing to mark an absent element.
            Return Me.q070723Nota23C16424FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16424FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1642-5")>  _
    Public Property Q070723Nota23C16425() As Decimal
        Get
            Return Me.q070723Nota23C16425Field
        End Get
        Set
            ' Each assignment overwrites the previous amount rather than adding to it. Assigning 5
            ' and then 7 leaves 7 for Q07-0723-Nota23-C1642-5.
            Me.q070723Nota23C16425Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16425Specified() As Boolean
        Get
            Return Me.q070723Nota23C16425FieldSpecified
        End Get
        Set
            ' If this stays False after an amount is assigned, the amount stays in memory but is
            ' never written to the document.
            Me.q070723Nota23C16425FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1642-6")>  _
    Public Property Q070723Nota23C16426() As Decimal
        Get
            ' When reading, XmlSerializer parses the element text into this amount with invariant
            ' rules. Text such as 1,5 is not accepted, and the read fails with
            ' InvalidOperationException.
            Return Me.q070723Nota23C16426Field
        End Get
        Set
            Me.q070723Nota23C16426Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16426Specified() As Boolean
        Get
            Return Me.q070723Nota23C16426FieldSpecified
        End Get
        Set
            ' Setting this True while the amount is still at its default writes element
            ' Q07-0723-Nota23-C1642-6 with text 0.
            Me.q070723Nota23C16426FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1642-7")>  _
    Public Property Q070723Nota23C16427() As Decimal
        Get
            Return Me.q070723Nota23C16427Field
        End Get
        Set
            ' The setter stores exactly the Decimal it is given, up to 28 or 29 significant
            ' digits, with no rounding to a fixed number of places.
            Me.q070723Nota23C16427Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16427Specified() As Boolean
        Get
            ' XmlSerializer calls this getter to decide whether Q07-0723-Nota23-C1642-7 is
            ' present. It finds the pair by the Specified suffix, so it must stay public under
            ' this exact name.
            Return Me.q070723Nota23C16427FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16427FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1642-8")>  _
    Public Property Q070723Nota23C16428() As Decimal
        Get
            Return Me.q070723Nota23C16428Field
        End Get
        Set
            ' The amount can change while the flag stays True, which updates an existing element's
            ' value before the next write.
            Me.q070723Nota23C16428Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16428Specified() As Boolean
        Get
            ' Because of XmlIgnore, this flag never appears in the XML. Its state comes only from
            ' code and from the serializer detecting the element while reading.
            Return Me.q070723Nota23C16428FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16428FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1642-9")>  _
    Public Property Q070723Nota23C16429() As Decimal
        Get
            ' The XmlElement attribute fixes the XML name Q07-0723-Nota23-C1642-9 apart from the
            ' member name, so renaming this property keeps the element name. The flag must be
            ' renamed with it to keep the pair.
            Return Me.q070723Nota23C16429Field
        End Get
        Set
            Me.q070723Nota23C16429Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16429Specified() As Boolean
        Get
            Return Me.q070723Nota23C16429FieldSpecified
        End Get
        Set
            ' Code that chooses to include or omit C1642-9 sets this. The serializer also calls
            ' this setter when it finds the element while reading.
            Me.q070723Nota23C16429FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1642-10")>  _
    Public Property Q070723Nota23C164210() As Decimal
        Get
            ' Suffix 10 of the C1642 run is joined without a separator, giving
            ' Q070723Nota23C164210 for element Q07-0723-Nota23-C1642-10.
            Return Me.q070723Nota23C164210Field
        End Get
        Set
            Me.q070723Nota23C164210Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C164210Specified() As Boolean
        Get
            Return Me.q070723Nota23C164210FieldSpecified
        End Get
        Set
            ' Ends the C1642 run. Each of the ten C1642 amounts has its own flag, so clearing this
            ' one leaves the other nine elements in the output.
            Me.q070723Nota23C164210FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1643-1")>  _
    Public Property Q070723Nota23C16431() As Decimal
        Get
            ' Element Q07-0723-Nota23-C1643-1 starts the C1643 run. Its amount is stored on its
            ' own and is not derived here from any C1642 amount.
            Return Me.q070723Nota23C16431Field
        End Get
        Set
            Me.q070723Nota23C16431Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16431Specified() As Boolean
        Get
            ' False by default, so a C1643-1 element appears in the output only after code or the
            ' serializer's reading sets this to True.
            Return Me.q070723Nota23C16431FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16431FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1643-2")>  _
    Public Property Q070723Nota23C16432() As Decimal
        Get
            Return Me.q070723Nota23C16432Field
        End Get
        Set
            ' Decimal holds values up to about plus or minus 7.9 times ten to the 28th. Any
            ' Integer or Long fits here, while a large Double may not.
            Me.q070723Nota23C16432Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16432Specified() As Boolean
        Get
            Return Me.q070723Nota23C16432FieldSpecified
        End Get
        Set
            ' Setting the flag does not validate the amount. True with any stored Decimal,
            ' including a negative one, writes Q07-0723-Nota23-C1643-2.
            Me.q070723Nota23C16432FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1643-3")>  _
    Public Property Q070723Nota23C16433() As Decimal
        Get
            ' The getter has no logic, so XML round trips keep the exact value: reading 7.250 and
            ' writing it back gives 7.250 for Q07-0723-Nota23-C1643-3.
            Return Me.q070723Nota23C16433Field
        End Get
        Set
            Me.q070723Nota23C16433Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16433Specified() As Boolean
        Get
            ' XmlSerializer reads this when it writes the object, just before it decides whether
            ' to emit Q07-0723-Nota23-C1643-3.
            Return Me.q070723Nota23C16433FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16433FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1643-4")>  _
    Public Property Q070723Nota23C16434() As Decimal
        Get
            Return Me.q070723Nota23C16434Field
        End Get
        Set
            ' Setting the amount and the flag in either order gives the same result, since neither
            ' field depends on the other.
            Me.q070723Nota23C16434Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16434Specified() As Boolean
        Get
            Return Me.q070723Nota23C16434FieldSpecified
        End Get
        Set
            ' With the flag False and the amount 0, the instance writes the same output for
            ' C1643-4 as a new one.
            Me.q070723Nota23C16434FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1643-5")>  _
    Public Property Q070723Nota23C16435() As Decimal
        Get
            ' After a read the amount is available here directly, but only the flag tells whether
            ' a 0 came from the document or is the default.
            Return Me.q070723Nota23C16435Field
        End Get
        Set
            Me.q070723Nota23C16435Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16435Specified() As Boolean
        Get
            Return Me.q070723Nota23C16435FieldSpecified
        End Get
        Set
            ' When filling C1643-5 from code, set this True along with the amount. Setting the
            ' flag before the amount also works, since nothing is written until serialization.
            Me.q070723Nota23C16435FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1643-6")>  _
    Public Property Q070723Nota23C16436() As Decimal
        Get
            Return Me.q070723Nota23C16436Field
        End Get
        Set
            ' No change notification is raised here. Anything computed from this amount must be
            ' recomputed by the code that assigns it.
            Me.q070723Nota23C16436Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16436Specified() As Boolean
        Get
            ' Returns the flag field as is, with no check that the C1643-6 amount is nonzero
            ' before reporting True.
            Return Me.q070723Nota23C16436FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16436FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1643-7")>  _
    Public Property Q070723Nota23C16437() As Decimal
        Get
            Return Me.q070723Nota23C16437Field
        End Get
        Set
            ' Decimal.MaxValue is stored here without complaint and written as its full 29-digit
            ' text.
            Me.q070723Nota23C16437Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16437Specified() As Boolean
        Get
            ' XmlSerializer pairs this with Q070723Nota23C16437 by the amount's name plus
            ' Specified. If the names stop matching, the pairing is lost and the decimal element
            ' is always written.
            Return Me.q070723Nota23C16437FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16437FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1643-8")>  _
    Public Property Q070723Nota23C16438() As Decimal
        Get
            Return Me.q070723Nota23C16438Field
        End Get
        Set
            ' Under Option Strict Off, a String assigned here goes through the current culture's
            ' conversion. For example, "1,5" becomes 15 where the comma groups digits and 1.5
            ' where it marks decimals.
            Me.q070723Nota23C16438Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16438Specified() As Boolean
        Get
            Return Me.q070723Nota23C16438FieldSpecified
        End Get
        Set
            ' The serializer only reads this flag while writing and never clears it, so
            ' serializing leaves the C1643-8 state unchanged.
            Me.q070723Nota23C16438FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1643-9")>  _
    Public Property Q070723Nota23C16439() As Decimal
        Get
            ' The text of element Q07-0723-Nota23-C1643-9 comes from this return value. The
            ' property does no formatting of its own.
            Return Me.q070723Nota23C16439Field
        End Get
        Set
            Me.q070723Nota23C16439Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16439Specified() As Boolean
        Get
            Return Me.q070723Nota23C16439FieldSpecified
        End Get
        Set
            ' Clearing this flag removes C1643-9 from an output document without losing the amount
            ' in memory.
            Me.q070723Nota23C16439FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1643-10")>  _
    Public Property Q070723Nota23C164310() As Decimal
        Get
            ' C1643-10 maps to the property suffix 164310. Its amount is a Decimal like every
            ' other amount here.
            Return Me.q070723Nota23C164310Field
        End Get
        Set
            Me.q070723Nota23C164310Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C164310Specified() As Boolean
        Get
            Return Me.q070723Nota23C164310FieldSpecified
        End Get
        Set
            ' Ends the C1643 run of ten. Like the others, this flag starts False on a new
            ' instance.
            Me.q070723Nota23C164310FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1644-1")>  _
    Public Property Q070723Nota23C16441() As Decimal
        Get
            Return Me.q070723Nota23C16441Field
        End Get
        Set
            ' Starts the C1644 run. An amount assigned here without setting the flag leaves
            ' Q07-0723-Nota23-C1644-1 out of the document.
            Me.q070723Nota23C16441Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16441Specified() As Boolean
        Get
            ' After a read, True means the C1644-1 element was present in the source document.
            Return Me.q070723Nota23C16441FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16441FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1644-2")>  _
    Public Property Q070723Nota23C16442() As Decimal
        Get
            ' Decimal is a value type, so the caller gets a copy. Changing the returned value does
            ' not change the stored amount.
            Return Me.q070723Nota23C16442Field
        End Get
        Set
            Me.q070723Nota23C16442Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16442Specified() As Boolean
        Get
            Return Me.q070723Nota23C16442FieldSpecified
        End Get
        Set
            ' Flag changes are separate from the amount. Clearing C1644-2 does not reset its
            ' amount to 0.
            Me.q070723Nota23C16442FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1644-3")>  _
    Public Property Q070723Nota23C16443() As Decimal
        Get
            Return Me.q070723Nota23C16443Field
        End Get
        Set
            ' Assigning Nothing here gives the Decimal default 0, not absence. Only the flag can
            ' mark C1644-3 as absent.
            Me.q070723Nota23C16443Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16443Specified() As Boolean
        Get
            Return Me.q070723Nota23C16443FieldSpecified
        End Get
        Set
            ' With True here the element is written even when the amount is 0, giving text 0 for
            ' Q07-0723-Nota23-C1644-3.
            Me.q070723Nota23C16443FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1644-4")>  _
    Public Property Q070723Nota23C16444() As Decimal
        Get
            ' This getter and its setter are the only members here that touch the C1644-4 amount
            ' field.
            Return Me.q070723Nota23C16444Field
        End Get
        Set
            Me.q070723Nota23C16444Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16444Specified() As Boolean
        Get
            Return Me.q070723Nota23C16444FieldSpecified
        End Get
        Set
            ' The setter stores the Boolean as given, so setting True a second time has no further
            ' effect.
            Me.q070723Nota23C16444FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1644-5")>  _
    Public Property Q070723Nota23C16445() As Decimal
        Get
            Return Me.q070723Nota23C16445Field
        End Get
        Set
            ' Under Option Strict Off, assigning the Boolean True here converts to -1D, because
            ' Visual Basic converts True to -1.
            Me.q070723Nota23C16445Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16445Specified() As Boolean
        Get
            ' Consulted when writing. When reading, the serializer sets the flag through the
            ' setter instead of reading it.
            Return Me.q070723Nota23C16445FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16445FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1644-6")>  _
    Public Property Q070723Nota23C16446() As Decimal
        Get
            Return Me.q070723Nota23C16446Field
        End Get
        Set
            ' Decimal stores base-ten fractions, so 0.1D plus 0.2D is exactly 0.3D. Totals taken
            ' across these amounts avoid binary rounding.
            Me.q070723Nota23C16446Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16446Specified() As Boolean
        Get
            Return Me.q070723Nota23C16446FieldSpecified
        End Get
        Set
            ' Flags are per element: C1644-6 False and C1644-7 True writes the C1644-7 element but
            ' not the C1644-6 one, whatever the amounts are.
            Me.q070723Nota23C16446FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1644-7")>  _
    Public Property Q070723Nota23C16447() As Decimal
        Get
            ' Reading this property never changes the flag, so inspecting an amount does not cause
            ' its element to be written.
            Return Me.q070723Nota23C16447Field
        End Get
        Set
            Me.q070723Nota23C16447Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16447Specified() As Boolean
        Get
            Return Me.q070723Nota23C16447FieldSpecified
        End Get
        Set
            ' Setting True writes whatever amount is stored, even one assigned much earlier, so
            ' check the amount before turning C1644-7 on.
            Me.q070723Nota23C16447FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1644-8")>  _
    Public Property Q070723Nota23C16448() As Decimal
        Get
            Return Me.q070723Nota23C16448Field
        End Get
        Set
            ' An integer such as 42 is stored with scale 0 and written as 42, with no decimal
            ' point added.
            Me.q070723Nota23C16448Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16448Specified() As Boolean
        Get
            Return Me.q070723Nota23C16448FieldSpecified
        End Get
        Set
            ' This flag pairs with the C1644-8 amount because its name is that amount's name
            ' followed by Specified.
            Me.q070723Nota23C16448FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1644-9")>  _
    Public Property Q070723Nota23C16449() As Decimal
        Get
            ' The text of Q07-0723-Nota23-C1644-9 and this amount are kept in step only by
            ' XmlSerializer. No other code here copies between them.
            Return Me.q070723Nota23C16449Field
        End Get
        Set
            Me.q070723Nota23C16449Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16449Specified() As Boolean
        Get
            Return Me.q070723Nota23C16449FieldSpecified
        End Get
        Set
            ' Because flags default to False, a partly filled instance writes only the C1644
            ' elements whose flags were set.
            Me.q070723Nota23C16449FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1644-10")>  _
    Public Property Q070723Nota23C164410() As Decimal
        Get
            ' Suffix 10 of the C1644 run becomes 164410 in the property name for
            ' Q07-0723-Nota23-C1644-10.
            Return Me.q070723Nota23C164410Field
        End Get
        Set
            Me.q070723Nota23C164410Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C164410Specified() As Boolean
        Get
            Return Me.q070723Nota23C164410FieldSpecified
        End Get
        Set
            ' Ends the C1644 run. Element C1645-1 follows as a separate pair with its own flag.
            Me.q070723Nota23C164410FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1645-1")>  _
    Public Property Q070723Nota23C16451() As Decimal
        Get
            Return Me.q070723Nota23C16451Field
        End Get
        Set
            ' Opens the C1645 run of ten amounts. An amount assigned here is written as
            ' Q07-0723-Nota23-C1645-1 only when its flag is True.
            Me.q070723Nota23C16451Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16451Specified() As Boolean
        Get
            ' After a read, this shows whether C1645-1 was present. Otherwise it holds whatever
            ' code last assigned.
            Return Me.q070723Nota23C16451FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16451FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1645-2")>  _
    Public Property Q070723Nota23C16452() As Decimal
        Get
            Return Me.q070723Nota23C16452Field
        End Get
        Set
            ' Any rounding must happen before this assignment. Decimal.Round(2.345D, 2) gives 2.34
            ' under banker's rounding, and that is the value stored.
            Me.q070723Nota23C16452Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16452Specified() As Boolean
        Get
            ' True here makes C1645-2 appear in the output. There is no single switch for the
            ' whole run.
            Return Me.q070723Nota23C16452FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16452FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1645-3")>  _
    Public Property Q070723Nota23C16453() As Decimal
        Get
            Return Me.q070723Nota23C16453Field
        End Get
        Set
            ' Text such as 12.345678 read from a document is kept at full scale, and nothing here
            ' trims digits for C1645-3.
            Me.q070723Nota23C16453Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16453Specified() As Boolean
        Get
            Return Me.q070723Nota23C16453FieldSpecified
        End Get
        Set
            ' Flag and amount share no lock, so update them on one thread or synchronise outside
            ' the class.
            Me.q070723Nota23C16453FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1645-4")>  _
    Public Property Q070723Nota23C16454() As Decimal
        Get
            ' Returns exactly the Decimal held for C1645-4 with its scale, so 3.10 read in is 3.10
            ' written out.
            Return Me.q070723Nota23C16454Field
        End Get
        Set
            Me.q070723Nota23C16454Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16454Specified() As Boolean
        Get
            Return Me.q070723Nota23C16454FieldSpecified
        End Get
        Set
            ' Setting False after a read drops C1645-4 from a re-serialized document, while the
            ' amount read stays available to code.
            Me.q070723Nota23C16454FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1645-5")>  _
    Public Property Q070723Nota23C16455() As Decimal
        Get
            Return Me.q070723Nota23C16455Field
        End Get
        Set
            ' A Double such as 0.1 assigned here is rounded to 15 significant digits during
            ' implicit conversion. The field then holds 0.1 rather than the binary approximation.
            Me.q070723Nota23C16455Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16455Specified() As Boolean
        Get
            ' For C1645-5 the serializer checks this before writing the element.
            Return Me.q070723Nota23C16455FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16455FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1645-6")>  _
    Public Property Q070723Nota23C16456() As Decimal
        Get
            ' Q07-0723-Nota23-C1645-6 maps to property Q070723Nota23C16456, following the rule of
            ' dropping the hyphens.
            Return Me.q070723Nota23C16456Field
        End Get
        Set
            Me.q070723Nota23C16456Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16456Specified() As Boolean
        Get
            Return Me.q070723Nota23C16456FieldSpecified
        End Get
        Set
            ' Every flag here defaults to False, so a new instance writes none of these 62
            ' elements.
            Me.q070723Nota23C16456FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1645-7")>  _
    Public Property Q070723Nota23C16457() As Decimal
        Get
            Return Me.q070723Nota23C16457Field
        End Get
        Set
            ' The setter has no range or sign check, so -0.01 is stored and written as -0.01 for
            ' C1645-7.
            Me.q070723Nota23C16457Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16457Specified() As Boolean
        Get
            ' Reading this before serializing shows whether C1645-7 will be written.
            Return Me.q070723Nota23C16457FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16457FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1645-8")>  _
    Public Property Q070723Nota23C16458() As Decimal
        Get
            Return Me.q070723Nota23C16458Field
        End Get
        Set
            ' XmlSerializer fills public properties through their setters, so during a read this
            ' is the path by which C1645-8's amount arrives.
            Me.q070723Nota23C16458Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16458Specified() As Boolean
        Get
            Return Me.q070723Nota23C16458FieldSpecified
        End Get
        Set
            ' On finding C1645-8 while reading, the serializer uses this same setter to store
            ' True.
            Me.q070723Nota23C16458FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1645-9")>  _
    Public Property Q070723Nota23C16459() As Decimal
        Get
            ' An amount that was never assigned reads as 0 here, so gate any display of C1645-9 on
            ' its flag.
            Return Me.q070723Nota23C16459Field
        End Get
        Set
            Me.q070723Nota23C16459Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16459Specified() As Boolean
        Get
            Return Me.q070723Nota23C16459FieldSpecified
        End Get
        Set
            ' Setting this flag has no effect on any other element, including C1645-10 that
            ' follows.
            Me.q070723Nota23C16459FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1645-10")>  _
    Public Property Q070723Nota23C164510() As Decimal
        Get
            ' C1645-10 maps to the suffix 164510, while suffixes 1 to 9 of the same run map to
            ' 16451 through 16459.
            Return Me.q070723Nota23C164510Field
        End Get
        Set
            Me.q070723Nota23C164510Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C164510Specified() As Boolean
        Get
            Return Me.q070723Nota23C164510FieldSpecified
        End Get
        Set
            ' Ends the C1645 run. The C1646 run follows with the same ten-element pattern.
            Me.q070723Nota23C164510FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1646-1")>  _
    Public Property Q070723Nota23C16461() As Decimal
        Get
            ' Opens the C1646 run. The getter returns the stored amount for
            ' Q07-0723-Nota23-C1646-1 without conversion.
            Return Me.q070723Nota23C16461Field
        End Get
        Set
            Me.q070723Nota23C16461Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16461Specified() As Boolean
        Get
            ' The serializer checks this before writing C1646-1, and False keeps the element out
            ' even when the amount is large.
            Return Me.q070723Nota23C16461FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16461FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1646-2")>  _
    Public Property Q070723Nota23C16462() As Decimal
        Get
            Return Me.q070723Nota23C16462Field
        End Get
        Set
            ' Under Option Strict Off, a Single assigned here converts to Decimal with at most 7
            ' significant digits, so 1.23456789F is stored as 1.234568.
            Me.q070723Nota23C16462Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16462Specified() As Boolean
        Get
            ' This flag tells whether Q07-0723-Nota23-C1646-2 is present, which the amount alone
            ' cannot show.
            Return Me.q070723Nota23C16462FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16462FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1646-3")>  _
    Public Property Q070723Nota23C16463() As Decimal
        Get
            Return Me.q070723Nota23C16463Field
        End Get
        Set
            ' Assigning the same value again changes nothing, since no assignment is counted or
            ' tracked.
            Me.q070723Nota23C16463Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16463Specified() As Boolean
        Get
            Return Me.q070723Nota23C16463FieldSpecified
        End Get
        Set
            ' When C1646-3 appears in the input, the serializer sets this True through this
            ' setter.
            Me.q070723Nota23C16463FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1646-4")>  _
    Public Property Q070723Nota23C16464() As Decimal
        Get
            ' Being Decimal, the C1646-4 amount avoids the binary fraction error a Double shows
            ' for values like 0.1.
            Return Me.q070723Nota23C16464Field
        End Get
        Set
            Me.q070723Nota23C16464Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16464Specified() As Boolean
        Get
            Return Me.q070723Nota23C16464FieldSpecified
        End Get
        Set
            ' Clearing the flag for C1646-4 can be undone as long as the amount has not been
            ' overwritten.
            Me.q070723Nota23C16464FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1646-5")>  _
    Public Property Q070723Nota23C16465() As Decimal
        Get
            Return Me.q070723Nota23C16465Field
        End Get
        Set
            ' A new instance holds 0 here. Assign the amount before the flag matters for output,
            ' so that the written text for C1646-5 is the intended value.
            Me.q070723Nota23C16465Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16465Specified() As Boolean
        Get
            ' The serializer learns whether C1646-5 is present only from this getter.
            Return Me.q070723Nota23C16465FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16465FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1646-6")>  _
    Public Property Q070723Nota23C16466() As Decimal
        Get
            Return Me.q070723Nota23C16466Field
        End Get
        Set
            ' Amounts can carry up to 28 decimal places. The smallest positive Decimal is
            ' 0.0000000000000000000000000001.
            Me.q070723Nota23C16466Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16466Specified() As Boolean
        Get
            Return Me.q070723Nota23C16466FieldSpecified
        End Get
        Set
            ' Independent of the C1646-6 amount, so both must be set for the element to carry a
            ' chosen value.
            Me.q070723Nota23C16466FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1646-7")>  _
    Public Property Q070723Nota23C16467() As Decimal
        Get
            ' XmlSerializer calls this to get the element text for C1646-7 when its flag is True.
            Return Me.q070723Nota23C16467Field
        End Get
        Set
            Me.q070723Nota23C16467Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16467Specified() As Boolean
        Get
            Return Me.q070723Nota23C16467FieldSpecified
        End Get
        Set
            ' Setting True for C1646-7 without assigning an amount writes 0, which a reader cannot
            ' tell apart from a real zero.
            Me.q070723Nota23C16467FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1646-8")>  _
    Public Property Q070723Nota23C16468() As Decimal
        Get
            Return Me.q070723Nota23C16468Field
        End Get
        Set
            ' The C1646-8 amount keeps its value across serialization calls, since writing only
            ' reads it.
            Me.q070723Nota23C16468Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16468Specified() As Boolean
        Get
            ' Kept out of the XML by XmlIgnore, and matched to the C1646-8 amount by name.
            Return Me.q070723Nota23C16468FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16468FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1646-9")>  _
    Public Property Q070723Nota23C16469() As Decimal
        Get
            Return Me.q070723Nota23C16469Field
        End Get
        Set
            ' A whole-number Double such as 100.0 converts to 100 and is written without a
            ' fraction.
            Me.q070723Nota23C16469Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16469Specified() As Boolean
        Get
            Return Me.q070723Nota23C16469FieldSpecified
        End Get
        Set
            ' Set True by a read that finds C1646-9, and otherwise set by code to choose the
            ' output.
            Me.q070723Nota23C16469FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1646-10")>  _
    Public Property Q070723Nota23C164610() As Decimal
        Get
            ' C1646-10 maps to the suffix 164610, following the same hyphen-free naming.
            Return Me.q070723Nota23C164610Field
        End Get
        Set
            Me.q070723Nota23C164610Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C164610Specified() As Boolean
        Get
            Return Me.q070723Nota23C164610FieldSpecified
        End Get
        Set
            ' Ends the C1646 run of ten flags.
            Me.q070723Nota23C164610FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1647-1")>  _
    Public Property Q070723Nota23C16471() As Decimal
        Get
            ' Opens the C1647 run, which here covers only suffixes 1 through 6.
            Return Me.q070723Nota23C16471Field
        End Get
        Set
            Me.q070723Nota23C16471Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16471Specified() As Boolean
        Get
            ' True only after code or a read marks Q07-0723-Nota23-C1647-1 as present.
            Return Me.q070723Nota23C16471FieldSpecified
        End Get
        Set
            Me.q070723Nota23C16471FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1647-2")>  _
    Public Property Q070723Nota23C16472() As Decimal
        Get
            Return Me.q070723Nota23C16472Field
        End Get
        Set
            ' Each assignment replaces the C1647-2 amount outright.
            Me.q070723Nota23C16472Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16472Specified() As Boolean
        Get
            Return Me.q070723Nota23C16472FieldSpecified
        End Get
        Set
            ' Defaults to False, which keeps C1647-2 out of the output until it is turned on.
            Me.q070723Nota23C16472FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1647-3")>  _
    Public Property Q070723Nota23C16473() As Decimal
        Get
            Return Me.q070723Nota23C16473Field
        End Get
        Set
            ' When reading, the element text of C1647-3 arrives through this setter.
            Me.q070723Nota23C16473Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16473Specified() As Boolean
        Get
            Return Me.q070723Nota23C16473FieldSpecified
        End Get
        Set
            ' XmlSerializer stores True here when it reads C1647-3.
            Me.q070723Nota23C16473FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1647-4")>  _
    Public Property Q070723Nota23C16474() As Decimal
        Get
            ' Returns the C1647-4 amount, which is 0 if it was never assigned.
            Return Me.q070723Nota23C16474Field
        End Get
        Set
            Me.q070723Nota23C16474Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16474Specified() As Boolean
        Get
            Return Me.q070723Nota23C16474FieldSpecified
        End Get
        Set
            ' Affects only whether C1647-4 is written, not any other element.
            Me.q070723Nota23C16474FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1647-5")>  _
    Public Property Q070723Nota23C16475() As Decimal
        Get
            Return Me.q070723Nota23C16475Field
        End Get
        Set
            ' The C1647-5 setter has no checks, like every other amount setter here.
            Me.q070723Nota23C16475Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16475Specified() As Boolean
        Get
            Return Me.q070723Nota23C16475FieldSpecified
        End Get
        Set
            ' True is needed for the C1647-5 amount to reach the output.
            Me.q070723Nota23C16475FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0723-Nota23-C1647-6")>  _
    Public Property Q070723Nota23C16476() As Decimal
        Get
            Return Me.q070723Nota23C16476Field
        End Get
        Set
            ' The last amount here, for element Q07-0723-Nota23-C1647-6.
            Me.q070723Nota23C16476Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q070723Nota23C16476Specified() As Boolean
        Get
            Return Me.q070723Nota23C16476FieldSpecified
        End Get
        Set
            ' The last flag here, completing 62 amounts paired with 62 flags in the XmlSerializer
            ' Specified pattern.
            Me.q070723Nota23C16476FieldSpecified = value
        End Set
    End Property
End Class
