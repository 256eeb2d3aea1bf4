' Exposes a block of decimal amounts on AnexoCType to XmlSerializer, each bound by
' XmlElementAttribute to a hyphenated element name and paired with a Boolean flag. Each flag's
' name is the value property's name plus Specified, which XmlSerializer reads to decide whether to
' write the element and sets to True when it reads one. Because Decimal has no null, the flag is
' the only record of whether an amount was present: 0 with the flag False writes nothing, while 0
' with the flag True writes an element. The setters only store into their fields, so callers must
' set an amount and its flag separately.
Imports System.Xml.Serialization

Partial Public Class AnexoCType

    ''' <summary>
    ''' Binds Q04C02211 to element Q04-C0221-1. The XML name comes only from this string, because
    ''' hyphens cannot appear in a Visual Basic identifier. Renaming the property leaves the
    ''' documents unchanged, but editing the string changes them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0221-1")> _
    Public Property Q04C02211() As Decimal
        Get
            ' Returns the stored amount as is. No rounding or range check happens, so whatever the
            ' caller or the serializer stored comes back unchanged.
            Return Me.q04C02211Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores only the amount and leaves Q04C02211Specified untouched. Assigning 250 here
            ' without also setting the flag to True writes no element at all.
            Me.q04C02211Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnoreAttribute keeps the flag from being written as its own element. XmlSerializer still
    ''' finds it by its name, Q04C02211 followed by Specified, to decide whether Q04-C0221-1 appears
    ''' in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02211Specified() As Boolean
        Get
            ' A new object reports False, because a Boolean field starts False. Nothing is emitted
            ' for this amount until a caller or the reader sets the flag.
            Return Me.q04C02211FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' XmlSerializer calls this with True when it reads a Q04-C0221-1 element. When the
            ' element is absent it never calls this setter, so a fresh object keeps False.
            Me.q04C02211FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Maps Q04C02212 to Q04-C0221-2. Decimal is a value type and cannot be Nothing, so an absent
    ''' element and an explicit 0 both read back as 0. Only the paired flag tells them apart.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0221-2")> _
    Public Property Q04C02212() As Decimal
        Get
            Return Me.q04C02212Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02212Field = value
        End Set
    End Property

    ''' <summary>
    ''' This flag must keep exactly this name, the value property's name plus Specified, for
    ''' XmlSerializer to link it to Q04C02212. If either name is changed the link is lost, and the
    ''' element is then written every time.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02212Specified() As Boolean
        Get
            Return Me.q04C02212FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02212FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02214 reads element Q04-C0221-4. Text such as 1234.56 parses with a period as the
    ''' decimal separator in any culture, so 1234,56 makes XmlSerializer fail the read with an
    ''' InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0221-4")> _
    Public Property Q04C02214() As Decimal
        Get
            Return Me.q04C02214Field
        End Get
        Set(ByVal value As Decimal)
            ' XmlSerializer also writes through this setter while reading. Any logic added here
            ' would run for every Q04-C0221-4 element parsed, as well as for direct assignments.
            Me.q04C02214Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02214Specified() As Boolean
        Get
            Return Me.q04C02214FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02214FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02215 maps to Q04-C0221-5. With the amount 0 and the flag False nothing is written. With
    ''' the amount 0 and the flag True, an element Q04-C0221-5 with text 0 is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0221-5")> _
    Public Property Q04C02215() As Decimal
        Get
            Return Me.q04C02215Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02215Field = value
        End Set
    End Property

    ''' <summary>
    ''' Clearing this flag to False after a read suppresses Q04-C0221-5 on the next write, even
    ''' though Q04C02215 still holds the amount that was read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02215Specified() As Boolean
        Get
            Return Me.q04C02215FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02215FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02221 maps to Q04-C0222-1. Empty element content is not a valid decimal, so an empty
    ''' Q04-C0222-1 element makes deserialization fail rather than yield 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0222-1")> _
    Public Property Q04C02221() As Decimal
        Get
            Return Me.q04C02221Field
        End Get
        Set(ByVal value As Decimal)
            ' No validation happens here. A negative amount such as -15.75 is stored and later
            ' written as given.
            Me.q04C02221Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02221Specified() As Boolean
        Get
            Return Me.q04C02221FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02221FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02224 maps to Q04-C0222-4. Decimal holds exact base-10 values of up to 28 or 29
    ''' significant digits, so adding 0.1 and 0.2 gives exactly 0.3 when callers total these
    ''' amounts.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0222-4")> _
    Public Property Q04C02224() As Decimal
        Get
            Return Me.q04C02224Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02224Field = value
        End Set
    End Property

    ''' <summary>
    ''' Only the presence of Q04-C0222-4 sets this flag. Because of XmlIgnoreAttribute, an element
    ''' literally named Q04C02224Specified in the input does not set it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02224Specified() As Boolean
        Get
            Return Me.q04C02224FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02224FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02231 maps to Q04-C0223-1. Text beyond Decimal's range, about 7.9 times ten to the 28th,
    ''' overflows on read and makes deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0223-1")> _
    Public Property Q04C02231() As Decimal
        Get
            Return Me.q04C02231Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02231Field = value
        End Set
    End Property

    ''' <summary>
    ''' Reading this flag never touches Q04C02231, and setting it never changes the amount. The two
    ''' values are independent until XmlSerializer writes them out together.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02231Specified() As Boolean
        Get
            Return Me.q04C02231FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02231FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02232 maps to Q04-C0223-2. On a round trip, reading 80.5 stores 80.5 and sets the flag
    ''' True, so writing the same object again emits Q04-C0223-2 with 80.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0223-2")> _
    Public Property Q04C02232() As Decimal
        Get
            Return Me.q04C02232Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02232Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02232Specified() As Boolean
        Get
            Return Me.q04C02232FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02232FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02234 maps to Q04-C0223-4. White space around the number is accepted on read, so a text
    ''' of " 42 " yields 42.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0223-4")> _
    Public Property Q04C02234() As Decimal
        Get
            Return Me.q04C02234Field
        End Get
        Set(ByVal value As Decimal)
            ' This assignment replaces the earlier amount outright. Writing 10 and then 5 leaves
            ' 5, with nothing accumulated.
            Me.q04C02234Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02234Specified() As Boolean
        Get
            Return Me.q04C02234FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02234FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02235 maps to Q04-C0223-5. This XML name must stay unique among AnexoCType's serialized
    ''' members, because XmlSerializer refuses to build a serializer for a type in which two members
    ''' map to the same element name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0223-5")> _
    Public Property Q04C02235() As Decimal
        Get
            Return Me.q04C02235Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02235Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02235Specified() As Boolean
        Get
            Return Me.q04C02235FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02235FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02242 maps to Q04-C0224-2. Setting the flag True without assigning an amount writes 0,
    ''' because a Decimal field starts at 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0224-2")> _
    Public Property Q04C02242() As Decimal
        Get
            Return Me.q04C02242Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02242Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02242Specified() As Boolean
        Get
            Return Me.q04C02242FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02242FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02243 maps to Q04-C0224-3. Thousands separators are not accepted on read, so 1,000 fails
    ''' while 1000 succeeds.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0224-3")> _
    Public Property Q04C02243() As Decimal
        Get
            Return Me.q04C02243Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02243Field = value
        End Set
    End Property

    ''' <summary>
    ''' After a successful read of Q04-C0224-3 this flag is True. A caller that wants the element
    ''' dropped from the next write must set it back to False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02243Specified() As Boolean
        Get
            Return Me.q04C02243FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02243FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02245 maps to Q04-C0224-5. Exponent notation is rejected on read, so 1E3 fails even
    ''' though it equals 1000.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0224-5")> _
    Public Property Q04C02245() As Decimal
        Get
            Return Me.q04C02245Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02245Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02245Specified() As Boolean
        Get
            Return Me.q04C02245FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02245FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02246 maps to Q04-C0224-6. No Order is given, so XmlSerializer writes members in the
    ''' order reflection lists them. Moving this pair can move Q04-C0224-6 relative to its
    ''' neighbours in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0224-6")> _
    Public Property Q04C02246() As Decimal
        Get
            Return Me.q04C02246Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02246Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02246Specified() As Boolean
        Get
            Return Me.q04C02246FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02246FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02253 maps to Q04-C0225-3. The getter and setter do nothing beyond touching the field,
    ''' so reading the property never changes its flag. Only an explicit assignment or the
    ''' serializer's read does.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0225-3")> _
    Public Property Q04C02253() As Decimal
        Get
            Return Me.q04C02253Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02253Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag for Q04C02253 defaults to False. A document without Q04-C0225-3 therefore reads as
    ''' amount 0 with the flag False, and writing it back again leaves the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02253Specified() As Boolean
        Get
            Return Me.q04C02253FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02253FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02256 maps to Q04-C0225-6. A leading minus sign is accepted on read, so -3.5 is stored
    ''' as -3.5 and written back with its sign.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0225-6")> _
    Public Property Q04C02256() As Decimal
        Get
            Return Me.q04C02256Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02256Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02256Specified() As Boolean
        Get
            Return Me.q04C02256FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02256FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02262 maps to Q04-C0226-2. The property is public with both accessors, which
    ''' XmlSerializer needs in order to read and write it. Removing the setter would stop the
    ''' element from being read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0226-2")> _
    Public Property Q04C02262() As Decimal
        Get
            Return Me.q04C02262Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02262Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02262Specified() As Boolean
        Get
            Return Me.q04C02262FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02262FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02265 maps to Q04-C0226-5. An amount of 0 that was read from the document stays
    ''' distinguishable from one that was never read, because the flag is True only in the first
    ''' case.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0226-5")> _
    Public Property Q04C02265() As Decimal
        Get
            Return Me.q04C02265Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02265Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02265Specified() As Boolean
        Get
            Return Me.q04C02265FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02265FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02272 maps to Q04-C0227-2. A leading plus sign is accepted on read, so +7 yields 7,
    ''' which is written back without the sign.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0227-2")> _
    Public Property Q04C02272() As Decimal
        Get
            Return Me.q04C02272Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02272Field = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this flag to True is the only way to make Q04-C0227-2 appear for an object built in
    ''' code rather than read from XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02272Specified() As Boolean
        Get
            Return Me.q04C02272FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02272FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02275 maps to Q04-C0227-5. The suffix after the last hyphen is joined onto the
    ''' identifier, so C0227-5 becomes C02275 here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0227-5")> _
    Public Property Q04C02275() As Decimal
        Get
            Return Me.q04C02275Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02275Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02275Specified() As Boolean
        Get
            Return Me.q04C02275FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02275FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02282 maps to Q04-C0228-2. The value is written in invariant form with a period
    ''' separator, so 1500.25 appears as 1500.25 whatever the machine's culture is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0228-2")> _
    Public Property Q04C02282() As Decimal
        Get
            Return Me.q04C02282Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02282Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02282Specified() As Boolean
        Get
            Return Me.q04C02282FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02282FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02285 maps to Q04-C0228-5. If a document repeats this element, XmlSerializer reads each
    ''' occurrence into this single field in turn.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0228-5")> _
    Public Property Q04C02285() As Decimal
        Get
            Return Me.q04C02285Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02285Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02285Specified() As Boolean
        Get
            Return Me.q04C02285FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02285FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02292 maps to Q04-C0229-2. Text such as abc is not a number, and it aborts the whole
    ''' deserialization rather than only this field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0229-2")> _
    Public Property Q04C02292() As Decimal
        Get
            Return Me.q04C02292Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02292Field = value
        End Set
    End Property

    ''' <summary>
    ''' If this flag is set while the amount is left alone, the output holds whatever amount was
    ''' last stored. For example, if 99 was stored earlier, Q04-C0229-2 is written as 99.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02292Specified() As Boolean
        Get
            Return Me.q04C02292FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02292FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02293 maps to Q04-C0229-3. Decimal keeps the fractional digits it is given, so 0.005 is
    ''' stored exactly and not rounded to a currency precision.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0229-3")> _
    Public Property Q04C02293() As Decimal
        Get
            Return Me.q04C02293Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02293Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02293Specified() As Boolean
        Get
            Return Me.q04C02293FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02293FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02295 maps to Q04-C0229-5. Its element and flag work the same way as those of its
    ''' neighbours, but they are set independently, so filling this amount does not mark Q04-C0229-6
    ''' as present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0229-5")> _
    Public Property Q04C02295() As Decimal
        Get
            Return Me.q04C02295Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02295Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02295Specified() As Boolean
        Get
            Return Me.q04C02295FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02295FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02296 maps to Q04-C0229-6. An object that is reused for a second read keeps this amount
    ''' and its flag from the first read when the second document omits the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0229-6")> _
    Public Property Q04C02296() As Decimal
        Get
            Return Me.q04C02296Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02296Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02296Specified() As Boolean
        Get
            Return Me.q04C02296FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02296FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02302 maps to Q04-C0230-2. Element names are matched case-sensitively on read, so
    ''' q04-c0230-2 does not fill this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0230-2")> _
    Public Property Q04C02302() As Decimal
        Get
            Return Me.q04C02302Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02302Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02302Specified() As Boolean
        Get
            Return Me.q04C02302FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02302FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02305 maps to Q04-C0230-5. A leading zero is accepted on read, so 007.50 is stored as
    ''' the amount 7.50.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0230-5")> _
    Public Property Q04C02305() As Decimal
        Get
            Return Me.q04C02305Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02305Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag for Q04C02305 controls output only. Setting it False does not reset the amount,
    ''' which stays available to callers through the getter.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02305Specified() As Boolean
        Get
            Return Me.q04C02305FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02305FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02312 maps to Q04-C0231-2. The setter accepts any Decimal, so rules such as non-negative
    ''' amounts or a fixed number of places would have to be checked by the caller.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0231-2")> _
    Public Property Q04C02312() As Decimal
        Get
            Return Me.q04C02312Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02312Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02312Specified() As Boolean
        Get
            Return Me.q04C02312FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02312FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02313 maps to Q04-C0231-3. An amount and its flag should be assigned together, amount
    ''' first or flag first. Leaving either one out gives a missing element or a written 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0231-3")> _
    Public Property Q04C02313() As Decimal
        Get
            Return Me.q04C02313Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02313Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02313Specified() As Boolean
        Get
            Return Me.q04C02313FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02313FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02315 maps to Q04-C0231-5. Reading 12 and then 12.0 stores two equal Decimal amounts,
    ''' and both compare equal in code.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0231-5")> _
    Public Property Q04C02315() As Decimal
        Get
            Return Me.q04C02315Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02315Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02315Specified() As Boolean
        Get
            Return Me.q04C02315FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02315FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02316 maps to Q04-C0231-6. A document that skips this element still reads without error,
    ''' leaving the amount 0 and the flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0231-6")> _
    Public Property Q04C02316() As Decimal
        Get
            Return Me.q04C02316Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02316Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02316Specified() As Boolean
        Get
            Return Me.q04C02316FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02316FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02323 maps to Q04-C0232-3. Comparing the property with 0 cannot reveal whether the
    ''' element was supplied. Check Q04C02323Specified instead.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0232-3")> _
    Public Property Q04C02323() As Decimal
        Get
            Return Me.q04C02323Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02323Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02323Specified() As Boolean
        Get
            Return Me.q04C02323FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02323FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02326 maps to Q04-C0232-6. The getter is side-effect free, so callers may read it any
    ''' number of times while totalling amounts without changing what gets serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0232-6")> _
    Public Property Q04C02326() As Decimal
        Get
            Return Me.q04C02326Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02326Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02326Specified() As Boolean
        Get
            Return Me.q04C02326FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02326FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02333 maps to Q04-C0233-3. Hexadecimal text such as 0x10 is not accepted on read, and it
    ''' fails deserialization.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0233-3")> _
    Public Property Q04C02333() As Decimal
        Get
            Return Me.q04C02333Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02333Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02333Specified() As Boolean
        Get
            Return Me.q04C02333FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02333FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02336 maps to Q04-C0233-6. Assigning the same amount twice has no extra effect, because
    ''' the setter only overwrites the field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0233-6")> _
    Public Property Q04C02336() As Decimal
        Get
            Return Me.q04C02336Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02336Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02336Specified() As Boolean
        Get
            Return Me.q04C02336FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02336FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02343 maps to Q04-C0234-3. The element is written as plain text content with no
    ''' attributes, holding only the decimal digits, the sign and the separator.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0234-3")> _
    Public Property Q04C02343() As Decimal
        Get
            Return Me.q04C02343Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02343Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02343Specified() As Boolean
        Get
            Return Me.q04C02343FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02343FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02346 maps to Q04-C0234-6. An amount read as 1000000 is written back the same way, with
    ''' no grouping characters added.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0234-6")> _
    Public Property Q04C02346() As Decimal
        Get
            Return Me.q04C02346Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02346Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02346Specified() As Boolean
        Get
            Return Me.q04C02346FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02346FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02353 maps to Q04-C0235-3. To remove this amount from the output, set the flag False.
    ''' Setting the amount to 0 alone would still write 0 while the flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0235-3")> _
    Public Property Q04C02353() As Decimal
        Get
            Return Me.q04C02353Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02353Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02353Specified() As Boolean
        Get
            Return Me.q04C02353FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02353FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02356 maps to Q04-C0235-6. Changing this string breaks the reading of existing documents
    ''' that use the current element name, and their amounts would come back as 0 with the flag
    ''' False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0235-6")> _
    Public Property Q04C02356() As Decimal
        Get
            Return Me.q04C02356Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02356Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02356Specified() As Boolean
        Get
            Return Me.q04C02356FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02356FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02363 maps to Q04-C0236-3. Decimal arithmetic on very large totals can overflow and
    ''' throw, so a sum of these amounts should stay within Decimal's range.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0236-3")> _
    Public Property Q04C02363() As Decimal
        Get
            Return Me.q04C02363Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02363Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02363Specified() As Boolean
        Get
            Return Me.q04C02363FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02363FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q04C02366 maps to Q04-C0236-6. It is the last Q04-prefixed element here, and the
    ''' Q05-prefixed elements that follow use the same pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-C0236-6")> _
    Public Property Q04C02366() As Decimal
        Get
            Return Me.q04C02366Field
        End Get
        Set(ByVal value As Decimal)
            Me.q04C02366Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q04C02366Specified() As Boolean
        Get
            Return Me.q04C02366FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q04C02366FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03013 maps to Q05-C0301-3. The identifier drops both hyphens of the element name, so
    ''' Q05-C0301-3 becomes Q05C03013.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0301-3")> _
    Public Property Q05C03013() As Decimal
        Get
            Return Me.q05C03013Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03013Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag for Q05C03013 works like every other flag here: True writes Q05-C0301-3, and False
    ''' omits it even when the amount is nonzero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03013Specified() As Boolean
        Get
            Return Me.q05C03013FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03013FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03016 maps to Q05-C0301-6. If the flag is False, an amount of 500 is never written, and
    ''' reading the output back yields 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0301-6")> _
    Public Property Q05C03016() As Decimal
        Get
            Return Me.q05C03016Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03016Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03016Specified() As Boolean
        Get
            Return Me.q05C03016FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03016FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03023 maps to Q05-C0302-3. A value of negative zero in the text, -0, reads as a Decimal
    ''' equal to 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0302-3")> _
    Public Property Q05C03023() As Decimal
        Get
            Return Me.q05C03023Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03023Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03023Specified() As Boolean
        Get
            Return Me.q05C03023FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03023FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03026 maps to Q05-C0302-6. A fractional amount with many digits, such as 0.123456789, is
    ''' kept exactly, because Decimal is stored in base 10.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0302-6")> _
    Public Property Q05C03026() As Decimal
        Get
            Return Me.q05C03026Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03026Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03026Specified() As Boolean
        Get
            Return Me.q05C03026FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03026FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03033 maps to Q05-C0303-3. A nested child element inside Q05-C0303-3 is not a decimal
    ''' value, and it makes the read fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0303-3")> _
    Public Property Q05C03033() As Decimal
        Get
            Return Me.q05C03033Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03033Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03033Specified() As Boolean
        Get
            Return Me.q05C03033FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03033FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03036 maps to Q05-C0303-6. Copying this amount to another object does not copy its flag,
    ''' so the copy omits the element unless its flag is set too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0303-6")> _
    Public Property Q05C03036() As Decimal
        Get
            Return Me.q05C03036Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03036Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03036Specified() As Boolean
        Get
            Return Me.q05C03036FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03036FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03041 maps to Q05-C0304-1. Setting this amount leaves every other flag in the class
    ''' unchanged, so filling one amount never causes a different element to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0304-1")> _
    Public Property Q05C03041() As Decimal
        Get
            Return Me.q05C03041Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03041Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03041Specified() As Boolean
        Get
            Return Me.q05C03041FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03041FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03044 maps to Q05-C0304-4. The text 1.5 reads as 1.5, and the amount is stored without
    ''' conversion to a binary floating-point type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0304-4")> _
    Public Property Q05C03044() As Decimal
        Get
            Return Me.q05C03044Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03044Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03044Specified() As Boolean
        Get
            Return Me.q05C03044FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03044FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03051 maps to Q05-C0305-1. A missing element leaves the flag False, and a caller that
    ''' reads the amount anyway sees 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0305-1")> _
    Public Property Q05C03051() As Decimal
        Get
            Return Me.q05C03051Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03051Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer sets this flag only after Q05-C0305-1 has parsed successfully. A failed parse
    ''' aborts the read, so the flag is left as it was.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03051Specified() As Boolean
        Get
            Return Me.q05C03051FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03051FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03052 maps to Q05-C0305-2. The same amount can be set many times before serialization,
    ''' and only the final assignment is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0305-2")> _
    Public Property Q05C03052() As Decimal
        Get
            Return Me.q05C03052Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03052Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03052Specified() As Boolean
        Get
            Return Me.q05C03052FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03052FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03054 maps to Q05-C0305-4. Values written by this class always use a period separator,
    ''' so they read back correctly on a machine with any culture.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0305-4")> _
    Public Property Q05C03054() As Decimal
        Get
            Return Me.q05C03054Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03054Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03054Specified() As Boolean
        Get
            Return Me.q05C03054FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03054FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03055 maps to Q05-C0305-5. If an amount of 0 should count as absent, the caller must
    ''' also clear the flag, because the setter does not infer it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0305-5")> _
    Public Property Q05C03055() As Decimal
        Get
            Return Me.q05C03055Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03055Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03055Specified() As Boolean
        Get
            Return Me.q05C03055FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03055FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03061 maps to Q05-C0306-1. An element with a sign and no digits, such as -, is not a
    ''' number, and it fails the read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0306-1")> _
    Public Property Q05C03061() As Decimal
        Get
            Return Me.q05C03061Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03061Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03061Specified() As Boolean
        Get
            Return Me.q05C03061FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03061FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03064 maps to Q05-C0306-4. Its flag, Q05C03064Specified, is True after a read exactly
    ''' when Q05-C0306-4 was present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0306-4")> _
    Public Property Q05C03064() As Decimal
        Get
            Return Me.q05C03064Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03064Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03064Specified() As Boolean
        Get
            Return Me.q05C03064FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03064FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03071 maps to Q05-C0307-1. The amount 2.50 multiplied by 4 gives exactly 10.00 in
    ''' Decimal, so derived totals do not drift.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0307-1")> _
    Public Property Q05C03071() As Decimal
        Get
            Return Me.q05C03071Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03071Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03071Specified() As Boolean
        Get
            Return Me.q05C03071FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03071FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03072 maps to Q05-C0307-2. Setting the amount to Decimal.MaxValue is allowed, and it is
    ''' written as a 29-digit integer that reads back unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0307-2")> _
    Public Property Q05C03072() As Decimal
        Get
            Return Me.q05C03072Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03072Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03072Specified() As Boolean
        Get
            Return Me.q05C03072FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03072FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03074 maps to Q05-C0307-4. Both accessors are plain field access, so they cannot throw
    ''' for any Decimal value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0307-4")> _
    Public Property Q05C03074() As Decimal
        Get
            Return Me.q05C03074Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03074Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03074Specified() As Boolean
        Get
            Return Me.q05C03074FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03074FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03075 maps to Q05-C0307-5. Omitting the element from the input and setting the flag to
    ''' False in code have the same effect on the next write.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0307-5")> _
    Public Property Q05C03075() As Decimal
        Get
            Return Me.q05C03075Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03075Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03075Specified() As Boolean
        Get
            Return Me.q05C03075FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03075FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03082 maps to Q05-C0308-2. A decimal point with no digits after it, such as 5., is
    ''' accepted on read as 5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0308-2")> _
    Public Property Q05C03082() As Decimal
        Get
            Return Me.q05C03082Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03082Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03082Specified() As Boolean
        Get
            Return Me.q05C03082FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03082FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03083 maps to Q05-C0308-3. Only the element's text content is parsed, and any attributes
    ''' placed on Q05-C0308-3 are not read into this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0308-3")> _
    Public Property Q05C03083() As Decimal
        Get
            Return Me.q05C03083Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03083Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03083Specified() As Boolean
        Get
            Return Me.q05C03083FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03083FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03085 maps to Q05-C0308-5. Resetting an object for reuse means setting this flag back to
    ''' False as well as zeroing the amount.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0308-5")> _
    Public Property Q05C03085() As Decimal
        Get
            Return Me.q05C03085Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03085Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03085Specified() As Boolean
        Get
            Return Me.q05C03085FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03085FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03086 maps to Q05-C0308-6. If the flag is True after a read, the next write reproduces
    ''' the element even when the amount was 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0308-6")> _
    Public Property Q05C03086() As Decimal
        Get
            Return Me.q05C03086Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03086Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03086Specified() As Boolean
        Get
            Return Me.q05C03086FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03086FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03093 maps to Q05-C0309-3. The amount 100 and the amount 100.00 are equal when compared,
    ''' so equality checks on these properties ignore trailing zeros.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0309-3")> _
    Public Property Q05C03093() As Decimal
        Get
            Return Me.q05C03093Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03093Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03093Specified() As Boolean
        Get
            Return Me.q05C03093FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03093FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03096 maps to Q05-C0309-6. A document may supply this element without Q05-C0309-3. The
    ''' two flags are set separately, each from its own element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0309-6")> _
    Public Property Q05C03096() As Decimal
        Get
            Return Me.q05C03096Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03096Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03096Specified() As Boolean
        Get
            Return Me.q05C03096FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03096FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03103 maps to Q05-C0310-3. The digit after the last hyphen becomes the final character
    ''' of the identifier, so the suffix -3 gives Q05C03103.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0310-3")> _
    Public Property Q05C03103() As Decimal
        Get
            Return Me.q05C03103Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03103Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03103Specified() As Boolean
        Get
            Return Me.q05C03103FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03103FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03106 maps to Q05-C0310-6. An amount with more than 28 fractional digits in the text is
    ''' rounded to fit Decimal's scale on read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0310-6")> _
    Public Property Q05C03106() As Decimal
        Get
            Return Me.q05C03106Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03106Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03106Specified() As Boolean
        Get
            Return Me.q05C03106FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03106FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03113 maps to Q05-C0311-3. Setting the flag True for an amount whose value was never
    ''' assigned emits an element Q05-C0311-3 with text 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0311-3")> _
    Public Property Q05C03113() As Decimal
        Get
            Return Me.q05C03113Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03113Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03113Specified() As Boolean
        Get
            Return Me.q05C03113FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03113FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03116 maps to Q05-C0311-6. Subtracting one of these amounts from another can go
    ''' negative, and a negative result stored here is written with its minus sign.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0311-6")> _
    Public Property Q05C03116() As Decimal
        Get
            Return Me.q05C03116Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03116Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03116Specified() As Boolean
        Get
            Return Me.q05C03116FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03116FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03122 maps to Q05-C0312-2. Text with a currency symbol, such as $12, does not parse, and
    ''' it fails deserialization.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0312-2")> _
    Public Property Q05C03122() As Decimal
        Get
            Return Me.q05C03122Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03122Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03122Specified() As Boolean
        Get
            Return Me.q05C03122FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03122FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03125 maps to Q05-C0312-5. A caller testing for a supplied value should check
    ''' Q05C03125Specified, because 0 is a legal supplied amount.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0312-5")> _
    Public Property Q05C03125() As Decimal
        Get
            Return Me.q05C03125Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03125Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03125Specified() As Boolean
        Get
            Return Me.q05C03125FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03125FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03132 maps to Q05-C0313-2. The element is matched by its local name and namespace, and a
    ''' matching element sets both this amount and its flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0313-2")> _
    Public Property Q05C03132() As Decimal
        Get
            Return Me.q05C03132Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03132Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03132Specified() As Boolean
        Get
            Return Me.q05C03132FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03132FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03133 maps to Q05-C0313-3. Its flag is independent of the flags of Q05-C0313-2 and
    ''' Q05-C0313-5, so each element of the group can appear alone.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0313-3")> _
    Public Property Q05C03133() As Decimal
        Get
            Return Me.q05C03133Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03133Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03133Specified() As Boolean
        Get
            Return Me.q05C03133FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03133FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03135 maps to Q05-C0313-5. An amount of 3 divided by 4 gives 0.75 exactly in Decimal, so
    ''' ratios with terminating decimals are stored exactly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0313-5")> _
    Public Property Q05C03135() As Decimal
        Get
            Return Me.q05C03135Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03135Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03135Specified() As Boolean
        Get
            Return Me.q05C03135FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03135FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q05C03136 maps to Q05-C0313-6. It is the last pair in this block, and it follows the same
    ''' rule as the rest: the element is written only while Q05C03136Specified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0313-6")> _
    Public Property Q05C03136() As Decimal
        Get
            Return Me.q05C03136Field
        End Get
        Set(ByVal value As Decimal)
            Me.q05C03136Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnoreAttribute on this last flag keeps the Boolean itself out of the XML, and its value
    ''' only decides whether Q05-C0313-6 is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q05C03136Specified() As Boolean
        Get
            Return Me.q05C03136FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q05C03136FieldSpecified = value
        End Set
    End Property

End Class
