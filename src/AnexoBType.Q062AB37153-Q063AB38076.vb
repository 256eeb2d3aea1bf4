' Exposes part of AnexoBType's numeric answers to System.Xml.Serialization's XmlSerializer,
' pairing each Decimal or Long value with a Boolean presence flag. The serializer reads and writes
' each value under the hyphenated name given in its XmlElement attribute. By the library's
' name-suffix convention, it checks the matching ...Specified property to decide whether that
' element is written. When reading, it sets that flag to True for each element it finds. Neither
' setter changes the other property of its pair, so a caller must set both, or a filled value is
' left out of the output.
Imports System.Xml.Serialization

Partial Public Class AnexoBType
    ''' <summary>
    ''' The attribute supplies the element name because hyphens are not legal in VB identifiers, so
    ''' the property name is the element name with its hyphens removed. Renaming the property leaves
    ''' the XML unchanged. Editing the string changes which element is read and written.
    ''' </summary>
    <XmlElement("Q062A-B3715-3")> _
    Public Property Q062AB37153() As Decimal
        Get
            ' Returns the stored amount as is, with no rounding or range check. Decimal
            ' serialization keeps the scale, so 10.50 is written as "10.50" and not as "10.5".
            Return Me.q062AB37153Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores only the amount. Assigning 150 here while Q062AB37153Specified is still False
            ' means the element is left out when the object is serialized.
            Me.q062AB37153Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer links this flag to Q062AB37153 because its name is the value property's name
    ''' plus "Specified". XmlIgnore keeps the flag from being written as an element of its own.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q062AB37153Specified() As Boolean
        Get
            ' When this returns False, the serializer skips the element whatever the amount is: a
            ' value of 42.5 with the flag False writes nothing.
            Return Me.q062AB37153FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' During deserialization the serializer sets this to True when Q062A-B3715-3 is
            ' present. If the element is absent, the flag keeps its prior value, so a reader
            ' should test it before trusting a 0 amount.
            Me.q062AB37153FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The same value-and-flag pairing as above. To withdraw an answer, set the flag to False.
    ''' Setting the amount to 0 alone still writes "0" while the flag stays True.
    ''' </summary>
    <XmlElement("Q062A-B3715-4")> _
    Public Property Q062AB37154() As Decimal
        Get
            Return Me.q062AB37154Field
        End Get
        Set(ByVal value As Decimal)
            ' Values are written with invariant formatting: a period as the decimal separator and
            ' no group separators. For example, 1234567.89 becomes "1234567.89" in any thread
            ' culture.
            Me.q062AB37154Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q062AB37154. Setting it to True with an untouched amount writes the element with
    ''' the amount's current value, 0 for a fresh object.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q062AB37154Specified() As Boolean
        Get
            Return Me.q062AB37154FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Assigning False removes the element from the next serialization but does not reset
            ' Q062AB37154. Reading the amount afterwards still returns the old value.
            Me.q062AB37154FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The last Decimal of the Q062A-B3715 group in this part. Input text such as "1,5" fails to
    ''' parse as a Decimal, and the serializer reports this as an InvalidOperationException from
    ''' Deserialize.
    ''' </summary>
    <XmlElement("Q062A-B3715-5")> _
    Public Property Q062AB37155() As Decimal
        Get
            Return Me.q062AB37155Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB37155Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q062AB37155. It is kept out of the XML by XmlIgnore and is tied to its value only
    ''' through the name suffix. Renaming either property on its own breaks the link.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q062AB37155Specified() As Boolean
        Get
            Return Me.q062AB37155FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB37155FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Typed Long, unlike most of its neighbours, so the element text must be a whole number. "3"
    ''' reads as 3, while "3.5" makes deserialization fail.
    ''' </summary>
    <XmlElement("Q062A-B3716-1")> _
    Public Property Q062AB37161() As Long
        Get
            ' Returns the Long unchanged. The range is about plus or minus 9.2 quintillion, and no
            ' narrower limit is enforced here.
            Return Me.q062AB37161Field
        End Get
        Set(ByVal value As Long)
            ' Callers holding a Decimal must convert before assigning. VB's CLng rounds half to
            ' even, so CLng(2.5) gives 2 and CLng(3.5) gives 4.
            Me.q062AB37161Field = value
        End Set
    End Property

    ''' <summary>
    ''' Presence flag for the Long element Q062A-B3716-1. It works like the Decimal flags: False
    ''' omits the element, and the serializer sets True when the element is read.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q062AB37161Specified() As Boolean
        Get
            Return Me.q062AB37161FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB37161FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Back to Decimal after the Long that opens the Q062A-B3716 group. The Q062A-B3717 group below
    ''' follows the same Long-then-Decimal layout.
    ''' </summary>
    <XmlElement("Q062A-B3716-2")> _
    Public Property Q062AB37162() As Decimal
        Get
            Return Me.q062AB37162Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB37162Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q062AB37162. Copying an answer from another instance means copying this flag
    ''' together with the amount, or the copy serializes differently.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q062AB37162Specified() As Boolean
        Get
            Return Me.q062AB37162FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB37162FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal answer for element Q062A-B3716-3. Negative amounts pass through unchanged: -12.3 is
    ''' written as "-12.3".
    ''' </summary>
    <XmlElement("Q062A-B3716-3")> _
    Public Property Q062AB37163() As Decimal
        Get
            Return Me.q062AB37163Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB37163Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q062AB37163Specified() As Boolean
        Get
            Return Me.q062AB37163FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB37163FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal answer for element Q062A-B3716-4. Because the flag decides output, two objects with
    ''' equal amounts can still serialize differently.
    ''' </summary>
    <XmlElement("Q062A-B3716-4")> _
    Public Property Q062AB37164() As Decimal
        Get
            Return Me.q062AB37164Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB37164Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q062AB37164Specified() As Boolean
        Get
            Return Me.q062AB37164FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB37164FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Closes the Q062A-B3716 group at suffix 5, matching Q062A-B3715 above, which also ends at 5
    ''' in this part.
    ''' </summary>
    <XmlElement("Q062A-B3716-5")> _
    Public Property Q062AB37165() As Decimal
        Get
            Return Me.q062AB37165Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB37165Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q062AB37165Specified() As Boolean
        Get
            Return Me.q062AB37165FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB37165FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second Long-typed answer in this part. A value such as 7 is written as "7", with no decimal
    ''' point or scale.
    ''' </summary>
    <XmlElement("Q062A-B3717-1")> _
    Public Property Q062AB37171() As Long
        Get
            Return Me.q062AB37171Field
        End Get
        Set(ByVal value As Long)
            ' Stores the Long only, with the same caveat as Q062AB37161: the paired flag must be
            ' set separately for the element to be emitted.
            Me.q062AB37171Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q062AB37171. If it is False, the serializer writes nothing for this element, so 0
    ''' and "not answered" differ only through this flag.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q062AB37171Specified() As Boolean
        Get
            Return Me.q062AB37171FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB37171FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal answer for element Q062A-B3717-2. It follows the same set-both rule as every other
    ''' pair in the class.
    ''' </summary>
    <XmlElement("Q062A-B3717-2")> _
    Public Property Q062AB37172() As Decimal
        Get
            Return Me.q062AB37172Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB37172Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q062AB37172Specified() As Boolean
        Get
            Return Me.q062AB37172FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB37172FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal answer for element Q062A-B3717-3. An amount with many fractional digits, such as
    ''' 0.123456789, is stored and written in full, with no rounding.
    ''' </summary>
    <XmlElement("Q062A-B3717-3")> _
    Public Property Q062AB37173() As Decimal
        Get
            Return Me.q062AB37173Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB37173Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q062AB37173Specified() As Boolean
        Get
            Return Me.q062AB37173FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB37173FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q062A-B3717-4")> _
    Public Property Q062AB37174() As Decimal
        Get
            Return Me.q062AB37174Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB37174Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q062AB37174Specified() As Boolean
        Get
            Return Me.q062AB37174FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB37174FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last property pair of the Q062A prefix in this part. The Q063A pairs below are all Decimal.
    ''' </summary>
    <XmlElement("Q062A-B3717-5")> _
    Public Property Q062AB37175() As Decimal
        Get
            Return Me.q062AB37175Field
        End Get
        Set(ByVal value As Decimal)
            Me.q062AB37175Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q062AB37175Specified() As Boolean
        Get
            Return Me.q062AB37175FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q062AB37175FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the Q063A-B3801 group. This group and the ones after it number their elements from 1
    ''' to 9, except that Q063A-B3807 stops at 6 in this part.
    ''' </summary>
    <XmlElement("Q063A-B3801-1")> _
    Public Property Q063AB38011() As Decimal
        Get
            Return Me.q063AB38011Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the amount without validation, so out-of-range or negative inputs are kept
            ' exactly as given.
            Me.q063AB38011Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063AB38011. After deserialization, True means the source document contained this
    ''' element, even if its value was 0.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q063AB38011Specified() As Boolean
        Get
            Return Me.q063AB38011FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38011FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal answer for element Q063A-B3801-2. The element name and the property name differ only
    ''' by the removed hyphens.
    ''' </summary>
    <XmlElement("Q063A-B3801-2")> _
    Public Property Q063AB38012() As Decimal
        Get
            Return Me.q063AB38012Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38012Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38012Specified() As Boolean
        Get
            Return Me.q063AB38012FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38012FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3801-3")> _
    Public Property Q063AB38013() As Decimal
        Get
            Return Me.q063AB38013Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38013Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38013Specified() As Boolean
        Get
            Return Me.q063AB38013FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38013FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3801-4")> _
    Public Property Q063AB38014() As Decimal
        Get
            Return Me.q063AB38014Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38014Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38014Specified() As Boolean
        Get
            Return Me.q063AB38014FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38014FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal answer for element Q063A-B3801-5. Leading or trailing whitespace inside the element
    ''' is tolerated by the XML number parsing, but letters are not.
    ''' </summary>
    <XmlElement("Q063A-B3801-5")> _
    Public Property Q063AB38015() As Decimal
        Get
            Return Me.q063AB38015Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38015Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38015Specified() As Boolean
        Get
            Return Me.q063AB38015FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38015FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3801-6")> _
    Public Property Q063AB38016() As Decimal
        Get
            Return Me.q063AB38016Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38016Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38016Specified() As Boolean
        Get
            Return Me.q063AB38016FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38016FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3801-7")> _
    Public Property Q063AB38017() As Decimal
        Get
            Return Me.q063AB38017Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38017Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38017Specified() As Boolean
        Get
            Return Me.q063AB38017FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38017FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3801-8")> _
    Public Property Q063AB38018() As Decimal
        Get
            Return Me.q063AB38018Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38018Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38018Specified() As Boolean
        Get
            Return Me.q063AB38018FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38018FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Ninth and last entry of the Q063A-B3801 group. The next group restarts at suffix 1 with
    ''' Q063A-B3802-1.
    ''' </summary>
    <XmlElement("Q063A-B3801-9")> _
    Public Property Q063AB38019() As Decimal
        Get
            Return Me.q063AB38019Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38019Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38019Specified() As Boolean
        Get
            Return Me.q063AB38019FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38019FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the Q063A-B3802 group and keeps the nine-entry Decimal layout of the group above.
    ''' </summary>
    <XmlElement("Q063A-B3802-1")> _
    Public Property Q063AB38021() As Decimal
        Get
            Return Me.q063AB38021Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38021Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063AB38021. Clearing it excludes the element from output but leaves the stored
    ''' amount readable through Q063AB38021.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q063AB38021Specified() As Boolean
        Get
            Return Me.q063AB38021FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38021FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3802-2")> _
    Public Property Q063AB38022() As Decimal
        Get
            Return Me.q063AB38022Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38022Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38022Specified() As Boolean
        Get
            Return Me.q063AB38022FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38022FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3802-3")> _
    Public Property Q063AB38023() As Decimal
        Get
            Return Me.q063AB38023Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38023Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38023Specified() As Boolean
        Get
            Return Me.q063AB38023FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38023FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3802-4")> _
    Public Property Q063AB38024() As Decimal
        Get
            Return Me.q063AB38024Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38024Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38024Specified() As Boolean
        Get
            Return Me.q063AB38024FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38024FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3802-5")> _
    Public Property Q063AB38025() As Decimal
        Get
            Return Me.q063AB38025Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38025Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38025Specified() As Boolean
        Get
            Return Me.q063AB38025FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38025FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3802-6")> _
    Public Property Q063AB38026() As Decimal
        Get
            Return Me.q063AB38026Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38026Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38026Specified() As Boolean
        Get
            Return Me.q063AB38026FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38026FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3802-7")> _
    Public Property Q063AB38027() As Decimal
        Get
            Return Me.q063AB38027Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38027Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38027Specified() As Boolean
        Get
            Return Me.q063AB38027FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38027FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3802-8")> _
    Public Property Q063AB38028() As Decimal
        Get
            Return Me.q063AB38028Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38028Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38028Specified() As Boolean
        Get
            Return Me.q063AB38028FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38028FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last entry of the Q063A-B3802 group. Its element name ends in -9, and the property name ends
    ''' in the same digit.
    ''' </summary>
    <XmlElement("Q063A-B3802-9")> _
    Public Property Q063AB38029() As Decimal
        Get
            Return Me.q063AB38029Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38029Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38029Specified() As Boolean
        Get
            Return Me.q063AB38029FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38029FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the Q063A-B3803 group of nine Decimal answers, which runs up to Q063AB38039.
    ''' </summary>
    <XmlElement("Q063A-B3803-1")> _
    Public Property Q063AB38031() As Decimal
        Get
            Return Me.q063AB38031Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38031Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38031Specified() As Boolean
        Get
            Return Me.q063AB38031FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38031FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3803-2")> _
    Public Property Q063AB38032() As Decimal
        Get
            Return Me.q063AB38032Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38032Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38032Specified() As Boolean
        Get
            Return Me.q063AB38032FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38032FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3803-3")> _
    Public Property Q063AB38033() As Decimal
        Get
            Return Me.q063AB38033Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38033Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38033Specified() As Boolean
        Get
            Return Me.q063AB38033FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38033FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3803-4")> _
    Public Property Q063AB38034() As Decimal
        Get
            Return Me.q063AB38034Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38034Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38034Specified() As Boolean
        Get
            Return Me.q063AB38034FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38034FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3803-5")> _
    Public Property Q063AB38035() As Decimal
        Get
            Return Me.q063AB38035Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38035Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38035Specified() As Boolean
        Get
            Return Me.q063AB38035FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38035FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3803-6")> _
    Public Property Q063AB38036() As Decimal
        Get
            Return Me.q063AB38036Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38036Field = value
        End Set
    End Property

    ''' <summary>
    ''' Flag for Q063AB38036. A caller building output from another source sets this True only for
    ''' answers it actually has.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q063AB38036Specified() As Boolean
        Get
            Return Me.q063AB38036FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38036FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3803-7")> _
    Public Property Q063AB38037() As Decimal
        Get
            Return Me.q063AB38037Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38037Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38037Specified() As Boolean
        Get
            Return Me.q063AB38037FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38037FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3803-8")> _
    Public Property Q063AB38038() As Decimal
        Get
            Return Me.q063AB38038Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38038Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38038Specified() As Boolean
        Get
            Return Me.q063AB38038FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38038FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3803-9")> _
    Public Property Q063AB38039() As Decimal
        Get
            Return Me.q063AB38039Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38039Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38039Specified() As Boolean
        Get
            Return Me.q063AB38039FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38039FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the Q063A-B3804 group. As with the other Decimal entries, very large values up to
    ''' about 7.9e28 fit without loss.
    ''' </summary>
    <XmlElement("Q063A-B3804-1")> _
    Public Property Q063AB38041() As Decimal
        Get
            Return Me.q063AB38041Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter does no bounds check, so any Decimal the caller computes is kept exactly
            ' as given.
            Me.q063AB38041Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38041Specified() As Boolean
        Get
            Return Me.q063AB38041FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38041FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3804-2")> _
    Public Property Q063AB38042() As Decimal
        Get
            Return Me.q063AB38042Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38042Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38042Specified() As Boolean
        Get
            Return Me.q063AB38042FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38042FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3804-3")> _
    Public Property Q063AB38043() As Decimal
        Get
            Return Me.q063AB38043Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38043Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38043Specified() As Boolean
        Get
            Return Me.q063AB38043FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38043FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3804-4")> _
    Public Property Q063AB38044() As Decimal
        Get
            Return Me.q063AB38044Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38044Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38044Specified() As Boolean
        Get
            Return Me.q063AB38044FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38044FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3804-5")> _
    Public Property Q063AB38045() As Decimal
        Get
            Return Me.q063AB38045Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38045Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38045Specified() As Boolean
        Get
            Return Me.q063AB38045FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38045FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3804-6")> _
    Public Property Q063AB38046() As Decimal
        Get
            Return Me.q063AB38046Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38046Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38046Specified() As Boolean
        Get
            Return Me.q063AB38046FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38046FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3804-7")> _
    Public Property Q063AB38047() As Decimal
        Get
            Return Me.q063AB38047Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38047Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38047Specified() As Boolean
        Get
            Return Me.q063AB38047FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38047FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3804-8")> _
    Public Property Q063AB38048() As Decimal
        Get
            Return Me.q063AB38048Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38048Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38048Specified() As Boolean
        Get
            Return Me.q063AB38048FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38048FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Last of the Q063A-B3804 group. Q063A-B3805 begins at the next pair.
    ''' </summary>
    <XmlElement("Q063A-B3804-9")> _
    Public Property Q063AB38049() As Decimal
        Get
            Return Me.q063AB38049Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38049Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38049Specified() As Boolean
        Get
            Return Me.q063AB38049FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38049FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the Q063A-B3805 group of nine Decimal answers, which uses the same value-plus-flag
    ''' contract.
    ''' </summary>
    <XmlElement("Q063A-B3805-1")> _
    Public Property Q063AB38051() As Decimal
        Get
            Return Me.q063AB38051Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38051Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38051Specified() As Boolean
        Get
            Return Me.q063AB38051FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38051FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3805-2")> _
    Public Property Q063AB38052() As Decimal
        Get
            Return Me.q063AB38052Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38052Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38052Specified() As Boolean
        Get
            Return Me.q063AB38052FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38052FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3805-3")> _
    Public Property Q063AB38053() As Decimal
        Get
            Return Me.q063AB38053Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38053Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38053Specified() As Boolean
        Get
            Return Me.q063AB38053FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38053FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3805-4")> _
    Public Property Q063AB38054() As Decimal
        Get
            Return Me.q063AB38054Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38054Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38054Specified() As Boolean
        Get
            Return Me.q063AB38054FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38054FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3805-5")> _
    Public Property Q063AB38055() As Decimal
        Get
            Return Me.q063AB38055Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38055Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38055Specified() As Boolean
        Get
            Return Me.q063AB38055FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38055FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3805-6")> _
    Public Property Q063AB38056() As Decimal
        Get
            Return Me.q063AB38056Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38056Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38056Specified() As Boolean
        Get
            Return Me.q063AB38056FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38056FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3805-7")> _
    Public Property Q063AB38057() As Decimal
        Get
            Return Me.q063AB38057Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38057Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38057Specified() As Boolean
        Get
            Return Me.q063AB38057FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38057FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3805-8")> _
    Public Property Q063AB38058() As Decimal
        Get
            Return Me.q063AB38058Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38058Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38058Specified() As Boolean
        Get
            Return Me.q063AB38058FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38058FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3805-9")> _
    Public Property Q063AB38059() As Decimal
        Get
            Return Me.q063AB38059Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38059Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38059Specified() As Boolean
        Get
            Return Me.q063AB38059FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38059FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the Q063A-B3806 group. Each of its nine amounts needs its own flag set to appear in
    ''' the XML.
    ''' </summary>
    <XmlElement("Q063A-B3806-1")> _
    Public Property Q063AB38061() As Decimal
        Get
            Return Me.q063AB38061Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38061Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38061Specified() As Boolean
        Get
            Return Me.q063AB38061FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38061FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3806-2")> _
    Public Property Q063AB38062() As Decimal
        Get
            Return Me.q063AB38062Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38062Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38062Specified() As Boolean
        Get
            Return Me.q063AB38062FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38062FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3806-3")> _
    Public Property Q063AB38063() As Decimal
        Get
            Return Me.q063AB38063Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38063Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38063Specified() As Boolean
        Get
            Return Me.q063AB38063FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38063FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3806-4")> _
    Public Property Q063AB38064() As Decimal
        Get
            Return Me.q063AB38064Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38064Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38064Specified() As Boolean
        Get
            Return Me.q063AB38064FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Writing False here before serializing drops Q063A-B3806-4 from the output, even
            ' though the amount is kept.
            Me.q063AB38064FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3806-5")> _
    Public Property Q063AB38065() As Decimal
        Get
            Return Me.q063AB38065Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38065Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38065Specified() As Boolean
        Get
            Return Me.q063AB38065FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38065FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3806-6")> _
    Public Property Q063AB38066() As Decimal
        Get
            Return Me.q063AB38066Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38066Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38066Specified() As Boolean
        Get
            Return Me.q063AB38066FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38066FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3806-7")> _
    Public Property Q063AB38067() As Decimal
        Get
            Return Me.q063AB38067Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38067Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38067Specified() As Boolean
        Get
            Return Me.q063AB38067FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38067FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3806-8")> _
    Public Property Q063AB38068() As Decimal
        Get
            Return Me.q063AB38068Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38068Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38068Specified() As Boolean
        Get
            Return Me.q063AB38068FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38068FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3806-9")> _
    Public Property Q063AB38069() As Decimal
        Get
            Return Me.q063AB38069Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38069Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38069Specified() As Boolean
        Get
            Return Me.q063AB38069FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38069FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the Q063A-B3807 group, which in this part runs only to suffix 6.
    ''' </summary>
    <XmlElement("Q063A-B3807-1")> _
    Public Property Q063AB38071() As Decimal
        Get
            Return Me.q063AB38071Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the amount for element Q063A-B3807-1 and leaves Q063AB38071Specified as it
            ' was.
            Me.q063AB38071Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38071Specified() As Boolean
        Get
            Return Me.q063AB38071FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38071FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3807-2")> _
    Public Property Q063AB38072() As Decimal
        Get
            Return Me.q063AB38072Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38072Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38072Specified() As Boolean
        Get
            Return Me.q063AB38072FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38072FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3807-3")> _
    Public Property Q063AB38073() As Decimal
        Get
            Return Me.q063AB38073Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38073Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38073Specified() As Boolean
        Get
            Return Me.q063AB38073FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38073FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3807-4")> _
    Public Property Q063AB38074() As Decimal
        Get
            Return Me.q063AB38074Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38074Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38074Specified() As Boolean
        Get
            Return Me.q063AB38074FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38074FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q063A-B3807-5")> _
    Public Property Q063AB38075() As Decimal
        Get
            Return Me.q063AB38075Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38075Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q063AB38075Specified() As Boolean
        Get
            Return Me.q063AB38075FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q063AB38075FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Final value property in this part, for element Q063A-B3807-6. Its amount is serialized only
    ''' while Q063AB38076Specified is True.
    ''' </summary>
    <XmlElement("Q063A-B3807-6")> _
    Public Property Q063AB38076() As Decimal
        Get
            Return Me.q063AB38076Field
        End Get
        Set(ByVal value As Decimal)
            Me.q063AB38076Field = value
        End Set
    End Property

    ''' <summary>
    ''' Presence flag for the last value. Like every flag here, it is kept out of the XML and is
    ''' matched to Q063AB38076 by its name.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q063AB38076Specified() As Boolean
        Get
            Return Me.q063AB38076FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' On deserialization the serializer sets this to True when Q063A-B3807-6 is read. If
            ' the element is absent, the flag keeps its prior value.
            Me.q063AB38076FieldSpecified = value
        End Set
    End Property
End Class
