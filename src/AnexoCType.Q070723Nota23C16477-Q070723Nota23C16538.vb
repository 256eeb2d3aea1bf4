' Maps a run of optional decimal values of AnexoCType onto XML elements for the XmlSerializer in
' System.Xml.Serialization. It is one partial declaration that the compiler merges with any other
' AnexoCType parts into a single type. Each value is a Decimal property bound by XmlElement to a
' hyphenated element name, and each has a Boolean partner with the same name plus Specified.
' XmlSerializer links the two by that naming convention. When writing, it emits the element only
' while the flag is True; when reading, it sets the flag to True when the element appears. Neither
' property updates the other, so callers must set both together.
Imports System.Xml.Serialization

Partial Public Class AnexoCType

    ''' <summary>
    ''' The element name is given explicitly because hyphens cannot appear in a Visual Basic
    ''' identifier, and the property name is that element name with the hyphens removed. Setting
    ''' this property to 12.5D with its flag True writes
    ''' &lt;Q07-0723-Nota23-C1647-7&gt;12.5&lt;/Q07-0723-Nota23-C1647-7&gt;, formatted with
    ''' invariant culture, so the separator is always a period.
    ''' </summary>
    <XmlElement("Q07-0723-Nota23-C1647-7")>
    Public Property Q070723Nota23C16477 As Decimal

    ''' <summary>
    ''' XmlIgnore keeps the flag itself from being written as an element, while XmlSerializer still
    ''' pairs it with the property above through its Specified suffix. A value of 7D with this flag
    ''' False produces no output at all for this item.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q070723Nota23C16477Specified As Boolean

    ''' <summary>
    ''' On reading, an absent element leaves the value at its Decimal default of 0 and its flag
    ''' False. So 0 with False means the element was missing, while 0 with True means the document
    ''' held an explicit zero; code that tests only the value cannot tell these apart.
    ''' </summary>
    <XmlElement("Q07-0723-Nota23-C1647-8")>
    Public Property Q070723Nota23C16478 As Decimal

    ''' <summary>
    ''' The pairing depends on the exact name plus Specified. If either this flag or the property
    ''' before it is renamed, the serializer stops finding the flag, and the element is then written
    ''' on every serialization.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q070723Nota23C16478Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1647-9")>
    Public Property Q070723Nota23C16479 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16479Specified As Boolean

    ''' <summary>
    ''' Item numbers reach 10, so Q070723Nota23C164710 stands for element C1647-10, not C1647-1
    ''' followed by 0. Locate items by the XmlElement string rather than by splitting the property
    ''' name.
    ''' </summary>
    <XmlElement("Q07-0723-Nota23-C1647-10")>
    Public Property Q070723Nota23C164710 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C164710Specified As Boolean
    ''' <summary>
    ''' Group C1648 starts here and, like each group through C1652, runs items 1 to 10. The first
    ''' group in this part starts at item 7, and C1653 stops at item 8.
    ''' </summary>
    <XmlElement("Q07-0723-Nota23-C1648-1")>
    Public Property Q070723Nota23C16481 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16481Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1648-2")>
    Public Property Q070723Nota23C16482 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16482Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1648-3")>
    Public Property Q070723Nota23C16483 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16483Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1648-4")>
    Public Property Q070723Nota23C16484 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16484Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1648-5")>
    Public Property Q070723Nota23C16485 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16485Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1648-6")>
    Public Property Q070723Nota23C16486 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16486Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1648-7")>
    Public Property Q070723Nota23C16487 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16487Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1648-8")>
    Public Property Q070723Nota23C16488 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16488Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1648-9")>
    Public Property Q070723Nota23C16489 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16489Specified As Boolean

    ''' <summary>
    ''' Decimal keeps its scale through writing and reading. For example, 3.10D is written as 3.10
    ''' and 3D as 3, and reading the text back restores the same scale.
    ''' </summary>
    <XmlElement("Q07-0723-Nota23-C1648-10")>
    Public Property Q070723Nota23C164810 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C164810Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1649-1")>
    Public Property Q070723Nota23C16491 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16491Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1649-2")>
    Public Property Q070723Nota23C16492 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16492Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1649-3")>
    Public Property Q070723Nota23C16493 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16493Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1649-4")>
    Public Property Q070723Nota23C16494 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16494Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1649-5")>
    Public Property Q070723Nota23C16495 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16495Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1649-6")>
    Public Property Q070723Nota23C16496 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16496Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1649-7")>
    Public Property Q070723Nota23C16497 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16497Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1649-8")>
    Public Property Q070723Nota23C16498 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16498Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1649-9")>
    Public Property Q070723Nota23C16499 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16499Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1649-10")>
    Public Property Q070723Nota23C164910 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C164910Specified As Boolean

    ''' <summary>
    ''' Element text must parse as an XML Schema decimal. An empty element, text with an exponent
    ''' such as 1e3, or a number beyond the Decimal range of about 7.9e28 makes deserialization fail
    ''' rather than leaving the value at 0.
    ''' </summary>
    <XmlElement("Q07-0723-Nota23-C1650-1")>
    Public Property Q070723Nota23C16501 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16501Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1650-2")>
    Public Property Q070723Nota23C16502 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16502Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1650-3")>
    Public Property Q070723Nota23C16503 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16503Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1650-4")>
    Public Property Q070723Nota23C16504 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16504Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1650-5")>
    Public Property Q070723Nota23C16505 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16505Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1650-6")>
    Public Property Q070723Nota23C16506 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16506Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1650-7")>
    Public Property Q070723Nota23C16507 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16507Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1650-8")>
    Public Property Q070723Nota23C16508 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16508Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1650-9")>
    Public Property Q070723Nota23C16509 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16509Specified As Boolean

    ''' <summary>
    ''' No member here checks ranges, totals a group or requires one item before another. Any subset
    ''' of items may therefore be present, each governed only by its own flag.
    ''' </summary>
    <XmlElement("Q07-0723-Nota23-C1650-10")>
    Public Property Q070723Nota23C165010 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C165010Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1651-1")>
    Public Property Q070723Nota23C16511 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16511Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1651-2")>
    Public Property Q070723Nota23C16512 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16512Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1651-3")>
    Public Property Q070723Nota23C16513 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16513Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1651-4")>
    Public Property Q070723Nota23C16514 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16514Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1651-5")>
    Public Property Q070723Nota23C16515 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16515Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1651-6")>
    Public Property Q070723Nota23C16516 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16516Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1651-7")>
    Public Property Q070723Nota23C16517 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16517Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1651-8")>
    Public Property Q070723Nota23C16518 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16518Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1651-9")>
    Public Property Q070723Nota23C16519 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16519Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1651-10")>
    Public Property Q070723Nota23C165110 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C165110Specified As Boolean

    ''' <summary>
    ''' Reading and then writing an object emits the same set of elements, because presence is
    ''' carried only by the flags. Values come out in the serializer's decimal form, so input such
    ''' as +05.0 is written back as 5.0.
    ''' </summary>
    <XmlElement("Q07-0723-Nota23-C1652-1")>
    Public Property Q070723Nota23C16521 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16521Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1652-2")>
    Public Property Q070723Nota23C16522 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16522Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1652-3")>
    Public Property Q070723Nota23C16523 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16523Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1652-4")>
    Public Property Q070723Nota23C16524 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16524Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1652-5")>
    Public Property Q070723Nota23C16525 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16525Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1652-6")>
    Public Property Q070723Nota23C16526 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16526Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1652-7")>
    Public Property Q070723Nota23C16527 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16527Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1652-8")>
    Public Property Q070723Nota23C16528 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16528Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1652-9")>
    Public Property Q070723Nota23C16529 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16529Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1652-10")>
    Public Property Q070723Nota23C165210 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C165210Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1653-1")>
    Public Property Q070723Nota23C16531 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16531Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1653-2")>
    Public Property Q070723Nota23C16532 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16532Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1653-3")>
    Public Property Q070723Nota23C16533 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16533Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1653-4")>
    Public Property Q070723Nota23C16534 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16534Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1653-5")>
    Public Property Q070723Nota23C16535 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16535Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1653-6")>
    Public Property Q070723Nota23C16536 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16536Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1653-7")>
    Public Property Q070723Nota23C16537 As Decimal

    <XmlIgnore()>
    Public Property Q070723Nota23C16537Specified As Boolean

    <XmlElement("Q07-0723-Nota23-C1653-8")>
    Public Property Q070723Nota23C16538 As Decimal

    ''' <summary>
    ''' To drop an item from the output, set this flag to False. Resetting the value to 0 while the
    ''' flag stays True still writes an explicit zero element.
    ''' </summary>
    <XmlIgnore()>
    Public Property Q070723Nota23C16538Specified As Boolean

End Class
