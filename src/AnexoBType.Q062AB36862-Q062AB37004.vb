' Maps a run of numeric fields of AnexoBType to XML elements for the XmlSerializer in
' System.Xml.Serialization, pairing each value property with a Boolean flag that decides whether
' its element appears. The values come in groups of five that share a four-digit code: position 1
' of a group is a Long and positions 2 to 5 are Decimals. When writing, XmlSerializer finds each
' flag by the naming convention "value name + Specified" and skips the element while the flag is
' False. When reading, it sets the flag to True for every element it finds. Code that fills in a
' value must therefore also set its flag, or the value silently stays out of the output.
Imports System.Xml.Serialization

Partial Public Class AnexoBType

    ''' <summary>
    ''' The element name is the property name with a hyphen after the fifth character and another
    ''' before the last digit, so Q062AB36862 is read and written as Q062A-B3686-2. Renaming the
    ''' property leaves the XML name unchanged, but editing this string stops existing documents
    ''' from binding to the property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3686-2")>
    Public Property Q062AB36862 As Decimal

    ''' <summary>
    ''' XmlIgnore keeps this flag itself out of the XML, while the serializer still consults it
    ''' through the Q062AB36862Specified name pattern. A value of 0 with the flag False writes
    ''' nothing, whereas 0 with the flag True writes the element with content 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36862Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3686-3")>
    Public Property Q062AB36863 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36863Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3686-4")>
    Public Property Q062AB36864 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36864Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3686-5")>
    Public Property Q062AB36865 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36865Specified As Boolean

    ''' <summary>
    ''' Position 1 of group 3687 is typed Long, unlike the Decimal members around it. An element
    ''' holding a fraction such as 1.5, or a number outside the 64-bit range, makes deserialization
    ''' throw instead of rounding.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3687-1")>
    Public Property Q062AB36871 As Long

    ''' <summary>
    ''' Assigning Q062AB36871 alone does not emit Q062A-B3687-1; this flag must also be set True.
    ''' Boolean defaults to False, so a freshly constructed AnexoBType writes none of these
    ''' elements.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36871Specified As Boolean

    ''' <summary>
    ''' Decimal keeps the exact digits of the XML text, so a value such as 12.30 round-trips without
    ''' the binary rounding a Double would introduce. Positions 2 to 5 of every group share this
    ''' type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3687-2")>
    Public Property Q062AB36872 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36872Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3687-3")>
    Public Property Q062AB36873 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36873Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3687-4")>
    Public Property Q062AB36874 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36874Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3687-5")>
    Public Property Q062AB36875 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36875Specified As Boolean

    ''' <summary>
    ''' Group 3688 repeats the layout of group 3687, with a Long at position 1 and Decimals at 2
    ''' through 5, each with its own flag. The five values can therefore be present or absent
    ''' independently of one another.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3688-1")>
    Public Property Q062AB36881 As Long

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36881Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3688-2")>
    Public Property Q062AB36882 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36882Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3688-3")>
    Public Property Q062AB36883 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36883Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3688-4")>
    Public Property Q062AB36884 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36884Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3688-5")>
    Public Property Q062AB36885 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36885Specified As Boolean

    ''' <summary>
    ''' Q062AB36891 maps to Q062A-B3689-1. When adding or checking a member, the four digits after
    ''' the B give the group code, and the final digit gives the position from 1 to 5 within the
    ''' group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3689-1")>
    Public Property Q062AB36891 As Long

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36891Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3689-2")>
    Public Property Q062AB36892 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36892Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3689-3")>
    Public Property Q062AB36893 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36893Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3689-4")>
    Public Property Q062AB36894 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36894Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3689-5")>
    Public Property Q062AB36895 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36895Specified As Boolean

    ''' <summary>
    ''' Reading a document that lacks Q062A-B3690-1 leaves this property at 0 and its flag False.
    ''' Consumers should test the flag before treating 0 as a reported figure.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3690-1")>
    Public Property Q062AB36901 As Long

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36901Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3690-2")>
    Public Property Q062AB36902 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36902Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3690-3")>
    Public Property Q062AB36903 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36903Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3690-4")>
    Public Property Q062AB36904 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36904Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3690-5")>
    Public Property Q062AB36905 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36905Specified As Boolean

    ''' <summary>
    ''' XmlSerializer binds input elements by this exact name. An element spelled or hyphenated
    ''' differently, such as Q062AB3691-1, is not bound here, so the pair stays at 0 and False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3691-1")>
    Public Property Q062AB36911 As Long

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36911Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3691-2")>
    Public Property Q062AB36912 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36912Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3691-3")>
    Public Property Q062AB36913 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36913Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3691-4")>
    Public Property Q062AB36914 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36914Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3691-5")>
    Public Property Q062AB36915 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36915Specified As Boolean

    ''' <summary>
    ''' Position 1 of group 3692 follows the same Long-plus-flag pattern. To change its type to
    ''' Decimal, only the As clause needs editing; the flag and the element name stay the same.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3692-1")>
    Public Property Q062AB36921 As Long

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36921Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3692-2")>
    Public Property Q062AB36922 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36922Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3692-3")>
    Public Property Q062AB36923 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36923Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3692-4")>
    Public Property Q062AB36924 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36924Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3692-5")>
    Public Property Q062AB36925 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36925Specified As Boolean

    ''' <summary>
    ''' Each group is independent in the XML, so a document may carry group 3693 alone or any subset
    ''' of its five positions, and each present element sets only its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3693-1")>
    Public Property Q062AB36931 As Long

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36931Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3693-2")>
    Public Property Q062AB36932 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36932Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3693-3")>
    Public Property Q062AB36933 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36933Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3693-4")>
    Public Property Q062AB36934 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36934Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3693-5")>
    Public Property Q062AB36935 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36935Specified As Boolean

    ''' <summary>
    ''' Nothing in these declarations limits sign, scale or magnitude beyond what Long and Decimal
    ''' themselves allow. Any range rule for group 3694 must therefore be enforced by the code that
    ''' fills or reads these properties.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3694-1")>
    Public Property Q062AB36941 As Long

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36941Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3694-2")>
    Public Property Q062AB36942 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36942Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3694-3")>
    Public Property Q062AB36943 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36943Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3694-4")>
    Public Property Q062AB36944 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36944Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3694-5")>
    Public Property Q062AB36945 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36945Specified As Boolean

    ''' <summary>
    ''' The Long at position 1 of group 3695 serializes as a plain integer without a decimal point.
    ''' A value of 42 is written as 42, not 42.0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3695-1")>
    Public Property Q062AB36951 As Long

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36951Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3695-2")>
    Public Property Q062AB36952 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36952Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3695-3")>
    Public Property Q062AB36953 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36953Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3695-4")>
    Public Property Q062AB36954 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36954Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3695-5")>
    Public Property Q062AB36955 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36955Specified As Boolean

    ''' <summary>
    ''' Clearing a value for output means setting Q062AB36961Specified to False. Setting Q062AB36961
    ''' back to 0 while the flag stays True still writes Q062A-B3696-1 with content 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3696-1")>
    Public Property Q062AB36961 As Long

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36961Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3696-2")>
    Public Property Q062AB36962 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36962Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3696-3")>
    Public Property Q062AB36963 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36963Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3696-4")>
    Public Property Q062AB36964 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36964Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3696-5")>
    Public Property Q062AB36965 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36965Specified As Boolean

    ''' <summary>
    ''' Group 3697 keeps the pairing order of value then flag. Each flag's name must match its value
    ''' property's name exactly, or the serializer treats it as unrelated and always writes the
    ''' value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3697-1")>
    Public Property Q062AB36971 As Long

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36971Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3697-2")>
    Public Property Q062AB36972 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36972Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3697-3")>
    Public Property Q062AB36973 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36973Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3697-4")>
    Public Property Q062AB36974 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36974Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3697-5")>
    Public Property Q062AB36975 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36975Specified As Boolean

    ''' <summary>
    ''' When a document is read twice into the same object type, each read produces a new instance.
    ''' Flags from an earlier read therefore never leak into group 3698 of a later one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3698-1")>
    Public Property Q062AB36981 As Long

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36981Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3698-2")>
    Public Property Q062AB36982 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36982Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3698-3")>
    Public Property Q062AB36983 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36983Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3698-4")>
    Public Property Q062AB36984 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36984Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3698-5")>
    Public Property Q062AB36985 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36985Specified As Boolean

    ''' <summary>
    ''' Group 3699 is the last whose code starts with 369. The property names concatenate group and
    ''' position, so Q062AB36991 is group 3699, position 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3699-1")>
    Public Property Q062AB36991 As Long

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36991Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3699-2")>
    Public Property Q062AB36992 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36992Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3699-3")>
    Public Property Q062AB36993 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36993Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3699-4")>
    Public Property Q062AB36994 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36994Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3699-5")>
    Public Property Q062AB36995 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB36995Specified As Boolean

    ''' <summary>
    ''' The group code rolls over to 3700 here, and the mapping stays mechanical: Q062AB37001
    ''' becomes Q062A-B3700-1, the property's digits 37001 splitting into group 3700 and position 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3700-1")>
    Public Property Q062AB37001 As Long

    ''' <summary>
    ''' The flag for Q062AB37001 works like every other flag: True on read when Q062A-B3700-1 is
    ''' present, and it must be set True by the caller before writing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37001Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3700-2")>
    Public Property Q062AB37002 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37002Specified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3700-3")>
    Public Property Q062AB37003 As Decimal

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37003Specified As Boolean

    ''' <summary>
    ''' The last value in this part of the class is Q062AB37004, written as Q062A-B3700-4. It is a
    ''' Decimal at position 4 of group 3700.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q062A-B3700-4")>
    Public Property Q062AB37004 As Decimal

    ''' <summary>
    ''' When False, this flag suppresses Q062A-B3700-4 on output, and it is set True on input
    ''' whenever that element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property Q062AB37004Specified As Boolean

End Class
