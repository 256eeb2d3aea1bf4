' One XML-serializable row whose properties map, in declaration order, to the Q05-0544-Nota44
' elements of the IES-DA 2015 namespace: a text code first, then a run of numeric amounts. Every
' numeric property has a Boolean twin ending in Specified, marked XmlIgnore. XmlSerializer checks
' that twin before writing the element and sets it to True when it reads one. Amounts whose
' element names end in -soma are stored like the others, and nothing in the class adds them up, so
' the caller supplies each of those values. A row with no flags set and a Nothing code produces a
' row element with no children.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Partial Public Class AnexoATypeQ050544Nota44linha
    
    ''' <summary>
    ''' Text rather than a number, so a code like "0123" keeps its leading zero through a round
    ''' trip; when Nothing, the Q05-0544-Nota44-CAE-1 element is not written.
    ''' </summary>
    Private q050544Nota44CAE1Field As String
    
    ''' <summary>
    ''' Backing store for the first amount; Decimal keeps the scale it was given, so 100.50D is
    ''' written as "100.50", with a period regardless of the current culture.
    ''' </summary>
    Private q050544Nota44A14051Field As Decimal
    
    ''' <summary>
    ''' Starts False, like every flag in this row, so a new row writes no amounts until each flag is
    ''' raised.
    ''' </summary>
    Private q050544Nota44A14051FieldSpecified As Boolean
    
    ''' <summary>
    ''' Each remaining Decimal field down to A1416 pairs with a Boolean flag in the same way and
    ''' holds 0 until set.
    ''' </summary>
    Private q050544Nota44A14061Field As Decimal
    
    Private q050544Nota44A14061FieldSpecified As Boolean
    
    Private q050544Nota44A14071Field As Decimal
    
    Private q050544Nota44A14071FieldSpecified As Boolean
    
    Private q050544Nota44A14081Field As Decimal
    
    Private q050544Nota44A14081FieldSpecified As Boolean
    
    Private q050544Nota44A14091Field As Decimal
    
    Private q050544Nota44A14091FieldSpecified As Boolean
    
    Private q050544Nota44A14101Field As Decimal
    
    Private q050544Nota44A14101FieldSpecified As Boolean
    
    Private q050544Nota44A14111Field As Decimal
    
    Private q050544Nota44A14111FieldSpecified As Boolean
    
    Private q050544Nota44A14121Field As Decimal
    
    Private q050544Nota44A14121FieldSpecified As Boolean
    
    Private q050544Nota44A14131Field As Decimal
    
    Private q050544Nota44A14131FieldSpecified As Boolean
    
    Private q050544Nota44A14141Field As Decimal
    
    Private q050544Nota44A14141FieldSpecified As Boolean
    
    Private q050544Nota44A14151Field As Decimal
    
    Private q050544Nota44A14151FieldSpecified As Boolean
    
    Private q050544Nota44A14161Field As Decimal
    
    Private q050544Nota44A14161FieldSpecified As Boolean
    
    ''' <summary>
    ''' First of the values whose element names end in -soma; it is stored, not computed, so
    ''' changing any other amount leaves it as it was.
    ''' </summary>
    Private q050544Nota44A14171somaField As Decimal
    
    Private q050544Nota44A14171somaFieldSpecified As Boolean
    
    Private q050544Nota44A14181somaField As Decimal
    
    Private q050544Nota44A14181somaFieldSpecified As Boolean
    
    Private q050544Nota44A14191somaField As Decimal
    
    Private q050544Nota44A14191somaFieldSpecified As Boolean
    
    Private q050544Nota44A14201somaField As Decimal
    
    Private q050544Nota44A14201somaFieldSpecified As Boolean
    
    ''' <summary>
    ''' Back to plain amounts after four stored totals; these two have no -soma suffix in their
    ''' element names.
    ''' </summary>
    Private q050544Nota44A14211Field As Decimal
    
    Private q050544Nota44A14211FieldSpecified As Boolean
    
    Private q050544Nota44A14221Field As Decimal
    
    Private q050544Nota44A14221FieldSpecified As Boolean
    
    Private q050544Nota44A14231somaField As Decimal
    
    Private q050544Nota44A14231somaFieldSpecified As Boolean
    
    Private q050544Nota44A14241Field As Decimal
    
    Private q050544Nota44A14241FieldSpecified As Boolean
    
    ''' <summary>
    ''' The only Long in the row, while every other amount here is Decimal: it holds whole numbers
    ''' only, and XML text such as "3.5" cannot be read into it.
    ''' </summary>
    Private q050544Nota44A14251Field As Long
    
    Private q050544Nota44A14251FieldSpecified As Boolean
    
    ''' <summary>
    ''' Decimal again after the Long member above.
    ''' </summary>
    Private q050544Nota44A14261Field As Decimal
    
    Private q050544Nota44A14261FieldSpecified As Boolean
    
    Private q050544Nota44A14271Field As Decimal
    
    Private q050544Nota44A14271FieldSpecified As Boolean
    
    ''' <summary>
    ''' Last backing pair of the row; its element is the final child written.
    ''' </summary>
    Private q050544Nota44A14281somaField As Decimal
    
    Private q050544Nota44A14281somaFieldSpecified As Boolean
    
    ''' <summary>
    ''' Declared first and therefore written first; XmlSerializer follows declaration order, not
    ''' element names, so moving a property reorders the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-CAE-1")>  _
    Public Property Q050544Nota44CAE1() As String
        Get
            Return Me.q050544Nota44CAE1Field
        End Get
        Set
            Me.q050544Nota44CAE1Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns 0 when the element was missing on read; check Q050544Nota44A14051Specified to tell
    ''' that case from an explicit zero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1405-1")>  _
    Public Property Q050544Nota44A14051() As Decimal
        Get
            Return Me.q050544Nota44A14051Field
        End Get
        Set
            Me.q050544Nota44A14051Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The amount's setter never touches this flag: assigning 250 to Q050544Nota44A14051 while this
    ''' stays False writes no A1405 element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14051Specified() As Boolean
        Get
            Return Me.q050544Nota44A14051FieldSpecified
        End Get
        Set
            Me.q050544Nota44A14051FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same value-and-flag pairing as A1405; the getter and setter only move the Decimal and leave
    ''' the flag to the caller.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1406-1")>  _
    Public Property Q050544Nota44A14061() As Decimal
        Get
            Return Me.q050544Nota44A14061Field
        End Get
        Set
            Me.q050544Nota44A14061Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML, so it is visible only to code, never as an
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14061Specified() As Boolean
        Get
            Return Me.q050544Nota44A14061FieldSpecified
        End Get
        Set
            Me.q050544Nota44A14061FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Negative amounts are kept and written as given, so -12.3 becomes "-12.3"; no sign or range
    ''' rule is applied here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1407-1")>  _
    Public Property Q050544Nota44A14071() As Decimal
        Get
            Return Me.q050544Nota44A14071Field
        End Get
        Set
            Me.q050544Nota44A14071Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' After a read, True means the A1407 element was present, even when its text was 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14071Specified() As Boolean
        Get
            Return Me.q050544Nota44A14071FieldSpecified
        End Get
        Set
            Me.q050544Nota44A14071FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning a value does not raise the flag, so code that fills rows must set both members for
    ''' the element to appear.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1408-1")>  _
    Public Property Q050544Nota44A14081() As Decimal
        Get
            Return Me.q050544Nota44A14081Field
        End Get
        Set
            Me.q050544Nota44A14081Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for A1408; nothing resets it when the amount changes, so it stays True once it has been
    ''' set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14081Specified() As Boolean
        Get
            Return Me.q050544Nota44A14081FieldSpecified
        End Get
        Set
            Me.q050544Nota44A14081FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A 0 here together with a False flag is what an absent A1409 element leaves behind after
    ''' deserialization.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1409-1")>  _
    Public Property Q050544Nota44A14091() As Decimal
        Get
            Return Me.q050544Nota44A14091Field
        End Get
        Set
            Me.q050544Nota44A14091Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14091Specified() As Boolean
        Get
            Return Me.q050544Nota44A14091FieldSpecified
        End Get
        Set
            Me.q050544Nota44A14091FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Values keep full Decimal precision and the class does no rounding, so 1.005 is written as
    ''' "1.005".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1410-1")>  _
    Public Property Q050544Nota44A14101() As Decimal
        Get
            Return Me.q050544Nota44A14101Field
        End Get
        Set
            Me.q050544Nota44A14101Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14101Specified() As Boolean
        Get
            Return Me.q050544Nota44A14101FieldSpecified
        End Get
        Set
            Me.q050544Nota44A14101FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading back a row written with this flag False yields 0 here and False in the flag, which
    ''' matches the original only if the original amount was 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1411-1")>  _
    Public Property Q050544Nota44A14111() As Decimal
        Get
            Return Me.q050544Nota44A14111Field
        End Get
        Set
            Me.q050544Nota44A14111Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14111Specified() As Boolean
        Get
            Return Me.q050544Nota44A14111FieldSpecified
        End Get
        Set
            Me.q050544Nota44A14111FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this flag to False drops a value that was read from the output without clearing the
    ''' amount itself.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1412-1")>  _
    Public Property Q050544Nota44A14121() As Decimal
        Get
            Return Me.q050544Nota44A14121Field
        End Get
        Set
            Me.q050544Nota44A14121Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14121Specified() As Boolean
        Get
            Return Me.q050544Nota44A14121FieldSpecified
        End Get
        Set
            Me.q050544Nota44A14121FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name is fixed by the attribute, so renaming this property in code leaves
    ''' "Q05-0544-Nota44-A1413-1" unchanged in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1413-1")>  _
    Public Property Q050544Nota44A14131() As Decimal
        Get
            Return Me.q050544Nota44A14131Field
        End Get
        Set
            Me.q050544Nota44A14131Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14131Specified() As Boolean
        Get
            Return Me.q050544Nota44A14131FieldSpecified
        End Get
        Set
            Me.q050544Nota44A14131FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter hands back the stored value unchanged; no default other than 0 stands in for a
    ''' missing element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1414-1")>  _
    Public Property Q050544Nota44A14141() As Decimal
        Get
            Return Me.q050544Nota44A14141Field
        End Get
        Set
            Me.q050544Nota44A14141Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14141Specified() As Boolean
        Get
            Return Me.q050544Nota44A14141FieldSpecified
        End Get
        Set
            Me.q050544Nota44A14141FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1415-1")>  _
    Public Property Q050544Nota44A14151() As Decimal
        Get
            Return Me.q050544Nota44A14151Field
        End Get
        Set
            Me.q050544Nota44A14151Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14151Specified() As Boolean
        Get
            Return Me.q050544Nota44A14151FieldSpecified
        End Get
        Set
            Me.q050544Nota44A14151FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last of the numbered amounts before the totals; decimal text such as "7.25" read from XML
    ''' lands here unrounded.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1416-1")>  _
    Public Property Q050544Nota44A14161() As Decimal
        Get
            Return Me.q050544Nota44A14161Field
        End Get
        Set
            Me.q050544Nota44A14161Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14161Specified() As Boolean
        Get
            Return Me.q050544Nota44A14161FieldSpecified
        End Get
        Set
            Me.q050544Nota44A14161FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' First -soma element; its value is whatever the caller assigned, with no check that it equals
    ''' any combination of the other amounts.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1417-1-soma")>  _
    Public Property Q050544Nota44A14171soma() As Decimal
        Get
            Return Me.q050544Nota44A14171somaField
        End Get
        Set
            Me.q050544Nota44A14171somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for the -soma value above; a total can be left out by keeping this False even while its
    ''' parts are written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14171somaSpecified() As Boolean
        Get
            Return Me.q050544Nota44A14171somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14171somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Another stored total; it behaves the same as Q050544Nota44A14171soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1418-1-soma")>  _
    Public Property Q050544Nota44A14181soma() As Decimal
        Get
            Return Me.q050544Nota44A14181somaField
        End Get
        Set
            Me.q050544Nota44A14181somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14181somaSpecified() As Boolean
        Get
            Return Me.q050544Nota44A14181somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14181somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Another stored total; it behaves the same as Q050544Nota44A14171soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1419-1-soma")>  _
    Public Property Q050544Nota44A14191soma() As Decimal
        Get
            Return Me.q050544Nota44A14191somaField
        End Get
        Set
            Me.q050544Nota44A14191somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14191somaSpecified() As Boolean
        Get
            Return Me.q050544Nota44A14191somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14191somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last of the four consecutive totals; it is stored in the same way as
    ''' Q050544Nota44A14171soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1420-1-soma")>  _
    Public Property Q050544Nota44A14201soma() As Decimal
        Get
            Return Me.q050544Nota44A14201somaField
        End Get
        Set
            Me.q050544Nota44A14201somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14201somaSpecified() As Boolean
        Get
            Return Me.q050544Nota44A14201somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14201somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Ordinary amounts resume after the four -soma elements, and the serializer emits them in this
    ''' order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1421-1")>  _
    Public Property Q050544Nota44A14211() As Decimal
        Get
            Return Me.q050544Nota44A14211Field
        End Get
        Set
            Me.q050544Nota44A14211Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14211Specified() As Boolean
        Get
            Return Me.q050544Nota44A14211FieldSpecified
        End Get
        Set
            Me.q050544Nota44A14211FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting A1422 to 0 with its flag True writes an explicit zero element, which differs from
    ''' leaving the flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1422-1")>  _
    Public Property Q050544Nota44A14221() As Decimal
        Get
            Return Me.q050544Nota44A14221Field
        End Get
        Set
            Me.q050544Nota44A14221Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14221Specified() As Boolean
        Get
            Return Me.q050544Nota44A14221FieldSpecified
        End Get
        Set
            Me.q050544Nota44A14221FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A -soma element placed between A1422 and A1424 rather than with the other totals; its
    ''' position follows declaration.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1423-1-soma")>  _
    Public Property Q050544Nota44A14231soma() As Decimal
        Get
            Return Me.q050544Nota44A14231somaField
        End Get
        Set
            Me.q050544Nota44A14231somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14231somaSpecified() As Boolean
        Get
            Return Me.q050544Nota44A14231somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14231somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like the others, this amount reads back as 0 whenever the element is absent; its flag is the
    ''' only record of presence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1424-1")>  _
    Public Property Q050544Nota44A14241() As Decimal
        Get
            Return Me.q050544Nota44A14241Field
        End Get
        Set
            Me.q050544Nota44A14241Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14241Specified() As Boolean
        Get
            Return Me.q050544Nota44A14241FieldSpecified
        End Get
        Set
            Me.q050544Nota44A14241FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Long-typed: a value above the Integer range, such as 3000000000, fits, but any fractional
    ''' part cannot be stored.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1425-1")>  _
    Public Property Q050544Nota44A14251() As Long
        Get
            Return Me.q050544Nota44A14251Field
        End Get
        Set
            Me.q050544Nota44A14251Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag for the Long member works exactly like the Decimal flags: False omits the element,
    ''' and reading an element sets it to True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14251Specified() As Boolean
        Get
            Return Me.q050544Nota44A14251FieldSpecified
        End Get
        Set
            Me.q050544Nota44A14251FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal again after the Long member, so values with a fractional part are accepted here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1426-1")>  _
    Public Property Q050544Nota44A14261() As Decimal
        Get
            Return Me.q050544Nota44A14261Field
        End Get
        Set
            Me.q050544Nota44A14261Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14261Specified() As Boolean
        Get
            Return Me.q050544Nota44A14261FieldSpecified
        End Get
        Set
            Me.q050544Nota44A14261FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A1427 is the last ordinary amount before the closing total.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1427-1")>  _
    Public Property Q050544Nota44A14271() As Decimal
        Get
            Return Me.q050544Nota44A14271Field
        End Get
        Set
            Me.q050544Nota44A14271Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14271Specified() As Boolean
        Get
            Return Me.q050544Nota44A14271FieldSpecified
        End Get
        Set
            Me.q050544Nota44A14271FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Final element of the row.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-0544-Nota44-A1428-1-soma")>  _
    Public Property Q050544Nota44A14281soma() As Decimal
        Get
            Return Me.q050544Nota44A14281somaField
        End Get
        Set
            Me.q050544Nota44A14281somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last flag; with every flag False and the code Nothing, the row has no child elements.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q050544Nota44A14281somaSpecified() As Boolean
        Get
            Return Me.q050544Nota44A14281somaFieldSpecified
        End Get
        Set
            Me.q050544Nota44A14281somaFieldSpecified = value
        End Set
    End Property
End Class
