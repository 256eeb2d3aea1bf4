' Holds a run of Decimal amounts of AnexoCType for XmlSerializer. Each amount is kept in a backing
' field, mapped to a fixed hyphenated element name and paired with a Boolean flag that is never
' written as an element. When writing, the serializer reads the flag and emits the amount only
' when it is True; when reading, each element found sets its amount and raises its flag. The
' accessors pass values straight to and from the fields with no validation, conversion or event,
' so every rule about which amounts appear and what they may hold lies with the calling code.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Partial Public Class AnexoCType

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07373Specified() As Boolean
        Get
            ' XmlSerializer pairs a Boolean property named after an amount plus "Specified" with
            ' that amount and reads this getter before writing the element. When it returns False
            ' the element is left out entirely, whatever the amount holds. Renaming either
            ' property breaks the pairing, and the amount is then always written, zero included.
            Return Me.q070740Nota40C07373FieldSpecified
        End Get
        Set(value As Boolean)
            ' On reading XML the serializer sets this flag to True when the matching element is
            ' present and leaves it False when the element is absent. After loading, the flags
            ' therefore record which amounts the file actually contained.
            Me.q070740Nota40C07373FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0737-4")>
    Public Property Q070740Nota40C07374() As Decimal
        Get
            ' The element name is fixed in the attribute above, so renaming the property does not
            ' change the XML, but editing the string does. Example: this property writes
            ' <Q07-0740-Nota40-C0737-4>; the name's digits are split as 07, 0740, 40, 0737 and a
            ' final 4.
            Return Me.q070740Nota40C07374Field
        End Get
        Set(value As Decimal)
            ' Setting an amount does not raise its flag. A caller that assigns a value without
            ' also setting Q070740Nota40C07374Specified to True gets no element in the written
            ' file and no error.
            Me.q070740Nota40C07374Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07374Specified() As Boolean
        Get
            ' XmlIgnore keeps this flag itself out of the XML, so a file never carries a Specified
            ' element; the presence of <Q07-0740-Nota40-C0737-4> is the only trace of it.
            Return Me.q070740Nota40C07374FieldSpecified
        End Get
        Set(value As Boolean)
            ' Keeping this setter public lets the serializer record, while reading, that
            ' <Q07-0740-Nota40-C0737-4> was present, and callers use the same setter to opt the
            ' amount in before writing.
            Me.q070740Nota40C07374FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0737-5")>
    Public Property Q070740Nota40C07375() As Decimal
        Get
            ' XmlSerializer writes Decimal with invariant formatting, so 1234.5 appears as 1234.5,
            ' with a point and no digit grouping, under any Windows regional setting. The scale
            ' held in the value is kept, so a value parsed from "1234.50" is written as 1234.50.
            Return Me.q070740Nota40C07375Field
        End Get
        Set(value As Decimal)
            ' The setter takes any Decimal, including negative values and more decimal places than
            ' a money amount has. Any limit the schema imposes has to be met by the caller before
            ' assigning.
            Me.q070740Nota40C07375Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07375Specified() As Boolean
        Get
            ' Clearing a flag does not reset its amount. The old value stays in the field and is
            ' written again as soon as the flag is set back to True.
            Return Me.q070740Nota40C07375FieldSpecified
        End Get
        Set(value As Boolean)
            ' Trace: amount 0 with this flag True writes
            ' <Q07-0740-Nota40-C0737-5>0</Q07-0740-Nota40-C0737-5>, while the same 0 with the flag
            ' False writes nothing, so zero and absent stay distinct in the output.
            Me.q070740Nota40C07375FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0738-1")>
    Public Property Q070740Nota40C07381() As Decimal
        Get
            ' On reading, an element whose text is empty or not a number, such as
            ' <Q07-0740-Nota40-C0738-1/>, makes deserialization throw instead of leaving 0. A
            ' number outside the Decimal range throws as well.
            Return Me.q070740Nota40C07381Field
        End Get
        Set(value As Decimal)
            ' Under Option Strict Off, code such as Q070740Nota40C07381 = "12,5" compiles and the
            ' conversion to Decimal happens at run time with the current culture. That text can
            ' yield 12.5 on one machine and 125 on another, and text that cannot be parsed throws
            ' InvalidCastException.
            Me.q070740Nota40C07381Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07381Specified() As Boolean
        Get
            ' The element name in each attribute follows the property name, so this one maps
            ' Q070740Nota40C07381 to <Q07-0740-Nota40-C0738-1>. A property copied from another
            ' group needs both its name and its attribute string changed, or two properties write
            ' the same element.
            Return Me.q070740Nota40C07381FieldSpecified
        End Get
        Set(value As Boolean)
            ' When the file holds <Q07-0740-Nota40-C0738-1>  7.30 </Q07-0740-Nota40-C0738-1>, the
            ' surrounding spaces are accepted, the amount becomes 7.30 and this setter receives
            ' True.
            Me.q070740Nota40C07381FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0738-2")>
    Public Property Q070740Nota40C07382() As Decimal
        Get
            ' Reading accepts only a plain signed decimal here: "-15.5" loads, while "1.5E2" or
            ' "1,000" make deserialization throw because exponents and group separators are not
            ' allowed.
            Return Me.q070740Nota40C07382Field
        End Get
        Set(value As Decimal)
            ' Nothing here rounds the value, so 10.005 assigned stays 10.005 and is written with
            ' three decimals; any rounding to cents has to happen before the call.
            Me.q070740Nota40C07382Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07382Specified() As Boolean
        Get
            ' A flag read as False after loading means <Q07-0740-Nota40-C0738-2> was absent from
            ' the file, and Q070740Nota40C07382 then holds whatever the new object started with.
            Return Me.q070740Nota40C07382FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting True without ever assigning Q070740Nota40C07382 writes whatever the field
            ' currently holds as a real element, so the amount should be assigned before this flag
            ' is raised.
            Me.q070740Nota40C07382FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0738-3")>
    Public Property Q070740Nota40C07383() As Decimal
        Get
            ' Sums across these amounts are best done in Decimal: 0.10 plus 0.20 gives exactly
            ' 0.30, whereas going through Double can leave 0.30000000000000004.
            Return Me.q070740Nota40C07383Field
        End Get
        Set(value As Decimal)
            ' No event or callback follows this assignment, so totals or displays built from these
            ' amounts are not told that C0738-3 changed and must be recomputed by the caller.
            Me.q070740Nota40C07383Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07383Specified() As Boolean
        Get
            ' To decide whether this amount is reported, test this flag rather than comparing
            ' Q070740Nota40C07383 with 0, since 0 can be a value the file really contained.
            Return Me.q070740Nota40C07383FieldSpecified
        End Get
        Set(value As Boolean)
            ' Assigning the same flag value twice is harmless; the setter just overwrites the
            ' field, so repeated calls leave one consistent state.
            Me.q070740Nota40C07383FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0738-4")>
    Public Property Q070740Nota40C07384() As Decimal
        Get
            ' Equality ignores scale: 2.5 and 2.50 compare equal through this getter, yet they are
            ' written as different text, so comparing serialized output is stricter than comparing
            ' values.
            Return Me.q070740Nota40C07384Field
        End Get
        Set(value As Decimal)
            ' Trace: assign 4200, then set Q070740Nota40C07384Specified to True, and the writer
            ' produces <Q07-0740-Nota40-C0738-4>4200</Q07-0740-Nota40-C0738-4>; without the second
            ' step the element is missing.
            Me.q070740Nota40C07384Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07384Specified() As Boolean
        Get
            ' Flags of different amounts are independent, so C0738-4 may be True while C0738-3 and
            ' C0738-5 are False, and the output then holds only this one element of the group.
            Return Me.q070740Nota40C07384FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07384FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0738-5")>
    Public Property Q070740Nota40C07385() As Decimal
        Get
            ' When reading, "+3.75" loads as 3.75 because a leading sign is allowed; the plus is
            ' not stored, so the value is written back without it.
            Return Me.q070740Nota40C07385Field
        End Get
        Set(value As Decimal)
            ' Under Option Strict Off, a Double passed in here is converted to Decimal at the
            ' call, so 0.1 arrives as 0.1 rather than its binary approximation; a Single converts
            ' with fewer significant digits.
            Me.q070740Nota40C07385Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07385Specified() As Boolean
        Get
            Return Me.q070740Nota40C07385FieldSpecified
        End Get
        Set(value As Boolean)
            ' Loading a file that contains <Q07-0740-Nota40-C0738-5> sets this to True even when
            ' the element holds 0, so a round trip writes the 0 back out.
            Me.q070740Nota40C07385FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0739-1")>
    Public Property Q070740Nota40C07391() As Decimal
        Get
            ' Group C0739 starts here; its five amounts differ only in the final digit of the
            ' property name and in the last hyphenated part of the element name, -1 through -5.
            Return Me.q070740Nota40C07391Field
        End Get
        Set(value As Decimal)
            ' The incoming value replaces the old one completely and nothing accumulates, so
            ' adding to an amount needs Q070740Nota40C07391 = Q070740Nota40C07391 + extra.
            Me.q070740Nota40C07391Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07391Specified() As Boolean
        Get
            ' XML names are case-sensitive, so a file that spells the element
            ' <q07-0740-nota40-c0739-1> is not matched, and this flag stays False after loading.
            Return Me.q070740Nota40C07391FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07391FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0739-2")>
    Public Property Q070740Nota40C07392() As Decimal
        Get
            ' Reading this property while Q070740Nota40C07392Specified is False returns the stored
            ' field and raises no error; absence is expressed only by the flag.
            Return Me.q070740Nota40C07392Field
        End Get
        Set(value As Decimal)
            ' Decimal.Round defaults to round-half-to-even, so rounding to cents before this
            ' setter turns 19.995 into 20.00 but 19.985 into 19.98; passing
            ' MidpointRounding.AwayFromZero gives 19.99 for the latter.
            Me.q070740Nota40C07392Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07392Specified() As Boolean
        Get
            ' Between loading and saving the flags pass through unchanged, so a file that omitted
            ' <Q07-0740-Nota40-C0739-2> is written back without it unless code sets this to True.
            Return Me.q070740Nota40C07392FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07392FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0739-3")>
    Public Property Q070740Nota40C07393() As Decimal
        Get
            ' Both accessors act on one field only, so reading Q070740Nota40C07393 never touches
            ' its flag and cannot tell whether the value came from a file.
            Return Me.q070740Nota40C07393Field
        End Get
        Set(value As Decimal)
            ' A value assigned here does not carry over into a later load, since deserialization
            ' builds a fresh instance with its own fields.
            Me.q070740Nota40C07393Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07393Specified() As Boolean
        Get
            Return Me.q070740Nota40C07393FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07393FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0739-4")>
    Public Property Q070740Nota40C07394() As Decimal
        Get
            ' Trace: file text -250.40 loads here as -250.40 with the flag True, and saving writes
            ' -250.40 again, with the sign and both decimals intact.
            Return Me.q070740Nota40C07394Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07394Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07394Specified() As Boolean
        Get
            ' If an input leaves this amount blank, keeping this flag False is what keeps
            ' <Q07-0740-Nota40-C0739-4> out of the output, whereas storing 0 with the flag True
            ' would emit an element.
            Return Me.q070740Nota40C07394FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07394FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0739-5")>
    Public Property Q070740Nota40C07395() As Decimal
        Get
            ' Decimal is a value type, so the getter hands back a copy, and changing the returned
            ' number does not alter the stored amount.
            Return Me.q070740Nota40C07395Field
        End Get
        Set(value As Decimal)
            ' Under Option Strict Off, passing Nothing assigns the Decimal default of 0 rather
            ' than clearing the amount; only the flag can mark it absent.
            Me.q070740Nota40C07395Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07395Specified() As Boolean
        Get
            Return Me.q070740Nota40C07395FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this and the other C0739 flags to True without assigning values writes five
            ' elements, each holding its field's current content.
            Me.q070740Nota40C07395FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0740-1")>
    Public Property Q070740Nota40C07401() As Decimal
        Get
            ' Group C0740 shares its digits with the 0740 part of every element name. Only the
            ' suffix after "-C0740-" tells these five apart from the rest of the note.
            Return Me.q070740Nota40C07401Field
        End Get
        Set(value As Decimal)
            ' Trace: 0.5 assigned here with its flag True writes
            ' <Q07-0740-Nota40-C0740-1>0.5</Q07-0740-Nota40-C0740-1>; invariant formatting keeps
            ' the leading zero and the point.
            Me.q070740Nota40C07401Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07401Specified() As Boolean
        Get
            ' A loaded file may set this flag without the neighbouring C0740 flags, and nothing in
            ' these accessors requires a group to be complete.
            Return Me.q070740Nota40C07401FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07401FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0740-2")>
    Public Property Q070740Nota40C07402() As Decimal
        Get
            ' Large figures are written without grouping or exponent, so 1500000 appears as
            ' 1500000, never 1.5E6, and reads back the same way.
            Return Me.q070740Nota40C07402Field
        End Get
        Set(value As Decimal)
            ' An Integer or Long passed in widens to Decimal with no loss, so 2147483647 arrives
            ' unchanged.
            Me.q070740Nota40C07402Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07402Specified() As Boolean
        Get
            Return Me.q070740Nota40C07402FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07402FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0740-3")>
    Public Property Q070740Nota40C07403() As Decimal
        Get
            ' Using this amount in a total makes sense only when Q070740Nota40C07403Specified is
            ' True; otherwise the figure was neither read from the file nor requested for output.
            Return Me.q070740Nota40C07403Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07403Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07403Specified() As Boolean
        Get
            ' The serializer skips unknown elements by default, so a misspelt C0740-3 name in the
            ' input shows up only as this flag remaining False.
            Return Me.q070740Nota40C07403FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07403FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0740-4")>
    Public Property Q070740Nota40C07404() As Decimal
        Get
            ' Trace: 999.99 plus 0.01 in Decimal gives exactly 1000.00, and that sum assigned here
            ' is written as 1000.00 because addition keeps two decimals.
            Return Me.q070740Nota40C07404Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07404Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07404Specified() As Boolean
        Get
            Return Me.q070740Nota40C07404FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07404FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0740-5")>
    Public Property Q070740Nota40C07405() As Decimal
        Get
            ' Last amount of group C0740; the next property starts C0741 at suffix 1.
            Return Me.q070740Nota40C07405Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07405Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07405Specified() As Boolean
        Get
            Return Me.q070740Nota40C07405FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting False here after a file was loaded removes <Q07-0740-Nota40-C0740-5> from
            ' the next save, while the loaded number stays available in Q070740Nota40C07405.
            Me.q070740Nota40C07405FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0741-1")>
    Public Property Q070740Nota40C07411() As Decimal
        Get
            ' Group C0741 begins here and follows the same pattern for suffixes 1 to 5: the amount
            ' property, then its flag.
            Return Me.q070740Nota40C07411Field
        End Get
        Set(value As Decimal)
            ' Trace: 12.345 assigned here stays 12.345 and is written with all three decimals,
            ' since nothing between the setter and the writer trims digits.
            Me.q070740Nota40C07411Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07411Specified() As Boolean
        Get
            ' After loading, comparing this flag with the others in C0741 shows exactly which of
            ' the five elements the file carried.
            Return Me.q070740Nota40C07411FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07411FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0741-2")>
    Public Property Q070740Nota40C07412() As Decimal
        Get
            ' A Decimal getter cannot return Nothing, so callers need no null checks here; the
            ' flag carries the absent case instead.
            Return Me.q070740Nota40C07412Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07412Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07412Specified() As Boolean
        Get
            Return Me.q070740Nota40C07412FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07412FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0741-3")>
    Public Property Q070740Nota40C07413() As Decimal
        Get
            ' Values are exact decimals, so 33.33 times 3 computed in Decimal gives 99.99, not
            ' 100, and assigning the product here writes 99.99.
            Return Me.q070740Nota40C07413Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07413Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07413Specified() As Boolean
        Get
            Return Me.q070740Nota40C07413FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07413FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0741-4")>
    Public Property Q070740Nota40C07414() As Decimal
        Get
            ' To copy an amount between two objects of this type, copy both this property and
            ' Q070740Nota40C07414Specified; copying only the value leaves the target's element
            ' out.
            Return Me.q070740Nota40C07414Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07414Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07414Specified() As Boolean
        Get
            Return Me.q070740Nota40C07414FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07414FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0741-5")>
    Public Property Q070740Nota40C07415() As Decimal
        Get
            ' Last of group C0741; suffix 5 here corresponds to the -5 at the end of
            ' <Q07-0740-Nota40-C0741-5>.
            Return Me.q070740Nota40C07415Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07415Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07415Specified() As Boolean
        Get
            ' Deriving this flag as Q070740Nota40C07415 <> 0 drops zeros from the output: a
            ' reported 0 disappears, since the serializer looks only at the flag.
            Return Me.q070740Nota40C07415FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07415FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0742-1")>
    Public Property Q070740Nota40C07421() As Decimal
        Get
            ' Group C0742 starts here; the element name carries -C0742-1, while the property name
            ' joins the same digits as C07421.
            Return Me.q070740Nota40C07421Field
        End Get
        Set(value As Decimal)
            ' Under Option Strict Off, a String such as "1e3" passed here converts to 1000 at run
            ' time because the VB conversion accepts exponents, yet the same text inside the XML
            ' element fails to load, so the two input paths behave differently.
            Me.q070740Nota40C07421Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07421Specified() As Boolean
        Get
            Return Me.q070740Nota40C07421FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07421FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0742-2")>
    Public Property Q070740Nota40C07422() As Decimal
        Get
            ' The getter does no formatting, so how 87.5 appears on screen depends on the caller's
            ' format string, while the XML always carries 87.5.
            Return Me.q070740Nota40C07422Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07422Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07422Specified() As Boolean
        Get
            Return Me.q070740Nota40C07422FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07422FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0742-3")>
    Public Property Q070740Nota40C07423() As Decimal
        Get
            ' Trace: 0.333 times 3 in Decimal is exactly 0.999, so an amount computed that way and
            ' assigned here writes 0.999, not 1.
            Return Me.q070740Nota40C07423Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07423Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07423Specified() As Boolean
        Get
            ' Counting the True flags of C0742 gives how many of its five amounts will be written;
            ' for example, flags True for -1, -3 and -5 yield three elements.
            Return Me.q070740Nota40C07423FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07423FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0742-4")>
    Public Property Q070740Nota40C07424() As Decimal
        Get
            ' Decimal division used to split an amount can leave many digits; 100 / 3 gives 33.33
            ' followed by many more 3s, and if assigned here unrounded, all of them are written.
            Return Me.q070740Nota40C07424Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07424Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07424Specified() As Boolean
        Get
            Return Me.q070740Nota40C07424FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07424FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0742-5")>
    Public Property Q070740Nota40C07425() As Decimal
        Get
            ' Last amount of group C0742; its flag follows, and then group C0743 starts at suffix
            ' 1.
            Return Me.q070740Nota40C07425Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07425Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07425Specified() As Boolean
        Get
            ' Loading a file that omits this element leaves this False, and saving straight away
            ' reproduces the omission.
            Return Me.q070740Nota40C07425FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07425FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0743-1")>
    Public Property Q070740Nota40C07431() As Decimal
        Get
            ' Group C0743 begins here; these accessors keep no sum or cross-check between its five
            ' amounts.
            Return Me.q070740Nota40C07431Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07431Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07431Specified() As Boolean
        Get
            Return Me.q070740Nota40C07431FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07431FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0743-2")>
    Public Property Q070740Nota40C07432() As Decimal
        Get
            ' Trace: 500.5 loaded here plus 500.5 in Decimal gives 1001.0, which is written as
            ' 1001.0 because the single decimal of scale is kept.
            Return Me.q070740Nota40C07432Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07432Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07432Specified() As Boolean
        Get
            Return Me.q070740Nota40C07432FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07432FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0743-3")>
    Public Property Q070740Nota40C07433() As Decimal
        Get
            ' The getter returns the sign exactly as stored, so -12 stays -12 in the output;
            ' Math.Abs or Decimal.Negate must be applied by the caller if needed.
            Return Me.q070740Nota40C07433Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07433Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07433Specified() As Boolean
        Get
            Return Me.q070740Nota40C07433FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07433FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0743-4")>
    Public Property Q070740Nota40C07434() As Decimal
        Get
            ' No computation happens here; each read returns the field directly, so the value can
            ' be read as often as needed, for example inside a loop.
            Return Me.q070740Nota40C07434Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07434Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07434Specified() As Boolean
        Get
            Return Me.q070740Nota40C07434FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07434FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0743-5")>
    Public Property Q070740Nota40C07435() As Decimal
        Get
            ' Closes group C0743; the property after its flag starts C0744.
            Return Me.q070740Nota40C07435Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07435Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07435Specified() As Boolean
        Get
            Return Me.q070740Nota40C07435FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07435FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0744-1")>
    Public Property Q070740Nota40C07441() As Decimal
        Get
            ' Trace: assigning 60 here and 40 to Q070740Nota40C07442 with both flags True writes
            ' two adjacent elements, C0744-1 then C0744-2.
            Return Me.q070740Nota40C07441Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07441Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07441Specified() As Boolean
        Get
            Return Me.q070740Nota40C07441FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07441FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0744-2")>
    Public Property Q070740Nota40C07442() As Decimal
        Get
            Return Me.q070740Nota40C07442Field
        End Get
        Set(value As Decimal)
            ' A Nullable(Of Decimal) maps onto this pair: assign .Value here only when .HasValue
            ' is True, and copy .HasValue into Q070740Nota40C07442Specified.
            Me.q070740Nota40C07442Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07442Specified() As Boolean
        Get
            Return Me.q070740Nota40C07442FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07442FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0744-3")>
    Public Property Q070740Nota40C07443() As Decimal
        Get
            ' Trace: 0.005 assigned here is small but valid; Decimal holds it exactly, unlike
            ' Double, and it is written as 0.005.
            Return Me.q070740Nota40C07443Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07443Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07443Specified() As Boolean
        Get
            Return Me.q070740Nota40C07443FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07443FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0744-4")>
    Public Property Q070740Nota40C07444() As Decimal
        Get
            Return Me.q070740Nota40C07444Field
        End Get
        Set(value As Decimal)
            ' Assigning Decimal.MaxValue is allowed and writes all 29 digits,
            ' 79228162514264337593543950335, as the element text.
            Me.q070740Nota40C07444Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07444Specified() As Boolean
        Get
            Return Me.q070740Nota40C07444FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07444FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0744-5")>
    Public Property Q070740Nota40C07445() As Decimal
        Get
            ' Closes group C0744; C0745 follows.
            Return Me.q070740Nota40C07445Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07445Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07445Specified() As Boolean
        Get
            Return Me.q070740Nota40C07445FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07445FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0745-1")>
    Public Property Q070740Nota40C07451() As Decimal
        Get
            ' Group C0745 begins; each suffix from 1 to 5 again pairs an amount with the flag
            ' right below it.
            Return Me.q070740Nota40C07451Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07451Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07451Specified() As Boolean
        Get
            ' Reading a file that carries only C0745-1 from this group leaves this True and the
            ' other four C0745 flags False.
            Return Me.q070740Nota40C07451FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07451FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0745-2")>
    Public Property Q070740Nota40C07452() As Decimal
        Get
            Return Me.q070740Nota40C07452Field
        End Get
        Set(value As Decimal)
            ' Trace: 250 assigned here and 250 to Q070740Nota40C07451 add to 500 in Decimal; the
            ' accessors keep no such totals, so any derived figure must be recomputed after either
            ' changes.
            Me.q070740Nota40C07452Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07452Specified() As Boolean
        Get
            Return Me.q070740Nota40C07452FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07452FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0745-3")>
    Public Property Q070740Nota40C07453() As Decimal
        Get
            ' Trace: the text 007.50 in the file loads as 7.50 because leading zeros are accepted,
            ' and it is saved as 7.50.
            Return Me.q070740Nota40C07453Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07453Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07453Specified() As Boolean
        Get
            Return Me.q070740Nota40C07453FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07453FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0745-4")>
    Public Property Q070740Nota40C07454() As Decimal
        Get
            Return Me.q070740Nota40C07454Field
        End Get
        Set(value As Decimal)
            ' Assigning Decimal.MinValue is accepted as well and is written as
            ' -79228162514264337593543950335.
            Me.q070740Nota40C07454Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07454Specified() As Boolean
        Get
            Return Me.q070740Nota40C07454FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07454FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0745-5")>
    Public Property Q070740Nota40C07455() As Decimal
        Get
            ' Closes group C0745; group C0746 follows directly after this amount's flag.
            Return Me.q070740Nota40C07455Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07455Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07455Specified() As Boolean
        Get
            Return Me.q070740Nota40C07455FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07455FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0746-1")>
    Public Property Q070740Nota40C07461() As Decimal
        Get
            ' Group C0746 starts here, and the same rules for flags, scale and parsing apply to
            ' all five of its amounts.
            Return Me.q070740Nota40C07461Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07461Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07461Specified() As Boolean
        Get
            Return Me.q070740Nota40C07461FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07461FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0746-2")>
    Public Property Q070740Nota40C07462() As Decimal
        Get
            ' Trace: 45.6 and 54.4 added in Decimal give exactly 100.0, and that sum assigned here
            ' is written as 100.0.
            Return Me.q070740Nota40C07462Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07462Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07462Specified() As Boolean
        Get
            Return Me.q070740Nota40C07462FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting this False before a save and True afterwards leaves the object as it was,
            ' while the file produced has no <Q07-0740-Nota40-C0746-2>.
            Me.q070740Nota40C07462FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0746-3")>
    Public Property Q070740Nota40C07463() As Decimal
        Get
            Return Me.q070740Nota40C07463Field
        End Get
        Set(value As Decimal)
            ' Under Option Strict Off, a Boolean passed here converts to Decimal with True
            ' becoming -1; the compiler does not stop it, so argument types need checking at the
            ' call.
            Me.q070740Nota40C07463Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07463Specified() As Boolean
        Get
            Return Me.q070740Nota40C07463FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07463FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0746-4")>
    Public Property Q070740Nota40C07464() As Decimal
        Get
            Return Me.q070740Nota40C07464Field
        End Get
        Set(value As Decimal)
            ' Trace: 1 / 8 in Decimal is 0.125, which assigned here is written as 0.125 without
            ' rounding.
            Me.q070740Nota40C07464Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07464Specified() As Boolean
        Get
            Return Me.q070740Nota40C07464FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07464FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0746-5")>
    Public Property Q070740Nota40C07465() As Decimal
        Get
            ' Closes group C0746; group C0747 follows.
            Return Me.q070740Nota40C07465Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07465Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07465Specified() As Boolean
        Get
            Return Me.q070740Nota40C07465FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07465FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0747-1")>
    Public Property Q070740Nota40C07471() As Decimal
        Get
            ' Group C0747 starts here; its element names differ from those of C0746 only in the
            ' last digit of the C part.
            Return Me.q070740Nota40C07471Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07471Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07471Specified() As Boolean
        Get
            Return Me.q070740Nota40C07471FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07471FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0747-2")>
    Public Property Q070740Nota40C07472() As Decimal
        Get
            ' Trace: 10.10 minus 10.1 in Decimal is 0.00, which equals 0 but is written as 0.00 if
            ' assigned here.
            Return Me.q070740Nota40C07472Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07472Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07472Specified() As Boolean
        Get
            Return Me.q070740Nota40C07472FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07472FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0747-3")>
    Public Property Q070740Nota40C07473() As Decimal
        Get
            Return Me.q070740Nota40C07473Field
        End Get
        Set(value As Decimal)
            ' A Long such as 123456789012 assigned here keeps every digit, since Decimal covers
            ' the full Long range.
            Me.q070740Nota40C07473Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07473Specified() As Boolean
        Get
            Return Me.q070740Nota40C07473FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07473FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0747-4")>
    Public Property Q070740Nota40C07474() As Decimal
        Get
            Return Me.q070740Nota40C07474Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07474Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07474Specified() As Boolean
        Get
            ' This pair yields at most one <Q07-0740-Nota40-C0747-4> element per object, since the
            ' amount is a single Decimal, not a list.
            Return Me.q070740Nota40C07474FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07474FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0747-5")>
    Public Property Q070740Nota40C07475() As Decimal
        Get
            ' Closes group C0747; group C0748 follows.
            Return Me.q070740Nota40C07475Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07475Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07475Specified() As Boolean
        Get
            Return Me.q070740Nota40C07475FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07475FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0748-1")>
    Public Property Q070740Nota40C07481() As Decimal
        Get
            ' An amount and its flag are independent fields with no lock or check between them.
            ' Code that fills this object should set the value first and the flag second, so the
            ' two always agree once the object is complete.
            Return Me.q070740Nota40C07481Field
        End Get
        Set(value As Decimal)
            ' Trace: with 2.5 assigned here and Q070740Nota40C07481Specified still False, the
            ' saved file has no C0748-1 element; once the flag is set True, the file holds 2.5.
            Me.q070740Nota40C07481Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07481Specified() As Boolean
        Get
            Return Me.q070740Nota40C07481FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07481FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0748-2")>
    Public Property Q070740Nota40C07482() As Decimal
        Get
            ' Under Option Strict Off, an Object holding "abc" passed here compiles but fails at
            ' run time with InvalidCastException.
            Return Me.q070740Nota40C07482Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07482Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07482Specified() As Boolean
        Get
            Return Me.q070740Nota40C07482FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07482FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0748-3")>
    Public Property Q070740Nota40C07483() As Decimal
        Get
            ' Trace: 0.07 times 100 in Decimal gives 7.00, exactly seven, and assigned here it is
            ' written as 7.00.
            Return Me.q070740Nota40C07483Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07483Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07483Specified() As Boolean
        Get
            Return Me.q070740Nota40C07483FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07483FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0748-4")>
    Public Property Q070740Nota40C07484() As Decimal
        Get
            Return Me.q070740Nota40C07484Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07484Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07484Specified() As Boolean
        Get
            ' A loaded file carrying C0748-4 but not C0748-3 leaves this flag True and the
            ' previous one False; the order of the flags implies no dependency.
            Return Me.q070740Nota40C07484FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07484FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0748-5")>
    Public Property Q070740Nota40C07485() As Decimal
        Get
            ' Closes group C0748; group C0749 follows.
            Return Me.q070740Nota40C07485Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07485Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07485Specified() As Boolean
        Get
            Return Me.q070740Nota40C07485FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07485FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0749-1")>
    Public Property Q070740Nota40C07491() As Decimal
        Get
            ' The last group, C0749, ends the note's sequence; suffix 5 of this group is the final
            ' element written for this set of amounts.
            Return Me.q070740Nota40C07491Field
        End Get
        Set(value As Decimal)
            ' Trace: 3.14159 assigned here stays 3.14159 and is written with five decimals.
            Me.q070740Nota40C07491Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07491Specified() As Boolean
        Get
            Return Me.q070740Nota40C07491FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07491FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0749-2")>
    Public Property Q070740Nota40C07492() As Decimal
        Get
            Return Me.q070740Nota40C07492Field
        End Get
        Set(value As Decimal)
            ' Decimal.Truncate(12.99) returns 12 with no decimals, since Truncate drops the scale
            ' too, so that result assigned here is written as 12.
            Me.q070740Nota40C07492Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07492Specified() As Boolean
        Get
            Return Me.q070740Nota40C07492FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07492FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0749-3")>
    Public Property Q070740Nota40C07493() As Decimal
        Get
            ' Trace: 20 read from the file and 20.0 set from code compare equal here, but a save
            ' writes 20 and 20.0 respectively.
            Return Me.q070740Nota40C07493Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07493Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07493Specified() As Boolean
        Get
            Return Me.q070740Nota40C07493FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07493FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0749-4")>
    Public Property Q070740Nota40C07494() As Decimal
        Get
            Return Me.q070740Nota40C07494Field
        End Get
        Set(value As Decimal)
            Me.q070740Nota40C07494Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07494Specified() As Boolean
        Get
            Return Me.q070740Nota40C07494FieldSpecified
        End Get
        Set(value As Boolean)
            Me.q070740Nota40C07494FieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0749-5")>
    Public Property Q070740Nota40C07495() As Decimal
        Get
            ' Properties are declared in ascending group and suffix order, matching the element
            ' sequence. No Order is set on the attributes, so new amounts should be inserted at
            ' their place in that sequence rather than appended.
            Return Me.q070740Nota40C07495Field
        End Get
        Set(value As Decimal)
            ' Trace: Q070740Nota40C07495 = 95.75 followed by Q070740Nota40C07495Specified = True
            ' is the full sequence for this amount to be saved; either step alone is not enough.
            Me.q070740Nota40C07495Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07495Specified() As Boolean
        Get
            ' The flag getters only report state and change nothing, so code that builds the
            ' return can read them freely to count how many amounts of this note are filled in.
            Return Me.q070740Nota40C07495FieldSpecified
        End Get
        Set(value As Boolean)
            ' This setter stores the flag as given, and the value has no effect until the object
            ' is serialized.
            Me.q070740Nota40C07495FieldSpecified = value
        End Set
    End Property
End Class
