' Maps a run of numbered XML elements onto typed properties of AnexoBType so that XmlSerializer
' can read and write them. The elements fall into groups by a middle number from 3657 to 3671. In
' each group the element ending in -1 holds a Long and those ending in -2 to -5 hold Decimals,
' except the 3671 group, which stops at -3. Every value property has a Boolean companion whose
' name ends in Specified; the serializer checks that companion to decide whether to write the
' element, and sets it when the element is read. The value and its flag are separate fields, so
' callers must set both.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization
Imports System.Xml


Partial Public Class AnexoBType
    
    ''' <summary>
    ''' The XML name adds hyphens, as in Q062A-B3657-1, while the property name drops them. Changing
    ''' this string changes which element is read and written. The match is exact and
    ''' case-sensitive, so an element spelled any other way is treated as unknown and skipped.
    ''' Because the value is a Long, it is read as an integer. Text such as 42.0 or 3.5 fails to
    ''' deserialize rather than being rounded, while a leading sign, as in +42, is accepted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3657-1")>  _
    Public Property Q062AB36571() As Long
        Get
            ' If the element was missing from the input, this still returns the field's default of
            ' 0. Read Q062AB36571Specified to tell a real zero from an absent value.
            Return Me.q062AB36571Field
        End Get
        Set
            ' Assigning here leaves the Specified flag as it is. A value set without also setting
            ' Q062AB36571Specified to True stays in memory but is not written out. The two
            ' assignments can be made in either order.
            Me.q062AB36571Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore stops this flag from becoming an element of its own. XmlSerializer still finds it
    ''' by name, because it is the value property's name followed by Specified, and uses it to
    ''' decide whether Q062A-B3657-1 is written. When reading, the serializer sets the flag to True
    ''' if the element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36571Specified() As Boolean
        Get
            Return Me.q062AB36571FieldSpecified
        End Get
        Set
            ' Setting the flag to False drops the element from the next serialization but keeps
            ' the stored number. Setting the flag back to True brings back the earlier value
            ' unchanged.
            Me.q062AB36571FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal holds the amount exactly in base ten, so a value such as 1234.56 round-trips through
    ''' Q062A-B3657-2 without binary floating-point drift. The serializer uses invariant formatting,
    ''' so the decimal separator is always a period, whatever the machine's locale.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3657-2")>  _
    Public Property Q062AB36572() As Decimal
        Get
            Return Me.q062AB36572Field
        End Get
        Set
            ' The setter does no range or sign check. Negative amounts, zero and values with many
            ' decimal places are all stored exactly as given.
            Me.q062AB36572Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Example: with Q062AB36572 set to 0 and this flag False, the output has no Q062A-B3657-2
    ''' element. With the flag True, the output has the element with content 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36572Specified() As Boolean
        Get
            Return Me.q062AB36572FieldSpecified
        End Get
        Set
            Me.q062AB36572FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal keeps its scale, so 1.50 is written as 1.50, not 1.5. The two values compare as
    ''' equal, but their XML text differs, so a comparison of the document text can report a
    ''' difference that a comparison of the numbers would not.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3657-3")>  _
    Public Property Q062AB36573() As Decimal
        Get
            Return Me.q062AB36573Field
        End Get
        Set
            Me.q062AB36573Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36573Specified() As Boolean
        Get
            Return Me.q062AB36573FieldSpecified
        End Get
        Set
            Me.q062AB36573FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading uses plain decimal notation only. Content such as 1E3 or 1,000.00 makes
    ''' deserialization fail, while surrounding whitespace and a leading minus sign are accepted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3657-4")>  _
    Public Property Q062AB36574() As Decimal
        Get
            Return Me.q062AB36574Field
        End Get
        Set
            Me.q062AB36574Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36574Specified() As Boolean
        Get
            Return Me.q062AB36574FieldSpecified
        End Get
        Set
            Me.q062AB36574FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An empty element, written as &lt;Q062A-B3657-5/&gt;, has no number to parse. Deserialization
    ''' then fails instead of producing 0, so a writer that wants this value absent must leave the
    ''' element out entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3657-5")>  _
    Public Property Q062AB36575() As Decimal
        Get
            Return Me.q062AB36575Field
        End Get
        Set
            Me.q062AB36575Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this flag to True without ever assigning Q062AB36575 writes the element with the
    ''' Decimal default, 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36575Specified() As Boolean
        Get
            Return Me.q062AB36575FieldSpecified
        End Get
        Set
            Me.q062AB36575FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The 3658 group starts here. It repeats the same layout as the group before it: one Long at
    ''' position 1, then four Decimals. Each property name is its element name with the hyphens
    ''' removed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3658-1")>  _
    Public Property Q062AB36581() As Long
        Get
            Return Me.q062AB36581Field
        End Get
        Set
            Me.q062AB36581Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This flag belongs only to Q062AB36581. Setting it has no effect on whether the Decimals in
    ''' the same group are written, because each element has its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36581Specified() As Boolean
        Get
            Return Me.q062AB36581FieldSpecified
        End Get
        Set
            Me.q062AB36581FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Option Strict Off lets a caller assign a Double or a String to this Decimal and have it
    ''' converted implicitly. A String that is not a number raises an exception at run time rather
    ''' than failing to compile.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3658-2")>  _
    Public Property Q062AB36582() As Decimal
        Get
            Return Me.q062AB36582Field
        End Get
        Set
            Me.q062AB36582Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' To copy this element's state from one instance to another, copy both this flag and
    ''' Q062AB36582. Copying the value alone leaves the target's flag as it was, which may hide the
    ''' value or write a stale one.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36582Specified() As Boolean
        Get
            Return Me.q062AB36582FieldSpecified
        End Get
        Set
            Me.q062AB36582FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3658-3")>  _
    Public Property Q062AB36583() As Decimal
        Get
            Return Me.q062AB36583Field
        End Get
        Set
            Me.q062AB36583Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36583Specified() As Boolean
        Get
            Return Me.q062AB36583FieldSpecified
        End Get
        Set
            Me.q062AB36583FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3658-4")>  _
    Public Property Q062AB36584() As Decimal
        Get
            Return Me.q062AB36584Field
        End Get
        Set
            Me.q062AB36584Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36584Specified() As Boolean
        Get
            Return Me.q062AB36584FieldSpecified
        End Get
        Set
            Me.q062AB36584FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3658-5")>  _
    Public Property Q062AB36585() As Decimal
        Get
            Return Me.q062AB36585Field
        End Get
        Set
            Me.q062AB36585Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36585Specified() As Boolean
        Get
            Return Me.q062AB36585FieldSpecified
        End Get
        Set
            Me.q062AB36585FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because Option Strict is Off, a Decimal can be assigned to this Long. It is rounded half to
    ''' even, so 7.5 becomes 8 and 6.5 becomes 6, and a result outside the Long range raises an
    ''' OverflowException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3659-1")>  _
    Public Property Q062AB36591() As Long
        Get
            Return Me.q062AB36591Field
        End Get
        Set
            ' The field is written with no locking. If threads assign to the same instance at the
            ' same time, the caller has to synchronize them.
            Me.q062AB36591Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36591Specified() As Boolean
        Get
            Return Me.q062AB36591FieldSpecified
        End Get
        Set
            Me.q062AB36591FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The attribute gives no namespace, so Q062A-B3659-2 uses the namespace that applies to the
    ''' enclosing AnexoBType element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3659-2")>  _
    Public Property Q062AB36592() As Decimal
        Get
            Return Me.q062AB36592Field
        End Get
        Set
            Me.q062AB36592Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Example: reading a document that contains Q062A-B3659-2 with content 15.00 sets Q062AB36592
    ''' to 15.00 and this flag to True. Reading a document without that element leaves the value at
    ''' 0 and the flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36592Specified() As Boolean
        Get
            Return Me.q062AB36592FieldSpecified
        End Get
        Set
            Me.q062AB36592FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3659-3")>  _
    Public Property Q062AB36593() As Decimal
        Get
            Return Me.q062AB36593Field
        End Get
        Set
            Me.q062AB36593Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36593Specified() As Boolean
        Get
            Return Me.q062AB36593FieldSpecified
        End Get
        Set
            Me.q062AB36593FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3659-4")>  _
    Public Property Q062AB36594() As Decimal
        Get
            Return Me.q062AB36594Field
        End Get
        Set
            Me.q062AB36594Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36594Specified() As Boolean
        Get
            Return Me.q062AB36594FieldSpecified
        End Get
        Set
            Me.q062AB36594FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3659-5")>  _
    Public Property Q062AB36595() As Decimal
        Get
            Return Me.q062AB36595Field
        End Get
        Set
            Me.q062AB36595Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36595Specified() As Boolean
        Get
            Return Me.q062AB36595FieldSpecified
        End Get
        Set
            Me.q062AB36595FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is position 1 of the 3660 group. As a Long it accepts whole numbers from
    ''' -9223372036854775808 to 9223372036854775807. Digits outside that range in the XML make
    ''' deserialization fail with an overflow.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3660-1")>  _
    Public Property Q062AB36601() As Long
        Get
            Return Me.q062AB36601Field
        End Get
        Set
            Me.q062AB36601Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The value and this flag are independent, so code that builds an instance needs a matching
    ''' assignment to both for every element it wants written. One without the other leads to either
    ''' a silent omission or an unintended 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36601Specified() As Boolean
        Get
            Return Me.q062AB36601FieldSpecified
        End Get
        Set
            Me.q062AB36601FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q062A-B3660-2 and the other Decimal positions are written in invariant format. A value of
    ''' -250.75 appears as -250.75, with the minus sign first and no thousands separators.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3660-2")>  _
    Public Property Q062AB36602() As Decimal
        Get
            Return Me.q062AB36602Field
        End Get
        Set
            Me.q062AB36602Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36602Specified() As Boolean
        Get
            Return Me.q062AB36602FieldSpecified
        End Get
        Set
            Me.q062AB36602FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3660-3")>  _
    Public Property Q062AB36603() As Decimal
        Get
            Return Me.q062AB36603Field
        End Get
        Set
            Me.q062AB36603Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36603Specified() As Boolean
        Get
            Return Me.q062AB36603FieldSpecified
        End Get
        Set
            Me.q062AB36603FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3660-4")>  _
    Public Property Q062AB36604() As Decimal
        Get
            Return Me.q062AB36604Field
        End Get
        Set
            Me.q062AB36604Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36604Specified() As Boolean
        Get
            Return Me.q062AB36604FieldSpecified
        End Get
        Set
            Me.q062AB36604FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3660-5")>  _
    Public Property Q062AB36605() As Decimal
        Get
            Return Me.q062AB36605Field
        End Get
        Set
            Me.q062AB36605Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36605Specified() As Boolean
        Get
            Return Me.q062AB36605FieldSpecified
        End Get
        Set
            Me.q062AB36605FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The 3661 group starts here. Its Long at position 1 follows the same parsing rules as the
    ''' other position-1 elements: digits with an optional sign and surrounding whitespace, and no
    ''' decimal point.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3661-1")>  _
    Public Property Q062AB36611() As Long
        Get
            Return Me.q062AB36611Field
        End Get
        Set
            Me.q062AB36611Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36611Specified() As Boolean
        Get
            ' This returns whatever was last stored, either by a caller or by the serializer.
            ' Nothing resets it when the value changes.
            Return Me.q062AB36611FieldSpecified
        End Get
        Set
            Me.q062AB36611FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal carries up to 28 or 29 significant digits, so amounts with many decimal places keep
    ''' their precision through Q062A-B3661-2. Results of arithmetic done on the value may still be
    ''' rounded by the caller's own operations.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3661-2")>  _
    Public Property Q062AB36612() As Decimal
        Get
            Return Me.q062AB36612Field
        End Get
        Set
            Me.q062AB36612Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36612Specified() As Boolean
        Get
            Return Me.q062AB36612FieldSpecified
        End Get
        Set
            Me.q062AB36612FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3661-3")>  _
    Public Property Q062AB36613() As Decimal
        Get
            Return Me.q062AB36613Field
        End Get
        Set
            Me.q062AB36613Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36613Specified() As Boolean
        Get
            Return Me.q062AB36613FieldSpecified
        End Get
        Set
            Me.q062AB36613FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3661-4")>  _
    Public Property Q062AB36614() As Decimal
        Get
            Return Me.q062AB36614Field
        End Get
        Set
            Me.q062AB36614Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36614Specified() As Boolean
        Get
            Return Me.q062AB36614FieldSpecified
        End Get
        Set
            Me.q062AB36614FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3661-5")>  _
    Public Property Q062AB36615() As Decimal
        Get
            Return Me.q062AB36615Field
        End Get
        Set
            Me.q062AB36615Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36615Specified() As Boolean
        Get
            Return Me.q062AB36615FieldSpecified
        End Get
        Set
            Me.q062AB36615FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is position 1 of the 3662 group. Assigning it a Double under Option Strict Off rounds
    ''' half to even, just as a Decimal would, so 2.5 stores 2 and 3.5 stores 4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3662-1")>  _
    Public Property Q062AB36621() As Long
        Get
            Return Me.q062AB36621Field
        End Get
        Set
            ' Storing 0 here is not the same as leaving the element out. Only Q062AB36621Specified
            ' decides whether Q062A-B3662-1 appears.
            Me.q062AB36621Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36621Specified() As Boolean
        Get
            Return Me.q062AB36621FieldSpecified
        End Get
        Set
            Me.q062AB36621FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q062A-B3662-2 is parsed without thousands grouping. An input such as 1.234,56, written in a
    ''' locale that uses a comma for decimals, fails to deserialize rather than being read as a
    ''' different number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3662-2")>  _
    Public Property Q062AB36622() As Decimal
        Get
            Return Me.q062AB36622Field
        End Get
        Set
            Me.q062AB36622Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36622Specified() As Boolean
        Get
            Return Me.q062AB36622FieldSpecified
        End Get
        Set
            Me.q062AB36622FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3662-3")>  _
    Public Property Q062AB36623() As Decimal
        Get
            Return Me.q062AB36623Field
        End Get
        Set
            Me.q062AB36623Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36623Specified() As Boolean
        Get
            Return Me.q062AB36623FieldSpecified
        End Get
        Set
            Me.q062AB36623FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3662-4")>  _
    Public Property Q062AB36624() As Decimal
        Get
            Return Me.q062AB36624Field
        End Get
        Set
            Me.q062AB36624Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36624Specified() As Boolean
        Get
            Return Me.q062AB36624FieldSpecified
        End Get
        Set
            Me.q062AB36624FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3662-5")>  _
    Public Property Q062AB36625() As Decimal
        Get
            Return Me.q062AB36625Field
        End Get
        Set
            Me.q062AB36625Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36625Specified() As Boolean
        Get
            Return Me.q062AB36625FieldSpecified
        End Get
        Set
            Me.q062AB36625FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The 3663 group starts with this Long. Like the others, it has no nullable form, so absence
    ''' is reported only through Q062AB36631Specified, never through a Nothing value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3663-1")>  _
    Public Property Q062AB36631() As Long
        Get
            Return Me.q062AB36631Field
        End Get
        Set
            Me.q062AB36631Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' When writing, the serializer reads this flag before writing Q062A-B3663-1. When reading, the
    ''' serializer sets it after finding that element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36631Specified() As Boolean
        Get
            Return Me.q062AB36631FieldSpecified
        End Get
        Set
            Me.q062AB36631FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3663-2")>  _
    Public Property Q062AB36632() As Decimal
        Get
            Return Me.q062AB36632Field
        End Get
        Set
            Me.q062AB36632Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36632Specified() As Boolean
        Get
            Return Me.q062AB36632FieldSpecified
        End Get
        Set
            Me.q062AB36632FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No value is checked against the other positions in its group. For example, Q062AB36633 may
    ''' be larger or smaller than Q062AB36632, and no total across positions is enforced.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3663-3")>  _
    Public Property Q062AB36633() As Decimal
        Get
            Return Me.q062AB36633Field
        End Get
        Set
            Me.q062AB36633Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36633Specified() As Boolean
        Get
            Return Me.q062AB36633FieldSpecified
        End Get
        Set
            Me.q062AB36633FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3663-4")>  _
    Public Property Q062AB36634() As Decimal
        Get
            Return Me.q062AB36634Field
        End Get
        Set
            Me.q062AB36634Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36634Specified() As Boolean
        Get
            Return Me.q062AB36634FieldSpecified
        End Get
        Set
            Me.q062AB36634FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3663-5")>  _
    Public Property Q062AB36635() As Decimal
        Get
            Return Me.q062AB36635Field
        End Get
        Set
            Me.q062AB36635Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36635Specified() As Boolean
        Get
            Return Me.q062AB36635FieldSpecified
        End Get
        Set
            Me.q062AB36635FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is position 1 of the 3664 group. The element name Q062A-B3664-1 must appear exactly
    ''' like this in the XML, and a value with any leading zeros, such as 007, reads as 7.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3664-1")>  _
    Public Property Q062AB36641() As Long
        Get
            Return Me.q062AB36641Field
        End Get
        Set
            Me.q062AB36641Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36641Specified() As Boolean
        Get
            Return Me.q062AB36641FieldSpecified
        End Get
        Set
            Me.q062AB36641FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3664-2")>  _
    Public Property Q062AB36642() As Decimal
        Get
            ' The getter returns the stored Decimal with its scale, so a value read from 10.500
            ' keeps three decimal places when it is written back out.
            Return Me.q062AB36642Field
        End Get
        Set
            Me.q062AB36642Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Turning this flag off is a way to send a document without Q062A-B3664-2 while keeping the
    ''' number in the object for later use.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36642Specified() As Boolean
        Get
            Return Me.q062AB36642FieldSpecified
        End Get
        Set
            Me.q062AB36642FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3664-3")>  _
    Public Property Q062AB36643() As Decimal
        Get
            Return Me.q062AB36643Field
        End Get
        Set
            Me.q062AB36643Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36643Specified() As Boolean
        Get
            Return Me.q062AB36643FieldSpecified
        End Get
        Set
            Me.q062AB36643FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3664-4")>  _
    Public Property Q062AB36644() As Decimal
        Get
            Return Me.q062AB36644Field
        End Get
        Set
            Me.q062AB36644Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36644Specified() As Boolean
        Get
            Return Me.q062AB36644FieldSpecified
        End Get
        Set
            Me.q062AB36644FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3664-5")>  _
    Public Property Q062AB36645() As Decimal
        Get
            Return Me.q062AB36645Field
        End Get
        Set
            Me.q062AB36645Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36645Specified() As Boolean
        Get
            Return Me.q062AB36645FieldSpecified
        End Get
        Set
            Me.q062AB36645FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The 3665 group starts here with its Long at position 1. The rules for reading and writing it
    ''' match those of Q062AB36571.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3665-1")>  _
    Public Property Q062AB36651() As Long
        Get
            Return Me.q062AB36651Field
        End Get
        Set
            Me.q062AB36651Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' A caller that sets Q062AB36651 from optional input should set this flag from whether the
    ''' input was present, not from whether the number is nonzero. Otherwise a real value of 0 would
    ''' be dropped.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36651Specified() As Boolean
        Get
            Return Me.q062AB36651FieldSpecified
        End Get
        Set
            Me.q062AB36651FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3665-2")>  _
    Public Property Q062AB36652() As Decimal
        Get
            Return Me.q062AB36652Field
        End Get
        Set
            Me.q062AB36652Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36652Specified() As Boolean
        Get
            Return Me.q062AB36652FieldSpecified
        End Get
        Set
            Me.q062AB36652FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3665-3")>  _
    Public Property Q062AB36653() As Decimal
        Get
            Return Me.q062AB36653Field
        End Get
        Set
            Me.q062AB36653Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36653Specified() As Boolean
        Get
            Return Me.q062AB36653FieldSpecified
        End Get
        Set
            Me.q062AB36653FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q062A-B3665-4 is written only when Q062AB36654Specified is True, whatever Q062AB36654 holds.
    ''' A stored 99.99 with the flag False is not sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3665-4")>  _
    Public Property Q062AB36654() As Decimal
        Get
            Return Me.q062AB36654Field
        End Get
        Set
            Me.q062AB36654Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36654Specified() As Boolean
        Get
            Return Me.q062AB36654FieldSpecified
        End Get
        Set
            Me.q062AB36654FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3665-5")>  _
    Public Property Q062AB36655() As Decimal
        Get
            Return Me.q062AB36655Field
        End Get
        Set
            Me.q062AB36655Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36655Specified() As Boolean
        Get
            Return Me.q062AB36655FieldSpecified
        End Get
        Set
            Me.q062AB36655FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is position 1 of the 3666 group. Because Option Strict is Off, assigning a String such
    ''' as "12" converts it to 12 at run time, and a String such as "12.5" rounds half to even to
    ''' 12.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3666-1")>  _
    Public Property Q062AB36661() As Long
        Get
            Return Me.q062AB36661Field
        End Get
        Set
            Me.q062AB36661Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36661Specified() As Boolean
        Get
            ' A False result means either that the element was absent on read or that no caller
            ' turned the flag on. The property itself records no other state.
            Return Me.q062AB36661FieldSpecified
        End Get
        Set
            Me.q062AB36661FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3666-2")>  _
    Public Property Q062AB36662() As Decimal
        Get
            Return Me.q062AB36662Field
        End Get
        Set
            Me.q062AB36662Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36662Specified() As Boolean
        Get
            Return Me.q062AB36662FieldSpecified
        End Get
        Set
            Me.q062AB36662FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' For Q062A-B3666-3 the serializer reads a plain decimal with an optional minus sign. A value
    ''' such as .5 with no digit before the point is accepted and read as 0.5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3666-3")>  _
    Public Property Q062AB36663() As Decimal
        Get
            Return Me.q062AB36663Field
        End Get
        Set
            Me.q062AB36663Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36663Specified() As Boolean
        Get
            Return Me.q062AB36663FieldSpecified
        End Get
        Set
            Me.q062AB36663FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3666-4")>  _
    Public Property Q062AB36664() As Decimal
        Get
            Return Me.q062AB36664Field
        End Get
        Set
            Me.q062AB36664Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36664Specified() As Boolean
        Get
            Return Me.q062AB36664FieldSpecified
        End Get
        Set
            Me.q062AB36664FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3666-5")>  _
    Public Property Q062AB36665() As Decimal
        Get
            Return Me.q062AB36665Field
        End Get
        Set
            Me.q062AB36665Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36665Specified() As Boolean
        Get
            Return Me.q062AB36665FieldSpecified
        End Get
        Set
            Me.q062AB36665FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The 3667 group starts here. Its Long at position 1 and its four Decimals behave like those
    ''' of every earlier group, each paired with its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3667-1")>  _
    Public Property Q062AB36671() As Long
        Get
            Return Me.q062AB36671Field
        End Get
        Set
            Me.q062AB36671Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Deserializing into an existing instance changes only the elements that appear in the input.
    ''' Flags for missing elements keep their earlier values, so an object that is reused can carry
    ''' over stale True flags.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36671Specified() As Boolean
        Get
            Return Me.q062AB36671FieldSpecified
        End Get
        Set
            Me.q062AB36671FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3667-2")>  _
    Public Property Q062AB36672() As Decimal
        Get
            Return Me.q062AB36672Field
        End Get
        Set
            Me.q062AB36672Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36672Specified() As Boolean
        Get
            Return Me.q062AB36672FieldSpecified
        End Get
        Set
            Me.q062AB36672FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3667-3")>  _
    Public Property Q062AB36673() As Decimal
        Get
            Return Me.q062AB36673Field
        End Get
        Set
            Me.q062AB36673Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36673Specified() As Boolean
        Get
            Return Me.q062AB36673FieldSpecified
        End Get
        Set
            Me.q062AB36673FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3667-4")>  _
    Public Property Q062AB36674() As Decimal
        Get
            Return Me.q062AB36674Field
        End Get
        Set
            Me.q062AB36674Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36674Specified() As Boolean
        Get
            Return Me.q062AB36674FieldSpecified
        End Get
        Set
            Me.q062AB36674FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q062A-B3667-5 is the last Decimal in its group. Values stored here are neither summed with
    ''' nor compared against the other positions by this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3667-5")>  _
    Public Property Q062AB36675() As Decimal
        Get
            Return Me.q062AB36675Field
        End Get
        Set
            Me.q062AB36675Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36675Specified() As Boolean
        Get
            Return Me.q062AB36675FieldSpecified
        End Get
        Set
            Me.q062AB36675FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is position 1 of the 3668 group. As a Long, it cannot hold a fraction, so a source
    ''' amount like 12.75 must be converted or rounded by the caller before it is assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3668-1")>  _
    Public Property Q062AB36681() As Long
        Get
            Return Me.q062AB36681Field
        End Get
        Set
            Me.q062AB36681Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36681Specified() As Boolean
        Get
            Return Me.q062AB36681FieldSpecified
        End Get
        Set
            Me.q062AB36681FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3668-2")>  _
    Public Property Q062AB36682() As Decimal
        Get
            Return Me.q062AB36682Field
        End Get
        Set
            Me.q062AB36682Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Example: if a document has Q062A-B3668-2 with content 3.10, reading it gives Q062AB36682 =
    ''' 3.10 and this flag True. Writing it back reproduces 3.10 with its trailing zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36682Specified() As Boolean
        Get
            Return Me.q062AB36682FieldSpecified
        End Get
        Set
            Me.q062AB36682FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3668-3")>  _
    Public Property Q062AB36683() As Decimal
        Get
            Return Me.q062AB36683Field
        End Get
        Set
            Me.q062AB36683Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36683Specified() As Boolean
        Get
            Return Me.q062AB36683FieldSpecified
        End Get
        Set
            Me.q062AB36683FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3668-4")>  _
    Public Property Q062AB36684() As Decimal
        Get
            Return Me.q062AB36684Field
        End Get
        Set
            Me.q062AB36684Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36684Specified() As Boolean
        Get
            Return Me.q062AB36684FieldSpecified
        End Get
        Set
            Me.q062AB36684FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3668-5")>  _
    Public Property Q062AB36685() As Decimal
        Get
            Return Me.q062AB36685Field
        End Get
        Set
            Me.q062AB36685Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36685Specified() As Boolean
        Get
            Return Me.q062AB36685FieldSpecified
        End Get
        Set
            Me.q062AB36685FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The 3669 group starts here with a Long at position 1. Content like 1e2 is rejected on read,
    ''' because integer parsing allows no exponent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3669-1")>  _
    Public Property Q062AB36691() As Long
        Get
            ' The getter returns 0 both for a read element that contained 0 and for an element
            ' that was never present. Only Q062AB36691Specified tells the two apart.
            Return Me.q062AB36691Field
        End Get
        Set
            Me.q062AB36691Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36691Specified() As Boolean
        Get
            Return Me.q062AB36691FieldSpecified
        End Get
        Set
            Me.q062AB36691FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3669-2")>  _
    Public Property Q062AB36692() As Decimal
        Get
            Return Me.q062AB36692Field
        End Get
        Set
            Me.q062AB36692Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36692Specified() As Boolean
        Get
            Return Me.q062AB36692FieldSpecified
        End Get
        Set
            Me.q062AB36692FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3669-3")>  _
    Public Property Q062AB36693() As Decimal
        Get
            Return Me.q062AB36693Field
        End Get
        Set
            Me.q062AB36693Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36693Specified() As Boolean
        Get
            Return Me.q062AB36693FieldSpecified
        End Get
        Set
            Me.q062AB36693FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The setter copies the Decimal into its field as it is, with no rounding to a fixed number of
    ''' decimal places. Any rounding that a consumer requires has to happen before this assignment.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3669-4")>  _
    Public Property Q062AB36694() As Decimal
        Get
            Return Me.q062AB36694Field
        End Get
        Set
            Me.q062AB36694Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36694Specified() As Boolean
        Get
            Return Me.q062AB36694FieldSpecified
        End Get
        Set
            Me.q062AB36694FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3669-5")>  _
    Public Property Q062AB36695() As Decimal
        Get
            Return Me.q062AB36695Field
        End Get
        Set
            Me.q062AB36695Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36695Specified() As Boolean
        Get
            Return Me.q062AB36695FieldSpecified
        End Get
        Set
            Me.q062AB36695FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is position 1 of the 3670 group, the last group with all five positions.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3670-1")>  _
    Public Property Q062AB36701() As Long
        Get
            Return Me.q062AB36701Field
        End Get
        Set
            Me.q062AB36701Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36701Specified() As Boolean
        Get
            Return Me.q062AB36701FieldSpecified
        End Get
        Set
            ' If this flag is set True while Q062AB36701 still holds its default, the next
            ' serialization writes Q062A-B3670-1 with content 0.
            Me.q062AB36701FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3670-2")>  _
    Public Property Q062AB36702() As Decimal
        Get
            Return Me.q062AB36702Field
        End Get
        Set
            Me.q062AB36702Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36702Specified() As Boolean
        Get
            Return Me.q062AB36702FieldSpecified
        End Get
        Set
            Me.q062AB36702FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3670-3")>  _
    Public Property Q062AB36703() As Decimal
        Get
            Return Me.q062AB36703Field
        End Get
        Set
            Me.q062AB36703Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36703Specified() As Boolean
        Get
            Return Me.q062AB36703FieldSpecified
        End Get
        Set
            Me.q062AB36703FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3670-4")>  _
    Public Property Q062AB36704() As Decimal
        Get
            Return Me.q062AB36704Field
        End Get
        Set
            Me.q062AB36704Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36704Specified() As Boolean
        Get
            Return Me.q062AB36704FieldSpecified
        End Get
        Set
            Me.q062AB36704FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q062A-B3670-5 closes the 3670 group. Its flag, Q062AB36705Specified, works independently of
    ''' the four other flags in the group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3670-5")>  _
    Public Property Q062AB36705() As Decimal
        Get
            Return Me.q062AB36705Field
        End Get
        Set
            Me.q062AB36705Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36705Specified() As Boolean
        Get
            Return Me.q062AB36705FieldSpecified
        End Get
        Set
            Me.q062AB36705FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The 3671 group has positions 1 to 3 only. There are no members for Q062A-B3671-4 or
    ''' Q062A-B3671-5, so code that steps through five positions per group must stop at three here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3671-1")>  _
    Public Property Q062AB36711() As Long
        Get
            Return Me.q062AB36711Field
        End Get
        Set
            ' Like every setter here, this one replaces the stored Long and leaves
            ' Q062AB36711Specified alone.
            Me.q062AB36711Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36711Specified() As Boolean
        Get
            Return Me.q062AB36711FieldSpecified
        End Get
        Set
            Me.q062AB36711FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An element named Q062A-B3671-4 in the input has no property to map to, so the serializer
    ''' treats it as unknown and does not store it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3671-2")>  _
    Public Property Q062AB36712() As Decimal
        Get
            Return Me.q062AB36712Field
        End Get
        Set
            Me.q062AB36712Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36712Specified() As Boolean
        Get
            Return Me.q062AB36712FieldSpecified
        End Get
        Set
            Me.q062AB36712FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q062AB36713 is the final value property. A Decimal assigned here is kept exactly and written
    ''' with invariant formatting when its flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3671-3")>  _
    Public Property Q062AB36713() As Decimal
        Get
            Return Me.q062AB36713Field
        End Get
        Set
            Me.q062AB36713Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last flag. Like the others, it is ignored as an element of its own and is only
    ''' consulted by name for Q062A-B3671-3.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q062AB36713Specified() As Boolean
        Get
            Return Me.q062AB36713FieldSpecified
        End Get
        Set
            Me.q062AB36713FieldSpecified = value
        End Set
    End Property
    
End Class
