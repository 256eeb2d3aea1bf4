' Holds a run of decimal amounts for AnexoBType as XmlSerializer elements, and pairs each amount
' with a Boolean flag that decides whether its element appears in the XML at all. The serializer
' matches each flag to its amount by the Specified suffix on the property name. When writing, it
' leaves out an amount whose flag is False. When reading, it sets the flag to True for each
' element it finds. The flags carry XmlIgnore so they never become elements of their own. Every
' accessor only reads or writes its field, so a caller that assigns an amount must also set its
' flag to True or the amount is dropped on output.
Imports System.Xml.Serialization

Partial Public Class AnexoBType
    
    ''' <summary>
    ''' The element name contains hyphens, which a property name cannot hold, so the property drops
    ''' them: element Q063A-B3823-9 is read into and written from Q063AB38239. Without the
    ''' attribute, the serializer would look for an element spelled like the property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3823-9")>  _
    Public Property Q063AB38239() As Decimal
        Get
            ' Returns the stored amount whether or not Q063AB38239Specified is True, so callers
            ' that need to know if the XML had this element must check the flag.
            Return Me.q063AB38239Field
        End Get
        Set
            ' Only the amount changes here and the flag keeps its value, so an amount set on a new
            ' object is not written until Q063AB38239Specified is also set to True.
            Me.q063AB38239Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer links this flag to Q063AB38239 only through the name with the Specified suffix
    ''' and the Boolean type. If one of the pair is renamed without the other, the link breaks
    ''' silently and the element is then always written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38239Specified() As Boolean
        Get
            ' On a new instance this is False, the Boolean default, until a caller or the
            ' serializer sets it.
            Return Me.q063AB38239FieldSpecified
        End Get
        Set
            ' Setting False hides the element on output but keeps the amount stored in
            ' Q063AB38239.
            Me.q063AB38239FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Numbering runs from 1 to 9 within each group and never uses 0, so B3824-1 comes right after
    ''' B3823-9 and maps to Q063AB38241.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3824-1")>  _
    Public Property Q063AB38241() As Decimal
        Get
            Return Me.q063AB38241Field
        End Get
        Set
            Me.q063AB38241Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore stops this flag from being written as an element named Q063AB38241Specified, while
    ''' the serializer still reads it to decide whether Q063A-B3824-1 appears.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38241Specified() As Boolean
        Get
            Return Me.q063AB38241FieldSpecified
        End Get
        Set
            Me.q063AB38241FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer writes a Decimal with the invariant culture, so 1234.5 appears as 1234.5,
    ''' with a period, whatever the thread culture is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3824-2")>  _
    Public Property Q063AB38242() As Decimal
        Get
            Return Me.q063AB38242Field
        End Get
        Set
            Me.q063AB38242Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' When Q063A-B3824-2 is found during deserialization, the serializer sets this flag to True
    ''' along with storing the amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38242Specified() As Boolean
        Get
            Return Me.q063AB38242FieldSpecified
        End Get
        Set
            Me.q063AB38242FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A Decimal cannot be null, so an object read from XML without this element holds 0 here, and
    ''' only Q063AB38243Specified tells a real 0 from an absent element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3824-3")>  _
    Public Property Q063AB38243() As Decimal
        Get
            Return Me.q063AB38243Field
        End Get
        Set
            Me.q063AB38243Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer reads this before writing: if it is False, Q063A-B3824-3 is left out even
    ''' when Q063AB38243 holds a nonzero amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38243Specified() As Boolean
        Get
            Return Me.q063AB38243FieldSpecified
        End Get
        Set
            Me.q063AB38243FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' If the element text is not a valid decimal, XmlSerializer.Deserialize throws an
    ''' InvalidOperationException rather than leaving 0 here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3824-4")>  _
    Public Property Q063AB38244() As Decimal
        Get
            Return Me.q063AB38244Field
        End Get
        Set
            Me.q063AB38244Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' If Q063AB38244 is copied to another instance without this flag, its element is lost on the
    ''' next write.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38244Specified() As Boolean
        Get
            Return Me.q063AB38244FieldSpecified
        End Get
        Set
            Me.q063AB38244FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' There is no range or sign check, so a negative amount or one with many decimal places is
    ''' stored and written as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3824-5")>  _
    Public Property Q063AB38245() As Decimal
        Get
            Return Me.q063AB38245Field
        End Get
        Set
            Me.q063AB38245Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This property must stay public, Boolean, readable and writable for the serializer to treat
    ''' it as the presence flag of Q063AB38245.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38245Specified() As Boolean
        Get
            Return Me.q063AB38245FieldSpecified
        End Get
        Set
            Me.q063AB38245FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal keeps its scale, so the text 1.50 read into Q063AB38246 is written back as 1.50, not
    ''' 1.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3824-6")>  _
    Public Property Q063AB38246() As Decimal
        Get
            Return Me.q063AB38246Field
        End Get
        Set
            Me.q063AB38246Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' After deserialization this stays False when Q063A-B3824-6 is absent, and Q063AB38246 then
    ''' stays 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38246Specified() As Boolean
        Get
            Return Me.q063AB38246FieldSpecified
        End Get
        Set
            Me.q063AB38246FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The attribute gives no Namespace, so Q063A-B3824-7 takes the namespace in force for the
    ''' enclosing class element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3824-7")>  _
    Public Property Q063AB38247() As Decimal
        Get
            Return Me.q063AB38247Field
        End Get
        Set
            Me.q063AB38247Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this True while Q063AB38247 is still 0 writes the element with the text 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38247Specified() As Boolean
        Get
            Return Me.q063AB38247FieldSpecified
        End Get
        Set
            Me.q063AB38247FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An empty Q063A-B3824-8 element has no text to parse as a Decimal, so deserialization fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3824-8")>  _
    Public Property Q063AB38248() As Decimal
        Get
            Return Me.q063AB38248Field
        End Get
        Set
            Me.q063AB38248Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q063AB38248 and this flag together form one optional element, and both must be set whenever
    ''' the amount is meant to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38248Specified() As Boolean
        Get
            Return Me.q063AB38248FieldSpecified
        End Get
        Set
            Me.q063AB38248FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Changing the attribute string changes the XML for every reader and writer. The property name
    ''' can be renamed freely as long as Q063AB38249Specified is renamed with it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3824-9")>  _
    Public Property Q063AB38249() As Decimal
        Get
            Return Me.q063AB38249Field
        End Get
        Set
            Me.q063AB38249Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other flags, this is False on a new object and becomes True once Q063A-B3824-9 has
    ''' been read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38249Specified() As Boolean
        Get
            Return Me.q063AB38249FieldSpecified
        End Get
        Set
            Me.q063AB38249FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A new group starts here: B3825-1 follows B3824-9 and maps to Q063AB38251 once both hyphens
    ''' are removed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3825-1")>  _
    Public Property Q063AB38251() As Decimal
        Get
            Return Me.q063AB38251Field
        End Get
        Set
            Me.q063AB38251Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag never appears in the XML itself and only controls whether Q063A-B3825-1 is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38251Specified() As Boolean
        Get
            Return Me.q063AB38251FieldSpecified
        End Get
        Set
            Me.q063AB38251FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter and setter touch only the field, so reading Q063AB38252 never consults its flag
    ''' and assigning it never sets one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3825-2")>  _
    Public Property Q063AB38252() As Decimal
        Get
            Return Me.q063AB38252Field
        End Get
        Set
            Me.q063AB38252Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning False after a read turns Q063A-B3825-2 off for the next write without clearing the
    ''' stored amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38252Specified() As Boolean
        Get
            Return Me.q063AB38252FieldSpecified
        End Get
        Set
            Me.q063AB38252FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' For example, an element Q063A-B3825-3 with the text 7.25 sets Q063AB38253 to 7.25 and its
    ''' flag to True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3825-3")>  _
    Public Property Q063AB38253() As Decimal
        Get
            Return Me.q063AB38253Field
        End Get
        Set
            Me.q063AB38253Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' If this stays False, Q063A-B3825-3 is skipped on output and anyone reading the XML sees no
    ''' such element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38253Specified() As Boolean
        Get
            Return Me.q063AB38253FieldSpecified
        End Get
        Set
            Me.q063AB38253FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An unset Decimal here is 0, which is still a legal amount, so only Q063AB38254Specified
    ''' records whether the element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3825-4")>  _
    Public Property Q063AB38254() As Decimal
        Get
            Return Me.q063AB38254Field
        End Get
        Set
            Me.q063AB38254Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Without XmlIgnore, a Q063AB38254Specified element would also be written into the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38254Specified() As Boolean
        Get
            Return Me.q063AB38254FieldSpecified
        End Get
        Set
            Me.q063AB38254FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The amount is written with the invariant culture, so 0.5 appears as 0.5 even where the
    ''' thread culture uses a comma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3825-5")>  _
    Public Property Q063AB38255() As Decimal
        Get
            Return Me.q063AB38255Field
        End Get
        Set
            Me.q063AB38255Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer sets this to True only when Q063A-B3825-5 is present in the input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38255Specified() As Boolean
        Get
            Return Me.q063AB38255FieldSpecified
        End Get
        Set
            Me.q063AB38255FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Malformed text in Q063A-B3825-6, such as letters, stops deserialization of the whole object,
    ''' not just this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3825-6")>  _
    Public Property Q063AB38256() As Decimal
        Get
            Return Me.q063AB38256Field
        End Get
        Set
            Me.q063AB38256Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag and the amount live in separate fields, so changing one does not affect the other.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38256Specified() As Boolean
        Get
            Return Me.q063AB38256FieldSpecified
        End Get
        Set
            Me.q063AB38256FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Negative and fractional amounts pass through unchanged, because nothing here rounds or
    ''' limits Q063AB38257.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3825-7")>  _
    Public Property Q063AB38257() As Decimal
        Get
            Return Me.q063AB38257Field
        End Get
        Set
            Me.q063AB38257Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer recognises this as the presence flag of Q063AB38257 only if its name is
    ''' exactly Q063AB38257 followed by Specified.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38257Specified() As Boolean
        Get
            Return Me.q063AB38257FieldSpecified
        End Get
        Set
            Me.q063AB38257FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The input text sets the scale, so 10.00 is stored with two decimal places and written back
    ''' as 10.00.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3825-8")>  _
    Public Property Q063AB38258() As Decimal
        Get
            Return Me.q063AB38258Field
        End Get
        Set
            Me.q063AB38258Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this True when no amount has been assigned writes Q063A-B3825-8 with the value 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38258Specified() As Boolean
        Get
            Return Me.q063AB38258FieldSpecified
        End Get
        Set
            Me.q063AB38258FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last element of the B3825 group, and the numbering continues at B3826-1 with no
    ''' 0 suffix.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3825-9")>  _
    Public Property Q063AB38259() As Decimal
        Get
            Return Me.q063AB38259Field
        End Get
        Set
            Me.q063AB38259Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is False on a new instance, so Q063AB38259 is not written unless a caller sets the
    ''' flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38259Specified() As Boolean
        Get
            Return Me.q063AB38259FieldSpecified
        End Get
        Set
            Me.q063AB38259FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Removing the hyphens from Q063A-B3826-1 gives the property name Q063AB38261.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3826-1")>  _
    Public Property Q063AB38261() As Decimal
        Get
            Return Me.q063AB38261Field
        End Get
        Set
            Me.q063AB38261Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This flag tells a real 0 in Q063AB38261 apart from an element that never appeared.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38261Specified() As Boolean
        Get
            Return Me.q063AB38261FieldSpecified
        End Get
        Set
            Me.q063AB38261FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter returns whatever was last stored, even when the flag says the element is absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3826-2")>  _
    Public Property Q063AB38262() As Decimal
        Get
            Return Me.q063AB38262Field
        End Get
        Set
            Me.q063AB38262Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer reads this flag before writing Q063A-B3826-2 and sets it after reading that
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38262Specified() As Boolean
        Get
            Return Me.q063AB38262FieldSpecified
        End Get
        Set
            Me.q063AB38262FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The XML must spell the element exactly as in this string, hyphens included, or the amount
    ''' stays 0 on read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3826-3")>  _
    Public Property Q063AB38263() As Decimal
        Get
            Return Me.q063AB38263Field
        End Get
        Set
            Me.q063AB38263Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' While this is False, the serializer leaves Q063A-B3826-3 out entirely instead of writing 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38263Specified() As Boolean
        Get
            Return Me.q063AB38263FieldSpecified
        End Get
        Set
            Me.q063AB38263FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This attribute sets no Namespace either, so the element takes the namespace used for the
    ''' class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3826-4")>  _
    Public Property Q063AB38264() As Decimal
        Get
            Return Me.q063AB38264Field
        End Get
        Set
            Me.q063AB38264Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer can use this as the presence flag only if it has public read and write access.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38264Specified() As Boolean
        Get
            Return Me.q063AB38264FieldSpecified
        End Get
        Set
            Me.q063AB38264FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An empty Q063A-B3826-5 element cannot be converted to a Decimal, so the read fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3826-5")>  _
    Public Property Q063AB38265() As Decimal
        Get
            Return Me.q063AB38265Field
        End Get
        Set
            Me.q063AB38265Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning only Q063AB38265 leaves this flag False, and the amount is dropped on output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38265Specified() As Boolean
        Get
            Return Me.q063AB38265FieldSpecified
        End Get
        Set
            Me.q063AB38265FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' When data is moved between AnexoBType instances, the amount and its flag should be copied
    ''' together.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3826-6")>  _
    Public Property Q063AB38266() As Decimal
        Get
            Return Me.q063AB38266Field
        End Get
        Set
            Me.q063AB38266Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore hides this flag from the XML, and its only job is to decide whether Q063A-B3826-6
    ''' is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38266Specified() As Boolean
        Get
            Return Me.q063AB38266FieldSpecified
        End Get
        Set
            Me.q063AB38266FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The setter stores any Decimal without validation, so this class enforces no range on the
    ''' amount.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3826-7")>  _
    Public Property Q063AB38267() As Decimal
        Get
            Return Me.q063AB38267Field
        End Get
        Set
            Me.q063AB38267Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Deserialization sets this to True only if Q063A-B3826-7 was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38267Specified() As Boolean
        Get
            Return Me.q063AB38267FieldSpecified
        End Get
        Set
            Me.q063AB38267FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A Decimal written here keeps its trailing zeros, so 3.0 stays 3.0 in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3826-8")>  _
    Public Property Q063AB38268() As Decimal
        Get
            Return Me.q063AB38268Field
        End Get
        Set
            Me.q063AB38268Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Clearing this flag keeps Q063AB38268 in memory but leaves its element out of the next write.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38268Specified() As Boolean
        Get
            Return Me.q063AB38268FieldSpecified
        End Get
        Set
            Me.q063AB38268FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last element of the B3826 group, and B3827-1 follows it below.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3826-9")>  _
    Public Property Q063AB38269() As Decimal
        Get
            Return Me.q063AB38269Field
        End Get
        Set
            Me.q063AB38269Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Renaming this flag without renaming Q063AB38269 breaks the pairing, and the element is then
    ''' always written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38269Specified() As Boolean
        Get
            Return Me.q063AB38269FieldSpecified
        End Get
        Set
            Me.q063AB38269FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' For example, reading the text 100 from Q063A-B3827-1 stores 100 in Q063AB38271 and sets
    ''' Q063AB38271Specified to True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3827-1")>  _
    Public Property Q063AB38271() As Decimal
        Get
            Return Me.q063AB38271Field
        End Get
        Set
            Me.q063AB38271Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This stays False when the element is missing, which leaves Q063AB38271 at 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38271Specified() As Boolean
        Get
            Return Me.q063AB38271FieldSpecified
        End Get
        Set
            Me.q063AB38271FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A Decimal cannot hold null, so 0 is the only value an absent element can leave here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3827-2")>  _
    Public Property Q063AB38272() As Decimal
        Get
            Return Me.q063AB38272Field
        End Get
        Set
            Me.q063AB38272Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps a Q063AB38272Specified element from appearing in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38272Specified() As Boolean
        Get
            Return Me.q063AB38272FieldSpecified
        End Get
        Set
            Me.q063AB38272FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The output text uses the invariant culture, with a period as the decimal separator and no
    ''' digit grouping.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3827-3")>  _
    Public Property Q063AB38273() As Decimal
        Get
            Return Me.q063AB38273Field
        End Get
        Set
            Me.q063AB38273Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This must be True for Q063A-B3827-3 to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38273Specified() As Boolean
        Get
            Return Me.q063AB38273FieldSpecified
        End Get
        Set
            Me.q063AB38273FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Invalid number text in this element makes Deserialize throw, and no object is returned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3827-4")>  _
    Public Property Q063AB38274() As Decimal
        Get
            Return Me.q063AB38274Field
        End Get
        Set
            Me.q063AB38274Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The name, type and access of this flag must stay as they are for the serializer to pair it
    ''' with Q063AB38274.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38274Specified() As Boolean
        Get
            Return Me.q063AB38274FieldSpecified
        End Get
        Set
            Me.q063AB38274FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Amounts pass straight to and from the field, so any sign or scale the caller sets is written
    ''' as it is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3827-5")>  _
    Public Property Q063AB38275() As Decimal
        Get
            Return Me.q063AB38275Field
        End Get
        Set
            Me.q063AB38275Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this to False leaves Q063A-B3827-5 out of the output without changing the amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38275Specified() As Boolean
        Get
            Return Me.q063AB38275FieldSpecified
        End Get
        Set
            Me.q063AB38275FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Editing the element string changes the XML this class reads and writes, while the property
    ''' name can change together with its flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3827-6")>  _
    Public Property Q063AB38276() As Decimal
        Get
            Return Me.q063AB38276Field
        End Get
        Set
            Me.q063AB38276Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The default is False, so a newly built object writes no Q063A-B3827-6 element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38276Specified() As Boolean
        Get
            Return Me.q063AB38276FieldSpecified
        End Get
        Set
            Me.q063AB38276FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Removing the hyphens from Q063A-B3827-7 gives Q063AB38277.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3827-7")>  _
    Public Property Q063AB38277() As Decimal
        Get
            Return Me.q063AB38277Field
        End Get
        Set
            Me.q063AB38277Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This flag separates a present 0 from an absent element for Q063AB38277.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38277Specified() As Boolean
        Get
            Return Me.q063AB38277FieldSpecified
        End Get
        Set
            Me.q063AB38277FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter ignores the flag and returns 0 for an absent element, which adds nothing to a sum
    ''' but would count as a value in an average or a count.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3827-8")>  _
    Public Property Q063AB38278() As Decimal
        Get
            Return Me.q063AB38278Field
        End Get
        Set
            Me.q063AB38278Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer sets this flag when it reads Q063A-B3827-8.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38278Specified() As Boolean
        Get
            Return Me.q063AB38278FieldSpecified
        End Get
        Set
            Me.q063AB38278FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This closes the B3827 group, and the next element is B3828-1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3827-9")>  _
    Public Property Q063AB38279() As Decimal
        Get
            Return Me.q063AB38279Field
        End Get
        Set
            Me.q063AB38279Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Both the amount and this flag must be assigned for Q063A-B3827-9 to reach the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38279Specified() As Boolean
        Get
            Return Me.q063AB38279FieldSpecified
        End Get
        Set
            Me.q063AB38279FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An empty Q063A-B3828-1 element has no digits to parse, so the read fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3828-1")>  _
    Public Property Q063AB38281() As Decimal
        Get
            Return Me.q063AB38281Field
        End Get
        Set
            Me.q063AB38281Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore hides this flag from the XML, but the serializer still consults it by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38281Specified() As Boolean
        Get
            Return Me.q063AB38281FieldSpecified
        End Get
        Set
            Me.q063AB38281FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The attribute gives no Namespace, so the element is qualified like the class's other
    ''' elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3828-2")>  _
    Public Property Q063AB38282() As Decimal
        Get
            Return Me.q063AB38282Field
        End Get
        Set
            Me.q063AB38282Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Leaving this False drops Q063A-B3828-2 from the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38282Specified() As Boolean
        Get
            Return Me.q063AB38282FieldSpecified
        End Get
        Set
            Me.q063AB38282FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The scale survives a round trip, so 2.500 read in is written out as 2.500.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3828-3")>  _
    Public Property Q063AB38283() As Decimal
        Get
            Return Me.q063AB38283Field
        End Get
        Set
            Me.q063AB38283Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning False does not reset Q063AB38283 to 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38283Specified() As Boolean
        Get
            Return Me.q063AB38283FieldSpecified
        End Get
        Set
            Me.q063AB38283FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Text naming a number larger than a Decimal can hold fails to parse, and the whole read
    ''' stops.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3828-4")>  _
    Public Property Q063AB38284() As Decimal
        Get
            Return Me.q063AB38284Field
        End Get
        Set
            Me.q063AB38284Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This becomes True only through an explicit assignment or a read that found Q063A-B3828-4.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38284Specified() As Boolean
        Get
            Return Me.q063AB38284FieldSpecified
        End Get
        Set
            Me.q063AB38284FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' For example, with Q063AB38285 set to 12.5 and the flag True, the output contains
    ''' Q063A-B3828-5 with the text 12.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3828-5")>  _
    Public Property Q063AB38285() As Decimal
        Get
            Return Me.q063AB38285Field
        End Get
        Set
            Me.q063AB38285Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' With this flag False, the same 12.5 is not written at all.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38285Specified() As Boolean
        Get
            Return Me.q063AB38285FieldSpecified
        End Get
        Set
            Me.q063AB38285FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' On input the element must be spelled exactly Q063A-B3828-6, with the same hyphens and case,
    ''' or the amount stays 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3828-6")>  _
    Public Property Q063AB38286() As Decimal
        Get
            Return Me.q063AB38286Field
        End Get
        Set
            Me.q063AB38286Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This flag must keep the Specified suffix and the Boolean type to stay paired with
    ''' Q063AB38286.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38286Specified() As Boolean
        Get
            Return Me.q063AB38286FieldSpecified
        End Get
        Set
            Me.q063AB38286FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The amount is returned and stored as it is, with no conversion or rounding in the accessors.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3828-7")>  _
    Public Property Q063AB38287() As Decimal
        Get
            Return Me.q063AB38287Field
        End Get
        Set
            Me.q063AB38287Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The default of False keeps Q063A-B3828-7 out of any output built from a new object.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38287Specified() As Boolean
        Get
            Return Me.q063AB38287FieldSpecified
        End Get
        Set
            Me.q063AB38287FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because of invariant formatting, the same Decimal produces the same text on every machine.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3828-8")>  _
    Public Property Q063AB38288() As Decimal
        Get
            Return Me.q063AB38288Field
        End Get
        Set
            Me.q063AB38288Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This flag tells a missing Q063A-B3828-8 apart from a present 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38288Specified() As Boolean
        Get
            Return Me.q063AB38288FieldSpecified
        End Get
        Set
            Me.q063AB38288FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last element of the B3828 group, and B3829-1 follows.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3828-9")>  _
    Public Property Q063AB38289() As Decimal
        Get
            Return Me.q063AB38289Field
        End Get
        Set
            Me.q063AB38289Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer sets this to True only when Q063A-B3828-9 was in the input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38289Specified() As Boolean
        Get
            Return Me.q063AB38289FieldSpecified
        End Get
        Set
            Me.q063AB38289FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The hyphen-free name Q063AB38291 stands for the element Q063A-B3829-1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3829-1")>  _
    Public Property Q063AB38291() As Decimal
        Get
            Return Me.q063AB38291Field
        End Get
        Set
            Me.q063AB38291Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This flag never appears in the XML and only controls whether Q063A-B3829-1 is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38291Specified() As Boolean
        Get
            Return Me.q063AB38291FieldSpecified
        End Get
        Set
            Me.q063AB38291FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Letters or stray symbols in this element stop deserialization of the whole document.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3829-2")>  _
    Public Property Q063AB38292() As Decimal
        Get
            Return Me.q063AB38292Field
        End Get
        Set
            Me.q063AB38292Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Set this to True together with Q063AB38292 when the amount must be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38292Specified() As Boolean
        Get
            Return Me.q063AB38292FieldSpecified
        End Get
        Set
            Me.q063AB38292FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The amount is 0 when the element was absent, so check Q063AB38293Specified before treating a
    ''' 0 as read from the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3829-3")>  _
    Public Property Q063AB38293() As Decimal
        Get
            Return Me.q063AB38293Field
        End Get
        Set
            Me.q063AB38293Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A False flag leaves Q063A-B3829-3 out of the written XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38293Specified() As Boolean
        Get
            Return Me.q063AB38293FieldSpecified
        End Get
        Set
            Me.q063AB38293FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The setter stores the amount without touching Q063AB38294Specified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3829-4")>  _
    Public Property Q063AB38294() As Decimal
        Get
            Return Me.q063AB38294Field
        End Get
        Set
            Me.q063AB38294Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag and the amount are kept in separate fields, so each must be copied when an object
    ''' is cloned by hand.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38294Specified() As Boolean
        Get
            Return Me.q063AB38294FieldSpecified
        End Get
        Set
            Me.q063AB38294FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal keeps trailing zeros from the input text, and they are written back unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3829-5")>  _
    Public Property Q063AB38295() As Decimal
        Get
            Return Me.q063AB38295Field
        End Get
        Set
            Me.q063AB38295Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading Q063A-B3829-5 sets this to True, and the serializer never resets it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38295Specified() As Boolean
        Get
            Return Me.q063AB38295FieldSpecified
        End Get
        Set
            Me.q063AB38295FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Changing the Q063A-B3829-6 string changes the element name in every document this class
    ''' reads or writes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3829-6")>  _
    Public Property Q063AB38296() As Decimal
        Get
            Return Me.q063AB38296Field
        End Get
        Set
            Me.q063AB38296Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer can use this as the presence flag only if it has a public getter and setter.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38296Specified() As Boolean
        Get
            Return Me.q063AB38296FieldSpecified
        End Get
        Set
            Me.q063AB38296FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The output uses a period as the decimal separator whatever the culture.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3829-7")>  _
    Public Property Q063AB38297() As Decimal
        Get
            Return Me.q063AB38297Field
        End Get
        Set
            Me.q063AB38297Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this False withholds Q063A-B3829-7 from the output but keeps its amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38297Specified() As Boolean
        Get
            Return Me.q063AB38297FieldSpecified
        End Get
        Set
            Me.q063AB38297FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An empty element gives no number, so deserialization fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3829-8")>  _
    Public Property Q063AB38298() As Decimal
        Get
            Return Me.q063AB38298Field
        End Get
        Set
            Me.q063AB38298Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is False when the object is constructed.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38298Specified() As Boolean
        Get
            Return Me.q063AB38298FieldSpecified
        End Get
        Set
            Me.q063AB38298FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' B3829-9 ends this group, and the numbering continues at B3830-1, where 3830 is the group
    ''' number and not a 0 suffix.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3829-9")>  _
    Public Property Q063AB38299() As Decimal
        Get
            Return Me.q063AB38299Field
        End Get
        Set
            Me.q063AB38299Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This flag is paired with Q063AB38299 by name alone.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38299Specified() As Boolean
        Get
            Return Me.q063AB38299FieldSpecified
        End Get
        Set
            Me.q063AB38299FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The middle part 3830 comes from the group number, so the element Q063A-B3830-1 maps to
    ''' Q063AB38301.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3830-1")>  _
    Public Property Q063AB38301() As Decimal
        Get
            Return Me.q063AB38301Field
        End Get
        Set
            Me.q063AB38301Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps Q063AB38301Specified itself out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38301Specified() As Boolean
        Get
            Return Me.q063AB38301FieldSpecified
        End Get
        Set
            Me.q063AB38301FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter returns the stored amount even if its element was absent, in which case the
    ''' amount is 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3830-2")>  _
    Public Property Q063AB38302() As Decimal
        Get
            Return Me.q063AB38302Field
        End Get
        Set
            Me.q063AB38302Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This must be True for Q063A-B3830-2 to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38302Specified() As Boolean
        Get
            Return Me.q063AB38302FieldSpecified
        End Get
        Set
            Me.q063AB38302FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No Namespace is set, so the element takes the class's namespace.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3830-3")>  _
    Public Property Q063AB38303() As Decimal
        Get
            Return Me.q063AB38303Field
        End Get
        Set
            Me.q063AB38303Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Renaming this flag separately from Q063AB38303 ends the pairing, and the element is then
    ''' always written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38303Specified() As Boolean
        Get
            Return Me.q063AB38303FieldSpecified
        End Get
        Set
            Me.q063AB38303FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Text naming a number too large for a Decimal fails to parse, and the read throws.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3830-4")>  _
    Public Property Q063AB38304() As Decimal
        Get
            Return Me.q063AB38304Field
        End Get
        Set
            Me.q063AB38304Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer sets this to True when it reads Q063A-B3830-4.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38304Specified() As Boolean
        Get
            Return Me.q063AB38304FieldSpecified
        End Get
        Set
            Me.q063AB38304FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' For example, a True flag with the amount -3 writes Q063A-B3830-5 with the text -3, since
    ''' nothing rejects the sign.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3830-5")>  _
    Public Property Q063AB38305() As Decimal
        Get
            Return Me.q063AB38305Field
        End Get
        Set
            Me.q063AB38305Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is False on a new object, so Q063A-B3830-5 stays absent until the flag is set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38305Specified() As Boolean
        Get
            Return Me.q063AB38305FieldSpecified
        End Get
        Set
            Me.q063AB38305FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The input must spell Q063A-B3830-6 exactly for the amount to be read into this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3830-6")>  _
    Public Property Q063AB38306() As Decimal
        Get
            Return Me.q063AB38306Field
        End Get
        Set
            Me.q063AB38306Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Clearing this flag hides the element but does not clear the stored amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38306Specified() As Boolean
        Get
            Return Me.q063AB38306FieldSpecified
        End Get
        Set
            Me.q063AB38306FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Scale set by assignment is also kept, so assigning 4.10D writes 4.10.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3830-7")>  _
    Public Property Q063AB38307() As Decimal
        Get
            Return Me.q063AB38307Field
        End Get
        Set
            Me.q063AB38307Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This flag separates an absent Q063A-B3830-7 from a present 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38307Specified() As Boolean
        Get
            Return Me.q063AB38307FieldSpecified
        End Get
        Set
            Me.q063AB38307FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Output is formatted with the invariant culture, so 0.75 is never written as 0,75.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3830-8")>  _
    Public Property Q063AB38308() As Decimal
        Get
            Return Me.q063AB38308Field
        End Get
        Set
            Me.q063AB38308Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assign True together with the amount when the amount must be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38308Specified() As Boolean
        Get
            Return Me.q063AB38308FieldSpecified
        End Get
        Set
            Me.q063AB38308FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last element of the B3830 group, and B3831-1 follows.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3830-9")>  _
    Public Property Q063AB38309() As Decimal
        Get
            Return Me.q063AB38309Field
        End Get
        Set
            Me.q063AB38309Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This must stay a public Boolean named Q063AB38309 followed by Specified.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38309Specified() As Boolean
        Get
            Return Me.q063AB38309FieldSpecified
        End Get
        Set
            Me.q063AB38309FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Removing the hyphens from the element Q063A-B3831-1 gives Q063AB38311.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3831-1")>  _
    Public Property Q063AB38311() As Decimal
        Get
            Return Me.q063AB38311Field
        End Get
        Set
            Me.q063AB38311Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore hides this flag, which decides whether Q063A-B3831-1 is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38311Specified() As Boolean
        Get
            Return Me.q063AB38311FieldSpecified
        End Get
        Set
            Me.q063AB38311FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Malformed number text here makes the whole Deserialize call fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3831-2")>  _
    Public Property Q063AB38312() As Decimal
        Get
            Return Me.q063AB38312Field
        End Get
        Set
            Me.q063AB38312Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer sets this flag after reading Q063A-B3831-2.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38312Specified() As Boolean
        Get
            Return Me.q063AB38312FieldSpecified
        End Get
        Set
            Me.q063AB38312FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An absent element leaves 0, and only the flag shows whether that 0 came from the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3831-3")>  _
    Public Property Q063AB38313() As Decimal
        Get
            Return Me.q063AB38313Field
        End Get
        Set
            Me.q063AB38313Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A False flag leaves Q063A-B3831-3 out of the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38313Specified() As Boolean
        Get
            Return Me.q063AB38313FieldSpecified
        End Get
        Set
            Me.q063AB38313FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The setter stores any Decimal the caller gives, with no range check.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3831-4")>  _
    Public Property Q063AB38314() As Decimal
        Get
            Return Me.q063AB38314Field
        End Get
        Set
            Me.q063AB38314Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning Q063AB38314 alone leaves this False, so the amount is not written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38314Specified() As Boolean
        Get
            Return Me.q063AB38314FieldSpecified
        End Get
        Set
            Me.q063AB38314FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Empty element text cannot be converted to a Decimal, so the read fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3831-5")>  _
    Public Property Q063AB38315() As Decimal
        Get
            Return Me.q063AB38315Field
        End Get
        Set
            Me.q063AB38315Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag keeps its own field, independent of the amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38315Specified() As Boolean
        Get
            Return Me.q063AB38315FieldSpecified
        End Get
        Set
            Me.q063AB38315FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Trailing zeros survive the round trip, so 8.00 read in is written out as 8.00.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3831-6")>  _
    Public Property Q063AB38316() As Decimal
        Get
            Return Me.q063AB38316Field
        End Get
        Set
            Me.q063AB38316Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is True only when a caller sets it or a read finds Q063A-B3831-6.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38316Specified() As Boolean
        Get
            Return Me.q063AB38316FieldSpecified
        End Get
        Set
            Me.q063AB38316FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Changing the attribute string renames the element in the XML that this class reads and
    ''' writes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3831-7")>  _
    Public Property Q063AB38317() As Decimal
        Get
            Return Me.q063AB38317Field
        End Get
        Set
            Me.q063AB38317Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Renaming this flag separately from Q063AB38317 breaks the pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38317Specified() As Boolean
        Get
            Return Me.q063AB38317FieldSpecified
        End Get
        Set
            Me.q063AB38317FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No Namespace is given, so the element is qualified like its sibling elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3831-8")>  _
    Public Property Q063AB38318() As Decimal
        Get
            Return Me.q063AB38318Field
        End Get
        Set
            Me.q063AB38318Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The default of False keeps Q063A-B3831-8 out of any output from a new object.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38318Specified() As Boolean
        Get
            Return Me.q063AB38318FieldSpecified
        End Get
        Set
            Me.q063AB38318FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The last value pair here follows the same rules: element Q063A-B3831-9 maps to Q063AB38319
    ''' and is written only when its flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063A-B3831-9")>  _
    Public Property Q063AB38319() As Decimal
        Get
            ' Returns 0 if the element was absent and nothing was assigned.
            Return Me.q063AB38319Field
        End Get
        Set
            ' Leaves Q063AB38319Specified unchanged.
            Me.q063AB38319Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like every other flag, the serializer links this one to Q063AB38319 by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q063AB38319Specified() As Boolean
        Get
            ' This is False unless a caller sets it or a read finds Q063A-B3831-9.
            Return Me.q063AB38319FieldSpecified
        End Get
        Set
            ' Only the flag changes, and the amount in Q063AB38319 is kept.
            Me.q063AB38319FieldSpecified = value
        End Set
    End Property
    
End Class
