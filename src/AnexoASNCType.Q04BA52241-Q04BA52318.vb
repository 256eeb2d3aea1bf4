' Maps a run of optional decimal XML elements onto this part of AnexoASNCType for the
' System.Xml.Serialization XmlSerializer. Each value property has an XmlElementAttribute that
' gives its hyphenated element name, because hyphens cannot appear in a Visual Basic identifier.
' Each value is followed by a Boolean whose name ends in Specified. XmlSerializer reads that
' Boolean to decide whether to write the element, and sets it to True when it reads the element,
' so each pair distinguishes a present value from an absent one. Nothing here computes or checks
' values, so callers must set a value and its flag together before serializing, and test the flag
' after deserializing before trusting the value.
Imports System.Xml.Serialization

Partial Public Class AnexoASNCType

    ''' <summary>
    ''' XmlIgnoreAttribute keeps the flag itself out of the XML; without it the serializer would
    ''' emit a Q04BA52241Specified element. XmlSerializer links a flag to its member purely by name,
    ''' so this flag governs the member called Q04BA52241, and the link breaks silently if either
    ''' name is changed.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52241Specified As Boolean

    ''' <summary>
    ''' Decimal is a value type that defaults to 0, so the value alone cannot tell a missing element
    ''' from an explicit zero; that difference lives only in Q04BA52242Specified. For example, a
    ''' value of 0 with the flag False writes nothing, while the same value with the flag True
    ''' writes &lt;Q04B-A5224-2&gt;0&lt;/Q04B-A5224-2&gt;.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5224-2")>
    Public Property Q04BA52242 As Decimal

    ''' <summary>
    ''' Assigning Q04BA52242 does not change this flag. If Q04BA52242 is set to 150.75 and the flag
    ''' is left False, serializing produces no Q04B-A5224-2 element at all, so any code that fills
    ''' in a value must also set its flag to True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52242Specified As Boolean

    ''' <summary>
    ''' The XML name comes from the attribute string, not from the property name. Renaming the
    ''' property leaves the XML unchanged, but editing the string changes which element is read and
    ''' written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5224-3")>
    Public Property Q04BA52243 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52243Specified As Boolean

    ''' <summary>
    ''' The serializer writes decimals in invariant culture, so 1234.5 is always written with a
    ''' period, whatever the current thread culture. A decimal keeps its scale, so 1234.50 is
    ''' written as 1234.50.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5224-4")>
    Public Property Q04BA52244 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52244Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5224-5")>
    Public Property Q04BA52245 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52245Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5224-6")>
    Public Property Q04BA52246 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52246Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5224-7")>
    Public Property Q04BA52247 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52247Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5224-8")>
    Public Property Q04BA52248 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52248Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5224-9")>
    Public Property Q04BA52249 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52249Specified As Boolean

    ''' <summary>
    ''' From item 10 onward the suffix has two digits, so the property name Q04BA522410 alone could
    ''' be read as 5224-10 or as 52241-0. The attribute string "Q04B-A5224-10" is the only
    ''' unambiguous key for the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5224-10")>
    Public Property Q04BA522410 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA522410Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5224-11")>
    Public Property Q04BA522411 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA522411Specified As Boolean

    ''' <summary>
    ''' The twelfth item of this group carries a -soma suffix in both its element and property
    ''' names. No code here derives it from items 1 to 11 or compares it with them, so it is stored
    ''' and written exactly as supplied.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5224-12-soma")>
    Public Property Q04BA522412soma As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA522412somaSpecified As Boolean

    ''' <summary>
    ''' The A5225 group has the same layout as A5224: items 1 to 11, then a twelfth item with the
    ''' -soma suffix, each with its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5225-1")>
    Public Property Q04BA52251 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52251Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5225-2")>
    Public Property Q04BA52252 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52252Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5225-3")>
    Public Property Q04BA52253 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52253Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5225-4")>
    Public Property Q04BA52254 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52254Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5225-5")>
    Public Property Q04BA52255 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52255Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5225-6")>
    Public Property Q04BA52256 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52256Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5225-7")>
    Public Property Q04BA52257 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52257Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5225-8")>
    Public Property Q04BA52258 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52258Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5225-9")>
    Public Property Q04BA52259 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52259Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5225-10")>
    Public Property Q04BA522510 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA522510Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5225-11")>
    Public Property Q04BA522511 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA522511Specified As Boolean

    ''' <summary>
    ''' On reading, an element whose name differs even slightly from this string, for example one
    ''' without the -soma suffix, is treated as unknown. The property then stays at 0 and its flag
    ''' stays False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5225-12-soma")>
    Public Property Q04BA522512soma As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA522512somaSpecified As Boolean

    ''' <summary>
    ''' XmlSerializer writes these properties in the order it finds them, so moving declarations can
    ''' change the order of elements in the output. That matters if the receiving schema expects a
    ''' fixed sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5226-1")>
    Public Property Q04BA52261 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52261Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5226-2")>
    Public Property Q04BA52262 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52262Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5226-3")>
    Public Property Q04BA52263 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52263Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5226-4")>
    Public Property Q04BA52264 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52264Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5226-5")>
    Public Property Q04BA52265 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52265Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5226-6")>
    Public Property Q04BA52266 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52266Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5226-7")>
    Public Property Q04BA52267 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52267Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5226-8")>
    Public Property Q04BA52268 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52268Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5226-9")>
    Public Property Q04BA52269 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52269Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5226-10")>
    Public Property Q04BA522610 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA522610Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5226-11")>
    Public Property Q04BA522611 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA522611Specified As Boolean

    ''' <summary>
    ''' The A5226 group ends the same way as A5224 and A5225, with a -soma twelfth item.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5226-12-soma")>
    Public Property Q04BA522612soma As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA522612somaSpecified As Boolean

    ''' <summary>
    ''' In A5227 every item from 1 to 12 carries the -soma suffix, not only item 12 as in the
    ''' earlier groups. Code that builds or checks element names by pattern must account for this
    ''' difference.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5227-1-soma")>
    Public Property Q04BA52271soma As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52271somaSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5227-2-soma")>
    Public Property Q04BA52272soma As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52272somaSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5227-3-soma")>
    Public Property Q04BA52273soma As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52273somaSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5227-4-soma")>
    Public Property Q04BA52274soma As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52274somaSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5227-5-soma")>
    Public Property Q04BA52275soma As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52275somaSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5227-6-soma")>
    Public Property Q04BA52276soma As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52276somaSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5227-7-soma")>
    Public Property Q04BA52277soma As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52277somaSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5227-8-soma")>
    Public Property Q04BA52278soma As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52278somaSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5227-9-soma")>
    Public Property Q04BA52279soma As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52279somaSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5227-10-soma")>
    Public Property Q04BA522710soma As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA522710somaSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5227-11-soma")>
    Public Property Q04BA522711soma As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA522711somaSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5227-12-soma")>
    Public Property Q04BA522712soma As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA522712somaSpecified As Boolean

    ''' <summary>
    ''' A5228 has only item 11 and a -soma item 12 here. Item numbers need not be contiguous,
    ''' because each element is matched by its own name and not by its position.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5228-11")>
    Public Property Q04BA522811 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA522811Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5228-12-soma")>
    Public Property Q04BA522812soma As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA522812somaSpecified As Boolean

    ''' <summary>
    ''' A5229 likewise has only items 11 and 12, and both carry the -soma suffix.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5229-11-soma")>
    Public Property Q04BA522911soma As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA522911somaSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5229-12-soma")>
    Public Property Q04BA522912soma As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA522912somaSpecified As Boolean

    ''' <summary>
    ''' A5230 returns to the full layout of items 1 to 11 followed by a -soma twelfth item.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5230-1")>
    Public Property Q04BA52301 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52301Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5230-2")>
    Public Property Q04BA52302 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52302Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5230-3")>
    Public Property Q04BA52303 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52303Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5230-4")>
    Public Property Q04BA52304 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52304Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5230-5")>
    Public Property Q04BA52305 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52305Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5230-6")>
    Public Property Q04BA52306 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52306Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5230-7")>
    Public Property Q04BA52307 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52307Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5230-8")>
    Public Property Q04BA52308 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52308Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5230-9")>
    Public Property Q04BA52309 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52309Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5230-10")>
    Public Property Q04BA523010 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA523010Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5230-11")>
    Public Property Q04BA523011 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA523011Specified As Boolean

    ''' <summary>
    ''' As with the other -soma items, this value is whatever the caller assigned. The serializer
    ''' does not enforce any relation to items 1 to 11 of A5230.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5230-12-soma")>
    Public Property Q04BA523012soma As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA523012somaSpecified As Boolean

    ''' <summary>
    ''' A5231 runs from item 1 to item 8 in this class, and none of its items has a -soma suffix.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5231-1")>
    Public Property Q04BA52311 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52311Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5231-2")>
    Public Property Q04BA52312 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52312Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5231-3")>
    Public Property Q04BA52313 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52313Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5231-4")>
    Public Property Q04BA52314 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52314Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5231-5")>
    Public Property Q04BA52315 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52315Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5231-6")>
    Public Property Q04BA52316 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52316Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5231-7")>
    Public Property Q04BA52317 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52317Specified As Boolean

    ''' <summary>
    ''' Adding an element takes two members: a Decimal with an XmlElementAttribute naming the
    ''' element, and a public read/write Boolean marked XmlIgnoreAttribute whose name is exactly the
    ''' value property's name plus Specified. Without a matching flag, XmlSerializer writes a
    ''' value-type member every time, zero included.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04B-A5231-8")>
    Public Property Q04BA52318 As Decimal

    ''' <summary>
    ''' The flag must stay publicly settable, because XmlSerializer assigns True to it during
    ''' deserialization when the Q04B-A5231-8 element is present. If it could not be set, the flag
    ''' would stay False even for data that was read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q04BA52318Specified As Boolean


End Class
