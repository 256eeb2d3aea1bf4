' Maps part of AnexoCType's state to and from XML through System.Xml.Serialization.XmlSerializer,
' and each value property reads and writes one backing field under the hyphenated element name
' given in its attribute. Most Decimal and Boolean properties have an XmlIgnore'd companion whose
' name adds "Specified". By naming convention the serializer reads that companion to decide
' whether to write the element, and sets it to True when the element is read. String properties
' have no companion: a value of Nothing keeps their element out of the output. Assigning a value
' and setting its companion are separate calls, so a caller that fills in a number must also set
' the companion to True for the number to be written.
Imports System.Xml.Serialization

Partial Public Class AnexoCType

    ''' <summary>
    ''' The attribute supplies the element name because hyphens cannot appear in a VB identifier.
    ''' Renaming the property leaves the XML unchanged, but editing this string changes which
    ''' documents are written and which elements are bound on reading. As an example, a value of
    ''' 1234.50 with its companion set to True is written as
    ''' &lt;Q07-0734-Nota34-C0721-2&gt;1234.50&lt;/Q07-0734-Nota34-C0721-2&gt;, with a period as the
    ''' decimal separator whatever the thread culture.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0721-2")>
    Public Property Q070734Nota34C07212() As Decimal
        Get
            ' The getter returns the stored field whatever the companion flag holds. After reading
            ' a document that lacks this element, it gives 0, the Decimal default, which looks the
            ' same as an explicit 0. Only Q070734Nota34C07212Specified tells the two apart.
            Return Me.q070734Nota34C07212Field
        End Get
        Set(ByVal value As Decimal)
            ' The setter stores the value as given, with no range, sign or scale check, so -5.25
            ' or 0.000001 is kept unchanged. It does not change the companion flag, which a caller
            ' must set on its own.
            Me.q070734Nota34C07212Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer links it to
    ''' Q070734Nota34C07212 only by this exact name with "Specified" appended. If either name is
    ''' renamed without the other, the link is lost and the flag no longer controls whether the
    ''' element is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07212Specified() As Boolean
        Get
            ' A fresh instance holds False here, so the matching element is left out of serialized
            ' output until a caller sets True. This is true even if the value has been given a
            ' non-zero number.
            Return Me.q070734Nota34C07212FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' During deserialization the serializer assigns True here when it meets the element.
            ' If the element is absent, nothing is assigned, so the flag keeps whatever the target
            ' instance held before the read.
            Me.q070734Nota34C07212FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The -2, -3 and -4 suffixes under C0721 are separate elements, each with its own field and
    ''' companion. Setting this value or its flag leaves the neighbouring elements untouched, so
    ''' each one is switched on separately.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0721-3")>
    Public Property Q070734Nota34C07213() As Decimal
        Get
            Return Me.q070734Nota34C07213Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07213Field = value
        End Set
    End Property

    ''' <summary>
    ''' Works like the other companions. A sequence such as setting Q070734Nota34C07213 to 7 and
    ''' this flag to True writes one element, and a later set of this flag to False drops the
    ''' element again while the field still holds 7.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07213Specified() As Boolean
        Get
            Return Me.q070734Nota34C07213FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07213FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' On reading, the text must be in xs:decimal form. "15.75" binds as 15.75, while "15,75" or
    ''' "1.5E1" is rejected, and the serializer reports the failure as an InvalidOperationException
    ''' for the whole document.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0721-4")>
    Public Property Q070734Nota34C07214() As Decimal
        Get
            Return Me.q070734Nota34C07214Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07214Field = value
        End Set
    End Property

    ''' <summary>
    ''' Follows the same naming rule: the flag name is the value property's name plus "Specified".
    ''' It must keep the same spelling if the value property is ever renamed.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07214Specified() As Boolean
        Get
            Return Me.q070734Nota34C07214FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07214FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C0722 begins its run at suffix -1, unlike the C0721 run above, which starts at -2. Each
    ''' suffix maps to its own element name, taken literally from this attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0722-1")>
    Public Property Q070734Nota34C07221() As Decimal
        Get
            Return Me.q070734Nota34C07221Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07221Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07221Specified() As Boolean
        Get
            Return Me.q070734Nota34C07221FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07221FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal keeps the scale it was given, so 10.50 is written as "10.50" and 10.5 as "10.5".
    ''' Reading either string back restores that same scale.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0722-2")>
    Public Property Q070734Nota34C07222() As Decimal
        Get
            Return Me.q070734Nota34C07222Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07222Field = value
        End Set
    End Property

    ''' <summary>
    ''' A value is written only when this flag is True. A caller that copies values between
    ''' instances must therefore copy the flag too, or a copied element silently disappears from the
    ''' output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07222Specified() As Boolean
        Get
            Return Me.q070734Nota34C07222FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07222FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A value too large for Decimal, beyond about 7.9E28 in magnitude, cannot be read into this
    ''' field. The element text then causes the whole deserialization to fail rather than being
    ''' clipped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0722-3")>
    Public Property Q070734Nota34C07223() As Decimal
        Get
            Return Me.q070734Nota34C07223Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07223Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07223Specified() As Boolean
        Get
            Return Me.q070734Nota34C07223FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07223FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The text for this value has no thousands separators on reading or writing. A document
    ''' holding "1,234.00" fails to bind here instead of giving 1234.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0722-4")>
    Public Property Q070734Nota34C07224() As Decimal
        Get
            Return Me.q070734Nota34C07224Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07224Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07224Specified() As Boolean
        Get
            Return Me.q070734Nota34C07224FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07224FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C0723 repeats the four-suffix layout of C0722: elements -1 through -4, each backed by its
    ''' own field and companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0723-1")>
    Public Property Q070734Nota34C07231() As Decimal
        Get
            Return Me.q070734Nota34C07231Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07231Field = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this to True while the value is still 0 writes an explicit zero element,
    ''' &lt;Q07-0734-Nota34-C0723-1&gt;0&lt;/Q07-0734-Nota34-C0723-1&gt;, which is different from
    ''' leaving the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07231Specified() As Boolean
        Get
            Return Me.q070734Nota34C07231FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07231FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0723-2")>
    Public Property Q070734Nota34C07232() As Decimal
        Get
            Return Me.q070734Nota34C07232Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07232Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07232Specified() As Boolean
        Get
            Return Me.q070734Nota34C07232FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07232FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Negative numbers are written with a leading minus, so -300.5 becomes "-300.5", and such text
    ''' is accepted on reading. Nothing in the property restricts the sign.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0723-3")>
    Public Property Q070734Nota34C07233() As Decimal
        Get
            Return Me.q070734Nota34C07233Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07233Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07233Specified() As Boolean
        Get
            Return Me.q070734Nota34C07233FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07233FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Leading and trailing white space around the number is tolerated when reading. For example, "
    ''' 42 " inside the element binds as 42.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0723-4")>
    Public Property Q070734Nota34C07234() As Decimal
        Get
            Return Me.q070734Nota34C07234Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07234Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07234Specified() As Boolean
        Get
            Return Me.q070734Nota34C07234FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07234FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The C0724 run starts again at suffix -1. The attribute strings, not the property names, fix
    ''' the element names expected in documents.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0724-1")>
    Public Property Q070734Nota34C07241() As Decimal
        Get
            Return Me.q070734Nota34C07241Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07241Field = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer checks this flag at write time only. Changing it after serialization has no
    ''' effect on XML already produced.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07241Specified() As Boolean
        Get
            Return Me.q070734Nota34C07241FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07241FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0724-2")>
    Public Property Q070734Nota34C07242() As Decimal
        Get
            Return Me.q070734Nota34C07242Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07242Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07242Specified() As Boolean
        Get
            Return Me.q070734Nota34C07242FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07242FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The getter and setter touch only this property's field, so no other member's value or flag
    ''' changes when this one is assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0724-3")>
    Public Property Q070734Nota34C07243() As Decimal
        Get
            Return Me.q070734Nota34C07243Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07243Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07243Specified() As Boolean
        Get
            Return Me.q070734Nota34C07243FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07243FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Element text such as "abc" or an empty element does not parse as a Decimal, so reading fails
    ''' for the whole document rather than leaving 0 here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0724-4")>
    Public Property Q070734Nota34C07244() As Decimal
        Get
            Return Me.q070734Nota34C07244Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07244Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07244Specified() As Boolean
        Get
            Return Me.q070734Nota34C07244FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07244FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C0725 follows the same pattern of four suffixed elements. Each element name is matched
    ''' exactly and case-sensitively on reading, so "q07-0734-nota34-c0725-1" would not bind here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0725-1")>
    Public Property Q070734Nota34C07251() As Decimal
        Get
            Return Me.q070734Nota34C07251Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07251Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07251Specified() As Boolean
        Get
            Return Me.q070734Nota34C07251FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07251FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0725-2")>
    Public Property Q070734Nota34C07252() As Decimal
        Get
            Return Me.q070734Nota34C07252Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07252Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07252Specified() As Boolean
        Get
            Return Me.q070734Nota34C07252FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07252FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A value such as 0.1 is held exactly as one tenth, because Decimal is base-ten. It is written
    ''' back as "0.1" with no binary rounding noise.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0725-3")>
    Public Property Q070734Nota34C07253() As Decimal
        Get
            Return Me.q070734Nota34C07253Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07253Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07253Specified() As Boolean
        Get
            Return Me.q070734Nota34C07253FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07253FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Leaving this value's companion False while setting the others in the C0725 run writes only
    ''' the flagged elements. The gap in the output is expected, not an error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0725-4")>
    Public Property Q070734Nota34C07254() As Decimal
        Get
            Return Me.q070734Nota34C07254Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07254Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07254Specified() As Boolean
        Get
            Return Me.q070734Nota34C07254FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07254FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C0726 again has elements -1 through -4, each read and written independently through its own
    ''' field and companion.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0726-1")>
    Public Property Q070734Nota34C07261() As Decimal
        Get
            Return Me.q070734Nota34C07261Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07261Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07261Specified() As Boolean
        Get
            Return Me.q070734Nota34C07261FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07261FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A document that repeats this element gives no error for the repetition here. The value read
    ''' later overwrites the earlier one in the same field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0726-2")>
    Public Property Q070734Nota34C07262() As Decimal
        Get
            Return Me.q070734Nota34C07262Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07262Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07262Specified() As Boolean
        Get
            Return Me.q070734Nota34C07262FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07262FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0726-3")>
    Public Property Q070734Nota34C07263() As Decimal
        Get
            Return Me.q070734Nota34C07263Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07263Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07263Specified() As Boolean
        Get
            Return Me.q070734Nota34C07263FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07263FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The setter accepts any Decimal, and the getter returns it unchanged. No rounding to a fixed
    ''' number of decimal places takes place in these members.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0726-4")>
    Public Property Q070734Nota34C07264() As Decimal
        Get
            Return Me.q070734Nota34C07264Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07264Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07264Specified() As Boolean
        Get
            Return Me.q070734Nota34C07264FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07264FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C0727 continues the four-suffix layout, with each element controlled by its own companion.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0727-1")>
    Public Property Q070734Nota34C07271() As Decimal
        Get
            Return Me.q070734Nota34C07271Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07271Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07271Specified() As Boolean
        Get
            Return Me.q070734Nota34C07271FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07271FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0727-2")>
    Public Property Q070734Nota34C07272() As Decimal
        Get
            Return Me.q070734Nota34C07272Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07272Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07272Specified() As Boolean
        Get
            Return Me.q070734Nota34C07272FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07272FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' After deserialization, check Q070734Nota34C07273Specified before trusting this value. A 0
    ''' read back may simply mean the element was absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0727-3")>
    Public Property Q070734Nota34C07273() As Decimal
        Get
            Return Me.q070734Nota34C07273Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07273Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07273Specified() As Boolean
        Get
            Return Me.q070734Nota34C07273FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07273FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like every Decimal value in the run, this one is written from its field only when its
    ''' matching flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0727-4")>
    Public Property Q070734Nota34C07274() As Decimal
        Get
            Return Me.q070734Nota34C07274Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07274Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07274Specified() As Boolean
        Get
            Return Me.q070734Nota34C07274FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07274FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The C0728 run starts at suffix -1 and, like the runs before it, maps each suffix to a
    ''' distinct element name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0728-1")>
    Public Property Q070734Nota34C07281() As Decimal
        Get
            Return Me.q070734Nota34C07281Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07281Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07281Specified() As Boolean
        Get
            Return Me.q070734Nota34C07281FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07281FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0728-2")>
    Public Property Q070734Nota34C07282() As Decimal
        Get
            Return Me.q070734Nota34C07282Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07282Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07282Specified() As Boolean
        Get
            Return Me.q070734Nota34C07282FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07282FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A value of 2.500 keeps three decimal places when written. Code that compares serialized text
    ''' should expect "2.500", not "2.5".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0728-3")>
    Public Property Q070734Nota34C07283() As Decimal
        Get
            Return Me.q070734Nota34C07283Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07283Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07283Specified() As Boolean
        Get
            Return Me.q070734Nota34C07283FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07283FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this value without touching its companion leaves the element out of the XML while
    ''' the getter still returns the new number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0728-4")>
    Public Property Q070734Nota34C07284() As Decimal
        Get
            Return Me.q070734Nota34C07284Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07284Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07284Specified() As Boolean
        Get
            Return Me.q070734Nota34C07284FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07284FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C0729 holds four more independent elements, -1 to -4, mapped by the literal names in these
    ''' attributes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0729-1")>
    Public Property Q070734Nota34C07291() As Decimal
        Get
            Return Me.q070734Nota34C07291Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07291Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07291Specified() As Boolean
        Get
            Return Me.q070734Nota34C07291FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07291FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0729-2")>
    Public Property Q070734Nota34C07292() As Decimal
        Get
            Return Me.q070734Nota34C07292Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07292Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07292Specified() As Boolean
        Get
            Return Me.q070734Nota34C07292FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07292FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Culture settings of the running thread do not affect this element. The serializer writes and
    ''' reads it with a period as the separator, so 3.14 appears as "3.14" everywhere.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0729-3")>
    Public Property Q070734Nota34C07293() As Decimal
        Get
            Return Me.q070734Nota34C07293Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07293Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07293Specified() As Boolean
        Get
            Return Me.q070734Nota34C07293FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07293FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The last member of the C0729 run. Its field and companion behave like the rest, with no link
    ''' between them and the earlier suffixes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0729-4")>
    Public Property Q070734Nota34C07294() As Decimal
        Get
            Return Me.q070734Nota34C07294Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07294Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07294Specified() As Boolean
        Get
            Return Me.q070734Nota34C07294FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07294FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C0730 is the final four-suffix run under Nota34. After it comes the Nota34 text element,
    ''' which has no companion.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0730-1")>
    Public Property Q070734Nota34C07301() As Decimal
        Get
            Return Me.q070734Nota34C07301Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07301Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07301Specified() As Boolean
        Get
            Return Me.q070734Nota34C07301FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07301FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0730-2")>
    Public Property Q070734Nota34C07302() As Decimal
        Get
            Return Me.q070734Nota34C07302Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07302Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07302Specified() As Boolean
        Get
            Return Me.q070734Nota34C07302FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07302FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading this element when its text is "-0" binds a zero value. The companion still becomes
    ''' True because the element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0730-3")>
    Public Property Q070734Nota34C07303() As Decimal
        Get
            Return Me.q070734Nota34C07303Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07303Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07303Specified() As Boolean
        Get
            Return Me.q070734Nota34C07303FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07303FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The last Decimal under Nota34. Its element is written only when Q070734Nota34C07304Specified
    ''' is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-C0730-4")>
    Public Property Q070734Nota34C07304() As Decimal
        Get
            Return Me.q070734Nota34C07304Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070734Nota34C07304Field = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other flags, it defaults to False on a new instance and is set to True by the
    ''' serializer only when the matching element is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070734Nota34C07304Specified() As Boolean
        Get
            Return Me.q070734Nota34C07304FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070734Nota34C07304FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A String property needs no companion flag. The serializer leaves the element out when the
    ''' field is Nothing. An empty string writes an empty element and reads back as "", so Nothing
    ''' and "" are not the same in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0734-Nota34-comentario")>
    Public Property Q070734Nota34comentario() As String
        Get
            ' The getter returns exactly what was stored, so it returns Nothing after reading a
            ' document without this element.
            Return Me.q070734Nota34comentarioField
        End Get
        Set(ByVal value As String)
            ' Characters such as < and & in the value are escaped when written and restored when
            ' read. The setter itself stores the string without trimming or length checks.
            Me.q070734Nota34comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' The Boolean is written as "true" or "false". On reading, only "true", "false", "1" and "0"
    ''' are accepted, with surrounding white space allowed, so "True" or "yes" makes the read fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0735-Nota35-indicador")>
    Public Property Q070735Nota35indicador() As Boolean
        Get
            ' A False here can mean either an explicit "false" element or no element at all.
            ' Q070735Nota35indicadorSpecified separates the two cases.
            Return Me.q070735Nota35indicadorField
        End Get
        Set(ByVal value As Boolean)
            ' The setter does not set the companion. Setting this to False and its flag to True
            ' writes <Q07-0735-Nota35-indicador>false</Q07-0735-Nota35-indicador>, while leaving
            ' the flag False writes nothing for this element.
            Me.q070735Nota35indicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with the Boolean value by the name-plus-"Specified" rule, just as the Decimal
    ''' companions do.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070735Nota35indicadorSpecified() As Boolean
        Get
            Return Me.q070735Nota35indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070735Nota35indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Like the Nota34 text element, it is omitted only when Nothing, with no companion involved.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0735-Nota35-comentario")>
    Public Property Q070735Nota35comentario() As String
        Get
            Return Me.q070735Nota35comentarioField
        End Get
        Set(ByVal value As String)
            Me.q070735Nota35comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' The Nota36 Boolean uses the same literal true/false/1/0 parsing on reading as the Nota35
    ''' one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0736-Nota36-indicador")>
    Public Property Q070736Nota36indicador() As Boolean
        Get
            Return Me.q070736Nota36indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q070736Nota36indicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to False, so the Nota36 Boolean is not written until this is set to True, even when
    ''' the value itself is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070736Nota36indicadorSpecified() As Boolean
        Get
            Return Me.q070736Nota36indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070736Nota36indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Stored and returned unchanged. An empty string here still produces an element in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0736-Nota36-comentario")>
    Public Property Q070736Nota36comentario() As String
        Get
            Return Me.q070736Nota36comentarioField
        End Get
        Set(ByVal value As String)
            Me.q070736Nota36comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Nota37 starts with a Boolean like the other groups, then adds numeric elements before its
    ''' text element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0737-Nota37-indicador")>
    Public Property Q070737Nota37indicador() As Boolean
        Get
            Return Me.q070737Nota37indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q070737Nota37indicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' Controls only the Nota37 Boolean element. The numeric elements that follow each have their
    ''' own companions.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070737Nota37indicadorSpecified() As Boolean
        Get
            Return Me.q070737Nota37indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070737Nota37indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Under Nota37 the numeric runs C0731 to C0736 have only suffixes -1 and -2, unlike the
    ''' four-suffix runs under Nota34.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0737-Nota37-C0731-1")>
    Public Property Q070737Nota37C07311() As Decimal
        Get
            Return Me.q070737Nota37C07311Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070737Nota37C07311Field = value
        End Set
    End Property

    ''' <summary>
    ''' The Nota37 numeric companions follow the Nota34 rule: True writes the element, and False
    ''' leaves it out whatever the value is.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070737Nota37C07311Specified() As Boolean
        Get
            Return Me.q070737Nota37C07311FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070737Nota37C07311FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0737-Nota37-C0731-2")>
    Public Property Q070737Nota37C07312() As Decimal
        Get
            Return Me.q070737Nota37C07312Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070737Nota37C07312Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070737Nota37C07312Specified() As Boolean
        Get
            Return Me.q070737Nota37C07312FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070737Nota37C07312FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C0732 has two elements, -1 and -2, each mapped by its literal attribute string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0737-Nota37-C0732-1")>
    Public Property Q070737Nota37C07321() As Decimal
        Get
            Return Me.q070737Nota37C07321Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070737Nota37C07321Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070737Nota37C07321Specified() As Boolean
        Get
            Return Me.q070737Nota37C07321FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070737Nota37C07321FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0737-Nota37-C0732-2")>
    Public Property Q070737Nota37C07322() As Decimal
        Get
            Return Me.q070737Nota37C07322Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070737Nota37C07322Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070737Nota37C07322Specified() As Boolean
        Get
            Return Me.q070737Nota37C07322FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070737Nota37C07322FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' As an example, 99.99 with its companion True is written as "99.99", and the text "99.990" in
    ''' a document reads back as 99.990.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0737-Nota37-C0733-1")>
    Public Property Q070737Nota37C07331() As Decimal
        Get
            Return Me.q070737Nota37C07331Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070737Nota37C07331Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070737Nota37C07331Specified() As Boolean
        Get
            Return Me.q070737Nota37C07331FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070737Nota37C07331FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0737-Nota37-C0733-2")>
    Public Property Q070737Nota37C07332() As Decimal
        Get
            Return Me.q070737Nota37C07332Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070737Nota37C07332Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070737Nota37C07332Specified() As Boolean
        Get
            Return Me.q070737Nota37C07332FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070737Nota37C07332FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C0734's first element. Its field is separate from C0734-2, so setting one leaves the other
    ''' at its own value and flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0737-Nota37-C0734-1")>
    Public Property Q070737Nota37C07341() As Decimal
        Get
            Return Me.q070737Nota37C07341Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070737Nota37C07341Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070737Nota37C07341Specified() As Boolean
        Get
            Return Me.q070737Nota37C07341FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070737Nota37C07341FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0737-Nota37-C0734-2")>
    Public Property Q070737Nota37C07342() As Decimal
        Get
            Return Me.q070737Nota37C07342Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070737Nota37C07342Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070737Nota37C07342Specified() As Boolean
        Get
            Return Me.q070737Nota37C07342FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070737Nota37C07342FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reading text with exponent notation such as "5E2" fails for this Decimal, as it does for
    ''' every Decimal element here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0737-Nota37-C0735-1")>
    Public Property Q070737Nota37C07351() As Decimal
        Get
            Return Me.q070737Nota37C07351Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070737Nota37C07351Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070737Nota37C07351Specified() As Boolean
        Get
            Return Me.q070737Nota37C07351FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070737Nota37C07351FieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Q07-0737-Nota37-C0735-2")>
    Public Property Q070737Nota37C07352() As Decimal
        Get
            Return Me.q070737Nota37C07352Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070737Nota37C07352Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070737Nota37C07352Specified() As Boolean
        Get
            Return Me.q070737Nota37C07352FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070737Nota37C07352FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' C0736 is the last two-element run under Nota37. Its values are read and written
    ''' independently of the runs above.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0737-Nota37-C0736-1")>
    Public Property Q070737Nota37C07361() As Decimal
        Get
            Return Me.q070737Nota37C07361Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070737Nota37C07361Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070737Nota37C07361Specified() As Boolean
        Get
            Return Me.q070737Nota37C07361FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070737Nota37C07361FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The final Nota37 numeric element. Like the others, it stays out of the XML while its
    ''' companion is False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0737-Nota37-C0736-2")>
    Public Property Q070737Nota37C07362() As Decimal
        Get
            Return Me.q070737Nota37C07362Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070737Nota37C07362Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070737Nota37C07362Specified() As Boolean
        Get
            Return Me.q070737Nota37C07362FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070737Nota37C07362FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The Nota37 text element follows the String rule: Nothing omits it, and any other value,
    ''' including "", is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0737-Nota37-comentario")>
    Public Property Q070737Nota37comentario() As String
        Get
            Return Me.q070737Nota37comentarioField
        End Get
        Set(ByVal value As String)
            Me.q070737Nota37comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Nota38 has only a Boolean and a text element. The Boolean is written only when its companion
    ''' is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0738-Nota38-indicador")>
    Public Property Q070738Nota38indicador() As Boolean
        Get
            Return Me.q070738Nota38indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q070738Nota38indicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' Set to True by the serializer when the Nota38 Boolean element is read. Otherwise it keeps
    ''' the instance's prior value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070738Nota38indicadorSpecified() As Boolean
        Get
            Return Me.q070738Nota38indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070738Nota38indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Omitted from the output only when Nothing. There is no flag to set for this element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0738-Nota38-comentario")>
    Public Property Q070738Nota38comentario() As String
        Get
            Return Me.q070738Nota38comentarioField
        End Get
        Set(ByVal value As String)
            Me.q070738Nota38comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Nota39 mirrors Nota38: a Boolean with a companion, then a text element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0739-Nota39-indicador")>
    Public Property Q070739Nota39indicador() As Boolean
        Get
            Return Me.q070739Nota39indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q070739Nota39indicadorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070739Nota39indicadorSpecified() As Boolean
        Get
            Return Me.q070739Nota39indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070739Nota39indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Its value comes back exactly as stored, including leading or trailing spaces the caller put
    ''' in.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0739-Nota39-comentario")>
    Public Property Q070739Nota39comentario() As String
        Get
            Return Me.q070739Nota39comentarioField
        End Get
        Set(ByVal value As String)
            Me.q070739Nota39comentarioField = value
        End Set
    End Property

    ''' <summary>
    ''' Nota40 starts with a Boolean and then has three numeric elements, C0737-1 to C0737-3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-indicador")>
    Public Property Q070740Nota40indicador() As Boolean
        Get
            Return Me.q070740Nota40indicadorField
        End Get
        Set(ByVal value As Boolean)
            Me.q070740Nota40indicadorField = value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to False. The Nota40 Boolean element is written only after a caller sets this to
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40indicadorSpecified() As Boolean
        Get
            Return Me.q070740Nota40indicadorFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070740Nota40indicadorFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The first Nota40 numeric element. Its companion must be True for the value to be written, as
    ''' for the Nota34 and Nota37 numbers.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0737-1")>
    Public Property Q070740Nota40C07371() As Decimal
        Get
            Return Me.q070740Nota40C07371Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070740Nota40C07371Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07371Specified() As Boolean
        Get
            Return Me.q070740Nota40C07371FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070740Nota40C07371FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A second, separate element in the C0737 run, with its own field and companion flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0737-2")>
    Public Property Q070740Nota40C07372() As Decimal
        Get
            Return Me.q070740Nota40C07372Field
        End Get
        Set(ByVal value As Decimal)
            Me.q070740Nota40C07372Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q070740Nota40C07372Specified() As Boolean
        Get
            Return Me.q070740Nota40C07372FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.q070740Nota40C07372FieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The last element in this block, mapped to "Q07-0740-Nota40-C0737-3". Like the other
    ''' Decimals, it keeps the scale it was given, so 8.00 is written as "8.00".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-0740-Nota40-C0737-3")>
    Public Property Q070740Nota40C07373() As Decimal
        Get
            ' Returns the stored field, 0 on a fresh instance, until a caller or the serializer
            ' assigns a value.
            Return Me.q070740Nota40C07373Field
        End Get
        Set(ByVal value As Decimal)
            ' Stores the value unchanged, with no range or scale check.
            Me.q070740Nota40C07373Field = value
        End Set
    End Property

End Class
