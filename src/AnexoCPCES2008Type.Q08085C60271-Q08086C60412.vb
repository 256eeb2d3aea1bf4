' Holds Decimal amounts of AnexoCPCES2008Type for System.Xml.Serialization.XmlSerializer, one
' public property per XML element, named "Q08-085-C6027-1" through "Q08-085-C6039-5" and then
' "Q08-086-C6040-1" onward. Amounts are paired with a Boolean property of the same name plus
' "Specified". On output the serializer writes an amount only when its flag is True, and on input
' it sets the flag for the elements it finds. The getters and setters only read and write backing
' fields, with no rounding, range check or link between amounts, so callers set each amount and
' its flag themselves. Option Strict Off lets callers assign other types that convert to Decimal
' implicitly.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6027-1")>
    Public Property Q08085C60271() As Decimal
        Get
            ' The attribute binds this property to element "Q08-085-C6027-1" because a hyphenated
            ' name is not a legal Visual Basic identifier. Renaming the property leaves the XML
            ' unchanged, but editing the attribute text changes the element the schema receives. A
            ' Decimal can never be Nothing, so an amount that was never set reads as 0, and the
            ' value alone cannot tell "declared as zero" from "not declared".
            Return Me.q08085C60271Field
        End Get
        Set
            ' The setter only stores the amount and leaves Q08085C60271Specified as it was.
            ' Assigning a value without also setting that flag to True keeps the element out of
            ' the file, and no error is raised. The same holds for every amount in this class.
            Me.q08085C60271Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60271Specified() As Boolean
        Get
            ' XmlSerializer pairs each amount with a Boolean of the same name plus the suffix
            ' "Specified" and writes the amount only when this returns True. This flag is the only
            ' way a 0 can appear in the file. XmlIgnore stops the flag itself from being written
            ' as an element.
            Return Me.q08085C60271FieldSpecified
        End Get
        Set
            ' When a file is read back, XmlSerializer sets this to True if the element was present
            ' and leaves it False if it was absent, in which case the amount stays 0. Check the
            ' flag before treating a loaded amount as declared. Setting the flag to False drops
            ' the element from the output but keeps the stored amount in memory.
            Me.q08085C60271FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6027-2")>
    Public Property Q08085C60272() As Decimal
        Get
            ' Each of the five columns of row C6027 has its own flag. A row can therefore be
            ' written with some columns present and others left out, and nothing in this class
            ' keeps the columns of one row in step.
            Return Me.q08085C60272Field
        End Get
        Set
            ' Under Option Strict Off a Double can be assigned here without a D suffix or CDec,
            ' and it is converted on the way in. For example, x.Q08085C60272 = 12.5 stores 12.5,
            ' but x.Q08085C60272 = 1 / 3 stores 0.333333333333333, because a Double converts to at
            ' most 15 significant digits of Decimal. Use Decimal operands, such as 1D / 3D, when
            ' more digits are needed.
            Me.q08085C60272Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60272Specified() As Boolean
        Get
            ' Example: with Q08085C60272 = 0 and this flag True, the file gets a "Q08-085-C6027-2"
            ' element holding 0. With the flag False, the element does not appear at all, whatever
            ' the amount is.
            Return Me.q08085C60272FieldSpecified
        End Get
        Set
            ' The setter is public, so code other than the serializer can mark this column as
            ' declared. The flag does not check that the amount was ever assigned, so
            ' x.Q08085C60272Specified = True on its own writes the element with whatever the
            ' amount holds.
            Me.q08085C60272FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6027-3")>
    Public Property Q08085C60273() As Decimal
        Get
            ' The property name is the element name with its hyphens removed: "Q08-085-C6027-3"
            ' loses three hyphens and becomes Q08085C60273. Keeping that rule lets a maintainer
            ' find the property for an element by eye, but the serializer uses only the attribute
            ' text.
            Return Me.q08085C60273Field
        End Get
        Set
            ' With Option Strict Off a String can also be assigned here. That conversion uses the
            ' current culture's separators, not the invariant format of the XML file, so the same
            ' text can give different amounts under different regional settings. Text that does
            ' not convert throws InvalidCastException at the caller before the field is touched.
            Me.q08085C60273Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60273Specified() As Boolean
        Get
            ' Element names are matched exactly, including case, when a file is read. An element
            ' spelled "q08-085-c6027-3" does not bind to Q08085C60273, so this flag stays False
            ' and the amount stays 0.
            Return Me.q08085C60273FieldSpecified
        End Get
        Set
            ' By default XmlSerializer skips an element it cannot match instead of throwing. A
            ' misspelt name in the attribute or in the file therefore shows up only as a column
            ' that never loads.
            Me.q08085C60273FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6027-4")>
    Public Property Q08085C60274() As Decimal
        Get
            ' Decimal is a value type, so callers receive a copy. Changing a local variable filled
            ' from this getter does not change the stored amount; assign the property again to
            ' keep the change.
            Return Me.q08085C60274Field
        End Get
        Set
            ' Decimal stores base-ten fractions exactly within its 28 to 29 significant digits, so
            ' 0.1D + 0.2D equals 0.3D, which would not hold for Double. Totals built from these
            ' amounts stay exact as long as every operand remains Decimal.
            Me.q08085C60274Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60274Specified() As Boolean
        Get
            ' XmlSerializer reads this getter while writing, to decide whether to emit
            ' "Q08-085-C6027-4". The getter has no side effects, so calling it from other code
            ' does not change what is written.
            Return Me.q08085C60274FieldSpecified
        End Get
        Set
            ' The amount is not checked for sign. Storing -250.75 in Q08085C60274 and setting this
            ' flag True writes "-250.75", so any rule that an amount must be zero or positive has
            ' to be enforced by the caller.
            Me.q08085C60274FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6027-5")>
    Public Property Q08085C60275() As Decimal
        Get
            ' XmlSerializer writes a Decimal through XmlConvert, using invariant formatting: a
            ' period as the decimal separator and no thousands grouping, regardless of the Windows
            ' regional settings used on screen. The scale of the value is kept. For example,
            ' 1234.5 is written as "1234.5" and 1234.50 as "1234.50". The property does not round,
            ' so any rounding to a fixed number of places has to happen before the value is
            ' assigned.
            Return Me.q08085C60275Field
        End Get
        Set
            ' On reading, the element text is parsed as an invariant-format Decimal. Text that is
            ' not a number, or that lies outside the Decimal range, makes Deserialize throw an
            ' InvalidOperationException instead of leaving this amount at 0.
            Me.q08085C60275Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60275Specified() As Boolean
        Get
            ' The serializer links this flag to Q08085C60275 only by name. If either property is
            ' renamed without the other, the pair breaks and the amount is then written on every
            ' call to Serialize, 0 included.
            Return Me.q08085C60275FieldSpecified
        End Get
        Set
            ' The attribute gives no Namespace, so each element here is written and expected in
            ' the namespace that applies to this type. On reading, an element with the right local
            ' name in another namespace is not bound.
            Me.q08085C60275FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6028-1")>
    Public Property Q08085C60281() As Decimal
        Get
            ' Row C6028 repeats the layout of C6027: elements "-1" to "-5", each backed by its own
            ' amount and flag pair. Adding an amount here means adding both the value property
            ' with its element name and the matching Specified property; without the flag, a 0
            ' could never be written.
            Return Me.q08085C60281Field
        End Get
        Set
            ' XmlConvert accepts a leading sign, one decimal point and surrounding white space
            ' when it parses an amount. For example, " 12.5 " reads as 12.5, but "1,234.5" and
            ' "1.5E2" are rejected, because group separators and exponents are not allowed.
            Me.q08085C60281Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60281Specified() As Boolean
        Get
            ' Decimal comparison ignores scale: a loaded 1234.50 equals 1234.5 with =, even though
            ' the two are written differently. Compare amounts as numbers rather than as text.
            Return Me.q08085C60281FieldSpecified
        End Get
        Set
            ' Code that walks these properties by reflection sees an amount and its flag as
            ' separate members. To pair them it needs the name rule, Q08085C60281 plus
            ' "Specified", since no other link exists.
            Me.q08085C60281FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6028-2")>
    Public Property Q08085C60282() As Decimal
        Get
            ' Adding the five columns of a row in Decimal throws OverflowException if the sum
            ' passes Decimal.MaxValue, about 7.9E28, rather than wrapping around.
            Return Me.q08085C60282Field
        End Get
        Set
            ' Setting the amount back to 0 does not clear the flag. If Q08085C60282Specified was
            ' True, a later Serialize still writes "Q08-085-C6028-2" holding 0.
            Me.q08085C60282Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60282Specified() As Boolean
        Get
            ' To see whether a row has any content, test its five flags, not its five amounts. A
            ' row is absent from the file only when all five flags are False.
            Return Me.q08085C60282FieldSpecified
        End Get
        Set
            ' Deserialize goes through this public setter, so any logic added here also runs while
            ' a file is loaded, and only for elements that are present.
            Me.q08085C60282FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6028-3")>
    Public Property Q08085C60283() As Decimal
        Get
            ' A value loaded as "100.00" keeps scale 2, so serializing the same object again
            ' writes "100.00", not "100". Arithmetic can change the scale: 100.00D * 1.5D gives
            ' 150.000, which is written with three decimal places.
            Return Me.q08085C60283Field
        End Get
        Set
            ' Math.Round(value, 2) rounds halves to the even digit by default, so 2.345D becomes
            ' 2.34 and 2.355D becomes 2.36. Pass MidpointRounding.AwayFromZero to get 2.35 and
            ' 2.36 instead.
            Me.q08085C60283Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60283Specified() As Boolean
        Get
            ' Copying one instance into another has to copy each flag along with its amount. If
            ' only the amounts are copied, the target keeps its own flags and may write fewer or
            ' more elements than the source.
            Return Me.q08085C60283FieldSpecified
        End Get
        Set
            ' Setting this flag True marks only column 3 of row C6028; the flags of columns 1, 2,
            ' 4 and 5 keep whatever values they had.
            Me.q08085C60283FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6028-4")>
    Public Property Q08085C60284() As Decimal
        Get
            ' Showing this amount with ToString() uses the current culture, so it may appear as
            ' "1234,5" on screen while the file holds "1234.5". Use
            ' ToString(CultureInfo.InvariantCulture) when the text must match the file.
            Return Me.q08085C60284Field
        End Get
        Set
            Me.q08085C60284Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60284Specified() As Boolean
        Get
            ' The order in which an amount and its flag are assigned does not matter. Setting the
            ' flag first and the amount second gives the same output, because Serialize reads both
            ' only when it runs.
            Return Me.q08085C60284FieldSpecified
        End Get
        Set
            ' Serialize captures the state at the moment it runs. Changing this flag afterwards
            ' has no effect on a document already written.
            Me.q08085C60284FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6028-5")>
    Public Property Q08085C60285() As Decimal
        Get
            ' The getter returns the stored amount whatever the flag says. Check
            ' Q08085C60285Specified first when an undeclared column has to be kept out of a total.
            Return Me.q08085C60285Field
        End Get
        Set
            ' Any Decimal is accepted, up to Decimal.MaxValue. That value is written as the
            ' 29-digit integer "79228162514264337593543950335", because the invariant format never
            ' uses an exponent.
            Me.q08085C60285Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60285Specified() As Boolean
        Get
            ' Deserialize builds a new object, so flags from an earlier object do not carry over.
            ' In the result, only the flags of elements the file contains are True.
            Return Me.q08085C60285FieldSpecified
        End Get
        Set
            ' The flag belongs to one instance, not to the type, so marking a column on one object
            ' leaves the same column unchanged on every other object.
            Me.q08085C60285FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6029-1")>
    Public Property Q08085C60291() As Decimal
        Get
            ' Row C6029 follows the same five-column layout. The element name and the property
            ' name must keep the same row and column digits, because nothing but the attribute
            ' text links a property to its element.
            Return Me.q08085C60291Field
        End Get
        Set
            ' Under Option Strict Off, a Double too large for Decimal, such as 1E30, throws
            ' OverflowException when assigned here, and the stored amount stays as it was.
            Me.q08085C60291Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60291Specified() As Boolean
        Get
            ' For row C6029 this flag governs "Q08-085-C6029-1". A loop that fills the row from an
            ' array of five values has to map index 0 to column 1 and set both the amount and the
            ' flag for every index.
            Return Me.q08085C60291FieldSpecified
        End Get
        Set
            ' Because the flag itself is never written, a round trip keeps it only through the
            ' presence of the element: a True flag comes back True and a False one comes back
            ' False.
            Me.q08085C60291FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6029-2")>
    Public Property Q08085C60292() As Decimal
        Get
            ' Integer values are also accepted: x.Q08085C60292 = 500 widens to 500D and is written
            ' as "500" with no decimal point, because its scale is 0.
            Return Me.q08085C60292Field
        End Get
        Set
            Me.q08085C60292Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60292Specified() As Boolean
        Get
            ' A file holding "500" here and another holding "500.0" load to equal amounts, yet
            ' they write back differently, as "500" and "500.0", because the scale is kept.
            Return Me.q08085C60292FieldSpecified
        End Get
        Set
            Me.q08085C60292FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6029-3")>
    Public Property Q08085C60293() As Decimal
        Get
            ' Decimal.Truncate and Math.Floor shorten an amount without rounding, but they differ
            ' for negatives: Math.Floor(-2.5D) gives -3, while Decimal.Truncate(-2.5D) gives -2.
            Return Me.q08085C60293Field
        End Get
        Set
            Me.q08085C60293Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60293Specified() As Boolean
        Get
            Return Me.q08085C60293FieldSpecified
        End Get
        Set
            Me.q08085C60293FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6029-4")>
    Public Property Q08085C60294() As Decimal
        Get
            ' Dividing by an amount throws DivideByZeroException when the divisor is a column that
            ' reads 0, which includes any column that was never declared.
            Return Me.q08085C60294Field
        End Get
        Set
            Me.q08085C60294Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60294Specified() As Boolean
        Get
            Return Me.q08085C60294FieldSpecified
        End Get
        Set
            Me.q08085C60294FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6029-5")>
    Public Property Q08085C60295() As Decimal
        Get
            ' Code that reads these elements by hand should parse them with XmlConvert.ToDecimal
            ' to match the serializer. Decimal.Parse without a culture follows the current
            ' regional settings instead.
            Return Me.q08085C60295Field
        End Get
        Set
            Me.q08085C60295Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60295Specified() As Boolean
        Get
            Return Me.q08085C60295FieldSpecified
        End Get
        Set
            Me.q08085C60295FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6030-1")>
    Public Property Q08085C60301() As Decimal
        Get
            ' Row C6030 follows the same five-column layout, with one independent flag per column.
            Return Me.q08085C60301Field
        End Get
        Set
            ' Assigning Nothing from an Object variable under Option Strict Off converts to 0D
            ' rather than throwing, so the amount becomes 0 while its flag keeps its old value.
            Me.q08085C60301Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60301Specified() As Boolean
        Get
            ' Nothing converts to False for this Boolean in the same way, which removes the column
            ' from the output.
            Return Me.q08085C60301FieldSpecified
        End Get
        Set
            Me.q08085C60301FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6030-2")>
    Public Property Q08085C60302() As Decimal
        Get
            ' Undeclared columns read as 0, so they leave a sum unchanged but do change an
            ' average. With columns of 10 and 20 and three undeclared columns, the average over
            ' five is 6, not 15.
            Return Me.q08085C60302Field
        End Get
        Set
            Me.q08085C60302Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60302Specified() As Boolean
        Get
            Return Me.q08085C60302FieldSpecified
        End Get
        Set
            Me.q08085C60302FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6030-3")>
    Public Property Q08085C60303() As Decimal
        Get
            ' Decimal.Round(x, 0) gives a Decimal whose scale is 0, so 12.70D rounds to 13 and is
            ' written as "13".
            Return Me.q08085C60303Field
        End Get
        Set
            Me.q08085C60303Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60303Specified() As Boolean
        Get
            Return Me.q08085C60303FieldSpecified
        End Get
        Set
            Me.q08085C60303FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6030-4")>
    Public Property Q08085C60304() As Decimal
        Get
            ' Multiplying by a rate can add decimal places: 19.99D * 0.23D gives 4.5977, which is
            ' written as "4.5977" unless it is rounded before it is assigned.
            Return Me.q08085C60304Field
        End Get
        Set
            Me.q08085C60304Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60304Specified() As Boolean
        Get
            Return Me.q08085C60304FieldSpecified
        End Get
        Set
            Me.q08085C60304FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6030-5")>
    Public Property Q08085C60305() As Decimal
        Get
            ' A unary minus flips the sign and keeps the scale, so -(12.50D) is written as
            ' "-12.50".
            Return Me.q08085C60305Field
        End Get
        Set
            Me.q08085C60305Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60305Specified() As Boolean
        Get
            Return Me.q08085C60305FieldSpecified
        End Get
        Set
            Me.q08085C60305FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6031-1")>
    Public Property Q08085C60311() As Decimal
        Get
            ' Row C6031 follows the same five-column layout. Copying a pair from a neighbouring
            ' row means changing the attribute text, both property names and both backing field
            ' names together. If one of them is missed, two properties point at the same element
            ' or the same field.
            Return Me.q08085C60311Field
        End Get
        Set
            ' Assigning one amount from another copies the value with its scale, so x.Q08085C60311
            ' = x.Q08085C60301 makes both write the same text, provided both flags are True.
            Me.q08085C60311Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60311Specified() As Boolean
        Get
            ' Copying an amount as above does not copy its flag; Q08085C60311Specified keeps its
            ' own setting until it is assigned.
            Return Me.q08085C60311FieldSpecified
        End Get
        Set
            Me.q08085C60311FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6031-2")>
    Public Property Q08085C60312() As Decimal
        Get
            Return Me.q08085C60312Field
        End Get
        Set
            ' A converted Double keeps only the digits the conversion produced, so assigning 0.1 +
            ' 0.2 as Doubles stores 0.3, while the same sum kept in Double would print as
            ' 0.30000000000000004.
            Me.q08085C60312Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60312Specified() As Boolean
        Get
            Return Me.q08085C60312FieldSpecified
        End Get
        Set
            ' Under Option Strict Off a flag also accepts numbers: 0 converts to False and any
            ' other number converts to True.
            Me.q08085C60312FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6031-3")>
    Public Property Q08085C60313() As Decimal
        Get
            Return Me.q08085C60313Field
        End Get
        Set
            Me.q08085C60313Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60313Specified() As Boolean
        Get
            Return Me.q08085C60313FieldSpecified
        End Get
        Set
            Me.q08085C60313FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6031-4")>
    Public Property Q08085C60314() As Decimal
        Get
            Return Me.q08085C60314Field
        End Get
        Set
            ' Converting an amount to Integer under Option Strict Off rounds halves to even, so
            ' 2.5 gives 2 and 3.5 gives 4. A value beyond the Integer range throws
            ' OverflowException.
            Me.q08085C60314Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60314Specified() As Boolean
        Get
            Return Me.q08085C60314FieldSpecified
        End Get
        Set
            Me.q08085C60314FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6031-5")>
    Public Property Q08085C60315() As Decimal
        Get
            Return Me.q08085C60315Field
        End Get
        Set
            ' 1D / 3D gives 0.3333333333333333333333333333, with 28 decimal places. Assigning that
            ' result here writes all 28 digits unless it is rounded first.
            Me.q08085C60315Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60315Specified() As Boolean
        Get
            Return Me.q08085C60315FieldSpecified
        End Get
        Set
            ' If any amount in a document fails to parse, Deserialize throws and returns no
            ' object, so the amounts that did parse are not available either.
            Me.q08085C60315FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6032-1")>
    Public Property Q08085C60321() As Decimal
        Get
            ' Row C6032 keeps the five-column layout, so its properties run from Q08085C60321 to
            ' Q08085C60325, matching "Q08-085-C6032-1" to "Q08-085-C6032-5".
            Return Me.q08085C60321Field
        End Get
        Set
            Me.q08085C60321Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60321Specified() As Boolean
        Get
            Return Me.q08085C60321FieldSpecified
        End Get
        Set
            Me.q08085C60321FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6032-2")>
    Public Property Q08085C60322() As Decimal
        Get
            Return Me.q08085C60322Field
        End Get
        Set
            Me.q08085C60322Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60322Specified() As Boolean
        Get
            Return Me.q08085C60322FieldSpecified
        End Get
        Set
            Me.q08085C60322FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6032-3")>
    Public Property Q08085C60323() As Decimal
        Get
            Return Me.q08085C60323Field
        End Get
        Set
            Me.q08085C60323Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60323Specified() As Boolean
        Get
            Return Me.q08085C60323FieldSpecified
        End Get
        Set
            Me.q08085C60323FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6032-4")>
    Public Property Q08085C60324() As Decimal
        Get
            Return Me.q08085C60324Field
        End Get
        Set
            Me.q08085C60324Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60324Specified() As Boolean
        Get
            Return Me.q08085C60324FieldSpecified
        End Get
        Set
            Me.q08085C60324FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6032-5")>
    Public Property Q08085C60325() As Decimal
        Get
            Return Me.q08085C60325Field
        End Get
        Set
            Me.q08085C60325Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60325Specified() As Boolean
        Get
            Return Me.q08085C60325FieldSpecified
        End Get
        Set
            Me.q08085C60325FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6033-1")>
    Public Property Q08085C60331() As Decimal
        Get
            ' Row C6033 also has five columns; its flags run from Q08085C60331Specified to
            ' Q08085C60335Specified, one for each element.
            Return Me.q08085C60331Field
        End Get
        Set
            Me.q08085C60331Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60331Specified() As Boolean
        Get
            Return Me.q08085C60331FieldSpecified
        End Get
        Set
            Me.q08085C60331FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6033-2")>
    Public Property Q08085C60332() As Decimal
        Get
            Return Me.q08085C60332Field
        End Get
        Set
            Me.q08085C60332Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60332Specified() As Boolean
        Get
            Return Me.q08085C60332FieldSpecified
        End Get
        Set
            Me.q08085C60332FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6033-3")>
    Public Property Q08085C60333() As Decimal
        Get
            Return Me.q08085C60333Field
        End Get
        Set
            Me.q08085C60333Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60333Specified() As Boolean
        Get
            Return Me.q08085C60333FieldSpecified
        End Get
        Set
            Me.q08085C60333FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6033-4")>
    Public Property Q08085C60334() As Decimal
        Get
            Return Me.q08085C60334Field
        End Get
        Set
            Me.q08085C60334Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60334Specified() As Boolean
        Get
            Return Me.q08085C60334FieldSpecified
        End Get
        Set
            Me.q08085C60334FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6033-5")>
    Public Property Q08085C60335() As Decimal
        Get
            Return Me.q08085C60335Field
        End Get
        Set
            Me.q08085C60335Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60335Specified() As Boolean
        Get
            Return Me.q08085C60335FieldSpecified
        End Get
        Set
            Me.q08085C60335FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6034-1")>
    Public Property Q08085C60341() As Decimal
        Get
            ' Row C6034 follows the same naming: "C6034-2" becomes the suffix C60342, the row
            ' digits followed directly by the column digit.
            Return Me.q08085C60341Field
        End Get
        Set
            Me.q08085C60341Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60341Specified() As Boolean
        Get
            Return Me.q08085C60341FieldSpecified
        End Get
        Set
            Me.q08085C60341FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6034-2")>
    Public Property Q08085C60342() As Decimal
        Get
            Return Me.q08085C60342Field
        End Get
        Set
            Me.q08085C60342Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60342Specified() As Boolean
        Get
            Return Me.q08085C60342FieldSpecified
        End Get
        Set
            Me.q08085C60342FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6034-3")>
    Public Property Q08085C60343() As Decimal
        Get
            Return Me.q08085C60343Field
        End Get
        Set
            Me.q08085C60343Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60343Specified() As Boolean
        Get
            Return Me.q08085C60343FieldSpecified
        End Get
        Set
            Me.q08085C60343FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6034-4")>
    Public Property Q08085C60344() As Decimal
        Get
            Return Me.q08085C60344Field
        End Get
        Set
            Me.q08085C60344Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60344Specified() As Boolean
        Get
            Return Me.q08085C60344FieldSpecified
        End Get
        Set
            Me.q08085C60344FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6034-5")>
    Public Property Q08085C60345() As Decimal
        Get
            Return Me.q08085C60345Field
        End Get
        Set
            Me.q08085C60345Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60345Specified() As Boolean
        Get
            Return Me.q08085C60345FieldSpecified
        End Get
        Set
            Me.q08085C60345FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6035-1")>
    Public Property Q08085C60351() As Decimal
        Get
            ' Rows C6027 to C6039 make thirteen rows of five columns, 65 amounts under the Q08-085
            ' prefix, each with its own flag.
            Return Me.q08085C60351Field
        End Get
        Set
            Me.q08085C60351Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60351Specified() As Boolean
        Get
            Return Me.q08085C60351FieldSpecified
        End Get
        Set
            Me.q08085C60351FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6035-2")>
    Public Property Q08085C60352() As Decimal
        Get
            Return Me.q08085C60352Field
        End Get
        Set
            Me.q08085C60352Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60352Specified() As Boolean
        Get
            Return Me.q08085C60352FieldSpecified
        End Get
        Set
            Me.q08085C60352FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6035-3")>
    Public Property Q08085C60353() As Decimal
        Get
            Return Me.q08085C60353Field
        End Get
        Set
            Me.q08085C60353Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60353Specified() As Boolean
        Get
            Return Me.q08085C60353FieldSpecified
        End Get
        Set
            Me.q08085C60353FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6035-4")>
    Public Property Q08085C60354() As Decimal
        Get
            Return Me.q08085C60354Field
        End Get
        Set
            Me.q08085C60354Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60354Specified() As Boolean
        Get
            Return Me.q08085C60354FieldSpecified
        End Get
        Set
            Me.q08085C60354FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6035-5")>
    Public Property Q08085C60355() As Decimal
        Get
            Return Me.q08085C60355Field
        End Get
        Set
            Me.q08085C60355Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60355Specified() As Boolean
        Get
            Return Me.q08085C60355FieldSpecified
        End Get
        Set
            Me.q08085C60355FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6036-1")>
    Public Property Q08085C60361() As Decimal
        Get
            ' Row C6036 uses the same Decimal storage, so the conversion and rounding rules
            ' described above apply to its five columns unchanged.
            Return Me.q08085C60361Field
        End Get
        Set
            Me.q08085C60361Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60361Specified() As Boolean
        Get
            Return Me.q08085C60361FieldSpecified
        End Get
        Set
            Me.q08085C60361FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6036-2")>
    Public Property Q08085C60362() As Decimal
        Get
            Return Me.q08085C60362Field
        End Get
        Set
            Me.q08085C60362Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60362Specified() As Boolean
        Get
            Return Me.q08085C60362FieldSpecified
        End Get
        Set
            Me.q08085C60362FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6036-3")>
    Public Property Q08085C60363() As Decimal
        Get
            Return Me.q08085C60363Field
        End Get
        Set
            Me.q08085C60363Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60363Specified() As Boolean
        Get
            Return Me.q08085C60363FieldSpecified
        End Get
        Set
            Me.q08085C60363FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6036-4")>
    Public Property Q08085C60364() As Decimal
        Get
            Return Me.q08085C60364Field
        End Get
        Set
            Me.q08085C60364Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60364Specified() As Boolean
        Get
            Return Me.q08085C60364FieldSpecified
        End Get
        Set
            Me.q08085C60364FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6036-5")>
    Public Property Q08085C60365() As Decimal
        Get
            Return Me.q08085C60365Field
        End Get
        Set
            Me.q08085C60365Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60365Specified() As Boolean
        Get
            Return Me.q08085C60365FieldSpecified
        End Get
        Set
            Me.q08085C60365FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6037-1")>
    Public Property Q08085C60371() As Decimal
        Get
            ' Row C6037: Decimal.MinValue, the negative of Decimal.MaxValue, is also accepted here
            ' and is written with a leading minus sign and no exponent.
            Return Me.q08085C60371Field
        End Get
        Set
            Me.q08085C60371Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60371Specified() As Boolean
        Get
            ' Under Option Strict Off this flag accepts "True" or "False" as text, in any letter
            ' case, but text such as "yes" throws InvalidCastException.
            Return Me.q08085C60371FieldSpecified
        End Get
        Set
            Me.q08085C60371FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6037-2")>
    Public Property Q08085C60372() As Decimal
        Get
            Return Me.q08085C60372Field
        End Get
        Set
            Me.q08085C60372Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60372Specified() As Boolean
        Get
            Return Me.q08085C60372FieldSpecified
        End Get
        Set
            Me.q08085C60372FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6037-3")>
    Public Property Q08085C60373() As Decimal
        Get
            Return Me.q08085C60373Field
        End Get
        Set
            Me.q08085C60373Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60373Specified() As Boolean
        Get
            Return Me.q08085C60373FieldSpecified
        End Get
        Set
            Me.q08085C60373FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6037-4")>
    Public Property Q08085C60374() As Decimal
        Get
            Return Me.q08085C60374Field
        End Get
        Set
            Me.q08085C60374Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60374Specified() As Boolean
        Get
            Return Me.q08085C60374FieldSpecified
        End Get
        Set
            Me.q08085C60374FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6037-5")>
    Public Property Q08085C60375() As Decimal
        Get
            Return Me.q08085C60375Field
        End Get
        Set
            Me.q08085C60375Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60375Specified() As Boolean
        Get
            Return Me.q08085C60375FieldSpecified
        End Get
        Set
            Me.q08085C60375FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6038-1")>
    Public Property Q08085C60381() As Decimal
        Get
            ' Row C6038 keeps the mapping unchanged: "Q08-085-C6038-4" is bound to Q08085C60384,
            ' whose flag is Q08085C60384Specified.
            Return Me.q08085C60381Field
        End Get
        Set
            Me.q08085C60381Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60381Specified() As Boolean
        Get
            Return Me.q08085C60381FieldSpecified
        End Get
        Set
            Me.q08085C60381FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6038-2")>
    Public Property Q08085C60382() As Decimal
        Get
            Return Me.q08085C60382Field
        End Get
        Set
            Me.q08085C60382Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60382Specified() As Boolean
        Get
            Return Me.q08085C60382FieldSpecified
        End Get
        Set
            Me.q08085C60382FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6038-3")>
    Public Property Q08085C60383() As Decimal
        Get
            Return Me.q08085C60383Field
        End Get
        Set
            Me.q08085C60383Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60383Specified() As Boolean
        Get
            Return Me.q08085C60383FieldSpecified
        End Get
        Set
            Me.q08085C60383FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6038-4")>
    Public Property Q08085C60384() As Decimal
        Get
            Return Me.q08085C60384Field
        End Get
        Set
            Me.q08085C60384Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60384Specified() As Boolean
        Get
            Return Me.q08085C60384FieldSpecified
        End Get
        Set
            Me.q08085C60384FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6038-5")>
    Public Property Q08085C60385() As Decimal
        Get
            Return Me.q08085C60385Field
        End Get
        Set
            Me.q08085C60385Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60385Specified() As Boolean
        Get
            Return Me.q08085C60385FieldSpecified
        End Get
        Set
            Me.q08085C60385FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6039-1")>
    Public Property Q08085C60391() As Decimal
        Get
            ' Row C6039 is the last row under the Q08-085 prefix. All rows from C6027 to this one
            ' have exactly five columns.
            Return Me.q08085C60391Field
        End Get
        Set
            Me.q08085C60391Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60391Specified() As Boolean
        Get
            Return Me.q08085C60391FieldSpecified
        End Get
        Set
            Me.q08085C60391FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6039-2")>
    Public Property Q08085C60392() As Decimal
        Get
            Return Me.q08085C60392Field
        End Get
        Set
            Me.q08085C60392Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60392Specified() As Boolean
        Get
            Return Me.q08085C60392FieldSpecified
        End Get
        Set
            Me.q08085C60392FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6039-3")>
    Public Property Q08085C60393() As Decimal
        Get
            Return Me.q08085C60393Field
        End Get
        Set
            Me.q08085C60393Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60393Specified() As Boolean
        Get
            Return Me.q08085C60393FieldSpecified
        End Get
        Set
            Me.q08085C60393FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6039-4")>
    Public Property Q08085C60394() As Decimal
        Get
            Return Me.q08085C60394Field
        End Get
        Set
            Me.q08085C60394Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60394Specified() As Boolean
        Get
            Return Me.q08085C60394FieldSpecified
        End Get
        Set
            Me.q08085C60394FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-085-C6039-5")>
    Public Property Q08085C60395() As Decimal
        Get
            Return Me.q08085C60395Field
        End Get
        Set
            Me.q08085C60395Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08085C60395Specified() As Boolean
        Get
            Return Me.q08085C60395FieldSpecified
        End Get
        Set
            Me.q08085C60395FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6040-1")>
    Public Property Q08086C60401() As Decimal
        Get
            ' From here the prefix changes to Q08-086, and row C6040 has six columns, "-1" to
            ' "-6", one more than every Q08-085 row. Code that assumes the five-column layout of
            ' the rows above will skip Q08086C60406.
            Return Me.q08086C60401Field
        End Get
        Set
            ' Amounts under Q08-086 use the same Decimal storage and invariant writing as those
            ' under Q08-085.
            Me.q08086C60401Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08086C60401Specified() As Boolean
        Get
            ' The Q08-086 flags follow the same rule as those of Q08-085: the amount is written
            ' only while this returns True, and a file without the element leaves it False.
            Return Me.q08086C60401FieldSpecified
        End Get
        Set
            Me.q08086C60401FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6040-2")>
    Public Property Q08086C60402() As Decimal
        Get
            ' The property name keeps the prefix digits as well: "Q08-086-C6040-2" becomes
            ' Q08086C60402, so Q08085 and Q08086 names differ only in the sixth character.
            Return Me.q08086C60402Field
        End Get
        Set
            Me.q08086C60402Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08086C60402Specified() As Boolean
        Get
            Return Me.q08086C60402FieldSpecified
        End Get
        Set
            Me.q08086C60402FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6040-3")>
    Public Property Q08086C60403() As Decimal
        Get
            Return Me.q08086C60403Field
        End Get
        Set
            Me.q08086C60403Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08086C60403Specified() As Boolean
        Get
            Return Me.q08086C60403FieldSpecified
        End Get
        Set
            Me.q08086C60403FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6040-4")>
    Public Property Q08086C60404() As Decimal
        Get
            Return Me.q08086C60404Field
        End Get
        Set
            Me.q08086C60404Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08086C60404Specified() As Boolean
        Get
            Return Me.q08086C60404FieldSpecified
        End Get
        Set
            Me.q08086C60404FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6040-5")>
    Public Property Q08086C60405() As Decimal
        Get
            Return Me.q08086C60405Field
        End Get
        Set
            Me.q08086C60405Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08086C60405Specified() As Boolean
        Get
            Return Me.q08086C60405FieldSpecified
        End Get
        Set
            Me.q08086C60405FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6040-6")>
    Public Property Q08086C60406() As Decimal
        Get
            ' This sixth column, "Q08-086-C6040-6", is written only when Q08086C60406Specified is
            ' True, the same as the other columns.
            Return Me.q08086C60406Field
        End Get
        Set
            ' A total over row C6040 has six terms. With columns of 10, 20, 30, 40, 50 and 60 it
            ' gives 210, while a five-column sum gives 150 and misses the 60.
            Me.q08086C60406Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08086C60406Specified() As Boolean
        Get
            Return Me.q08086C60406FieldSpecified
        End Get
        Set
            ' To check whether row C6040 has any content, test all six flags,
            ' Q08086C60401Specified through Q08086C60406Specified.
            Me.q08086C60406FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6041-1")>
    Public Property Q08086C60411() As Decimal
        Get
            ' Row C6041 starts here under the Q08-086 prefix. Each of its columns is again stored
            ' as a separate amount, and its element name comes only from the attribute text.
            Return Me.q08086C60411Field
        End Get
        Set
            ' The row digits follow the prefix directly, so this name reads as Q08086, then C6041,
            ' then column 1.
            Me.q08086C60411Field = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q08086C60411Specified() As Boolean
        Get
            Return Me.q08086C60411FieldSpecified
        End Get
        Set
            Me.q08086C60411FieldSpecified = Value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q08-086-C6041-2")>
    Public Property Q08086C60412() As Decimal
        Get
            ' Converting this amount to Double for display or charting can lose digits: a Double
            ' holds only about 15 to 17 significant digits, while the Decimal may hold up to 29.
            Return Me.q08086C60412Field
        End Get
        Set
            ' The setter stores the value as given, so the getter returns it unchanged, with the
            ' same scale.
            Me.q08086C60412Field = Value
        End Set
    End Property

End Class
