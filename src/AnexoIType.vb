''' <summary>
''' Data holder for one annex, read and written by XmlSerializer. Each public property maps to the
''' XML element named in its attribute, and the class has no logic or validation of its own. On
''' read, XmlSerializer skips elements it has no property for without raising an error. A misspelled
''' name in an attribute therefore loses that box on read and writes a wrongly named element on
''' write.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")>  _
Public Class AnexoIType
    
    ''' <summary>
    ''' The Q04 boxes are kept as String because the schema type is positiveInteger. Nothing means
    ''' the element is left out, so these boxes need no Specified flag.
    ''' </summary>
    Private q04I02Field As String
    ''' <summary>
    ''' XmlSerializer reads and writes only the public properties and never these private fields. A
    ''' field can be renamed freely as long as its property still returns and stores it, because the
    ''' element names sit on the properties' attributes and not here.
    ''' </summary>
    Private q04I03Field As String
    ''' <summary>
    ''' Like the other Q04 text fields, this starts as Nothing on a new annex. Q04-I04 is therefore
    ''' left out of the output until some code assigns a string, even an empty one.
    ''' </summary>
    Private q04I04Field As String
    Private q04I05Field As String
    ''' <summary>
    ''' False is a real answer for a Boolean, so a separate flag is the only way to tell "answered
    ''' False" from "not answered".
    ''' </summary>
    Private q0412opcaoField As Boolean
    ''' <summary>
    ''' Starts False and changes only through Q0412opcaoSpecified, or when a read finds
    ''' Q04-1-2-opcao. Assigning Q0412opcao never touches it, so the value and the flag must each be
    ''' set.
    ''' </summary>
    Private q0412opcaoFieldSpecified As Boolean
    ''' <summary>
    ''' Stored apart from the Q04-1-2 answer. Nothing in the class links the two, so both can be
    ''' True, both False, or either one left out of the file.
    ''' </summary>
    Private q0434opcaoField As Boolean
    Private q0434opcaoFieldSpecified As Boolean
    ''' <summary>
    ''' SByte limits this option to -128..127. A larger number in a file makes the read fail.
    ''' </summary>
    Private q04AopcaoField As SByte
    ''' <summary>
    ''' For this SByte, 0 is both the starting value and an ordinary answer. Only this flag tells an
    ''' answered 0 from a missing Q04A-opcao.
    ''' </summary>
    Private q04AopcaoFieldSpecified As Boolean
    ''' <summary>
    ''' From here on, each Decimal box is paired with a Boolean flag. Both start at 0 and False, so
    ''' a new instance writes none of these boxes until the flags are set.
    ''' </summary>
    Private q05I101Field As Decimal
    ''' <summary>
    ''' A read that finds Q05-I101 sets this True. If code assigns 0 to the value afterwards, the
    ''' flag stays True, so the next write still emits Q05-I101 holding 0.
    ''' </summary>
    Private q05I101FieldSpecified As Boolean
    Private q05I102Field As Decimal
    Private q05I102FieldSpecified As Boolean
    Private q05I103Field As Decimal
    Private q05I103FieldSpecified As Boolean
    Private q05I104Field As Decimal
    Private q05I104FieldSpecified As Boolean
    Private q05I105Field As Decimal
    Private q05I105FieldSpecified As Boolean
    Private q05I106Field As Decimal
    Private q05I106FieldSpecified As Boolean
    Private q05I107Field As Decimal
    Private q05I107FieldSpecified As Boolean
    Private q05I108Field As Decimal
    Private q05I108FieldSpecified As Boolean
    Private q05I109Field As Decimal
    Private q05I109FieldSpecified As Boolean
    ''' <summary>
    ''' Box 135 of table Q05 is declared between 109 and 110, not in numeric order. The property of
    ''' the same name decides where its element is written.
    ''' </summary>
    Private q05I135Field As Decimal
    ''' <summary>
    ''' The flag for the out-of-order box 135 works like every other flag. Where Q05-I135 lands in
    ''' the output is fixed by the declared position of its property, not by this field.
    ''' </summary>
    Private q05I135FieldSpecified As Boolean
    ''' <summary>
    ''' From 110 the Q05 fields step by one up to 124, with no gaps, after the single out-of-place
    ''' box 135.
    ''' </summary>
    Private q05I110Field As Decimal
    Private q05I110FieldSpecified As Boolean
    Private q05I111Field As Decimal
    Private q05I111FieldSpecified As Boolean
    Private q05I112Field As Decimal
    Private q05I112FieldSpecified As Boolean
    Private q05I113Field As Decimal
    Private q05I113FieldSpecified As Boolean
    Private q05I114Field As Decimal
    Private q05I114FieldSpecified As Boolean
    Private q05I115Field As Decimal
    Private q05I115FieldSpecified As Boolean
    Private q05I116Field As Decimal
    Private q05I116FieldSpecified As Boolean
    Private q05I117Field As Decimal
    Private q05I117FieldSpecified As Boolean
    Private q05I118Field As Decimal
    Private q05I118FieldSpecified As Boolean
    Private q05I119Field As Decimal
    Private q05I119FieldSpecified As Boolean
    Private q05I120Field As Decimal
    Private q05I120FieldSpecified As Boolean
    Private q05I121Field As Decimal
    Private q05I121FieldSpecified As Boolean
    Private q05I122Field As Decimal
    Private q05I122FieldSpecified As Boolean
    Private q05I123Field As Decimal
    Private q05I123FieldSpecified As Boolean
    Private q05I124Field As Decimal
    Private q05I124FieldSpecified As Boolean
    ''' <summary>
    ''' In the Q05A boxes, the digit after the four-digit number picks the column: 1 or 2. For
    ''' example, q05AI60011Field is element Q05A-I6001-1.
    ''' </summary>
    Private q05AI60011Field As Decimal
    ''' <summary>
    ''' Each column keeps its own flag. One Q05A row can therefore be written with column 1 only,
    ''' column 2 only, both, or neither.
    ''' </summary>
    Private q05AI60011FieldSpecified As Boolean
    Private q05AI60012Field As Decimal
    Private q05AI60012FieldSpecified As Boolean
    Private q05AI60021Field As Decimal
    Private q05AI60021FieldSpecified As Boolean
    Private q05AI60022Field As Decimal
    Private q05AI60022FieldSpecified As Boolean
    Private q05AI60031Field As Decimal
    Private q05AI60031FieldSpecified As Boolean
    Private q05AI60032Field As Decimal
    Private q05AI60032FieldSpecified As Boolean
    Private q05AI60041Field As Decimal
    Private q05AI60041FieldSpecified As Boolean
    Private q05AI60042Field As Decimal
    Private q05AI60042FieldSpecified As Boolean
    Private q05AI60051Field As Decimal
    Private q05AI60051FieldSpecified As Boolean
    Private q05AI60052Field As Decimal
    Private q05AI60052FieldSpecified As Boolean
    Private q05AI60061Field As Decimal
    Private q05AI60061FieldSpecified As Boolean
    Private q05AI60062Field As Decimal
    Private q05AI60062FieldSpecified As Boolean
    Private q05AI60071Field As Decimal
    Private q05AI60071FieldSpecified As Boolean
    Private q05AI60072Field As Decimal
    Private q05AI60072FieldSpecified As Boolean
    Private q05AI60081Field As Decimal
    Private q05AI60081FieldSpecified As Boolean
    Private q05AI60082Field As Decimal
    Private q05AI60082FieldSpecified As Boolean
    Private q05AI60091Field As Decimal
    Private q05AI60091FieldSpecified As Boolean
    Private q05AI60092Field As Decimal
    Private q05AI60092FieldSpecified As Boolean
    Private q05AI60101Field As Decimal
    Private q05AI60101FieldSpecified As Boolean
    Private q05AI60102Field As Decimal
    Private q05AI60102FieldSpecified As Boolean
    Private q05AI60111Field As Decimal
    Private q05AI60111FieldSpecified As Boolean
    Private q05AI60112Field As Decimal
    Private q05AI60112FieldSpecified As Boolean
    Private q05AI60121Field As Decimal
    Private q05AI60121FieldSpecified As Boolean
    Private q05AI60122Field As Decimal
    Private q05AI60122FieldSpecified As Boolean
    Private q05AI60131Field As Decimal
    Private q05AI60131FieldSpecified As Boolean
    Private q05AI60132Field As Decimal
    Private q05AI60132FieldSpecified As Boolean
    Private q05AI60141Field As Decimal
    Private q05AI60141FieldSpecified As Boolean
    Private q05AI60142Field As Decimal
    Private q05AI60142FieldSpecified As Boolean
    Private q05AI60151Field As Decimal
    Private q05AI60151FieldSpecified As Boolean
    Private q05AI60152Field As Decimal
    Private q05AI60152FieldSpecified As Boolean
    Private q05AI60161Field As Decimal
    Private q05AI60161FieldSpecified As Boolean
    Private q05AI60162Field As Decimal
    Private q05AI60162FieldSpecified As Boolean
    ''' <summary>
    ''' The -soma boxes are stored like any other box. Nothing in this class computes them or checks
    ''' them against the rows they follow.
    ''' </summary>
    Private q05AI60171somaField As Decimal
    ''' <summary>
    ''' Code that works out a -soma value must still set this flag True. Otherwise the value stays
    ''' in memory and never reaches the XML.
    ''' </summary>
    Private q05AI60171somaFieldSpecified As Boolean
    Private q05AI60172somaField As Decimal
    Private q05AI60172somaFieldSpecified As Boolean
    ''' <summary>
    ''' After the 6017 -soma pair, rows 6018 and 6019 are ordinary fields again, with no suffix in
    ''' their names.
    ''' </summary>
    Private q05AI60181Field As Decimal
    Private q05AI60181FieldSpecified As Boolean
    Private q05AI60182Field As Decimal
    Private q05AI60182FieldSpecified As Boolean
    Private q05AI60191Field As Decimal
    Private q05AI60191FieldSpecified As Boolean
    Private q05AI60192Field As Decimal
    Private q05AI60192FieldSpecified As Boolean
    ''' <summary>
    ''' The second -soma pair comes at 6020, straight after the two ordinary rows 6018 and 6019.
    ''' </summary>
    Private q05AI60201somaField As Decimal
    Private q05AI60201somaFieldSpecified As Boolean
    Private q05AI60202somaField As Decimal
    Private q05AI60202somaFieldSpecified As Boolean
    Private q05AI60211Field As Decimal
    Private q05AI60211FieldSpecified As Boolean
    Private q05AI60212Field As Decimal
    Private q05AI60212FieldSpecified As Boolean
    Private q05AI60221Field As Decimal
    Private q05AI60221FieldSpecified As Boolean
    Private q05AI60222Field As Decimal
    Private q05AI60222FieldSpecified As Boolean
    ''' <summary>
    ''' The third -soma pair is at 6023. The ordinary row 6024 then sits alone before the fourth
    ''' pair at 6025.
    ''' </summary>
    Private q05AI60231somaField As Decimal
    Private q05AI60231somaFieldSpecified As Boolean
    Private q05AI60232somaField As Decimal
    Private q05AI60232somaFieldSpecified As Boolean
    Private q05AI60241Field As Decimal
    Private q05AI60241FieldSpecified As Boolean
    Private q05AI60242Field As Decimal
    Private q05AI60242FieldSpecified As Boolean
    Private q05AI60251somaField As Decimal
    Private q05AI60251somaFieldSpecified As Boolean
    Private q05AI60252somaField As Decimal
    Private q05AI60252somaFieldSpecified As Boolean
    ''' <summary>
    ''' Row 6026 closes Q05A and has no -soma suffix.
    ''' </summary>
    Private q05AI60261Field As Decimal
    Private q05AI60261FieldSpecified As Boolean
    Private q05AI60262Field As Decimal
    Private q05AI60262FieldSpecified As Boolean
    ''' <summary>
    ''' Q06 also has a box 135, separate from Q05's. The two share a number but not an element name.
    ''' </summary>
    Private q06I125Field As Decimal
    ''' <summary>
    ''' Q06 runs from 125 to 145 in steps of one, each value followed by its flag, with no missing
    ''' number.
    ''' </summary>
    Private q06I125FieldSpecified As Boolean
    Private q06I126Field As Decimal
    Private q06I126FieldSpecified As Boolean
    Private q06I127Field As Decimal
    Private q06I127FieldSpecified As Boolean
    Private q06I128Field As Decimal
    Private q06I128FieldSpecified As Boolean
    Private q06I129Field As Decimal
    Private q06I129FieldSpecified As Boolean
    Private q06I130Field As Decimal
    Private q06I130FieldSpecified As Boolean
    Private q06I131Field As Decimal
    Private q06I131FieldSpecified As Boolean
    Private q06I132Field As Decimal
    Private q06I132FieldSpecified As Boolean
    Private q06I133Field As Decimal
    Private q06I133FieldSpecified As Boolean
    Private q06I134Field As Decimal
    Private q06I134FieldSpecified As Boolean
    Private q06I135Field As Decimal
    Private q06I135FieldSpecified As Boolean
    Private q06I136Field As Decimal
    Private q06I136FieldSpecified As Boolean
    Private q06I137Field As Decimal
    Private q06I137FieldSpecified As Boolean
    Private q06I138Field As Decimal
    Private q06I138FieldSpecified As Boolean
    Private q06I139Field As Decimal
    Private q06I139FieldSpecified As Boolean
    Private q06I140Field As Decimal
    Private q06I140FieldSpecified As Boolean
    Private q06I141Field As Decimal
    Private q06I141FieldSpecified As Boolean
    Private q06I142Field As Decimal
    Private q06I142FieldSpecified As Boolean
    Private q06I143Field As Decimal
    Private q06I143FieldSpecified As Boolean
    Private q06I144Field As Decimal
    Private q06I144FieldSpecified As Boolean
    Private q06I145Field As Decimal
    Private q06I145FieldSpecified As Boolean
    ''' <summary>
    ''' After 212, the Q07 numbering jumps to 249. There is no field for 213..248 in this table.
    ''' </summary>
    Private q07I201Field As Decimal
    ''' <summary>
    ''' Q07 opens at 201 and runs in steps of one to 212 before its jump.
    ''' </summary>
    Private q07I201FieldSpecified As Boolean
    Private q07I202Field As Decimal
    Private q07I202FieldSpecified As Boolean
    Private q07I203Field As Decimal
    Private q07I203FieldSpecified As Boolean
    Private q07I204Field As Decimal
    Private q07I204FieldSpecified As Boolean
    Private q07I205Field As Decimal
    Private q07I205FieldSpecified As Boolean
    Private q07I206Field As Decimal
    Private q07I206FieldSpecified As Boolean
    Private q07I207Field As Decimal
    Private q07I207FieldSpecified As Boolean
    Private q07I208Field As Decimal
    Private q07I208FieldSpecified As Boolean
    Private q07I209Field As Decimal
    Private q07I209FieldSpecified As Boolean
    Private q07I210Field As Decimal
    Private q07I210FieldSpecified As Boolean
    Private q07I211Field As Decimal
    Private q07I211FieldSpecified As Boolean
    Private q07I212Field As Decimal
    Private q07I212FieldSpecified As Boolean
    ''' <summary>
    ''' First field after the jump. 249..260 then follow in steps of one up to the end of Q07.
    ''' </summary>
    Private q07I249Field As Decimal
    Private q07I249FieldSpecified As Boolean
    Private q07I250Field As Decimal
    Private q07I250FieldSpecified As Boolean
    Private q07I251Field As Decimal
    Private q07I251FieldSpecified As Boolean
    Private q07I252Field As Decimal
    Private q07I252FieldSpecified As Boolean
    Private q07I253Field As Decimal
    Private q07I253FieldSpecified As Boolean
    Private q07I254Field As Decimal
    Private q07I254FieldSpecified As Boolean
    Private q07I255Field As Decimal
    Private q07I255FieldSpecified As Boolean
    Private q07I256Field As Decimal
    Private q07I256FieldSpecified As Boolean
    Private q07I257Field As Decimal
    Private q07I257FieldSpecified As Boolean
    Private q07I258Field As Decimal
    Private q07I258FieldSpecified As Boolean
    Private q07I259Field As Decimal
    Private q07I259FieldSpecified As Boolean
    Private q07I260Field As Decimal
    Private q07I260FieldSpecified As Boolean
    ''' <summary>
    ''' Q08 has no field for box 220. An element named Q08-I220 in a file is skipped on read.
    ''' </summary>
    Private q08I213Field As Decimal
    ''' <summary>
    ''' Q08 starts at 213, the first number Q07 skips. Its run up to 248 covers the rest of that
    ''' gap, except 220.
    ''' </summary>
    Private q08I213FieldSpecified As Boolean
    Private q08I214Field As Decimal
    Private q08I214FieldSpecified As Boolean
    Private q08I215Field As Decimal
    Private q08I215FieldSpecified As Boolean
    Private q08I216Field As Decimal
    Private q08I216FieldSpecified As Boolean
    Private q08I217Field As Decimal
    Private q08I217FieldSpecified As Boolean
    Private q08I218Field As Decimal
    Private q08I218FieldSpecified As Boolean
    Private q08I219Field As Decimal
    Private q08I219FieldSpecified As Boolean
    ''' <summary>
    ''' Comes straight after the 219 pair. Q08 has no 220 field.
    ''' </summary>
    Private q08I221Field As Decimal
    Private q08I221FieldSpecified As Boolean
    Private q08I222Field As Decimal
    Private q08I222FieldSpecified As Boolean
    Private q08I223Field As Decimal
    Private q08I223FieldSpecified As Boolean
    Private q08I224Field As Decimal
    Private q08I224FieldSpecified As Boolean
    Private q08I225Field As Decimal
    Private q08I225FieldSpecified As Boolean
    Private q08I226Field As Decimal
    Private q08I226FieldSpecified As Boolean
    Private q08I227Field As Decimal
    Private q08I227FieldSpecified As Boolean
    Private q08I228Field As Decimal
    Private q08I228FieldSpecified As Boolean
    Private q08I229Field As Decimal
    Private q08I229FieldSpecified As Boolean
    Private q08I230Field As Decimal
    Private q08I230FieldSpecified As Boolean
    Private q08I231Field As Decimal
    Private q08I231FieldSpecified As Boolean
    Private q08I232Field As Decimal
    Private q08I232FieldSpecified As Boolean
    Private q08I233Field As Decimal
    Private q08I233FieldSpecified As Boolean
    Private q08I234Field As Decimal
    Private q08I234FieldSpecified As Boolean
    Private q08I235Field As Decimal
    Private q08I235FieldSpecified As Boolean
    Private q08I236Field As Decimal
    Private q08I236FieldSpecified As Boolean
    Private q08I237Field As Decimal
    Private q08I237FieldSpecified As Boolean
    Private q08I238Field As Decimal
    Private q08I238FieldSpecified As Boolean
    Private q08I239Field As Decimal
    Private q08I239FieldSpecified As Boolean
    Private q08I240Field As Decimal
    Private q08I240FieldSpecified As Boolean
    Private q08I241Field As Decimal
    Private q08I241FieldSpecified As Boolean
    Private q08I242Field As Decimal
    Private q08I242FieldSpecified As Boolean
    Private q08I243Field As Decimal
    Private q08I243FieldSpecified As Boolean
    Private q08I244Field As Decimal
    Private q08I244FieldSpecified As Boolean
    Private q08I245Field As Decimal
    Private q08I245FieldSpecified As Boolean
    Private q08I246Field As Decimal
    Private q08I246FieldSpecified As Boolean
    Private q08I247Field As Decimal
    Private q08I247FieldSpecified As Boolean
    Private q08I248Field As Decimal
    Private q08I248FieldSpecified As Boolean
    ''' <summary>
    ''' The Q08A boxes follow the same -1/-2 column scheme as Q05A. The -soma boxes are at 6112,
    ''' 6126, 6127, 6139, 6145 and 6157..6159.
    ''' </summary>
    Private q08AI61011Field As Decimal
    ''' <summary>
    ''' Q08A rows run from 6101 to 6159. Each row has a -1 and a -2 field, and each of those has its
    ''' own flag.
    ''' </summary>
    Private q08AI61011FieldSpecified As Boolean
    Private q08AI61012Field As Decimal
    Private q08AI61012FieldSpecified As Boolean
    Private q08AI61021Field As Decimal
    Private q08AI61021FieldSpecified As Boolean
    Private q08AI61022Field As Decimal
    Private q08AI61022FieldSpecified As Boolean
    Private q08AI61031Field As Decimal
    Private q08AI61031FieldSpecified As Boolean
    Private q08AI61032Field As Decimal
    Private q08AI61032FieldSpecified As Boolean
    Private q08AI61041Field As Decimal
    Private q08AI61041FieldSpecified As Boolean
    Private q08AI61042Field As Decimal
    Private q08AI61042FieldSpecified As Boolean
    Private q08AI61051Field As Decimal
    Private q08AI61051FieldSpecified As Boolean
    Private q08AI61052Field As Decimal
    Private q08AI61052FieldSpecified As Boolean
    Private q08AI61061Field As Decimal
    Private q08AI61061FieldSpecified As Boolean
    Private q08AI61062Field As Decimal
    Private q08AI61062FieldSpecified As Boolean
    Private q08AI61071Field As Decimal
    Private q08AI61071FieldSpecified As Boolean
    Private q08AI61072Field As Decimal
    Private q08AI61072FieldSpecified As Boolean
    Private q08AI61081Field As Decimal
    Private q08AI61081FieldSpecified As Boolean
    Private q08AI61082Field As Decimal
    Private q08AI61082FieldSpecified As Boolean
    Private q08AI61091Field As Decimal
    Private q08AI61091FieldSpecified As Boolean
    Private q08AI61092Field As Decimal
    Private q08AI61092FieldSpecified As Boolean
    Private q08AI61101Field As Decimal
    Private q08AI61101FieldSpecified As Boolean
    Private q08AI61102Field As Decimal
    Private q08AI61102FieldSpecified As Boolean
    Private q08AI61111Field As Decimal
    Private q08AI61111FieldSpecified As Boolean
    Private q08AI61112Field As Decimal
    Private q08AI61112FieldSpecified As Boolean
    ''' <summary>
    ''' First -soma pair of Q08A, at row 6112, after eleven ordinary rows.
    ''' </summary>
    Private q08AI61121somaField As Decimal
    Private q08AI61121somaFieldSpecified As Boolean
    Private q08AI61122somaField As Decimal
    Private q08AI61122somaFieldSpecified As Boolean
    Private q08AI61131Field As Decimal
    Private q08AI61131FieldSpecified As Boolean
    Private q08AI61132Field As Decimal
    Private q08AI61132FieldSpecified As Boolean
    Private q08AI61141Field As Decimal
    Private q08AI61141FieldSpecified As Boolean
    Private q08AI61142Field As Decimal
    Private q08AI61142FieldSpecified As Boolean
    Private q08AI61151Field As Decimal
    Private q08AI61151FieldSpecified As Boolean
    Private q08AI61152Field As Decimal
    Private q08AI61152FieldSpecified As Boolean
    Private q08AI61161Field As Decimal
    Private q08AI61161FieldSpecified As Boolean
    Private q08AI61162Field As Decimal
    Private q08AI61162FieldSpecified As Boolean
    Private q08AI61171Field As Decimal
    Private q08AI61171FieldSpecified As Boolean
    Private q08AI61172Field As Decimal
    Private q08AI61172FieldSpecified As Boolean
    Private q08AI61181Field As Decimal
    Private q08AI61181FieldSpecified As Boolean
    Private q08AI61182Field As Decimal
    Private q08AI61182FieldSpecified As Boolean
    Private q08AI61191Field As Decimal
    Private q08AI61191FieldSpecified As Boolean
    Private q08AI61192Field As Decimal
    Private q08AI61192FieldSpecified As Boolean
    Private q08AI61201Field As Decimal
    Private q08AI61201FieldSpecified As Boolean
    Private q08AI61202Field As Decimal
    Private q08AI61202FieldSpecified As Boolean
    Private q08AI61211Field As Decimal
    Private q08AI61211FieldSpecified As Boolean
    Private q08AI61212Field As Decimal
    Private q08AI61212FieldSpecified As Boolean
    Private q08AI61221Field As Decimal
    Private q08AI61221FieldSpecified As Boolean
    Private q08AI61222Field As Decimal
    Private q08AI61222FieldSpecified As Boolean
    Private q08AI61231Field As Decimal
    Private q08AI61231FieldSpecified As Boolean
    Private q08AI61232Field As Decimal
    Private q08AI61232FieldSpecified As Boolean
    Private q08AI61241Field As Decimal
    Private q08AI61241FieldSpecified As Boolean
    Private q08AI61242Field As Decimal
    Private q08AI61242FieldSpecified As Boolean
    Private q08AI61251Field As Decimal
    Private q08AI61251FieldSpecified As Boolean
    Private q08AI61252Field As Decimal
    Private q08AI61252FieldSpecified As Boolean
    Private q08AI61261somaField As Decimal
    Private q08AI61261somaFieldSpecified As Boolean
    Private q08AI61262somaField As Decimal
    Private q08AI61262somaFieldSpecified As Boolean
    ''' <summary>
    ''' The 6127 -soma pair follows the 6126 pair directly, with no ordinary row between them.
    ''' </summary>
    Private q08AI61271somaField As Decimal
    Private q08AI61271somaFieldSpecified As Boolean
    Private q08AI61272somaField As Decimal
    Private q08AI61272somaFieldSpecified As Boolean
    Private q08AI61281Field As Decimal
    Private q08AI61281FieldSpecified As Boolean
    Private q08AI61282Field As Decimal
    Private q08AI61282FieldSpecified As Boolean
    Private q08AI61291Field As Decimal
    Private q08AI61291FieldSpecified As Boolean
    Private q08AI61292Field As Decimal
    Private q08AI61292FieldSpecified As Boolean
    Private q08AI61301Field As Decimal
    Private q08AI61301FieldSpecified As Boolean
    Private q08AI61302Field As Decimal
    Private q08AI61302FieldSpecified As Boolean
    Private q08AI61311Field As Decimal
    Private q08AI61311FieldSpecified As Boolean
    Private q08AI61312Field As Decimal
    Private q08AI61312FieldSpecified As Boolean
    Private q08AI61321Field As Decimal
    Private q08AI61321FieldSpecified As Boolean
    Private q08AI61322Field As Decimal
    Private q08AI61322FieldSpecified As Boolean
    Private q08AI61331Field As Decimal
    Private q08AI61331FieldSpecified As Boolean
    Private q08AI61332Field As Decimal
    Private q08AI61332FieldSpecified As Boolean
    Private q08AI61341Field As Decimal
    Private q08AI61341FieldSpecified As Boolean
    Private q08AI61342Field As Decimal
    Private q08AI61342FieldSpecified As Boolean
    Private q08AI61351Field As Decimal
    Private q08AI61351FieldSpecified As Boolean
    Private q08AI61352Field As Decimal
    Private q08AI61352FieldSpecified As Boolean
    Private q08AI61361Field As Decimal
    Private q08AI61361FieldSpecified As Boolean
    Private q08AI61362Field As Decimal
    Private q08AI61362FieldSpecified As Boolean
    Private q08AI61371Field As Decimal
    Private q08AI61371FieldSpecified As Boolean
    Private q08AI61372Field As Decimal
    Private q08AI61372FieldSpecified As Boolean
    Private q08AI61381Field As Decimal
    Private q08AI61381FieldSpecified As Boolean
    Private q08AI61382Field As Decimal
    Private q08AI61382FieldSpecified As Boolean
    ''' <summary>
    ''' The 6139 -soma pair, the third place in Q08A where -soma fields appear.
    ''' </summary>
    Private q08AI61391somaField As Decimal
    Private q08AI61391somaFieldSpecified As Boolean
    Private q08AI61392somaField As Decimal
    Private q08AI61392somaFieldSpecified As Boolean
    Private q08AI61401Field As Decimal
    Private q08AI61401FieldSpecified As Boolean
    Private q08AI61402Field As Decimal
    Private q08AI61402FieldSpecified As Boolean
    Private q08AI61411Field As Decimal
    Private q08AI61411FieldSpecified As Boolean
    Private q08AI61412Field As Decimal
    Private q08AI61412FieldSpecified As Boolean
    Private q08AI61421Field As Decimal
    Private q08AI61421FieldSpecified As Boolean
    Private q08AI61422Field As Decimal
    Private q08AI61422FieldSpecified As Boolean
    Private q08AI61431Field As Decimal
    Private q08AI61431FieldSpecified As Boolean
    Private q08AI61432Field As Decimal
    Private q08AI61432FieldSpecified As Boolean
    Private q08AI61441Field As Decimal
    Private q08AI61441FieldSpecified As Boolean
    Private q08AI61442Field As Decimal
    Private q08AI61442FieldSpecified As Boolean
    ''' <summary>
    ''' The 6145 -soma pair. Ordinary rows resume at 6146 and run to 6156.
    ''' </summary>
    Private q08AI61451somaField As Decimal
    Private q08AI61451somaFieldSpecified As Boolean
    Private q08AI61452somaField As Decimal
    Private q08AI61452somaFieldSpecified As Boolean
    Private q08AI61461Field As Decimal
    Private q08AI61461FieldSpecified As Boolean
    Private q08AI61462Field As Decimal
    Private q08AI61462FieldSpecified As Boolean
    Private q08AI61471Field As Decimal
    Private q08AI61471FieldSpecified As Boolean
    Private q08AI61472Field As Decimal
    Private q08AI61472FieldSpecified As Boolean
    Private q08AI61481Field As Decimal
    Private q08AI61481FieldSpecified As Boolean
    Private q08AI61482Field As Decimal
    Private q08AI61482FieldSpecified As Boolean
    Private q08AI61491Field As Decimal
    Private q08AI61491FieldSpecified As Boolean
    Private q08AI61492Field As Decimal
    Private q08AI61492FieldSpecified As Boolean
    Private q08AI61501Field As Decimal
    Private q08AI61501FieldSpecified As Boolean
    Private q08AI61502Field As Decimal
    Private q08AI61502FieldSpecified As Boolean
    Private q08AI61511Field As Decimal
    Private q08AI61511FieldSpecified As Boolean
    Private q08AI61512Field As Decimal
    Private q08AI61512FieldSpecified As Boolean
    Private q08AI61521Field As Decimal
    Private q08AI61521FieldSpecified As Boolean
    Private q08AI61522Field As Decimal
    Private q08AI61522FieldSpecified As Boolean
    Private q08AI61531Field As Decimal
    Private q08AI61531FieldSpecified As Boolean
    Private q08AI61532Field As Decimal
    Private q08AI61532FieldSpecified As Boolean
    Private q08AI61541Field As Decimal
    Private q08AI61541FieldSpecified As Boolean
    Private q08AI61542Field As Decimal
    Private q08AI61542FieldSpecified As Boolean
    Private q08AI61551Field As Decimal
    Private q08AI61551FieldSpecified As Boolean
    Private q08AI61552Field As Decimal
    Private q08AI61552FieldSpecified As Boolean
    Private q08AI61561Field As Decimal
    Private q08AI61561FieldSpecified As Boolean
    Private q08AI61562Field As Decimal
    Private q08AI61562FieldSpecified As Boolean
    ''' <summary>
    ''' The last three Q08A rows, 6157, 6158 and 6159, are all -soma pairs, so Q08A ends with six
    ''' -soma fields in a row.
    ''' </summary>
    Private q08AI61571somaField As Decimal
    Private q08AI61571somaFieldSpecified As Boolean
    Private q08AI61572somaField As Decimal
    Private q08AI61572somaFieldSpecified As Boolean
    Private q08AI61581somaField As Decimal
    Private q08AI61581somaFieldSpecified As Boolean
    Private q08AI61582somaField As Decimal
    Private q08AI61582somaFieldSpecified As Boolean
    Private q08AI61591somaField As Decimal
    Private q08AI61591somaFieldSpecified As Boolean
    Private q08AI61592somaField As Decimal
    Private q08AI61592somaFieldSpecified As Boolean
    ''' <summary>
    ''' Rows of table Q09 are held as an array. Nothing means the whole list is absent from the XML.
    ''' </summary>
    Private q09listaField() As AnexoITypeQ09linha
    ''' <summary>
    ''' All -1 boxes of 372..378 come before all -2 boxes. This is not pairwise order, and the
    ''' matching properties keep the same order.
    ''' </summary>
    Private q09I3721Field As Decimal
    ''' <summary>
    ''' First of fourteen Q09 flags. Each column-1 box from 372 to 378 has one here, and the
    ''' column-2 boxes declared after them have their own.
    ''' </summary>
    Private q09I3721FieldSpecified As Boolean
    Private q09I3731Field As Decimal
    Private q09I3731FieldSpecified As Boolean
    Private q09I3741Field As Decimal
    Private q09I3741FieldSpecified As Boolean
    Private q09I3751Field As Decimal
    Private q09I3751FieldSpecified As Boolean
    Private q09I3761Field As Decimal
    Private q09I3761FieldSpecified As Boolean
    Private q09I3771Field As Decimal
    Private q09I3771FieldSpecified As Boolean
    Private q09I3781Field As Decimal
    Private q09I3781FieldSpecified As Boolean
    ''' <summary>
    ''' The first column-2 field. It is declared only after all seven column-1 fields.
    ''' </summary>
    Private q09I3722Field As Decimal
    Private q09I3722FieldSpecified As Boolean
    Private q09I3732Field As Decimal
    Private q09I3732FieldSpecified As Boolean
    Private q09I3742Field As Decimal
    Private q09I3742FieldSpecified As Boolean
    Private q09I3752Field As Decimal
    Private q09I3752FieldSpecified As Boolean
    Private q09I3762Field As Decimal
    Private q09I3762FieldSpecified As Boolean
    Private q09I3772Field As Decimal
    Private q09I3772FieldSpecified As Boolean
    Private q09I3782Field As Decimal
    Private q09I3782FieldSpecified As Boolean
    ''' <summary>
    ''' An SByte opcao stored after the fourteen Q09 boxes and before the second Q09 list. 0 is a
    ''' legal value, so its flag marks presence.
    ''' </summary>
    Private q091opcaoField As SByte
    Private q091opcaoFieldSpecified As Boolean
    ''' <summary>
    ''' A second list of rows, separate from Q09lista, written under its own wrapper element.
    ''' </summary>
    Private q092listaField() As AnexoITypeQ092linha
    ''' <summary>
    ''' The Q10 text boxes carry no DataType. They are written as the plain text given, and Nothing
    ''' leaves the element out.
    ''' </summary>
    Private q10I341Field As String
    ''' <summary>
    ''' Text fields 341..348 have no flag. Nothing alone marks them as absent, and an empty string
    ''' counts as present.
    ''' </summary>
    Private q10I342Field As String
    Private q10I343Field As String
    Private q10I344Field As String
    Private q10I345Field As String
    Private q10I346Field As String
    Private q10I347Field As String
    Private q10I348Field As String
    ''' <summary>
    ''' Q10 switches from text to Decimal at 349, and each Decimal from here on has a flag.
    ''' </summary>
    Private q10I349Field As Decimal
    Private q10I349FieldSpecified As Boolean
    Private q10I350Field As Decimal
    Private q10I350FieldSpecified As Boolean
    Private q10I351Field As Decimal
    Private q10I351FieldSpecified As Boolean
    Private q10I352Field As Decimal
    Private q10I352FieldSpecified As Boolean
    Private q10I353Field As Decimal
    Private q10I353FieldSpecified As Boolean
    ''' <summary>
    ''' After 353, Q10 jumps to 384. No field covers 354..383.
    ''' </summary>
    Private q10I384Field As Decimal
    Private q10I384FieldSpecified As Boolean
    Private q10I385Field As Decimal
    Private q10I385FieldSpecified As Boolean
    Private q10I386Field As Decimal
    Private q10I386FieldSpecified As Boolean
    Private q10I387Field As Decimal
    Private q10I387FieldSpecified As Boolean
    Private q10I388Field As Decimal
    Private q10I388FieldSpecified As Boolean
    ''' <summary>
    ''' Q11 boxes 413..418 are placed among 389..400, not at the end. Keep this order when editing.
    ''' </summary>
    Private q11I389Field As Decimal
    Private q11I389FieldSpecified As Boolean
    Private q11I390Field As Decimal
    Private q11I390FieldSpecified As Boolean
    ''' <summary>
    ''' Box 413 is declared between 390 and 391 in this list.
    ''' </summary>
    Private q11I413Field As Decimal
    Private q11I413FieldSpecified As Boolean
    Private q11I391Field As Decimal
    Private q11I391FieldSpecified As Boolean
    Private q11I392Field As Decimal
    Private q11I392FieldSpecified As Boolean
    Private q11I393Field As Decimal
    Private q11I393FieldSpecified As Boolean
    ''' <summary>
    ''' Boxes 414 and 415 are declared between 393 and 394.
    ''' </summary>
    Private q11I414Field As Decimal
    Private q11I414FieldSpecified As Boolean
    Private q11I415Field As Decimal
    Private q11I415FieldSpecified As Boolean
    Private q11I394Field As Decimal
    Private q11I394FieldSpecified As Boolean
    Private q11I395Field As Decimal
    Private q11I395FieldSpecified As Boolean
    Private q11I396Field As Decimal
    Private q11I396FieldSpecified As Boolean
    ''' <summary>
    ''' Box 416 is declared between 396 and 397.
    ''' </summary>
    Private q11I416Field As Decimal
    Private q11I416FieldSpecified As Boolean
    Private q11I397Field As Decimal
    Private q11I397FieldSpecified As Boolean
    Private q11I398Field As Decimal
    Private q11I398FieldSpecified As Boolean
    Private q11I399Field As Decimal
    Private q11I399FieldSpecified As Boolean
    ''' <summary>
    ''' Boxes 417 and 418 are declared between 399 and 400, so 400 is the last Q11 field.
    ''' </summary>
    Private q11I417Field As Decimal
    Private q11I417FieldSpecified As Boolean
    Private q11I418Field As Decimal
    Private q11I418FieldSpecified As Boolean
    Private q11I400Field As Decimal
    Private q11I400FieldSpecified As Boolean
    ''' <summary>
    ''' Q12 opens at 364, lower than the Q11 numbers declared before it. Box numbers are not ordered
    ''' across tables.
    ''' </summary>
    Private q12I364Field As Decimal
    Private q12I364FieldSpecified As Boolean
    Private q12I365Field As Decimal
    Private q12I365FieldSpecified As Boolean
    Private q12I366Field As Decimal
    Private q12I366FieldSpecified As Boolean
    Private q12I367Field As Decimal
    Private q12I367FieldSpecified As Boolean
    Private q12I368Field As Decimal
    Private q12I368FieldSpecified As Boolean
    ''' <summary>
    ''' The Q12 rows sit between box 368 and box 412, not after all the boxes.
    ''' </summary>
    Private q12listaField() As AnexoITypeQ12linha
    ''' <summary>
    ''' The only Integer box in the annex, limited to the Int32 range, unlike the Decimal boxes.
    ''' </summary>
    Private q12I412Field As Integer
    ''' <summary>
    ''' Zero is a valid Integer, so only this flag tells an absent Q12-I412 from a written 0.
    ''' </summary>
    Private q12I412FieldSpecified As Boolean
    ''' <summary>
    ''' A Boolean opcao with a flag, stored apart from the two Q13 Decimal boxes that follow.
    ''' </summary>
    Private q1312opcaoField As Boolean
    Private q1312opcaoFieldSpecified As Boolean
    Private q13I402Field As Decimal
    Private q13I402FieldSpecified As Boolean
    Private q13I403Field As Decimal
    Private q13I403FieldSpecified As Boolean
    ''' <summary>
    ''' Q14 mixes kinds: one Decimal box, then two year texts, then five more Decimal boxes.
    ''' </summary>
    Private q14I404Field As Decimal
    Private q14I404FieldSpecified As Boolean
    ''' <summary>
    ''' These two boxes are held as year text for the gYear schema type. Nothing leaves them out.
    ''' </summary>
    Private q14I405Field As String
    Private q14I406Field As String
    ''' <summary>
    ''' Decimal boxes resume after the two year texts and run to 411.
    ''' </summary>
    Private q14I407Field As Decimal
    Private q14I407FieldSpecified As Boolean
    Private q14I408Field As Decimal
    Private q14I408FieldSpecified As Boolean
    Private q14I409Field As Decimal
    Private q14I409FieldSpecified As Boolean
    Private q14I410Field As Decimal
    Private q14I410FieldSpecified As Boolean
    Private q14I411Field As Decimal
    Private q14I411FieldSpecified As Boolean
    ''' <summary>
    ''' SByte opcao for Q15. 0 is a valid answer, so its flag marks presence.
    ''' </summary>
    Private q1512opcaoField As SByte
    Private q1512opcaoFieldSpecified As Boolean
    ''' <summary>
    ''' Held as text for the positiveInteger schema type, with no Specified flag. Nothing leaves it
    ''' out.
    ''' </summary>
    Private q153Field As String
    ''' <summary>
    ''' Q16 holds eight Decimal boxes, 501..508, each with a flag.
    ''' </summary>
    Private q16I501Field As Decimal
    Private q16I501FieldSpecified As Boolean
    Private q16I502Field As Decimal
    Private q16I502FieldSpecified As Boolean
    Private q16I503Field As Decimal
    Private q16I503FieldSpecified As Boolean
    Private q16I504Field As Decimal
    Private q16I504FieldSpecified As Boolean
    Private q16I505Field As Decimal
    Private q16I505FieldSpecified As Boolean
    Private q16I506Field As Decimal
    Private q16I506FieldSpecified As Boolean
    Private q16I507Field As Decimal
    Private q16I507FieldSpecified As Boolean
    Private q16I508Field As Decimal
    Private q16I508FieldSpecified As Boolean
    ''' <summary>
    ''' Boolean with a Specified flag, like the opcao boxes, although its name has no "opcao".
    ''' </summary>
    Private q1712Field As Boolean
    Private q1712FieldSpecified As Boolean
    ''' <summary>
    ''' Starts as Nothing, so a new annex writes no Q17-I520-lista wrapper until an array is
    ''' assigned.
    ''' </summary>
    Private q17I520listaField() As AnexoITypeQ17I520linha
    ''' <summary>
    ''' Written as an XML attribute on the annex element, not as a child element.
    ''' </summary>
    Private idField As String
    
    ''' <summary>
    ''' DataType tells XmlSerializer the schema type. The value is still stored and written as the
    ''' String given, and nothing here checks that it is a positive whole number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-I02", DataType:="positiveInteger")>  _
    Public Property Q04I02() As String
        Get
            ' Returns Nothing on a new annex, and after reading a file that lacks Q04-I02. This
            ' box has no Specified flag, so a Nothing check is the only presence test.
            Return Me.q04I02Field
        End Get
        Set
            ' Stores the reference as given. An empty string writes an empty Q04-I02 element, and
            ' a later read returns it as an empty string rather than Nothing.
            Me.q04I02Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same text form as Q04-I02. The string is written unchanged, so "007" appears as 007 in the
    ''' file, not as 7.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-I03", DataType:="positiveInteger")>  _
    Public Property Q04I03() As String
        Get
            Return Me.q04I03Field
        End Get
        Set
            ' No trimming or conversion happens here. Code that builds this text from a number
            ' decides its format, including any leading zeros or spaces.
            Me.q04I03Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-I04", DataType:="positiveInteger")>  _
    Public Property Q04I04() As String
        Get
            Return Me.q04I04Field
        End Get
        Set
            ' Text holding &, < or > is escaped on write. For example, "1<2" appears as 1&lt;2 in
            ' the file and reads back as "1<2".
            Me.q04I04Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q04-I05", DataType:="positiveInteger")>  _
    Public Property Q04I05() As String
        Get
            Return Me.q04I05Field
        End Get
        Set
            ' Last of the four Q04 text boxes. All four are set independently, and any left as
            ' Nothing is simply missing from the output.
            Me.q04I05Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer writes a Boolean as "true" or "false". On read it also accepts "1" and "0".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-1-2-opcao")>  _
    Public Property Q0412opcao() As Boolean
        Get
            ' Returns False both for an answered False and for a missing element, so check
            ' Q0412opcaoSpecified before trusting this value.
            Return Me.q0412opcaoField
        End Get
        Set
            ' Leaves the flag alone. Setting True here while Q0412opcaoSpecified is False still
            ' writes no Q04-1-2-opcao element.
            Me.q0412opcaoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML. XmlSerializer reads it before writing Q0412opcao
    ''' and omits that element while the flag is False. On read, the flag is set True only when the
    ''' element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0412opcaoSpecified() As Boolean
        Get
            Return Me.q0412opcaoFieldSpecified
        End Get
        Set
            ' Setting this False after a read drops the element on the next write but keeps the
            ' stored answer. Setting it True again later brings that old answer back into the
            ' output.
            Me.q0412opcaoFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written in lower case: True becomes true and False becomes false. A file value of True with
    ''' a capital T is not valid XML Boolean text and makes Deserialize throw.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04-3-4-opcao")>  _
    Public Property Q0434opcao() As Boolean
        Get
            Return Me.q0434opcaoField
        End Get
        Set
            ' Storing False is a real answer. It reaches the file as false once
            ' Q0434opcaoSpecified is True.
            Me.q0434opcaoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q0434opcaoSpecified() As Boolean
        Get
            Return Me.q0434opcaoFieldSpecified
        End Get
        Set
            ' The serializer looks for a Boolean property named exactly Q0434opcaoSpecified. If
            ' either member of the pair is renamed, Q04-3-4-opcao is written on every save.
            Me.q0434opcaoFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A value outside -128..127 in a file makes Deserialize throw, so no partial annex is
    ''' returned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q04A-opcao")>  _
    Public Property Q04Aopcao() As SByte
        Get
            ' Returns 0 when Q04A-opcao was absent. 0 is also a legal SByte answer, so
            ' Q04AopcaoSpecified decides which case applies.
            Return Me.q04AopcaoField
        End Get
        Set
            ' Accepts any SByte. A wider number must be converted first, and CSByte(200) raises
            ' OverflowException before this setter is reached.
            Me.q04AopcaoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The SByte is written as plain digits with a leading minus for negatives, so -3 is written as
    ''' -3 and 12 as 12.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q04AopcaoSpecified() As Boolean
        Get
            Return Me.q04AopcaoFieldSpecified
        End Get
        Set
            ' A number with a decimal part, such as 5.0, is not integer text, so a file holding it
            ' in Q04A-opcao fails to read.
            Me.q04AopcaoFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimals are written with the invariant culture whatever the Windows regional settings. For
    ''' example, 1234,56 typed in a Portuguese form is written as "1234.56", and -10,5 as "-10.5".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-I101")>  _
    Public Property Q05I101() As Decimal
        Get
            ' Returns the Decimal with its scale intact, so 12.50 is written as 12.50 and 12.5 as
            ' 12.5. The two compare equal in code but differ in the file.
            Return Me.q05I101Field
        End Get
        Set
            ' No rounding happens here. 100D / 3D stored as is is written with all its decimal
            ' places, while Math.Round(100D / 3D, 2) is written as 33.33.
            Me.q05I101Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q05I101 = 0 with Q05I101Specified = True writes &lt;Q05-I101&gt;0&lt;/Q05-I101&gt;. With the
    ''' flag False the element is omitted. After reading a file without this element, the value is 0
    ''' and the flag is False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05I101Specified() As Boolean
        Get
            Return Me.q05I101FieldSpecified
        End Get
        Set
            ' Only this flag decides whether Q05-I101 appears. The Q05I101 setter never changes
            ' it.
            Me.q05I101FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' On read the text must use a dot for decimals. 1234.56 is accepted, while 1234,56 or 1,234.56
    ''' makes Deserialize throw.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-I102")>  _
    Public Property Q05I102() As Decimal
        Get
            Return Me.q05I102Field
        End Get
        Set
            ' Stores the new value only. A box read from a file keeps its True flag when code
            ' later changes the value.
            Me.q05I102Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Pairing is by name: XmlSerializer looks for a Boolean property called Q05I102Specified. If
    ''' either side is renamed, the pair breaks and Q05-I102 is written on every save, even as 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05I102Specified() As Boolean
        Get
            Return Me.q05I102FieldSpecified
        End Get
        Set
            Me.q05I102FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name comes from this attribute, not from the property name. Renaming Q05I103
    ''' leaves the XML name Q05-I103 unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-I103")>  _
    Public Property Q05I103() As Decimal
        Get
            Return Me.q05I103Field
        End Get
        Set
            ' Negative values pass through unchanged: -250 is stored and written as -250.
            Me.q05I103Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05I103Specified() As Boolean
        Get
            Return Me.q05I103FieldSpecified
        End Get
        Set
            Me.q05I103FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Large values are written without group separators. 1000000 is written as 1000000, and
    ''' 1234567.8 as 1234567.8.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-I104")>  _
    Public Property Q05I104() As Decimal
        Get
            Return Me.q05I104Field
        End Get
        Set
            Me.q05I104Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05I104Specified() As Boolean
        Get
            Return Me.q05I104FieldSpecified
        End Get
        Set
            ' The flag and the value are separate, so code can mark Q05-I104 present before or
            ' after assigning its value. Only the state at write time counts.
            Me.q05I104FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Exponent text such as 1E3 is not valid decimal text, so a file holding it in Q05-I105 fails
    ''' to read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-I105")>  _
    Public Property Q05I105() As Decimal
        Get
            Return Me.q05I105Field
        End Get
        Set
            ' Leading and trailing spaces around a number in the file are tolerated on read. A
            ' thousands separator is not.
            Me.q05I105Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' An empty Q05-I105 element in a file is not a number and fails the read. Leaving the element
    ''' out is the only way to leave a Decimal box empty.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05I105Specified() As Boolean
        Get
            Return Me.q05I105FieldSpecified
        End Get
        Set
            Me.q05I105FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' On read, the elements of this annex may arrive in any order. Only writing follows the
    ''' declared order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-I106")>  _
    Public Property Q05I106() As Decimal
        Get
            Return Me.q05I106Field
        End Get
        Set
            Me.q05I106Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Copying this box to another annex takes both Q05I106 and Q05I106Specified. If only the value
    ''' is copied, the target's element is left out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05I106Specified() As Boolean
        Get
            Return Me.q05I106FieldSpecified
        End Get
        Set
            Me.q05I106FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' If a file holds Q05-I107 twice in one annex, the reader takes the first and skips the second
    ''' as an unknown node.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-I107")>  _
    Public Property Q05I107() As Decimal
        Get
            Return Me.q05I107Field
        End Get
        Set
            Me.q05I107Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05I107Specified() As Boolean
        Get
            Return Me.q05I107FieldSpecified
        End Get
        Set
            Me.q05I107FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element names match case-sensitively, so q05-i108 in a file is not this box and is skipped
    ''' on read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-I108")>  _
    Public Property Q05I108() As Decimal
        Get
            Return Me.q05I108Field
        End Get
        Set
            Me.q05I108Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05I108Specified() As Boolean
        Get
            Return Me.q05I108FieldSpecified
        End Get
        Set
            Me.q05I108FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading matches the element's namespace as well as its name. A Q05-I109 in a namespace other
    ''' than the class's XmlType namespace is skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-I109")>  _
    Public Property Q05I109() As Decimal
        Get
            Return Me.q05I109Field
        End Get
        Set
            Me.q05I109Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05I109Specified() As Boolean
        Get
            Return Me.q05I109FieldSpecified
        End Get
        Set
            ' Unset flags leave no trace in the output. A fresh annex with every flag False, every
            ' text Nothing, every array Nothing and id Nothing writes an annex element with no
            ' children and no attribute.
            Me.q05I109FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer writes elements in the order the properties are declared. Moving this pair
    ''' moves the Q05-I135 element within the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-I135")>  _
    Public Property Q05I135() As Decimal
        Get
            Return Me.q05I135Field
        End Get
        Set
            Me.q05I135Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05I135Specified() As Boolean
        Get
            Return Me.q05I135FieldSpecified
        End Get
        Set
            Me.q05I135FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Resulting order: with 109, 135 and 110 all set, the output holds Q05-I109, Q05-I135 and
    ''' Q05-I110 in that sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-I110")>  _
    Public Property Q05I110() As Decimal
        Get
            Return Me.q05I110Field
        End Get
        Set
            ' Box 110 resumes the numeric run after 135. Setting it has no effect on Q05I135 or
            ' its flag.
            Me.q05I110Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05I110Specified() As Boolean
        Get
            Return Me.q05I110FieldSpecified
        End Get
        Set
            Me.q05I110FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A read that finds Q05-I111 sets both the value and Q05I111Specified. Code that checks only
    ''' the value cannot tell a read 0 from an absent box.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-I111")>  _
    Public Property Q05I111() As Decimal
        Get
            Return Me.q05I111Field
        End Get
        Set
            Me.q05I111Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05I111Specified() As Boolean
        Get
            Return Me.q05I111FieldSpecified
        End Get
        Set
            Me.q05I111FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Removing the Set block would make XmlSerializer skip this box on both write and read,
    ''' because it ignores read-only properties of this kind.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-I112")>  _
    Public Property Q05I112() As Decimal
        Get
            Return Me.q05I112Field
        End Get
        Set
            ' Decimal arithmetic keeps scale, and that scale reaches the file. 2.5D * 4D stores
            ' 10.0 and is written as 10.0, and 1.10D + 2.2D is written as 3.30.
            Me.q05I112Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05I112Specified() As Boolean
        Get
            Return Me.q05I112FieldSpecified
        End Get
        Set
            Me.q05I112FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal keeps up to 28 or 29 significant digits. A file value outside the Decimal range
    ''' makes Deserialize throw, and no part of the annex is returned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-I113")>  _
    Public Property Q05I113() As Decimal
        Get
            Return Me.q05I113Field
        End Get
        Set
            Me.q05I113Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05I113Specified() As Boolean
        Get
            Return Me.q05I113FieldSpecified
        End Get
        Set
            Me.q05I113FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stepping into this getter or setter in the debugger goes straight past it, because the class
    ''' carries DebuggerStepThrough.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-I114")>  _
    Public Property Q05I114() As Decimal
        Get
            Return Me.q05I114Field
        End Get
        Set
            Me.q05I114Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05I114Specified() As Boolean
        Get
            Return Me.q05I114FieldSpecified
        End Get
        Set
            Me.q05I114FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-I115")>  _
    Public Property Q05I115() As Decimal
        Get
            Return Me.q05I115Field
        End Get
        Set
            ' Math.Round on a Decimal rounds halves to even by default. Math.Round(2.345D, 2)
            ' gives 2.34, and passing MidpointRounding.AwayFromZero gives 2.35; either is written
            ' exactly as returned.
            Me.q05I115Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05I115Specified() As Boolean
        Get
            Return Me.q05I115FieldSpecified
        End Get
        Set
            Me.q05I115FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' To empty this box, set Q05I116Specified to False. Assigning 0 alone keeps a written 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-I116")>  _
    Public Property Q05I116() As Decimal
        Get
            Return Me.q05I116Field
        End Get
        Set
            Me.q05I116Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05I116Specified() As Boolean
        Get
            Return Me.q05I116FieldSpecified
        End Get
        Set
            Me.q05I116FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-I117")>  _
    Public Property Q05I117() As Decimal
        Get
            Return Me.q05I117Field
        End Get
        Set
            Me.q05I117Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05I117Specified() As Boolean
        Get
            Return Me.q05I117FieldSpecified
        End Get
        Set
            Me.q05I117FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A flag can be True with any value, including 0 and negative numbers. Nothing ties presence
    ''' to the value being nonzero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-I118")>  _
    Public Property Q05I118() As Decimal
        Get
            Return Me.q05I118Field
        End Get
        Set
            Me.q05I118Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05I118Specified() As Boolean
        Get
            Return Me.q05I118FieldSpecified
        End Get
        Set
            Me.q05I118FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-I119")>  _
    Public Property Q05I119() As Decimal
        Get
            Return Me.q05I119Field
        End Get
        Set
            Me.q05I119Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05I119Specified() As Boolean
        Get
            Return Me.q05I119FieldSpecified
        End Get
        Set
            Me.q05I119FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer calls this getter while writing, and calls the setter while reading once for
    ''' the element it finds. No other code in the class fills the field during a read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-I120")>  _
    Public Property Q05I120() As Decimal
        Get
            Return Me.q05I120Field
        End Get
        Set
            Me.q05I120Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05I120Specified() As Boolean
        Get
            Return Me.q05I120FieldSpecified
        End Get
        Set
            Me.q05I120FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05-I121")>  _
    Public Property Q05I121() As Decimal
        Get
            Return Me.q05I121Field
        End Get
        Set
            Me.q05I121Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05I121Specified() As Boolean
        Get
            Return Me.q05I121FieldSpecified
        End Get
        Set
            Me.q05I121FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A nonzero value with its flag False is lost on write. After a read it comes back as 0 with
    ''' the flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-I122")>  _
    Public Property Q05I122() As Decimal
        Get
            Return Me.q05I122Field
        End Get
        Set
            Me.q05I122Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05I122Specified() As Boolean
        Get
            Return Me.q05I122FieldSpecified
        End Get
        Set
            Me.q05I122FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal.Parse("0.00") keeps a scale of 2, so that value is written as 0.00, while 0D is
    ''' written as 0. Both read back equal to zero.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-I123")>  _
    Public Property Q05I123() As Decimal
        Get
            Return Me.q05I123Field
        End Get
        Set
            Me.q05I123Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05I123Specified() As Boolean
        Get
            Return Me.q05I123FieldSpecified
        End Get
        Set
            Me.q05I123FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last Q05 box. The Q05A boxes that follow are separate elements with flags of their own.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05-I124")>  _
    Public Property Q05I124() As Decimal
        Get
            Return Me.q05I124Field
        End Get
        Set
            Me.q05I124Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05I124Specified() As Boolean
        Get
            Return Me.q05I124FieldSpecified
        End Get
        Set
            ' Flags are not grouped by table. Even with every Q05 flag False, the Q05A, Q06 and
            ' later boxes are still written if their own flags are True.
            Me.q05I124FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Property names are the element names with the hyphens removed. For example,
    ''' "Q05A-I6017-1-soma" becomes Q05AI60171soma.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6001-1")>  _
    Public Property Q05AI60011() As Decimal
        Get
            ' Column 1 of row 6001. Its column-2 partner Q05AI60012 is read and written on its
            ' own.
            Return Me.q05AI60011Field
        End Get
        Set
            Me.q05AI60011Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60011Specified() As Boolean
        Get
            Return Me.q05AI60011FieldSpecified
        End Get
        Set
            ' This flag covers column 1 only. Column 2 of row 6001 has its own flag.
            Me.q05AI60011FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' With only column 2 of row 6001 set, the output holds Q05A-I6001-2 with no Q05A-I6001-1
    ''' before it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6001-2")>  _
    Public Property Q05AI60012() As Decimal
        Get
            Return Me.q05AI60012Field
        End Get
        Set
            Me.q05AI60012Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60012Specified() As Boolean
        Get
            Return Me.q05AI60012FieldSpecified
        End Get
        Set
            Me.q05AI60012FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6002-1")>  _
    Public Property Q05AI60021() As Decimal
        Get
            Return Me.q05AI60021Field
        End Get
        Set
            Me.q05AI60021Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60021Specified() As Boolean
        Get
            Return Me.q05AI60021FieldSpecified
        End Get
        Set
            Me.q05AI60021FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6002-2")>  _
    Public Property Q05AI60022() As Decimal
        Get
            Return Me.q05AI60022Field
        End Get
        Set
            Me.q05AI60022Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60022Specified() As Boolean
        Get
            Return Me.q05AI60022FieldSpecified
        End Get
        Set
            Me.q05AI60022FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Row and column exist only in the element name. The class has no row object that groups the
    ''' two columns.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6003-1")>  _
    Public Property Q05AI60031() As Decimal
        Get
            Return Me.q05AI60031Field
        End Get
        Set
            Me.q05AI60031Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60031Specified() As Boolean
        Get
            Return Me.q05AI60031FieldSpecified
        End Get
        Set
            Me.q05AI60031FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6003-2")>  _
    Public Property Q05AI60032() As Decimal
        Get
            Return Me.q05AI60032Field
        End Get
        Set
            Me.q05AI60032Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60032Specified() As Boolean
        Get
            Return Me.q05AI60032FieldSpecified
        End Get
        Set
            Me.q05AI60032FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6004-1")>  _
    Public Property Q05AI60041() As Decimal
        Get
            Return Me.q05AI60041Field
        End Get
        Set
            Me.q05AI60041Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60041Specified() As Boolean
        Get
            Return Me.q05AI60041FieldSpecified
        End Get
        Set
            Me.q05AI60041FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6004-2")>  _
    Public Property Q05AI60042() As Decimal
        Get
            Return Me.q05AI60042Field
        End Get
        Set
            Me.q05AI60042Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60042Specified() As Boolean
        Get
            Return Me.q05AI60042FieldSpecified
        End Get
        Set
            Me.q05AI60042FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' To clear row 6005 entirely, set both Q05AI60051Specified and Q05AI60052Specified to False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6005-1")>  _
    Public Property Q05AI60051() As Decimal
        Get
            Return Me.q05AI60051Field
        End Get
        Set
            Me.q05AI60051Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60051Specified() As Boolean
        Get
            Return Me.q05AI60051FieldSpecified
        End Get
        Set
            Me.q05AI60051FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6005-2")>  _
    Public Property Q05AI60052() As Decimal
        Get
            Return Me.q05AI60052Field
        End Get
        Set
            Me.q05AI60052Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60052Specified() As Boolean
        Get
            Return Me.q05AI60052FieldSpecified
        End Get
        Set
            Me.q05AI60052FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6006-1")>  _
    Public Property Q05AI60061() As Decimal
        Get
            Return Me.q05AI60061Field
        End Get
        Set
            Me.q05AI60061Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60061Specified() As Boolean
        Get
            Return Me.q05AI60061FieldSpecified
        End Get
        Set
            Me.q05AI60061FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6006-2")>  _
    Public Property Q05AI60062() As Decimal
        Get
            Return Me.q05AI60062Field
        End Get
        Set
            Me.q05AI60062Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60062Specified() As Boolean
        Get
            Return Me.q05AI60062FieldSpecified
        End Get
        Set
            Me.q05AI60062FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Within a row, column 1 is written before column 2, following the declarations.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6007-1")>  _
    Public Property Q05AI60071() As Decimal
        Get
            Return Me.q05AI60071Field
        End Get
        Set
            Me.q05AI60071Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60071Specified() As Boolean
        Get
            Return Me.q05AI60071FieldSpecified
        End Get
        Set
            Me.q05AI60071FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6007-2")>  _
    Public Property Q05AI60072() As Decimal
        Get
            Return Me.q05AI60072Field
        End Get
        Set
            Me.q05AI60072Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60072Specified() As Boolean
        Get
            Return Me.q05AI60072FieldSpecified
        End Get
        Set
            Me.q05AI60072FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6008-1")>  _
    Public Property Q05AI60081() As Decimal
        Get
            Return Me.q05AI60081Field
        End Get
        Set
            Me.q05AI60081Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60081Specified() As Boolean
        Get
            Return Me.q05AI60081FieldSpecified
        End Get
        Set
            Me.q05AI60081FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6008-2")>  _
    Public Property Q05AI60082() As Decimal
        Get
            Return Me.q05AI60082Field
        End Get
        Set
            Me.q05AI60082Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60082Specified() As Boolean
        Get
            Return Me.q05AI60082FieldSpecified
        End Get
        Set
            Me.q05AI60082FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The two columns of a row are independent. Nothing compares Q05AI60091 with Q05AI60092.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6009-1")>  _
    Public Property Q05AI60091() As Decimal
        Get
            Return Me.q05AI60091Field
        End Get
        Set
            Me.q05AI60091Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60091Specified() As Boolean
        Get
            Return Me.q05AI60091FieldSpecified
        End Get
        Set
            Me.q05AI60091FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6009-2")>  _
    Public Property Q05AI60092() As Decimal
        Get
            Return Me.q05AI60092Field
        End Get
        Set
            Me.q05AI60092Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60092Specified() As Boolean
        Get
            Return Me.q05AI60092FieldSpecified
        End Get
        Set
            Me.q05AI60092FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6010-1")>  _
    Public Property Q05AI60101() As Decimal
        Get
            Return Me.q05AI60101Field
        End Get
        Set
            Me.q05AI60101Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60101Specified() As Boolean
        Get
            Return Me.q05AI60101FieldSpecified
        End Get
        Set
            Me.q05AI60101FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6010-2")>  _
    Public Property Q05AI60102() As Decimal
        Get
            Return Me.q05AI60102Field
        End Get
        Set
            Me.q05AI60102Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60102Specified() As Boolean
        Get
            Return Me.q05AI60102FieldSpecified
        End Get
        Set
            Me.q05AI60102FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting Q05AI60111 to 500 with its flag True writes Q05A-I6011-1 holding 500. Setting
    ''' Q05AI60112 without its flag writes nothing for column 2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6011-1")>  _
    Public Property Q05AI60111() As Decimal
        Get
            Return Me.q05AI60111Field
        End Get
        Set
            Me.q05AI60111Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60111Specified() As Boolean
        Get
            Return Me.q05AI60111FieldSpecified
        End Get
        Set
            Me.q05AI60111FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6011-2")>  _
    Public Property Q05AI60112() As Decimal
        Get
            Return Me.q05AI60112Field
        End Get
        Set
            Me.q05AI60112Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60112Specified() As Boolean
        Get
            Return Me.q05AI60112FieldSpecified
        End Get
        Set
            Me.q05AI60112FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6012-1")>  _
    Public Property Q05AI60121() As Decimal
        Get
            Return Me.q05AI60121Field
        End Get
        Set
            Me.q05AI60121Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60121Specified() As Boolean
        Get
            Return Me.q05AI60121FieldSpecified
        End Get
        Set
            Me.q05AI60121FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6012-2")>  _
    Public Property Q05AI60122() As Decimal
        Get
            Return Me.q05AI60122Field
        End Get
        Set
            Me.q05AI60122Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60122Specified() As Boolean
        Get
            Return Me.q05AI60122FieldSpecified
        End Get
        Set
            Me.q05AI60122FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading a row where only Q05A-I6013-2 is present leaves this value at 0 and its flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6013-1")>  _
    Public Property Q05AI60131() As Decimal
        Get
            Return Me.q05AI60131Field
        End Get
        Set
            Me.q05AI60131Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60131Specified() As Boolean
        Get
            Return Me.q05AI60131FieldSpecified
        End Get
        Set
            Me.q05AI60131FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6013-2")>  _
    Public Property Q05AI60132() As Decimal
        Get
            Return Me.q05AI60132Field
        End Get
        Set
            Me.q05AI60132Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60132Specified() As Boolean
        Get
            Return Me.q05AI60132FieldSpecified
        End Get
        Set
            Me.q05AI60132FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6014-1")>  _
    Public Property Q05AI60141() As Decimal
        Get
            Return Me.q05AI60141Field
        End Get
        Set
            Me.q05AI60141Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60141Specified() As Boolean
        Get
            Return Me.q05AI60141FieldSpecified
        End Get
        Set
            Me.q05AI60141FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6014-2")>  _
    Public Property Q05AI60142() As Decimal
        Get
            Return Me.q05AI60142Field
        End Get
        Set
            Me.q05AI60142Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60142Specified() As Boolean
        Get
            Return Me.q05AI60142FieldSpecified
        End Get
        Set
            Me.q05AI60142FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6015-1")>  _
    Public Property Q05AI60151() As Decimal
        Get
            ' The getter returns the stored value and does not read any other box, so its result
            ' does not depend on the order in which the other boxes were set.
            Return Me.q05AI60151Field
        End Get
        Set
            Me.q05AI60151Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60151Specified() As Boolean
        Get
            Return Me.q05AI60151FieldSpecified
        End Get
        Set
            Me.q05AI60151FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6015-2")>  _
    Public Property Q05AI60152() As Decimal
        Get
            Return Me.q05AI60152Field
        End Get
        Set
            Me.q05AI60152Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60152Specified() As Boolean
        Get
            Return Me.q05AI60152FieldSpecified
        End Get
        Set
            Me.q05AI60152FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6016-1")>  _
    Public Property Q05AI60161() As Decimal
        Get
            Return Me.q05AI60161Field
        End Get
        Set
            Me.q05AI60161Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60161Specified() As Boolean
        Get
            Return Me.q05AI60161FieldSpecified
        End Get
        Set
            Me.q05AI60161FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6016-2")>  _
    Public Property Q05AI60162() As Decimal
        Get
            Return Me.q05AI60162Field
        End Get
        Set
            Me.q05AI60162Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60162Specified() As Boolean
        Get
            Return Me.q05AI60162FieldSpecified
        End Get
        Set
            Me.q05AI60162FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A -soma value is written exactly as set, even if it differs from the sum of any other boxes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6017-1-soma")>  _
    Public Property Q05AI60171soma() As Decimal
        Get
            ' Returns whatever was last set or read. It is not refreshed when other Q05A boxes
            ' change.
            Return Me.q05AI60171somaField
        End Get
        Set
            Me.q05AI60171somaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A value worked out by calling code needs this flag set True, or it is left out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60171somaSpecified() As Boolean
        Get
            Return Me.q05AI60171somaFieldSpecified
        End Get
        Set
            Me.q05AI60171somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6017-2-soma")>  _
    Public Property Q05AI60172soma() As Decimal
        Get
            ' Column-2 -soma box of row 6017. When both flags are True it is written right after
            ' the column-1 one.
            Return Me.q05AI60172somaField
        End Get
        Set
            Me.q05AI60172somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60172somaSpecified() As Boolean
        Get
            Return Me.q05AI60172somaFieldSpecified
        End Get
        Set
            Me.q05AI60172somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An ordinary row again, after the 6017 -soma pair.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6018-1")>  _
    Public Property Q05AI60181() As Decimal
        Get
            Return Me.q05AI60181Field
        End Get
        Set
            Me.q05AI60181Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60181Specified() As Boolean
        Get
            Return Me.q05AI60181FieldSpecified
        End Get
        Set
            Me.q05AI60181FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6018-2")>  _
    Public Property Q05AI60182() As Decimal
        Get
            Return Me.q05AI60182Field
        End Get
        Set
            Me.q05AI60182Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60182Specified() As Boolean
        Get
            Return Me.q05AI60182FieldSpecified
        End Get
        Set
            Me.q05AI60182FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6019-1")>  _
    Public Property Q05AI60191() As Decimal
        Get
            Return Me.q05AI60191Field
        End Get
        Set
            Me.q05AI60191Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60191Specified() As Boolean
        Get
            Return Me.q05AI60191FieldSpecified
        End Get
        Set
            Me.q05AI60191FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6019-2")>  _
    Public Property Q05AI60192() As Decimal
        Get
            Return Me.q05AI60192Field
        End Get
        Set
            Me.q05AI60192Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60192Specified() As Boolean
        Get
            Return Me.q05AI60192FieldSpecified
        End Get
        Set
            Me.q05AI60192FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Second -soma pair, two rows after the first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6020-1-soma")>  _
    Public Property Q05AI60201soma() As Decimal
        Get
            Return Me.q05AI60201somaField
        End Get
        Set
            Me.q05AI60201somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60201somaSpecified() As Boolean
        Get
            Return Me.q05AI60201somaFieldSpecified
        End Get
        Set
            Me.q05AI60201somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6020-2-soma")>  _
    Public Property Q05AI60202soma() As Decimal
        Get
            Return Me.q05AI60202somaField
        End Get
        Set
            Me.q05AI60202somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60202somaSpecified() As Boolean
        Get
            Return Me.q05AI60202somaFieldSpecified
        End Get
        Set
            Me.q05AI60202somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6021-1")>  _
    Public Property Q05AI60211() As Decimal
        Get
            Return Me.q05AI60211Field
        End Get
        Set
            Me.q05AI60211Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60211Specified() As Boolean
        Get
            Return Me.q05AI60211FieldSpecified
        End Get
        Set
            Me.q05AI60211FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6021-2")>  _
    Public Property Q05AI60212() As Decimal
        Get
            Return Me.q05AI60212Field
        End Get
        Set
            Me.q05AI60212Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60212Specified() As Boolean
        Get
            Return Me.q05AI60212FieldSpecified
        End Get
        Set
            Me.q05AI60212FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6022-1")>  _
    Public Property Q05AI60221() As Decimal
        Get
            Return Me.q05AI60221Field
        End Get
        Set
            Me.q05AI60221Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60221Specified() As Boolean
        Get
            Return Me.q05AI60221FieldSpecified
        End Get
        Set
            Me.q05AI60221FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6022-2")>  _
    Public Property Q05AI60222() As Decimal
        Get
            Return Me.q05AI60222Field
        End Get
        Set
            Me.q05AI60222Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60222Specified() As Boolean
        Get
            Return Me.q05AI60222FieldSpecified
        End Get
        Set
            Me.q05AI60222FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Third -soma pair. Row 6024 then sits alone before the fourth pair at 6025.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6023-1-soma")>  _
    Public Property Q05AI60231soma() As Decimal
        Get
            Return Me.q05AI60231somaField
        End Get
        Set
            Me.q05AI60231somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60231somaSpecified() As Boolean
        Get
            Return Me.q05AI60231somaFieldSpecified
        End Get
        Set
            Me.q05AI60231somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6023-2-soma")>  _
    Public Property Q05AI60232soma() As Decimal
        Get
            Return Me.q05AI60232somaField
        End Get
        Set
            Me.q05AI60232somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60232somaSpecified() As Boolean
        Get
            Return Me.q05AI60232somaFieldSpecified
        End Get
        Set
            Me.q05AI60232somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6024-1")>  _
    Public Property Q05AI60241() As Decimal
        Get
            Return Me.q05AI60241Field
        End Get
        Set
            Me.q05AI60241Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60241Specified() As Boolean
        Get
            Return Me.q05AI60241FieldSpecified
        End Get
        Set
            Me.q05AI60241FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6024-2")>  _
    Public Property Q05AI60242() As Decimal
        Get
            Return Me.q05AI60242Field
        End Get
        Set
            Me.q05AI60242Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60242Specified() As Boolean
        Get
            Return Me.q05AI60242FieldSpecified
        End Get
        Set
            Me.q05AI60242FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Fourth -soma pair, one row before the end of Q05A.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6025-1-soma")>  _
    Public Property Q05AI60251soma() As Decimal
        Get
            Return Me.q05AI60251somaField
        End Get
        Set
            Me.q05AI60251somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60251somaSpecified() As Boolean
        Get
            Return Me.q05AI60251somaFieldSpecified
        End Get
        Set
            Me.q05AI60251somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6025-2-soma")>  _
    Public Property Q05AI60252soma() As Decimal
        Get
            Return Me.q05AI60252somaField
        End Get
        Set
            Me.q05AI60252somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60252somaSpecified() As Boolean
        Get
            Return Me.q05AI60252somaFieldSpecified
        End Get
        Set
            Me.q05AI60252somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last Q05A row. Unlike 6017, 6020, 6023 and 6025, it carries no -soma suffix.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6026-1")>  _
    Public Property Q05AI60261() As Decimal
        Get
            Return Me.q05AI60261Field
        End Get
        Set
            Me.q05AI60261Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60261Specified() As Boolean
        Get
            Return Me.q05AI60261FieldSpecified
        End Get
        Set
            Me.q05AI60261FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q05A-I6026-2")>  _
    Public Property Q05AI60262() As Decimal
        Get
            Return Me.q05AI60262Field
        End Get
        Set
            Me.q05AI60262Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q05AI60262Specified() As Boolean
        Get
            Return Me.q05AI60262FieldSpecified
        End Get
        Set
            Me.q05AI60262FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Not the same element as Q05I135. Code that fills one does not fill the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-I125")>  _
    Public Property Q06I125() As Decimal
        Get
            ' On a fresh annex this returns 0 and Q06I125Specified is False, so nothing from Q06
            ' is written until code sets the flags.
            Return Me.q06I125Field
        End Get
        Set
            Me.q06I125Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06I125Specified() As Boolean
        Get
            Return Me.q06I125FieldSpecified
        End Get
        Set
            Me.q06I125FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same Decimal-plus-flag form as Q05. Q06 runs from 125 to 145 without gaps.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-I126")>  _
    Public Property Q06I126() As Decimal
        Get
            Return Me.q06I126Field
        End Get
        Set
            Me.q06I126Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06I126Specified() As Boolean
        Get
            Return Me.q06I126FieldSpecified
        End Get
        Set
            Me.q06I126FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-I127")>  _
    Public Property Q06I127() As Decimal
        Get
            Return Me.q06I127Field
        End Get
        Set
            Me.q06I127Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06I127Specified() As Boolean
        Get
            Return Me.q06I127FieldSpecified
        End Get
        Set
            Me.q06I127FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-I128")>  _
    Public Property Q06I128() As Decimal
        Get
            Return Me.q06I128Field
        End Get
        Set
            Me.q06I128Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06I128Specified() As Boolean
        Get
            Return Me.q06I128FieldSpecified
        End Get
        Set
            Me.q06I128FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-I129")>  _
    Public Property Q06I129() As Decimal
        Get
            Return Me.q06I129Field
        End Get
        Set
            Me.q06I129Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06I129Specified() As Boolean
        Get
            Return Me.q06I129FieldSpecified
        End Get
        Set
            Me.q06I129FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-I130")>  _
    Public Property Q06I130() As Decimal
        Get
            Return Me.q06I130Field
        End Get
        Set
            Me.q06I130Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06I130Specified() As Boolean
        Get
            Return Me.q06I130FieldSpecified
        End Get
        Set
            Me.q06I130FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading a file that holds Q06-I131 as 0 sets this to 0 and its flag True, so code can tell
    ''' an entered zero from an empty box.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-I131")>  _
    Public Property Q06I131() As Decimal
        Get
            Return Me.q06I131Field
        End Get
        Set
            Me.q06I131Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06I131Specified() As Boolean
        Get
            Return Me.q06I131FieldSpecified
        End Get
        Set
            Me.q06I131FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-I132")>  _
    Public Property Q06I132() As Decimal
        Get
            Return Me.q06I132Field
        End Get
        Set
            Me.q06I132Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06I132Specified() As Boolean
        Get
            Return Me.q06I132FieldSpecified
        End Get
        Set
            Me.q06I132FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-I133")>  _
    Public Property Q06I133() As Decimal
        Get
            Return Me.q06I133Field
        End Get
        Set
            Me.q06I133Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06I133Specified() As Boolean
        Get
            Return Me.q06I133FieldSpecified
        End Get
        Set
            Me.q06I133FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-I134")>  _
    Public Property Q06I134() As Decimal
        Get
            Return Me.q06I134Field
        End Get
        Set
            Me.q06I134Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06I134Specified() As Boolean
        Get
            Return Me.q06I134FieldSpecified
        End Get
        Set
            Me.q06I134FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name Q06-I135 is what separates this box from Q05-I135 in the file, and both can
    ''' be present in one annex.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-I135")>  _
    Public Property Q06I135() As Decimal
        Get
            Return Me.q06I135Field
        End Get
        Set
            Me.q06I135Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06I135Specified() As Boolean
        Get
            Return Me.q06I135FieldSpecified
        End Get
        Set
            ' Setting this flag does not touch Q05I135Specified.
            Me.q06I135FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-I136")>  _
    Public Property Q06I136() As Decimal
        Get
            Return Me.q06I136Field
        End Get
        Set
            Me.q06I136Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06I136Specified() As Boolean
        Get
            Return Me.q06I136FieldSpecified
        End Get
        Set
            Me.q06I136FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-I137")>  _
    Public Property Q06I137() As Decimal
        Get
            Return Me.q06I137Field
        End Get
        Set
            Me.q06I137Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06I137Specified() As Boolean
        Get
            Return Me.q06I137FieldSpecified
        End Get
        Set
            Me.q06I137FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-I138")>  _
    Public Property Q06I138() As Decimal
        Get
            Return Me.q06I138Field
        End Get
        Set
            Me.q06I138Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06I138Specified() As Boolean
        Get
            Return Me.q06I138FieldSpecified
        End Get
        Set
            Me.q06I138FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-I139")>  _
    Public Property Q06I139() As Decimal
        Get
            Return Me.q06I139Field
        End Get
        Set
            Me.q06I139Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06I139Specified() As Boolean
        Get
            Return Me.q06I139FieldSpecified
        End Get
        Set
            Me.q06I139FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-I140")>  _
    Public Property Q06I140() As Decimal
        Get
            Return Me.q06I140Field
        End Get
        Set
            Me.q06I140Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06I140Specified() As Boolean
        Get
            Return Me.q06I140FieldSpecified
        End Get
        Set
            Me.q06I140FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-I141")>  _
    Public Property Q06I141() As Decimal
        Get
            Return Me.q06I141Field
        End Get
        Set
            Me.q06I141Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06I141Specified() As Boolean
        Get
            Return Me.q06I141FieldSpecified
        End Get
        Set
            Me.q06I141FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-I142")>  _
    Public Property Q06I142() As Decimal
        Get
            Return Me.q06I142Field
        End Get
        Set
            Me.q06I142Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06I142Specified() As Boolean
        Get
            Return Me.q06I142FieldSpecified
        End Get
        Set
            Me.q06I142FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-I143")>  _
    Public Property Q06I143() As Decimal
        Get
            Return Me.q06I143Field
        End Get
        Set
            Me.q06I143Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06I143Specified() As Boolean
        Get
            Return Me.q06I143FieldSpecified
        End Get
        Set
            Me.q06I143FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q06-I144")>  _
    Public Property Q06I144() As Decimal
        Get
            Return Me.q06I144Field
        End Get
        Set
            Me.q06I144Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06I144Specified() As Boolean
        Get
            Return Me.q06I144FieldSpecified
        End Get
        Set
            Me.q06I144FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last Q06 box. Q07 follows with its own numbering.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q06-I145")>  _
    Public Property Q06I145() As Decimal
        Get
            Return Me.q06I145Field
        End Get
        Set
            Me.q06I145Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q06I145Specified() As Boolean
        Get
            Return Me.q06I145FieldSpecified
        End Get
        Set
            Me.q06I145FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q07 opens at 201. Like every Decimal box, it is written only while Q07I201Specified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-I201")>  _
    Public Property Q07I201() As Decimal
        Get
            Return Me.q07I201Field
        End Get
        Set
            Me.q07I201Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07I201Specified() As Boolean
        Get
            Return Me.q07I201FieldSpecified
        End Get
        Set
            Me.q07I201FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-I202")>  _
    Public Property Q07I202() As Decimal
        Get
            Return Me.q07I202Field
        End Get
        Set
            Me.q07I202Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07I202Specified() As Boolean
        Get
            Return Me.q07I202FieldSpecified
        End Get
        Set
            Me.q07I202FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-I203")>  _
    Public Property Q07I203() As Decimal
        Get
            Return Me.q07I203Field
        End Get
        Set
            Me.q07I203Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07I203Specified() As Boolean
        Get
            Return Me.q07I203FieldSpecified
        End Get
        Set
            Me.q07I203FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-I204")>  _
    Public Property Q07I204() As Decimal
        Get
            Return Me.q07I204Field
        End Get
        Set
            Me.q07I204Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07I204Specified() As Boolean
        Get
            Return Me.q07I204FieldSpecified
        End Get
        Set
            Me.q07I204FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-I205")>  _
    Public Property Q07I205() As Decimal
        Get
            Return Me.q07I205Field
        End Get
        Set
            Me.q07I205Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07I205Specified() As Boolean
        Get
            Return Me.q07I205FieldSpecified
        End Get
        Set
            Me.q07I205FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-I206")>  _
    Public Property Q07I206() As Decimal
        Get
            Return Me.q07I206Field
        End Get
        Set
            Me.q07I206Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07I206Specified() As Boolean
        Get
            Return Me.q07I206FieldSpecified
        End Get
        Set
            Me.q07I206FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-I207")>  _
    Public Property Q07I207() As Decimal
        Get
            Return Me.q07I207Field
        End Get
        Set
            Me.q07I207Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07I207Specified() As Boolean
        Get
            Return Me.q07I207FieldSpecified
        End Get
        Set
            Me.q07I207FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-I208")>  _
    Public Property Q07I208() As Decimal
        Get
            Return Me.q07I208Field
        End Get
        Set
            Me.q07I208Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07I208Specified() As Boolean
        Get
            Return Me.q07I208FieldSpecified
        End Get
        Set
            Me.q07I208FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-I209")>  _
    Public Property Q07I209() As Decimal
        Get
            Return Me.q07I209Field
        End Get
        Set
            Me.q07I209Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07I209Specified() As Boolean
        Get
            Return Me.q07I209FieldSpecified
        End Get
        Set
            Me.q07I209FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-I210")>  _
    Public Property Q07I210() As Decimal
        Get
            Return Me.q07I210Field
        End Get
        Set
            Me.q07I210Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07I210Specified() As Boolean
        Get
            Return Me.q07I210FieldSpecified
        End Get
        Set
            Me.q07I210FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-I211")>  _
    Public Property Q07I211() As Decimal
        Get
            Return Me.q07I211Field
        End Get
        Set
            Me.q07I211Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07I211Specified() As Boolean
        Get
            Return Me.q07I211FieldSpecified
        End Get
        Set
            Me.q07I211FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last box before the jump to 249.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-I212")>  _
    Public Property Q07I212() As Decimal
        Get
            Return Me.q07I212Field
        End Get
        Set
            Me.q07I212Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07I212Specified() As Boolean
        Get
            Return Me.q07I212FieldSpecified
        End Get
        Set
            Me.q07I212FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The numbering resumes at 249 after 212. These boxes are written after Q07-I212 because of
    ''' their declared position.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-I249")>  _
    Public Property Q07I249() As Decimal
        Get
            Return Me.q07I249Field
        End Get
        Set
            Me.q07I249Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07I249Specified() As Boolean
        Get
            Return Me.q07I249FieldSpecified
        End Get
        Set
            Me.q07I249FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' With only 212 and 250 set, Q07-I212 and Q07-I250 sit side by side in the output, because
    ''' unset boxes leave no trace.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-I250")>  _
    Public Property Q07I250() As Decimal
        Get
            Return Me.q07I250Field
        End Get
        Set
            Me.q07I250Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07I250Specified() As Boolean
        Get
            Return Me.q07I250FieldSpecified
        End Get
        Set
            Me.q07I250FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-I251")>  _
    Public Property Q07I251() As Decimal
        Get
            Return Me.q07I251Field
        End Get
        Set
            Me.q07I251Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07I251Specified() As Boolean
        Get
            Return Me.q07I251FieldSpecified
        End Get
        Set
            Me.q07I251FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-I252")>  _
    Public Property Q07I252() As Decimal
        Get
            Return Me.q07I252Field
        End Get
        Set
            Me.q07I252Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07I252Specified() As Boolean
        Get
            Return Me.q07I252FieldSpecified
        End Get
        Set
            Me.q07I252FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-I253")>  _
    Public Property Q07I253() As Decimal
        Get
            Return Me.q07I253Field
        End Get
        Set
            Me.q07I253Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07I253Specified() As Boolean
        Get
            Return Me.q07I253FieldSpecified
        End Get
        Set
            Me.q07I253FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-I254")>  _
    Public Property Q07I254() As Decimal
        Get
            Return Me.q07I254Field
        End Get
        Set
            Me.q07I254Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07I254Specified() As Boolean
        Get
            Return Me.q07I254FieldSpecified
        End Get
        Set
            Me.q07I254FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-I255")>  _
    Public Property Q07I255() As Decimal
        Get
            Return Me.q07I255Field
        End Get
        Set
            Me.q07I255Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07I255Specified() As Boolean
        Get
            Return Me.q07I255FieldSpecified
        End Get
        Set
            Me.q07I255FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-I256")>  _
    Public Property Q07I256() As Decimal
        Get
            Return Me.q07I256Field
        End Get
        Set
            Me.q07I256Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07I256Specified() As Boolean
        Get
            Return Me.q07I256FieldSpecified
        End Get
        Set
            Me.q07I256FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-I257")>  _
    Public Property Q07I257() As Decimal
        Get
            Return Me.q07I257Field
        End Get
        Set
            Me.q07I257Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07I257Specified() As Boolean
        Get
            Return Me.q07I257FieldSpecified
        End Get
        Set
            Me.q07I257FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-I258")>  _
    Public Property Q07I258() As Decimal
        Get
            Return Me.q07I258Field
        End Get
        Set
            Me.q07I258Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07I258Specified() As Boolean
        Get
            Return Me.q07I258FieldSpecified
        End Get
        Set
            Me.q07I258FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q07-I259")>  _
    Public Property Q07I259() As Decimal
        Get
            Return Me.q07I259Field
        End Get
        Set
            Me.q07I259Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07I259Specified() As Boolean
        Get
            Return Me.q07I259FieldSpecified
        End Get
        Set
            Me.q07I259FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last Q07 box. Q08 starts next at 213, inside the range Q07 skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q07-I260")>  _
    Public Property Q07I260() As Decimal
        Get
            Return Me.q07I260Field
        End Get
        Set
            Me.q07I260Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q07I260Specified() As Boolean
        Get
            Return Me.q07I260FieldSpecified
        End Get
        Set
            Me.q07I260FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q08-I213 is a different element from anything in Q07, so the shared number range causes no
    ''' clash on read or write.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-I213")>  _
    Public Property Q08I213() As Decimal
        Get
            Return Me.q08I213Field
        End Get
        Set
            Me.q08I213Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I213Specified() As Boolean
        Get
            Return Me.q08I213FieldSpecified
        End Get
        Set
            Me.q08I213FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I214")>  _
    Public Property Q08I214() As Decimal
        Get
            Return Me.q08I214Field
        End Get
        Set
            Me.q08I214Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I214Specified() As Boolean
        Get
            Return Me.q08I214FieldSpecified
        End Get
        Set
            Me.q08I214FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I215")>  _
    Public Property Q08I215() As Decimal
        Get
            Return Me.q08I215Field
        End Get
        Set
            Me.q08I215Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I215Specified() As Boolean
        Get
            Return Me.q08I215FieldSpecified
        End Get
        Set
            Me.q08I215FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I216")>  _
    Public Property Q08I216() As Decimal
        Get
            Return Me.q08I216Field
        End Get
        Set
            Me.q08I216Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I216Specified() As Boolean
        Get
            Return Me.q08I216FieldSpecified
        End Get
        Set
            Me.q08I216FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I217")>  _
    Public Property Q08I217() As Decimal
        Get
            Return Me.q08I217Field
        End Get
        Set
            Me.q08I217Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I217Specified() As Boolean
        Get
            Return Me.q08I217FieldSpecified
        End Get
        Set
            Me.q08I217FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I218")>  _
    Public Property Q08I218() As Decimal
        Get
            Return Me.q08I218Field
        End Get
        Set
            Me.q08I218Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I218Specified() As Boolean
        Get
            Return Me.q08I218FieldSpecified
        End Get
        Set
            Me.q08I218FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' When both are set, Q08-I221 comes next in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-I219")>  _
    Public Property Q08I219() As Decimal
        Get
            Return Me.q08I219Field
        End Get
        Set
            Me.q08I219Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I219Specified() As Boolean
        Get
            Return Me.q08I219FieldSpecified
        End Get
        Set
            Me.q08I219FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q08-I221 directly follows Q08-I219, with no box between them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-I221")>  _
    Public Property Q08I221() As Decimal
        Get
            Return Me.q08I221Field
        End Get
        Set
            Me.q08I221Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I221Specified() As Boolean
        Get
            Return Me.q08I221FieldSpecified
        End Get
        Set
            Me.q08I221FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I222")>  _
    Public Property Q08I222() As Decimal
        Get
            Return Me.q08I222Field
        End Get
        Set
            Me.q08I222Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I222Specified() As Boolean
        Get
            Return Me.q08I222FieldSpecified
        End Get
        Set
            Me.q08I222FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I223")>  _
    Public Property Q08I223() As Decimal
        Get
            Return Me.q08I223Field
        End Get
        Set
            Me.q08I223Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I223Specified() As Boolean
        Get
            Return Me.q08I223FieldSpecified
        End Get
        Set
            Me.q08I223FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I224")>  _
    Public Property Q08I224() As Decimal
        Get
            Return Me.q08I224Field
        End Get
        Set
            Me.q08I224Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I224Specified() As Boolean
        Get
            Return Me.q08I224FieldSpecified
        End Get
        Set
            Me.q08I224FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I225")>  _
    Public Property Q08I225() As Decimal
        Get
            Return Me.q08I225Field
        End Get
        Set
            Me.q08I225Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I225Specified() As Boolean
        Get
            Return Me.q08I225FieldSpecified
        End Get
        Set
            Me.q08I225FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I226")>  _
    Public Property Q08I226() As Decimal
        Get
            Return Me.q08I226Field
        End Get
        Set
            Me.q08I226Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I226Specified() As Boolean
        Get
            Return Me.q08I226FieldSpecified
        End Get
        Set
            Me.q08I226FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I227")>  _
    Public Property Q08I227() As Decimal
        Get
            Return Me.q08I227Field
        End Get
        Set
            Me.q08I227Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I227Specified() As Boolean
        Get
            Return Me.q08I227FieldSpecified
        End Get
        Set
            Me.q08I227FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I228")>  _
    Public Property Q08I228() As Decimal
        Get
            Return Me.q08I228Field
        End Get
        Set
            Me.q08I228Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I228Specified() As Boolean
        Get
            Return Me.q08I228FieldSpecified
        End Get
        Set
            Me.q08I228FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I229")>  _
    Public Property Q08I229() As Decimal
        Get
            Return Me.q08I229Field
        End Get
        Set
            Me.q08I229Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I229Specified() As Boolean
        Get
            Return Me.q08I229FieldSpecified
        End Get
        Set
            Me.q08I229FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I230")>  _
    Public Property Q08I230() As Decimal
        Get
            Return Me.q08I230Field
        End Get
        Set
            Me.q08I230Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I230Specified() As Boolean
        Get
            Return Me.q08I230FieldSpecified
        End Get
        Set
            Me.q08I230FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I231")>  _
    Public Property Q08I231() As Decimal
        Get
            Return Me.q08I231Field
        End Get
        Set
            Me.q08I231Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I231Specified() As Boolean
        Get
            Return Me.q08I231FieldSpecified
        End Get
        Set
            Me.q08I231FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I232")>  _
    Public Property Q08I232() As Decimal
        Get
            Return Me.q08I232Field
        End Get
        Set
            Me.q08I232Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I232Specified() As Boolean
        Get
            Return Me.q08I232FieldSpecified
        End Get
        Set
            Me.q08I232FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I233")>  _
    Public Property Q08I233() As Decimal
        Get
            Return Me.q08I233Field
        End Get
        Set
            Me.q08I233Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I233Specified() As Boolean
        Get
            Return Me.q08I233FieldSpecified
        End Get
        Set
            Me.q08I233FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I234")>  _
    Public Property Q08I234() As Decimal
        Get
            Return Me.q08I234Field
        End Get
        Set
            Me.q08I234Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I234Specified() As Boolean
        Get
            Return Me.q08I234FieldSpecified
        End Get
        Set
            Me.q08I234FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I235")>  _
    Public Property Q08I235() As Decimal
        Get
            Return Me.q08I235Field
        End Get
        Set
            Me.q08I235Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I235Specified() As Boolean
        Get
            Return Me.q08I235FieldSpecified
        End Get
        Set
            Me.q08I235FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I236")>  _
    Public Property Q08I236() As Decimal
        Get
            Return Me.q08I236Field
        End Get
        Set
            Me.q08I236Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I236Specified() As Boolean
        Get
            Return Me.q08I236FieldSpecified
        End Get
        Set
            Me.q08I236FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I237")>  _
    Public Property Q08I237() As Decimal
        Get
            Return Me.q08I237Field
        End Get
        Set
            Me.q08I237Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I237Specified() As Boolean
        Get
            Return Me.q08I237FieldSpecified
        End Get
        Set
            Me.q08I237FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I238")>  _
    Public Property Q08I238() As Decimal
        Get
            Return Me.q08I238Field
        End Get
        Set
            Me.q08I238Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I238Specified() As Boolean
        Get
            Return Me.q08I238FieldSpecified
        End Get
        Set
            Me.q08I238FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I239")>  _
    Public Property Q08I239() As Decimal
        Get
            Return Me.q08I239Field
        End Get
        Set
            Me.q08I239Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I239Specified() As Boolean
        Get
            Return Me.q08I239FieldSpecified
        End Get
        Set
            Me.q08I239FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I240")>  _
    Public Property Q08I240() As Decimal
        Get
            Return Me.q08I240Field
        End Get
        Set
            Me.q08I240Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I240Specified() As Boolean
        Get
            Return Me.q08I240FieldSpecified
        End Get
        Set
            Me.q08I240FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I241")>  _
    Public Property Q08I241() As Decimal
        Get
            Return Me.q08I241Field
        End Get
        Set
            Me.q08I241Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I241Specified() As Boolean
        Get
            Return Me.q08I241FieldSpecified
        End Get
        Set
            Me.q08I241FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I242")>  _
    Public Property Q08I242() As Decimal
        Get
            Return Me.q08I242Field
        End Get
        Set
            Me.q08I242Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I242Specified() As Boolean
        Get
            Return Me.q08I242FieldSpecified
        End Get
        Set
            Me.q08I242FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I243")>  _
    Public Property Q08I243() As Decimal
        Get
            Return Me.q08I243Field
        End Get
        Set
            Me.q08I243Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I243Specified() As Boolean
        Get
            Return Me.q08I243FieldSpecified
        End Get
        Set
            Me.q08I243FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I244")>  _
    Public Property Q08I244() As Decimal
        Get
            Return Me.q08I244Field
        End Get
        Set
            Me.q08I244Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I244Specified() As Boolean
        Get
            Return Me.q08I244FieldSpecified
        End Get
        Set
            Me.q08I244FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I245")>  _
    Public Property Q08I245() As Decimal
        Get
            Return Me.q08I245Field
        End Get
        Set
            Me.q08I245Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I245Specified() As Boolean
        Get
            Return Me.q08I245FieldSpecified
        End Get
        Set
            Me.q08I245FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I246")>  _
    Public Property Q08I246() As Decimal
        Get
            Return Me.q08I246Field
        End Get
        Set
            Me.q08I246Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I246Specified() As Boolean
        Get
            Return Me.q08I246FieldSpecified
        End Get
        Set
            Me.q08I246FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08-I247")>  _
    Public Property Q08I247() As Decimal
        Get
            Return Me.q08I247Field
        End Get
        Set
            Me.q08I247Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I247Specified() As Boolean
        Get
            Return Me.q08I247FieldSpecified
        End Get
        Set
            Me.q08I247FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last Q08 box. The Q08A boxes follow.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08-I248")>  _
    Public Property Q08I248() As Decimal
        Get
            Return Me.q08I248Field
        End Get
        Set
            Me.q08I248Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08I248Specified() As Boolean
        Get
            Return Me.q08I248FieldSpecified
        End Get
        Set
            Me.q08I248FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q08A rows run 6101..6159, each with a -1 and a -2 box that are written and read separately.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6101-1")>  _
    Public Property Q08AI61011() As Decimal
        Get
            Return Me.q08AI61011Field
        End Get
        Set
            Me.q08AI61011Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61011Specified() As Boolean
        Get
            Return Me.q08AI61011FieldSpecified
        End Get
        Set
            Me.q08AI61011FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6101-2")>  _
    Public Property Q08AI61012() As Decimal
        Get
            Return Me.q08AI61012Field
        End Get
        Set
            Me.q08AI61012Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61012Specified() As Boolean
        Get
            Return Me.q08AI61012FieldSpecified
        End Get
        Set
            Me.q08AI61012FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6102-1")>  _
    Public Property Q08AI61021() As Decimal
        Get
            Return Me.q08AI61021Field
        End Get
        Set
            Me.q08AI61021Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61021Specified() As Boolean
        Get
            Return Me.q08AI61021FieldSpecified
        End Get
        Set
            Me.q08AI61021FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6102-2")>  _
    Public Property Q08AI61022() As Decimal
        Get
            Return Me.q08AI61022Field
        End Get
        Set
            Me.q08AI61022Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61022Specified() As Boolean
        Get
            Return Me.q08AI61022FieldSpecified
        End Get
        Set
            Me.q08AI61022FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6103-1")>  _
    Public Property Q08AI61031() As Decimal
        Get
            Return Me.q08AI61031Field
        End Get
        Set
            Me.q08AI61031Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61031Specified() As Boolean
        Get
            Return Me.q08AI61031FieldSpecified
        End Get
        Set
            Me.q08AI61031FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6103-2")>  _
    Public Property Q08AI61032() As Decimal
        Get
            Return Me.q08AI61032Field
        End Get
        Set
            Me.q08AI61032Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61032Specified() As Boolean
        Get
            Return Me.q08AI61032FieldSpecified
        End Get
        Set
            Me.q08AI61032FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6104-1")>  _
    Public Property Q08AI61041() As Decimal
        Get
            Return Me.q08AI61041Field
        End Get
        Set
            Me.q08AI61041Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61041Specified() As Boolean
        Get
            Return Me.q08AI61041FieldSpecified
        End Get
        Set
            Me.q08AI61041FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6104-2")>  _
    Public Property Q08AI61042() As Decimal
        Get
            Return Me.q08AI61042Field
        End Get
        Set
            Me.q08AI61042Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61042Specified() As Boolean
        Get
            Return Me.q08AI61042FieldSpecified
        End Get
        Set
            Me.q08AI61042FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6105-1")>  _
    Public Property Q08AI61051() As Decimal
        Get
            Return Me.q08AI61051Field
        End Get
        Set
            Me.q08AI61051Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61051Specified() As Boolean
        Get
            Return Me.q08AI61051FieldSpecified
        End Get
        Set
            Me.q08AI61051FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6105-2")>  _
    Public Property Q08AI61052() As Decimal
        Get
            Return Me.q08AI61052Field
        End Get
        Set
            Me.q08AI61052Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61052Specified() As Boolean
        Get
            Return Me.q08AI61052FieldSpecified
        End Get
        Set
            Me.q08AI61052FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6106-1")>  _
    Public Property Q08AI61061() As Decimal
        Get
            Return Me.q08AI61061Field
        End Get
        Set
            Me.q08AI61061Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61061Specified() As Boolean
        Get
            Return Me.q08AI61061FieldSpecified
        End Get
        Set
            Me.q08AI61061FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6106-2")>  _
    Public Property Q08AI61062() As Decimal
        Get
            Return Me.q08AI61062Field
        End Get
        Set
            Me.q08AI61062Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61062Specified() As Boolean
        Get
            Return Me.q08AI61062FieldSpecified
        End Get
        Set
            Me.q08AI61062FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6107-1")>  _
    Public Property Q08AI61071() As Decimal
        Get
            Return Me.q08AI61071Field
        End Get
        Set
            Me.q08AI61071Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61071Specified() As Boolean
        Get
            Return Me.q08AI61071FieldSpecified
        End Get
        Set
            Me.q08AI61071FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6107-2")>  _
    Public Property Q08AI61072() As Decimal
        Get
            Return Me.q08AI61072Field
        End Get
        Set
            Me.q08AI61072Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61072Specified() As Boolean
        Get
            Return Me.q08AI61072FieldSpecified
        End Get
        Set
            Me.q08AI61072FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6108-1")>  _
    Public Property Q08AI61081() As Decimal
        Get
            Return Me.q08AI61081Field
        End Get
        Set
            Me.q08AI61081Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61081Specified() As Boolean
        Get
            Return Me.q08AI61081FieldSpecified
        End Get
        Set
            Me.q08AI61081FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6108-2")>  _
    Public Property Q08AI61082() As Decimal
        Get
            Return Me.q08AI61082Field
        End Get
        Set
            Me.q08AI61082Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61082Specified() As Boolean
        Get
            Return Me.q08AI61082FieldSpecified
        End Get
        Set
            Me.q08AI61082FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6109-1")>  _
    Public Property Q08AI61091() As Decimal
        Get
            Return Me.q08AI61091Field
        End Get
        Set
            Me.q08AI61091Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61091Specified() As Boolean
        Get
            Return Me.q08AI61091FieldSpecified
        End Get
        Set
            Me.q08AI61091FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6109-2")>  _
    Public Property Q08AI61092() As Decimal
        Get
            Return Me.q08AI61092Field
        End Get
        Set
            Me.q08AI61092Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61092Specified() As Boolean
        Get
            Return Me.q08AI61092FieldSpecified
        End Get
        Set
            Me.q08AI61092FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6110-1")>  _
    Public Property Q08AI61101() As Decimal
        Get
            Return Me.q08AI61101Field
        End Get
        Set
            Me.q08AI61101Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61101Specified() As Boolean
        Get
            Return Me.q08AI61101FieldSpecified
        End Get
        Set
            Me.q08AI61101FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6110-2")>  _
    Public Property Q08AI61102() As Decimal
        Get
            Return Me.q08AI61102Field
        End Get
        Set
            Me.q08AI61102Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61102Specified() As Boolean
        Get
            Return Me.q08AI61102FieldSpecified
        End Get
        Set
            Me.q08AI61102FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6111-1")>  _
    Public Property Q08AI61111() As Decimal
        Get
            Return Me.q08AI61111Field
        End Get
        Set
            Me.q08AI61111Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61111Specified() As Boolean
        Get
            Return Me.q08AI61111FieldSpecified
        End Get
        Set
            Me.q08AI61111FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6111-2")>  _
    Public Property Q08AI61112() As Decimal
        Get
            Return Me.q08AI61112Field
        End Get
        Set
            Me.q08AI61112Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61112Specified() As Boolean
        Get
            Return Me.q08AI61112FieldSpecified
        End Get
        Set
            Me.q08AI61112FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' First -soma pair in Q08A, at row 6112.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6112-1-soma")>  _
    Public Property Q08AI61121soma() As Decimal
        Get
            Return Me.q08AI61121somaField
        End Get
        Set
            Me.q08AI61121somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61121somaSpecified() As Boolean
        Get
            Return Me.q08AI61121somaFieldSpecified
        End Get
        Set
            Me.q08AI61121somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6112-2-soma")>  _
    Public Property Q08AI61122soma() As Decimal
        Get
            Return Me.q08AI61122somaField
        End Get
        Set
            Me.q08AI61122somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61122somaSpecified() As Boolean
        Get
            Return Me.q08AI61122somaFieldSpecified
        End Get
        Set
            Me.q08AI61122somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6113-1")>  _
    Public Property Q08AI61131() As Decimal
        Get
            Return Me.q08AI61131Field
        End Get
        Set
            Me.q08AI61131Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61131Specified() As Boolean
        Get
            Return Me.q08AI61131FieldSpecified
        End Get
        Set
            Me.q08AI61131FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6113-2")>  _
    Public Property Q08AI61132() As Decimal
        Get
            Return Me.q08AI61132Field
        End Get
        Set
            Me.q08AI61132Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61132Specified() As Boolean
        Get
            Return Me.q08AI61132FieldSpecified
        End Get
        Set
            Me.q08AI61132FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6114-1")>  _
    Public Property Q08AI61141() As Decimal
        Get
            Return Me.q08AI61141Field
        End Get
        Set
            Me.q08AI61141Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61141Specified() As Boolean
        Get
            Return Me.q08AI61141FieldSpecified
        End Get
        Set
            Me.q08AI61141FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6114-2")>  _
    Public Property Q08AI61142() As Decimal
        Get
            Return Me.q08AI61142Field
        End Get
        Set
            Me.q08AI61142Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61142Specified() As Boolean
        Get
            Return Me.q08AI61142FieldSpecified
        End Get
        Set
            Me.q08AI61142FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6115-1")>  _
    Public Property Q08AI61151() As Decimal
        Get
            Return Me.q08AI61151Field
        End Get
        Set
            Me.q08AI61151Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61151Specified() As Boolean
        Get
            Return Me.q08AI61151FieldSpecified
        End Get
        Set
            Me.q08AI61151FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6115-2")>  _
    Public Property Q08AI61152() As Decimal
        Get
            Return Me.q08AI61152Field
        End Get
        Set
            Me.q08AI61152Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61152Specified() As Boolean
        Get
            Return Me.q08AI61152FieldSpecified
        End Get
        Set
            Me.q08AI61152FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6116-1")>  _
    Public Property Q08AI61161() As Decimal
        Get
            Return Me.q08AI61161Field
        End Get
        Set
            Me.q08AI61161Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61161Specified() As Boolean
        Get
            Return Me.q08AI61161FieldSpecified
        End Get
        Set
            Me.q08AI61161FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6116-2")>  _
    Public Property Q08AI61162() As Decimal
        Get
            Return Me.q08AI61162Field
        End Get
        Set
            Me.q08AI61162Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61162Specified() As Boolean
        Get
            Return Me.q08AI61162FieldSpecified
        End Get
        Set
            Me.q08AI61162FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6117-1")>  _
    Public Property Q08AI61171() As Decimal
        Get
            Return Me.q08AI61171Field
        End Get
        Set
            Me.q08AI61171Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61171Specified() As Boolean
        Get
            Return Me.q08AI61171FieldSpecified
        End Get
        Set
            Me.q08AI61171FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6117-2")>  _
    Public Property Q08AI61172() As Decimal
        Get
            Return Me.q08AI61172Field
        End Get
        Set
            Me.q08AI61172Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61172Specified() As Boolean
        Get
            Return Me.q08AI61172FieldSpecified
        End Get
        Set
            Me.q08AI61172FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6118-1")>  _
    Public Property Q08AI61181() As Decimal
        Get
            Return Me.q08AI61181Field
        End Get
        Set
            Me.q08AI61181Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61181Specified() As Boolean
        Get
            Return Me.q08AI61181FieldSpecified
        End Get
        Set
            Me.q08AI61181FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6118-2")>  _
    Public Property Q08AI61182() As Decimal
        Get
            Return Me.q08AI61182Field
        End Get
        Set
            Me.q08AI61182Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61182Specified() As Boolean
        Get
            Return Me.q08AI61182FieldSpecified
        End Get
        Set
            Me.q08AI61182FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6119-1")>  _
    Public Property Q08AI61191() As Decimal
        Get
            Return Me.q08AI61191Field
        End Get
        Set
            Me.q08AI61191Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61191Specified() As Boolean
        Get
            Return Me.q08AI61191FieldSpecified
        End Get
        Set
            Me.q08AI61191FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6119-2")>  _
    Public Property Q08AI61192() As Decimal
        Get
            Return Me.q08AI61192Field
        End Get
        Set
            Me.q08AI61192Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61192Specified() As Boolean
        Get
            Return Me.q08AI61192FieldSpecified
        End Get
        Set
            Me.q08AI61192FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6120-1")>  _
    Public Property Q08AI61201() As Decimal
        Get
            Return Me.q08AI61201Field
        End Get
        Set
            Me.q08AI61201Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61201Specified() As Boolean
        Get
            Return Me.q08AI61201FieldSpecified
        End Get
        Set
            Me.q08AI61201FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6120-2")>  _
    Public Property Q08AI61202() As Decimal
        Get
            Return Me.q08AI61202Field
        End Get
        Set
            Me.q08AI61202Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61202Specified() As Boolean
        Get
            Return Me.q08AI61202FieldSpecified
        End Get
        Set
            Me.q08AI61202FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6121-1")>  _
    Public Property Q08AI61211() As Decimal
        Get
            Return Me.q08AI61211Field
        End Get
        Set
            Me.q08AI61211Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61211Specified() As Boolean
        Get
            Return Me.q08AI61211FieldSpecified
        End Get
        Set
            Me.q08AI61211FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6121-2")>  _
    Public Property Q08AI61212() As Decimal
        Get
            Return Me.q08AI61212Field
        End Get
        Set
            Me.q08AI61212Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61212Specified() As Boolean
        Get
            Return Me.q08AI61212FieldSpecified
        End Get
        Set
            Me.q08AI61212FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6122-1")>  _
    Public Property Q08AI61221() As Decimal
        Get
            Return Me.q08AI61221Field
        End Get
        Set
            Me.q08AI61221Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61221Specified() As Boolean
        Get
            Return Me.q08AI61221FieldSpecified
        End Get
        Set
            Me.q08AI61221FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6122-2")>  _
    Public Property Q08AI61222() As Decimal
        Get
            Return Me.q08AI61222Field
        End Get
        Set
            Me.q08AI61222Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61222Specified() As Boolean
        Get
            Return Me.q08AI61222FieldSpecified
        End Get
        Set
            Me.q08AI61222FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6123-1")>  _
    Public Property Q08AI61231() As Decimal
        Get
            Return Me.q08AI61231Field
        End Get
        Set
            Me.q08AI61231Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61231Specified() As Boolean
        Get
            Return Me.q08AI61231FieldSpecified
        End Get
        Set
            Me.q08AI61231FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6123-2")>  _
    Public Property Q08AI61232() As Decimal
        Get
            Return Me.q08AI61232Field
        End Get
        Set
            Me.q08AI61232Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61232Specified() As Boolean
        Get
            Return Me.q08AI61232FieldSpecified
        End Get
        Set
            Me.q08AI61232FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6124-1")>  _
    Public Property Q08AI61241() As Decimal
        Get
            Return Me.q08AI61241Field
        End Get
        Set
            Me.q08AI61241Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61241Specified() As Boolean
        Get
            Return Me.q08AI61241FieldSpecified
        End Get
        Set
            Me.q08AI61241FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6124-2")>  _
    Public Property Q08AI61242() As Decimal
        Get
            Return Me.q08AI61242Field
        End Get
        Set
            Me.q08AI61242Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61242Specified() As Boolean
        Get
            Return Me.q08AI61242FieldSpecified
        End Get
        Set
            Me.q08AI61242FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6125-1")>  _
    Public Property Q08AI61251() As Decimal
        Get
            Return Me.q08AI61251Field
        End Get
        Set
            Me.q08AI61251Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61251Specified() As Boolean
        Get
            Return Me.q08AI61251FieldSpecified
        End Get
        Set
            Me.q08AI61251FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6125-2")>  _
    Public Property Q08AI61252() As Decimal
        Get
            Return Me.q08AI61252Field
        End Get
        Set
            Me.q08AI61252Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61252Specified() As Boolean
        Get
            Return Me.q08AI61252FieldSpecified
        End Get
        Set
            Me.q08AI61252FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The 6126 -soma pair, followed directly by the one at 6127.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6126-1-soma")>  _
    Public Property Q08AI61261soma() As Decimal
        Get
            Return Me.q08AI61261somaField
        End Get
        Set
            Me.q08AI61261somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61261somaSpecified() As Boolean
        Get
            Return Me.q08AI61261somaFieldSpecified
        End Get
        Set
            Me.q08AI61261somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6126-2-soma")>  _
    Public Property Q08AI61262soma() As Decimal
        Get
            Return Me.q08AI61262somaField
        End Get
        Set
            Me.q08AI61262somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61262somaSpecified() As Boolean
        Get
            Return Me.q08AI61262somaFieldSpecified
        End Get
        Set
            Me.q08AI61262somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Second of two adjacent -soma pairs.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6127-1-soma")>  _
    Public Property Q08AI61271soma() As Decimal
        Get
            Return Me.q08AI61271somaField
        End Get
        Set
            Me.q08AI61271somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61271somaSpecified() As Boolean
        Get
            Return Me.q08AI61271somaFieldSpecified
        End Get
        Set
            Me.q08AI61271somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6127-2-soma")>  _
    Public Property Q08AI61272soma() As Decimal
        Get
            Return Me.q08AI61272somaField
        End Get
        Set
            Me.q08AI61272somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61272somaSpecified() As Boolean
        Get
            Return Me.q08AI61272somaFieldSpecified
        End Get
        Set
            Me.q08AI61272somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6128-1")>  _
    Public Property Q08AI61281() As Decimal
        Get
            Return Me.q08AI61281Field
        End Get
        Set
            Me.q08AI61281Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61281Specified() As Boolean
        Get
            Return Me.q08AI61281FieldSpecified
        End Get
        Set
            Me.q08AI61281FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6128-2")>  _
    Public Property Q08AI61282() As Decimal
        Get
            Return Me.q08AI61282Field
        End Get
        Set
            Me.q08AI61282Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61282Specified() As Boolean
        Get
            Return Me.q08AI61282FieldSpecified
        End Get
        Set
            Me.q08AI61282FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6129-1")>  _
    Public Property Q08AI61291() As Decimal
        Get
            Return Me.q08AI61291Field
        End Get
        Set
            Me.q08AI61291Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61291Specified() As Boolean
        Get
            Return Me.q08AI61291FieldSpecified
        End Get
        Set
            Me.q08AI61291FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6129-2")>  _
    Public Property Q08AI61292() As Decimal
        Get
            Return Me.q08AI61292Field
        End Get
        Set
            Me.q08AI61292Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61292Specified() As Boolean
        Get
            Return Me.q08AI61292FieldSpecified
        End Get
        Set
            Me.q08AI61292FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6130-1")>  _
    Public Property Q08AI61301() As Decimal
        Get
            Return Me.q08AI61301Field
        End Get
        Set
            Me.q08AI61301Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61301Specified() As Boolean
        Get
            Return Me.q08AI61301FieldSpecified
        End Get
        Set
            Me.q08AI61301FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6130-2")>  _
    Public Property Q08AI61302() As Decimal
        Get
            Return Me.q08AI61302Field
        End Get
        Set
            Me.q08AI61302Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61302Specified() As Boolean
        Get
            Return Me.q08AI61302FieldSpecified
        End Get
        Set
            Me.q08AI61302FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6131-1")>  _
    Public Property Q08AI61311() As Decimal
        Get
            Return Me.q08AI61311Field
        End Get
        Set
            Me.q08AI61311Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61311Specified() As Boolean
        Get
            Return Me.q08AI61311FieldSpecified
        End Get
        Set
            Me.q08AI61311FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6131-2")>  _
    Public Property Q08AI61312() As Decimal
        Get
            Return Me.q08AI61312Field
        End Get
        Set
            Me.q08AI61312Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61312Specified() As Boolean
        Get
            Return Me.q08AI61312FieldSpecified
        End Get
        Set
            Me.q08AI61312FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6132-1")>  _
    Public Property Q08AI61321() As Decimal
        Get
            Return Me.q08AI61321Field
        End Get
        Set
            Me.q08AI61321Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61321Specified() As Boolean
        Get
            Return Me.q08AI61321FieldSpecified
        End Get
        Set
            Me.q08AI61321FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6132-2")>  _
    Public Property Q08AI61322() As Decimal
        Get
            Return Me.q08AI61322Field
        End Get
        Set
            Me.q08AI61322Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61322Specified() As Boolean
        Get
            Return Me.q08AI61322FieldSpecified
        End Get
        Set
            Me.q08AI61322FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6133-1")>  _
    Public Property Q08AI61331() As Decimal
        Get
            Return Me.q08AI61331Field
        End Get
        Set
            Me.q08AI61331Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61331Specified() As Boolean
        Get
            Return Me.q08AI61331FieldSpecified
        End Get
        Set
            Me.q08AI61331FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6133-2")>  _
    Public Property Q08AI61332() As Decimal
        Get
            Return Me.q08AI61332Field
        End Get
        Set
            Me.q08AI61332Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61332Specified() As Boolean
        Get
            Return Me.q08AI61332FieldSpecified
        End Get
        Set
            Me.q08AI61332FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6134-1")>  _
    Public Property Q08AI61341() As Decimal
        Get
            Return Me.q08AI61341Field
        End Get
        Set
            Me.q08AI61341Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61341Specified() As Boolean
        Get
            Return Me.q08AI61341FieldSpecified
        End Get
        Set
            Me.q08AI61341FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6134-2")>  _
    Public Property Q08AI61342() As Decimal
        Get
            Return Me.q08AI61342Field
        End Get
        Set
            Me.q08AI61342Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61342Specified() As Boolean
        Get
            Return Me.q08AI61342FieldSpecified
        End Get
        Set
            Me.q08AI61342FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6135-1")>  _
    Public Property Q08AI61351() As Decimal
        Get
            Return Me.q08AI61351Field
        End Get
        Set
            Me.q08AI61351Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61351Specified() As Boolean
        Get
            Return Me.q08AI61351FieldSpecified
        End Get
        Set
            Me.q08AI61351FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6135-2")>  _
    Public Property Q08AI61352() As Decimal
        Get
            Return Me.q08AI61352Field
        End Get
        Set
            Me.q08AI61352Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61352Specified() As Boolean
        Get
            Return Me.q08AI61352FieldSpecified
        End Get
        Set
            Me.q08AI61352FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6136-1")>  _
    Public Property Q08AI61361() As Decimal
        Get
            Return Me.q08AI61361Field
        End Get
        Set
            Me.q08AI61361Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61361Specified() As Boolean
        Get
            Return Me.q08AI61361FieldSpecified
        End Get
        Set
            Me.q08AI61361FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6136-2")>  _
    Public Property Q08AI61362() As Decimal
        Get
            Return Me.q08AI61362Field
        End Get
        Set
            Me.q08AI61362Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61362Specified() As Boolean
        Get
            Return Me.q08AI61362FieldSpecified
        End Get
        Set
            Me.q08AI61362FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6137-1")>  _
    Public Property Q08AI61371() As Decimal
        Get
            Return Me.q08AI61371Field
        End Get
        Set
            Me.q08AI61371Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61371Specified() As Boolean
        Get
            Return Me.q08AI61371FieldSpecified
        End Get
        Set
            Me.q08AI61371FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6137-2")>  _
    Public Property Q08AI61372() As Decimal
        Get
            Return Me.q08AI61372Field
        End Get
        Set
            Me.q08AI61372Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61372Specified() As Boolean
        Get
            Return Me.q08AI61372FieldSpecified
        End Get
        Set
            Me.q08AI61372FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6138-1")>  _
    Public Property Q08AI61381() As Decimal
        Get
            Return Me.q08AI61381Field
        End Get
        Set
            Me.q08AI61381Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61381Specified() As Boolean
        Get
            Return Me.q08AI61381FieldSpecified
        End Get
        Set
            Me.q08AI61381FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6138-2")>  _
    Public Property Q08AI61382() As Decimal
        Get
            Return Me.q08AI61382Field
        End Get
        Set
            Me.q08AI61382Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61382Specified() As Boolean
        Get
            Return Me.q08AI61382FieldSpecified
        End Get
        Set
            Me.q08AI61382FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The 6139 -soma pair.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6139-1-soma")>  _
    Public Property Q08AI61391soma() As Decimal
        Get
            Return Me.q08AI61391somaField
        End Get
        Set
            Me.q08AI61391somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61391somaSpecified() As Boolean
        Get
            Return Me.q08AI61391somaFieldSpecified
        End Get
        Set
            Me.q08AI61391somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6139-2-soma")>  _
    Public Property Q08AI61392soma() As Decimal
        Get
            Return Me.q08AI61392somaField
        End Get
        Set
            Me.q08AI61392somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61392somaSpecified() As Boolean
        Get
            Return Me.q08AI61392somaFieldSpecified
        End Get
        Set
            Me.q08AI61392somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6140-1")>  _
    Public Property Q08AI61401() As Decimal
        Get
            Return Me.q08AI61401Field
        End Get
        Set
            Me.q08AI61401Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61401Specified() As Boolean
        Get
            Return Me.q08AI61401FieldSpecified
        End Get
        Set
            Me.q08AI61401FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6140-2")>  _
    Public Property Q08AI61402() As Decimal
        Get
            Return Me.q08AI61402Field
        End Get
        Set
            Me.q08AI61402Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61402Specified() As Boolean
        Get
            Return Me.q08AI61402FieldSpecified
        End Get
        Set
            Me.q08AI61402FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6141-1")>  _
    Public Property Q08AI61411() As Decimal
        Get
            Return Me.q08AI61411Field
        End Get
        Set
            Me.q08AI61411Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61411Specified() As Boolean
        Get
            Return Me.q08AI61411FieldSpecified
        End Get
        Set
            Me.q08AI61411FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6141-2")>  _
    Public Property Q08AI61412() As Decimal
        Get
            Return Me.q08AI61412Field
        End Get
        Set
            Me.q08AI61412Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61412Specified() As Boolean
        Get
            Return Me.q08AI61412FieldSpecified
        End Get
        Set
            Me.q08AI61412FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6142-1")>  _
    Public Property Q08AI61421() As Decimal
        Get
            Return Me.q08AI61421Field
        End Get
        Set
            Me.q08AI61421Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61421Specified() As Boolean
        Get
            Return Me.q08AI61421FieldSpecified
        End Get
        Set
            Me.q08AI61421FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6142-2")>  _
    Public Property Q08AI61422() As Decimal
        Get
            Return Me.q08AI61422Field
        End Get
        Set
            Me.q08AI61422Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61422Specified() As Boolean
        Get
            Return Me.q08AI61422FieldSpecified
        End Get
        Set
            Me.q08AI61422FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6143-1")>  _
    Public Property Q08AI61431() As Decimal
        Get
            Return Me.q08AI61431Field
        End Get
        Set
            Me.q08AI61431Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61431Specified() As Boolean
        Get
            Return Me.q08AI61431FieldSpecified
        End Get
        Set
            Me.q08AI61431FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6143-2")>  _
    Public Property Q08AI61432() As Decimal
        Get
            Return Me.q08AI61432Field
        End Get
        Set
            Me.q08AI61432Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61432Specified() As Boolean
        Get
            Return Me.q08AI61432FieldSpecified
        End Get
        Set
            Me.q08AI61432FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6144-1")>  _
    Public Property Q08AI61441() As Decimal
        Get
            Return Me.q08AI61441Field
        End Get
        Set
            Me.q08AI61441Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61441Specified() As Boolean
        Get
            Return Me.q08AI61441FieldSpecified
        End Get
        Set
            Me.q08AI61441FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6144-2")>  _
    Public Property Q08AI61442() As Decimal
        Get
            Return Me.q08AI61442Field
        End Get
        Set
            Me.q08AI61442Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61442Specified() As Boolean
        Get
            Return Me.q08AI61442FieldSpecified
        End Get
        Set
            Me.q08AI61442FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The 6145 -soma pair.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6145-1-soma")>  _
    Public Property Q08AI61451soma() As Decimal
        Get
            Return Me.q08AI61451somaField
        End Get
        Set
            Me.q08AI61451somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61451somaSpecified() As Boolean
        Get
            Return Me.q08AI61451somaFieldSpecified
        End Get
        Set
            Me.q08AI61451somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6145-2-soma")>  _
    Public Property Q08AI61452soma() As Decimal
        Get
            Return Me.q08AI61452somaField
        End Get
        Set
            Me.q08AI61452somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61452somaSpecified() As Boolean
        Get
            Return Me.q08AI61452somaFieldSpecified
        End Get
        Set
            Me.q08AI61452somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6146-1")>  _
    Public Property Q08AI61461() As Decimal
        Get
            Return Me.q08AI61461Field
        End Get
        Set
            Me.q08AI61461Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61461Specified() As Boolean
        Get
            Return Me.q08AI61461FieldSpecified
        End Get
        Set
            Me.q08AI61461FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6146-2")>  _
    Public Property Q08AI61462() As Decimal
        Get
            Return Me.q08AI61462Field
        End Get
        Set
            Me.q08AI61462Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61462Specified() As Boolean
        Get
            Return Me.q08AI61462FieldSpecified
        End Get
        Set
            Me.q08AI61462FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6147-1")>  _
    Public Property Q08AI61471() As Decimal
        Get
            Return Me.q08AI61471Field
        End Get
        Set
            Me.q08AI61471Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61471Specified() As Boolean
        Get
            Return Me.q08AI61471FieldSpecified
        End Get
        Set
            Me.q08AI61471FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6147-2")>  _
    Public Property Q08AI61472() As Decimal
        Get
            Return Me.q08AI61472Field
        End Get
        Set
            Me.q08AI61472Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61472Specified() As Boolean
        Get
            Return Me.q08AI61472FieldSpecified
        End Get
        Set
            Me.q08AI61472FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6148-1")>  _
    Public Property Q08AI61481() As Decimal
        Get
            Return Me.q08AI61481Field
        End Get
        Set
            Me.q08AI61481Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61481Specified() As Boolean
        Get
            Return Me.q08AI61481FieldSpecified
        End Get
        Set
            Me.q08AI61481FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6148-2")>  _
    Public Property Q08AI61482() As Decimal
        Get
            Return Me.q08AI61482Field
        End Get
        Set
            Me.q08AI61482Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61482Specified() As Boolean
        Get
            Return Me.q08AI61482FieldSpecified
        End Get
        Set
            Me.q08AI61482FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6149-1")>  _
    Public Property Q08AI61491() As Decimal
        Get
            Return Me.q08AI61491Field
        End Get
        Set
            Me.q08AI61491Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61491Specified() As Boolean
        Get
            Return Me.q08AI61491FieldSpecified
        End Get
        Set
            Me.q08AI61491FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6149-2")>  _
    Public Property Q08AI61492() As Decimal
        Get
            Return Me.q08AI61492Field
        End Get
        Set
            Me.q08AI61492Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61492Specified() As Boolean
        Get
            Return Me.q08AI61492FieldSpecified
        End Get
        Set
            Me.q08AI61492FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6150-1")>  _
    Public Property Q08AI61501() As Decimal
        Get
            Return Me.q08AI61501Field
        End Get
        Set
            Me.q08AI61501Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61501Specified() As Boolean
        Get
            Return Me.q08AI61501FieldSpecified
        End Get
        Set
            Me.q08AI61501FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6150-2")>  _
    Public Property Q08AI61502() As Decimal
        Get
            Return Me.q08AI61502Field
        End Get
        Set
            Me.q08AI61502Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61502Specified() As Boolean
        Get
            Return Me.q08AI61502FieldSpecified
        End Get
        Set
            Me.q08AI61502FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6151-1")>  _
    Public Property Q08AI61511() As Decimal
        Get
            Return Me.q08AI61511Field
        End Get
        Set
            Me.q08AI61511Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61511Specified() As Boolean
        Get
            Return Me.q08AI61511FieldSpecified
        End Get
        Set
            Me.q08AI61511FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6151-2")>  _
    Public Property Q08AI61512() As Decimal
        Get
            Return Me.q08AI61512Field
        End Get
        Set
            Me.q08AI61512Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61512Specified() As Boolean
        Get
            Return Me.q08AI61512FieldSpecified
        End Get
        Set
            Me.q08AI61512FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6152-1")>  _
    Public Property Q08AI61521() As Decimal
        Get
            Return Me.q08AI61521Field
        End Get
        Set
            Me.q08AI61521Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61521Specified() As Boolean
        Get
            Return Me.q08AI61521FieldSpecified
        End Get
        Set
            Me.q08AI61521FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6152-2")>  _
    Public Property Q08AI61522() As Decimal
        Get
            Return Me.q08AI61522Field
        End Get
        Set
            Me.q08AI61522Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61522Specified() As Boolean
        Get
            Return Me.q08AI61522FieldSpecified
        End Get
        Set
            Me.q08AI61522FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6153-1")>  _
    Public Property Q08AI61531() As Decimal
        Get
            Return Me.q08AI61531Field
        End Get
        Set
            Me.q08AI61531Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61531Specified() As Boolean
        Get
            Return Me.q08AI61531FieldSpecified
        End Get
        Set
            Me.q08AI61531FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6153-2")>  _
    Public Property Q08AI61532() As Decimal
        Get
            Return Me.q08AI61532Field
        End Get
        Set
            Me.q08AI61532Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61532Specified() As Boolean
        Get
            Return Me.q08AI61532FieldSpecified
        End Get
        Set
            Me.q08AI61532FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6154-1")>  _
    Public Property Q08AI61541() As Decimal
        Get
            Return Me.q08AI61541Field
        End Get
        Set
            Me.q08AI61541Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61541Specified() As Boolean
        Get
            Return Me.q08AI61541FieldSpecified
        End Get
        Set
            Me.q08AI61541FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6154-2")>  _
    Public Property Q08AI61542() As Decimal
        Get
            Return Me.q08AI61542Field
        End Get
        Set
            Me.q08AI61542Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61542Specified() As Boolean
        Get
            Return Me.q08AI61542FieldSpecified
        End Get
        Set
            Me.q08AI61542FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6155-1")>  _
    Public Property Q08AI61551() As Decimal
        Get
            Return Me.q08AI61551Field
        End Get
        Set
            Me.q08AI61551Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61551Specified() As Boolean
        Get
            Return Me.q08AI61551FieldSpecified
        End Get
        Set
            Me.q08AI61551FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6155-2")>  _
    Public Property Q08AI61552() As Decimal
        Get
            Return Me.q08AI61552Field
        End Get
        Set
            Me.q08AI61552Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61552Specified() As Boolean
        Get
            Return Me.q08AI61552FieldSpecified
        End Get
        Set
            Me.q08AI61552FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6156-1")>  _
    Public Property Q08AI61561() As Decimal
        Get
            Return Me.q08AI61561Field
        End Get
        Set
            Me.q08AI61561Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61561Specified() As Boolean
        Get
            Return Me.q08AI61561FieldSpecified
        End Get
        Set
            Me.q08AI61561FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6156-2")>  _
    Public Property Q08AI61562() As Decimal
        Get
            Return Me.q08AI61562Field
        End Get
        Set
            Me.q08AI61562Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61562Specified() As Boolean
        Get
            Return Me.q08AI61562FieldSpecified
        End Get
        Set
            Me.q08AI61562FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The 6157 -soma pair, first of three that close Q08A.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6157-1-soma")>  _
    Public Property Q08AI61571soma() As Decimal
        Get
            Return Me.q08AI61571somaField
        End Get
        Set
            Me.q08AI61571somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61571somaSpecified() As Boolean
        Get
            Return Me.q08AI61571somaFieldSpecified
        End Get
        Set
            Me.q08AI61571somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6157-2-soma")>  _
    Public Property Q08AI61572soma() As Decimal
        Get
            Return Me.q08AI61572somaField
        End Get
        Set
            Me.q08AI61572somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61572somaSpecified() As Boolean
        Get
            Return Me.q08AI61572somaFieldSpecified
        End Get
        Set
            Me.q08AI61572somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The 6158 -soma pair, written between 6157 and 6159 when all are set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6158-1-soma")>  _
    Public Property Q08AI61581soma() As Decimal
        Get
            Return Me.q08AI61581somaField
        End Get
        Set
            Me.q08AI61581somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61581somaSpecified() As Boolean
        Get
            Return Me.q08AI61581somaFieldSpecified
        End Get
        Set
            Me.q08AI61581somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6158-2-soma")>  _
    Public Property Q08AI61582soma() As Decimal
        Get
            Return Me.q08AI61582somaField
        End Get
        Set
            Me.q08AI61582somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61582somaSpecified() As Boolean
        Get
            Return Me.q08AI61582somaFieldSpecified
        End Get
        Set
            Me.q08AI61582somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The 6159 -soma pair, the last Q08A boxes and the last elements before Q09-lista.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6159-1-soma")>  _
    Public Property Q08AI61591soma() As Decimal
        Get
            Return Me.q08AI61591somaField
        End Get
        Set
            Me.q08AI61591somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61591somaSpecified() As Boolean
        Get
            Return Me.q08AI61591somaFieldSpecified
        End Get
        Set
            Me.q08AI61591somaFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q08A-I6159-2-soma")>  _
    Public Property Q08AI61592soma() As Decimal
        Get
            Return Me.q08AI61592somaField
        End Get
        Set
            Me.q08AI61592somaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q08AI61592somaSpecified() As Boolean
        Get
            Return Me.q08AI61592somaFieldSpecified
        End Get
        Set
            Me.q08AI61592somaFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' When the array is Nothing, the Q09-lista wrapper is left out. An empty array writes an empty
    ''' wrapper with no rows.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("Q09-lista"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Q09-linha", IsNullable:=false)>  _
    Public Property Q09lista() As AnexoITypeQ09linha()
        Get
            ' The getter hands back the stored array itself, so changing its items changes this
            ' annex.
            Return Me.q09listaField
        End Get
        Set
            ' Stores the caller's array reference. ReDim Preserve on a local copy builds a new
            ' array, so a grown array must be assigned back here before writing.
            Me.q09listaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The seven -1 boxes are declared before the seven -2 boxes. Keep this grouping so the XML
    ''' keeps it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-I372-1")>  _
    Public Property Q09I3721() As Decimal
        Get
            ' With only 372-1 and 372-2 set, the two are adjacent in the output, because the unset
            ' boxes between them are omitted.
            Return Me.q09I3721Field
        End Get
        Set
            Me.q09I3721Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09I3721Specified() As Boolean
        Get
            Return Me.q09I3721FieldSpecified
        End Get
        Set
            Me.q09I3721FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-I373-1")>  _
    Public Property Q09I3731() As Decimal
        Get
            Return Me.q09I3731Field
        End Get
        Set
            Me.q09I3731Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09I3731Specified() As Boolean
        Get
            Return Me.q09I3731FieldSpecified
        End Get
        Set
            Me.q09I3731FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-I374-1")>  _
    Public Property Q09I3741() As Decimal
        Get
            Return Me.q09I3741Field
        End Get
        Set
            Me.q09I3741Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09I3741Specified() As Boolean
        Get
            Return Me.q09I3741FieldSpecified
        End Get
        Set
            Me.q09I3741FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-I375-1")>  _
    Public Property Q09I3751() As Decimal
        Get
            Return Me.q09I3751Field
        End Get
        Set
            Me.q09I3751Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09I3751Specified() As Boolean
        Get
            Return Me.q09I3751FieldSpecified
        End Get
        Set
            Me.q09I3751FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-I376-1")>  _
    Public Property Q09I3761() As Decimal
        Get
            Return Me.q09I3761Field
        End Get
        Set
            Me.q09I3761Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09I3761Specified() As Boolean
        Get
            Return Me.q09I3761FieldSpecified
        End Get
        Set
            Me.q09I3761FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-I377-1")>  _
    Public Property Q09I3771() As Decimal
        Get
            Return Me.q09I3771Field
        End Get
        Set
            Me.q09I3771Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09I3771Specified() As Boolean
        Get
            Return Me.q09I3771FieldSpecified
        End Get
        Set
            Me.q09I3771FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-I378-1")>  _
    Public Property Q09I3781() As Decimal
        Get
            Return Me.q09I3781Field
        End Get
        Set
            Me.q09I3781Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09I3781Specified() As Boolean
        Get
            Return Me.q09I3781FieldSpecified
        End Get
        Set
            Me.q09I3781FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' First column-2 box. When both are set, it is written after Q09-I378-1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-I372-2")>  _
    Public Property Q09I3722() As Decimal
        Get
            Return Me.q09I3722Field
        End Get
        Set
            Me.q09I3722Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09I3722Specified() As Boolean
        Get
            Return Me.q09I3722FieldSpecified
        End Get
        Set
            Me.q09I3722FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-I373-2")>  _
    Public Property Q09I3732() As Decimal
        Get
            Return Me.q09I3732Field
        End Get
        Set
            Me.q09I3732Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09I3732Specified() As Boolean
        Get
            Return Me.q09I3732FieldSpecified
        End Get
        Set
            Me.q09I3732FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-I374-2")>  _
    Public Property Q09I3742() As Decimal
        Get
            Return Me.q09I3742Field
        End Get
        Set
            Me.q09I3742Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09I3742Specified() As Boolean
        Get
            Return Me.q09I3742FieldSpecified
        End Get
        Set
            Me.q09I3742FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-I375-2")>  _
    Public Property Q09I3752() As Decimal
        Get
            Return Me.q09I3752Field
        End Get
        Set
            Me.q09I3752Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09I3752Specified() As Boolean
        Get
            Return Me.q09I3752FieldSpecified
        End Get
        Set
            Me.q09I3752FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-I376-2")>  _
    Public Property Q09I3762() As Decimal
        Get
            Return Me.q09I3762Field
        End Get
        Set
            Me.q09I3762Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09I3762Specified() As Boolean
        Get
            Return Me.q09I3762FieldSpecified
        End Get
        Set
            Me.q09I3762FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-I377-2")>  _
    Public Property Q09I3772() As Decimal
        Get
            Return Me.q09I3772Field
        End Get
        Set
            Me.q09I3772Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09I3772Specified() As Boolean
        Get
            Return Me.q09I3772FieldSpecified
        End Get
        Set
            Me.q09I3772FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q09-I378-2")>  _
    Public Property Q09I3782() As Decimal
        Get
            Return Me.q09I3782Field
        End Get
        Set
            Me.q09I3782Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q09I3782Specified() As Boolean
        Get
            Return Me.q09I3782FieldSpecified
        End Get
        Set
            Me.q09I3782FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A value outside -128..127 in a file makes Deserialize throw.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q09-1-opcao")>  _
    Public Property Q091opcao() As SByte
        Get
            ' Returns 0 on a fresh annex and after a read without Q09-1-opcao. 0 is a legal
            ' answer, so Q091opcaoSpecified decides.
            Return Me.q091opcaoField
        End Get
        Set
            Me.q091opcaoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q091opcaoSpecified() As Boolean
        Get
            Return Me.q091opcaoFieldSpecified
        End Get
        Set
            Me.q091opcaoFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The order of the two attributes has no effect. XmlArray names the wrapper and XmlArrayItem
    ''' names each row.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Q09-2-linha", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("Q09-2-lista")>  _
    Public Property Q092lista() As AnexoITypeQ092linha()
        Get
            ' Returns Nothing when the file had no Q09-2-lista, so code that loops over the result
            ' needs a Nothing check first.
            Return Me.q092listaField
        End Get
        Set
            ' An array slot holding Nothing is not written because of IsNullable false. The XML
            ' can therefore hold fewer Q09-2-linha items than the array has slots.
            Me.q092listaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Strings have no Specified flag. Nothing omits the element, and any other value is written as
    ''' given, without trimming.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-I341")>  _
    Public Property Q10I341() As String
        Get
            ' Round trip: Nothing stays Nothing, "" comes back as "", and " x " keeps its spaces.
            Return Me.q10I341Field
        End Get
        Set
            Me.q10I341Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-I342")>  _
    Public Property Q10I342() As String
        Get
            Return Me.q10I342Field
        End Get
        Set
            Me.q10I342Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-I343")>  _
    Public Property Q10I343() As String
        Get
            Return Me.q10I343Field
        End Get
        Set
            Me.q10I343Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-I344")>  _
    Public Property Q10I344() As String
        Get
            Return Me.q10I344Field
        End Get
        Set
            Me.q10I344Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-I345")>  _
    Public Property Q10I345() As String
        Get
            Return Me.q10I345Field
        End Get
        Set
            Me.q10I345Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-I346")>  _
    Public Property Q10I346() As String
        Get
            Return Me.q10I346Field
        End Get
        Set
            Me.q10I346Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-I347")>  _
    Public Property Q10I347() As String
        Get
            Return Me.q10I347Field
        End Get
        Set
            Me.q10I347Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-I348")>  _
    Public Property Q10I348() As String
        Get
            Return Me.q10I348Field
        End Get
        Set
            Me.q10I348Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' First Decimal box of Q10, with a flag, unlike the text boxes before it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-I349")>  _
    Public Property Q10I349() As Decimal
        Get
            Return Me.q10I349Field
        End Get
        Set
            Me.q10I349Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10I349Specified() As Boolean
        Get
            Return Me.q10I349FieldSpecified
        End Get
        Set
            Me.q10I349FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-I350")>  _
    Public Property Q10I350() As Decimal
        Get
            Return Me.q10I350Field
        End Get
        Set
            Me.q10I350Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10I350Specified() As Boolean
        Get
            Return Me.q10I350FieldSpecified
        End Get
        Set
            Me.q10I350FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-I351")>  _
    Public Property Q10I351() As Decimal
        Get
            Return Me.q10I351Field
        End Get
        Set
            Me.q10I351Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10I351Specified() As Boolean
        Get
            Return Me.q10I351FieldSpecified
        End Get
        Set
            Me.q10I351FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-I352")>  _
    Public Property Q10I352() As Decimal
        Get
            Return Me.q10I352Field
        End Get
        Set
            Me.q10I352Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10I352Specified() As Boolean
        Get
            Return Me.q10I352FieldSpecified
        End Get
        Set
            Me.q10I352FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-I353")>  _
    Public Property Q10I353() As Decimal
        Get
            Return Me.q10I353Field
        End Get
        Set
            Me.q10I353Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10I353Specified() As Boolean
        Get
            Return Me.q10I353FieldSpecified
        End Get
        Set
            Me.q10I353FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' After 353 the numbering jumps to 384, and 384..388 close Q10.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q10-I384")>  _
    Public Property Q10I384() As Decimal
        Get
            Return Me.q10I384Field
        End Get
        Set
            Me.q10I384Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10I384Specified() As Boolean
        Get
            Return Me.q10I384FieldSpecified
        End Get
        Set
            Me.q10I384FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-I385")>  _
    Public Property Q10I385() As Decimal
        Get
            Return Me.q10I385Field
        End Get
        Set
            Me.q10I385Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10I385Specified() As Boolean
        Get
            Return Me.q10I385FieldSpecified
        End Get
        Set
            Me.q10I385FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-I386")>  _
    Public Property Q10I386() As Decimal
        Get
            Return Me.q10I386Field
        End Get
        Set
            Me.q10I386Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10I386Specified() As Boolean
        Get
            Return Me.q10I386FieldSpecified
        End Get
        Set
            Me.q10I386FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-I387")>  _
    Public Property Q10I387() As Decimal
        Get
            Return Me.q10I387Field
        End Get
        Set
            Me.q10I387Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10I387Specified() As Boolean
        Get
            Return Me.q10I387FieldSpecified
        End Get
        Set
            Me.q10I387FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q10-I388")>  _
    Public Property Q10I388() As Decimal
        Get
            Return Me.q10I388Field
        End Get
        Set
            Me.q10I388Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q10I388Specified() As Boolean
        Get
            Return Me.q10I388FieldSpecified
        End Get
        Set
            Me.q10I388FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-I389")>  _
    Public Property Q11I389() As Decimal
        Get
            Return Me.q11I389Field
        End Get
        Set
            Me.q11I389Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11I389Specified() As Boolean
        Get
            Return Me.q11I389FieldSpecified
        End Get
        Set
            Me.q11I389FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-I390")>  _
    Public Property Q11I390() As Decimal
        Get
            Return Me.q11I390Field
        End Get
        Set
            Me.q11I390Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11I390Specified() As Boolean
        Get
            Return Me.q11I390FieldSpecified
        End Get
        Set
            Me.q11I390FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Declared between boxes 390 and 391, not after 400, so Q11-I413 is written in that position.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q11-I413")>  _
    Public Property Q11I413() As Decimal
        Get
            Return Me.q11I413Field
        End Get
        Set
            Me.q11I413Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11I413Specified() As Boolean
        Get
            Return Me.q11I413FieldSpecified
        End Get
        Set
            Me.q11I413FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Resulting order: with 390, 413 and 391 all set, the output holds Q11-I390, Q11-I413 and
    ''' Q11-I391 in that order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q11-I391")>  _
    Public Property Q11I391() As Decimal
        Get
            Return Me.q11I391Field
        End Get
        Set
            Me.q11I391Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11I391Specified() As Boolean
        Get
            Return Me.q11I391FieldSpecified
        End Get
        Set
            Me.q11I391FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-I392")>  _
    Public Property Q11I392() As Decimal
        Get
            Return Me.q11I392Field
        End Get
        Set
            Me.q11I392Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11I392Specified() As Boolean
        Get
            Return Me.q11I392FieldSpecified
        End Get
        Set
            Me.q11I392FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-I393")>  _
    Public Property Q11I393() As Decimal
        Get
            Return Me.q11I393Field
        End Get
        Set
            Me.q11I393Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11I393Specified() As Boolean
        Get
            Return Me.q11I393FieldSpecified
        End Get
        Set
            Me.q11I393FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' 414 and 415 are written between 393 and 394.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q11-I414")>  _
    Public Property Q11I414() As Decimal
        Get
            Return Me.q11I414Field
        End Get
        Set
            Me.q11I414Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11I414Specified() As Boolean
        Get
            Return Me.q11I414FieldSpecified
        End Get
        Set
            Me.q11I414FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-I415")>  _
    Public Property Q11I415() As Decimal
        Get
            Return Me.q11I415Field
        End Get
        Set
            Me.q11I415Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11I415Specified() As Boolean
        Get
            Return Me.q11I415FieldSpecified
        End Get
        Set
            Me.q11I415FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-I394")>  _
    Public Property Q11I394() As Decimal
        Get
            Return Me.q11I394Field
        End Get
        Set
            Me.q11I394Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11I394Specified() As Boolean
        Get
            Return Me.q11I394FieldSpecified
        End Get
        Set
            Me.q11I394FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-I395")>  _
    Public Property Q11I395() As Decimal
        Get
            Return Me.q11I395Field
        End Get
        Set
            Me.q11I395Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11I395Specified() As Boolean
        Get
            Return Me.q11I395FieldSpecified
        End Get
        Set
            Me.q11I395FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-I396")>  _
    Public Property Q11I396() As Decimal
        Get
            Return Me.q11I396Field
        End Get
        Set
            Me.q11I396Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11I396Specified() As Boolean
        Get
            Return Me.q11I396FieldSpecified
        End Get
        Set
            Me.q11I396FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' 416 is written between 396 and 397.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q11-I416")>  _
    Public Property Q11I416() As Decimal
        Get
            Return Me.q11I416Field
        End Get
        Set
            Me.q11I416Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11I416Specified() As Boolean
        Get
            Return Me.q11I416FieldSpecified
        End Get
        Set
            Me.q11I416FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-I397")>  _
    Public Property Q11I397() As Decimal
        Get
            Return Me.q11I397Field
        End Get
        Set
            Me.q11I397Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11I397Specified() As Boolean
        Get
            Return Me.q11I397FieldSpecified
        End Get
        Set
            Me.q11I397FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-I398")>  _
    Public Property Q11I398() As Decimal
        Get
            Return Me.q11I398Field
        End Get
        Set
            Me.q11I398Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11I398Specified() As Boolean
        Get
            Return Me.q11I398FieldSpecified
        End Get
        Set
            Me.q11I398FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-I399")>  _
    Public Property Q11I399() As Decimal
        Get
            Return Me.q11I399Field
        End Get
        Set
            Me.q11I399Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11I399Specified() As Boolean
        Get
            Return Me.q11I399FieldSpecified
        End Get
        Set
            Me.q11I399FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' 417 and 418 are written between 399 and 400.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q11-I417")>  _
    Public Property Q11I417() As Decimal
        Get
            Return Me.q11I417Field
        End Get
        Set
            Me.q11I417Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11I417Specified() As Boolean
        Get
            Return Me.q11I417FieldSpecified
        End Get
        Set
            Me.q11I417FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-I418")>  _
    Public Property Q11I418() As Decimal
        Get
            Return Me.q11I418Field
        End Get
        Set
            Me.q11I418Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11I418Specified() As Boolean
        Get
            Return Me.q11I418FieldSpecified
        End Get
        Set
            Me.q11I418FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q11-I400")>  _
    Public Property Q11I400() As Decimal
        Get
            Return Me.q11I400Field
        End Get
        Set
            Me.q11I400Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q11I400Specified() As Boolean
        Get
            Return Me.q11I400FieldSpecified
        End Get
        Set
            Me.q11I400FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' First Q12 box, written after all of Q11.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q12-I364")>  _
    Public Property Q12I364() As Decimal
        Get
            Return Me.q12I364Field
        End Get
        Set
            Me.q12I364Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q12I364Specified() As Boolean
        Get
            Return Me.q12I364FieldSpecified
        End Get
        Set
            Me.q12I364FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q12-I365")>  _
    Public Property Q12I365() As Decimal
        Get
            Return Me.q12I365Field
        End Get
        Set
            Me.q12I365Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q12I365Specified() As Boolean
        Get
            Return Me.q12I365FieldSpecified
        End Get
        Set
            Me.q12I365FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q12-I366")>  _
    Public Property Q12I366() As Decimal
        Get
            Return Me.q12I366Field
        End Get
        Set
            Me.q12I366Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q12I366Specified() As Boolean
        Get
            Return Me.q12I366FieldSpecified
        End Get
        Set
            Me.q12I366FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q12-I367")>  _
    Public Property Q12I367() As Decimal
        Get
            Return Me.q12I367Field
        End Get
        Set
            Me.q12I367Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q12I367Specified() As Boolean
        Get
            Return Me.q12I367FieldSpecified
        End Get
        Set
            Me.q12I367FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q12-I368")>  _
    Public Property Q12I368() As Decimal
        Get
            Return Me.q12I368Field
        End Get
        Set
            Me.q12I368Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q12I368Specified() As Boolean
        Get
            Return Me.q12I368FieldSpecified
        End Get
        Set
            Me.q12I368FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Wrapper Q12-lista with Q12-linha rows. Nothing omits the wrapper, and an empty array writes
    ''' an empty one.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Q12-linha", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("Q12-lista")>  _
    Public Property Q12lista() As AnexoITypeQ12linha()
        Get
            Return Me.q12listaField
        End Get
        Set
            ' With 368 set, a two-item array here and 412 set, the output holds Q12-I368, then
            ' Q12-lista with two Q12-linha items, then Q12-I412.
            Me.q12listaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Int32, so a file value beyond roughly ±2.1 billion makes Deserialize throw.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q12-I412")>  _
    Public Property Q12I412() As Integer
        Get
            ' Returns 0 when Q12-I412 was absent, so check Q12I412Specified.
            Return Me.q12I412Field
        End Get
        Set
            ' A Decimal converted with CInt rounds halves to even. CInt(2.5D) gives 2 and
            ' CInt(3.5D) gives 4, so the written value can differ from the source by one.
            Me.q12I412Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as whole digits with no decimal point. A file value such as 5.0 is not valid Integer
    ''' text and fails to read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q12I412Specified() As Boolean
        Get
            Return Me.q12I412FieldSpecified
        End Get
        Set
            Me.q12I412FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A Boolean opcao. It needs Q1312opcaoSpecified True to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q13-1-2-opcao")>  _
    Public Property Q1312opcao() As Boolean
        Get
            Return Me.q1312opcaoField
        End Get
        Set
            Me.q1312opcaoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q1312opcaoSpecified() As Boolean
        Get
            Return Me.q1312opcaoFieldSpecified
        End Get
        Set
            Me.q1312opcaoFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' First Decimal box of Q13, written after the opcao when both are set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q13-I402")>  _
    Public Property Q13I402() As Decimal
        Get
            Return Me.q13I402Field
        End Get
        Set
            Me.q13I402Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q13I402Specified() As Boolean
        Get
            Return Me.q13I402FieldSpecified
        End Get
        Set
            Me.q13I402FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q13-I403")>  _
    Public Property Q13I403() As Decimal
        Get
            Return Me.q13I403Field
        End Get
        Set
            Me.q13I403Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q13I403Specified() As Boolean
        Get
            Return Me.q13I403FieldSpecified
        End Get
        Set
            Me.q13I403FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q14-I404")>  _
    Public Property Q14I404() As Decimal
        Get
            Return Me.q14I404Field
        End Get
        Set
            Me.q14I404Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q14I404Specified() As Boolean
        Get
            Return Me.q14I404FieldSpecified
        End Get
        Set
            Me.q14I404FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as text for the gYear schema type. Nothing omits it, and no check is made that the
    ''' text is a year.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q14-I405", DataType:="gYear")>  _
    Public Property Q14I405() As String
        Get
            ' Returns Nothing when absent. No flag exists for this box.
            Return Me.q14I405Field
        End Get
        Set
            ' Q14-I405 and Q14-I406 are separate texts. Nothing compares them.
            Me.q14I405Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q14-I406", DataType:="gYear")>  _
    Public Property Q14I406() As String
        Get
            Return Me.q14I406Field
        End Get
        Set
            Me.q14I406Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal boxes resume after the two year texts.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q14-I407")>  _
    Public Property Q14I407() As Decimal
        Get
            Return Me.q14I407Field
        End Get
        Set
            Me.q14I407Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q14I407Specified() As Boolean
        Get
            Return Me.q14I407FieldSpecified
        End Get
        Set
            Me.q14I407FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q14-I408")>  _
    Public Property Q14I408() As Decimal
        Get
            Return Me.q14I408Field
        End Get
        Set
            Me.q14I408Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q14I408Specified() As Boolean
        Get
            Return Me.q14I408FieldSpecified
        End Get
        Set
            Me.q14I408FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q14-I409")>  _
    Public Property Q14I409() As Decimal
        Get
            Return Me.q14I409Field
        End Get
        Set
            Me.q14I409Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q14I409Specified() As Boolean
        Get
            Return Me.q14I409FieldSpecified
        End Get
        Set
            Me.q14I409FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q14-I410")>  _
    Public Property Q14I410() As Decimal
        Get
            Return Me.q14I410Field
        End Get
        Set
            Me.q14I410Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q14I410Specified() As Boolean
        Get
            Return Me.q14I410FieldSpecified
        End Get
        Set
            Me.q14I410FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q14-I411")>  _
    Public Property Q14I411() As Decimal
        Get
            Return Me.q14I411Field
        End Get
        Set
            Me.q14I411Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q14I411Specified() As Boolean
        Get
            Return Me.q14I411FieldSpecified
        End Get
        Set
            Me.q14I411FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q15-1-2-opcao")>  _
    Public Property Q1512opcao() As SByte
        Get
            ' An SByte opcao. 0 is legal, so check Q1512opcaoSpecified.
            Return Me.q1512opcaoField
        End Get
        Set
            Me.q1512opcaoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q1512opcaoSpecified() As Boolean
        Get
            Return Me.q1512opcaoFieldSpecified
        End Get
        Set
            Me.q1512opcaoFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The positiveInteger rule is not enforced here. Any text set is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q15-3", DataType:="positiveInteger")>  _
    Public Property Q153() As String
        Get
            ' Returns Nothing when Q15-3 was absent.
            Return Me.q153Field
        End Get
        Set
            Me.q153Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Q16 holds eight Decimal boxes, 501..508.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q16-I501")>  _
    Public Property Q16I501() As Decimal
        Get
            Return Me.q16I501Field
        End Get
        Set
            Me.q16I501Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q16I501Specified() As Boolean
        Get
            Return Me.q16I501FieldSpecified
        End Get
        Set
            Me.q16I501FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q16-I502")>  _
    Public Property Q16I502() As Decimal
        Get
            Return Me.q16I502Field
        End Get
        Set
            Me.q16I502Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q16I502Specified() As Boolean
        Get
            Return Me.q16I502FieldSpecified
        End Get
        Set
            Me.q16I502FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q16-I503")>  _
    Public Property Q16I503() As Decimal
        Get
            Return Me.q16I503Field
        End Get
        Set
            Me.q16I503Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q16I503Specified() As Boolean
        Get
            Return Me.q16I503FieldSpecified
        End Get
        Set
            Me.q16I503FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q16-I504")>  _
    Public Property Q16I504() As Decimal
        Get
            Return Me.q16I504Field
        End Get
        Set
            Me.q16I504Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q16I504Specified() As Boolean
        Get
            Return Me.q16I504FieldSpecified
        End Get
        Set
            Me.q16I504FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q16-I505")>  _
    Public Property Q16I505() As Decimal
        Get
            Return Me.q16I505Field
        End Get
        Set
            Me.q16I505Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q16I505Specified() As Boolean
        Get
            Return Me.q16I505FieldSpecified
        End Get
        Set
            Me.q16I505FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q16-I506")>  _
    Public Property Q16I506() As Decimal
        Get
            Return Me.q16I506Field
        End Get
        Set
            Me.q16I506Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q16I506Specified() As Boolean
        Get
            Return Me.q16I506FieldSpecified
        End Get
        Set
            Me.q16I506FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q16-I507")>  _
    Public Property Q16I507() As Decimal
        Get
            Return Me.q16I507Field
        End Get
        Set
            Me.q16I507Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q16I507Specified() As Boolean
        Get
            Return Me.q16I507FieldSpecified
        End Get
        Set
            Me.q16I507FieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Q16-I508")>  _
    Public Property Q16I508() As Decimal
        Get
            Return Me.q16I508Field
        End Get
        Set
            Me.q16I508Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q16I508Specified() As Boolean
        Get
            Return Me.q16I508FieldSpecified
        End Get
        Set
            Me.q16I508FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Boolean without "opcao" in its name. It still needs Q1712Specified = True to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Q17-1-2")>  _
    Public Property Q1712() As Boolean
        Get
            ' Returns False both for an answered False and for a missing element.
            Return Me.q1712Field
        End Get
        Set
            Me.q1712Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Q1712Specified() As Boolean
        Get
            Return Me.q1712FieldSpecified
        End Get
        Set
            Me.q1712FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Wrapper Q17-I520-lista with Q17-I520-linha rows. Nothing omits the wrapper, and an empty
    ''' array writes an empty one.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Q17-I520-linha", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("Q17-I520-lista")>  _
    Public Property Q17I520lista() As AnexoITypeQ17I520linha()
        Get
            ' Returns the stored array reference, or Nothing if none was assigned or read.
            Return Me.q17I520listaField
        End Get
        Set
            ' Stores the reference. Later changes to the caller's array show up here.
            Me.q17I520listaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' An attribute of the annex element, not a child element. Nothing leaves the attribute out.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property id() As String
        Get
            ' The XmlAttribute gives no name, so the attribute is named id after this property,
            ' and renaming the property renames the attribute. The class declares no constructor,
            ' so it keeps the public parameterless one that XmlSerializer needs.
            Return Me.idField
        End Get
        Set
            ' Attributes go in the start tag, so id is written before any child element whatever
            ' its declared position. Quotes and & in the value are escaped.
            Me.idField = value
        End Set
    End Property
End Class
