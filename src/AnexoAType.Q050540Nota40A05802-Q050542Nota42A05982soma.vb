' Holds part of the AnexoAType data for notes 40, 41 and 42 as public properties that
' XmlSerializer turns into XML elements and reads back: decimal amounts arranged by row and
' column, two yes/no indicators, two comment strings and several totals. Each property only stores
' into and returns its own backing field, with no checks, rounding or arithmetic between members.
' Almost every value property has a Boolean partner ending in Specified. When writing, the
' serializer asks that partner first and emits the element only while it is True, and when reading
' it sets the partner True for each element it finds. A caller filling the object therefore has to
' assign both the amount and its flag, and must supply the totals named soma, because nothing here
' adds the rows.
Imports System.Xml.Serialization

Partial Public Class AnexoAType
	
    ''' <summary>
    ''' This flag decides whether the amount with the same base name is written at all.
    ''' XmlSerializer looks for a public Boolean named after a member plus "Specified". While the
    ''' flag is False the element is left out of the file, and XmlIgnore keeps the flag itself from
    ''' becoming an element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05802Specified() As Boolean
        Get
            ' When writing, the serializer calls this getter before it touches the amount, so a
            ' False result here keeps the element out of the file whatever amount is stored.
            Return Me.q050540Nota40A05802FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this False after an amount was stored drops the element but keeps the stored
            ' amount. Setting it True again later brings the old amount back into the output.
            Me.q050540Nota40A05802FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' The element name comes from this attribute, not from the property name.
	''' "Q05-0540-Nota40-A0580-3" loses its hyphens to become Q050540Nota40A05803. Renaming the
	''' property leaves the XML unchanged, while editing the string changes the element the schema
	''' receives.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0580-3")> _
    Public Property Q050540Nota40A05803() As Decimal
        Get
            ' Returns the stored amount unchanged, with no rounding here, so an amount stored as
            ' 10.125 reaches the file as "10.125" even if the form expects two decimal places.
            Return Me.q050540Nota40A05803Field
        End Get
        Set(value As Decimal)
            ' Storing an amount does not touch Q050540Nota40A05803Specified. A caller who stores
            ' 1500 here but leaves the flag False gets no element in the file, so value and flag
            ' must always be set together.
            Me.q050540Nota40A05803Field = value
        End Set
    End Property
	
    ''' <summary>
    ''' Decimal cannot hold Nothing, so this flag is the only way to tell an empty box from a box
    ''' holding 0. With the flag True and the amount never assigned, the element is written as 0.
    ''' When a file is read back, the serializer sets the flag True only for elements present in the
    ''' input, and absent ones stay at 0 with the flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05803Specified() As Boolean
        Get
            ' Each AnexoAType instance holds its own flag, so copying only the amounts from one
            ' instance to another leaves the copy's elements absent unless its flags are set as
            ' well.
            Return Me.q050540Nota40A05803FieldSpecified
        End Get
        Set(value As Boolean)
            ' No check ties this flag to the amount: it can be True while the amount is negative,
            ' fractional or untouched, and the serializer writes the amount in each of those
            ' cases.
            Me.q050540Nota40A05803FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Amounts go through XmlConvert with invariant formatting, whatever the Windows regional
	''' settings are. 1234.5 is written as "1234.5", never "1234,5", and no thousands separators are
	''' added. Values read back are parsed the same way, so a comma decimal in an input file fails
	''' to parse.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0580-4")> _
    Public Property Q050540Nota40A05804() As Decimal
        Get
            ' Decimal keeps the scale it was given, so 2.50 is returned and written as "2.50"
            ' while 2.5 gives "2.5", even though the two compare as equal in Visual Basic.
            Return Me.q050540Nota40A05804Field
        End Get
        Set(value As Decimal)
            ' The setter accepts any Decimal, including negatives: storing -300 writes "-300" when
            ' the flag is True, and no range or sign rule of the form is enforced here.
            Me.q050540Nota40A05804Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05804Specified() As Boolean
        Get
            ' The serializer reads the A0580-4 amount only after this returns True, so an omitted
            ' cell's amount getter is not consulted during writing.
            Return Me.q050540Nota40A05804FieldSpecified
        End Get
        Set(value As Boolean)
            ' Deserialize creates a fresh object and calls this with True only for an element it
            ' finds, so a False flag after reading means the input had no A0580-4.
            Me.q050540Nota40A05804FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' From here, rows A0581 to A0589 repeat the same four columns, each as an amount paired with
	''' its own flag. No Order is given on any of these attributes, so the serializer writes
	''' elements in the member order it gets through reflection. Moving a property block can
	''' therefore move its element in the file relative to the sequence the schema expects.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0581-1")> _
    Public Property Q050540Nota40A05811() As Decimal
        Get
            ' Row A0581 column 1. On reading, an empty element such as <Q05-0540-Nota40-A0581-1 />
            ' has no number to parse, and the whole Deserialize call fails with an
            ' InvalidOperationException.
            Return Me.q050540Nota40A05811Field
        End Get
        Set(value As Decimal)
            ' Stores the assigned or parsed amount as is; input text outside the Decimal range
            ' never reaches this setter, because its parse fails first.
            Me.q050540Nota40A05811Field = value
        End Set
    End Property
	
    ''' <summary>
    ''' The flag's name must stay exactly the amount's property name plus Specified; if the two
    ''' names stop matching, the serializer no longer pairs them and writes the amount on every run.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05811Specified() As Boolean
        Get
            Return Me.q050540Nota40A05811FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting False here after reading a file removes A0581-1 from the next write, while
            ' Q050540Nota40A05811 still returns the amount that was read.
            Me.q050540Nota40A05811FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' A typo in this string would not fail at compile time: the serializer would write and expect
	''' the misspelt name, and an input file using the correct name would leave this amount unread
	''' with its flag False.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0581-2")> _
    Public Property Q050540Nota40A05812() As Decimal
        Get
            ' Like every amount getter here, this returns the field directly, so reading it has no
            ' side effects and can be repeated by the serializer or by callers.
            Return Me.q050540Nota40A05812Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05812Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05812Specified() As Boolean
        Get
            ' Code that builds output should read this flag together with the amount, because the
            ' amount alone cannot show whether A0581-2 will appear in the file.
            Return Me.q050540Nota40A05812FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05812FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0581 column 3. Decimal has no NaN or infinity, so every stored amount has a valid text
	''' form and writing this element cannot fail on its value.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0581-3")> _
    Public Property Q050540Nota40A05813() As Decimal
        Get
            Return Me.q050540Nota40A05813Field
        End Get
        Set(value As Decimal)
            ' Assigning here changes no other column, so updating row A0581 column 3 leaves the
            ' note totals and the other flags exactly as they were.
            Me.q050540Nota40A05813Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05813Specified() As Boolean
        Get
            ' Amounts are written as plain digits, never in exponent form, so a value of 0.0001
            ' appears as "0.0001".
            Return Me.q050540Nota40A05813FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05813FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' The last digit of the property name is the column number after the final hyphen in the
	''' element name; column 4 here, as in the other note 40 rows.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0581-4")> _
    Public Property Q050540Nota40A05814() As Decimal
        Get
            Return Me.q050540Nota40A05814Field
        End Get
        Set(value As Decimal)
            ' The amount lives in a per-instance field with no shared state, so separate
            ' AnexoAType objects can be filled independently.
            Me.q050540Nota40A05814Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05814Specified() As Boolean
        Get
            Return Me.q050540Nota40A05814FieldSpecified
        End Get
        Set(value As Boolean)
            ' Turning this on for a cell that should stay empty puts an explicit 0 for A0581-4 in
            ' the file, and a later reader sees that element as present.
            Me.q050540Nota40A05814FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0582 column 1. All of this note's elements share the prefix "Q05-0540-Nota40-",
	''' followed by the row code and the column number.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0582-1")> _
    Public Property Q050540Nota40A05821() As Decimal
        Get
            Return Me.q050540Nota40A05821Field
        End Get
        Set(value As Decimal)
            ' The setter raises no event and notifies no other code, so anything displaying this
            ' amount must read it again after a change.
            Me.q050540Nota40A05821Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05821Specified() As Boolean
        Get
            ' To leave row A0582 column 1 blank in the output, set this False; the amount can stay
            ' stored, because it is not read for writing while the flag is False.
            Return Me.q050540Nota40A05821FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05821FieldSpecified = value
        End Set
    End Property
	
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0582-2")> _
    Public Property Q050540Nota40A05822() As Decimal
        Get
            ' On reading, elements are matched by exact, case-sensitive name, so an input element
            ' spelled "q05-0540-nota40-A0582-2" would not fill this amount.
            Return Me.q050540Nota40A05822Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05822Field = value
        End Set
    End Property
	
    ''' <summary>
    ''' The flag's value exists only in memory and is rebuilt from element presence each time a file
    ''' is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05822Specified() As Boolean
        Get
            Return Me.q050540Nota40A05822FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05822FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0582 column 3. The attribute fixes only the element name, so the default xs:decimal
	''' mapping for Decimal decides how the text is written and parsed.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0582-3")> _
    Public Property Q050540Nota40A05823() As Decimal
        Get
            Return Me.q050540Nota40A05823Field
        End Get
        Set(value As Decimal)
            ' Fractional cents are kept: storing 12.345 keeps three decimal places, and the file
            ' shows "12.345".
            Me.q050540Nota40A05823Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05823Specified() As Boolean
        Get
            Return Me.q050540Nota40A05823FieldSpecified
        End Get
        Set(value As Boolean)
            ' An input that contains A0582-3 sets this True even when the element holds "0", so a
            ' zero read from a file comes back out on the next write.
            Me.q050540Nota40A05823FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0582 column 4 completes the row; the row code and column number sit after the last two
	''' hyphens of the element name.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0582-4")> _
    Public Property Q050540Nota40A05824() As Decimal
        Get
            Return Me.q050540Nota40A05824Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05824Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05824Specified() As Boolean
        Get
            ' A caller summing a column across rows should skip cells whose flag is False, because
            ' their amounts are not in the file but may still hold earlier values.
            Return Me.q050540Nota40A05824FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05824FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0583 column 1. A negative amount read from "-45.10" is stored as -45.10 with its
	''' trailing zero kept, and it is written back the same way.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0583-1")> _
    Public Property Q050540Nota40A05831() As Decimal
        Get
            Return Me.q050540Nota40A05831Field
        End Get
        Set(value As Decimal)
            ' No change tracking exists: setting the same value twice leaves no trace, and nothing
            ' here records whether the amount differs from what was read.
            Me.q050540Nota40A05831Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05831Specified() As Boolean
        Get
            ' Set only by a caller or by Deserialize; assigning Q050540Nota40A05831 does not set
            ' it as a side effect.
            Return Me.q050540Nota40A05831FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05831FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0583 column 2. On reading, elements are matched by name, so this one is picked up
	''' wherever it sits among the children of AnexoAType.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0583-2")> _
    Public Property Q050540Nota40A05832() As Decimal
        Get
            Return Me.q050540Nota40A05832Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05832Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05832Specified() As Boolean
        Get
            ' While False, the A0583-2 element is left out of the output, even though
            ' Q050540Nota40A05832 still returns a value to callers.
            Return Me.q050540Nota40A05832FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05832FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0583 column 3. Element text that is not a plain decimal, such as "n/a", makes the whole
	''' Deserialize call fail, not just this amount.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0583-3")> _
    Public Property Q050540Nota40A05833() As Decimal
        Get
            Return Me.q050540Nota40A05833Field
        End Get
        Set(value As Decimal)
            ' This setter is the only member here that writes q050540Nota40A05833Field; the getter
            ' never alters it.
            Me.q050540Nota40A05833Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05833Specified() As Boolean
        Get
            Return Me.q050540Nota40A05833FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05833FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0583 column 4. An element written with the flag True and an amount of 0 reads back as 0
	''' with the flag True, so a round trip keeps a zero distinct from a blank.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0583-4")> _
    Public Property Q050540Nota40A05834() As Decimal
        Get
            Return Me.q050540Nota40A05834Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05834Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05834Specified() As Boolean
        Get
            ' Returns only the stored flag and does not look at whether the amount is nonzero, so
            ' a 0 amount with this True still produces an element.
            Return Me.q050540Nota40A05834FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05834FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0584 column 1. Amounts are not scaled or converted to another unit anywhere here, so
	''' the file carries exactly the number the caller stored.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0584-1")> _
    Public Property Q050540Nota40A05841() As Decimal
        Get
            Return Me.q050540Nota40A05841Field
        End Get
        Set(value As Decimal)
            ' Overwriting the amount after a file was read replaces the parsed value; the flag set
            ' by reading stays True, so the new amount is the one written out.
            Me.q050540Nota40A05841Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05841Specified() As Boolean
        Get
            Return Me.q050540Nota40A05841FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05841FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0584 column 2. Trailing zeros survive a round trip: "7.00" read from a file is written
	''' back as "7.00", not "7".
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0584-2")> _
    Public Property Q050540Nota40A05842() As Decimal
        Get
            Return Me.q050540Nota40A05842Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05842Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05842Specified() As Boolean
        Get
            ' A blank cell has nowhere else to be recorded in this object, so its state must be
            ' carried by this flag.
            Return Me.q050540Nota40A05842FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05842FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0584 column 3. The element text holds only the number, with no currency symbol or unit.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0584-3")> _
    Public Property Q050540Nota40A05843() As Decimal
        Get
            Return Me.q050540Nota40A05843Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05843Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05843Specified() As Boolean
        Get
            Return Me.q050540Nota40A05843FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05843FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0584 column 4. Large amounts are written with all their digits: 12345678901234.56
	''' appears as "12345678901234.56".
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0584-4")> _
    Public Property Q050540Nota40A05844() As Decimal
        Get
            Return Me.q050540Nota40A05844Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05844Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05844Specified() As Boolean
        Get
            ' A flag left True on a reused object after clearing the amount to 0 still emits
            ' A0584-4 holding 0; set the flag False to drop the cell.
            Return Me.q050540Nota40A05844FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05844FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0585 column 1. Leading zeros in input such as "007" parse to 7, which is written back
	''' as "7".
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0585-1")> _
    Public Property Q050540Nota40A05851() As Decimal
        Get
            Return Me.q050540Nota40A05851Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05851Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05851Specified() As Boolean
        Get
            Return Me.q050540Nota40A05851FieldSpecified
        End Get
        Set(value As Boolean)
            ' Nothing rejects setting the flag True before any amount is stored, so the two
            ' properties can be assigned in either order.
            Me.q050540Nota40A05851FieldSpecified = value
        End Set
    End Property
	
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0585-2")> _
    Public Property Q050540Nota40A05852() As Decimal
        Get
            Return Me.q050540Nota40A05852Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05852Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05852Specified() As Boolean
        Get
            Return Me.q050540Nota40A05852FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05852FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0585 column 3. No plus sign is added when writing, so positive amounts appear as bare
	''' digits such as "250".
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0585-3")> _
    Public Property Q050540Nota40A05853() As Decimal
        Get
            Return Me.q050540Nota40A05853Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05853Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05853Specified() As Boolean
        Get
            Return Me.q050540Nota40A05853FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05853FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0585 column 4. Any rounding to whole cents must happen before the assignment; for
	''' example Math.Round(12.345D, 2) gives 12.34 under its default round-to-even rule.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0585-4")> _
    Public Property Q050540Nota40A05854() As Decimal
        Get
            Return Me.q050540Nota40A05854Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05854Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05854Specified() As Boolean
        Get
            ' Only this flag, not the amount's value, decides presence, so an amount of 0 is not
            ' treated as blank.
            Return Me.q050540Nota40A05854FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05854FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0586 column 1. If the property is renamed, code setting Q050540Nota40A05861Specified
	''' must be renamed to match, or the flag stops controlling this element.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0586-1")> _
    Public Property Q050540Nota40A05861() As Decimal
        Get
            Return Me.q050540Nota40A05861Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05861Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05861Specified() As Boolean
        Get
            Return Me.q050540Nota40A05861FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05861FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0586 column 2. Each cell holds one value only, and it is written as one element with
	''' text content and no attributes.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0586-2")> _
    Public Property Q050540Nota40A05862() As Decimal
        Get
            Return Me.q050540Nota40A05862Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05862Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05862Specified() As Boolean
        Get
            Return Me.q050540Nota40A05862FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05862FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0586 column 3. Input text in exponent form such as "1E3" is not a plain decimal literal
	''' and does not parse as this amount.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0586-3")> _
    Public Property Q050540Nota40A05863() As Decimal
        Get
            Return Me.q050540Nota40A05863Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05863Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05863Specified() As Boolean
        Get
            Return Me.q050540Nota40A05863FieldSpecified
        End Get
        Set(value As Boolean)
            ' Code that only needs to know whether A0586-3 was in the input can test this flag
            ' without looking at the amount.
            Me.q050540Nota40A05863FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0586 column 4. Whitespace around the number in input, as in " 15 ", is trimmed by the
	''' parser, and the amount is stored as 15.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0586-4")> _
    Public Property Q050540Nota40A05864() As Decimal
        Get
            Return Me.q050540Nota40A05864Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05864Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05864Specified() As Boolean
        Get
            Return Me.q050540Nota40A05864FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05864FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0587 column 1. A loop that fills rows and columns must set the matching flag in the
	''' same step, because no property links one to the other.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0587-1")> _
    Public Property Q050540Nota40A05871() As Decimal
        Get
            Return Me.q050540Nota40A05871Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05871Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05871Specified() As Boolean
        Get
            Return Me.q050540Nota40A05871FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05871FieldSpecified = value
        End Set
    End Property
	
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0587-2")> _
    Public Property Q050540Nota40A05872() As Decimal
        Get
            Return Me.q050540Nota40A05872Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05872Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05872Specified() As Boolean
        Get
            Return Me.q050540Nota40A05872FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05872FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0587 column 3. Reading an element whose value is beyond the Decimal range, about 7.9 ×
	''' 10^28, fails the whole Deserialize call.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0587-3")> _
    Public Property Q050540Nota40A05873() As Decimal
        Get
            Return Me.q050540Nota40A05873Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05873Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05873Specified() As Boolean
        Get
            Return Me.q050540Nota40A05873FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05873FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0587 column 4. Two instances only produce the same output if both amount and flag
	''' agree, because the same amount may be written or omitted.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0587-4")> _
    Public Property Q050540Nota40A05874() As Decimal
        Get
            Return Me.q050540Nota40A05874Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05874Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05874Specified() As Boolean
        Get
            Return Me.q050540Nota40A05874FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05874FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0588 column 1. Its amount is independent of every other row, so entering row A0588
	''' never affects row A0587 or A0589.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0588-1")> _
    Public Property Q050540Nota40A05881() As Decimal
        Get
            Return Me.q050540Nota40A05881Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05881Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05881Specified() As Boolean
        Get
            Return Me.q050540Nota40A05881FieldSpecified
        End Get
        Set(value As Boolean)
            ' To blank all of row A0588, set this False together with the row's other flags;
            ' changing the amounts alone cannot remove the row's elements.
            Me.q050540Nota40A05881FieldSpecified = value
        End Set
    End Property
	
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0588-2")> _
    Public Property Q050540Nota40A05882() As Decimal
        Get
            Return Me.q050540Nota40A05882Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05882Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05882Specified() As Boolean
        Get
            Return Me.q050540Nota40A05882FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05882FieldSpecified = value
        End Set
    End Property
	
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0588-3")> _
    Public Property Q050540Nota40A05883() As Decimal
        Get
            Return Me.q050540Nota40A05883Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05883Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05883Specified() As Boolean
        Get
            Return Me.q050540Nota40A05883FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05883FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0588 column 4. Decimal holds up to 28 or 29 significant digits without binary rounding,
	''' so 0.1 stays exactly 0.1 here, unlike a Double.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0588-4")> _
    Public Property Q050540Nota40A05884() As Decimal
        Get
            Return Me.q050540Nota40A05884Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05884Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05884Specified() As Boolean
        Get
            Return Me.q050540Nota40A05884FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05884FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0589 column 1, first cell of the last note 40 row; after its fourth column come the
	''' note 40 comment and then note 41.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0589-1")> _
    Public Property Q050540Nota40A05891() As Decimal
        Get
            Return Me.q050540Nota40A05891Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05891Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05891Specified() As Boolean
        Get
            Return Me.q050540Nota40A05891FieldSpecified
        End Get
        Set(value As Boolean)
            ' The final row of note 40 needs the same amount-then-flag assignment as the earlier
            ' rows.
            Me.q050540Nota40A05891FieldSpecified = value
        End Set
    End Property
	
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0589-2")> _
    Public Property Q050540Nota40A05892() As Decimal
        Get
            Return Me.q050540Nota40A05892Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05892Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05892Specified() As Boolean
        Get
            Return Me.q050540Nota40A05892FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05892FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0589 column 3, stored and returned exactly as given.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0589-3")> _
    Public Property Q050540Nota40A05893() As Decimal
        Get
            Return Me.q050540Nota40A05893Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05893Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05893Specified() As Boolean
        Get
            Return Me.q050540Nota40A05893FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050540Nota40A05893FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0589 column 4, the last amount cell of note 40; nothing here totals the note 40
	''' columns, so any sum the form needs comes from outside this class.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-A0589-4")> _
    Public Property Q050540Nota40A05894() As Decimal
        Get
            Return Me.q050540Nota40A05894Field
        End Get
        Set(value As Decimal)
            Me.q050540Nota40A05894Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050540Nota40A05894Specified() As Boolean
        Get
            Return Me.q050540Nota40A05894FieldSpecified
        End Get
        Set(value As Boolean)
            ' Last flag of note 40; the note 40 comment that follows has no flag and depends only
            ' on whether its string is Nothing.
            Me.q050540Nota40A05894FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Comment text has no Specified flag. A string left at Nothing is omitted from the output, and
	''' any other value is written with XML escaping, so "&amp;" is stored as "&amp;amp;" and read
	''' back as "&amp;".
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0540-Nota40-comentario")> _
    Public Property Q050540Nota40comentario() As String
        Get
            ' Returns the exact reference stored, so Nothing stays Nothing and an empty string
            ' stays empty; the first is omitted from the output, while the second is written as an
            ' empty element.
            Return Me.q050540Nota40comentarioField
        End Get
        Set(value As String)
            ' Text read from a file arrives already unescaped, and an empty element reads back as
            ' an empty string, not Nothing, so a blank comment is still present after a round
            ' trip.
            Me.q050540Nota40comentarioField = value
        End Set
    End Property
	
	''' <summary>
	''' The indicator is written as lowercase "true" or "false", and only while
	''' Q050541Nota41indicadorSpecified is True. An explicit False with the flag True therefore
	''' differs in the file from an indicator that was never answered.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0541-Nota41-indicador")> _
    Public Property Q050541Nota41indicador() As Boolean
        Get
            ' On reading, "1" and "0" are accepted as well as "true" and "false", so an input "1"
            ' comes back as True and is written out as "true".
            Return Me.q050541Nota41indicadorField
        End Get
        Set(value As Boolean)
            ' Assigning False here does not make the indicator blank; only
            ' Q050541Nota41indicadorSpecified controls whether the element appears.
            Me.q050541Nota41indicadorField = value
        End Set
    End Property
	
    ''' <summary>
    ''' After reading a file, this flag is the only sign of whether the indicator element was
    ''' present, because the Boolean alone reads False both when absent and when given as "false".
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050541Nota41indicadorSpecified() As Boolean
        Get
            ' The serializer checks this flag before writing the note 41 indicator, the same way
            ' it checks the amount flags.
            Return Me.q050541Nota41indicadorFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050541Nota41indicadorFieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Note 41 uses two columns per row, A0590 to A0593, under the same value-plus-flag rule as
	''' note 40.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0541-Nota41-A0590-1")> _
    Public Property Q050541Nota41A05901() As Decimal
        Get
            ' Row A0590 column 1 of note 41. The indicator above does not gate this amount, so it
            ' can be written even while the indicator is False or unspecified.
            Return Me.q050541Nota41A05901Field
        End Get
        Set(value As Decimal)
            Me.q050541Nota41A05901Field = value
        End Set
    End Property
	
    ''' <summary>
    ''' Keeps the A0590-1 flag out of the XML, so only the amount's element name is written for this
    ''' cell.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050541Nota41A05901Specified() As Boolean
        Get
            Return Me.q050541Nota41A05901FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050541Nota41A05901FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0590 column 2, the last column of that row in note 41; the element name and the
	''' property name differ only by the hyphens.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0541-Nota41-A0590-2")> _
    Public Property Q050541Nota41A05902() As Decimal
        Get
            Return Me.q050541Nota41A05902Field
        End Get
        Set(value As Decimal)
            Me.q050541Nota41A05902Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050541Nota41A05902Specified() As Boolean
        Get
            Return Me.q050541Nota41A05902FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050541Nota41A05902FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0591 column 1. An amount of 0 stored with the flag True is written as "0", and a later
	''' read returns 0 with the flag True.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0541-Nota41-A0591-1")> _
    Public Property Q050541Nota41A05911() As Decimal
        Get
            Return Me.q050541Nota41A05911Field
        End Get
        Set(value As Decimal)
            Me.q050541Nota41A05911Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050541Nota41A05911Specified() As Boolean
        Get
            Return Me.q050541Nota41A05911FieldSpecified
        End Get
        Set(value As Boolean)
            ' Each cell's flag is independent, so column 1 of row A0591 can be present while
            ' column 2 is left out.
            Me.q050541Nota41A05911FieldSpecified = value
        End Set
    End Property
	
	<System.Xml.Serialization.XmlElementAttribute("Q05-0541-Nota41-A0591-2")> _
    Public Property Q050541Nota41A05912() As Decimal
        Get
            Return Me.q050541Nota41A05912Field
        End Get
        Set(value As Decimal)
            Me.q050541Nota41A05912Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050541Nota41A05912Specified() As Boolean
        Get
            Return Me.q050541Nota41A05912FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050541Nota41A05912FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0592 column 1. It updates nothing else automatically; the column 1 total further down
	''' stays as it was when this changes.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0541-Nota41-A0592-1")> _
    Public Property Q050541Nota41A05921() As Decimal
        Get
            Return Me.q050541Nota41A05921Field
        End Get
        Set(value As Decimal)
            Me.q050541Nota41A05921Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050541Nota41A05921Specified() As Boolean
        Get
            Return Me.q050541Nota41A05921FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050541Nota41A05921FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0592 column 2. Its amount plays no part in Q050541Nota41A05942soma until a caller
	''' stores a new total.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0541-Nota41-A0592-2")> _
    Public Property Q050541Nota41A05922() As Decimal
        Get
            Return Me.q050541Nota41A05922Field
        End Get
        Set(value As Decimal)
            Me.q050541Nota41A05922Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050541Nota41A05922Specified() As Boolean
        Get
            Return Me.q050541Nota41A05922FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050541Nota41A05922FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0593 column 1, the last row before the note 41 totals.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0541-Nota41-A0593-1")> _
    Public Property Q050541Nota41A05931() As Decimal
        Get
            Return Me.q050541Nota41A05931Field
        End Get
        Set(value As Decimal)
            Me.q050541Nota41A05931Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050541Nota41A05931Specified() As Boolean
        Get
            Return Me.q050541Nota41A05931FieldSpecified
        End Get
        Set(value As Boolean)
            ' A0593-1 is written only while this is True; a caller computing the column total must
            ' decide for itself whether blank cells count as 0.
            Me.q050541Nota41A05931FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0593 column 2. Adding the note 41 amounts in Decimal stays exact unless the sum passes
	''' the Decimal range, where an OverflowException is raised.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0541-Nota41-A0593-2")> _
    Public Property Q050541Nota41A05932() As Decimal
        Get
            Return Me.q050541Nota41A05932Field
        End Get
        Set(value As Decimal)
            Me.q050541Nota41A05932Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050541Nota41A05932Specified() As Boolean
        Get
            Return Me.q050541Nota41A05932FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050541Nota41A05932FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' "soma" in the name marks a total, but nothing in this class adds the rows above. The setter
	''' stores whatever it is given, and the element appears only while
	''' Q050541Nota41A05941somaSpecified is True. A caller that changes a row amount must also store
	''' a refreshed value here, or the file carries a stale figure.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0541-Nota41-A0594-1-soma")> _
    Public Property Q050541Nota41A05941soma() As Decimal
        Get
            ' Returns only the stored total: with rows A0590-1 to A0593-1 at 100, 200, 300 and
            ' 400, this still returns whatever was last assigned, and the caller must store 1000
            ' itself.
            Return Me.q050541Nota41A05941somaField
        End Get
        Set(value As Decimal)
            ' No check compares the value with the rows, so a total that disagrees with them is
            ' written as given.
            Me.q050541Nota41A05941somaField = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050541Nota41A05941somaSpecified() As Boolean
        Get
            ' The total can be present while every row is blank, or absent while rows are filled,
            ' because this flag does not depend on the row flags.
            Return Me.q050541Nota41A05941somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050541Nota41A05941somaFieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Like the column 1 total, this is stored and written as given, and it is not recalculated
	''' when the rows change.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0541-Nota41-A0594-2-soma")> _
    Public Property Q050541Nota41A05942soma() As Decimal
        Get
            ' Column 2 total of note 41, returned as stored; with column 2 rows at 50.5 and 49.5 a
            ' caller would store 100.0, which is written as "100.0" because Decimal addition keeps
            ' the scale.
            Return Me.q050541Nota41A05942somaField
        End Get
        Set(value As Decimal)
            Me.q050541Nota41A05942somaField = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050541Nota41A05942somaSpecified() As Boolean
        Get
            ' Controls only the column 2 total; the column 1 total has its own flag and is written
            ' or omitted separately.
            Return Me.q050541Nota41A05942somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050541Nota41A05942somaFieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' As with note 40, Nothing means no element and any other text is escaped on output.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0541-Nota41-comentario")> _
    Public Property Q050541Nota41comentario() As String
        Get
            ' Returns the note 41 comment as stored; the text is written in one element, and no
            ' length limit is applied here.
            Return Me.q050541Nota41comentarioField
        End Get
        Set(value As String)
            ' Any string is stored, including one with line breaks; the setter does not trim,
            ' shorten or check it.
            Me.q050541Nota41comentarioField = value
        End Set
    End Property
	
	''' <summary>
	''' This indicator follows the same rule as note 41: it is written only while its Specified flag
	''' is True, as lowercase "true" or "false".
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0542-Nota42-indicador")> _
    Public Property Q050542Nota42indicador() As Boolean
        Get
            ' The note 42 indicator is independent of the note 41 indicator: each has its own
            ' value and flag, and setting one changes nothing in the other.
            Return Me.q050542Nota42indicadorField
        End Get
        Set(value As Boolean)
            ' Stores the answer without touching any note 42 amount or flag; the amounts below are
            ' written according to their own flags, whatever this holds.
            Me.q050542Nota42indicadorField = value
        End Set
    End Property
	
    ''' <summary>
    ''' Leaving this False omits the note 42 indicator even if Q050542Nota42indicador was set to
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050542Nota42indicadorSpecified() As Boolean
        Get
            Return Me.q050542Nota42indicadorFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050542Nota42indicadorFieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Note 42 uses three columns per row, A0595 to A0597, each an amount paired with its own flag.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0542-Nota42-A0595-1")> _
    Public Property Q050542Nota42A05951() As Decimal
        Get
            ' Row A0595 column 1 of note 42, first of three columns, stored and returned without
            ' change.
            Return Me.q050542Nota42A05951Field
        End Get
        Set(value As Decimal)
            Me.q050542Nota42A05951Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050542Nota42A05951Specified() As Boolean
        Get
            Return Me.q050542Nota42A05951FieldSpecified
        End Get
        Set(value As Boolean)
            ' The A0595-1 element appears only while this is True, so set it whenever a value is
            ' entered for this cell.
            Me.q050542Nota42A05951FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0595 column 2. Note 42 column numbers run from 1 to 3, the digit after the last hyphen
	''' in each element name.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0542-Nota42-A0595-2")> _
    Public Property Q050542Nota42A05952() As Decimal
        Get
            Return Me.q050542Nota42A05952Field
        End Get
        Set(value As Decimal)
            Me.q050542Nota42A05952Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050542Nota42A05952Specified() As Boolean
        Get
            Return Me.q050542Nota42A05952FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050542Nota42A05952FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0595 column 3, the last column of row A0595.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0542-Nota42-A0595-3")> _
    Public Property Q050542Nota42A05953() As Decimal
        Get
            Return Me.q050542Nota42A05953Field
        End Get
        Set(value As Decimal)
            Me.q050542Nota42A05953Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050542Nota42A05953Specified() As Boolean
        Get
            Return Me.q050542Nota42A05953FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050542Nota42A05953FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0596 column 1. Negative amounts are accepted and written with a leading minus, so -12.5
	''' appears as "-12.5".
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0542-Nota42-A0596-1")> _
    Public Property Q050542Nota42A05961() As Decimal
        Get
            Return Me.q050542Nota42A05961Field
        End Get
        Set(value As Decimal)
            Me.q050542Nota42A05961Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050542Nota42A05961Specified() As Boolean
        Get
            Return Me.q050542Nota42A05961FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050542Nota42A05961FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0596 column 2. An Integer value assigned here converts to Decimal without loss, so 250
	''' is written as "250".
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0542-Nota42-A0596-2")> _
    Public Property Q050542Nota42A05962() As Decimal
        Get
            Return Me.q050542Nota42A05962Field
        End Get
        Set(value As Decimal)
            Me.q050542Nota42A05962Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050542Nota42A05962Specified() As Boolean
        Get
            Return Me.q050542Nota42A05962FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050542Nota42A05962FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0596 column 3. It may hold any Decimal, with no check that the value fits the form's
	''' column.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0542-Nota42-A0596-3")> _
    Public Property Q050542Nota42A05963() As Decimal
        Get
            Return Me.q050542Nota42A05963Field
        End Get
        Set(value As Decimal)
            Me.q050542Nota42A05963Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050542Nota42A05963Specified() As Boolean
        Get
            Return Me.q050542Nota42A05963FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050542Nota42A05963FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0597 column 1, first cell of the last note 42 row before its totals.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0542-Nota42-A0597-1")> _
    Public Property Q050542Nota42A05971() As Decimal
        Get
            Return Me.q050542Nota42A05971Field
        End Get
        Set(value As Decimal)
            Me.q050542Nota42A05971Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050542Nota42A05971Specified() As Boolean
        Get
            Return Me.q050542Nota42A05971FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050542Nota42A05971FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0597 column 2; the column 2 total below does not change when this does.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0542-Nota42-A0597-2")> _
    Public Property Q050542Nota42A05972() As Decimal
        Get
            Return Me.q050542Nota42A05972Field
        End Get
        Set(value As Decimal)
            Me.q050542Nota42A05972Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050542Nota42A05972Specified() As Boolean
        Get
            Return Me.q050542Nota42A05972FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050542Nota42A05972FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' Row A0597 column 3, the last amount cell before the note 42 totals.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0542-Nota42-A0597-3")> _
    Public Property Q050542Nota42A05973() As Decimal
        Get
            Return Me.q050542Nota42A05973Field
        End Get
        Set(value As Decimal)
            Me.q050542Nota42A05973Field = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050542Nota42A05973Specified() As Boolean
        Get
            Return Me.q050542Nota42A05973FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050542Nota42A05973FieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' This total is stored as given and never derived from rows A0595 to A0597 here, so a caller
	''' must refresh it whenever those rows change. It is written only while
	''' Q050542Nota42A05981somaSpecified is True.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0542-Nota42-A0598-1-soma")> _
    Public Property Q050542Nota42A05981soma() As Decimal
        Get
            ' With column 1 rows at 10.25, 20 and 30.75 a caller would store 61.00; the getter
            ' returns that stored figure and does not add the rows.
            Return Me.q050542Nota42A05981somaField
        End Get
        Set(value As Decimal)
            Me.q050542Nota42A05981somaField = value
        End Set
    End Property
	
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Q050542Nota42A05981somaSpecified() As Boolean
        Get
            ' The total has its own flag, so it can be written while every cell from A0595 to
            ' A0597 is blank.
            Return Me.q050542Nota42A05981somaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.q050542Nota42A05981somaFieldSpecified = value
        End Set
    End Property
	
	''' <summary>
	''' If no member named Q050542Nota42A05982somaSpecified exists in this class, the serializer
	''' writes this amount on every run. An unassigned value then appears as an element holding 0
	''' instead of being left out.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("Q05-0542-Nota42-A0598-2-soma")> _
    Public Property Q050542Nota42A05982soma() As Decimal
        Get
            ' Returns the stored column 2 total; as with the other totals, no addition of A0595-2
            ' to A0597-2 happens here.
            Return Me.q050542Nota42A05982somaField
        End Get
        Set(value As Decimal)
            ' The setter stores any Decimal, and nothing refreshes it when rows A0595-2 to A0597-2
            ' change.
            Me.q050542Nota42A05982somaField = value
        End Set
    End Property
End Class
