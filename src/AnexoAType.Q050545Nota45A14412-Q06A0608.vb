' Maps one block of AnexoAType's data onto XML elements for XmlSerializer. Every property reads
' and writes its own backing field on the class, with no conversion and no validation. Most
' Decimal and Boolean properties have a companion property that ends in Specified and is marked
' XmlIgnore. XmlSerializer checks that companion before it writes the element, and sets it to True
' when it reads the element back, so a value reaches the XML only when both the value and its flag
' are set. The String comment properties have no flag, so Nothing leaves their element out.
' Element names come from the XmlElement attribute strings because they contain hyphens, so
' renaming a property leaves the XML unchanged, while editing an attribute string changes the
' document format.
Imports System.Xml.Serialization

Partial Public Class AnexoAType

    ''' <summary>
    ''' The attribute string sets the element name Q05-0545-Nota45-A1441-2, and the property name
    ''' only drops the hyphens. A Decimal cannot be Nothing, so an unset property reads as 0. Only
    ''' the companion flag below tells an element that is absent apart from one that holds zero.
    ''' </summary>
    <XmlElement("Q05-0545-Nota45-A1441-2")>
    Public Property Q050545Nota45A14412() As Decimal
        Get
            ' Returns the field exactly as stored, with no rounding or scaling. When XmlSerializer
            ' writes it, the Decimal is formatted with a period as the decimal separator whatever
            ' the thread culture is, so 1234.5 appears as 1234.5 and not 1234,5.
            Return Me.q050545Nota45A14412Field
        End Get
        Set(ByVal value As Decimal)
            ' Assigning here does not touch Q050545Nota45A14412Specified. Setting 150.00 while
            ' that flag stays False still leaves the element out of the output, so a caller
            ' filling in a value must set both properties.
            Me.q050545Nota45A14412Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps this Boolean from becoming an element of its own. XmlSerializer pairs it
    ''' with Q050545Nota45A14412 by the name-plus-Specified convention. On writing, False suppresses
    ''' the element. On reading, the flag becomes True only if the element was present, so after
    ''' loading a file without it the flag is False and the value is 0.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q050545Nota45A14412Specified() As Boolean
        Get
            Return Me.q050545Nota45A14412FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Clearing the flag after a document has been loaded removes the element from the next
            ' serialization but keeps the stored number. Setting the flag to True again brings the
            ' old value back into the output.
            Me.q050545Nota45A14412FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Starts the second member of the A1442 pair. Its -1 and -2 elements have separate values and
    ''' separate flags, so one can be present without the other, and nothing here keeps them in
    ''' step.
    ''' </summary>
    <XmlElement("Q05-0545-Nota45-A1442-1")>
    Public Property Q050545Nota45A14421() As Decimal
        Get
            Return Me.q050545Nota45A14421Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter accepts any Decimal, including negatives and values with many decimal
            ' places. Range or precision limits the target format may impose are not checked in
            ' this class.
            Me.q050545Nota45A14421Field = value
        End Set
    End Property

    ''' <summary>
    ''' Same convention as the other Specified companions: it is written only by the caller or by
    ''' XmlSerializer on reading, and read by XmlSerializer on writing.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q050545Nota45A14421Specified() As Boolean
        Get
            Return Me.q050545Nota45A14421FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050545Nota45A14421FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same layout as A1442-1. The serializer handles it independently, so its presence in the XML
    ''' depends only on Q050545Nota45A14422Specified.
    ''' </summary>
    <XmlElement("Q05-0545-Nota45-A1442-2")>
    Public Property Q050545Nota45A14422() As Decimal
        Get
            Return Me.q050545Nota45A14422Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050545Nota45A14422Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050545Nota45A14422Specified() As Boolean
        Get
            Return Me.q050545Nota45A14422FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050545Nota45A14422FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1443 pair repeats the -1/-2 layout. A maintainer adding another row in this sequence
    ''' needs a property with the exact hyphenated element name plus a matching Specified property;
    ''' without the companion, the element would be written unconditionally, zero included.
    ''' </summary>
    <XmlElement("Q05-0545-Nota45-A1443-1")>
    Public Property Q050545Nota45A14431() As Decimal
        Get
            Return Me.q050545Nota45A14431Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050545Nota45A14431Field = value
        End Set
    End Property

    ''' <summary>
    ''' If the backing field behind this flag were renamed without changing the getter, nothing in
    ''' XmlSerializer would notice. Only the public property name ending in Specified matters to it.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q050545Nota45A14431Specified() As Boolean
        Get
            Return Me.q050545Nota45A14431FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050545Nota45A14431FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Holds A1443-2. As with the other Decimals, a document that omits the element leaves this at
    ''' 0 after deserialization, so code reading it should check the flag first.
    ''' </summary>
    <XmlElement("Q05-0545-Nota45-A1443-2")>
    Public Property Q050545Nota45A14432() As Decimal
        Get
            Return Me.q050545Nota45A14432Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050545Nota45A14432Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050545Nota45A14432Specified() As Boolean
        Get
            Return Me.q050545Nota45A14432FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050545Nota45A14432FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1444 pair follows the same value-plus-flag pattern as the rows before it.
    ''' </summary>
    <XmlElement("Q05-0545-Nota45-A1444-1")>
    Public Property Q050545Nota45A14441() As Decimal
        Get
            Return Me.q050545Nota45A14441Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050545Nota45A14441Field = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: reading XML that contains A1444-1 with 25 sets the value to 25 and this flag to
    ''' True. Writing it back then reproduces the element with 25.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q050545Nota45A14441Specified() As Boolean
        Get
            Return Me.q050545Nota45A14441FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050545Nota45A14441FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A1444-2 is the second member of the A1444 pair. Its element is independent of A1444-1 on
    ''' both reading and writing.
    ''' </summary>
    <XmlElement("Q05-0545-Nota45-A1444-2")>
    Public Property Q050545Nota45A14442() As Decimal
        Get
            Return Me.q050545Nota45A14442Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050545Nota45A14442Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050545Nota45A14442Specified() As Boolean
        Get
            Return Me.q050545Nota45A14442FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050545Nota45A14442FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1445 pair, again a Decimal value controlled by its own XmlIgnore flag.
    ''' </summary>
    <XmlElement("Q05-0545-Nota45-A1445-1")>
    Public Property Q050545Nota45A14451() As Decimal
        Get
            Return Me.q050545Nota45A14451Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050545Nota45A14451Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050545Nota45A14451Specified() As Boolean
        Get
            Return Me.q050545Nota45A14451FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050545Nota45A14451FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A1445-2 stores the value exactly as assigned. Trailing zeros kept by the Decimal, such as
    ''' 10.50, may appear in the written text.
    ''' </summary>
    <XmlElement("Q05-0545-Nota45-A1445-2")>
    Public Property Q050545Nota45A14452() As Decimal
        Get
            Return Me.q050545Nota45A14452Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050545Nota45A14452Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050545Nota45A14452Specified() As Boolean
        Get
            Return Me.q050545Nota45A14452FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050545Nota45A14452FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1446 pair is the last numbered row before the soma elements of this note.
    ''' </summary>
    <XmlElement("Q05-0545-Nota45-A1446-1")>
    Public Property Q050545Nota45A14461() As Decimal
        Get
            Return Me.q050545Nota45A14461Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050545Nota45A14461Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050545Nota45A14461Specified() As Boolean
        Get
            Return Me.q050545Nota45A14461FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050545Nota45A14461FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A1446-2 follows the same value-plus-flag rule as the other numbered entries.
    ''' </summary>
    <XmlElement("Q05-0545-Nota45-A1446-2")>
    Public Property Q050545Nota45A14462() As Decimal
        Get
            Return Me.q050545Nota45A14462Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050545Nota45A14462Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050545Nota45A14462Specified() As Boolean
        Get
            Return Me.q050545Nota45A14462FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050545Nota45A14462FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The soma elements are plain stored Decimals like the rest. Nothing in these accessors
    ''' derives them from the A1441 to A1446 values, so any relation between them has to be kept by
    ''' the code that fills the object.
    ''' </summary>
    <XmlElement("Q05-0545-Nota45-A1447-1-soma")>
    Public Property Q050545Nota45A14471soma() As Decimal
        Get
            ' Returns whatever was last assigned or deserialized. Changing one of the A144x values
            ' does not alter what this getter returns.
            Return Me.q050545Nota45A14471somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q050545Nota45A14471somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Governs whether A1447-1-soma is written. A soma value computed by a caller is dropped from
    ''' the output unless this flag is also set to True.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q050545Nota45A14471somaSpecified() As Boolean
        Get
            Return Me.q050545Nota45A14471somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050545Nota45A14471somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Second soma element of this note. It is handled separately from A1447-1-soma, so either can
    ''' appear alone in the XML.
    ''' </summary>
    <XmlElement("Q05-0545-Nota45-A1447-2-soma")>
    Public Property Q050545Nota45A14472soma() As Decimal
        Get
            Return Me.q050545Nota45A14472somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q050545Nota45A14472somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050545Nota45A14472somaSpecified() As Boolean
        Get
            Return Me.q050545Nota45A14472somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050545Nota45A14472somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The comment text has no Specified companion. Leaving it Nothing omits the element. A
    ''' non-Nothing string, even one with no characters, produces the element.
    ''' </summary>
    <XmlElement("Q05-0545-Nota45-comentario")>
    Public Property Q050545Nota45comentario() As String
        Get
            Return Me.q050545Nota45comentarioField
        End Get
        Set(ByVal value As String)
            ' Stores the reference as given, with no trimming or length check. Whitespace and line
            ' breaks pass through to the XML text.
            Me.q050545Nota45comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Writing a Boolean together with its Specified flag gives three states: element absent,
    ''' false, or true. XmlSerializer writes the lowercase words true and false, and on reading it
    ''' also accepts 1 and 0.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-indicador")>
    Public Property Q050546Nota46indicador() As Boolean
        Get
            Return Me.q050546Nota46indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46indicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' If the flag is left False, the indicator is left out even when it is True. A caller marking
    ''' Nota46 as applicable must set both properties.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q050546Nota46indicadorSpecified() As Boolean
        Get
            Return Me.q050546Nota46indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Opens the numbered value rows of Nota46. They follow the Nota45 scheme of paired -1/-2
    ''' elements, each with its own XmlIgnore flag.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-A1448-1")>
    Public Property Q050546Nota46A14481() As Decimal
        Get
            Return Me.q050546Nota46A14481Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14481Field = value
        End Set
    End Property

    ''' <summary>
    ''' Same Specified convention as the Nota45 rows. Presence of A1448-1 in the output depends only
    ''' on this property, not on the indicator above.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q050546Nota46A14481Specified() As Boolean
        Get
            Return Me.q050546Nota46A14481FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14481FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A1448-2 is the second column of the first Nota46 row.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-A1448-2")>
    Public Property Q050546Nota46A14482() As Decimal
        Get
            Return Me.q050546Nota46A14482Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14482Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14482Specified() As Boolean
        Get
            Return Me.q050546Nota46A14482FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14482FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1449 pair uses the same paired pattern. An element missing from input leaves 0 here and
    ''' False in its flag.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-A1449-1")>
    Public Property Q050546Nota46A14491() As Decimal
        Get
            Return Me.q050546Nota46A14491Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14491Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14491Specified() As Boolean
        Get
            Return Me.q050546Nota46A14491FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14491FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A1449-2's getter and setter only pass the field through.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-A1449-2")>
    Public Property Q050546Nota46A14492() As Decimal
        Get
            Return Me.q050546Nota46A14492Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14492Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14492Specified() As Boolean
        Get
            Return Me.q050546Nota46A14492FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14492FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1450 pair continues the numbered sequence of Nota46.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-A1450-1")>
    Public Property Q050546Nota46A14501() As Decimal
        Get
            Return Me.q050546Nota46A14501Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14501Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14501Specified() As Boolean
        Get
            Return Me.q050546Nota46A14501FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14501FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A1450-2 is independent of A1450-1 when serialized.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-A1450-2")>
    Public Property Q050546Nota46A14502() As Decimal
        Get
            Return Me.q050546Nota46A14502Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14502Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14502Specified() As Boolean
        Get
            Return Me.q050546Nota46A14502FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14502FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1451 pair follows the same paired scheme.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-A1451-1")>
    Public Property Q050546Nota46A14511() As Decimal
        Get
            Return Me.q050546Nota46A14511Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14511Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14511Specified() As Boolean
        Get
            Return Me.q050546Nota46A14511FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14511FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0546-Nota46-A1451-2")>
    Public Property Q050546Nota46A14512() As Decimal
        Get
            Return Me.q050546Nota46A14512Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14512Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14512Specified() As Boolean
        Get
            Return Me.q050546Nota46A14512FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14512FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1452 pair follows the same paired scheme.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-A1452-1")>
    Public Property Q050546Nota46A14521() As Decimal
        Get
            Return Me.q050546Nota46A14521Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14521Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14521Specified() As Boolean
        Get
            Return Me.q050546Nota46A14521FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14521FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0546-Nota46-A1452-2")>
    Public Property Q050546Nota46A14522() As Decimal
        Get
            Return Me.q050546Nota46A14522Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14522Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14522Specified() As Boolean
        Get
            Return Me.q050546Nota46A14522FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14522FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1453 pair follows the same paired scheme.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-A1453-1")>
    Public Property Q050546Nota46A14531() As Decimal
        Get
            Return Me.q050546Nota46A14531Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14531Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14531Specified() As Boolean
        Get
            Return Me.q050546Nota46A14531FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14531FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0546-Nota46-A1453-2")>
    Public Property Q050546Nota46A14532() As Decimal
        Get
            Return Me.q050546Nota46A14532Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14532Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14532Specified() As Boolean
        Get
            Return Me.q050546Nota46A14532FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14532FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1454 pair follows the same paired scheme.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-A1454-1")>
    Public Property Q050546Nota46A14541() As Decimal
        Get
            Return Me.q050546Nota46A14541Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14541Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14541Specified() As Boolean
        Get
            Return Me.q050546Nota46A14541FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14541FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0546-Nota46-A1454-2")>
    Public Property Q050546Nota46A14542() As Decimal
        Get
            Return Me.q050546Nota46A14542Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14542Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14542Specified() As Boolean
        Get
            Return Me.q050546Nota46A14542FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14542FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1455 pair follows the same paired scheme.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-A1455-1")>
    Public Property Q050546Nota46A14551() As Decimal
        Get
            Return Me.q050546Nota46A14551Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14551Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14551Specified() As Boolean
        Get
            Return Me.q050546Nota46A14551FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14551FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0546-Nota46-A1455-2")>
    Public Property Q050546Nota46A14552() As Decimal
        Get
            Return Me.q050546Nota46A14552Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14552Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14552Specified() As Boolean
        Get
            Return Me.q050546Nota46A14552FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14552FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1456 pair is the last row before the first pair of soma elements in Nota46.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-A1456-1")>
    Public Property Q050546Nota46A14561() As Decimal
        Get
            Return Me.q050546Nota46A14561Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14561Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14561Specified() As Boolean
        Get
            Return Me.q050546Nota46A14561FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14561FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0546-Nota46-A1456-2")>
    Public Property Q050546Nota46A14562() As Decimal
        Get
            Return Me.q050546Nota46A14562Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14562Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14562Specified() As Boolean
        Get
            Return Me.q050546Nota46A14562FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14562FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The first soma pair of Nota46 is a stored value, not computed here. Any consistency with
    ''' A1448 to A1456 is up to the caller.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-A1457-1-soma")>
    Public Property Q050546Nota46A14571soma() As Decimal
        Get
            Return Me.q050546Nota46A14571somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14571somaField = value
        End Set
    End Property

    ''' <summary>
    ''' Suppresses A1457-1-soma when False, whatever value is held.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q050546Nota46A14571somaSpecified() As Boolean
        Get
            Return Me.q050546Nota46A14571somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14571somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The second soma element of the A1457 pair, with its own independent flag.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-A1457-2-soma")>
    Public Property Q050546Nota46A14572soma() As Decimal
        Get
            Return Me.q050546Nota46A14572somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14572somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14572somaSpecified() As Boolean
        Get
            Return Me.q050546Nota46A14572somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14572somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Numbered rows resume after the first soma pair, starting with A1458. The element sequence in
    ''' Nota46 therefore mixes plain rows and soma rows, and a new property must be placed with its
    ''' exact element name.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-A1458-1")>
    Public Property Q050546Nota46A14581() As Decimal
        Get
            Return Me.q050546Nota46A14581Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14581Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14581Specified() As Boolean
        Get
            Return Me.q050546Nota46A14581FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14581FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0546-Nota46-A1458-2")>
    Public Property Q050546Nota46A14582() As Decimal
        Get
            Return Me.q050546Nota46A14582Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14582Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14582Specified() As Boolean
        Get
            Return Me.q050546Nota46A14582FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14582FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1459 pair follows the same paired scheme.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-A1459-1")>
    Public Property Q050546Nota46A14591() As Decimal
        Get
            Return Me.q050546Nota46A14591Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14591Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14591Specified() As Boolean
        Get
            Return Me.q050546Nota46A14591FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14591FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0546-Nota46-A1459-2")>
    Public Property Q050546Nota46A14592() As Decimal
        Get
            Return Me.q050546Nota46A14592Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14592Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14592Specified() As Boolean
        Get
            Return Me.q050546Nota46A14592FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14592FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1460 pair follows the same paired scheme.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-A1460-1")>
    Public Property Q050546Nota46A14601() As Decimal
        Get
            Return Me.q050546Nota46A14601Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14601Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14601Specified() As Boolean
        Get
            Return Me.q050546Nota46A14601FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14601FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0546-Nota46-A1460-2")>
    Public Property Q050546Nota46A14602() As Decimal
        Get
            Return Me.q050546Nota46A14602Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14602Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14602Specified() As Boolean
        Get
            Return Me.q050546Nota46A14602FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14602FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1461 pair follows the same paired scheme.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-A1461-1")>
    Public Property Q050546Nota46A14611() As Decimal
        Get
            Return Me.q050546Nota46A14611Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14611Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14611Specified() As Boolean
        Get
            Return Me.q050546Nota46A14611FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14611FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0546-Nota46-A1461-2")>
    Public Property Q050546Nota46A14612() As Decimal
        Get
            Return Me.q050546Nota46A14612Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14612Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14612Specified() As Boolean
        Get
            Return Me.q050546Nota46A14612FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14612FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1462 pair follows the same paired scheme.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-A1462-1")>
    Public Property Q050546Nota46A14621() As Decimal
        Get
            Return Me.q050546Nota46A14621Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14621Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14621Specified() As Boolean
        Get
            Return Me.q050546Nota46A14621FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14621FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0546-Nota46-A1462-2")>
    Public Property Q050546Nota46A14622() As Decimal
        Get
            Return Me.q050546Nota46A14622Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14622Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14622Specified() As Boolean
        Get
            Return Me.q050546Nota46A14622FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14622FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1463 pair follows the same paired scheme.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-A1463-1")>
    Public Property Q050546Nota46A14631() As Decimal
        Get
            Return Me.q050546Nota46A14631Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14631Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14631Specified() As Boolean
        Get
            Return Me.q050546Nota46A14631FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14631FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0546-Nota46-A1463-2")>
    Public Property Q050546Nota46A14632() As Decimal
        Get
            Return Me.q050546Nota46A14632Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14632Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14632Specified() As Boolean
        Get
            Return Me.q050546Nota46A14632FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14632FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1464 pair follows the same paired scheme.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-A1464-1")>
    Public Property Q050546Nota46A14641() As Decimal
        Get
            Return Me.q050546Nota46A14641Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14641Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14641Specified() As Boolean
        Get
            Return Me.q050546Nota46A14641FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14641FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0546-Nota46-A1464-2")>
    Public Property Q050546Nota46A14642() As Decimal
        Get
            Return Me.q050546Nota46A14642Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14642Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14642Specified() As Boolean
        Get
            Return Me.q050546Nota46A14642FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14642FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The A1465 pair is the last numbered row before the second soma pair.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-A1465-1")>
    Public Property Q050546Nota46A14651() As Decimal
        Get
            Return Me.q050546Nota46A14651Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14651Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14651Specified() As Boolean
        Get
            Return Me.q050546Nota46A14651FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14651FieldSpecified = value
        End Set
    End Property

    <XmlElement("Q05-0546-Nota46-A1465-2")>
    Public Property Q050546Nota46A14652() As Decimal
        Get
            Return Me.q050546Nota46A14652Field
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14652Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14652Specified() As Boolean
        Get
            Return Me.q050546Nota46A14652FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14652FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The second soma pair of Nota46, A1466, is stored as given. It is not linked in code to A1458
    ''' to A1465 or to the earlier A1457 soma.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-A1466-1-soma")>
    Public Property Q050546Nota46A14661soma() As Decimal
        Get
            Return Me.q050546Nota46A14661somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14661somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14661somaSpecified() As Boolean
        Get
            Return Me.q050546Nota46A14661somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14661somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A1466-2-soma is written only when its own flag is True.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-A1466-2-soma")>
    Public Property Q050546Nota46A14662soma() As Decimal
        Get
            Return Me.q050546Nota46A14662somaField
        End Get
        Set(ByVal value As Decimal)
            Me.q050546Nota46A14662somaField = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q050546Nota46A14662somaSpecified() As Boolean
        Get
            Return Me.q050546Nota46A14662somaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050546Nota46A14662somaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The comment for Nota46 follows the same Nothing-means-absent rule as the Nota45 comment.
    ''' </summary>
    <XmlElement("Q05-0546-Nota46-comentario")>
    Public Property Q050546Nota46comentario() As String
        Get
            Return Me.q050546Nota46comentarioField
        End Get
        Set(ByVal value As String)
            Me.q050546Nota46comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Nota47 has only an indicator and a comment, with no numeric rows. Its indicator again relies
    ''' on a Specified flag for the absent state.
    ''' </summary>
    <XmlElement("Q05-0547-Nota47-indicador")>
    Public Property Q050547Nota47indicador() As Boolean
        Get
            Return Me.q050547Nota47indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q050547Nota47indicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' After reading a document without the Nota47 indicator, this flag is False and the indicator
    ''' reads False. Code must check the flag to tell "not answered" apart from "false".
    ''' </summary>
    <XmlIgnore()>
    Public Property Q050547Nota47indicadorSpecified() As Boolean
        Get
            Return Me.q050547Nota47indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050547Nota47indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A plain string element. Assigning Nothing after loading removes it from the next written
    ''' document.
    ''' </summary>
    <XmlElement("Q05-0547-Nota47-comentario")>
    Public Property Q050547Nota47comentario() As String
        Get
            Return Me.q050547Nota47comentarioField
        End Get
        Set(ByVal value As String)
            Me.q050547Nota47comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Nota48 uses the same indicator-plus-comment layout as Nota47.
    ''' </summary>
    <XmlElement("Q05-0548-Nota48-indicador")>
    Public Property Q050548Nota48indicador() As Boolean
        Get
            Return Me.q050548Nota48indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q050548Nota48indicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' The indicator is written only while this flag is True, whatever the indicator itself holds.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q050548Nota48indicadorSpecified() As Boolean
        Get
            Return Me.q050548Nota48indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q050548Nota48indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Free text for Nota48, stored and returned unchanged.
    ''' </summary>
    <XmlElement("Q05-0548-Nota48-comentario")>
    Public Property Q050548Nota48comentario() As String
        Get
            Return Me.q050548Nota48comentarioField
        End Get
        Set(ByVal value As String)
            Me.q050548Nota48comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Begins the Q06 group. Its element names carry no note number, but the properties use the
    ''' same Decimal-plus-Specified pattern as the Q05 rows.
    ''' </summary>
    <XmlElement("Q06-A0601")>
    Public Property Q06A0601() As Decimal
        Get
            Return Me.q06A0601Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06A0601Field = value
        End Set
    End Property

    ''' <summary>
    ''' The Specified convention matches the earlier rows: False on writing omits Q06-A0601, and
    ''' reading the element sets this to True.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q06A0601Specified() As Boolean
        Get
            Return Me.q06A0601FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06A0601FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q06-A0602 is stored and returned without change.
    ''' </summary>
    <XmlElement("Q06-A0602")>
    Public Property Q06A0602() As Decimal
        Get
            Return Me.q06A0602Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06A0602Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q06A0602Specified() As Boolean
        Get
            Return Me.q06A0602FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06A0602FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q06-A0603 is serialized only when Q06A0603Specified is True.
    ''' </summary>
    <XmlElement("Q06-A0603")>
    Public Property Q06A0603() As Decimal
        Get
            Return Me.q06A0603Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06A0603Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q06A0603Specified() As Boolean
        Get
            Return Me.q06A0603FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06A0603FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q06-A0604, with its presence controlled by Q06A0604Specified.
    ''' </summary>
    <XmlElement("Q06-A0604")>
    Public Property Q06A0604() As Decimal
        Get
            Return Me.q06A0604Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06A0604Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q06A0604Specified() As Boolean
        Get
            Return Me.q06A0604FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06A0604FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q06-A0605, with its presence controlled by Q06A0605Specified.
    ''' </summary>
    <XmlElement("Q06-A0605")>
    Public Property Q06A0605() As Decimal
        Get
            Return Me.q06A0605Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06A0605Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q06A0605Specified() As Boolean
        Get
            Return Me.q06A0605FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06A0605FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q06-A0606, with its presence controlled by Q06A0606Specified.
    ''' </summary>
    <XmlElement("Q06-A0606")>
    Public Property Q06A0606() As Decimal
        Get
            Return Me.q06A0606Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06A0606Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q06A0606Specified() As Boolean
        Get
            Return Me.q06A0606FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06A0606FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q06-A0607, with its presence controlled by Q06A0607Specified.
    ''' </summary>
    <XmlElement("Q06-A0607")>
    Public Property Q06A0607() As Decimal
        Get
            Return Me.q06A0607Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06A0607Field = value
        End Set
    End Property

    <XmlIgnore()>
    Public Property Q06A0607Specified() As Boolean
        Get
            Return Me.q06A0607FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q06A0607FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Q06-A0608 stores any Decimal it is given, negatives included, and returns it unchanged. When
    ''' the document lacks this element, the value read back is 0.
    ''' </summary>
    <XmlElement("Q06-A0608")>
    Public Property Q06A0608() As Decimal
        Get
            Return Me.q06A0608Field
        End Get
        Set(ByVal value As Decimal)
            Me.q06A0608Field = value
        End Set
    End Property

End Class
