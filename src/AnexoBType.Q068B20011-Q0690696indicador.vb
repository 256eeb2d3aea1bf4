' Maps a block of hyphen-coded XML elements onto AnexoBType properties so that XmlSerializer can
' write and read them. A grid of Decimal amounts under the Q068 codes comes first, in six rows of
' nine columns. The Q069 group follows, with Boolean indicators, more amounts with a stored total,
' two repeating lists and a run of text fields. Every Decimal amount and Boolean element has a
' companion Specified flag, and that flag alone decides whether its element is written; strings
' and arrays are left out only when Nothing. No property computes or checks anything: each one
' stores into and returns a backing field, so keeping values, totals, flags and lists consistent
' falls to the code that fills the object.
Imports System.Xml.Serialization

Partial Public Class AnexoBType

    ''' <summary>
    ''' XmlSerializer treats a Boolean named after another member plus "Specified" as that member's
    ''' presence flag. XmlIgnore keeps the flag itself out of the XML, so it is never written as an
    ''' element of its own.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q068B20011Specified() As Boolean
        Get
            ' Returns the stored flag and nothing else. No amount is inspected, so the flag and
            ' the value it governs can disagree in either direction.
            Return Me.q068B20011FieldSpecified
        End Get
        Set
            ' On reading, XmlSerializer sets this to True when the element is found and leaves it
            ' False otherwise. A False flag after loading therefore means the element was absent,
            ' not that its value was zero.
            Me.q068B20011FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element names hold hyphens, which VB identifiers cannot, so the attribute carries the
    ''' official name and the property drops the hyphens: "Q068-B2001-2" becomes Q068B20012. The
    ''' schema checks the attribute text, not the property name, so renaming the property leaves the
    ''' output unchanged while editing the attribute changes it.
    ''' </summary>
    <XmlElement("Q068-B2001-2")>
    Public Property Q068B20012() As Decimal
        Get
            ' Decimal is a value type and can never be Nothing. Leaving the value unset cannot
            ' drop the element; only the paired Specified flag decides.
            Return Me.q068B20012Field
        End Get
        Set
            ' Assigning a value here does not raise the flag. Setting Q068B20012 = 150 while
            ' Q068B20012Specified is still False writes nothing for this element.
            Me.q068B20012Field = value
        End Set
    End Property

    ''' <summary>
    ''' With the flag True and the value still at its default, the element is written as 0. With the
    ''' flag False it is left out, so a zero amount and an absent amount differ in the output.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q068B20012Specified() As Boolean
        Get
            ' Reading this after a load is the only way to tell an element that held 0 from one
            ' that was missing, because the amount alone cannot show whether the element was
            ' present.
            Return Me.q068B20012FieldSpecified
        End Get
        Set
            ' Clearing the flag leaves Q068B20012 untouched. The amount stays in its field and
            ' reappears in the output as soon as the flag is set to True again.
            Me.q068B20012FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimals are written through XmlConvert in invariant form: a point as separator, no grouping
    ''' and the stored scale kept. So 1234.50D is written as "1234.50" and 1234.5D as "1234.5",
    ''' whatever the machine's regional settings.
    ''' </summary>
    <XmlElement("Q068-B2001-3")>
    Public Property Q068B20013() As Decimal
        Get
            ' The scale read from the file is kept, so the text "7.00" loads as 7.00D and is
            ' written back as "7.00", not "7".
            Return Me.q068B20013Field
        End Get
        Set
            ' The setter checks neither sign nor range. Negative amounts and long fractions are
            ' stored exactly as Decimal holds them.
            Me.q068B20013Field = value
        End Set
    End Property

    ''' <summary>
    ''' The pairing rests on names alone. If Q068B20013 were renamed and this flag were not,
    ''' XmlSerializer would stop linking them and would write the amount on every call, zero
    ''' included.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q068B20013Specified() As Boolean
        Get
            Return Me.q068B20013FieldSpecified
        End Get
        Set
            ' The value setter and this flag setter are independent, so assigning the amount first
            ' or the flag first gives the same output.
            Me.q068B20013FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading text such as "1.234,50" into this element fails, because the invariant parse accepts
    ''' neither a comma as decimal point nor group separators. XmlSerializer reports the failure as
    ''' an InvalidOperationException from Deserialize.
    ''' </summary>
    <XmlElement("Q068-B2001-4")>
    Public Property Q068B20014() As Decimal
        Get
            Return Me.q068B20014Field
        End Get
        Set
            Me.q068B20014Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20014Specified() As Boolean
        Get
            Return Me.q068B20014FieldSpecified
        End Get
        Set
            Me.q068B20014FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Text beyond the Decimal range, such as a 30-digit whole number, cannot be held. Loading it
    ''' makes deserialization fail instead of clipping the value.
    ''' </summary>
    <XmlElement("Q068-B2001-5")>
    Public Property Q068B20015() As Decimal
        Get
            Return Me.q068B20015Field
        End Get
        Set
            ' Nothing here rounds, so round before assigning if a fixed number of places is
            ' wanted. For example, Math.Round(12.345D, 2) gives 12.34, because the default
            ' midpoint rule rounds to the even digit.
            Me.q068B20015Field = value
        End Set
    End Property

    ''' <summary>
    ''' An empty tag such as &lt;Q068-B2001-5/&gt; is not valid decimal text. Reading one stops
    ''' deserialization with an error; it does not leave the flag False.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q068B20015Specified() As Boolean
        Get
            Return Me.q068B20015FieldSpecified
        End Get
        Set
            Me.q068B20015FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2001-6")>
    Public Property Q068B20016() As Decimal
        Get
            ' White space around the number is allowed on reading, so an element holding " 42 "
            ' loads as 42.
            Return Me.q068B20016Field
        End Get
        Set
            Me.q068B20016Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20016Specified() As Boolean
        Get
            Return Me.q068B20016FieldSpecified
        End Get
        Set
            Me.q068B20016FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Only negative amounts get a sign: -3.5D is written as "-3.5" and 3.5D as "3.5", with no plus
    ''' sign.
    ''' </summary>
    <XmlElement("Q068-B2001-7")>
    Public Property Q068B20017() As Decimal
        Get
            Return Me.q068B20017Field
        End Get
        Set
            Me.q068B20017Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20017Specified() As Boolean
        Get
            Return Me.q068B20017FieldSpecified
        End Get
        Set
            Me.q068B20017FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2001-8")>
    Public Property Q068B20018() As Decimal
        Get
            Return Me.q068B20018Field
        End Get
        Set
            Me.q068B20018Field = value
        End Set
    End Property

    ''' <summary>
    ''' By default, input elements that match no member are skipped. A misspelt element name in a
    ''' file therefore loads without error and simply leaves the intended flag unset.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q068B20018Specified() As Boolean
        Get
            Return Me.q068B20018FieldSpecified
        End Get
        Set
            Me.q068B20018FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2001-9")>
    Public Property Q068B20019() As Decimal
        Get
            ' Decimals are never written in exponent form: 0.0000001D becomes "0.0000001".
            ' Exponent text such as "1E-7" is rejected on reading.
            Return Me.q068B20019Field
        End Get
        Set
            Me.q068B20019Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20019Specified() As Boolean
        Get
            ' A write followed by a read keeps every flag. True flags produce elements that set
            ' them True again, and False flags produce no element, so the loaded flag keeps its
            ' starting state.
            Return Me.q068B20019FieldSpecified
        End Get
        Set
            Me.q068B20019FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No XmlElement here sets Order, so elements are written in the order XmlSerializer finds the
    ''' members. Moving a property can move its element within the output. The grid runs rows B2001
    ''' to B2006 with columns 1 to 9 in each, 54 amounts in all, and each has its own flag. For
    ''' example, row B2002 column 5 maps to element "Q068-B2002-5" and property Q068B20025.
    ''' </summary>
    <XmlElement("Q068-B2002-1")>
    Public Property Q068B20021() As Decimal
        Get
            ' Comparing amounts with = ignores scale, so 1.50D = 1.5D is True even though the two
            ' are written as "1.50" and "1.5".
            Return Me.q068B20021Field
        End Get
        Set
            Me.q068B20021Field = value
        End Set
    End Property

    ''' <summary>
    ''' Copying row B2002 to another instance takes eighteen assignments: nine amounts and nine
    ''' flags. Copying only the amounts leaves the target's flags as they were, so its output may
    ''' differ from the source.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q068B20021Specified() As Boolean
        Get
            Return Me.q068B20021FieldSpecified
        End Get
        Set
            Me.q068B20021FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2002-2")>
    Public Property Q068B20022() As Decimal
        Get
            ' XmlSerializer handles only public properties with both a getter and a setter here.
            ' Dropping the setter would take this amount out of the XML altogether, on writing and
            ' on reading.
            Return Me.q068B20022Field
        End Get
        Set
            ' During a load, XmlSerializer calls this setter for the element it finds. Any logic
            ' added to a setter therefore runs on reading as well as on direct assignment.
            Me.q068B20022Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20022Specified() As Boolean
        Get
            Return Me.q068B20022FieldSpecified
        End Get
        Set
            Me.q068B20022FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2002-3")>
    Public Property Q068B20023() As Decimal
        Get
            ' Likewise, XmlSerializer calls each getter when writing, so a getter with side
            ' effects would fire on every Serialize call.
            Return Me.q068B20023Field
        End Get
        Set
            Me.q068B20023Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20023Specified() As Boolean
        Get
            Return Me.q068B20023FieldSpecified
        End Get
        Set
            Me.q068B20023FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2002-4")>
    Public Property Q068B20024() As Decimal
        Get
            Return Me.q068B20024Field
        End Get
        Set
            Me.q068B20024Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20024Specified() As Boolean
        Get
            Return Me.q068B20024FieldSpecified
        End Get
        Set
            Me.q068B20024FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2002-5")>
    Public Property Q068B20025() As Decimal
        Get
            Return Me.q068B20025Field
        End Get
        Set
            Me.q068B20025Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20025Specified() As Boolean
        Get
            Return Me.q068B20025FieldSpecified
        End Get
        Set
            Me.q068B20025FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2002-6")>
    Public Property Q068B20026() As Decimal
        Get
            Return Me.q068B20026Field
        End Get
        Set
            Me.q068B20026Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20026Specified() As Boolean
        Get
            Return Me.q068B20026FieldSpecified
        End Get
        Set
            Me.q068B20026FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2002-7")>
    Public Property Q068B20027() As Decimal
        Get
            Return Me.q068B20027Field
        End Get
        Set
            Me.q068B20027Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20027Specified() As Boolean
        Get
            Return Me.q068B20027FieldSpecified
        End Get
        Set
            Me.q068B20027FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2002-8")>
    Public Property Q068B20028() As Decimal
        Get
            Return Me.q068B20028Field
        End Get
        Set
            Me.q068B20028Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20028Specified() As Boolean
        Get
            Return Me.q068B20028FieldSpecified
        End Get
        Set
            Me.q068B20028FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2002-9")>
    Public Property Q068B20029() As Decimal
        Get
            Return Me.q068B20029Field
        End Get
        Set
            Me.q068B20029Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20029Specified() As Boolean
        Get
            Return Me.q068B20029FieldSpecified
        End Get
        Set
            Me.q068B20029FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row B2003 follows the same rule: column 7 is element "Q068-B2003-7" and property Q068B20037.
    ''' Each column's flag must be set on its own.
    ''' </summary>
    <XmlElement("Q068-B2003-1")>
    Public Property Q068B20031() As Decimal
        Get
            Return Me.q068B20031Field
        End Get
        Set
            Me.q068B20031Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20031Specified() As Boolean
        Get
            Return Me.q068B20031FieldSpecified
        End Get
        Set
            Me.q068B20031FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2003-2")>
    Public Property Q068B20032() As Decimal
        Get
            Return Me.q068B20032Field
        End Get
        Set
            Me.q068B20032Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20032Specified() As Boolean
        Get
            Return Me.q068B20032FieldSpecified
        End Get
        Set
            Me.q068B20032FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2003-3")>
    Public Property Q068B20033() As Decimal
        Get
            Return Me.q068B20033Field
        End Get
        Set
            Me.q068B20033Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20033Specified() As Boolean
        Get
            Return Me.q068B20033FieldSpecified
        End Get
        Set
            Me.q068B20033FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2003-4")>
    Public Property Q068B20034() As Decimal
        Get
            Return Me.q068B20034Field
        End Get
        Set
            Me.q068B20034Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20034Specified() As Boolean
        Get
            Return Me.q068B20034FieldSpecified
        End Get
        Set
            Me.q068B20034FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2003-5")>
    Public Property Q068B20035() As Decimal
        Get
            Return Me.q068B20035Field
        End Get
        Set
            Me.q068B20035Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20035Specified() As Boolean
        Get
            Return Me.q068B20035FieldSpecified
        End Get
        Set
            Me.q068B20035FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2003-6")>
    Public Property Q068B20036() As Decimal
        Get
            Return Me.q068B20036Field
        End Get
        Set
            Me.q068B20036Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20036Specified() As Boolean
        Get
            Return Me.q068B20036FieldSpecified
        End Get
        Set
            Me.q068B20036FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2003-7")>
    Public Property Q068B20037() As Decimal
        Get
            Return Me.q068B20037Field
        End Get
        Set
            Me.q068B20037Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20037Specified() As Boolean
        Get
            Return Me.q068B20037FieldSpecified
        End Get
        Set
            Me.q068B20037FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2003-8")>
    Public Property Q068B20038() As Decimal
        Get
            Return Me.q068B20038Field
        End Get
        Set
            Me.q068B20038Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20038Specified() As Boolean
        Get
            Return Me.q068B20038FieldSpecified
        End Get
        Set
            Me.q068B20038FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2003-9")>
    Public Property Q068B20039() As Decimal
        Get
            Return Me.q068B20039Field
        End Get
        Set
            Me.q068B20039Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20039Specified() As Boolean
        Get
            Return Me.q068B20039FieldSpecified
        End Get
        Set
            Me.q068B20039FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2004-1")>
    Public Property Q068B20041() As Decimal
        Get
            ' Row B2004 starts here. Code that reaches cells by name builds the name as "Q068B200"
            ' & row & column, so row 4, column 6 gives "Q068B20046" for use with CallByName.
            Return Me.q068B20041Field
        End Get
        Set
            Me.q068B20041Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20041Specified() As Boolean
        Get
            Return Me.q068B20041FieldSpecified
        End Get
        Set
            Me.q068B20041FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2004-2")>
    Public Property Q068B20042() As Decimal
        Get
            Return Me.q068B20042Field
        End Get
        Set
            Me.q068B20042Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20042Specified() As Boolean
        Get
            Return Me.q068B20042FieldSpecified
        End Get
        Set
            Me.q068B20042FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2004-3")>
    Public Property Q068B20043() As Decimal
        Get
            Return Me.q068B20043Field
        End Get
        Set
            Me.q068B20043Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20043Specified() As Boolean
        Get
            Return Me.q068B20043FieldSpecified
        End Get
        Set
            Me.q068B20043FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2004-4")>
    Public Property Q068B20044() As Decimal
        Get
            Return Me.q068B20044Field
        End Get
        Set
            Me.q068B20044Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20044Specified() As Boolean
        Get
            Return Me.q068B20044FieldSpecified
        End Get
        Set
            Me.q068B20044FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2004-5")>
    Public Property Q068B20045() As Decimal
        Get
            Return Me.q068B20045Field
        End Get
        Set
            Me.q068B20045Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20045Specified() As Boolean
        Get
            Return Me.q068B20045FieldSpecified
        End Get
        Set
            Me.q068B20045FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2004-6")>
    Public Property Q068B20046() As Decimal
        Get
            Return Me.q068B20046Field
        End Get
        Set
            Me.q068B20046Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20046Specified() As Boolean
        Get
            Return Me.q068B20046FieldSpecified
        End Get
        Set
            Me.q068B20046FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2004-7")>
    Public Property Q068B20047() As Decimal
        Get
            Return Me.q068B20047Field
        End Get
        Set
            Me.q068B20047Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20047Specified() As Boolean
        Get
            Return Me.q068B20047FieldSpecified
        End Get
        Set
            Me.q068B20047FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2004-8")>
    Public Property Q068B20048() As Decimal
        Get
            Return Me.q068B20048Field
        End Get
        Set
            Me.q068B20048Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20048Specified() As Boolean
        Get
            Return Me.q068B20048FieldSpecified
        End Get
        Set
            Me.q068B20048FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2004-9")>
    Public Property Q068B20049() As Decimal
        Get
            Return Me.q068B20049Field
        End Get
        Set
            Me.q068B20049Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20049Specified() As Boolean
        Get
            Return Me.q068B20049FieldSpecified
        End Get
        Set
            Me.q068B20049FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2005-1")>
    Public Property Q068B20051() As Decimal
        Get
            ' Row B2005 begins here. No member totals a row, and a sum of the nine getters
            ' includes amounts whose flags are False. If column 3 holds 40 with its flag False,
            ' the sum counts 40 although the file omits it.
            Return Me.q068B20051Field
        End Get
        Set
            Me.q068B20051Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20051Specified() As Boolean
        Get
            Return Me.q068B20051FieldSpecified
        End Get
        Set
            Me.q068B20051FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2005-2")>
    Public Property Q068B20052() As Decimal
        Get
            Return Me.q068B20052Field
        End Get
        Set
            Me.q068B20052Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20052Specified() As Boolean
        Get
            Return Me.q068B20052FieldSpecified
        End Get
        Set
            Me.q068B20052FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2005-3")>
    Public Property Q068B20053() As Decimal
        Get
            Return Me.q068B20053Field
        End Get
        Set
            ' Fully clearing a cell takes both Q068B20053 = 0D and Q068B20053Specified = False.
            ' Setting only the amount to 0 still writes "0", and clearing only the flag keeps the
            ' old amount for later.
            Me.q068B20053Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20053Specified() As Boolean
        Get
            Return Me.q068B20053FieldSpecified
        End Get
        Set
            Me.q068B20053FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2005-4")>
    Public Property Q068B20054() As Decimal
        Get
            Return Me.q068B20054Field
        End Get
        Set
            Me.q068B20054Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20054Specified() As Boolean
        Get
            Return Me.q068B20054FieldSpecified
        End Get
        Set
            Me.q068B20054FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2005-5")>
    Public Property Q068B20055() As Decimal
        Get
            Return Me.q068B20055Field
        End Get
        Set
            Me.q068B20055Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20055Specified() As Boolean
        Get
            Return Me.q068B20055FieldSpecified
        End Get
        Set
            Me.q068B20055FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2005-6")>
    Public Property Q068B20056() As Decimal
        Get
            ' Changing the text of an XmlElement attribute changes which element is read as well
            ' as written. Files made with the old name then no longer fill this member on loading.
            Return Me.q068B20056Field
        End Get
        Set
            Me.q068B20056Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20056Specified() As Boolean
        Get
            Return Me.q068B20056FieldSpecified
        End Get
        Set
            Me.q068B20056FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2005-7")>
    Public Property Q068B20057() As Decimal
        Get
            Return Me.q068B20057Field
        End Get
        Set
            Me.q068B20057Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20057Specified() As Boolean
        Get
            Return Me.q068B20057FieldSpecified
        End Get
        Set
            Me.q068B20057FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2005-8")>
    Public Property Q068B20058() As Decimal
        Get
            Return Me.q068B20058Field
        End Get
        Set
            Me.q068B20058Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20058Specified() As Boolean
        Get
            Return Me.q068B20058FieldSpecified
        End Get
        Set
            Me.q068B20058FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element names must stay unique within the class. A copied member left with another member's
    ''' element name makes the XmlSerializer constructor throw for AnexoBType.
    ''' </summary>
    <XmlElement("Q068-B2005-9")>
    Public Property Q068B20059() As Decimal
        Get
            Return Me.q068B20059Field
        End Get
        Set
            Me.q068B20059Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20059Specified() As Boolean
        Get
            Return Me.q068B20059FieldSpecified
        End Get
        Set
            Me.q068B20059FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last Q068 row. Column 9 of it, Q068B20069, is the final grid amount before the
    ''' Q069 members.
    ''' </summary>
    <XmlElement("Q068-B2006-1")>
    Public Property Q068B20061() As Decimal
        Get
            Return Me.q068B20061Field
        End Get
        Set
            Me.q068B20061Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20061Specified() As Boolean
        Get
            Return Me.q068B20061FieldSpecified
        End Get
        Set
            Me.q068B20061FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2006-2")>
    Public Property Q068B20062() As Decimal
        Get
            Return Me.q068B20062Field
        End Get
        Set
            Me.q068B20062Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20062Specified() As Boolean
        Get
            Return Me.q068B20062FieldSpecified
        End Get
        Set
            Me.q068B20062FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2006-3")>
    Public Property Q068B20063() As Decimal
        Get
            Return Me.q068B20063Field
        End Get
        Set
            Me.q068B20063Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20063Specified() As Boolean
        Get
            Return Me.q068B20063FieldSpecified
        End Get
        Set
            Me.q068B20063FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2006-4")>
    Public Property Q068B20064() As Decimal
        Get
            Return Me.q068B20064Field
        End Get
        Set
            Me.q068B20064Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20064Specified() As Boolean
        Get
            Return Me.q068B20064FieldSpecified
        End Get
        Set
            Me.q068B20064FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2006-5")>
    Public Property Q068B20065() As Decimal
        Get
            Return Me.q068B20065Field
        End Get
        Set
            Me.q068B20065Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20065Specified() As Boolean
        Get
            Return Me.q068B20065FieldSpecified
        End Get
        Set
            Me.q068B20065FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2006-6")>
    Public Property Q068B20066() As Decimal
        Get
            Return Me.q068B20066Field
        End Get
        Set
            ' Decimal keeps at most 28 digits after the point, so finer fractions cannot be stored
            ' in any of these amounts.
            Me.q068B20066Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20066Specified() As Boolean
        Get
            Return Me.q068B20066FieldSpecified
        End Get
        Set
            Me.q068B20066FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2006-7")>
    Public Property Q068B20067() As Decimal
        Get
            Return Me.q068B20067Field
        End Get
        Set
            Me.q068B20067Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20067Specified() As Boolean
        Get
            Return Me.q068B20067FieldSpecified
        End Get
        Set
            Me.q068B20067FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2006-8")>
    Public Property Q068B20068() As Decimal
        Get
            Return Me.q068B20068Field
        End Get
        Set
            Me.q068B20068Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20068Specified() As Boolean
        Get
            Return Me.q068B20068FieldSpecified
        End Get
        Set
            Me.q068B20068FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q068-B2006-9")>
    Public Property Q068B20069() As Decimal
        Get
            Return Me.q068B20069Field
        End Get
        Set
            Me.q068B20069Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q068B20069Specified() As Boolean
        Get
            ' With every grid flag False, the Q068 elements vanish from the output entirely. The
            ' grid has no wrapper element, so nothing in the file marks that it was left empty.
            Return Me.q068B20069FieldSpecified
        End Get
        Set
            Me.q068B20069FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean elements are written as lowercase "true" or "false". Like the amounts, this
    ''' indicator is left out unless its Specified flag is True. An indicator that must appear as
    ''' "false" needs the flag set as well as the value.
    ''' </summary>
    <XmlElement("Q069-0691-indicador")>
    Public Property Q0690691indicador() As Boolean
        Get
            ' On reading, "1" and "0" are accepted as well as "true" and "false". The match is
            ' case-sensitive, so "True" fails to load.
            Return Me.q0690691indicadorField
        End Get
        Set
            Me.q0690691indicadorField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q0690691indicadorSpecified() As Boolean
        Get
            Return Me.q0690691indicadorFieldSpecified
        End Get
        Set
            ' The same flag rule as for the amounts applies. A False flag after loading means the
            ' indicator element was absent, not that it said "false".
            Me.q0690691indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The amounts B2101 to B2105 each carry their own flag. Setting one does not affect the others
    ''' or the B2106 value below.
    ''' </summary>
    <XmlElement("Q069-0691-B2101")>
    Public Property Q0690691B2101() As Decimal
        Get
            ' Decimal handling matches the grid: invariant text, scale kept, and no rounding or
            ' sign check in the property.
            Return Me.q0690691B2101Field
        End Get
        Set
            Me.q0690691B2101Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q0690691B2101Specified() As Boolean
        Get
            Return Me.q0690691B2101FieldSpecified
        End Get
        Set
            Me.q0690691B2101FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q069-0691-B2102")>
    Public Property Q0690691B2102() As Decimal
        Get
            Return Me.q0690691B2102Field
        End Get
        Set
            Me.q0690691B2102Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q0690691B2102Specified() As Boolean
        Get
            ' Because each amount has its own flag, B2102 can be written as "0" while B2101 is
            ' left out altogether.
            Return Me.q0690691B2102FieldSpecified
        End Get
        Set
            Me.q0690691B2102FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' B2101 to B2105 are separate members rather than an array. Code that loops over them has to
    ''' name each property, and each flag, in turn.
    ''' </summary>
    <XmlElement("Q069-0691-B2103")>
    Public Property Q0690691B2103() As Decimal
        Get
            Return Me.q0690691B2103Field
        End Get
        Set
            Me.q0690691B2103Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q0690691B2103Specified() As Boolean
        Get
            Return Me.q0690691B2103FieldSpecified
        End Get
        Set
            Me.q0690691B2103FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q069-0691-B2104")>
    Public Property Q0690691B2104() As Decimal
        Get
            Return Me.q0690691B2104Field
        End Get
        Set
            Me.q0690691B2104Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q0690691B2104Specified() As Boolean
        Get
            Return Me.q0690691B2104FieldSpecified
        End Get
        Set
            Me.q0690691B2104FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q069-0691-B2105")>
    Public Property Q0690691B2105() As Decimal
        Get
            Return Me.q0690691B2105Field
        End Get
        Set
            Me.q0690691B2105Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q0690691B2105Specified() As Boolean
        Get
            Return Me.q0690691B2105FieldSpecified
        End Get
        Set
            Me.q0690691B2105FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given: no member here derives it from B2101 to B2105. Whatever sets those amounts
    ''' must set this value and its flag as well.
    ''' </summary>
    <XmlElement("Q069-0691-B2106-soma")>
    Public Property Q0690691B2106soma() As Decimal
        Get
            ' Returns the stored total only. If the five amounts are 100, 200, 0, 0 and 50,
            ' nothing here yields 350; the caller must compute and assign it.
            Return Me.q0690691B2106somaField
        End Get
        Set
            Me.q0690691B2106somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q0690691B2106somaSpecified() As Boolean
        Get
            Return Me.q0690691B2106somaFieldSpecified
        End Get
        Set
            ' The total's flag is separate from the five amount flags. The total can be written
            ' while all five amounts are absent, and the reverse.
            Me.q0690691B2106somaFieldSpecified = value
        End Set
    End Property

    <XmlElement("Q069-0692-indicador")>
    Public Property Q0690692indicador() As Boolean
        Get
            Return Me.q0690692indicadorField
        End Get
        Set
            Me.q0690692indicadorField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q0690692indicadorSpecified() As Boolean
        Get
            Return Me.q0690692indicadorFieldSpecified
        End Get
        Set
            Me.q0690692indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element "Q069-0692-B2107-1-2" maps to Q0690692B210712. The hyphens between the last parts
    ''' vanish, so the property name alone does not show where the parts split.
    ''' </summary>
    <XmlElement("Q069-0692-B2107-1-2")>
    Public Property Q0690692B210712() As Boolean
        Get
            ' Though coded like an amount, this element is a Boolean. It is written as "true" or
            ' "false" and follows the indicator reading rules.
            Return Me.q0690692B210712Field
        End Get
        Set
            Me.q0690692B210712Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q0690692B210712Specified() As Boolean
        Get
            Return Me.q0690692B210712FieldSpecified
        End Get
        Set
            Me.q0690692B210712FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q069-0693-indicador")>
    Public Property Q0690693indicador() As Boolean
        Get
            Return Me.q0690693indicadorField
        End Get
        Set
            Me.q0690693indicadorField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q0690693indicadorSpecified() As Boolean
        Get
            Return Me.q0690693indicadorFieldSpecified
        End Get
        Set
            Me.q0690693indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Lists have no Specified flag. Nothing leaves out the "Q069-0693-lista" wrapper entirely,
    ''' while an empty array writes an empty wrapper. With IsNullable False, Nothing entries inside
    ''' the array are skipped rather than written as nil items. On reading, a missing wrapper leaves
    ''' the property as Nothing.
    ''' </summary>
    <XmlArrayItem("Q069-0693-linha", IsNullable:=False), XmlArray("Q069-0693-lista")>
    Public Property Q0690693lista() As AnexoBTypeQ0690693linha()
        Get
            ' Returns the stored array reference itself. Changing an entry through it changes what
            ' the next Serialize call writes.
            Return Me.q0690693listaField
        End Get
        Set
            ' Stores the reference it is given without copying. Later changes the caller makes to
            ' that array show up here, and adding entries means assigning a new, larger array.
            Me.q0690693listaField = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing here ties this indicator to the Q069-0694 list. Setting one leaves the other as it
    ''' was, so callers keep the two consistent.
    ''' </summary>
    <XmlElement("Q069-0694-indicador")>
    Public Property Q0690694indicador() As Boolean
        Get
            Return Me.q0690694indicadorField
        End Get
        Set
            Me.q0690694indicadorField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q0690694indicadorSpecified() As Boolean
        Get
            Return Me.q0690694indicadorFieldSpecified
        End Get
        Set
            Me.q0690694indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each array entry becomes one "Q069-0694-linha" element inside "Q069-0694-lista", written in
    ''' array order.
    ''' </summary>
    <XmlArrayItem("Q069-0694-linha", IsNullable:=False), XmlArray("Q069-0694-lista")>
    Public Property Q0690694lista() As AnexoBTypeQ0690694linha()
        Get
            ' An empty "Q069-0694-lista" wrapper loads as a zero-length array, while a missing
            ' wrapper leaves Nothing. The two cases stay distinguishable after reading.
            Return Me.q0690694listaField
        End Get
        Set
            ' Because Nothing entries are skipped, a three-entry array whose middle entry is
            ' Nothing writes two "linha" elements. Reading that back gives a two-entry array, so
            ' the third entry moves to index 1.
            Me.q0690694listaField = value
        End Set
    End Property

    <XmlElement("Q069-0695-indicador")>
    Public Property Q0690695indicador() As Boolean
        Get
            Return Me.q0690695indicadorField
        End Get
        Set
            Me.q0690695indicadorField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q0690695indicadorSpecified() As Boolean
        Get
            ' The Q069-0695 strings below are not governed by this flag. They appear whenever they
            ' are not Nothing, even when this indicator is left out.
            Return Me.q0690695indicadorFieldSpecified
        End Get
        Set
            Me.q0690695indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like the indicators, this Boolean is only written when Q0690695B211212Specified is True.
    ''' </summary>
    <XmlElement("Q069-0695-B2112-1-2")>
    Public Property Q0690695B211212() As Boolean
        Get
            Return Me.q0690695B211212Field
        End Get
        Set
            Me.q0690695B211212Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q0690695B211212Specified() As Boolean
        Get
            Return Me.q0690695B211212FieldSpecified
        End Get
        Set
            Me.q0690695B211212FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Strings have no flag. Nothing leaves the element out, while an empty string writes an empty
    ''' element. On reading, an absent element leaves the property as Nothing.
    ''' </summary>
    <XmlElement("Q069-0695-B2113-1")>
    Public Property Q0690695B21131() As String
        Get
            ' Text is escaped on writing and restored on reading, so a value such as "A & B <1>"
            ' round-trips unchanged.
            Return Me.q0690695B21131Field
        End Get
        Set
            ' No trimming, length check or format check happens here. Whatever string is assigned
            ' is written as it stands.
            Me.q0690695B21131Field = value
        End Set
    End Property

    <XmlElement("Q069-0695-B2113-2")>
    Public Property Q0690695B21132() As String
        Get
            Return Me.q0690695B21132Field
        End Get
        Set
            Me.q0690695B21132Field = value
        End Set
    End Property

    <XmlElement("Q069-0695-B2113-3")>
    Public Property Q0690695B21133() As String
        Get
            Return Me.q0690695B21133Field
        End Get
        Set
            Me.q0690695B21133Field = value
        End Set
    End Property

    <XmlElement("Q069-0695-B2113-4")>
    Public Property Q0690695B21134() As String
        Get
            ' Each string element is written only when its property is not Nothing, so any subset
            ' of B2113-1 to B2113-6 may appear in a file.
            Return Me.q0690695B21134Field
        End Get
        Set
            Me.q0690695B21134Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer maps the positiveInteger schema type only to String, so the text is written as
    ''' held. For the file to match the schema, it must be digits for a value of 1 or more, such as
    ''' "12", with no sign, separator or spaces.
    ''' </summary>
    <XmlElement("Q069-0695-B2113-5", DataType:="positiveInteger")>
    Public Property Q0690695B21135() As String
        Get
            ' Returns the text exactly as assigned or read, with no conversion to a number, so
            ' "007" stays "007".
            Return Me.q0690695B21135Field
        End Get
        Set
            ' This setter performs no check of its own. It stores any string, including one with a
            ' sign or spaces.
            Me.q0690695B21135Field = value
        End Set
    End Property

    <XmlElement("Q069-0695-B2113-6")>
    Public Property Q0690695B21136() As String
        Get
            Return Me.q0690695B21136Field
        End Get
        Set
            ' This element has no DataType, so it is treated as plain string text, unlike B2113-5
            ' just above it.
            Me.q0690695B21136Field = value
        End Set
    End Property

    ''' <summary>
    ''' The Q069-0695 Booleans B2112, B2114 and B2115 each have their own flag, independent of the
    ''' Q069-0695 indicator.
    ''' </summary>
    <XmlElement("Q069-0695-B2114-1-2")>
    Public Property Q0690695B211412() As Boolean
        Get
            Return Me.q0690695B211412Field
        End Get
        Set
            Me.q0690695B211412Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q0690695B211412Specified() As Boolean
        Get
            Return Me.q0690695B211412FieldSpecified
        End Get
        Set
            Me.q0690695B211412FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q069-0695-B2115-1-2")>
    Public Property Q0690695B211512() As Boolean
        Get
            Return Me.q0690695B211512Field
        End Get
        Set
            Me.q0690695B211512Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q0690695B211512Specified() As Boolean
        Get
            Return Me.q0690695B211512FieldSpecified
        End Get
        Set
            Me.q0690695B211512FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This indicator has no list or amounts beside it in this class. Its output depends only on
    ''' its value and flag.
    ''' </summary>
    <XmlElement("Q069-0696-indicador")>
    Public Property Q0690696indicador() As Boolean
        Get
            Return Me.q0690696indicadorField
        End Get
        Set
            Me.q0690696indicadorField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q0690696indicadorSpecified() As Boolean
        Get
            Return Me.q0690696indicadorFieldSpecified
        End Get
        Set
            ' The flag works as for the other indicators. Its element comes after the Q069-0695
            ' elements, as it follows them in member order.
            Me.q0690696indicadorFieldSpecified = value
        End Set
    End Property

End Class
