' Holds amount cells of groups B0822 to B0827 of AnexoBType as Decimal properties, with Boolean
' partners named after them plus Specified. Every accessor only reads or writes its own backing
' field, with no check, conversion or link to another member. What XmlSerializer writes therefore
' depends wholly on the attribute strings and on the values present when Serialize runs. On
' writing, the serializer consults a cell's flag and uses the amount getter for flagged cells; on
' reading, it passes the parsed element text to the amount setter and marks the flag True. Callers
' may set an amount and its flag in either order, and Option Strict Off lets them assign Double,
' String, Integer or Object values, converted at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization
Imports System.Xml.Schema
Imports Microsoft.VisualBasic

Partial Public Class AnexoBType

    ''' <summary>
    ''' Each numbered cell of this block is a Decimal amount paired with a Boolean flag.
    ''' XmlSerializer finds the pair by name: the public Boolean named after the amount property
    ''' plus "Specified". When the flag is False, the amount's element is left out of the XML.
    ''' When the flag is True, the element is written even if the amount is zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082210Specified() As Boolean
        Get
            ' The serializer reads this flag before it writes Q063-B0822-10. That is why the
            ' flag, not the amount, decides whether the element appears in the output.
            Return Me.q063B082210FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' On reading XML, the serializer sets this to True only when the element is
            ' present. A document without the element leaves it False.
            Me.q063B082210FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element names with hyphens are not legal Visual Basic identifiers, so the property name
    ''' drops the hyphens and this attribute carries the real name. Renaming the property does
    ''' not change the XML. Editing this string does.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0822-11")>
    Public Property Q063B082211() As Decimal
        Get
            ' Decimal defaults to 0, so an unset cell and a cell set to zero hold the same
            ' value here. Only the paired flag tells them apart.
            Return Me.q063B082211Field
        End Get
        Set(ByVal value As Decimal)
            ' Storing an amount does not raise Q063B082211Specified. A caller that sets the
            ' value but not the flag gets no Q063-B0822-11 element in the output, and no error
            ' is raised.
            Me.q063B082211Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The link to the amount still relies on
    ''' the name matching exactly. If one is renamed without the other, the flag no longer
    ''' controls anything, and the amount is written on every run, zero included.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082211Specified() As Boolean
        Get
            ' False with an amount of 0 means the cell is absent. True with an amount of 0
            ' means an explicit zero is written.
            Return Me.q063B082211FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Under Option Strict Off a non-Boolean value is converted when assigned: Integer 0
            ' stores False and any other number, such as 2 or -1, stores True. A String converts
            ' if it reads as True, False or a number, so "0" stores False, while text such as
            ' "yes" raises InvalidCastException before the field changes.
            Me.q063B082211FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer writes elements in the order the properties are declared, because no Order
    ''' is given in the attributes. Moving a property moves its element in the output, so the
    ''' declaration order must be kept as it stands.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0822-12")>
    Public Property Q063B082212() As Decimal
        Get
            ' The amount is written with invariant formatting, so the decimal separator is
            ' always a dot, whatever the machine's culture. Decimal keeps its scale: 1234.50
            ' is written as "1234.50", not "1234.5".
            Return Me.q063B082212Field
        End Get
        Set(ByVal value As Decimal)
            ' Setting the value again after the flag is True replaces the written amount.
            ' Clearing the flag is the only way to drop the element.
            Me.q063B082212Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flags are independent of each other. Setting one cell's flag has no effect on its
    ''' neighbours in the same row of numbers.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082212Specified() As Boolean
        Get
            ' The serializer reads this while writing, so the flag must hold its final value
            ' before Serialize is called. Switching it afterwards alters no XML already produced,
            ' only the output of a later call.
            Return Me.q063B082212FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Assigning Nothing stores False, the Boolean default, so Q063-B0822-12 is dropped on
            ' the next write even when its amount holds a non-zero value such as 250.
            Me.q063B082212FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Within each group the cell suffix runs from 1 to 15, and each suffix maps to one
    ''' property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0822-13")>
    Public Property Q063B082213() As Decimal
        Get
            ' Decimal is a value type, so callers receive a copy. After Dim x = item.Q063B082213
            ' followed by x += 1, the stored amount is unchanged until x is passed back through
            ' the setter.
            Return Me.q063B082213Field
        End Get
        Set(ByVal value As Decimal)
            ' Any Decimal is accepted here without a check for range, sign or scale.
            Me.q063B082213Field = value
        End Set
    End Property

    ''' <summary>
    ''' Deserializing into a reused instance sets this flag only for elements that are present.
    ''' Flags left True by an earlier run stay True when the element is absent, so a fresh
    ''' instance gives a clean read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082213Specified() As Boolean
        Get
            Return Me.q063B082213FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Storing False leaves the amount in place. An amount of 42.5 is still returned by
            ' Q063B082213 and is written again as soon as this flag goes back to True, so clearing
            ' a cell fully means resetting both members.
            Me.q063B082213FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q063-B0822-14 maps to Q063B082214: the hyphens are removed and nothing else changes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0822-14")>
    Public Property Q063B082214() As Decimal
        Get
            ' With Option Strict Off a String can be assigned here and is converted at run time
            ' under the current culture, so the same text, such as "12,5", may give different
            ' amounts on machines with different culture settings. Text that cannot be read as a
            ' number raises InvalidCastException.
            Return Me.q063B082214Field
        End Get
        Set(ByVal value As Decimal)
            ' A Double assigned here under Option Strict Off is converted keeping about 15
            ' significant digits. For example, 0.1 + 0.2, which is 0.30000000000000004 as a
            ' Double, is stored as 0.3. A Double outside the Decimal range, such as 1E30, raises
            ' OverflowException instead.
            Me.q063B082214Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore also keeps this flag out of any XML schema generated from the type. Because the
    ''' amount has a Specified partner, that schema shows Q063-B0822-14 as an optional element
    ''' rather than a required one.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082214Specified() As Boolean
        Get
            Return Me.q063B082214FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Storing True does not look at the amount. With Q063B082214 at 1500.75, True writes
            ' <Q063-B0822-14>1500.75</Q063-B0822-14>, and False writes nothing for this cell.
            Me.q063B082214FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q063-B0822-15 is the last cell of group B0822. The next property starts group B0823 at
    ''' suffix 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0822-15")>
    Public Property Q063B082215() As Decimal
        Get
            ' Incoming text is parsed with invariant rules that allow a leading sign, one decimal
            ' point and surrounding white space. So " +8.40 " is read as 8.40. Text such as
            ' "1,000", "12,5" or "1E3" cannot be parsed whatever the machine's culture, and
            ' Deserialize throws InvalidOperationException.
            Return Me.q063B082215Field
        End Get
        Set(ByVal value As Decimal)
            ' The stored value keeps the scale of what was read, so a round trip can change the
            ' text but not the amount: "8.40" comes back as "8.40", "+8" as "8", "007.5" as "7.5"
            ' and ".5" as "0.5".
            Me.q063B082215Field = value
        End Set
    End Property

    ''' <summary>
    ''' This flag ends the B0822 pairs. Each amount in the class has its own flag, and no flag
    ''' covers more than one cell.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082215Specified() As Boolean
        Get
            ' An empty element such as <Q063-B0822-15/> does not count as zero. Its empty text
            ' cannot be parsed as a decimal, so Deserialize throws rather than setting this flag
            ' to True.
            Return Me.q063B082215FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082215FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' With the hyphens gone, one-digit and two-digit suffixes give names of different length.
    ''' For example, "Q063-B0823-1" becomes Q063B08231 and "Q063-B0823-10" becomes Q063B082310.
    ''' Sorting properties by name therefore does not give element order, and the attribute
    ''' string is the only reliable key to a cell.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0823-1")>
    Public Property Q063B08231() As Decimal
        Get
            ' Element names are matched exactly, including case, so <q063-b0823-1> or
            ' <Q063-B0823-01> in incoming XML matches no property. Such elements are skipped
            ' without an error, which leaves this amount at 0 and its flag False on a new
            ' instance.
            Return Me.q063B08231Field
        End Get
        Set(ByVal value As Decimal)
            ' Decimal arithmetic keeps scale, and the written text follows it. For example, 1.10D
            ' + 2.20D stores 3.30 and writes "3.30", and 2.5D * 2D stores 5.0 and writes "5.0".
            ' Likewise 5.00D - 5D stores 0.00, which is written "0.00" when the flag is True.
            Me.q063B08231Field = value
        End Set
    End Property

    ''' <summary>
    ''' Q063B08231Specified pairs with Q063B08231 only. It does not pair with Q063B082310
    ''' through Q063B082315, even though those names begin with the same characters.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08231Specified() As Boolean
        Get
            ' A False flag still returns the last stored amount, so tests should check presence
            ' first, as in If item.Q063B08231Specified AndAlso item.Q063B08231 > 0, rather than
            ' rely on the amount alone.
            Return Me.q063B08231FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08231FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q063-B0823-2 follows Q063-B0823-1 in the output, because the properties are declared in
    ''' that order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0823-2")>
    Public Property Q063B08232() As Decimal
        Get
            ' Division can fill all 28 decimal places: 10D / 3D stores
            ' 3.3333333333333333333333333333 and, when flagged, writes every digit. Rounding
            ' before assignment decides how many decimals reach the XML.
            Return Me.q063B08232Field
        End Get
        Set(ByVal value As Decimal)
            ' Math.Round on a Decimal rounds halves to the even digit by default, so
            ' Math.Round(2.345D, 2) gives 2.34 and Math.Round(2.355D, 2) gives 2.36.
            ' MidpointRounding.AwayFromZero gives 2.35 for the first. Rounding adds no places, so
            ' Math.Round(5D, 2) stays 5 and is written "5".
            Me.q063B08232Field = value
        End Set
    End Property

    ''' <summary>
    ''' The flag is a public read-write property, so any code holding the instance can switch this
    ''' cell's output on or off. Doing so does not affect Q063B08232 or any other cell.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08232Specified() As Boolean
        Get
            Return Me.q063B08232FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08232FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The amount is held as Decimal, so a value such as 0.1 is stored exactly. It is written
    ''' without the rounding a floating-point type would bring.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0823-3")>
    Public Property Q063B08233() As Decimal
        Get
            ' Assigning Nothing stores 0, the Decimal default, and leaves Q063B08233Specified as
            ' it was. If that flag is True, the element is still written and holds 0.
            Return Me.q063B08233Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08233Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08233Specified() As Boolean
        Get
            Return Me.q063B08233FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08233FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer writes no digit grouping and no exponent. So 1234567.89 is written
    ''' "1234567.89", and Decimal.MaxValue appears in full as "79228162514264337593543950335". The
    ''' smallest positive value, 0.0000000000000000000000000001, is written with all its zeros.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0823-4")>
    Public Property Q063B08234() As Decimal
        Get
            Return Me.q063B08234Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08234Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08234Specified() As Boolean
        Get
            Return Me.q063B08234FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08234FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Suffixes 1 to 9 in this group give ten-character property names.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0823-5")>
    Public Property Q063B08235() As Decimal
        Get
            ' An integer part wider than the Decimal range, such as a 1 followed by 30 zeros,
            ' overflows while the element is parsed, and Deserialize throws instead of setting
            ' this amount.
            Return Me.q063B08235Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08235Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08235Specified() As Boolean
        Get
            Return Me.q063B08235FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08235FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' When Deserialize throws partway through, it returns no instance, so the values already read
    ''' from earlier elements are lost along with it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0823-6")>
    Public Property Q063B08236() As Decimal
        Get
            Return Me.q063B08236Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08236Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08236Specified() As Boolean
        Get
            Return Me.q063B08236FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08236FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0823-7")>
    Public Property Q063B08237() As Decimal
        Get
            ' A Nullable(Of Decimal) can be assigned here under Option Strict Off. One holding a
            ' value stores that value, and one holding Nothing raises InvalidOperationException
            ' when converted.
            Return Me.q063B08237Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08237Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08237Specified() As Boolean
        Get
            Return Me.q063B08237FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08237FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' With Option Strict Off, numeric expressions convert on assignment: 7 / 2 is Double division
    ''' and stores 3.5, while 7 \ 2 is integer division and stores 3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0823-8")>
    Public Property Q063B08238() As Decimal
        Get
            Return Me.q063B08238Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08238Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08238Specified() As Boolean
        Get
            Return Me.q063B08238FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08238FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0823-9")>
    Public Property Q063B08239() As Decimal
        Get
            ' An Object holding a boxed number is converted at run time under Option Strict Off.
            ' An Object that is Nothing stores 0, and one holding DBNull.Value raises
            ' InvalidCastException.
            Return Me.q063B08239Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08239Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08239Specified() As Boolean
        Get
            Return Me.q063B08239FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08239FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' "Q063-B0823-10" becomes Q063B082310. From here to suffix 15, the names are eleven
    ''' characters long.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0823-10")>
    Public Property Q063B082310() As Decimal
        Get
            ' Setting a flag from its amount under Option Strict Off, as in Q063B082310Specified =
            ' Q063B082310, converts non-zero to True and 0 to False. As a result, every explicit
            ' zero is dropped from the output.
            Return Me.q063B082310Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B082310Field = value
        End Set
    End Property

    ''' <summary>
    ''' Because of the name pattern, this flag has to be spelled with the two-digit suffix:
    ''' Q063B082310Specified. Q063B08231Specified belongs to cell 1.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082310Specified() As Boolean
        Get
            Return Me.q063B082310FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082310FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0823-11")>
    Public Property Q063B082311() As Decimal
        Get
            Return Me.q063B082311Field
        End Get
        Set(ByVal value As Decimal)
            ' Decimal overflow happens in the caller's arithmetic, before this setter runs.
            ' Decimal.MaxValue + 1D raises OverflowException, and the stored amount keeps its
            ' earlier value.
            Me.q063B082311Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082311Specified() As Boolean
        Get
            Return Me.q063B082311FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082311FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0823-12")>
    Public Property Q063B082312() As Decimal
        Get
            ' Comparison ignores scale but output does not. 1.0D = 1.00D is True, yet one is
            ' written "1.0" and the other "1.00", so equal amounts can still give different XML.
            Return Me.q063B082312Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B082312Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082312Specified() As Boolean
        Get
            Return Me.q063B082312FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082312FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0823-13")>
    Public Property Q063B082313() As Decimal
        Get
            ' Integer literals carry scale 0, so assigning 5 writes "5", while 5.00D writes
            ' "5.00". The literal the caller chooses sets the text.
            Return Me.q063B082313Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B082313Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082313Specified() As Boolean
        Get
            Return Me.q063B082313FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082313FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0823-14")>
    Public Property Q063B082314() As Decimal
        Get
            ' Some results round at the 28th place: (1D / 3D) * 3D stores
            ' 0.9999999999999999999999999999, not 1, and that is what is written. Terminating
            ' fractions are exact, so 1D / 8D stores 0.125.
            Return Me.q063B082314Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B082314Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082314Specified() As Boolean
        Get
            Return Me.q063B082314FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082314FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q063-B0823-15 closes group B0823.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0823-15")>
    Public Property Q063B082315() As Decimal
        Get
            ' Decimal.MinValue, -79228162514264337593543950335, is the lowest amount this cell can
            ' hold, and it is written in full with its sign.
            Return Me.q063B082315Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B082315Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082315Specified() As Boolean
        Get
            Return Me.q063B082315FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082315FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group B0824 follows the same pattern: suffix 1 becomes Q063B08241, and suffix 10 becomes
    ''' Q063B082410.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0824-1")>
    Public Property Q063B08241() As Decimal
        Get
            ' The getter has no side effects, so the serializer, a debugger or any caller may read
            ' it any number of times without changing the cell.
            Return Me.q063B08241Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08241Field = value
        End Set
    End Property

    ''' <summary>
    ''' A negative amount is accepted and, when this flag is True, is written with a leading
    ''' minus sign.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08241Specified() As Boolean
        Get
            ' XmlSerializer does not serialize a public property that lacks a setter, so both
            ' accessors must stay public. The serializer reads this flag when writing and calls
            ' the setter to record that the element was present.
            Return Me.q063B08241FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08241FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0824-2")>
    Public Property Q063B08242() As Decimal
        Get
            Return Me.q063B08242Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08242Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08242Specified() As Boolean
        Get
            Return Me.q063B08242FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08242FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0824-3")>
    Public Property Q063B08243() As Decimal
        Get
            Return Me.q063B08243Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08243Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08243Specified() As Boolean
        Get
            Return Me.q063B08243FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08243FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Whether any cell of a group shows up in the output depends on the flags alone. Amounts held
    ''' under False flags leave no trace in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0824-4")>
    Public Property Q063B08244() As Decimal
        Get
            Return Me.q063B08244Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08244Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08244Specified() As Boolean
        Get
            Return Me.q063B08244FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08244FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0824-5")>
    Public Property Q063B08245() As Decimal
        Get
            ' Converting an amount with CInt rounds halves to even, so CInt(2.5D) is 2 and
            ' CInt(3.5D) is 4. An amount above the Integer range, such as 3000000000, raises
            ' OverflowException.
            Return Me.q063B08245Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08245Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08245Specified() As Boolean
        Get
            Return Me.q063B08245FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08245FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0824-6")>
    Public Property Q063B08246() As Decimal
        Get
            Return Me.q063B08246Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08246Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08246Specified() As Boolean
        Get
            Return Me.q063B08246FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08246FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Fix and Int differ for negative amounts: Fix(-2.7D) is -2 and Int(-2.7D) is -3. This matters
    ''' when whole units are derived from this cell.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0824-7")>
    Public Property Q063B08247() As Decimal
        Get
            Return Me.q063B08247Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08247Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08247Specified() As Boolean
        Get
            Return Me.q063B08247FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08247FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0824-8")>
    Public Property Q063B08248() As Decimal
        Get
            Return Me.q063B08248Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08248Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08248Specified() As Boolean
        Get
            Return Me.q063B08248FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08248FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0824-9")>
    Public Property Q063B08249() As Decimal
        Get
            ' ToString on the amount uses the current culture, unlike the serializer, so 1234.5
            ' can show as "1234,5" on one machine and "1234.5" on another. Text meant for the XML
            ' should therefore come from Serialize, not from ToString.
            Return Me.q063B08249Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08249Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08249Specified() As Boolean
        Get
            Return Me.q063B08249FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08249FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q063-B0824-10 is the first two-digit suffix of group B0824.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0824-10")>
    Public Property Q063B082410() As Decimal
        Get
            ' Reading "0.00" stores zero with scale 2 and sets the flag True, and the cell is
            ' written back as "0.00", not "0".
            Return Me.q063B082410Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B082410Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082410Specified() As Boolean
        Get
            Return Me.q063B082410FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082410FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0824-11")>
    Public Property Q063B082411() As Decimal
        Get
            ' Totals over a group should include only cells whose flag is True. Otherwise an
            ' amount left behind under a False flag, such as 300 from an earlier edit, is counted
            ' even though it is not in the XML.
            Return Me.q063B082411Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B082411Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082411Specified() As Boolean
        Get
            Return Me.q063B082411FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082411FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0824-12")>
    Public Property Q063B082412() As Decimal
        Get
            Return Me.q063B082412Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B082412Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082412Specified() As Boolean
        Get
            ' A String assigned to this flag under Option Strict Off is read without regard to
            ' case, so "true" and "TRUE" store True and "false" stores False.
            Return Me.q063B082412FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082412FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0824-13")>
    Public Property Q063B082413() As Decimal
        Get
            Return Me.q063B082413Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B082413Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082413Specified() As Boolean
        Get
            Return Me.q063B082413FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082413FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0824-14")>
    Public Property Q063B082414() As Decimal
        Get
            Return Me.q063B082414Field
        End Get
        Set(ByVal value As Decimal)
            ' No comparison is made here, so storing a value equal to the current one still
            ' overwrites the field, and this setter raises no notification.
            Me.q063B082414Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082414Specified() As Boolean
        Get
            Return Me.q063B082414FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082414FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q063-B0824-15 closes group B0824.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0824-15")>
    Public Property Q063B082415() As Decimal
        Get
            ' Incoming elements do not need to appear in declaration order to be read. The
            ' serializer matches each one by name, and only the output follows declaration order.
            Return Me.q063B082415Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B082415Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082415Specified() As Boolean
        Get
            Return Me.q063B082415FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082415FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group B0825 starts at suffix 1, so "Q063-B0825-1" maps to Q063B08251.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0825-1")>
    Public Property Q063B08251() As Decimal
        Get
            ' Deserializing XML that holds only a few cells leaves every other pair on a new
            ' instance at 0 and False, so the next write reproduces just those cells.
            Return Me.q063B08251Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08251Field = value
        End Set
    End Property

    ''' <summary>
    ''' When this flag is copied from another instance, the amount must be copied too. A True
    ''' flag with a stale amount writes the stale amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08251Specified() As Boolean
        Get
            Return Me.q063B08251FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08251FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0825-2")>
    Public Property Q063B08252() As Decimal
        Get
            ' Editing an attribute string breaks reading of XML already produced. An element under
            ' the old name matches nothing and is skipped without error, so this cell stays False.
            Return Me.q063B08252Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08252Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08252Specified() As Boolean
        Get
            Return Me.q063B08252FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08252FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0825-3")>
    Public Property Q063B08253() As Decimal
        Get
            Return Me.q063B08253Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08253Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08253Specified() As Boolean
        Get
            Return Me.q063B08253FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08253FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0825-4")>
    Public Property Q063B08254() As Decimal
        Get
            Return Me.q063B08254Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08254Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08254Specified() As Boolean
        Get
            Return Me.q063B08254FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08254FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0825-5")>
    Public Property Q063B08255() As Decimal
        Get
            ' An object initializer such as New AnexoBType With {.Q063B08255 = 10D,
            ' .Q063B08255Specified = True} sets both members at construction. Their order inside
            ' the braces does not matter, because neither setter reads the other.
            Return Me.q063B08255Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08255Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08255Specified() As Boolean
        Get
            Return Me.q063B08255FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08255FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0825-6")>
    Public Property Q063B08256() As Decimal
        Get
            Return Me.q063B08256Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08256Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08256Specified() As Boolean
        Get
            Return Me.q063B08256FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08256FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0825-7")>
    Public Property Q063B08257() As Decimal
        Get
            ' Code that reaches cells by reflection has to build the flag name from the property
            ' name, not from the element name. GetProperty("Q063B08257" & "Specified") finds the
            ' flag, while a name built from "Q063-B0825-7" finds nothing.
            Return Me.q063B08257Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08257Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08257Specified() As Boolean
        Get
            Return Me.q063B08257FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08257FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0825-8")>
    Public Property Q063B08258() As Decimal
        Get
            Return Me.q063B08258Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08258Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08258Specified() As Boolean
        Get
            Return Me.q063B08258FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08258FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0825-9")>
    Public Property Q063B08259() As Decimal
        Get
            ' A Single assigned under Option Strict Off converts with about 7 significant digits,
            ' so 1234.5678F stores 1234.568.
            Return Me.q063B08259Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08259Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08259Specified() As Boolean
        Get
            Return Me.q063B08259FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08259FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q063-B0825-10 maps to Q063B082510.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0825-10")>
    Public Property Q063B082510() As Decimal
        Get
            ' 2D / 3D rounds at the 28th place to 0.6666666666666666666666666667, so chained
            ' calculations can differ from hand arithmetic in the last written digit.
            Return Me.q063B082510Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B082510Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082510Specified() As Boolean
        Get
            Return Me.q063B082510FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082510FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0825-11")>
    Public Property Q063B082511() As Decimal
        Get
            Return Me.q063B082511Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B082511Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082511Specified() As Boolean
        Get
            Return Me.q063B082511FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082511FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0825-12")>
    Public Property Q063B082512() As Decimal
        Get
            Return Me.q063B082512Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B082512Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082512Specified() As Boolean
        Get
            Return Me.q063B082512FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082512FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0825-13")>
    Public Property Q063B082513() As Decimal
        Get
            Return Me.q063B082513Field
        End Get
        Set(ByVal value As Decimal)
            ' One cell can be set from another, as in Q063B082513 = Q063B082313, but only the
            ' amount moves. The target flag has to be set separately for the value to appear.
            Me.q063B082513Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082513Specified() As Boolean
        Get
            Return Me.q063B082513FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082513FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0825-14")>
    Public Property Q063B082514() As Decimal
        Get
            Return Me.q063B082514Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B082514Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082514Specified() As Boolean
        Get
            Return Me.q063B082514FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082514FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q063-B0825-15 closes group B0825.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0825-15")>
    Public Property Q063B082515() As Decimal
        Get
            ' Summing keeps the largest scale involved: 0.5D + 1.25D + 3D stores 4.75, and 1.50D +
            ' 1.50D stores 3.00, written "3.00".
            Return Me.q063B082515Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B082515Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082515Specified() As Boolean
        Get
            Return Me.q063B082515FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082515FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group B0826 starts at suffix 1, so "Q063-B0826-1" maps to Q063B08261.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0826-1")>
    Public Property Q063B08261() As Decimal
        Get
            Return Me.q063B08261Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08261Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08261Specified() As Boolean
        Get
            Return Me.q063B08261FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08261FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0826-2")>
    Public Property Q063B08262() As Decimal
        Get
            Return Me.q063B08262Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08262Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08262Specified() As Boolean
        Get
            Return Me.q063B08262FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08262FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0826-3")>
    Public Property Q063B08263() As Decimal
        Get
            ' Multiplication adds scales: 1000.00D * 0.23D stores 230.0000 and writes "230.0000"
            ' unless rounded first. Math.Round(x, 2), for example, gives 230.00.
            Return Me.q063B08263Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08263Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08263Specified() As Boolean
        Get
            Return Me.q063B08263FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08263FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0826-4")>
    Public Property Q063B08264() As Decimal
        Get
            Return Me.q063B08264Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08264Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08264Specified() As Boolean
        Get
            Return Me.q063B08264FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08264FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0826-5")>
    Public Property Q063B08265() As Decimal
        Get
            Return Me.q063B08265Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08265Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08265Specified() As Boolean
        Get
            Return Me.q063B08265FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08265FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0826-6")>
    Public Property Q063B08266() As Decimal
        Get
            Return Me.q063B08266Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08266Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08266Specified() As Boolean
        Get
            Return Me.q063B08266FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08266FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0826-7")>
    Public Property Q063B08267() As Decimal
        Get
            ' Under Option Strict Off a flag used in arithmetic converts True to -1, so adding
            ' flags to count present cells gives a negative count. If(flag, 1, 0) counts each True
            ' as one.
            Return Me.q063B08267Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08267Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08267Specified() As Boolean
        Get
            Return Me.q063B08267FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08267FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0826-8")>
    Public Property Q063B08268() As Decimal
        Get
            Return Me.q063B08268Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08268Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08268Specified() As Boolean
        Get
            Return Me.q063B08268FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08268FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0826-9")>
    Public Property Q063B08269() As Decimal
        Get
            Return Me.q063B08269Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08269Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08269Specified() As Boolean
        Get
            Return Me.q063B08269FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08269FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q063-B0826-10 maps to Q063B082610.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0826-10")>
    Public Property Q063B082610() As Decimal
        Get
            ' The XML text comes from the stored Decimal, and formatting such as ToString("F2")
            ' changes no stored scale. To write "7.50", the stored value itself must have scale 2.
            Return Me.q063B082610Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B082610Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082610Specified() As Boolean
        Get
            Return Me.q063B082610FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082610FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0826-11")>
    Public Property Q063B082611() As Decimal
        Get
            Return Me.q063B082611Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B082611Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082611Specified() As Boolean
        Get
            Return Me.q063B082611FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082611FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0826-12")>
    Public Property Q063B082612() As Decimal
        Get
            ' An expression such as Q063B082612 = Q063B082610 + Q063B082611 reads whatever those
            ' cells hold, including amounts under False flags.
            Return Me.q063B082612Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B082612Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082612Specified() As Boolean
        Get
            Return Me.q063B082612FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082612FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0826-13")>
    Public Property Q063B082613() As Decimal
        Get
            Return Me.q063B082613Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B082613Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082613Specified() As Boolean
        Get
            Return Me.q063B082613FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082613FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0826-14")>
    Public Property Q063B082614() As Decimal
        Get
            Return Me.q063B082614Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B082614Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082614Specified() As Boolean
        Get
            Return Me.q063B082614FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082614FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q063-B0826-15 closes group B0826.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0826-15")>
    Public Property Q063B082615() As Decimal
        Get
            Return Me.q063B082615Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B082615Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082615Specified() As Boolean
        Get
            Return Me.q063B082615FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082615FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Group B0827 starts at suffix 1, so "Q063-B0827-1" maps to Q063B08271.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0827-1")>
    Public Property Q063B08271() As Decimal
        Get
            ' Decimal division by zero raises DivideByZeroException in the caller before this
            ' setter runs, so the stored amount and its flag stay unchanged.
            Return Me.q063B08271Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08271Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08271Specified() As Boolean
        Get
            Return Me.q063B08271FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08271FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0827-2")>
    Public Property Q063B08272() As Decimal
        Get
            Return Me.q063B08272Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08272Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08272Specified() As Boolean
        Get
            Return Me.q063B08272FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08272FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0827-3")>
    Public Property Q063B08273() As Decimal
        Get
            ' Text taken from the XML by hand should be converted with XmlConvert.ToDecimal, which
            ' applies the serializer's invariant rules. CDec on the same text follows the current
            ' culture and can misread "1.5" where the decimal separator is a comma.
            Return Me.q063B08273Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08273Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08273Specified() As Boolean
        Get
            Return Me.q063B08273FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08273FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0827-4")>
    Public Property Q063B08274() As Decimal
        Get
            Return Me.q063B08274Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08274Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08274Specified() As Boolean
        Get
            Return Me.q063B08274FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08274FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0827-5")>
    Public Property Q063B08275() As Decimal
        Get
            ' Serialize reads these members but does not change them, so one instance can be
            ' written repeatedly with the same XML each time unless code changes a member in
            ' between.
            Return Me.q063B08275Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08275Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08275Specified() As Boolean
        Get
            Return Me.q063B08275FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08275FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0827-6")>
    Public Property Q063B08276() As Decimal
        Get
            Return Me.q063B08276Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08276Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08276Specified() As Boolean
        Get
            Return Me.q063B08276FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08276FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0827-7")>
    Public Property Q063B08277() As Decimal
        Get
            ' A Decimal? source maps onto a pair by setting Q063B08277Specified = src.HasValue and
            ' Q063B08277 = src.GetValueOrDefault(). This stores 0 and False for Nothing, and the
            ' value and True otherwise.
            Return Me.q063B08277Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08277Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08277Specified() As Boolean
        Get
            Return Me.q063B08277FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08277FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0827-8")>
    Public Property Q063B08278() As Decimal
        Get
            Return Me.q063B08278Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08278Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08278Specified() As Boolean
        Get
            Return Me.q063B08278FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08278FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q063-B0827-9")>
    Public Property Q063B08279() As Decimal
        Get
            ' The reverse mapping, If(item.Q063B08279Specified, item.Q063B08279, CType(Nothing,
            ' Decimal?)), gives Nothing for an absent cell and the amount otherwise, which keeps
            ' absent and zero apart.
            Return Me.q063B08279Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B08279Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B08279Specified() As Boolean
        Get
            Return Me.q063B08279FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B08279FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q063-B0827-10 maps to Q063B082710.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0827-10")>
    Public Property Q063B082710() As Decimal
        Get
            ' Scale read from XML survives arithmetic with a zero of lower scale: reading "4.500"
            ' and adding 0D stores 4.500, which is written "4.500".
            Return Me.q063B082710Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063B082710Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q063B082710Specified() As Boolean
        Get
            ' The Boolean default already means absent, so a new instance writes no Q063-B0827-10
            ' element until some code stores True here.
            Return Me.q063B082710FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063B082710FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' "Q063-B0827-11" maps to Q063B082711, with its element name carried by the attribute as
    ''' for every other cell.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q063-B0827-11")>
    Public Property Q063B082711() As Decimal
        Get
            ' CLng rounds halves to even like CInt, so CLng(12.5D) is 12. Decimal.MaxValue raises
            ' OverflowException because it exceeds the Long range.
            Return Me.q063B082711Field
        End Get
        Set(ByVal value As Decimal)
            ' When Deserialize runs this setter, the value comes from invariant parsing of the
            ' element text, so "11.0" stores 11.0 with scale 1 and "11" stores 11 with scale 0.
            Me.q063B082711Field = value
        End Set
    End Property

End Class
