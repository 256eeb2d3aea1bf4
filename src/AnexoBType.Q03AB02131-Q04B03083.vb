' Lets XmlSerializer move the amounts of AnexoBType to and from XML, each bound by an attribute to
' a hyphenated element name such as Q03A-B0213-1. Almost every amount has a companion XmlIgnore
' Boolean whose name adds Specified. On export the serializer reads that Boolean to decide whether
' to write the element, and on import it sets it when the element is found. Every getter and
' setter only reads or writes one backing field, so nothing validates, rounds or links one amount
' to another. Data enters from calling code or Deserialize, stays in those fields, and leaves
' through Serialize. There are two families of names: Q03A rows B0213 to B0234 with columns 1 and
' 2, then Q04 rows from B0301 with up to four columns.
Imports System.Xml.Serialization

Partial Public Class AnexoBType
    
    ''' <summary>
    ''' Each amount in this class is a pair: a Decimal property carrying the XML element name, and a
    ''' Boolean property with the same name plus "Specified". XmlSerializer links the two only by
    ''' that naming rule. The Boolean decides whether the element is written at all. If one is
    ''' renamed and the other is not, the link is lost silently, and the amount is then written on
    ''' every export, even when it should be absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0213-1")>  _
    Public Property Q03AB02131() As Decimal
        Get
            ' The getter returns the stored value even when the flag is False. An amount read from
            ' this property is therefore not necessarily one that will appear in the export.
            Return Me.q03AB02131Field
        End Get
        Set
            ' Assigning the amount leaves the Specified flag untouched. Setting Q03AB02131 =
            ' 150.25 on its own produces no element on export; the caller must also set
            ' Q03AB02131Specified = True. The order of the two assignments does not matter, since
            ' nothing is written until the object is serialized.
            Me.q03AB02131Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the file; without it the serializer would also write
    ''' a Q03AB02131Specified element beside the amount. When reading, the serializer sets this flag
    ''' to True if the element is present and leaves it False if the element is missing. After
    ''' loading, False with an amount of 0 means the field was absent, not that zero was reported.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02131Specified() As Boolean
        Get
            ' The getter reports the flag as it currently stands. After loading, it reflects
            ' whether the element appeared in the file; after later assignments, it reflects
            ' whatever the calling code set.
            Return Me.q03AB02131FieldSpecified
        End Get
        Set
            ' Setting True while the amount is still 0 writes an explicit element holding 0. That
            ' is the only way a reported zero differs from an empty field. Setting False hides the
            ' amount on export but keeps the value in memory, so setting True again later brings
            ' back the old number.
            Me.q03AB02131FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The XML name comes only from this attribute string, not from the property name. The string
    ''' contains hyphens, which VB identifiers cannot, so the property drops them: "Q03A-B0213-2"
    ''' becomes Q03AB02132. A property can be renamed without changing the file, but editing the
    ''' string changes the element the export writes and the element the import looks for.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0213-2")>  _
    Public Property Q03AB02132() As Decimal
        Get
            ' Reading has no side effects, so any number of reads, from display code or from the
            ' serializer, returns the last value stored by the setter or by Deserialize.
            Return Me.q03AB02132Field
        End Get
        Set
            ' No range or precision check is made here. Negative amounts, values with more decimal
            ' places than the filing allows, and very large values are all stored as given, so any
            ' rounding has to happen before assignment. Decimal keeps its scale, so 10.50 is
            ' written as "10.50" while 10.5 is written as "10.5".
            Me.q03AB02132Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' An amount is serialized through XmlConvert, which uses the invariant culture. 1234.5 appears
    ''' in the file as "1234.5" even on a Windows machine whose regional settings use a comma as the
    ''' decimal separator. Reading works the same way, so a file with "1234,5" in an amount element
    ''' is not accepted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02132Specified() As Boolean
        Get
            ' Serialize reads this flag at the moment it writes the object. Toggling it between
            ' two Serialize calls gives one file with Q03A-B0213-2 and one without it, while the
            ' amount itself stays unchanged.
            Return Me.q03AB02132FieldSpecified
        End Get
        Set
            ' During Deserialize this setter receives True for a Q03A-B0213-2 element it reads.
            ' The object being filled is a new instance created by the serializer, so a flag whose
            ' element is absent keeps the state that new instance started with.
            Me.q03AB02132FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element Q03A-B0214-1 maps to Q03AB02141 by dropping both hyphens, which leaves the row
    ''' digits 0214 and the column digit 1 run together at the end.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0214-1")>  _
    Public Property Q03AB02141() As Decimal
        Get
            ' Decimal is a value type, so the caller gets a copy. Changing that copy leaves the
            ' stored amount alone; only assignment through the setter changes it.
            Return Me.q03AB02141Field
        End Get
        Set
            ' When reading, an element with empty text, or text that is not a number, makes
            ' Deserialize fail with an exception rather than leaving this property at 0. The same
            ' happens with a number beyond the Decimal range of about 7.9 × 10^28.
            Me.q03AB02141Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because of XmlIgnore, a file that contains an element named Q03AB02141Specified does not set
    ''' this flag. The serializer skips such an element as unknown instead of failing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02141Specified() As Boolean
        Get
            ' Presence is tracked per column. After loading a file that has Q03A-B0214-2 but not
            ' Q03A-B0214-1, this returns False while the flag for column 2 returns True.
            Return Me.q03AB02141FieldSpecified
        End Get
        Set
            ' The setter stores without comparing against the old value. There is no change
            ' tracking, and assigning True twice is the same as assigning it once.
            Me.q03AB02141FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q03A-B0214-2 is a separate element from Q03A-B0214-1, with its own property and flag, so a
    ''' file may carry either column of row B0214 without the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0214-2")>  _
    Public Property Q03AB02142() As Decimal
        Get
            ' Returns the Decimal with its scale intact. An amount loaded from the text 7.00 reads
            ' back as 7.00, yet it compares equal to 7 because Decimal equality ignores trailing
            ' zeros.
            Return Me.q03AB02142Field
        End Get
        Set
            ' Deserialize calls this setter with the parsed element text. Surrounding whitespace
            ' and a leading plus sign are accepted, so " +12.5 " loads as 12.5. Exponent forms
            ' such as 1E3 and grouped forms such as 1,234.5 make the load fail.
            Me.q03AB02142Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Round-trip example: amount 80 with this flag False exports no Q03A-B0214-2 element. Loading
    ''' that export yields 0 with the flag False, so the 80 does not survive a save and reload.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02142Specified() As Boolean
        Get
            ' Two objects holding the same amount for this column still produce different files
            ' when this flag differs, so any comparison meant for export purposes must include the
            ' flag.
            Return Me.q03AB02142FieldSpecified
        End Get
        Set
            ' Setting this flag touches no other flag. Marking row B0214 column 2 present does
            ' nothing to column 1 or to any other row.
            Me.q03AB02142FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' On load the attribute string is matched exactly, including case. A file that writes
    ''' Q03A-B0215-01 or q03a-b0215-1 does not fill this property; that element is skipped as
    ''' unknown and the amount stays at its starting value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0215-1")>  _
    Public Property Q03AB02151() As Decimal
        Get
            ' Decimal keeps base-ten digits, so 0.005 read from the file comes back exactly rather
            ' than as a nearby binary fraction. Sums of such amounts carry no floating-point
            ' drift.
            Return Me.q03AB02151Field
        End Get
        Set
            ' Any Decimal can be stored, including Decimal.MaxValue. Arithmetic elsewhere that
            ' goes past that range throws OverflowException, because Decimal arithmetic is always
            ' checked.
            Me.q03AB02151Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02151Specified() As Boolean
        Get
            ' Code that checks whether a field was filled in must look at this flag, not at the
            ' amount. An unspecified amount reads as 0, which looks the same as a reported zero.
            ' Summing amounts without checking the flags gives the same total either way, because
            ' missing fields contribute 0.
            Return Me.q03AB02151FieldSpecified
        End Get
        Set
            ' Worked case: with Q03AB02151 set to 250 and this flag True, the export contains a
            ' Q03A-B0215-1 element with text 250. With the flag False, the same object exports
            ' nothing for that column.
            Me.q03AB02151FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q03A-B0215-2 maps to Q03AB02152. A new column needs its own attribute string, property, flag
    ''' and backing fields. If two properties carry the same string, constructing the serializer
    ''' throws InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0215-2")>  _
    Public Property Q03AB02152() As Decimal
        Get
            ' The getter does no conversion, so the value seen here is exactly what Deserialize
            ' parsed or what the last caller assigned.
            Return Me.q03AB02152Field
        End Get
        Set
            ' In VB, assigning Nothing to this Decimal property stores 0, not an empty value, and
            ' the flag keeps its current state. If that flag is True, the element is exported with
            ' text 0.
            Me.q03AB02152Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag is a plain Boolean, so there is no third state. An element is either written or
    ''' omitted, and a loaded file has no way to mark a column as explicitly blank.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02152Specified() As Boolean
        Get
            Return Me.q03AB02152FieldSpecified
        End Get
        Set
            Me.q03AB02152FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XML element names are case-sensitive while VB identifiers are not. Calling code may write
    ''' q03ab02161 and still reach this property, but the file must spell Q03A-B0216-1 exactly as
    ''' the attribute does.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0216-1")>  _
    Public Property Q03AB02161() As Decimal
        Get
            Return Me.q03AB02161Field
        End Get
        Set
            ' Rounding before storing is usually done with Math.Round, which for Decimal defaults
            ' to round-half-to-even. Math.Round(2.345D, 2) gives 2.34, while passing
            ' MidpointRounding.AwayFromZero gives 2.35.
            Me.q03AB02161Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02161Specified() As Boolean
        Get
            ' Nothing here checks the amount against the flag. True with 0 and True with 500 are
            ' both valid states for export.
            Return Me.q03AB02161FieldSpecified
        End Get
        Set
            Me.q03AB02161FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row B0216 column 2. Like every amount in this class, it has no Namespace argument, so the
    ''' element takes the namespace the serializer assigns to the members of this type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0216-2")>  _
    Public Property Q03AB02162() As Decimal
        Get
            Return Me.q03AB02162Field
        End Get
        Set
            ' Converting user text with CDec follows the current culture, so on a comma-decimal
            ' machine CDec("1,5") gives 1.5. The file always uses a point, so conversion for
            ' display and conversion for the file must be kept apart.
            Me.q03AB02162Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02162Specified() As Boolean
        Get
            Return Me.q03AB02162FieldSpecified
        End Get
        Set
            ' Copying a column from one object to another needs two assignments, the amount and
            ' this flag. Copying only the amount leaves the target's presence state unchanged.
            Me.q03AB02162FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q03A-B0217-1 maps to Q03AB02171. The property must keep a public Get and Set, because
    ''' XmlSerializer maps only public read-write properties and would otherwise drop the element
    ''' from both export and import.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0217-1")>  _
    Public Property Q03AB02171() As Decimal
        Get
            Return Me.q03AB02171Field
        End Get
        Set
            ' Leading zeros in the file do not survive: text 007 loads as 7 with scale 0 and is
            ' written back as 7.
            Me.q03AB02171Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02171Specified() As Boolean
        Get
            Return Me.q03AB02171FieldSpecified
        End Get
        Set
            Me.q03AB02171FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row B0217 column 2 follows the same one-element mapping. No property in this class combines
    ''' two columns or checks one against another.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0217-2")>  _
    Public Property Q03AB02172() As Decimal
        Get
            Return Me.q03AB02172Field
        End Get
        Set
            ' The output text has no group separators or exponent, so 1000000 is written as
            ' 1000000 and 0.0001 as 0.0001.
            Me.q03AB02172Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02172Specified() As Boolean
        Get
            Return Me.q03AB02172FieldSpecified
        End Get
        Set
            Me.q03AB02172FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q03A-B0218-1 maps to Q03AB02181, with the row code B0218 sitting between the Q03A prefix and
    ''' the column digit.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0218-1")>  _
    Public Property Q03AB02181() As Decimal
        Get
            Return Me.q03AB02181Field
        End Get
        Set
            ' Negative values pass through unchanged and are written with a leading minus sign, so
            ' -42.10 appears in the file as -42.10.
            Me.q03AB02181Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02181Specified() As Boolean
        Get
            Return Me.q03AB02181FieldSpecified
        End Get
        Set
            Me.q03AB02181FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q03A-B0218-2 is independent of every other element. A file that contains only this element
    ''' loads with this one flag True and every other flag left as the new instance had it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0218-2")>  _
    Public Property Q03AB02182() As Decimal
        Get
            Return Me.q03AB02182Field
        End Get
        Set
            Me.q03AB02182Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02182Specified() As Boolean
        Get
            Return Me.q03AB02182FieldSpecified
        End Get
        Set
            ' To return a column to the state a load gives for an absent element, set this flag
            ' False and the amount to 0. Clearing the flag alone still leaves the old amount
            ' readable.
            Me.q03AB02182FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0219-1")>  _
    Public Property Q03AB02191() As Decimal
        Get
            Return Me.q03AB02191Field
        End Get
        Set
            Me.q03AB02191Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02191Specified() As Boolean
        Get
            Return Me.q03AB02191FieldSpecified
        End Get
        Set
            Me.q03AB02191FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row B0219 column 2. Text with more fractional digits than a Decimal can hold is rounded to
    ''' fit when parsed, not rejected.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0219-2")>  _
    Public Property Q03AB02192() As Decimal
        Get
            Return Me.q03AB02192Field
        End Get
        Set
            Me.q03AB02192Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02192Specified() As Boolean
        Get
            Return Me.q03AB02192FieldSpecified
        End Get
        Set
            Me.q03AB02192FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q03A-B0220-1 maps to Q03AB02201. Once the hyphens are removed, row 0220 and column 1 read as
    ''' 02201, and the last digit is always the column.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0220-1")>  _
    Public Property Q03AB02201() As Decimal
        Get
            Return Me.q03AB02201Field
        End Get
        Set
            Me.q03AB02201Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02201Specified() As Boolean
        Get
            Return Me.q03AB02201FieldSpecified
        End Get
        Set
            Me.q03AB02201FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row B0220 column 2. A 16-byte Decimal is not written atomically, so threads that share one
    ''' object and read and write these amounts need their own locking.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0220-2")>  _
    Public Property Q03AB02202() As Decimal
        Get
            Return Me.q03AB02202Field
        End Get
        Set
            Me.q03AB02202Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02202Specified() As Boolean
        Get
            Return Me.q03AB02202FieldSpecified
        End Get
        Set
            Me.q03AB02202FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q03A-B0221-1 maps to Q03AB02211. The two 1s are row 0221 followed by column 1, not a
    ''' repeated digit.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0221-1")>  _
    Public Property Q03AB02211() As Decimal
        Get
            Return Me.q03AB02211Field
        End Get
        Set
            Me.q03AB02211Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02211Specified() As Boolean
        Get
            Return Me.q03AB02211FieldSpecified
        End Get
        Set
            Me.q03AB02211FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row B0221 column 2. Take column 1 at 100 with its flag True and column 2 at 40 with its flag
    ''' False: summing only flagged amounts gives 100, while summing the raw amounts gives 140.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0221-2")>  _
    Public Property Q03AB02212() As Decimal
        Get
            Return Me.q03AB02212Field
        End Get
        Set
            Me.q03AB02212Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02212Specified() As Boolean
        Get
            Return Me.q03AB02212FieldSpecified
        End Get
        Set
            Me.q03AB02212FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q03A-B0222-1 maps to Q03AB02221. The property name and the attribute string stay in step
    ''' only by convention, because the serializer never uses the property name to choose the
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0222-1")>  _
    Public Property Q03AB02221() As Decimal
        Get
            Return Me.q03AB02221Field
        End Get
        Set
            Me.q03AB02221Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02221Specified() As Boolean
        Get
            Return Me.q03AB02221FieldSpecified
        End Get
        Set
            Me.q03AB02221FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row B0222 column 2. Nothing checks a value here against column 1 of the same row, so any
    ''' relation between the two columns must be enforced by calling code.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0222-2")>  _
    Public Property Q03AB02222() As Decimal
        Get
            Return Me.q03AB02222Field
        End Get
        Set
            Me.q03AB02222Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02222Specified() As Boolean
        Get
            Return Me.q03AB02222FieldSpecified
        End Get
        Set
            Me.q03AB02222FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q03A-B0223-1 maps to Q03AB02231. After a load, a True flag here always comes with the amount
    ''' read from that same element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0223-1")>  _
    Public Property Q03AB02231() As Decimal
        Get
            Return Me.q03AB02231Field
        End Get
        Set
            Me.q03AB02231Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02231Specified() As Boolean
        Get
            Return Me.q03AB02231FieldSpecified
        End Get
        Set
            Me.q03AB02231FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row B0223 column 2. The amount carries no unit or scale marker, so any scaling, such as
    ''' storing cents rather than whole units, must be agreed outside this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0223-2")>  _
    Public Property Q03AB02232() As Decimal
        Get
            Return Me.q03AB02232Field
        End Get
        Set
            Me.q03AB02232Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02232Specified() As Boolean
        Get
            Return Me.q03AB02232FieldSpecified
        End Get
        Set
            Me.q03AB02232FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Rows B0213 through B0234 of the Q03A block all share this layout. Row B0224 has two columns,
    ''' "-1" and "-2", each an amount/flag pair handled independently of the other column and of
    ''' every other row.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0224-1")>  _
    Public Property Q03AB02241() As Decimal
        Get
            ' Row B0224 column 1. Code that walks the rows can build each property name as Q03AB02
            ' plus the row digits plus the column digit and find it through reflection.
            Return Me.q03AB02241Field
        End Get
        Set
            Me.q03AB02241Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02241Specified() As Boolean
        Get
            Return Me.q03AB02241FieldSpecified
        End Get
        Set
            Me.q03AB02241FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0224-2")>  _
    Public Property Q03AB02242() As Decimal
        Get
            Return Me.q03AB02242Field
        End Get
        Set
            Me.q03AB02242Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02242Specified() As Boolean
        Get
            Return Me.q03AB02242FieldSpecified
        End Get
        Set
            Me.q03AB02242FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q03A-B0225-1 maps to Q03AB02251. Text such as 12.345678 keeps all its places on load,
    ''' because parsing preserves the scale written in the text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0225-1")>  _
    Public Property Q03AB02251() As Decimal
        Get
            Return Me.q03AB02251Field
        End Get
        Set
            Me.q03AB02251Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02251Specified() As Boolean
        Get
            Return Me.q03AB02251FieldSpecified
        End Get
        Set
            Me.q03AB02251FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row B0225 column 2. An export contains only the columns whose flags calling code or a
    ''' previous load has set True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0225-2")>  _
    Public Property Q03AB02252() As Decimal
        Get
            Return Me.q03AB02252Field
        End Get
        Set
            Me.q03AB02252Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02252Specified() As Boolean
        Get
            Return Me.q03AB02252FieldSpecified
        End Get
        Set
            Me.q03AB02252FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q03A-B0226-1 maps to Q03AB02261. Under Option Strict On, a Double must be converted with
    ''' CDec before assignment, while an Integer widens to Decimal implicitly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0226-1")>  _
    Public Property Q03AB02261() As Decimal
        Get
            Return Me.q03AB02261Field
        End Get
        Set
            Me.q03AB02261Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02261Specified() As Boolean
        Get
            Return Me.q03AB02261FieldSpecified
        End Get
        Set
            Me.q03AB02261FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row B0226 column 2. The element is written as a child of the element that represents this
    ''' AnexoBType instance, not at the document root.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0226-2")>  _
    Public Property Q03AB02262() As Decimal
        Get
            Return Me.q03AB02262Field
        End Get
        Set
            Me.q03AB02262Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02262Specified() As Boolean
        Get
            Return Me.q03AB02262FieldSpecified
        End Get
        Set
            Me.q03AB02262FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q03A-B0227-1 maps to Q03AB02271. The attribute uses the fully qualified name, so it resolves
    ''' the same whether or not the namespace is imported.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0227-1")>  _
    Public Property Q03AB02271() As Decimal
        Get
            Return Me.q03AB02271Field
        End Get
        Set
            Me.q03AB02271Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02271Specified() As Boolean
        Get
            Return Me.q03AB02271FieldSpecified
        End Get
        Set
            Me.q03AB02271FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0227-2")>  _
    Public Property Q03AB02272() As Decimal
        Get
            Return Me.q03AB02272Field
        End Get
        Set
            Me.q03AB02272Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02272Specified() As Boolean
        Get
            Return Me.q03AB02272FieldSpecified
        End Get
        Set
            Me.q03AB02272FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q03A-B0228-1 maps to Q03AB02281. Its flag and the flag of column 2 can be set in either
    ''' order and in any combination, which gives four possible shapes for row B0228 in the file.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0228-1")>  _
    Public Property Q03AB02281() As Decimal
        Get
            Return Me.q03AB02281Field
        End Get
        Set
            Me.q03AB02281Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02281Specified() As Boolean
        Get
            Return Me.q03AB02281FieldSpecified
        End Get
        Set
            Me.q03AB02281FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0228-2")>  _
    Public Property Q03AB02282() As Decimal
        Get
            Return Me.q03AB02282Field
        End Get
        Set
            Me.q03AB02282Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02282Specified() As Boolean
        Get
            Return Me.q03AB02282FieldSpecified
        End Get
        Set
            Me.q03AB02282FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q03A-B0229-1 maps to Q03AB02291. A zero stored with scale, such as 0.00, is exported as 0.00
    ''' and reloads with that scale, so a reported zero keeps its printed form.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0229-1")>  _
    Public Property Q03AB02291() As Decimal
        Get
            Return Me.q03AB02291Field
        End Get
        Set
            Me.q03AB02291Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02291Specified() As Boolean
        Get
            Return Me.q03AB02291FieldSpecified
        End Get
        Set
            Me.q03AB02291FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0229-2")>  _
    Public Property Q03AB02292() As Decimal
        Get
            Return Me.q03AB02292Field
        End Get
        Set
            Me.q03AB02292Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02292Specified() As Boolean
        Get
            Return Me.q03AB02292FieldSpecified
        End Get
        Set
            Me.q03AB02292FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0230-1")>  _
    Public Property Q03AB02301() As Decimal
        Get
            Return Me.q03AB02301Field
        End Get
        Set
            Me.q03AB02301Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02301Specified() As Boolean
        Get
            Return Me.q03AB02301FieldSpecified
        End Get
        Set
            Me.q03AB02301FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0230-2")>  _
    Public Property Q03AB02302() As Decimal
        Get
            Return Me.q03AB02302Field
        End Get
        Set
            Me.q03AB02302Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02302Specified() As Boolean
        Get
            Return Me.q03AB02302FieldSpecified
        End Get
        Set
            Me.q03AB02302FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row B0231 column 1. Decimal division in calling code can yield many places; for example, 10D
    ''' / 3D gives 3.3333333333333333333333333333, which is stored and written in full unless
    ''' rounded first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0231-1")>  _
    Public Property Q03AB02311() As Decimal
        Get
            Return Me.q03AB02311Field
        End Get
        Set
            Me.q03AB02311Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02311Specified() As Boolean
        Get
            Return Me.q03AB02311FieldSpecified
        End Get
        Set
            Me.q03AB02311FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0231-2")>  _
    Public Property Q03AB02312() As Decimal
        Get
            Return Me.q03AB02312Field
        End Get
        Set
            Me.q03AB02312Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02312Specified() As Boolean
        Get
            Return Me.q03AB02312FieldSpecified
        End Get
        Set
            Me.q03AB02312FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q03A-B0232-1 maps to Q03AB02321. Every flag here is public, so any code holding the object
    ''' can hide or reveal this element at any time before export.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0232-1")>  _
    Public Property Q03AB02321() As Decimal
        Get
            Return Me.q03AB02321Field
        End Get
        Set
            Me.q03AB02321Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02321Specified() As Boolean
        Get
            Return Me.q03AB02321FieldSpecified
        End Get
        Set
            Me.q03AB02321FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0232-2")>  _
    Public Property Q03AB02322() As Decimal
        Get
            Return Me.q03AB02322Field
        End Get
        Set
            Me.q03AB02322Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02322Specified() As Boolean
        Get
            Return Me.q03AB02322FieldSpecified
        End Get
        Set
            Me.q03AB02322FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q03A-B0233-1 maps to Q03AB02331. Another program reading the exported file must treat the
    ''' point as the decimal separator, because the file never uses a comma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0233-1")>  _
    Public Property Q03AB02331() As Decimal
        Get
            Return Me.q03AB02331Field
        End Get
        Set
            Me.q03AB02331Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02331Specified() As Boolean
        Get
            Return Me.q03AB02331FieldSpecified
        End Get
        Set
            Me.q03AB02331FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0233-2")>  _
    Public Property Q03AB02332() As Decimal
        Get
            Return Me.q03AB02332Field
        End Get
        Set
            Me.q03AB02332Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02332Specified() As Boolean
        Get
            Return Me.q03AB02332FieldSpecified
        End Get
        Set
            Me.q03AB02332FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q03A-B0234-1 maps to Q03AB02341 and is the first column of the last Q03A row in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0234-1")>  _
    Public Property Q03AB02341() As Decimal
        Get
            Return Me.q03AB02341Field
        End Get
        Set
            Me.q03AB02341Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02341Specified() As Boolean
        Get
            Return Me.q03AB02341FieldSpecified
        End Get
        Set
            Me.q03AB02341FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row B0234 column 2 closes the Q03A block. Its flag, like the rest, controls only this one
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q03A-B0234-2")>  _
    Public Property Q03AB02342() As Decimal
        Get
            Return Me.q03AB02342Field
        End Get
        Set
            Me.q03AB02342Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q03AB02342Specified() As Boolean
        Get
            Return Me.q03AB02342FieldSpecified
        End Get
        Set
            Me.q03AB02342FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' From here the names change from the Q03A pattern to Q04-B03rr-c, with four columns per row
    ''' instead of two. For example, "Q04-B0301-3" maps to Q04B03013: the block, the row B0301 and
    ''' column 3 run together without hyphens.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0301-1")>  _
    Public Property Q04B03011() As Decimal
        Get
            ' Q04-B0301-1 maps to Q04B03011. The Q04 prefix has no letter after the number, so it
            ' is one character shorter than Q03A in both the string and the property.
            Return Me.q04B03011Field
        End Get
        Set
            Me.q04B03011Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each column of a Q04 row has its own flag, and the flags are independent. A row can export
    ''' column 3 alone while columns 1, 2 and 4 stay out of the file. Setting one column's flag
    ''' never affects the others.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03011Specified() As Boolean
        Get
            Return Me.q04B03011FieldSpecified
        End Get
        Set
            ' Setting this flag is all that column 1 of row B0301 needs in order to appear. The
            ' other three Q04-B0301 columns need their own flags set for the full row to be
            ' exported.
            Me.q04B03011FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-B0301-2 maps to Q04B03012. The column digit is the last character, so columns 1 to 4 of
    ''' row B0301 give property names ending in 1, 2, 3 and 4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0301-2")>  _
    Public Property Q04B03012() As Decimal
        Get
            Return Me.q04B03012Field
        End Get
        Set
            Me.q04B03012Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03012Specified() As Boolean
        Get
            Return Me.q04B03012FieldSpecified
        End Get
        Set
            Me.q04B03012FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The third column follows the same pairing as the first two. Its flag is Q04B03013Specified,
    ''' and the hyphenated name is rebuilt only from the attribute string. A column added to a Q04
    ''' row needs its own attribute string and matching flag property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0301-3")>  _
    Public Property Q04B03013() As Decimal
        Get
            ' Returns column 3 of row B0301. The four columns of a row are four independent
            ' values, and nothing here computes a total across them.
            Return Me.q04B03013Field
        End Get
        Set
            Me.q04B03013Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03013Specified() As Boolean
        Get
            Return Me.q04B03013FieldSpecified
        End Get
        Set
            Me.q04B03013FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-B0301-4 maps to Q04B03014, the fourth column of row B0301. Its own flag alone decides
    ''' whether it is written, whatever the other three columns hold.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0301-4")>  _
    Public Property Q04B03014() As Decimal
        Get
            Return Me.q04B03014Field
        End Get
        Set
            Me.q04B03014Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03014Specified() As Boolean
        Get
            Return Me.q04B03014FieldSpecified
        End Get
        Set
            Me.q04B03014FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-B0302-1 maps to Q04B03021. Row B0302 starts here and repeats the four-column layout of
    ''' B0301.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0302-1")>  _
    Public Property Q04B03021() As Decimal
        Get
            Return Me.q04B03021Field
        End Get
        Set
            Me.q04B03021Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03021Specified() As Boolean
        Get
            Return Me.q04B03021FieldSpecified
        End Get
        Set
            Me.q04B03021FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0302-2")>  _
    Public Property Q04B03022() As Decimal
        Get
            Return Me.q04B03022Field
        End Get
        Set
            ' The setter copies the Decimal into the field, so the caller's variable and this
            ' property are not linked after the assignment.
            Me.q04B03022Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03022Specified() As Boolean
        Get
            Return Me.q04B03022FieldSpecified
        End Get
        Set
            ' Clearing a single column's flag removes only that element from the export. The other
            ' columns of row B0302 keep their own state, so a partly filled row exports only the
            ' columns whose flags are True.
            Me.q04B03022FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-B0302-3 maps to Q04B03023. Code that indexes columns by number can build the name as
    ''' Q04B0302 followed by the column digit.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0302-3")>  _
    Public Property Q04B03023() As Decimal
        Get
            Return Me.q04B03023Field
        End Get
        Set
            Me.q04B03023Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03023Specified() As Boolean
        Get
            Return Me.q04B03023FieldSpecified
        End Get
        Set
            Me.q04B03023FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-B0302-4 maps to Q04B03024. With column 2 cleared and columns 1, 3 and 4 set, row B0302
    ''' exports three elements and leaves column 2 out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0302-4")>  _
    Public Property Q04B03024() As Decimal
        Get
            Return Me.q04B03024Field
        End Get
        Set
            Me.q04B03024Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03024Specified() As Boolean
        Get
            Return Me.q04B03024FieldSpecified
        End Get
        Set
            Me.q04B03024FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-B0303-1 maps to Q04B03031. A load fills only the columns present in the file, so a row
    ''' B0303 that has just column 1 in the input leaves columns 2 to 4 unflagged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0303-1")>  _
    Public Property Q04B03031() As Decimal
        Get
            Return Me.q04B03031Field
        End Get
        Set
            Me.q04B03031Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03031Specified() As Boolean
        Get
            Return Me.q04B03031FieldSpecified
        End Get
        Set
            Me.q04B03031FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0303-2")>  _
    Public Property Q04B03032() As Decimal
        Get
            Return Me.q04B03032Field
        End Get
        Set
            Me.q04B03032Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03032Specified() As Boolean
        Get
            Return Me.q04B03032FieldSpecified
        End Get
        Set
            Me.q04B03032FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-B0303-3 maps to Q04B03033. The repeated 3 is column 3 of row 0303.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0303-3")>  _
    Public Property Q04B03033() As Decimal
        Get
            Return Me.q04B03033Field
        End Get
        Set
            Me.q04B03033Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03033Specified() As Boolean
        Get
            Return Me.q04B03033FieldSpecified
        End Get
        Set
            Me.q04B03033FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0303-4")>  _
    Public Property Q04B03034() As Decimal
        Get
            Return Me.q04B03034Field
        End Get
        Set
            Me.q04B03034Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03034Specified() As Boolean
        Get
            Return Me.q04B03034FieldSpecified
        End Get
        Set
            Me.q04B03034FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-B0304-1 maps to Q04B03041. VB treats q04B03041Field and Q04B03041Field as the same
    ''' identifier, so a field and its property must differ by more than case, as the Field suffix
    ''' ensures.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0304-1")>  _
    Public Property Q04B03041() As Decimal
        Get
            Return Me.q04B03041Field
        End Get
        Set
            Me.q04B03041Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03041Specified() As Boolean
        Get
            Return Me.q04B03041FieldSpecified
        End Get
        Set
            Me.q04B03041FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0304-2")>  _
    Public Property Q04B03042() As Decimal
        Get
            Return Me.q04B03042Field
        End Get
        Set
            Me.q04B03042Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03042Specified() As Boolean
        Get
            Return Me.q04B03042FieldSpecified
        End Get
        Set
            Me.q04B03042FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-B0304-3 maps to Q04B03043. The element text comes straight from the stored Decimal, so
    ''' 0.1 stored here is written as 0.1, with no binary rounding artefacts.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0304-3")>  _
    Public Property Q04B03043() As Decimal
        Get
            Return Me.q04B03043Field
        End Get
        Set
            Me.q04B03043Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03043Specified() As Boolean
        Get
            Return Me.q04B03043FieldSpecified
        End Get
        Set
            Me.q04B03043FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0304-4")>  _
    Public Property Q04B03044() As Decimal
        Get
            Return Me.q04B03044Field
        End Get
        Set
            Me.q04B03044Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03044Specified() As Boolean
        Get
            Return Me.q04B03044FieldSpecified
        End Get
        Set
            Me.q04B03044FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-B0305-1 maps to Q04B03051. Filling a complete Q04 row from four inputs takes four
    ''' amounts and four flags, eight assignments in all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0305-1")>  _
    Public Property Q04B03051() As Decimal
        Get
            Return Me.q04B03051Field
        End Get
        Set
            Me.q04B03051Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03051Specified() As Boolean
        Get
            Return Me.q04B03051FieldSpecified
        End Get
        Set
            Me.q04B03051FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0305-2")>  _
    Public Property Q04B03052() As Decimal
        Get
            Return Me.q04B03052Field
        End Get
        Set
            Me.q04B03052Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03052Specified() As Boolean
        Get
            Return Me.q04B03052FieldSpecified
        End Get
        Set
            Me.q04B03052FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-B0305-3 maps to Q04B03053. A value such as 99999999999999999999.99 fits well within the
    ''' Decimal range and is written digit for digit.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0305-3")>  _
    Public Property Q04B03053() As Decimal
        Get
            Return Me.q04B03053Field
        End Get
        Set
            Me.q04B03053Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03053Specified() As Boolean
        Get
            Return Me.q04B03053FieldSpecified
        End Get
        Set
            Me.q04B03053FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0305-4")>  _
    Public Property Q04B03054() As Decimal
        Get
            Return Me.q04B03054Field
        End Get
        Set
            Me.q04B03054Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03054Specified() As Boolean
        Get
            Return Me.q04B03054FieldSpecified
        End Get
        Set
            Me.q04B03054FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-B0306-1 maps to Q04B03061. Row B0306 has four columns like the rows around it, each with
    ''' its own Specified flag after its amount.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0306-1")>  _
    Public Property Q04B03061() As Decimal
        Get
            Return Me.q04B03061Field
        End Get
        Set
            Me.q04B03061Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03061Specified() As Boolean
        Get
            Return Me.q04B03061FieldSpecified
        End Get
        Set
            Me.q04B03061FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0306-2")>  _
    Public Property Q04B03062() As Decimal
        Get
            Return Me.q04B03062Field
        End Get
        Set
            Me.q04B03062Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03062Specified() As Boolean
        Get
            Return Me.q04B03062FieldSpecified
        End Get
        Set
            Me.q04B03062FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-B0306-3 maps to Q04B03063. If calling code rounds with Math.Round(x, 2), a value of
    ''' 1.005 becomes 1.00 under the default half-to-even rule, not 1.01.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0306-3")>  _
    Public Property Q04B03063() As Decimal
        Get
            Return Me.q04B03063Field
        End Get
        Set
            Me.q04B03063Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03063Specified() As Boolean
        Get
            Return Me.q04B03063FieldSpecified
        End Get
        Set
            Me.q04B03063FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0306-4")>  _
    Public Property Q04B03064() As Decimal
        Get
            Return Me.q04B03064Field
        End Get
        Set
            Me.q04B03064Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03064Specified() As Boolean
        Get
            Return Me.q04B03064FieldSpecified
        End Get
        Set
            Me.q04B03064FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-B0307-1 maps to Q04B03071. A negative amount such as -5 loads from the text -5 and is
    ''' written back as -5, with the sign kept.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0307-1")>  _
    Public Property Q04B03071() As Decimal
        Get
            Return Me.q04B03071Field
        End Get
        Set
            Me.q04B03071Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03071Specified() As Boolean
        Get
            Return Me.q04B03071FieldSpecified
        End Get
        Set
            Me.q04B03071FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0307-2")>  _
    Public Property Q04B03072() As Decimal
        Get
            Return Me.q04B03072Field
        End Get
        Set
            Me.q04B03072Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03072Specified() As Boolean
        Get
            Return Me.q04B03072FieldSpecified
        End Get
        Set
            Me.q04B03072FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-B0307-3 maps to Q04B03073. Reusing this attribute string on another property would make
    ''' the serializer refuse the type, so every string in a copied block must be edited.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0307-3")>  _
    Public Property Q04B03073() As Decimal
        Get
            Return Me.q04B03073Field
        End Get
        Set
            Me.q04B03073Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03073Specified() As Boolean
        Get
            Return Me.q04B03073FieldSpecified
        End Get
        Set
            Me.q04B03073FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0307-4")>  _
    Public Property Q04B03074() As Decimal
        Get
            Return Me.q04B03074Field
        End Get
        Set
            Me.q04B03074Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03074Specified() As Boolean
        Get
            Return Me.q04B03074FieldSpecified
        End Get
        Set
            Me.q04B03074FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0308-1")>  _
    Public Property Q04B03081() As Decimal
        Get
            Return Me.q04B03081Field
        End Get
        Set
            Me.q04B03081Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03081Specified() As Boolean
        Get
            Return Me.q04B03081FieldSpecified
        End Get
        Set
            Me.q04B03081FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q04-B0308-2 maps to Q04B03082. Like the other columns, it is exported only while its flag is
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0308-2")>  _
    Public Property Q04B03082() As Decimal
        Get
            Return Me.q04B03082Field
        End Get
        Set
            Me.q04B03082Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04B03082Specified() As Boolean
        Get
            Return Me.q04B03082FieldSpecified
        End Get
        Set
            ' After Deserialize, True here shows that Q04-B0308-2 was in the file, and Q04B03082
            ' holds the value it carried, even when that value is 0.
            Me.q04B03082FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The name "Q04-B0308-3" maps to Q04B03083 by the same rule as the rest of the class. The
    ''' amount is written only when a property named Q04B03083Specified exists on this type and
    ''' holds True; otherwise it is written on every export.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-B0308-3")>  _
    Public Property Q04B03083() As Decimal
        Get
            ' Returns the column 3 amount of row B0308 exactly as stored, as a copy, like every
            ' other Decimal getter in this class.
            Return Me.q04B03083Field
        End Get
        Set
            ' Deserialize stores the parsed text of Q04-B0308-3 through this setter. Text that
            ' does not parse as an invariant-culture decimal stops the load before this assignment
            ' is reached.
            Me.q04B03083Field = value
        End Set
    End Property
    
End Class
