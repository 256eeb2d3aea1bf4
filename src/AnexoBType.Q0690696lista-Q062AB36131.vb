' Maps a block of form answers onto properties so that XmlSerializer can read and write them. Each
' property's attribute fixes its element name, and the Get and Set bodies only pass values to and
' from backing fields, with no checks or computation. Repeating answers are arrays, written as a
' wrapper element with one child per item. Boolean and numeric answers each have a companion
' Specified flag, and that flag alone decides whether the element is written. String answers are
' simply omitted when Nothing. On writing, the serializer calls the getters of each flag and
' value; on reading, it calls the setters and raises a flag only for elements it finds, so a
' caller filling the object must set each value and its flag as two separate assignments before
' serializing.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Partial Public Class AnexoBType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArray("Q069-0696-lista"),  _
     System.Xml.Serialization.XmlArrayItem("Q069-0696-linha", IsNullable:=false)>  _
    Public Property Q0690696lista() As AnexoBTypeQ0690696linha()
        Get
            ' Returns the stored array itself, not a copy. Changing its elements changes this
            ' object's data. Replacing the whole list needs the setter. After reading, the value
            ' is Nothing when the wrapper element was absent.
            Return Me.q0690696listaField
        End Get
        Set
            ' Stores the caller's array reference as is. When it is Nothing, the whole
            ' Q069-0696-lista wrapper is left out. An empty array writes an empty wrapper element
            ' with no Q069-0696-linha children. Because IsNullable is False, Nothing entries
            ' inside the array are skipped rather than written as nil elements. For example, an
            ' array of three with the middle one Nothing writes two linha elements.
            Me.q0690696listaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q069-0697-indicador")>  _
    Public Property Q0690697indicador() As Boolean
        Get
            ' The serializer writes this as the text true or false. On reading it also accepts 1
            ' and 0, and any other text makes deserialization fail with an
            ' InvalidOperationException.
            Return Me.q0690697indicadorField
        End Get
        Set
            ' Storing the value does not set the matching Specified flag. Code that fills the form
            ' must also set Q0690697indicadorSpecified = True, or a True answer is silently left
            ' out of the file. The same holds for every setter in this class that has a Specified
            ' companion.
            Me.q0690697indicadorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q0690697indicadorSpecified() As Boolean
        Get
            ' Marked XmlIgnore so the flag never appears in the XML itself. The serializer finds
            ' it by its name: the property name plus "Specified". Renaming either member breaks
            ' that pairing. The element would then always be written, and the flag would no longer
            ' be set on read.
            Return Me.q0690697indicadorFieldSpecified
        End Get
        Set
            ' On reading, the serializer sets this flag to True when the element is present and
            ' leaves it False when it is absent. Code that reads a loaded file should check this
            ' flag before trusting Q0690697indicador. Otherwise an absent element looks the same
            ' as an explicit False.
            Me.q0690697indicadorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArray("Q069-0697-lista"),  _
     System.Xml.Serialization.XmlArrayItem("Q069-0697-linha", IsNullable:=false)>  _
    Public Property Q0690697lista() As AnexoBTypeQ0690697linha()
        Get
            ' Items are written in array index order and read back in document order. For example,
            ' a file with two Q069-0697-linha children gives an array of length 2 whose first item
            ' is the first child.
            Return Me.q0690697listaField
        End Get
        Set
            ' Stores the reference without copying. Nothing omits the wrapper element, and Nothing
            ' entries are skipped.
            Me.q0690697listaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q069-0698-indicador")>  _
    Public Property Q0690698indicador() As Boolean
        Get
            ' This value can still be read in code when Q0690698indicadorSpecified is False,
            ' because the serializer only ignores it on write. Code that builds output from this
            ' getter alone can therefore disagree with what is in the file.
            Return Me.q0690698indicadorField
        End Get
        Set
            ' Does not set Q0690698indicadorSpecified. That flag must be set separately for the
            ' answer to be written.
            Me.q0690698indicadorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q0690698indicadorSpecified() As Boolean
        Get
            ' A Boolean starts as False, so a newly created object writes none of the indicator
            ' elements until each Specified flag is turned on.
            Return Me.q0690698indicadorFieldSpecified
        End Get
        Set
            ' Setting False hides the element even when Q0690698indicador is True. Setting True
            ' while the value is False writes an explicit false element, which a reader sees as
            ' different from an absent one.
            Me.q0690698indicadorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArray("Q069-0698-lista"),  _
     System.Xml.Serialization.XmlArrayItem("Q069-0698-linha", IsNullable:=false)>  _
    Public Property Q0690698lista() As AnexoBTypeQ0690698linha()
        Get
            ' On read, an empty Q069-0698-lista element gives an empty array, while a missing one
            ' leaves the property as it was. A round trip therefore keeps the difference between
            ' the two.
            Return Me.q0690698listaField
        End Get
        Set
            ' Same rules as the other lists: the reference is kept, Nothing omits the wrapper, and
            ' Nothing items are skipped.
            Me.q0690698listaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q069-0699-indicador")>  _
    Public Property Q0690699indicador() As Boolean
        Get
            ' The serializer does not link this indicator to Q0690699lista. A True indicator with
            ' a Nothing list, or a filled list with the indicator unspecified, is written exactly
            ' as given, so any rule that ties them together has to be checked by the caller.
            Return Me.q0690699indicadorField
        End Get
        Set
            ' Does not set Q0690699indicadorSpecified. A True answer with the flag False is left
            ' out of the file.
            Me.q0690699indicadorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q0690699indicadorSpecified() As Boolean
        Get
            ' The serializer reads this flag before deciding whether to write Q069-0699-indicador,
            ' and it takes the value from Q0690699indicador only when the flag returns True.
            Return Me.q0690699indicadorFieldSpecified
        End Get
        Set
            ' Setting the flag has no side effects. Turning it off does not reset
            ' Q0690699indicador, so turning it back on later writes the earlier value again.
            Me.q0690699indicadorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArray("Q069-0699-lista"),  _
     System.Xml.Serialization.XmlArrayItem("Q069-0699-linha", IsNullable:=false)>  _
    Public Property Q0690699lista() As AnexoBTypeQ0690699linha()
        Get
            ' The array is handed out by reference. If two AnexoBType objects are given the same
            ' array, they share its items, and a change made through one shows up in the other's
            ' output.
            Return Me.q0690699listaField
        End Get
        Set
            ' Same list rules: Nothing omits Q069-0699-lista, an empty array writes an empty
            ' wrapper, and Nothing items are skipped.
            Me.q0690699listaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q069-06910-indicador")>  _
    Public Property Q06906910indicador() As Boolean
        Get
            ' This starts as False until it is set or read. The element name Q069-06910-indicador
            ' has hyphens that the property name Q06906910indicador drops, so match the XML to
            ' code by the attribute text.
            Return Me.q06906910indicadorField
        End Get
        Set
            ' Does not set Q06906910indicadorSpecified, so both must be assigned for the answer to
            ' appear.
            Me.q06906910indicadorField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q06906910indicadorSpecified() As Boolean
        Get
            ' Q069-06910 is the only question in this class with named values, B2124 to B2130,
            ' next to its indicator. Each of those values has its own presence rule, independent
            ' of this flag.
            Return Me.q06906910indicadorFieldSpecified
        End Get
        Set
            ' On read, this is True only when Q069-06910-indicador was present. Before writing, it
            ' decides whether the element is emitted at all.
            Me.q06906910indicadorFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q069-06910-B2124")>  _
    Public Property Q06906910B2124() As Integer
        Get
            ' The value is written as plain Int32 text, for example 42 as 42 and -7 as -7. On
            ' read, text outside the Int32 range or text with a decimal point makes
            ' deserialization fail.
            Return Me.q06906910B2124Field
        End Get
        Set
            ' Takes effect in the XML only when Q06906910B2124Specified is True.
            Me.q06906910B2124Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q06906910B2124Specified() As Boolean
        Get
            ' Check this after a read before using Q06906910B2124. A missing element and an
            ' explicit 0 both leave the value at 0, and only this flag tells them apart.
            Return Me.q06906910B2124FieldSpecified
        End Get
        Set
            ' False by default, so a stored 0 and an unset value both stay out of the XML until
            ' this is set to True.
            Me.q06906910B2124FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q069-06910-B2125")>  _
    Public Property Q06906910B2125() As Decimal
        Get
            ' The serializer writes a Decimal in invariant form, so 1234.5 becomes 1234.5 whatever
            ' the machine's regional settings. Input that uses a comma as the decimal separator,
            ' such as 1234,5, fails to deserialize.
            Return Me.q06906910B2125Field
        End Get
        Set
            ' Not rounded or range-checked here. It is written only when Q06906910B2125Specified
            ' is True.
            Me.q06906910B2125Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q06906910B2125Specified() As Boolean
        Get
            ' When copying amounts between objects, copy this flag together with Q06906910B2125.
            ' Copying only the amount leaves the element out of the copy's file.
            Return Me.q06906910B2125FieldSpecified
        End Get
        Set
            ' On read, this tells an explicit zero amount apart from a missing element.
            Me.q06906910B2125FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q069-06910-B2126")>  _
    Public Property Q06906910B2126() As Decimal
        Get
            ' Negative values and any number of decimal places are accepted here. Only the Decimal
            ' type itself limits the range, to about plus or minus 7.9e28 with 28 to 29
            ' significant digits.
            Return Me.q06906910B2126Field
        End Get
        Set
            ' Same rules as Q06906910B2125: the exact Decimal text is written, and only when
            ' Q06906910B2126Specified is True.
            Me.q06906910B2126Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q06906910B2126Specified() As Boolean
        Get
            ' This flag is independent of Q06906910B2125Specified, so either of the two amounts
            ' can be written without the other.
            Return Me.q06906910B2126FieldSpecified
        End Get
        Set
            ' On read, the serializer sets this to True only when Q069-06910-B2126 is present.
            Me.q06906910B2126FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q069-06910-B2127")>  _
    Public Property Q06906910B2127() As String
        Get
            ' Unlike the Boolean and numeric members, the strings have no Specified flag. A
            ' Nothing value leaves the element out, while an empty string writes an empty
            ' Q069-06910-B2127 element.
            Return Me.q06906910B2127Field
        End Get
        Set
            ' Stored without trimming or length checks. Whatever the caller passes is what the
            ' serializer writes.
            Me.q06906910B2127Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q069-06910-B2128")>  _
    Public Property Q06906910B2128() As String
        Get
            ' On read, a missing Q069-06910-B2128 leaves the value Nothing, and a present but
            ' empty one gives an empty string. The two cases stay distinct after loading.
            Return Me.q06906910B2128Field
        End Get
        Set
            ' The serializer escapes characters such as & and < on write and restores them on
            ' read, so callers store plain text here.
            Me.q06906910B2128Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q069-06910-B2129")>  _
    Public Property Q06906910B2129() As String
        Get
            ' The same presence rule as Q06906910B2127 applies: Nothing omits Q069-06910-B2129,
            ' and an empty string writes the element with no content.
            Return Me.q06906910B2129Field
        End Get
        Set
            ' There is no Specified flag to clear for this member. Assigning Nothing is the only
            ' way to remove this element from the output.
            Me.q06906910B2129Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q069-06910-B2130")>  _
    Public Property Q06906910B2130() As String
        Get
            ' The serializer treats this value as text. A number stored here, such as 007, keeps
            ' its leading zeros instead of being converted.
            Return Me.q06906910B2130Field
        End Get
        Set
            ' Assign Nothing rather than an empty string to leave Q069-06910-B2130 out of the
            ' file.
            Me.q06906910B2130Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3601-1")>  _
    Public Property Q062AB36011() As Long
        Get
            ' Counts in the Q062A group are Long (Int64). A value such as 3000000000, too large
            ' for Integer, is stored and written unchanged, and negative counts are not rejected.
            Return Me.q062AB36011Field
        End Get
        Set
            ' Like every value in the Q062A group, this is written only when its own Specified
            ' flag is True. Setting a row's count does not bring in that row's amounts, and
            ' setting the amounts does not bring in the count.
            Me.q062AB36011Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36011Specified() As Boolean
        Get
            ' The serializer checks this flag before writing Q062A-B3601-1. If a loaded file is
            ' missing that element, the flag stays False and the count stays at 0.
            Return Me.q062AB36011FieldSpecified
        End Get
        Set
            ' Set by the serializer on read when Q062A-B3601-1 is present. Set it yourself before
            ' writing, or the count is dropped even when it is non-zero.
            Me.q062AB36011FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3601-2")>  _
    Public Property Q062AB36012() As Decimal
        Get
            ' Amounts are Decimal, so when callers total them, 0.10 plus 0.20 gives exactly 0.30.
            ' Double would not give an exact result.
            Return Me.q062AB36012Field
        End Get
        Set
            ' A zero amount is written as "0" only when its Specified flag is True. With the flag
            ' False, the element is left out entirely, which a reader sees as "not given" rather
            ' than zero.
            Me.q062AB36012Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36012Specified() As Boolean
        Get
            ' Each amount column has its own flag. Q062A-B3601-2 can be present while
            ' Q062A-B3601-3 to -5 are absent.
            Return Me.q062AB36012FieldSpecified
        End Get
        Set
            ' On read, the serializer sets this to True only when Q062A-B3601-2 was present.
            Me.q062AB36012FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3601-3")>  _
    Public Property Q062AB36013() As Decimal
        Get
            ' Nothing here links this amount to Q062AB36012 or to the row's count. No code checks
            ' that amounts add up or match the count, so any such rule belongs to the caller.
            Return Me.q062AB36013Field
        End Get
        Set
            Me.q062AB36013Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36013Specified() As Boolean
        Get
            ' After a read where Q062A-B3601-3 was missing, this returns False. The value getter
            ' meanwhile returns 0, which could be mistaken for a real answer.
            Return Me.q062AB36013FieldSpecified
        End Get
        Set
            Me.q062AB36013FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3601-4")>  _
    Public Property Q062AB36014() As Decimal
        Get
            ' Property names drop the hyphens of the element names. For example, Q062A-B3601-4
            ' becomes Q062AB36014: group Q062A, row 3601, column 4.
            Return Me.q062AB36014Field
        End Get
        Set
            Me.q062AB36014Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36014Specified() As Boolean
        Get
            ' A flag left True from earlier use keeps the element in the output. To clear a column
            ' before writing, set this flag to False; setting the value to 0 is not enough.
            Return Me.q062AB36014FieldSpecified
        End Get
        Set
            Me.q062AB36014FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3601-5")>  _
    Public Property Q062AB36015() As Decimal
        Get
            ' This is the last column of row 3601. Rows 3602 to 3612 repeat the same layout: a
            ' Long count followed by four Decimal amounts, each with its own flag.
            Return Me.q062AB36015Field
        End Get
        Set
            Me.q062AB36015Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36015Specified() As Boolean
        Get
            ' To drop a whole row from the output, clear all five of its flags. The stored values
            ' can stay as they are.
            Return Me.q062AB36015FieldSpecified
        End Get
        Set
            Me.q062AB36015FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3602-1")>  _
    Public Property Q062AB36021() As Long
        Get
            ' Row 3602 has the same layout as row 3601. Its count is independent of that row's
            ' count, and both can be set.
            Return Me.q062AB36021Field
        End Get
        Set
            Me.q062AB36021Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36021Specified() As Boolean
        Get
            ' Copying a row to another object means copying ten members: five values and five
            ' flags. Missing one flag silently drops or adds an element.
            Return Me.q062AB36021FieldSpecified
        End Get
        Set
            Me.q062AB36021FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3602-2")>  _
    Public Property Q062AB36022() As Decimal
        Get
            ' A value such as 100.50 keeps its trailing zero when written, because the Decimal
            ' keeps its scale in its text form. It is read back with the same scale.
            Return Me.q062AB36022Field
        End Get
        Set
            Me.q062AB36022Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36022Specified() As Boolean
        Get
            Return Me.q062AB36022FieldSpecified
        End Get
        Set
            Me.q062AB36022FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3602-3")>  _
    Public Property Q062AB36023() As Decimal
        Get
            ' As with the other amounts, the value is stored exactly as assigned. Any rounding to
            ' a fixed number of decimal places is left to the caller.
            Return Me.q062AB36023Field
        End Get
        Set
            Me.q062AB36023Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36023Specified() As Boolean
        Get
            Return Me.q062AB36023FieldSpecified
        End Get
        Set
            Me.q062AB36023FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3602-4")>  _
    Public Property Q062AB36024() As Decimal
        Get
            ' Input XML that uses exponent notation, such as 1E3, for these Decimal elements is
            ' not accepted and makes deserialization fail.
            Return Me.q062AB36024Field
        End Get
        Set
            Me.q062AB36024Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36024Specified() As Boolean
        Get
            Return Me.q062AB36024FieldSpecified
        End Get
        Set
            Me.q062AB36024FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3602-5")>  _
    Public Property Q062AB36025() As Decimal
        Get
            Return Me.q062AB36025Field
        End Get
        Set
            Me.q062AB36025Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36025Specified() As Boolean
        Get
            ' After a read, a row where only some elements were present has those flags True and
            ' the rest False. The missing values stay at 0.
            Return Me.q062AB36025FieldSpecified
        End Get
        Set
            Me.q062AB36025FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3603-1")>  _
    Public Property Q062AB36031() As Long
        Get
            ' Q062A-B3603-1 is written as whole-number text. When reading, 12 reads as 12, but
            ' input such as 12.0 for a count fails to deserialize.
            Return Me.q062AB36031Field
        End Get
        Set
            Me.q062AB36031Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36031Specified() As Boolean
        Get
            Return Me.q062AB36031FieldSpecified
        End Get
        Set
            Me.q062AB36031FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3603-2")>  _
    Public Property Q062AB36032() As Decimal
        Get
            ' An amount of 0 with its flag True writes a 0 element. With the flag False, no
            ' element is written, so choose the flag according to whether zero is a real answer.
            Return Me.q062AB36032Field
        End Get
        Set
            Me.q062AB36032Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36032Specified() As Boolean
        Get
            Return Me.q062AB36032FieldSpecified
        End Get
        Set
            Me.q062AB36032FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3603-3")>  _
    Public Property Q062AB36033() As Decimal
        Get
            ' Setting the flag True without ever assigning a value writes 0 for Q062A-B3603-3.
            Return Me.q062AB36033Field
        End Get
        Set
            Me.q062AB36033Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36033Specified() As Boolean
        Get
            Return Me.q062AB36033FieldSpecified
        End Get
        Set
            Me.q062AB36033FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3603-4")>  _
    Public Property Q062AB36034() As Decimal
        Get
            Return Me.q062AB36034Field
        End Get
        Set
            Me.q062AB36034Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36034Specified() As Boolean
        Get
            ' Like every flag in this group, this flag is stored as given, and it is read only by
            ' the serializer and by callers.
            Return Me.q062AB36034FieldSpecified
        End Get
        Set
            Me.q062AB36034FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3603-5")>  _
    Public Property Q062AB36035() As Decimal
        Get
            Return Me.q062AB36035Field
        End Get
        Set
            Me.q062AB36035Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36035Specified() As Boolean
        Get
            Return Me.q062AB36035FieldSpecified
        End Get
        Set
            Me.q062AB36035FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3604-1")>  _
    Public Property Q062AB36041() As Long
        Get
            ' Row 3604 starts here. No row has a method of its own, so any total across rows must
            ' be computed by the caller from these getters.
            Return Me.q062AB36041Field
        End Get
        Set
            Me.q062AB36041Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36041Specified() As Boolean
        Get
            Return Me.q062AB36041FieldSpecified
        End Get
        Set
            Me.q062AB36041FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3604-2")>  _
    Public Property Q062AB36042() As Decimal
        Get
            Return Me.q062AB36042Field
        End Get
        Set
            Me.q062AB36042Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36042Specified() As Boolean
        Get
            ' A second Q062A-B3604-2 element in input XML would reach the setter again, and the
            ' later text would replace the earlier value.
            Return Me.q062AB36042FieldSpecified
        End Get
        Set
            Me.q062AB36042FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3604-3")>  _
    Public Property Q062AB36043() As Decimal
        Get
            Return Me.q062AB36043Field
        End Get
        Set
            Me.q062AB36043Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36043Specified() As Boolean
        Get
            Return Me.q062AB36043FieldSpecified
        End Get
        Set
            Me.q062AB36043FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3604-4")>  _
    Public Property Q062AB36044() As Decimal
        Get
            ' Getters have no side effects, so the serializer and callers can call them any number
            ' of times.
            Return Me.q062AB36044Field
        End Get
        Set
            Me.q062AB36044Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36044Specified() As Boolean
        Get
            Return Me.q062AB36044FieldSpecified
        End Get
        Set
            Me.q062AB36044FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3604-5")>  _
    Public Property Q062AB36045() As Decimal
        Get
            Return Me.q062AB36045Field
        End Get
        Set
            Me.q062AB36045Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36045Specified() As Boolean
        Get
            Return Me.q062AB36045FieldSpecified
        End Get
        Set
            Me.q062AB36045FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3605-1")>  _
    Public Property Q062AB36051() As Long
        Get
            ' Any Long value, including 0 and negative numbers, is stored for the row 3605 count
            ' without checks.
            Return Me.q062AB36051Field
        End Get
        Set
            Me.q062AB36051Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36051Specified() As Boolean
        Get
            Return Me.q062AB36051FieldSpecified
        End Get
        Set
            Me.q062AB36051FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3605-2")>  _
    Public Property Q062AB36052() As Decimal
        Get
            Return Me.q062AB36052Field
        End Get
        Set
            Me.q062AB36052Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36052Specified() As Boolean
        Get
            ' Each amount in row 3605 is read on its own. A failure in one element's text stops
            ' the whole deserialization rather than skipping that field.
            Return Me.q062AB36052FieldSpecified
        End Get
        Set
            Me.q062AB36052FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3605-3")>  _
    Public Property Q062AB36053() As Decimal
        Get
            Return Me.q062AB36053Field
        End Get
        Set
            Me.q062AB36053Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36053Specified() As Boolean
        Get
            Return Me.q062AB36053FieldSpecified
        End Get
        Set
            Me.q062AB36053FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3605-4")>  _
    Public Property Q062AB36054() As Decimal
        Get
            ' When mapping UI fields to this row, each column needs its value and its flag set
            ' together.
            Return Me.q062AB36054Field
        End Get
        Set
            Me.q062AB36054Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36054Specified() As Boolean
        Get
            Return Me.q062AB36054FieldSpecified
        End Get
        Set
            Me.q062AB36054FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3605-5")>  _
    Public Property Q062AB36055() As Decimal
        Get
            Return Me.q062AB36055Field
        End Get
        Set
            Me.q062AB36055Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36055Specified() As Boolean
        Get
            Return Me.q062AB36055FieldSpecified
        End Get
        Set
            Me.q062AB36055FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3606-1")>  _
    Public Property Q062AB36061() As Long
        Get
            ' Set the value and Q062AB36061Specified together. For example, a count of 4 means
            ' setting Q062AB36061 to 4 and the flag to True, which writes Q062A-B3606-1 with the
            ' text 4.
            Return Me.q062AB36061Field
        End Get
        Set
            Me.q062AB36061Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36061Specified() As Boolean
        Get
            Return Me.q062AB36061FieldSpecified
        End Get
        Set
            Me.q062AB36061FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3606-2")>  _
    Public Property Q062AB36062() As Decimal
        Get
            Return Me.q062AB36062Field
        End Get
        Set
            Me.q062AB36062Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36062Specified() As Boolean
        Get
            ' The flag for Q062A-B3606-2 is unaffected by changes to the row's count or its other
            ' flags.
            Return Me.q062AB36062FieldSpecified
        End Get
        Set
            Me.q062AB36062FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3606-3")>  _
    Public Property Q062AB36063() As Decimal
        Get
            Return Me.q062AB36063Field
        End Get
        Set
            Me.q062AB36063Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36063Specified() As Boolean
        Get
            Return Me.q062AB36063FieldSpecified
        End Get
        Set
            Me.q062AB36063FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3606-4")>  _
    Public Property Q062AB36064() As Decimal
        Get
            Return Me.q062AB36064Field
        End Get
        Set
            Me.q062AB36064Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36064Specified() As Boolean
        Get
            Return Me.q062AB36064FieldSpecified
        End Get
        Set
            Me.q062AB36064FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3606-5")>  _
    Public Property Q062AB36065() As Decimal
        Get
            Return Me.q062AB36065Field
        End Get
        Set
            Me.q062AB36065Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36065Specified() As Boolean
        Get
            Return Me.q062AB36065FieldSpecified
        End Get
        Set
            Me.q062AB36065FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3607-1")>  _
    Public Property Q062AB36071() As Long
        Get
            ' Row 3607: the element Q062A-B3607-3 corresponds to Q062AB36073, that is row digits
            ' 07 followed by column digit 3.
            Return Me.q062AB36071Field
        End Get
        Set
            Me.q062AB36071Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36071Specified() As Boolean
        Get
            Return Me.q062AB36071FieldSpecified
        End Get
        Set
            Me.q062AB36071FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3607-2")>  _
    Public Property Q062AB36072() As Decimal
        Get
            Return Me.q062AB36072Field
        End Get
        Set
            Me.q062AB36072Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36072Specified() As Boolean
        Get
            ' Because the flags start False, a fresh object writes nothing for row 3607 until its
            ' flags are raised.
            Return Me.q062AB36072FieldSpecified
        End Get
        Set
            Me.q062AB36072FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3607-3")>  _
    Public Property Q062AB36073() As Decimal
        Get
            Return Me.q062AB36073Field
        End Get
        Set
            Me.q062AB36073Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36073Specified() As Boolean
        Get
            Return Me.q062AB36073FieldSpecified
        End Get
        Set
            Me.q062AB36073FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3607-4")>  _
    Public Property Q062AB36074() As Decimal
        Get
            Return Me.q062AB36074Field
        End Get
        Set
            Me.q062AB36074Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36074Specified() As Boolean
        Get
            Return Me.q062AB36074FieldSpecified
        End Get
        Set
            Me.q062AB36074FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3607-5")>  _
    Public Property Q062AB36075() As Decimal
        Get
            Return Me.q062AB36075Field
        End Get
        Set
            Me.q062AB36075Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36075Specified() As Boolean
        Get
            Return Me.q062AB36075FieldSpecified
        End Get
        Set
            Me.q062AB36075FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3608-1")>  _
    Public Property Q062AB36081() As Long
        Get
            ' The row 3608 count follows the same rules: a whole number, stored unchecked, and
            ' written only when its flag is True.
            Return Me.q062AB36081Field
        End Get
        Set
            Me.q062AB36081Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36081Specified() As Boolean
        Get
            Return Me.q062AB36081FieldSpecified
        End Get
        Set
            Me.q062AB36081FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3608-2")>  _
    Public Property Q062AB36082() As Decimal
        Get
            Return Me.q062AB36082Field
        End Get
        Set
            Me.q062AB36082Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36082Specified() As Boolean
        Get
            ' Reading this flag is the only way to learn whether Q062A-B3608-2 appeared in a
            ' loaded file.
            Return Me.q062AB36082FieldSpecified
        End Get
        Set
            Me.q062AB36082FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3608-3")>  _
    Public Property Q062AB36083() As Decimal
        Get
            Return Me.q062AB36083Field
        End Get
        Set
            Me.q062AB36083Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36083Specified() As Boolean
        Get
            Return Me.q062AB36083FieldSpecified
        End Get
        Set
            Me.q062AB36083FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3608-4")>  _
    Public Property Q062AB36084() As Decimal
        Get
            Return Me.q062AB36084Field
        End Get
        Set
            Me.q062AB36084Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36084Specified() As Boolean
        Get
            Return Me.q062AB36084FieldSpecified
        End Get
        Set
            Me.q062AB36084FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3608-5")>  _
    Public Property Q062AB36085() As Decimal
        Get
            Return Me.q062AB36085Field
        End Get
        Set
            Me.q062AB36085Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36085Specified() As Boolean
        Get
            Return Me.q062AB36085FieldSpecified
        End Get
        Set
            Me.q062AB36085FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3609-1")>  _
    Public Property Q062AB36091() As Long
        Get
            ' Row 3609 has the same five members as the earlier rows, each with its own flag.
            Return Me.q062AB36091Field
        End Get
        Set
            Me.q062AB36091Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36091Specified() As Boolean
        Get
            Return Me.q062AB36091FieldSpecified
        End Get
        Set
            Me.q062AB36091FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3609-2")>  _
    Public Property Q062AB36092() As Decimal
        Get
            Return Me.q062AB36092Field
        End Get
        Set
            Me.q062AB36092Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36092Specified() As Boolean
        Get
            ' Clearing this flag affects only Q062A-B3609-2. The rest of row 3609 is written as
            ' its own flags say.
            Return Me.q062AB36092FieldSpecified
        End Get
        Set
            Me.q062AB36092FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3609-3")>  _
    Public Property Q062AB36093() As Decimal
        Get
            Return Me.q062AB36093Field
        End Get
        Set
            Me.q062AB36093Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36093Specified() As Boolean
        Get
            Return Me.q062AB36093FieldSpecified
        End Get
        Set
            Me.q062AB36093FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3609-4")>  _
    Public Property Q062AB36094() As Decimal
        Get
            Return Me.q062AB36094Field
        End Get
        Set
            Me.q062AB36094Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36094Specified() As Boolean
        Get
            Return Me.q062AB36094FieldSpecified
        End Get
        Set
            Me.q062AB36094FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3609-5")>  _
    Public Property Q062AB36095() As Decimal
        Get
            Return Me.q062AB36095Field
        End Get
        Set
            Me.q062AB36095Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36095Specified() As Boolean
        Get
            Return Me.q062AB36095FieldSpecified
        End Get
        Set
            Me.q062AB36095FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3610-1")>  _
    Public Property Q062AB36101() As Long
        Get
            ' From row 3610 on, the row digits run straight into the column digit, so Q062AB36101
            ' means row 3610, column 1. The element name Q062A-B3610-1 is the unambiguous
            ' reference.
            Return Me.q062AB36101Field
        End Get
        Set
            Me.q062AB36101Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36101Specified() As Boolean
        Get
            Return Me.q062AB36101FieldSpecified
        End Get
        Set
            Me.q062AB36101FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3610-2")>  _
    Public Property Q062AB36102() As Decimal
        Get
            Return Me.q062AB36102Field
        End Get
        Set
            Me.q062AB36102Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36102Specified() As Boolean
        Get
            ' Q062AB36102Specified belongs to Q062A-B3610-2: row 3610, column 2.
            Return Me.q062AB36102FieldSpecified
        End Get
        Set
            Me.q062AB36102FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3610-3")>  _
    Public Property Q062AB36103() As Decimal
        Get
            Return Me.q062AB36103Field
        End Get
        Set
            Me.q062AB36103Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36103Specified() As Boolean
        Get
            Return Me.q062AB36103FieldSpecified
        End Get
        Set
            Me.q062AB36103FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3610-4")>  _
    Public Property Q062AB36104() As Decimal
        Get
            Return Me.q062AB36104Field
        End Get
        Set
            Me.q062AB36104Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36104Specified() As Boolean
        Get
            Return Me.q062AB36104FieldSpecified
        End Get
        Set
            Me.q062AB36104FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3610-5")>  _
    Public Property Q062AB36105() As Decimal
        Get
            Return Me.q062AB36105Field
        End Get
        Set
            Me.q062AB36105Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36105Specified() As Boolean
        Get
            Return Me.q062AB36105FieldSpecified
        End Get
        Set
            Me.q062AB36105FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3611-1")>  _
    Public Property Q062AB36111() As Long
        Get
            ' Row 3611 has the same five columns. The element name Q062A-B3611-1 is the reliable
            ' key, because the property name runs the row and column digits together.
            Return Me.q062AB36111Field
        End Get
        Set
            Me.q062AB36111Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36111Specified() As Boolean
        Get
            Return Me.q062AB36111FieldSpecified
        End Get
        Set
            Me.q062AB36111FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3611-2")>  _
    Public Property Q062AB36112() As Decimal
        Get
            Return Me.q062AB36112Field
        End Get
        Set
            Me.q062AB36112Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36112Specified() As Boolean
        Get
            ' The serializer sets this to True on read only when Q062A-B3611-2 is present.
            Return Me.q062AB36112FieldSpecified
        End Get
        Set
            Me.q062AB36112FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3611-3")>  _
    Public Property Q062AB36113() As Decimal
        Get
            Return Me.q062AB36113Field
        End Get
        Set
            Me.q062AB36113Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36113Specified() As Boolean
        Get
            Return Me.q062AB36113FieldSpecified
        End Get
        Set
            Me.q062AB36113FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3611-4")>  _
    Public Property Q062AB36114() As Decimal
        Get
            Return Me.q062AB36114Field
        End Get
        Set
            Me.q062AB36114Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36114Specified() As Boolean
        Get
            Return Me.q062AB36114FieldSpecified
        End Get
        Set
            Me.q062AB36114FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3611-5")>  _
    Public Property Q062AB36115() As Decimal
        Get
            Return Me.q062AB36115Field
        End Get
        Set
            Me.q062AB36115Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36115Specified() As Boolean
        Get
            Return Me.q062AB36115FieldSpecified
        End Get
        Set
            Me.q062AB36115FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3612-1")>  _
    Public Property Q062AB36121() As Long
        Get
            ' Row 3612 is the last row with all five columns.
            Return Me.q062AB36121Field
        End Get
        Set
            Me.q062AB36121Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36121Specified() As Boolean
        Get
            Return Me.q062AB36121FieldSpecified
        End Get
        Set
            Me.q062AB36121FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3612-2")>  _
    Public Property Q062AB36122() As Decimal
        Get
            Return Me.q062AB36122Field
        End Get
        Set
            Me.q062AB36122Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36122Specified() As Boolean
        Get
            ' After a read, this flag and its value agree: False with 0 when the element was
            ' absent, and True with the parsed amount when it was present.
            Return Me.q062AB36122FieldSpecified
        End Get
        Set
            Me.q062AB36122FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3612-3")>  _
    Public Property Q062AB36123() As Decimal
        Get
            Return Me.q062AB36123Field
        End Get
        Set
            Me.q062AB36123Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36123Specified() As Boolean
        Get
            Return Me.q062AB36123FieldSpecified
        End Get
        Set
            Me.q062AB36123FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3612-4")>  _
    Public Property Q062AB36124() As Decimal
        Get
            Return Me.q062AB36124Field
        End Get
        Set
            Me.q062AB36124Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36124Specified() As Boolean
        Get
            Return Me.q062AB36124FieldSpecified
        End Get
        Set
            Me.q062AB36124FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3612-5")>  _
    Public Property Q062AB36125() As Decimal
        Get
            ' Q062A-B3612-5 is the last amount in the group. Only the single count of row 3613
            ' follows it.
            Return Me.q062AB36125Field
        End Get
        Set
            Me.q062AB36125Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36125Specified() As Boolean
        Get
            Return Me.q062AB36125FieldSpecified
        End Get
        Set
            Me.q062AB36125FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElement("Q062A-B3613-1")>  _
    Public Property Q062AB36131() As Long
        Get
            ' The same Long rules apply as for the other counts: the value is whole-number text on
            ' write and read, and any Long is stored unchecked.
            Return Me.q062AB36131Field
        End Get
        Set
            ' Row 3613 has only the count column. It still follows the same rule: it is written
            ' only when Q062AB36131Specified is True.
            Me.q062AB36131Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnore()>  _
    Public Property Q062AB36131Specified() As Boolean
        Get
            ' Check this flag before treating Q062AB36131 as an answer from a loaded file, since
            ' the value alone cannot show whether it was given.
            Return Me.q062AB36131FieldSpecified
        End Get
        Set
            ' On read, this is True only when Q062A-B3613-1 was present. Otherwise Q062AB36131
            ' keeps its default of 0.
            Me.q062AB36131FieldSpecified = value
        End Set
    End Property
    
End Class
