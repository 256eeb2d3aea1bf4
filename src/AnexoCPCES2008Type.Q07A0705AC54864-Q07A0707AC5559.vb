' Holds the amounts for the codes of groups 0705A, 0706A and 0707A of an annex as Decimal values,
' so that XmlSerializer can write and read them as elements. Each amount is a public property over
' a private field, and its XmlElement attribute supplies the hyphenated element name that the
' schema expects. Beside most amounts sits a Boolean Specified property marked XmlIgnore.
' XmlSerializer reads that flag when writing to decide whether to emit the element, and sets it
' when reading once the element is found. The accessors only copy values in and out, with no
' validation and no link between an amount and its flag, so callers must set both. Because the
' class is Partial, these members join any others declared for AnexoCPCES2008Type into a single
' serialized type.
Imports System
Imports System.CodeDom.Compiler
Imports System.Xml.Serialization
Imports Microsoft.VisualBasic


Partial Public Class AnexoCPCES2008Type

    ''' <summary>
    ''' This partial class binds one annex to the XML schema through XmlSerializer. Each reported
    ''' amount is a Decimal with a Boolean flag beside it. A Decimal can never be Nothing, so the
    ''' flag alone records whether the amount was filled in. The flag is what tells an entered zero
    ''' apart from a box left blank.
    ''' </summary>
    Private q07A0705AC54864FieldSpecified As Boolean

    ''' <summary>
    ''' A new instance holds 0 here with its flag False, so the element is left out until something
    ''' sets the flag.
    ''' </summary>
    Private q07A0705AC54865Field As Decimal

    ''' <summary>
    ''' A new instance starts this flag at False and the 54865 amount at 0. Only the
    ''' Q07A0705AC54865Specified property changes the flag afterwards.
    ''' </summary>
    Private q07A0705AC54865FieldSpecified As Boolean

    ''' <summary>
    ''' Rows of group 0705A have five columns, and the final digit of the field name is the column.
    ''' So 54871 is row 5487, column 1, and 54875 closes that row.
    ''' </summary>
    Private q07A0705AC54871Field As Decimal

    Private q07A0705AC54871FieldSpecified As Boolean

    Private q07A0705AC54872Field As Decimal

    Private q07A0705AC54872FieldSpecified As Boolean

    Private q07A0705AC54873Field As Decimal

    Private q07A0705AC54873FieldSpecified As Boolean

    Private q07A0705AC54874Field As Decimal

    Private q07A0705AC54874FieldSpecified As Boolean

    Private q07A0705AC54875Field As Decimal

    Private q07A0705AC54875FieldSpecified As Boolean

    ''' <summary>
    ''' Row 5488 keeps columns 1 to 5 in 54881 to 54885. Each column has its own flag, so a row can
    ''' be partly filled and only the flagged columns reach the output.
    ''' </summary>
    Private q07A0705AC54881Field As Decimal

    Private q07A0705AC54881FieldSpecified As Boolean

    Private q07A0705AC54882Field As Decimal

    Private q07A0705AC54882FieldSpecified As Boolean

    Private q07A0705AC54883Field As Decimal

    Private q07A0705AC54883FieldSpecified As Boolean

    Private q07A0705AC54884Field As Decimal

    Private q07A0705AC54884FieldSpecified As Boolean

    Private q07A0705AC54885Field As Decimal

    Private q07A0705AC54885FieldSpecified As Boolean

    ''' <summary>
    ''' Row 5489 follows the same five-column layout. Setting the flag of one column leaves the
    ''' flags of the other four columns of the row untouched.
    ''' </summary>
    Private q07A0705AC54891Field As Decimal

    Private q07A0705AC54891FieldSpecified As Boolean

    Private q07A0705AC54892Field As Decimal

    Private q07A0705AC54892FieldSpecified As Boolean

    Private q07A0705AC54893Field As Decimal

    Private q07A0705AC54893FieldSpecified As Boolean

    Private q07A0705AC54894Field As Decimal

    Private q07A0705AC54894FieldSpecified As Boolean

    Private q07A0705AC54895Field As Decimal

    Private q07A0705AC54895FieldSpecified As Boolean

    ''' <summary>
    ''' Row 5490 has a code ending in zero, so 54901 reads as code 5490, column 1. Splitting off the
    ''' last digit stays the only rule for these names, whatever digits come before it.
    ''' </summary>
    Private q07A0705AC54901Field As Decimal

    Private q07A0705AC54901FieldSpecified As Boolean

    Private q07A0705AC54902Field As Decimal

    Private q07A0705AC54902FieldSpecified As Boolean

    Private q07A0705AC54903Field As Decimal

    Private q07A0705AC54903FieldSpecified As Boolean

    Private q07A0705AC54904Field As Decimal

    Private q07A0705AC54904FieldSpecified As Boolean

    Private q07A0705AC54905Field As Decimal

    Private q07A0705AC54905FieldSpecified As Boolean

    ''' <summary>
    ''' Row 5491 is the last row of group 0705A. The next field moves to group 0706A, starting at
    ''' code 5492.
    ''' </summary>
    Private q07A0705AC54911Field As Decimal

    Private q07A0705AC54911FieldSpecified As Boolean

    Private q07A0705AC54912Field As Decimal

    Private q07A0705AC54912FieldSpecified As Boolean

    Private q07A0705AC54913Field As Decimal

    Private q07A0705AC54913FieldSpecified As Boolean

    Private q07A0705AC54914Field As Decimal

    Private q07A0705AC54914FieldSpecified As Boolean

    Private q07A0705AC54915Field As Decimal

    Private q07A0705AC54915FieldSpecified As Boolean

    ''' <summary>
    ''' Codes in the 0706A group carry column suffixes 1 to 4, one fewer than the 0705A group above.
    ''' Adding a fifth column here needs a matching field, flag and element name.
    ''' </summary>
    Private q07A0706AC54921Field As Decimal

    Private q07A0706AC54921FieldSpecified As Boolean

    Private q07A0706AC54922Field As Decimal

    Private q07A0706AC54922FieldSpecified As Boolean

    Private q07A0706AC54923Field As Decimal

    Private q07A0706AC54923FieldSpecified As Boolean

    Private q07A0706AC54924Field As Decimal

    Private q07A0706AC54924FieldSpecified As Boolean

    ''' <summary>
    ''' Row 5493 of group 0706A keeps columns 1 to 4 in 54931 to 54934, with one flag declared after
    ''' each amount.
    ''' </summary>
    Private q07A0706AC54931Field As Decimal

    Private q07A0706AC54931FieldSpecified As Boolean

    Private q07A0706AC54932Field As Decimal

    Private q07A0706AC54932FieldSpecified As Boolean

    Private q07A0706AC54933Field As Decimal

    Private q07A0706AC54933FieldSpecified As Boolean

    Private q07A0706AC54934Field As Decimal

    Private q07A0706AC54934FieldSpecified As Boolean

    ''' <summary>
    ''' Row 5494 has four columns. Group 0706A spans six rows, 5492 to 5497, which gives 24 amount
    ''' fields and 24 flags in this group.
    ''' </summary>
    Private q07A0706AC54941Field As Decimal

    Private q07A0706AC54941FieldSpecified As Boolean

    Private q07A0706AC54942Field As Decimal

    Private q07A0706AC54942FieldSpecified As Boolean

    Private q07A0706AC54943Field As Decimal

    Private q07A0706AC54943FieldSpecified As Boolean

    Private q07A0706AC54944Field As Decimal

    Private q07A0706AC54944FieldSpecified As Boolean

    ''' <summary>
    ''' Row 5495 has four columns like the other 0706A rows, so no field here holds a fifth column
    ''' for code 5495.
    ''' </summary>
    Private q07A0706AC54951Field As Decimal

    Private q07A0706AC54951FieldSpecified As Boolean

    Private q07A0706AC54952Field As Decimal

    Private q07A0706AC54952FieldSpecified As Boolean

    Private q07A0706AC54953Field As Decimal

    Private q07A0706AC54953FieldSpecified As Boolean

    Private q07A0706AC54954Field As Decimal

    Private q07A0706AC54954FieldSpecified As Boolean

    ''' <summary>
    ''' Row 5496 keeps columns 1 to 4 in 54961 to 54964, with the same pairing of amount and flag.
    ''' </summary>
    Private q07A0706AC54961Field As Decimal

    Private q07A0706AC54961FieldSpecified As Boolean

    Private q07A0706AC54962Field As Decimal

    Private q07A0706AC54962FieldSpecified As Boolean

    Private q07A0706AC54963Field As Decimal

    Private q07A0706AC54963FieldSpecified As Boolean

    Private q07A0706AC54964Field As Decimal

    Private q07A0706AC54964FieldSpecified As Boolean

    ''' <summary>
    ''' Row 5497 closes group 0706A. Its column 4 field, 54974, is the last four-column entry before
    ''' the single-amount 0707A codes.
    ''' </summary>
    Private q07A0706AC54971Field As Decimal

    Private q07A0706AC54971FieldSpecified As Boolean

    Private q07A0706AC54972Field As Decimal

    Private q07A0706AC54972FieldSpecified As Boolean

    Private q07A0706AC54973Field As Decimal

    Private q07A0706AC54973FieldSpecified As Boolean

    Private q07A0706AC54974Field As Decimal

    Private q07A0706AC54974FieldSpecified As Boolean

    ''' <summary>
    ''' Codes in the 0707A group have no column suffix, so each code is a single amount rather than
    ''' a row of columns.
    ''' </summary>
    Private q07A0707AC5498Field As Decimal

    ''' <summary>
    ''' Flag for code 5498. While it is False, the amount field above is left out of the output
    ''' whatever value it holds.
    ''' </summary>
    Private q07A0707AC5498FieldSpecified As Boolean

    Private q07A0707AC5499Field As Decimal

    Private q07A0707AC5499FieldSpecified As Boolean

    ''' <summary>
    ''' Codes 5498 to 5504 are consecutive single amounts, declared in numeric order. The name gives
    ''' no row or column to split off.
    ''' </summary>
    Private q07A0707AC5500Field As Decimal

    Private q07A0707AC5500FieldSpecified As Boolean

    Private q07A0707AC5501Field As Decimal

    Private q07A0707AC5501FieldSpecified As Boolean

    Private q07A0707AC5502Field As Decimal

    Private q07A0707AC5502FieldSpecified As Boolean

    Private q07A0707AC5503Field As Decimal

    Private q07A0707AC5503FieldSpecified As Boolean

    Private q07A0707AC5504Field As Decimal

    Private q07A0707AC5504FieldSpecified As Boolean

    ''' <summary>
    ''' C5553 and C5554 are declared between C5504 and C5505 rather than in numeric order. Keep this
    ''' placement together with the matching property order below.
    ''' </summary>
    Private q07A0707AC5553Field As Decimal

    Private q07A0707AC5553FieldSpecified As Boolean

    Private q07A0707AC5554Field As Decimal

    Private q07A0707AC5554FieldSpecified As Boolean

    ''' <summary>
    ''' C5505 picks up the numeric run again after the inserted pair 5553 and 5554.
    ''' </summary>
    Private q07A0707AC5505Field As Decimal

    Private q07A0707AC5505FieldSpecified As Boolean

    ''' <summary>
    ''' Codes 5555 to 5559 are declared in numeric order after C5505, and each has the same Decimal
    ''' amount field.
    ''' </summary>
    Private q07A0707AC5555Field As Decimal

    Private q07A0707AC5555FieldSpecified As Boolean

    Private q07A0707AC5556Field As Decimal

    Private q07A0707AC5556FieldSpecified As Boolean

    Private q07A0707AC5557Field As Decimal

    Private q07A0707AC5557FieldSpecified As Boolean

    Private q07A0707AC5558Field As Decimal

    Private q07A0707AC5558FieldSpecified As Boolean

    ''' <summary>
    ''' Last amount field of the class, for code 5559. It is read and written only through the
    ''' Q07A0707AC5559 property.
    ''' </summary>
    Private q07A0707AC5559Field As Decimal

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still pairs it with the amount
    ''' purely by name: a public Boolean named after the amount property plus "Specified". Renaming
    ''' either side breaks the pairing. After that the amount would always be written, even when it
    ''' was never entered.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Q07A0705AC54864Specified() As Boolean
        Get
            ' Returns the stored flag unchanged. XmlSerializer calls this getter during Serialize,
            ' before it decides whether to write the paired element.
            Return Me.q07A0705AC54864FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' When reading a file, the serializer sets this to True only if the matching element
            ' is present. A missing element leaves the flag False and the amount at 0.
            Me.q07A0705AC54864FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The property name drops the hyphens, so the element name comes only from this attribute. For
    ''' example, Q07A0705AC54865 maps to Q07A-0705A-C5486-5: code 5486 with column suffix 5. A
    ''' changed string would produce files the schema does not accept and would fail to read
    ''' existing ones.
    ''' </summary>
    <XmlElement("Q07A-0705A-C5486-5")> _
    Public Property Q07A0705AC54865() As Decimal
        Get
            ' Returns the stored amount even while the flag is False. A caller that must tell a
            ' blank box from an entered zero has to check Q07A0705AC54865Specified first.
            Return Me.q07A0705AC54865Field
        End Get
        Set(ByVal value As Decimal)
            ' Only the amount is stored here; the flag is not touched. A caller that sets a value
            ' without also setting Q07A0705AC54865Specified to True gets no element in the output.
            Me.q07A0705AC54865Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54865Specified() As Boolean
        Get
            ' XmlSerializer reads this before writing Q07A-0705A-C5486-5. A True result emits the
            ' element and False skips it, without looking at the amount.
            Return Me.q07A0705AC54865FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting this to True writes the element even if the amount is still 0. Setting it to
            ' False drops the element without clearing the stored amount.
            Me.q07A0705AC54865FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Code 5487 starts a new row of the 0705A group. Columns 1 to 5 follow the same value and flag
    ''' pattern as 5486.
    ''' </summary>
    <XmlElement("Q07A-0705A-C5487-1")> _
    Public Property Q07A0705AC54871() As Decimal
        Get
            ' Returns the amount exactly as stored, with no rounding or scaling. A value of 1234.5
            ' read from Q07A-0705A-C5487-1 therefore comes back as 1234.5.
            Return Me.q07A0705AC54871Field
        End Get
        Set(ByVal value As Decimal)
            ' The Decimal is written in invariant number format regardless of the Windows regional
            ' settings. The decimal separator is therefore always a point in the file.
            Me.q07A0705AC54871Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54871Specified() As Boolean
        Get
            ' Deserialize always builds a new object, so on that path this flag starts False. It
            ' turns True only when Q07A-0705A-C5487-1 is actually read.
            Return Me.q07A0705AC54871FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54871FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Column 2 of row 5487. The XmlElement string and the property name must describe the same
    ''' code and column, because nothing compares one with the other.
    ''' </summary>
    <XmlElement("Q07A-0705A-C5487-2")> _
    Public Property Q07A0705AC54872() As Decimal
        Get
            Return Me.q07A0705AC54872Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54872Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54872Specified() As Boolean
        Get
            Return Me.q07A0705AC54872FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54872FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0705A-C5487-3")> _
    Public Property Q07A0705AC54873() As Decimal
        Get
            ' Returns the stored amount for row 5487, column 3. A default instance yields 0 here
            ' whether or not the column was ever filled in.
            Return Me.q07A0705AC54873Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54873Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54873Specified() As Boolean
        Get
            Return Me.q07A0705AC54873FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54873FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Incoming text for this element may carry a leading sign and a decimal point but no thousands
    ''' separator. So -1234.5 is read as a negative amount, while 1,234.5 makes the whole
    ''' Deserialize call fail.
    ''' </summary>
    <XmlElement("Q07A-0705A-C5487-4")> _
    Public Property Q07A0705AC54874() As Decimal
        Get
            Return Me.q07A0705AC54874Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54874Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54874Specified() As Boolean
        Get
            Return Me.q07A0705AC54874FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54874FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Column 5 is the last column of row 5487, which is complete with five amount properties and
    ''' five flag properties.
    ''' </summary>
    <XmlElement("Q07A-0705A-C5487-5")> _
    Public Property Q07A0705AC54875() As Decimal
        Get
            Return Me.q07A0705AC54875Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54875Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54875Specified() As Boolean
        Get
            Return Me.q07A0705AC54875FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Clearing this flag is how a column is blanked again. Setting the amount back to 0
            ' while the flag stays True would still write an element holding 0.
            Me.q07A0705AC54875FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element name is built from the code and column, e.g. code 5488, column 1 becomes
    ''' Q07A-0705A-C5488-1. This follows the same split as the property name Q07A0705AC54881.
    ''' </summary>
    <XmlElement("Q07A-0705A-C5488-1")> _
    Public Property Q07A0705AC54881() As Decimal
        Get
            Return Me.q07A0705AC54881Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54881Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54881Specified() As Boolean
        Get
            ' The flag for row 5488, column 1 is independent of the amount's value. True with an
            ' amount of 0 writes an element whose text is 0.
            Return Me.q07A0705AC54881FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54881FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0705A-C5488-2")> _
    Public Property Q07A0705AC54882() As Decimal
        Get
            Return Me.q07A0705AC54882Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the amount for row 5488, column 2 as given, so a later write outputs this
            ' exact Decimal if the flag is True.
            Me.q07A0705AC54882Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54882Specified() As Boolean
        Get
            Return Me.q07A0705AC54882FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54882FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0705A-C5488-3")> _
    Public Property Q07A0705AC54883() As Decimal
        Get
            Return Me.q07A0705AC54883Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores whatever Decimal it receives, including negatives. An amount of -50 is kept
            ' and written with a leading minus, because these accessors check no range.
            Me.q07A0705AC54883Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54883Specified() As Boolean
        Get
            Return Me.q07A0705AC54883FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54883FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0705A-C5488-4")> _
    Public Property Q07A0705AC54884() As Decimal
        Get
            Return Me.q07A0705AC54884Field
        End Get
        Set(ByVal value As Decimal)
            ' The amount for row 5488, column 4 is overwritten on each assignment, and the
            ' previous value is not kept anywhere.
            Me.q07A0705AC54884Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54884Specified() As Boolean
        Get
            Return Me.q07A0705AC54884FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54884FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0705A-C5488-5")> _
    Public Property Q07A0705AC54885() As Decimal
        Get
            Return Me.q07A0705AC54885Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54885Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54885Specified() As Boolean
        Get
            Return Me.q07A0705AC54885FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54885FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row 5489 starts here. When reading, XmlSerializer matches element names exactly and
    ''' case-sensitively, so a lowercase q07a-0705a-c5489-1 would not fill this property.
    ''' </summary>
    <XmlElement("Q07A-0705A-C5489-1")> _
    Public Property Q07A0705AC54891() As Decimal
        Get
            Return Me.q07A0705AC54891Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54891Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54891Specified() As Boolean
        Get
            ' An element with a name no property claims is treated by XmlSerializer as unknown and
            ' skipped without an error. In that case this flag stays False.
            Return Me.q07A0705AC54891FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54891FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0705A-C5489-2")> _
    Public Property Q07A0705AC54892() As Decimal
        Get
            Return Me.q07A0705AC54892Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54892Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54892Specified() As Boolean
        Get
            Return Me.q07A0705AC54892FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54892FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0705A-C5489-3")> _
    Public Property Q07A0705AC54893() As Decimal
        Get
            Return Me.q07A0705AC54893Field
        End Get
        Set(ByVal value As Decimal)
            ' A number larger than Decimal.MaxValue in this element cannot be converted, and
            ' Deserialize fails instead of storing a clipped value.
            Me.q07A0705AC54893Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54893Specified() As Boolean
        Get
            Return Me.q07A0705AC54893FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54893FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0705A-C5489-4")> _
    Public Property Q07A0705AC54894() As Decimal
        Get
            Return Me.q07A0705AC54894Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54894Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54894Specified() As Boolean
        Get
            Return Me.q07A0705AC54894FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54894FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Column 5 of row 5489. Code 5489 and column 5 join as 54895 in the property name and as
    ''' C5489-5 in the element name.
    ''' </summary>
    <XmlElement("Q07A-0705A-C5489-5")> _
    Public Property Q07A0705AC54895() As Decimal
        Get
            Return Me.q07A0705AC54895Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54895Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54895Specified() As Boolean
        Get
            Return Me.q07A0705AC54895FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Assigned by XmlSerializer only after it has converted the element's text. A
            ' conversion failure therefore never leaves this flag True with a stale amount.
            Me.q07A0705AC54895FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' From code 5490 on, the code has four digits and the column one. Q07A0705AC54901 is code 5490
    ''' column 1, not code 54901.
    ''' </summary>
    <XmlElement("Q07A-0705A-C5490-1")> _
    Public Property Q07A0705AC54901() As Decimal
        Get
            Return Me.q07A0705AC54901Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54901Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54901Specified() As Boolean
        Get
            Return Me.q07A0705AC54901FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54901FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Column 2 of row 5490 maps to the element C5490-2, not C549-02. The hyphen always sits before
    ''' the single final digit.
    ''' </summary>
    <XmlElement("Q07A-0705A-C5490-2")> _
    Public Property Q07A0705AC54902() As Decimal
        Get
            Return Me.q07A0705AC54902Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54902Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54902Specified() As Boolean
        Get
            Return Me.q07A0705AC54902FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54902FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0705A-C5490-3")> _
    Public Property Q07A0705AC54903() As Decimal
        Get
            Return Me.q07A0705AC54903Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54903Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54903Specified() As Boolean
        Get
            Return Me.q07A0705AC54903FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54903FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0705A-C5490-4")> _
    Public Property Q07A0705AC54904() As Decimal
        Get
            Return Me.q07A0705AC54904Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the amount for row 5490, column 4. Callers filling the row must set this
            ' column's flag separately from the other columns.
            Me.q07A0705AC54904Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54904Specified() As Boolean
        Get
            Return Me.q07A0705AC54904FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54904FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0705A-C5490-5")> _
    Public Property Q07A0705AC54905() As Decimal
        Get
            Return Me.q07A0705AC54905Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54905Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54905Specified() As Boolean
        Get
            Return Me.q07A0705AC54905FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54905FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row 5491 starts here. The code's last digit runs straight into the column digit, so 54911
    ''' splits into 5491 and 1.
    ''' </summary>
    <XmlElement("Q07A-0705A-C5491-1")> _
    Public Property Q07A0705AC54911() As Decimal
        Get
            Return Me.q07A0705AC54911Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54911Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54911Specified() As Boolean
        Get
            Return Me.q07A0705AC54911FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54911FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0705A-C5491-2")> _
    Public Property Q07A0705AC54912() As Decimal
        Get
            Return Me.q07A0705AC54912Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54912Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54912Specified() As Boolean
        Get
            Return Me.q07A0705AC54912FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54912FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0705A-C5491-3")> _
    Public Property Q07A0705AC54913() As Decimal
        Get
            Return Me.q07A0705AC54913Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54913Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54913Specified() As Boolean
        Get
            Return Me.q07A0705AC54913FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54913FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0705A-C5491-4")> _
    Public Property Q07A0705AC54914() As Decimal
        Get
            Return Me.q07A0705AC54914Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54914Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54914Specified() As Boolean
        Get
            Return Me.q07A0705AC54914FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54914FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Column 5 of row 5491 is the last element of group 0705A. After it the element prefix changes
    ''' from Q07A-0705A to Q07A-0706A.
    ''' </summary>
    <XmlElement("Q07A-0705A-C5491-5")> _
    Public Property Q07A0705AC54915() As Decimal
        Get
            Return Me.q07A0705AC54915Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0705AC54915Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0705AC54915Specified() As Boolean
        Get
            Return Me.q07A0705AC54915FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0705AC54915FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' First element of the 0706A group. The mapping rule is unchanged: Q07A0706AC54921 is code
    ''' 5492, column 1.
    ''' </summary>
    <XmlElement("Q07A-0706A-C5492-1")> _
    Public Property Q07A0706AC54921() As Decimal
        Get
            Return Me.q07A0706AC54921Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0706AC54921Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0706AC54921Specified() As Boolean
        Get
            Return Me.q07A0706AC54921FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Reading a file sets this flag together with the amount, so a round trip keeps blank
            ' boxes blank and entered zeros as zero.
            Me.q07A0706AC54921FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Column 2 of row 5492. The element name keeps the group part 0706A, and code and column are
    ''' split exactly as in group 0705A.
    ''' </summary>
    <XmlElement("Q07A-0706A-C5492-2")> _
    Public Property Q07A0706AC54922() As Decimal
        Get
            Return Me.q07A0706AC54922Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0706AC54922Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0706AC54922Specified() As Boolean
        Get
            Return Me.q07A0706AC54922FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0706AC54922FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0706A-C5492-3")> _
    Public Property Q07A0706AC54923() As Decimal
        Get
            Return Me.q07A0706AC54923Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0706AC54923Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0706AC54923Specified() As Boolean
        Get
            Return Me.q07A0706AC54923FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0706AC54923FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Column 4 is the last column of each 0706A row, so Q07A-0706A-C5492-4 closes row 5492.
    ''' </summary>
    <XmlElement("Q07A-0706A-C5492-4")> _
    Public Property Q07A0706AC54924() As Decimal
        Get
            Return Me.q07A0706AC54924Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0706AC54924Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0706AC54924Specified() As Boolean
        Get
            Return Me.q07A0706AC54924FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0706AC54924FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row 5493 starts with the same four-column pattern. For example, column 1 maps to
    ''' Q07A-0706A-C5493-1.
    ''' </summary>
    <XmlElement("Q07A-0706A-C5493-1")> _
    Public Property Q07A0706AC54931() As Decimal
        Get
            Return Me.q07A0706AC54931Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0706AC54931Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0706AC54931Specified() As Boolean
        Get
            Return Me.q07A0706AC54931FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0706AC54931FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0706A-C5493-2")> _
    Public Property Q07A0706AC54932() As Decimal
        Get
            Return Me.q07A0706AC54932Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0706AC54932Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0706AC54932Specified() As Boolean
        Get
            Return Me.q07A0706AC54932FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0706AC54932FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0706A-C5493-3")> _
    Public Property Q07A0706AC54933() As Decimal
        Get
            Return Me.q07A0706AC54933Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0706AC54933Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0706AC54933Specified() As Boolean
        Get
            Return Me.q07A0706AC54933FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0706AC54933FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0706A-C5493-4")> _
    Public Property Q07A0706AC54934() As Decimal
        Get
            Return Me.q07A0706AC54934Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0706AC54934Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0706AC54934Specified() As Boolean
        Get
            Return Me.q07A0706AC54934FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0706AC54934FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row 5494: Q07A0706AC54941 maps to Q07A-0706A-C5494-1, and its flag is
    ''' Q07A0706AC54941Specified.
    ''' </summary>
    <XmlElement("Q07A-0706A-C5494-1")> _
    Public Property Q07A0706AC54941() As Decimal
        Get
            Return Me.q07A0706AC54941Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0706AC54941Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0706AC54941Specified() As Boolean
        Get
            Return Me.q07A0706AC54941FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0706AC54941FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0706A-C5494-2")> _
    Public Property Q07A0706AC54942() As Decimal
        Get
            Return Me.q07A0706AC54942Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0706AC54942Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0706AC54942Specified() As Boolean
        Get
            Return Me.q07A0706AC54942FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0706AC54942FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0706A-C5494-3")> _
    Public Property Q07A0706AC54943() As Decimal
        Get
            Return Me.q07A0706AC54943Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0706AC54943Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0706AC54943Specified() As Boolean
        Get
            Return Me.q07A0706AC54943FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0706AC54943FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0706A-C5494-4")> _
    Public Property Q07A0706AC54944() As Decimal
        Get
            Return Me.q07A0706AC54944Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0706AC54944Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0706AC54944Specified() As Boolean
        Get
            Return Me.q07A0706AC54944FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0706AC54944FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row 5495 starts here. The four columns appear in the output in declaration order, from
    ''' column 1 to column 4.
    ''' </summary>
    <XmlElement("Q07A-0706A-C5495-1")> _
    Public Property Q07A0706AC54951() As Decimal
        Get
            Return Me.q07A0706AC54951Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0706AC54951Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0706AC54951Specified() As Boolean
        Get
            Return Me.q07A0706AC54951FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0706AC54951FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0706A-C5495-2")> _
    Public Property Q07A0706AC54952() As Decimal
        Get
            Return Me.q07A0706AC54952Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0706AC54952Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0706AC54952Specified() As Boolean
        Get
            Return Me.q07A0706AC54952FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0706AC54952FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0706A-C5495-3")> _
    Public Property Q07A0706AC54953() As Decimal
        Get
            Return Me.q07A0706AC54953Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0706AC54953Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0706AC54953Specified() As Boolean
        Get
            Return Me.q07A0706AC54953FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0706AC54953FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0706A-C5495-4")> _
    Public Property Q07A0706AC54954() As Decimal
        Get
            Return Me.q07A0706AC54954Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0706AC54954Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0706AC54954Specified() As Boolean
        Get
            Return Me.q07A0706AC54954FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0706AC54954FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row 5496 starts here. Only the flagged columns of this row are written, so a row with one
    ''' entered column produces one element.
    ''' </summary>
    <XmlElement("Q07A-0706A-C5496-1")> _
    Public Property Q07A0706AC54961() As Decimal
        Get
            Return Me.q07A0706AC54961Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0706AC54961Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0706AC54961Specified() As Boolean
        Get
            Return Me.q07A0706AC54961FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0706AC54961FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0706A-C5496-2")> _
    Public Property Q07A0706AC54962() As Decimal
        Get
            Return Me.q07A0706AC54962Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0706AC54962Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0706AC54962Specified() As Boolean
        Get
            Return Me.q07A0706AC54962FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0706AC54962FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0706A-C5496-3")> _
    Public Property Q07A0706AC54963() As Decimal
        Get
            Return Me.q07A0706AC54963Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0706AC54963Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0706AC54963Specified() As Boolean
        Get
            Return Me.q07A0706AC54963FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0706AC54963FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0706A-C5496-4")> _
    Public Property Q07A0706AC54964() As Decimal
        Get
            Return Me.q07A0706AC54964Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0706AC54964Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0706AC54964Specified() As Boolean
        Get
            Return Me.q07A0706AC54964FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0706AC54964FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Row 5497 is the final row of group 0706A, with columns 1 to 4.
    ''' </summary>
    <XmlElement("Q07A-0706A-C5497-1")> _
    Public Property Q07A0706AC54971() As Decimal
        Get
            Return Me.q07A0706AC54971Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0706AC54971Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0706AC54971Specified() As Boolean
        Get
            Return Me.q07A0706AC54971FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0706AC54971FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0706A-C5497-2")> _
    Public Property Q07A0706AC54972() As Decimal
        Get
            Return Me.q07A0706AC54972Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0706AC54972Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0706AC54972Specified() As Boolean
        Get
            Return Me.q07A0706AC54972FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0706AC54972FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0706A-C5497-3")> _
    Public Property Q07A0706AC54973() As Decimal
        Get
            Return Me.q07A0706AC54973Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0706AC54973Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0706AC54973Specified() As Boolean
        Get
            Return Me.q07A0706AC54973FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0706AC54973FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Column 4 of row 5497 is the last element of group 0706A. The next properties use the
    ''' single-code form of group 0707A.
    ''' </summary>
    <XmlElement("Q07A-0706A-C5497-4")> _
    Public Property Q07A0706AC54974() As Decimal
        Get
            Return Me.q07A0706AC54974Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0706AC54974Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0706AC54974Specified() As Boolean
        Get
            Return Me.q07A0706AC54974FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting this flag to False after a read drops Q07A-0706A-C5497-4 from the next
            ' write, while the amount read earlier stays in the field.
            Me.q07A0706AC54974FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Here the element name ends at the code with no column suffix. Q07A0707AC5498 maps straight
    ''' to Q07A-0707A-C5498.
    ''' </summary>
    <XmlElement("Q07A-0707A-C5498")> _
    Public Property Q07A0707AC5498() As Decimal
        Get
            Return Me.q07A0707AC5498Field
        End Get
        Set(ByVal value As Decimal)
            ' An element that is present but empty or non-numeric cannot be parsed as a Decimal.
            ' Deserialize then fails with an InvalidOperationException rather than leaving 0 here.
            Me.q07A0707AC5498Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0707AC5498Specified() As Boolean
        Get
            ' Flag for code 5498. Unlike the row codes above, it covers one amount with no column,
            ' so one flag stands for the whole code.
            Return Me.q07A0707AC5498FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0707AC5498FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0707A-C5499")> _
    Public Property Q07A0707AC5499() As Decimal
        Get
            Return Me.q07A0707AC5499Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0707AC5499Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0707AC5499Specified() As Boolean
        Get
            Return Me.q07A0707AC5499FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0707AC5499FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5500 is a four-digit code. With no column suffix in 0707A, the name Q07A0707AC5500 maps to
    ''' Q07A-0707A-C5500 and not to code 550, column 0.
    ''' </summary>
    <XmlElement("Q07A-0707A-C5500")> _
    Public Property Q07A0707AC5500() As Decimal
        Get
            Return Me.q07A0707AC5500Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0707AC5500Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0707AC5500Specified() As Boolean
        Get
            Return Me.q07A0707AC5500FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0707AC5500FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0707A-C5501")> _
    Public Property Q07A0707AC5501() As Decimal
        Get
            ' Returns the stored amount for code 5501. Check Q07A0707AC5501Specified to tell
            ' whether that value came from an entry.
            Return Me.q07A0707AC5501Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0707AC5501Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0707AC5501Specified() As Boolean
        Get
            Return Me.q07A0707AC5501FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0707AC5501FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0707A-C5502")> _
    Public Property Q07A0707AC5502() As Decimal
        Get
            Return Me.q07A0707AC5502Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0707AC5502Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0707AC5502Specified() As Boolean
        Get
            Return Me.q07A0707AC5502FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0707AC5502FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q07A-0707A-C5503")> _
    Public Property Q07A0707AC5503() As Decimal
        Get
            Return Me.q07A0707AC5503Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0707AC5503Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0707AC5503Specified() As Boolean
        Get
            Return Me.q07A0707AC5503FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0707AC5503FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5504 is the last code of the consecutive run. The next declared element jumps to C5553.
    ''' </summary>
    <XmlElement("Q07A-0707A-C5504")> _
    Public Property Q07A0707AC5504() As Decimal
        Get
            Return Me.q07A0707AC5504Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0707AC5504Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0707AC5504Specified() As Boolean
        Get
            Return Me.q07A0707AC5504FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0707AC5504FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer writes elements in the order it finds the properties. Moving this property or
    ''' C5554 can change where their elements appear in the output.
    ''' </summary>
    <XmlElement("Q07A-0707A-C5553")> _
    Public Property Q07A0707AC5553() As Decimal
        Get
            Return Me.q07A0707AC5553Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0707AC5553Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0707AC5553Specified() As Boolean
        Get
            ' Flag for C5553. Like the others, it is paired with its amount only through the
            ' shared name prefix.
            Return Me.q07A0707AC5553FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0707AC5553FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Declared before C5505 on purpose: the output order follows this placement, not the numeric
    ''' order of the codes.
    ''' </summary>
    <XmlElement("Q07A-0707A-C5554")> _
    Public Property Q07A0707AC5554() As Decimal
        Get
            Return Me.q07A0707AC5554Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0707AC5554Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0707AC5554Specified() As Boolean
        Get
            ' The C5554 flag decides whether this out-of-order element is written at all, and
            ' where it lands is decided by the property order.
            Return Me.q07A0707AC5554FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0707AC5554FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5505 comes after C5553 and C5554 to keep the same element order as the declarations above.
    ''' </summary>
    <XmlElement("Q07A-0707A-C5505")> _
    Public Property Q07A0707AC5505() As Decimal
        Get
            Return Me.q07A0707AC5505Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0707AC5505Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0707AC5505Specified() As Boolean
        Get
            ' Flag for C5505. Although it is declared after C5553 and C5554, it pairs only with
            ' Q07A0707AC5505, because the pairing goes by name and not by position.
            Return Me.q07A0707AC5505FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0707AC5505FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C5555 to C5559 continue after C5505 in numeric order, each with its own flag.
    ''' </summary>
    <XmlElement("Q07A-0707A-C5555")> _
    Public Property Q07A0707AC5555() As Decimal
        Get
            Return Me.q07A0707AC5555Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0707AC5555Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0707AC5555Specified() As Boolean
        Get
            ' Flag for code 5555. It is True after Deserialize reads Q07A-0707A-C5555 and False
            ' otherwise.
            Return Me.q07A0707AC5555FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0707AC5555FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Code 5556 is a single amount and maps directly to Q07A-0707A-C5556.
    ''' </summary>
    <XmlElement("Q07A-0707A-C5556")> _
    Public Property Q07A0707AC5556() As Decimal
        Get
            Return Me.q07A0707AC5556Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0707AC5556Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0707AC5556Specified() As Boolean
        Get
            Return Me.q07A0707AC5556FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0707AC5556FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Code 5557 is a single amount and maps directly to Q07A-0707A-C5557. Entered values keep
    ''' their sign and fractional digits.
    ''' </summary>
    <XmlElement("Q07A-0707A-C5557")> _
    Public Property Q07A0707AC5557() As Decimal
        Get
            Return Me.q07A0707AC5557Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0707AC5557Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0707AC5557Specified() As Boolean
        Get
            Return Me.q07A0707AC5557FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q07A0707AC5557FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Code 5558 is a single amount and is declared just before the final code, 5559.
    ''' </summary>
    <XmlElement("Q07A-0707A-C5558")> _
    Public Property Q07A0707AC5558() As Decimal
        Get
            Return Me.q07A0707AC5558Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0707AC5558Field = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Property Q07A0707AC5558Specified() As Boolean
        Get
            Return Me.q07A0707AC5558FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting this flag to True together with an amount of 0 writes Q07A-0707A-C5558 with
            ' the text 0.
            Me.q07A0707AC5558FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' This setter also leaves any flag alone. Whether the element is written depends only on how
    ''' the serializer pairs this property.
    ''' </summary>
    <XmlElement("Q07A-0707A-C5559")> _
    Public Property Q07A0707AC5559() As Decimal
        Get
            ' Returns the stored amount for code 5559. A new instance yields 0 until a caller
            ' assigns a value or Deserialize reads Q07A-0707A-C5559.
            Return Me.q07A0707AC5559Field
        End Get
        Set(ByVal value As Decimal)
            Me.q07A0707AC5559Field = value
        End Set
    End Property

End Class
