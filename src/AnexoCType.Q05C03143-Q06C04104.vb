' Holds the section 5 and section 6 amounts of AnexoCType as 76 Decimal properties for
' XmlSerializer, each paired with a Boolean flag named after it plus "Specified". On write, the
' serializer checks each flag and emits the matching hyphenated element only when the flag is
' True. On read, it fills the amount from the element text and sets the flag True for each element
' it finds. Getters and setters only pass a backing field through, so an amount and its flag
' change only when a caller or the serializer assigns them. Code that builds output must therefore
' set both members of each pair.
Imports System.Xml.Serialization

Partial Public Class AnexoCType
    
    ''' <summary>
    ''' Each amount is a pair: this Decimal and the Boolean Q05C03143Specified below. XmlSerializer
    ''' writes the "Q05-C0314-3" element only when the flag is True, so setting the value alone
    ''' never puts it in the output. For example, Q05C03143 = 1500.25D with the flag left False
    ''' writes no element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0314-3")>  _
    Public Property Q05C03143() As Decimal
        Get
            ' This returns 0 both when the value was never set and when the element was missing on
            ' read. A zero here therefore cannot tell an explicit zero from an absent field;
            ' Q05C03143Specified decides that.
            Return Me.q05C03143Field
        End Get
        Set
            ' The setter stores any Decimal with no range or scale check, negative values
            ' included. It leaves the Specified flag alone, so callers set the value and the flag
            ' separately.
            Me.q05C03143Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer links this flag to Q05C03143 through the name pattern: the member name
    ''' followed by "Specified". If either name changes, the link is lost and the element is then
    ''' always written, zero included. XmlIgnore keeps the flag itself out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03143Specified() As Boolean
        Get
            ' After deserialization this is True when the element was present in the input and
            ' False when it was absent. It is never worked out from the amount.
            Return Me.q05C03143FieldSpecified
        End Get
        Set
            ' Setting this True while the amount is still 0 writes an explicit zero,
            ' "<Q05-C0314-3>0</Q05-C0314-3>", which the form may treat differently from a blank
            ' field.
            Me.q05C03143FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The XML name keeps the hyphens of the form code, which VB identifiers cannot contain. The
    ''' property name drops them, so "Q05-C0314-6" maps to Q05C03146. New fields follow the same
    ''' pairing of element name, property and Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0314-6")>  _
    Public Property Q05C03146() As Decimal
        Get
            ' Amounts are written through XmlConvert with the invariant culture. The decimal
            ' separator is therefore always a dot whatever the machine's locale, and the stored
            ' scale is kept: 1234.5D writes "1234.5" while 1234.50D writes "1234.50". Reading
            ' "12.50" gives a Decimal with scale 2 that writes back unchanged.
            Return Me.q05C03146Field
        End Get
        Set
            ' On read, element text that is not a valid decimal, an empty element included, makes
            ' Deserialize throw InvalidOperationException instead of leaving 0 here.
            Me.q05C03146Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' On read, XmlSerializer sets the flag through this setter, so the property stays public and
    ''' writable for loaded data to keep track of which fields were present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03146Specified() As Boolean
        Get
            ' Returns the stored flag as is. A newly created instance reads False here until the
            ' serializer or a caller sets it, so a new object writes nothing for "Q05-C0314-6".
            Return Me.q05C03146FieldSpecified
        End Get
        Set
            ' To drop a field from the output, set its flag to False. Resetting the amount to 0
            ' while the flag stays True still writes a zero element.
            Me.q05C03146FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0315 uses columns 2 and 5 instead of 3 and 6. The column is always the last digit of
    ''' both the element name and the property name: "Q05-C0315-2" maps to Q05C03152.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0315-2")>  _
    Public Property Q05C03152() As Decimal
        Get
            ' Returns the amount for row 0315, column 2. With Q05C03152 = 300D and
            ' Q05C03152Specified = True, the output carries <Q05-C0315-2>300</Q05-C0315-2>. With
            ' the flag False, the 300 stays in memory and never reaches the XML.
            Return Me.q05C03152Field
        End Get
        Set
            ' The setter stores the value without rounding. Decimal keeps up to 28 decimal places,
            ' so 0.125D is written as 0.125. Any rounding to whole cents has to happen before this
            ' setter is called.
            Me.q05C03152Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each column has its own flag. Filling column 2 of this row does not cause column 5 to be
    ''' written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03152Specified() As Boolean
        Get
            ' After a load, True means "Q05-C0315-2" was in the input, even when its text was 0.
            ' False means the element was absent and the amount still holds its default.
            Return Me.q05C03152FieldSpecified
        End Get
        Set
            ' Changing the flag never touches Q05C03152. Setting it False and then back to True
            ' before saving writes the same amount as before.
            Me.q05C03152FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XML names are case-sensitive, so on read an element spelled "q05-c0315-5" does not match
    ''' this one. XmlSerializer skips unknown elements without throwing, which leaves Q05C03155 at 0
    ''' and its flag False with no error raised.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0315-5")>  _
    Public Property Q05C03155() As Decimal
        Get
            ' Returns the column 5 amount of row 0315. It is stored apart from column 2, so the
            ' two columns can hold and write different values.
            Return Me.q05C03155Field
        End Get
        Set
            ' Negative amounts pass through unchanged: -75.5D writes as "-75.5", and reading
            ' "-75.5" gives -75.5 back.
            Me.q05C03155Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Copying this field from one instance to another takes both properties. Copying Q05C03155
    ''' alone leaves the target's flag as it was, so the copied amount may be dropped from the
    ''' output, or an older explicit zero replaced by a value that was meant to stay blank.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03155Specified() As Boolean
        Get
            ' After a load, False means "Q05-C0315-5" was absent. The amount then reads 0, the
            ' same as an element that held 0, so only this flag tells the two cases apart.
            Return Me.q05C03155FieldSpecified
        End Get
        Set
            ' The setter accepts True whatever the amount, so a field can be marked before its
            ' value is known. The output reflects whichever amount is stored when Serialize runs.
            Me.q05C03155FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Rows 0316 and 0317 both carry columns 1 and 4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0316-1")>  _
    Public Property Q05C03161() As Decimal
        Get
            ' Returns row 0316, column 1. Reading "2500.00" stores 2500.00 with scale 2, and the
            ' serializer sets Q05C03161Specified True while reading the same element.
            Return Me.q05C03161Field
        End Get
        Set
            ' Any Decimal is stored, including values the form itself may not accept. Range
            ' checks, if needed, have to run before the assignment, because nothing in this class
            ' rejects a value.
            Me.q05C03161Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' An element "Q05-C0316-1" with valid text sets this flag True on load, including the text
    ''' "0". A loaded explicit zero is therefore written back as an explicit zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03161Specified() As Boolean
        Get
            ' The flag is not derived from Q05C03161. Assigning 500D to the amount leaves this
            ' getter returning whatever it returned before.
            Return Me.q05C03161FieldSpecified
        End Get
        Set
            ' Setting the flag False before Serialize omits "Q05-C0316-1" while keeping the amount
            ' in memory. Setting it True again later restores that amount to the output.
            Me.q05C03161FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Column 4 of row 0316 is its own element, "Q05-C0316-4", with its own flag. Rows 0316 and
    ''' 0317 use the same column numbers but never share an element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0316-4")>  _
    Public Property Q05C03164() As Decimal
        Get
            ' Large amounts are written with plain digits and no grouping: 1234567.891D writes as
            ' "1234567.891".
            Return Me.q05C03164Field
        End Get
        Set
            ' On read, the text "1,234.50" is not a valid decimal under the invariant rules that
            ' XmlSerializer applies, so Deserialize throws instead of loading 1234.50. The same
            ' happens with "1234,5" written in a comma-decimal locale style.
            Me.q05C03164Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Leaving this flag False after assigning Q05C03164 is the usual reason an entered amount is
    ''' missing from the written file, since the setter of the amount never raises the flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03164Specified() As Boolean
        Get
            Return Me.q05C03164FieldSpecified
        End Get
        Set
            Me.q05C03164FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0317, column 1. The element name puts a hyphen after the section prefix and after the
    ''' row code, "Q05-C0317-1", and the property name drops both.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0317-1")>  _
    Public Property Q05C03171() As Decimal
        Get
            ' Returns 0 for a new instance. Q05C03171Specified is the only way to tell a real zero
            ' apart from a value that was never given.
            Return Me.q05C03171Field
        End Get
        Set
            ' Decimal arithmetic keeps scale, so assigning 10.50D + 4.5D stores 15.00 and writes
            ' "15.00". Rounding the sum first with Math.Round(x, 2) would give the same text here.
            Me.q05C03171Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' On read, the serializer sets this True as a side effect of finding "Q05-C0317-1". Callers
    ''' never need to work it out from the amount after a load.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03171Specified() As Boolean
        Get
            Return Me.q05C03171FieldSpecified
        End Get
        Set
            Me.q05C03171FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Renaming "Q05-C0317-4" changes both what is written and what is recognised on read. Files
    ''' that use the old name then load with Q05C03174 at 0 and its flag False, and no error is
    ''' raised.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0317-4")>  _
    Public Property Q05C03174() As Decimal
        Get
            ' Values near the Decimal limit, 79228162514264337593543950335, are still written in
            ' full digits with no exponent.
            Return Me.q05C03174Field
        End Get
        Set
            ' On read, element text beyond the Decimal range makes Deserialize throw an
            ' InvalidOperationException, with an OverflowException as its inner exception. The
            ' field is never left partly set.
            Me.q05C03174Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag for row 0317, column 4 is independent of the column 1 flag above. A row can
    ''' therefore be written with either column alone.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03174Specified() As Boolean
        Get
            Return Me.q05C03174FieldSpecified
        End Get
        Set
            Me.q05C03174FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0318 has four columns: 1, 2, 4 and 5. Each one is flagged on its own, so a partly filled
    ''' row writes only the flagged columns.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0318-1")>  _
    Public Property Q05C03181() As Decimal
        Get
            ' A leading plus sign is accepted on read: "+40" loads as 40 and is written back as
            ' "40", without the sign.
            Return Me.q05C03181Field
        End Get
        Set
            ' Nothing is truncated on store: 99.999D stays 99.999 and is written with all three
            ' decimals.
            Me.q05C03181Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Summing row 0318 over its four amounts gives the same total whether absent columns are
    ''' skipped or not, because absent amounts read 0. For example, columns 1 and 5 at 100 and 50,
    ''' with 2 and 4 absent, give 150 either way.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03181Specified() As Boolean
        Get
            ' After a load, True only for a row 0318 column 1 element found in the input. The
            ' flags of columns 2, 4 and 5 are set separately, each by its own element.
            Return Me.q05C03181FieldSpecified
        End Get
        Set
            Me.q05C03181FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0318, column 2 maps to "Q05-C0318-2". The element name and the property name differ only
    ''' by the hyphens.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0318-2")>  _
    Public Property Q05C03182() As Decimal
        Get
            ' White space around the element text is accepted on read. "  12.5  " loads as 12.5
            ' and is written back without the spaces.
            Return Me.q05C03182Field
        End Get
        Set
            Me.q05C03182Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Without this flag set, Q05C03182 never reaches the output, whatever its value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03182Specified() As Boolean
        Get
            Return Me.q05C03182FieldSpecified
        End Get
        Set
            Me.q05C03182FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0318, column 4 maps to "Q05-C0318-4". Skipping columns 2 and 3 in the numbering follows
    ''' the form's layout and has no effect on how the fields serialize.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0318-4")>  _
    Public Property Q05C03184() As Decimal
        Get
            ' Exponent notation is not accepted on read: "1E3" in the input makes Deserialize
            ' throw instead of loading 1000.
            Return Me.q05C03184Field
        End Get
        Set
            Me.q05C03184Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Loading a file and saving it again with no changes writes back exactly the elements of this
    ''' row that were present, with the same scale, because each flag records presence and each
    ''' Decimal keeps its scale.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03184Specified() As Boolean
        Get
            Return Me.q05C03184FieldSpecified
        End Get
        Set
            Me.q05C03184FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0318, column 5 maps to "Q05-C0318-5" and is the last column of that row.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0318-5")>  _
    Public Property Q05C03185() As Decimal
        Get
            ' Returns the stored amount; a value set to 0.00D is written as "0.00" once its flag
            ' is True, with the two decimals kept.
            Return Me.q05C03185Field
        End Get
        Set
            Me.q05C03185Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Clearing a previously loaded column for a new submission only needs this flag set False.
    ''' Q05C03185 can keep its old value without affecting the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03185Specified() As Boolean
        Get
            Return Me.q05C03185FieldSpecified
        End Get
        Set
            Me.q05C03185FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0319 also has four columns, here 2, 3, 5 and 6, each with its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0319-2")>  _
    Public Property Q05C03192() As Decimal
        Get
            ' Row 0319 switches to columns 2, 3, 5 and 6. Q05C03192 maps to "Q05-C0319-2".
            Return Me.q05C03192Field
        End Get
        Set
            ' Assigning 250.5D stores 250.5 and writes "250.5". To write "250.50", the stored
            ' value must already carry scale 2, for example 250.50D.
            Me.q05C03192Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag for row 0319, column 2. A row whose four flags are all False adds no elements for
    ''' row 0319 at all.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03192Specified() As Boolean
        Get
            Return Me.q05C03192FieldSpecified
        End Get
        Set
            Me.q05C03192FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0319, column 3 maps to "Q05-C0319-3". It sits next to column 2 in this row, unlike rows
    ''' 0314 and 0320 to 0329, where column 3 pairs with column 6.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0319-3")>  _
    Public Property Q05C03193() As Decimal
        Get
            ' Returns 0 for a new instance or a missing element. Q05C03193Specified is needed to
            ' tell those two cases from a loaded zero.
            Return Me.q05C03193Field
        End Get
        Set
            Me.q05C03193Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Set True by the serializer when "Q05-C0319-3" is read, independent of the other three
    ''' columns of row 0319.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03193Specified() As Boolean
        Get
            Return Me.q05C03193FieldSpecified
        End Get
        Set
            Me.q05C03193FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0319, column 5 maps to "Q05-C0319-5".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0319-5")>  _
    Public Property Q05C03195() As Decimal
        Get
            Return Me.q05C03195Field
        End Get
        Set
            ' Decimal keeps negative zero out of its text: -0.00D is written as "0.00", with no
            ' minus sign.
            Me.q05C03195Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this True while leaving column 6 False writes column 5 alone for row 0319. The
    ''' serializer applies no rule that ties the columns of a row together.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03195Specified() As Boolean
        Get
            Return Me.q05C03195FieldSpecified
        End Get
        Set
            Me.q05C03195FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0319, column 6 maps to "Q05-C0319-6" and closes the four-column rows of section 5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0319-6")>  _
    Public Property Q05C03196() As Decimal
        Get
            Return Me.q05C03196Field
        End Get
        Set
            Me.q05C03196Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag for "Q05-C0319-6". After a load it reflects only that element's presence, not
    ''' whether the other three columns of row 0319 were present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03196Specified() As Boolean
        Get
            Return Me.q05C03196FieldSpecified
        End Get
        Set
            Me.q05C03196FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' From row 0320 through row 0329, every section 5 row carries only columns 3 and 6, giving 20
    ''' value and flag pairs in that range.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0320-3")>  _
    Public Property Q05C03203() As Decimal
        Get
            ' Row 0320, column 3. From here through row 0329, each row has this column and column
            ' 6, with the same element name rule: "Q05-C0320-3" maps to Q05C03203.
            Return Me.q05C03203Field
        End Get
        Set
            ' Stores the amount; an assignment such as 1500D stores scale 0 and writes "1500",
            ' while 1500.00D writes "1500.00".
            Me.q05C03203Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Until this is set True, Q05C03203 stays out of the output even if non-zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03203Specified() As Boolean
        Get
            Return Me.q05C03203FieldSpecified
        End Get
        Set
            Me.q05C03203FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0320, column 6 maps to "Q05-C0320-6".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0320-6")>  _
    Public Property Q05C03206() As Decimal
        Get
            Return Me.q05C03206Field
        End Get
        Set
            Me.q05C03206Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flags for columns 3 and 6 of row 0320 are kept apart. Filling only column 6 writes one
    ''' element for this row.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03206Specified() As Boolean
        Get
            Return Me.q05C03206FieldSpecified
        End Get
        Set
            Me.q05C03206FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0321, column 3 maps to "Q05-C0321-3". With Q05C03213 = 80D and its flag True, the output
    ''' carries &lt;Q05-C0321-3&gt;80&lt;/Q05-C0321-3&gt;.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0321-3")>  _
    Public Property Q05C03213() As Decimal
        Get
            Return Me.q05C03213Field
        End Get
        Set
            Me.q05C03213Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' False after a load means "Q05-C0321-3" was absent, and Q05C03213 then reads 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03213Specified() As Boolean
        Get
            Return Me.q05C03213FieldSpecified
        End Get
        Set
            Me.q05C03213FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0321, column 6 maps to "Q05-C0321-6".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0321-6")>  _
    Public Property Q05C03216() As Decimal
        Get
            Return Me.q05C03216Field
        End Get
        Set
            Me.q05C03216Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting only Q05C03216 to 45.75D, with this flag left False, writes nothing for row 0321,
    ''' column 6.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03216Specified() As Boolean
        Get
            Return Me.q05C03216FieldSpecified
        End Get
        Set
            Me.q05C03216FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0322, column 3 maps to "Q05-C0322-3".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0322-3")>  _
    Public Property Q05C03223() As Decimal
        Get
            Return Me.q05C03223Field
        End Get
        Set
            ' A negative value such as -1200D is stored and written as "-1200"; the setter applies
            ' no sign rule.
            Me.q05C03223Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03223Specified() As Boolean
        Get
            Return Me.q05C03223FieldSpecified
        End Get
        Set
            Me.q05C03223FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0322, column 6 maps to "Q05-C0322-6".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0322-6")>  _
    Public Property Q05C03226() As Decimal
        Get
            Return Me.q05C03226Field
        End Get
        Set
            Me.q05C03226Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This flag is what a save checks for "Q05-C0322-6"; the amount's value has no say in whether
    ''' the element appears.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03226Specified() As Boolean
        Get
            Return Me.q05C03226FieldSpecified
        End Get
        Set
            Me.q05C03226FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0323, column 3 maps to "Q05-C0323-3".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0323-3")>  _
    Public Property Q05C03233() As Decimal
        Get
            Return Me.q05C03233Field
        End Get
        Set
            Me.q05C03233Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading "&lt;Q05-C0323-3&gt;7.10&lt;/Q05-C0323-3&gt;" sets this True and leaves 7.10 in
    ''' Q05C03233 with scale 2, which writes back as "7.10".
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03233Specified() As Boolean
        Get
            Return Me.q05C03233FieldSpecified
        End Get
        Set
            Me.q05C03233FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0323, column 6 maps to "Q05-C0323-6".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0323-6")>  _
    Public Property Q05C03236() As Decimal
        Get
            Return Me.q05C03236Field
        End Get
        Set
            Me.q05C03236Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03236Specified() As Boolean
        Get
            Return Me.q05C03236FieldSpecified
        End Get
        Set
            Me.q05C03236FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0324, column 3 maps to "Q05-C0324-3".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0324-3")>  _
    Public Property Q05C03243() As Decimal
        Get
            Return Me.q05C03243Field
        End Get
        Set
            ' Assigning 33.333D stores three decimals. If the form expects two, the value must be
            ' rounded before it is assigned, because the serializer writes every stored digit.
            Me.q05C03243Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03243Specified() As Boolean
        Get
            Return Me.q05C03243FieldSpecified
        End Get
        Set
            Me.q05C03243FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0324, column 6 maps to "Q05-C0324-6".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0324-6")>  _
    Public Property Q05C03246() As Decimal
        Get
            Return Me.q05C03246Field
        End Get
        Set
            Me.q05C03246Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' After a load, True for an element found in the input. A missing "Q05-C0324-6" leaves this
    ''' False and Q05C03246 at 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03246Specified() As Boolean
        Get
            Return Me.q05C03246FieldSpecified
        End Get
        Set
            Me.q05C03246FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0325, column 3 maps to "Q05-C0325-3".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0325-3")>  _
    Public Property Q05C03253() As Decimal
        Get
            Return Me.q05C03253Field
        End Get
        Set
            Me.q05C03253Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting True here with Q05C03253 still at its default writes a zero for row 0325, column 3.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03253Specified() As Boolean
        Get
            Return Me.q05C03253FieldSpecified
        End Get
        Set
            Me.q05C03253FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0325, column 6 maps to "Q05-C0325-6".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0325-6")>  _
    Public Property Q05C03256() As Decimal
        Get
            Return Me.q05C03256Field
        End Get
        Set
            Me.q05C03256Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03256Specified() As Boolean
        Get
            Return Me.q05C03256FieldSpecified
        End Get
        Set
            Me.q05C03256FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0326, column 3 maps to "Q05-C0326-3".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0326-3")>  _
    Public Property Q05C03263() As Decimal
        Get
            Return Me.q05C03263Field
        End Get
        Set
            ' Stores as given. Adding two loaded values such as 10.5 and 2.25 yields 12.75, and
            ' storing it here writes "12.75" once the flag is True.
            Me.q05C03263Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03263Specified() As Boolean
        Get
            Return Me.q05C03263FieldSpecified
        End Get
        Set
            Me.q05C03263FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0326, column 6 maps to "Q05-C0326-6".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0326-6")>  _
    Public Property Q05C03266() As Decimal
        Get
            Return Me.q05C03266Field
        End Get
        Set
            Me.q05C03266Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03266Specified() As Boolean
        Get
            Return Me.q05C03266FieldSpecified
        End Get
        Set
            Me.q05C03266FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0327, column 3 maps to "Q05-C0327-3".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0327-3")>  _
    Public Property Q05C03273() As Decimal
        Get
            Return Me.q05C03273Field
        End Get
        Set
            Me.q05C03273Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer sets this flag through the public setter on read, so it has to stay writable.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03273Specified() As Boolean
        Get
            Return Me.q05C03273FieldSpecified
        End Get
        Set
            Me.q05C03273FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0327, column 6 maps to "Q05-C0327-6".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0327-6")>  _
    Public Property Q05C03276() As Decimal
        Get
            Return Me.q05C03276Field
        End Get
        Set
            Me.q05C03276Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03276Specified() As Boolean
        Get
            Return Me.q05C03276FieldSpecified
        End Get
        Set
            Me.q05C03276FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0328, column 3 maps to "Q05-C0328-3".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0328-3")>  _
    Public Property Q05C03283() As Decimal
        Get
            Return Me.q05C03283Field
        End Get
        Set
            Me.q05C03283Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Only this flag decides whether "Q05-C0328-3" appears. An amount of 0 with the flag True
    ''' writes an element, and an amount of 900 with the flag False writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03283Specified() As Boolean
        Get
            Return Me.q05C03283FieldSpecified
        End Get
        Set
            Me.q05C03283FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0328, column 6 maps to "Q05-C0328-6".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0328-6")>  _
    Public Property Q05C03286() As Decimal
        Get
            Return Me.q05C03286Field
        End Get
        Set
            Me.q05C03286Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03286Specified() As Boolean
        Get
            Return Me.q05C03286FieldSpecified
        End Get
        Set
            Me.q05C03286FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0329, column 3 maps to "Q05-C0329-3". Rows 0320 to 0329 are ten rows with two columns
    ''' each, which gives the twenty pairs of this block.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0329-3")>  _
    Public Property Q05C03293() As Decimal
        Get
            Return Me.q05C03293Field
        End Get
        Set
            Me.q05C03293Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag for "Q05-C0329-3", set and read independently of the column 6 flag that follows.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03293Specified() As Boolean
        Get
            Return Me.q05C03293FieldSpecified
        End Get
        Set
            Me.q05C03293FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0329, column 6 maps to "Q05-C0329-6" and is the last amount of section 5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-C0329-6")>  _
    Public Property Q05C03296() As Decimal
        Get
            Return Me.q05C03296Field
        End Get
        Set
            Me.q05C03296Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The last section 5 flag. Like the others, it defaults to False on a new instance.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05C03296Specified() As Boolean
        Get
            Return Me.q05C03296FieldSpecified
        End Get
        Set
            Me.q05C03296FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Section 6 starts here. It covers rows 0401 to 0410, each with columns 1 to 4, so 10 rows
    ''' times 4 columns gives 40 value and flag pairs. The "Q06" prefix marks the section in both
    ''' names: Q06C04011 maps to "Q06-C0401-1".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0401-1")>  _
    Public Property Q06C04011() As Decimal
        Get
            ' Like the section 5 amounts, this reads 0 until it is set or loaded. Only
            ' Q06C04011Specified shows whether the element was actually present.
            Return Me.q06C04011Field
        End Get
        Set
            ' Stores any Decimal, negative or zero included, with no change to Q06C04011Specified.
            Me.q06C04011Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Section 6 flags follow the same rule as section 5: writing an element depends only on the
    ''' flag, never on whether the amount is non-zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04011Specified() As Boolean
        Get
            ' After a load, True when "Q06-C0401-1" was present in the input.
            Return Me.q06C04011FieldSpecified
        End Get
        Set
            Me.q06C04011FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0401, column 2 maps to "Q06-C0401-2". Section 6 numbers its columns 1 to 4 in order,
    ''' with no gaps.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0401-2")>  _
    Public Property Q06C04012() As Decimal
        Get
            Return Me.q06C04012Field
        End Get
        Set
            Me.q06C04012Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Filling column 2 of row 0401 does not raise this flag. Each of the four section 6 columns of
    ''' a row is flagged on its own.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04012Specified() As Boolean
        Get
            Return Me.q06C04012FieldSpecified
        End Get
        Set
            Me.q06C04012FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0401, column 3 maps to "Q06-C0401-3".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0401-3")>  _
    Public Property Q06C04013() As Decimal
        Get
            Return Me.q06C04013Field
        End Get
        Set
            ' Assigning 610.40D stores scale 2 and writes "610.40" once flagged.
            Me.q06C04013Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04013Specified() As Boolean
        Get
            Return Me.q06C04013FieldSpecified
        End Get
        Set
            Me.q06C04013FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0401, column 4 maps to "Q06-C0401-4" and closes the first section 6 row.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0401-4")>  _
    Public Property Q06C04014() As Decimal
        Get
            Return Me.q06C04014Field
        End Get
        Set
            Me.q06C04014Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04014Specified() As Boolean
        Get
            Return Me.q06C04014FieldSpecified
        End Get
        Set
            Me.q06C04014FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0402, column 1 maps to "Q06-C0402-1".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0402-1")>  _
    Public Property Q06C04021() As Decimal
        Get
            Return Me.q06C04021Field
        End Get
        Set
            Me.q06C04021Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A saved file that lacks "Q06-C0402-1" loads with this flag False, and writing that object
    ''' back out again omits the element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04021Specified() As Boolean
        Get
            Return Me.q06C04021FieldSpecified
        End Get
        Set
            Me.q06C04021FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0402-2")>  _
    Public Property Q06C04022() As Decimal
        Get
            Return Me.q06C04022Field
        End Get
        Set
            Me.q06C04022Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04022Specified() As Boolean
        Get
            Return Me.q06C04022FieldSpecified
        End Get
        Set
            Me.q06C04022FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0402, column 3 maps to "Q06-C0402-3".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0402-3")>  _
    Public Property Q06C04023() As Decimal
        Get
            Return Me.q06C04023Field
        End Get
        Set
            Me.q06C04023Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04023Specified() As Boolean
        Get
            Return Me.q06C04023FieldSpecified
        End Get
        Set
            Me.q06C04023FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0402-4")>  _
    Public Property Q06C04024() As Decimal
        Get
            Return Me.q06C04024Field
        End Get
        Set
            Me.q06C04024Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04024Specified() As Boolean
        Get
            Return Me.q06C04024FieldSpecified
        End Get
        Set
            Me.q06C04024FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0403, column 1 maps to "Q06-C0403-1".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0403-1")>  _
    Public Property Q06C04031() As Decimal
        Get
            Return Me.q06C04031Field
        End Get
        Set
            Me.q06C04031Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading "&lt;Q06-C0403-1&gt;0&lt;/Q06-C0403-1&gt;" sets this True with Q06C04031 at 0, so an
    ''' explicit zero survives a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04031Specified() As Boolean
        Get
            Return Me.q06C04031FieldSpecified
        End Get
        Set
            Me.q06C04031FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0403-2")>  _
    Public Property Q06C04032() As Decimal
        Get
            Return Me.q06C04032Field
        End Get
        Set
            Me.q06C04032Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04032Specified() As Boolean
        Get
            Return Me.q06C04032FieldSpecified
        End Get
        Set
            Me.q06C04032FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0403-3")>  _
    Public Property Q06C04033() As Decimal
        Get
            Return Me.q06C04033Field
        End Get
        Set
            Me.q06C04033Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04033Specified() As Boolean
        Get
            Return Me.q06C04033FieldSpecified
        End Get
        Set
            Me.q06C04033FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0403-4")>  _
    Public Property Q06C04034() As Decimal
        Get
            Return Me.q06C04034Field
        End Get
        Set
            Me.q06C04034Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04034Specified() As Boolean
        Get
            Return Me.q06C04034FieldSpecified
        End Get
        Set
            Me.q06C04034FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0404, column 1 maps to "Q06-C0404-1".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0404-1")>  _
    Public Property Q06C04041() As Decimal
        Get
            Return Me.q06C04041Field
        End Get
        Set
            ' Values with more than two decimals, such as 5.005D, are kept exactly and written as
            ' "5.005".
            Me.q06C04041Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04041Specified() As Boolean
        Get
            Return Me.q06C04041FieldSpecified
        End Get
        Set
            Me.q06C04041FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0404-2")>  _
    Public Property Q06C04042() As Decimal
        Get
            Return Me.q06C04042Field
        End Get
        Set
            Me.q06C04042Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04042Specified() As Boolean
        Get
            Return Me.q06C04042FieldSpecified
        End Get
        Set
            Me.q06C04042FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0404-3")>  _
    Public Property Q06C04043() As Decimal
        Get
            Return Me.q06C04043Field
        End Get
        Set
            Me.q06C04043Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04043Specified() As Boolean
        Get
            Return Me.q06C04043FieldSpecified
        End Get
        Set
            Me.q06C04043FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0404-4")>  _
    Public Property Q06C04044() As Decimal
        Get
            Return Me.q06C04044Field
        End Get
        Set
            Me.q06C04044Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04044Specified() As Boolean
        Get
            Return Me.q06C04044FieldSpecified
        End Get
        Set
            Me.q06C04044FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0405, column 1 maps to "Q06-C0405-1".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0405-1")>  _
    Public Property Q06C04051() As Decimal
        Get
            Return Me.q06C04051Field
        End Get
        Set
            Me.q06C04051Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this False removes "Q06-C0405-1" from the next save without clearing the amount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04051Specified() As Boolean
        Get
            Return Me.q06C04051FieldSpecified
        End Get
        Set
            Me.q06C04051FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0405-2")>  _
    Public Property Q06C04052() As Decimal
        Get
            Return Me.q06C04052Field
        End Get
        Set
            Me.q06C04052Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04052Specified() As Boolean
        Get
            Return Me.q06C04052FieldSpecified
        End Get
        Set
            Me.q06C04052FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0405-3")>  _
    Public Property Q06C04053() As Decimal
        Get
            Return Me.q06C04053Field
        End Get
        Set
            Me.q06C04053Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04053Specified() As Boolean
        Get
            Return Me.q06C04053FieldSpecified
        End Get
        Set
            Me.q06C04053FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0405-4")>  _
    Public Property Q06C04054() As Decimal
        Get
            Return Me.q06C04054Field
        End Get
        Set
            Me.q06C04054Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04054Specified() As Boolean
        Get
            Return Me.q06C04054FieldSpecified
        End Get
        Set
            Me.q06C04054FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0406, column 1 maps to "Q06-C0406-1".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0406-1")>  _
    Public Property Q06C04061() As Decimal
        Get
            Return Me.q06C04061Field
        End Get
        Set
            Me.q06C04061Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04061Specified() As Boolean
        Get
            Return Me.q06C04061FieldSpecified
        End Get
        Set
            Me.q06C04061FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0406-2")>  _
    Public Property Q06C04062() As Decimal
        Get
            Return Me.q06C04062Field
        End Get
        Set
            Me.q06C04062Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04062Specified() As Boolean
        Get
            Return Me.q06C04062FieldSpecified
        End Get
        Set
            Me.q06C04062FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0406-3")>  _
    Public Property Q06C04063() As Decimal
        Get
            Return Me.q06C04063Field
        End Get
        Set
            Me.q06C04063Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04063Specified() As Boolean
        Get
            Return Me.q06C04063FieldSpecified
        End Get
        Set
            Me.q06C04063FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0406-4")>  _
    Public Property Q06C04064() As Decimal
        Get
            Return Me.q06C04064Field
        End Get
        Set
            Me.q06C04064Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04064Specified() As Boolean
        Get
            Return Me.q06C04064FieldSpecified
        End Get
        Set
            Me.q06C04064FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0407, column 1 maps to "Q06-C0407-1".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0407-1")>  _
    Public Property Q06C04071() As Decimal
        Get
            Return Me.q06C04071Field
        End Get
        Set
            Me.q06C04071Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Copying row 0407 between instances takes all four amounts and all four flags. Missing a flag
    ''' leaves that column written, or left out, as it was on the target.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04071Specified() As Boolean
        Get
            Return Me.q06C04071FieldSpecified
        End Get
        Set
            Me.q06C04071FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0407-2")>  _
    Public Property Q06C04072() As Decimal
        Get
            Return Me.q06C04072Field
        End Get
        Set
            Me.q06C04072Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04072Specified() As Boolean
        Get
            Return Me.q06C04072FieldSpecified
        End Get
        Set
            Me.q06C04072FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0407-3")>  _
    Public Property Q06C04073() As Decimal
        Get
            Return Me.q06C04073Field
        End Get
        Set
            Me.q06C04073Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04073Specified() As Boolean
        Get
            Return Me.q06C04073FieldSpecified
        End Get
        Set
            Me.q06C04073FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0407-4")>  _
    Public Property Q06C04074() As Decimal
        Get
            Return Me.q06C04074Field
        End Get
        Set
            Me.q06C04074Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04074Specified() As Boolean
        Get
            Return Me.q06C04074FieldSpecified
        End Get
        Set
            Me.q06C04074FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0408, column 1 maps to "Q06-C0408-1".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0408-1")>  _
    Public Property Q06C04081() As Decimal
        Get
            Return Me.q06C04081Field
        End Get
        Set
            ' On read, text such as "12.5.0", or a number with a currency sign, makes Deserialize
            ' throw rather than store a partial value.
            Me.q06C04081Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04081Specified() As Boolean
        Get
            Return Me.q06C04081FieldSpecified
        End Get
        Set
            Me.q06C04081FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0408-2")>  _
    Public Property Q06C04082() As Decimal
        Get
            Return Me.q06C04082Field
        End Get
        Set
            Me.q06C04082Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04082Specified() As Boolean
        Get
            Return Me.q06C04082FieldSpecified
        End Get
        Set
            Me.q06C04082FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0408-3")>  _
    Public Property Q06C04083() As Decimal
        Get
            Return Me.q06C04083Field
        End Get
        Set
            Me.q06C04083Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04083Specified() As Boolean
        Get
            Return Me.q06C04083FieldSpecified
        End Get
        Set
            Me.q06C04083FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0408-4")>  _
    Public Property Q06C04084() As Decimal
        Get
            Return Me.q06C04084Field
        End Get
        Set
            Me.q06C04084Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04084Specified() As Boolean
        Get
            Return Me.q06C04084FieldSpecified
        End Get
        Set
            Me.q06C04084FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0409, column 1 maps to "Q06-C0409-1".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0409-1")>  _
    Public Property Q06C04091() As Decimal
        Get
            Return Me.q06C04091Field
        End Get
        Set
            Me.q06C04091Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag for "Q06-C0409-1". Summing row 0409 with absent columns as 0 gives the same total
    ''' as skipping them: 20 + 0 + 30 + 0 = 50.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04091Specified() As Boolean
        Get
            Return Me.q06C04091FieldSpecified
        End Get
        Set
            Me.q06C04091FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0409-2")>  _
    Public Property Q06C04092() As Decimal
        Get
            Return Me.q06C04092Field
        End Get
        Set
            Me.q06C04092Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04092Specified() As Boolean
        Get
            Return Me.q06C04092FieldSpecified
        End Get
        Set
            Me.q06C04092FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0409-3")>  _
    Public Property Q06C04093() As Decimal
        Get
            Return Me.q06C04093Field
        End Get
        Set
            Me.q06C04093Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04093Specified() As Boolean
        Get
            Return Me.q06C04093FieldSpecified
        End Get
        Set
            Me.q06C04093FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0409-4")>  _
    Public Property Q06C04094() As Decimal
        Get
            Return Me.q06C04094Field
        End Get
        Set
            Me.q06C04094Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04094Specified() As Boolean
        Get
            Return Me.q06C04094FieldSpecified
        End Get
        Set
            Me.q06C04094FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0410 is the last row of section 6. Q06C04104 maps to "Q06-C0410-4" and is the final
    ''' amount in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0410-1")>  _
    Public Property Q06C04101() As Decimal
        Get
            ' Returns row 0410, column 1. It reads 0 for a new instance until assigned or loaded.
            Return Me.q06C04101Field
        End Get
        Set
            Me.q06C04101Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag for "Q06-C0410-1", independent of the three other row 0410 flags.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04101Specified() As Boolean
        Get
            Return Me.q06C04101FieldSpecified
        End Get
        Set
            Me.q06C04101FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0410, column 2 maps to "Q06-C0410-2".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0410-2")>  _
    Public Property Q06C04102() As Decimal
        Get
            Return Me.q06C04102Field
        End Get
        Set
            Me.q06C04102Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04102Specified() As Boolean
        Get
            Return Me.q06C04102FieldSpecified
        End Get
        Set
            Me.q06C04102FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row 0410, column 3 maps to "Q06-C0410-3".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0410-3")>  _
    Public Property Q06C04103() As Decimal
        Get
            Return Me.q06C04103Field
        End Get
        Set
            Me.q06C04103Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04103Specified() As Boolean
        Get
            Return Me.q06C04103FieldSpecified
        End Get
        Set
            Me.q06C04103FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-C0410-4")>  _
    Public Property Q06C04104() As Decimal
        Get
            ' Returns the final amount of section 6. Like every amount here, it is written only
            ' when Q06C04104Specified is True.
            Return Me.q06C04104Field
        End Get
        Set
            Me.q06C04104Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag for "Q06-C0410-4". False after a load means that element was absent, and the amount
    ''' then reads 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06C04104Specified() As Boolean
        Get
            Return Me.q06C04104FieldSpecified
        End Get
        Set
            ' Assigning True with Q06C04104 at 0 writes "<Q06-C0410-4>0</Q06-C0410-4>" at the end
            ' of this section.
            Me.q06C04104FieldSpecified = value
        End Set
    End Property
    
End Class
