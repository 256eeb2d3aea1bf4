' Stores one annex record as plain data: a long run of private fields, most of them a value
' followed by a Boolean flag that marks it as present, plus Strings, a Byte array and row-list
' arrays that use Nothing for absence. The Imports supplies the XML serialization attributes, and
' the class-level XmlType attribute places the type in a fixed XML namespace; Serializable lets
' runtime formatters copy every private field, flags included. No field is computed from another
' and no member enforces an order of assignment, so a value, its flag and any related indicator or
' list are kept consistent only by the code that fills them. Fields come in blocks named by a
' shared prefix, mostly numbered by row and then column, and each block has its own row count, row
' width and numeric types.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015")> _
Partial Public Class AnexoBType

    ''' <summary>
    ''' AnexoBType holds one annex as flat private fields. Each value-type field is followed by a
    ''' Boolean flag that says whether the value counts as present.
    ''' </summary>
    Private q02AopcaoField As SByte

    ''' <summary>
    ''' This flag is a separate field with no link to q02AopcaoField. Setting the value leaves the
    ''' flag False, and a False flag means the value is treated as absent whatever it holds.
    ''' </summary>
    Private q02AopcaoFieldSpecified As Boolean

    ''' <summary>
    ''' Decimal fields start at 0, so every amount in this class needs its flag. 0 with the flag
    ''' False is an empty box, and 0 with the flag True is a declared zero.
    ''' </summary>
    Private q03B01011Field As Decimal

    ''' <summary>
    ''' Nothing in this class sets a flag when its value changes, or clears a value when its flag
    ''' drops. Any code that fills an amount must set both fields, and code that empties one must
    ''' clear the flag.
    ''' </summary>
    Private q03B01011FieldSpecified As Boolean

    ''' <summary>
    ''' Names in this block read as the prefix q03B01, then a two-digit row, then a one-digit
    ''' column. So q03B01012Field is row 01, column 2, the partner of q03B01011Field above, and the
    ''' block ends with q03B01252Field, row 25, column 2.
    ''' </summary>
    Private q03B01012Field As Decimal

    ''' <summary>
    ''' Column 2 of row 01 has its own flag. Setting q03B01011FieldSpecified to True does nothing
    ''' for this field, so filling a whole row here means setting two flags, one per column.
    ''' </summary>
    Private q03B01012FieldSpecified As Boolean

    ''' <summary>
    ''' Row 02 begins here. Each row in this block spans four declarations (column 1, its flag,
    ''' column 2, its flag), so row n starts 4 × (n − 1) declarations after q03B01011Field; for row
    ''' 02 that is 4.
    ''' </summary>
    Private q03B01021Field As Decimal

    Private q03B01021FieldSpecified As Boolean

    ''' <summary>
    ''' A field-by-field comparison of two rows must compare flags as well. Row 01 column 2
    ''' unflagged and row 02 column 2 flagged can both hold 0 as a Decimal, yet one is empty and the
    ''' other is a declared zero.
    ''' </summary>
    Private q03B01022Field As Decimal

    Private q03B01022FieldSpecified As Boolean

    Private q03B01031Field As Decimal

    Private q03B01031FieldSpecified As Boolean

    Private q03B01032Field As Decimal

    Private q03B01032FieldSpecified As Boolean

    ''' <summary>
    ''' q03B01041Field is row 04, column 1. Decimal keeps its scale, so 10.5 and 10.50 stored here
    ''' compare equal with = but ToString gives "10.5" and "10.50", which matters if the text form
    ''' is compared.
    ''' </summary>
    Private q03B01041Field As Decimal

    Private q03B01041FieldSpecified As Boolean

    Private q03B01042Field As Decimal

    Private q03B01042FieldSpecified As Boolean

    Private q03B01051Field As Decimal

    Private q03B01051FieldSpecified As Boolean

    Private q03B01052Field As Decimal

    Private q03B01052FieldSpecified As Boolean

    ''' <summary>
    ''' Row 06 starts here, 4 × 5 = 20 declarations into the block. Decimal stores base-ten digits
    ''' exactly, so 0.1 + 0.2 held in these fields is exactly 0.3, which Double cannot promise.
    ''' </summary>
    Private q03B01061Field As Decimal

    Private q03B01061FieldSpecified As Boolean

    Private q03B01062Field As Decimal

    Private q03B01062FieldSpecified As Boolean

    Private q03B01071Field As Decimal

    Private q03B01071FieldSpecified As Boolean

    Private q03B01072Field As Decimal

    Private q03B01072FieldSpecified As Boolean

    Private q03B01081Field As Decimal

    Private q03B01081FieldSpecified As Boolean

    Private q03B01082Field As Decimal

    Private q03B01082FieldSpecified As Boolean

    Private q03B01091Field As Decimal

    Private q03B01091FieldSpecified As Boolean

    Private q03B01092Field As Decimal

    Private q03B01092FieldSpecified As Boolean

    ''' <summary>
    ''' q03B01101Field is row 10, column 1: the two digits 10 are the row and the final 1 is the
    ''' column. The row part is always two digits, so this name never means row 1 with a column 01.
    ''' </summary>
    Private q03B01101Field As Decimal

    Private q03B01101FieldSpecified As Boolean

    Private q03B01102Field As Decimal

    Private q03B01102FieldSpecified As Boolean

    Private q03B01111Field As Decimal

    Private q03B01111FieldSpecified As Boolean

    Private q03B01112Field As Decimal

    Private q03B01112FieldSpecified As Boolean

    Private q03B01121Field As Decimal

    Private q03B01121FieldSpecified As Boolean

    Private q03B01122Field As Decimal

    Private q03B01122FieldSpecified As Boolean

    Private q03B01131Field As Decimal

    Private q03B01131FieldSpecified As Boolean

    Private q03B01132Field As Decimal

    Private q03B01132FieldSpecified As Boolean

    Private q03B01141Field As Decimal

    Private q03B01141FieldSpecified As Boolean

    Private q03B01142Field As Decimal

    Private q03B01142FieldSpecified As Boolean

    ''' <summary>
    ''' Row 15, 4 × 14 = 56 declarations in. Decimal tops out at
    ''' 79,228,162,514,264,337,593,543,950,335, and a sum of these fields past that throws
    ''' OverflowException instead of wrapping round to a wrong total.
    ''' </summary>
    Private q03B01151Field As Decimal

    Private q03B01151FieldSpecified As Boolean

    Private q03B01152Field As Decimal

    Private q03B01152FieldSpecified As Boolean

    Private q03B01161Field As Decimal

    Private q03B01161FieldSpecified As Boolean

    Private q03B01162Field As Decimal

    Private q03B01162FieldSpecified As Boolean

    Private q03B01171Field As Decimal

    Private q03B01171FieldSpecified As Boolean

    Private q03B01172Field As Decimal

    Private q03B01172FieldSpecified As Boolean

    Private q03B01181Field As Decimal

    Private q03B01181FieldSpecified As Boolean

    Private q03B01182Field As Decimal

    Private q03B01182FieldSpecified As Boolean

    Private q03B01191Field As Decimal

    Private q03B01191FieldSpecified As Boolean

    Private q03B01192Field As Decimal

    Private q03B01192FieldSpecified As Boolean

    ''' <summary>
    ''' q03B01201Field is row 20, column 1. Row 02, column 1 is q03B01021Field near the top of the
    ''' block; the two names differ only in digit order, so a typo between them lands silently on
    ''' the wrong row.
    ''' </summary>
    Private q03B01201Field As Decimal

    Private q03B01201FieldSpecified As Boolean

    Private q03B01202Field As Decimal

    Private q03B01202FieldSpecified As Boolean

    Private q03B01211Field As Decimal

    Private q03B01211FieldSpecified As Boolean

    Private q03B01212Field As Decimal

    Private q03B01212FieldSpecified As Boolean

    Private q03B01221Field As Decimal

    Private q03B01221FieldSpecified As Boolean

    Private q03B01222Field As Decimal

    Private q03B01222FieldSpecified As Boolean

    Private q03B01231Field As Decimal

    Private q03B01231FieldSpecified As Boolean

    Private q03B01232Field As Decimal

    Private q03B01232FieldSpecified As Boolean

    Private q03B01241Field As Decimal

    Private q03B01241FieldSpecified As Boolean

    Private q03B01242Field As Decimal

    Private q03B01242FieldSpecified As Boolean

    ''' <summary>
    ''' Row 25 is the last row of this block, so a loop over it runs rows 1 to 25 and columns 1 to
    ''' 2, visiting 50 values and 50 flags.
    ''' </summary>
    Private q03B01251Field As Decimal

    Private q03B01251FieldSpecified As Boolean

    Private q03B01252Field As Decimal

    ''' <summary>
    ''' Closing flag of the q03B01 block. The next block has 34 rows against this block's 25, so
    ''' code that walks both with one row counter runs past the end of this block after row 25.
    ''' </summary>
    Private q03B01252FieldSpecified As Boolean

    ''' <summary>
    ''' A second two-column block starts here under the prefix q03AB02, read the same way:
    ''' q03AB02011Field is row 01, column 1. It runs to row 34, giving 68 amounts and 68 flags.
    ''' </summary>
    Private q03AB02011Field As Decimal

    ''' <summary>
    ''' Flag for row 01, column 1 of the q03AB02 block. It is a different field from
    ''' q03B01011FieldSpecified even though both name row 01, column 1 of their own blocks.
    ''' </summary>
    Private q03AB02011FieldSpecified As Boolean

    Private q03AB02012Field As Decimal

    Private q03AB02012FieldSpecified As Boolean

    Private q03AB02021Field As Decimal

    Private q03AB02021FieldSpecified As Boolean

    Private q03AB02022Field As Decimal

    Private q03AB02022FieldSpecified As Boolean

    Private q03AB02031Field As Decimal

    Private q03AB02031FieldSpecified As Boolean

    Private q03AB02032Field As Decimal

    Private q03AB02032FieldSpecified As Boolean

    Private q03AB02041Field As Decimal

    Private q03AB02041FieldSpecified As Boolean

    Private q03AB02042Field As Decimal

    Private q03AB02042FieldSpecified As Boolean

    ''' <summary>
    ''' Row 05 of q03AB02 begins here, 4 × 4 = 16 declarations after q03AB02011Field, following the
    ''' same four-declaration stride as the block above.
    ''' </summary>
    Private q03AB02051Field As Decimal

    Private q03AB02051FieldSpecified As Boolean

    Private q03AB02052Field As Decimal

    Private q03AB02052FieldSpecified As Boolean

    Private q03AB02061Field As Decimal

    Private q03AB02061FieldSpecified As Boolean

    Private q03AB02062Field As Decimal

    Private q03AB02062FieldSpecified As Boolean

    Private q03AB02071Field As Decimal

    Private q03AB02071FieldSpecified As Boolean

    Private q03AB02072Field As Decimal

    Private q03AB02072FieldSpecified As Boolean

    Private q03AB02081Field As Decimal

    Private q03AB02081FieldSpecified As Boolean

    Private q03AB02082Field As Decimal

    Private q03AB02082FieldSpecified As Boolean

    Private q03AB02091Field As Decimal

    Private q03AB02091FieldSpecified As Boolean

    Private q03AB02092Field As Decimal

    Private q03AB02092FieldSpecified As Boolean

    ''' <summary>
    ''' q03AB02101Field is row 10, column 1. The order is row by row throughout: both columns of row
    ''' 10 come before any field of row 11.
    ''' </summary>
    Private q03AB02101Field As Decimal

    Private q03AB02101FieldSpecified As Boolean

    Private q03AB02102Field As Decimal

    Private q03AB02102FieldSpecified As Boolean

    Private q03AB02111Field As Decimal

    Private q03AB02111FieldSpecified As Boolean

    Private q03AB02112Field As Decimal

    Private q03AB02112FieldSpecified As Boolean

    Private q03AB02121Field As Decimal

    Private q03AB02121FieldSpecified As Boolean

    Private q03AB02122Field As Decimal

    Private q03AB02122FieldSpecified As Boolean

    Private q03AB02131Field As Decimal

    Private q03AB02131FieldSpecified As Boolean

    Private q03AB02132Field As Decimal

    Private q03AB02132FieldSpecified As Boolean

    Private q03AB02141Field As Decimal

    Private q03AB02141FieldSpecified As Boolean

    Private q03AB02142Field As Decimal

    Private q03AB02142FieldSpecified As Boolean

    ''' <summary>
    ''' Row 15, 4 × 14 = 56 declarations into the block.
    ''' </summary>
    Private q03AB02151Field As Decimal

    Private q03AB02151FieldSpecified As Boolean

    Private q03AB02152Field As Decimal

    Private q03AB02152FieldSpecified As Boolean

    Private q03AB02161Field As Decimal

    Private q03AB02161FieldSpecified As Boolean

    Private q03AB02162Field As Decimal

    Private q03AB02162FieldSpecified As Boolean

    Private q03AB02171Field As Decimal

    Private q03AB02171FieldSpecified As Boolean

    Private q03AB02172Field As Decimal

    Private q03AB02172FieldSpecified As Boolean

    Private q03AB02181Field As Decimal

    Private q03AB02181FieldSpecified As Boolean

    Private q03AB02182Field As Decimal

    Private q03AB02182FieldSpecified As Boolean

    Private q03AB02191Field As Decimal

    Private q03AB02191FieldSpecified As Boolean

    Private q03AB02192Field As Decimal

    Private q03AB02192FieldSpecified As Boolean

    ''' <summary>
    ''' Row 20 of this block. The q03B01 block stops at row 25, so from q03AB02261Field on this
    ''' block has rows with no same-numbered row in that block.
    ''' </summary>
    Private q03AB02201Field As Decimal

    Private q03AB02201FieldSpecified As Boolean

    Private q03AB02202Field As Decimal

    Private q03AB02202FieldSpecified As Boolean

    Private q03AB02211Field As Decimal

    Private q03AB02211FieldSpecified As Boolean

    Private q03AB02212Field As Decimal

    Private q03AB02212FieldSpecified As Boolean

    Private q03AB02221Field As Decimal

    Private q03AB02221FieldSpecified As Boolean

    Private q03AB02222Field As Decimal

    Private q03AB02222FieldSpecified As Boolean

    Private q03AB02231Field As Decimal

    Private q03AB02231FieldSpecified As Boolean

    Private q03AB02232Field As Decimal

    Private q03AB02232FieldSpecified As Boolean

    Private q03AB02241Field As Decimal

    Private q03AB02241FieldSpecified As Boolean

    Private q03AB02242Field As Decimal

    Private q03AB02242FieldSpecified As Boolean

    ''' <summary>
    ''' Row 25, 4 × 24 = 96 declarations in; the next row, 26, is the first beyond the row count of
    ''' q03B01.
    ''' </summary>
    Private q03AB02251Field As Decimal

    Private q03AB02251FieldSpecified As Boolean

    Private q03AB02252Field As Decimal

    Private q03AB02252FieldSpecified As Boolean

    Private q03AB02261Field As Decimal

    Private q03AB02261FieldSpecified As Boolean

    Private q03AB02262Field As Decimal

    Private q03AB02262FieldSpecified As Boolean

    Private q03AB02271Field As Decimal

    Private q03AB02271FieldSpecified As Boolean

    Private q03AB02272Field As Decimal

    Private q03AB02272FieldSpecified As Boolean

    Private q03AB02281Field As Decimal

    Private q03AB02281FieldSpecified As Boolean

    Private q03AB02282Field As Decimal

    Private q03AB02282FieldSpecified As Boolean

    Private q03AB02291Field As Decimal

    Private q03AB02291FieldSpecified As Boolean

    Private q03AB02292Field As Decimal

    Private q03AB02292FieldSpecified As Boolean

    ''' <summary>
    ''' Row 30, 4 × 29 = 116 declarations in.
    ''' </summary>
    Private q03AB02301Field As Decimal

    Private q03AB02301FieldSpecified As Boolean

    Private q03AB02302Field As Decimal

    Private q03AB02302FieldSpecified As Boolean

    Private q03AB02311Field As Decimal

    Private q03AB02311FieldSpecified As Boolean

    Private q03AB02312Field As Decimal

    Private q03AB02312FieldSpecified As Boolean

    Private q03AB02321Field As Decimal

    Private q03AB02321FieldSpecified As Boolean

    Private q03AB02322Field As Decimal

    Private q03AB02322FieldSpecified As Boolean

    Private q03AB02331Field As Decimal

    Private q03AB02331FieldSpecified As Boolean

    Private q03AB02332Field As Decimal

    Private q03AB02332FieldSpecified As Boolean

    ''' <summary>
    ''' Row 34 is the last row; a loop over this block runs rows 1 to 34 and columns 1 to 2.
    ''' </summary>
    Private q03AB02341Field As Decimal

    Private q03AB02341FieldSpecified As Boolean

    Private q03AB02342Field As Decimal

    ''' <summary>
    ''' Closing flag of the q03AB02 block. The block that follows changes its row width partway
    ''' through, so the fixed stride used for the two blocks above does not carry over.
    ''' </summary>
    Private q03AB02342FieldSpecified As Boolean

    ''' <summary>
    ''' In this block, rows 01 to 19 have four fields each, ending 1 to 4. Rows 20 to 45 have only
    ''' two, ending 1 and 2. Code that walks the block must not assume one width for every row.
    ''' </summary>
    Private q04B03011Field As Decimal

    ''' <summary>
    ''' Flag for row 01, column 1 of q04B03. Names read as the prefix q04B03, a two-digit row and a
    ''' one-digit column, so q04B03014Field below is row 01, column 4.
    ''' </summary>
    Private q04B03011FieldSpecified As Boolean

    Private q04B03012Field As Decimal

    Private q04B03012FieldSpecified As Boolean

    ''' <summary>
    ''' q04B03013Field is row 01, column 3. While rows are four columns wide, each row spans eight
    ''' declarations, so row n starts 8 × (n − 1) declarations after q04B03011Field.
    ''' </summary>
    Private q04B03013Field As Decimal

    Private q04B03013FieldSpecified As Boolean

    Private q04B03014Field As Decimal

    Private q04B03014FieldSpecified As Boolean

    ''' <summary>
    ''' Row 02 starts here, eight declarations after row 01, as the four-column stride predicts.
    ''' </summary>
    Private q04B03021Field As Decimal

    Private q04B03021FieldSpecified As Boolean

    Private q04B03022Field As Decimal

    Private q04B03022FieldSpecified As Boolean

    Private q04B03023Field As Decimal

    Private q04B03023FieldSpecified As Boolean

    Private q04B03024Field As Decimal

    Private q04B03024FieldSpecified As Boolean

    Private q04B03031Field As Decimal

    Private q04B03031FieldSpecified As Boolean

    Private q04B03032Field As Decimal

    Private q04B03032FieldSpecified As Boolean

    Private q04B03033Field As Decimal

    Private q04B03033FieldSpecified As Boolean

    Private q04B03034Field As Decimal

    Private q04B03034FieldSpecified As Boolean

    Private q04B03041Field As Decimal

    Private q04B03041FieldSpecified As Boolean

    Private q04B03042Field As Decimal

    Private q04B03042FieldSpecified As Boolean

    Private q04B03043Field As Decimal

    Private q04B03043FieldSpecified As Boolean

    Private q04B03044Field As Decimal

    Private q04B03044FieldSpecified As Boolean

    ''' <summary>
    ''' Row 05, 8 × 4 = 32 declarations in.
    ''' </summary>
    Private q04B03051Field As Decimal

    Private q04B03051FieldSpecified As Boolean

    Private q04B03052Field As Decimal

    Private q04B03052FieldSpecified As Boolean

    Private q04B03053Field As Decimal

    Private q04B03053FieldSpecified As Boolean

    Private q04B03054Field As Decimal

    Private q04B03054FieldSpecified As Boolean

    Private q04B03061Field As Decimal

    Private q04B03061FieldSpecified As Boolean

    Private q04B03062Field As Decimal

    Private q04B03062FieldSpecified As Boolean

    Private q04B03063Field As Decimal

    Private q04B03063FieldSpecified As Boolean

    Private q04B03064Field As Decimal

    Private q04B03064FieldSpecified As Boolean

    Private q04B03071Field As Decimal

    Private q04B03071FieldSpecified As Boolean

    Private q04B03072Field As Decimal

    Private q04B03072FieldSpecified As Boolean

    Private q04B03073Field As Decimal

    Private q04B03073FieldSpecified As Boolean

    Private q04B03074Field As Decimal

    Private q04B03074FieldSpecified As Boolean

    Private q04B03081Field As Decimal

    Private q04B03081FieldSpecified As Boolean

    Private q04B03082Field As Decimal

    Private q04B03082FieldSpecified As Boolean

    Private q04B03083Field As Decimal

    Private q04B03083FieldSpecified As Boolean

    Private q04B03084Field As Decimal

    Private q04B03084FieldSpecified As Boolean

    Private q04B03091Field As Decimal

    Private q04B03091FieldSpecified As Boolean

    Private q04B03092Field As Decimal

    Private q04B03092FieldSpecified As Boolean

    Private q04B03093Field As Decimal

    Private q04B03093FieldSpecified As Boolean

    Private q04B03094Field As Decimal

    Private q04B03094FieldSpecified As Boolean

    ''' <summary>
    ''' q04B03101Field is row 10, column 1; by the eight-declaration stride it sits 8 × 9 = 72
    ''' declarations after q04B03011Field.
    ''' </summary>
    Private q04B03101Field As Decimal

    Private q04B03101FieldSpecified As Boolean

    Private q04B03102Field As Decimal

    Private q04B03102FieldSpecified As Boolean

    Private q04B03103Field As Decimal

    Private q04B03103FieldSpecified As Boolean

    Private q04B03104Field As Decimal

    Private q04B03104FieldSpecified As Boolean

    Private q04B03111Field As Decimal

    Private q04B03111FieldSpecified As Boolean

    Private q04B03112Field As Decimal

    Private q04B03112FieldSpecified As Boolean

    Private q04B03113Field As Decimal

    Private q04B03113FieldSpecified As Boolean

    Private q04B03114Field As Decimal

    Private q04B03114FieldSpecified As Boolean

    Private q04B03121Field As Decimal

    Private q04B03121FieldSpecified As Boolean

    Private q04B03122Field As Decimal

    Private q04B03122FieldSpecified As Boolean

    Private q04B03123Field As Decimal

    Private q04B03123FieldSpecified As Boolean

    Private q04B03124Field As Decimal

    Private q04B03124FieldSpecified As Boolean

    Private q04B03131Field As Decimal

    Private q04B03131FieldSpecified As Boolean

    Private q04B03132Field As Decimal

    Private q04B03132FieldSpecified As Boolean

    Private q04B03133Field As Decimal

    Private q04B03133FieldSpecified As Boolean

    Private q04B03134Field As Decimal

    Private q04B03134FieldSpecified As Boolean

    Private q04B03141Field As Decimal

    Private q04B03141FieldSpecified As Boolean

    Private q04B03142Field As Decimal

    Private q04B03142FieldSpecified As Boolean

    Private q04B03143Field As Decimal

    Private q04B03143FieldSpecified As Boolean

    Private q04B03144Field As Decimal

    Private q04B03144FieldSpecified As Boolean

    ''' <summary>
    ''' Row 15, 8 × 14 = 112 declarations in.
    ''' </summary>
    Private q04B03151Field As Decimal

    Private q04B03151FieldSpecified As Boolean

    Private q04B03152Field As Decimal

    Private q04B03152FieldSpecified As Boolean

    Private q04B03153Field As Decimal

    Private q04B03153FieldSpecified As Boolean

    Private q04B03154Field As Decimal

    Private q04B03154FieldSpecified As Boolean

    Private q04B03161Field As Decimal

    Private q04B03161FieldSpecified As Boolean

    Private q04B03162Field As Decimal

    Private q04B03162FieldSpecified As Boolean

    Private q04B03163Field As Decimal

    Private q04B03163FieldSpecified As Boolean

    Private q04B03164Field As Decimal

    Private q04B03164FieldSpecified As Boolean

    Private q04B03171Field As Decimal

    Private q04B03171FieldSpecified As Boolean

    Private q04B03172Field As Decimal

    Private q04B03172FieldSpecified As Boolean

    Private q04B03173Field As Decimal

    Private q04B03173FieldSpecified As Boolean

    Private q04B03174Field As Decimal

    Private q04B03174FieldSpecified As Boolean

    Private q04B03181Field As Decimal

    Private q04B03181FieldSpecified As Boolean

    Private q04B03182Field As Decimal

    Private q04B03182FieldSpecified As Boolean

    Private q04B03183Field As Decimal

    Private q04B03183FieldSpecified As Boolean

    Private q04B03184Field As Decimal

    Private q04B03184FieldSpecified As Boolean

    ''' <summary>
    ''' Row 19 is the last four-column row of this block. Rows 01 to 19 hold 19 × 4 = 76 amounts.
    ''' </summary>
    Private q04B03191Field As Decimal

    Private q04B03191FieldSpecified As Boolean

    Private q04B03192Field As Decimal

    Private q04B03192FieldSpecified As Boolean

    Private q04B03193Field As Decimal

    Private q04B03193FieldSpecified As Boolean

    ''' <summary>
    ''' q04B03194Field is the final column-4 field. After it the stride drops from eight
    ''' declarations per row to four.
    ''' </summary>
    Private q04B03194Field As Decimal

    Private q04B03194FieldSpecified As Boolean

    ''' <summary>
    ''' Row 20 begins the two-column part, so 8 × (n − 1) no longer gives the position. Rows 01 to
    ''' 19 take 19 × 8 = 152 declarations, and row n from 20 on starts 152 + 4 × (n − 20)
    ''' declarations in; here that is 152.
    ''' </summary>
    Private q04B03201Field As Decimal

    Private q04B03201FieldSpecified As Boolean

    Private q04B03202Field As Decimal

    Private q04B03202FieldSpecified As Boolean

    Private q04B03211Field As Decimal

    Private q04B03211FieldSpecified As Boolean

    Private q04B03212Field As Decimal

    Private q04B03212FieldSpecified As Boolean

    Private q04B03221Field As Decimal

    Private q04B03221FieldSpecified As Boolean

    Private q04B03222Field As Decimal

    Private q04B03222FieldSpecified As Boolean

    Private q04B03231Field As Decimal

    Private q04B03231FieldSpecified As Boolean

    Private q04B03232Field As Decimal

    Private q04B03232FieldSpecified As Boolean

    Private q04B03241Field As Decimal

    Private q04B03241FieldSpecified As Boolean

    Private q04B03242Field As Decimal

    Private q04B03242FieldSpecified As Boolean

    Private q04B03251Field As Decimal

    Private q04B03251FieldSpecified As Boolean

    Private q04B03252Field As Decimal

    Private q04B03252FieldSpecified As Boolean

    Private q04B03261Field As Decimal

    Private q04B03261FieldSpecified As Boolean

    Private q04B03262Field As Decimal

    Private q04B03262FieldSpecified As Boolean

    Private q04B03271Field As Decimal

    Private q04B03271FieldSpecified As Boolean

    Private q04B03272Field As Decimal

    Private q04B03272FieldSpecified As Boolean

    Private q04B03281Field As Decimal

    Private q04B03281FieldSpecified As Boolean

    Private q04B03282Field As Decimal

    Private q04B03282FieldSpecified As Boolean

    Private q04B03291Field As Decimal

    Private q04B03291FieldSpecified As Boolean

    Private q04B03292Field As Decimal

    Private q04B03292FieldSpecified As Boolean

    ''' <summary>
    ''' Row 30 under that rule starts 152 + 4 × 10 = 192 declarations after q04B03011Field.
    ''' </summary>
    Private q04B03301Field As Decimal

    Private q04B03301FieldSpecified As Boolean

    Private q04B03302Field As Decimal

    Private q04B03302FieldSpecified As Boolean

    Private q04B03311Field As Decimal

    Private q04B03311FieldSpecified As Boolean

    Private q04B03312Field As Decimal

    Private q04B03312FieldSpecified As Boolean

    Private q04B03321Field As Decimal

    Private q04B03321FieldSpecified As Boolean

    Private q04B03322Field As Decimal

    Private q04B03322FieldSpecified As Boolean

    Private q04B03331Field As Decimal

    Private q04B03331FieldSpecified As Boolean

    Private q04B03332Field As Decimal

    Private q04B03332FieldSpecified As Boolean

    Private q04B03341Field As Decimal

    Private q04B03341FieldSpecified As Boolean

    Private q04B03342Field As Decimal

    Private q04B03342FieldSpecified As Boolean

    Private q04B03351Field As Decimal

    Private q04B03351FieldSpecified As Boolean

    Private q04B03352Field As Decimal

    Private q04B03352FieldSpecified As Boolean

    Private q04B03361Field As Decimal

    Private q04B03361FieldSpecified As Boolean

    Private q04B03362Field As Decimal

    Private q04B03362FieldSpecified As Boolean

    Private q04B03371Field As Decimal

    Private q04B03371FieldSpecified As Boolean

    Private q04B03372Field As Decimal

    Private q04B03372FieldSpecified As Boolean

    Private q04B03381Field As Decimal

    Private q04B03381FieldSpecified As Boolean

    Private q04B03382Field As Decimal

    Private q04B03382FieldSpecified As Boolean

    Private q04B03391Field As Decimal

    Private q04B03391FieldSpecified As Boolean

    Private q04B03392Field As Decimal

    Private q04B03392FieldSpecified As Boolean

    ''' <summary>
    ''' Row 40 starts 152 + 4 × 20 = 232 declarations after q04B03011Field.
    ''' </summary>
    Private q04B03401Field As Decimal

    Private q04B03401FieldSpecified As Boolean

    Private q04B03402Field As Decimal

    Private q04B03402FieldSpecified As Boolean

    Private q04B03411Field As Decimal

    Private q04B03411FieldSpecified As Boolean

    Private q04B03412Field As Decimal

    Private q04B03412FieldSpecified As Boolean

    Private q04B03421Field As Decimal

    Private q04B03421FieldSpecified As Boolean

    Private q04B03422Field As Decimal

    Private q04B03422FieldSpecified As Boolean

    Private q04B03431Field As Decimal

    Private q04B03431FieldSpecified As Boolean

    Private q04B03432Field As Decimal

    Private q04B03432FieldSpecified As Boolean

    Private q04B03441Field As Decimal

    Private q04B03441FieldSpecified As Boolean

    Private q04B03442Field As Decimal

    Private q04B03442FieldSpecified As Boolean

    ''' <summary>
    ''' Row 45 is the last row. Rows 20 to 45 add 26 × 2 = 52 amounts, so the block holds 128
    ''' amounts in all.
    ''' </summary>
    Private q04B03451Field As Decimal

    Private q04B03451FieldSpecified As Boolean

    Private q04B03452Field As Decimal

    ''' <summary>
    ''' Closing flag of q04B03. The next block keeps four columns one row longer, so the two blocks
    ''' differ in shape at row 20.
    ''' </summary>
    Private q04B03452FieldSpecified As Boolean

    ''' <summary>
    ''' This block has the same shape: four fields per row up to row 20, then two per row from row
    ''' 21 to row 45.
    ''' </summary>
    Private q04AB04011Field As Decimal

    ''' <summary>
    ''' Flag for row 01, column 1 of q04AB04, read as the prefix q04AB04, a two-digit row and a
    ''' one-digit column.
    ''' </summary>
    Private q04AB04011FieldSpecified As Boolean

    Private q04AB04012Field As Decimal

    Private q04AB04012FieldSpecified As Boolean

    Private q04AB04013Field As Decimal

    Private q04AB04013FieldSpecified As Boolean

    ''' <summary>
    ''' Row 01, column 4 of this block. Four-column rows here run through row 20, one row further
    ''' than in q04B03.
    ''' </summary>
    Private q04AB04014Field As Decimal

    Private q04AB04014FieldSpecified As Boolean

    Private q04AB04021Field As Decimal

    Private q04AB04021FieldSpecified As Boolean

    Private q04AB04022Field As Decimal

    Private q04AB04022FieldSpecified As Boolean

    Private q04AB04023Field As Decimal

    Private q04AB04023FieldSpecified As Boolean

    Private q04AB04024Field As Decimal

    Private q04AB04024FieldSpecified As Boolean

    Private q04AB04031Field As Decimal

    Private q04AB04031FieldSpecified As Boolean

    Private q04AB04032Field As Decimal

    Private q04AB04032FieldSpecified As Boolean

    Private q04AB04033Field As Decimal

    Private q04AB04033FieldSpecified As Boolean

    Private q04AB04034Field As Decimal

    Private q04AB04034FieldSpecified As Boolean

    Private q04AB04041Field As Decimal

    Private q04AB04041FieldSpecified As Boolean

    Private q04AB04042Field As Decimal

    Private q04AB04042FieldSpecified As Boolean

    Private q04AB04043Field As Decimal

    Private q04AB04043FieldSpecified As Boolean

    Private q04AB04044Field As Decimal

    Private q04AB04044FieldSpecified As Boolean

    Private q04AB04051Field As Decimal

    Private q04AB04051FieldSpecified As Boolean

    Private q04AB04052Field As Decimal

    Private q04AB04052FieldSpecified As Boolean

    Private q04AB04053Field As Decimal

    Private q04AB04053FieldSpecified As Boolean

    Private q04AB04054Field As Decimal

    Private q04AB04054FieldSpecified As Boolean

    Private q04AB04061Field As Decimal

    Private q04AB04061FieldSpecified As Boolean

    Private q04AB04062Field As Decimal

    Private q04AB04062FieldSpecified As Boolean

    Private q04AB04063Field As Decimal

    Private q04AB04063FieldSpecified As Boolean

    Private q04AB04064Field As Decimal

    Private q04AB04064FieldSpecified As Boolean

    Private q04AB04071Field As Decimal

    Private q04AB04071FieldSpecified As Boolean

    Private q04AB04072Field As Decimal

    Private q04AB04072FieldSpecified As Boolean

    Private q04AB04073Field As Decimal

    Private q04AB04073FieldSpecified As Boolean

    Private q04AB04074Field As Decimal

    Private q04AB04074FieldSpecified As Boolean

    Private q04AB04081Field As Decimal

    Private q04AB04081FieldSpecified As Boolean

    Private q04AB04082Field As Decimal

    Private q04AB04082FieldSpecified As Boolean

    Private q04AB04083Field As Decimal

    Private q04AB04083FieldSpecified As Boolean

    Private q04AB04084Field As Decimal

    Private q04AB04084FieldSpecified As Boolean

    Private q04AB04091Field As Decimal

    Private q04AB04091FieldSpecified As Boolean

    Private q04AB04092Field As Decimal

    Private q04AB04092FieldSpecified As Boolean

    Private q04AB04093Field As Decimal

    Private q04AB04093FieldSpecified As Boolean

    Private q04AB04094Field As Decimal

    Private q04AB04094FieldSpecified As Boolean

    ''' <summary>
    ''' Row 10, 8 × 9 = 72 declarations after q04AB04011Field, the same offset as row 10 of q04B03.
    ''' </summary>
    Private q04AB04101Field As Decimal

    Private q04AB04101FieldSpecified As Boolean

    Private q04AB04102Field As Decimal

    Private q04AB04102FieldSpecified As Boolean

    Private q04AB04103Field As Decimal

    Private q04AB04103FieldSpecified As Boolean

    Private q04AB04104Field As Decimal

    Private q04AB04104FieldSpecified As Boolean

    Private q04AB04111Field As Decimal

    Private q04AB04111FieldSpecified As Boolean

    Private q04AB04112Field As Decimal

    Private q04AB04112FieldSpecified As Boolean

    Private q04AB04113Field As Decimal

    Private q04AB04113FieldSpecified As Boolean

    Private q04AB04114Field As Decimal

    Private q04AB04114FieldSpecified As Boolean

    Private q04AB04121Field As Decimal

    Private q04AB04121FieldSpecified As Boolean

    Private q04AB04122Field As Decimal

    Private q04AB04122FieldSpecified As Boolean

    Private q04AB04123Field As Decimal

    Private q04AB04123FieldSpecified As Boolean

    Private q04AB04124Field As Decimal

    Private q04AB04124FieldSpecified As Boolean

    Private q04AB04131Field As Decimal

    Private q04AB04131FieldSpecified As Boolean

    Private q04AB04132Field As Decimal

    Private q04AB04132FieldSpecified As Boolean

    Private q04AB04133Field As Decimal

    Private q04AB04133FieldSpecified As Boolean

    Private q04AB04134Field As Decimal

    Private q04AB04134FieldSpecified As Boolean

    Private q04AB04141Field As Decimal

    Private q04AB04141FieldSpecified As Boolean

    Private q04AB04142Field As Decimal

    Private q04AB04142FieldSpecified As Boolean

    Private q04AB04143Field As Decimal

    Private q04AB04143FieldSpecified As Boolean

    Private q04AB04144Field As Decimal

    Private q04AB04144FieldSpecified As Boolean

    ''' <summary>
    ''' Row 15, 8 × 14 = 112 declarations in.
    ''' </summary>
    Private q04AB04151Field As Decimal

    Private q04AB04151FieldSpecified As Boolean

    Private q04AB04152Field As Decimal

    Private q04AB04152FieldSpecified As Boolean

    Private q04AB04153Field As Decimal

    Private q04AB04153FieldSpecified As Boolean

    Private q04AB04154Field As Decimal

    Private q04AB04154FieldSpecified As Boolean

    Private q04AB04161Field As Decimal

    Private q04AB04161FieldSpecified As Boolean

    Private q04AB04162Field As Decimal

    Private q04AB04162FieldSpecified As Boolean

    Private q04AB04163Field As Decimal

    Private q04AB04163FieldSpecified As Boolean

    Private q04AB04164Field As Decimal

    Private q04AB04164FieldSpecified As Boolean

    Private q04AB04171Field As Decimal

    Private q04AB04171FieldSpecified As Boolean

    Private q04AB04172Field As Decimal

    Private q04AB04172FieldSpecified As Boolean

    Private q04AB04173Field As Decimal

    Private q04AB04173FieldSpecified As Boolean

    Private q04AB04174Field As Decimal

    Private q04AB04174FieldSpecified As Boolean

    Private q04AB04181Field As Decimal

    Private q04AB04181FieldSpecified As Boolean

    Private q04AB04182Field As Decimal

    Private q04AB04182FieldSpecified As Boolean

    Private q04AB04183Field As Decimal

    Private q04AB04183FieldSpecified As Boolean

    Private q04AB04184Field As Decimal

    Private q04AB04184FieldSpecified As Boolean

    Private q04AB04191Field As Decimal

    Private q04AB04191FieldSpecified As Boolean

    Private q04AB04192Field As Decimal

    Private q04AB04192FieldSpecified As Boolean

    Private q04AB04193Field As Decimal

    Private q04AB04193FieldSpecified As Boolean

    Private q04AB04194Field As Decimal

    Private q04AB04194FieldSpecified As Boolean

    ''' <summary>
    ''' q04AB04201Field is row 20, column 1, and row 20 here still has columns 3 and 4
    ''' (q04AB04203Field, q04AB04204Field). A loop copied from q04B03, where row 20 is two columns
    ''' wide, would skip those two fields in this block.
    ''' </summary>
    Private q04AB04201Field As Decimal

    Private q04AB04201FieldSpecified As Boolean

    Private q04AB04202Field As Decimal

    Private q04AB04202FieldSpecified As Boolean

    Private q04AB04203Field As Decimal

    Private q04AB04203FieldSpecified As Boolean

    ''' <summary>
    ''' q04AB04204Field is the last column-4 field. Rows 01 to 20 hold 20 × 4 = 80 amounts.
    ''' </summary>
    Private q04AB04204Field As Decimal

    Private q04AB04204FieldSpecified As Boolean

    ''' <summary>
    ''' Row 21 starts the two-column part. Rows 01 to 20 take 20 × 8 = 160 declarations, so row n
    ''' from 21 on starts 160 + 4 × (n − 21) declarations after q04AB04011Field.
    ''' </summary>
    Private q04AB04211Field As Decimal

    Private q04AB04211FieldSpecified As Boolean

    Private q04AB04212Field As Decimal

    Private q04AB04212FieldSpecified As Boolean

    Private q04AB04221Field As Decimal

    Private q04AB04221FieldSpecified As Boolean

    Private q04AB04222Field As Decimal

    Private q04AB04222FieldSpecified As Boolean

    Private q04AB04231Field As Decimal

    Private q04AB04231FieldSpecified As Boolean

    Private q04AB04232Field As Decimal

    Private q04AB04232FieldSpecified As Boolean

    Private q04AB04241Field As Decimal

    Private q04AB04241FieldSpecified As Boolean

    Private q04AB04242Field As Decimal

    Private q04AB04242FieldSpecified As Boolean

    Private q04AB04251Field As Decimal

    Private q04AB04251FieldSpecified As Boolean

    Private q04AB04252Field As Decimal

    Private q04AB04252FieldSpecified As Boolean

    Private q04AB04261Field As Decimal

    Private q04AB04261FieldSpecified As Boolean

    Private q04AB04262Field As Decimal

    Private q04AB04262FieldSpecified As Boolean

    Private q04AB04271Field As Decimal

    Private q04AB04271FieldSpecified As Boolean

    Private q04AB04272Field As Decimal

    Private q04AB04272FieldSpecified As Boolean

    Private q04AB04281Field As Decimal

    Private q04AB04281FieldSpecified As Boolean

    Private q04AB04282Field As Decimal

    Private q04AB04282FieldSpecified As Boolean

    Private q04AB04291Field As Decimal

    Private q04AB04291FieldSpecified As Boolean

    Private q04AB04292Field As Decimal

    Private q04AB04292FieldSpecified As Boolean

    ''' <summary>
    ''' Row 30 under that rule starts 160 + 4 × 9 = 196 declarations in, four more than row 30 of
    ''' q04B03 because of the extra wide row.
    ''' </summary>
    Private q04AB04301Field As Decimal

    Private q04AB04301FieldSpecified As Boolean

    Private q04AB04302Field As Decimal

    Private q04AB04302FieldSpecified As Boolean

    Private q04AB04311Field As Decimal

    Private q04AB04311FieldSpecified As Boolean

    Private q04AB04312Field As Decimal

    Private q04AB04312FieldSpecified As Boolean

    Private q04AB04321Field As Decimal

    Private q04AB04321FieldSpecified As Boolean

    Private q04AB04322Field As Decimal

    Private q04AB04322FieldSpecified As Boolean

    Private q04AB04331Field As Decimal

    Private q04AB04331FieldSpecified As Boolean

    Private q04AB04332Field As Decimal

    Private q04AB04332FieldSpecified As Boolean

    Private q04AB04341Field As Decimal

    Private q04AB04341FieldSpecified As Boolean

    Private q04AB04342Field As Decimal

    Private q04AB04342FieldSpecified As Boolean

    Private q04AB04351Field As Decimal

    Private q04AB04351FieldSpecified As Boolean

    Private q04AB04352Field As Decimal

    Private q04AB04352FieldSpecified As Boolean

    Private q04AB04361Field As Decimal

    Private q04AB04361FieldSpecified As Boolean

    Private q04AB04362Field As Decimal

    Private q04AB04362FieldSpecified As Boolean

    Private q04AB04371Field As Decimal

    Private q04AB04371FieldSpecified As Boolean

    Private q04AB04372Field As Decimal

    Private q04AB04372FieldSpecified As Boolean

    Private q04AB04381Field As Decimal

    Private q04AB04381FieldSpecified As Boolean

    Private q04AB04382Field As Decimal

    Private q04AB04382FieldSpecified As Boolean

    Private q04AB04391Field As Decimal

    Private q04AB04391FieldSpecified As Boolean

    Private q04AB04392Field As Decimal

    Private q04AB04392FieldSpecified As Boolean

    Private q04AB04401Field As Decimal

    Private q04AB04401FieldSpecified As Boolean

    Private q04AB04402Field As Decimal

    Private q04AB04402FieldSpecified As Boolean

    Private q04AB04411Field As Decimal

    Private q04AB04411FieldSpecified As Boolean

    Private q04AB04412Field As Decimal

    Private q04AB04412FieldSpecified As Boolean

    Private q04AB04421Field As Decimal

    Private q04AB04421FieldSpecified As Boolean

    Private q04AB04422Field As Decimal

    Private q04AB04422FieldSpecified As Boolean

    Private q04AB04431Field As Decimal

    Private q04AB04431FieldSpecified As Boolean

    Private q04AB04432Field As Decimal

    Private q04AB04432FieldSpecified As Boolean

    Private q04AB04441Field As Decimal

    Private q04AB04441FieldSpecified As Boolean

    Private q04AB04442Field As Decimal

    Private q04AB04442FieldSpecified As Boolean

    ''' <summary>
    ''' Row 45 closes the block. Rows 21 to 45 add 25 × 2 = 50 amounts, for 130 in all, two more
    ''' than q04B03 although both end at row 45.
    ''' </summary>
    Private q04AB04451Field As Decimal

    Private q04AB04451FieldSpecified As Boolean

    Private q04AB04452Field As Decimal

    ''' <summary>
    ''' Last flag of q04AB04. The fields that follow leave the row-and-column pattern and mix
    ''' Boolean, Byte array, Integer, Long and Decimal types.
    ''' </summary>
    Private q04AB04452FieldSpecified As Boolean

    ''' <summary>
    ''' Boolean values also start at False. Without the flag, an unticked box and an unanswered
    ''' question would be the same state.
    ''' </summary>
    Private q05indicadorField As Boolean

    ''' <summary>
    ''' With q05indicadorField above, four states can be stored: (False, False) is absent, (False,
    ''' True) a stated False, (True, True) a stated True, and (True, False) keeps True in memory
    ''' while it still counts as absent.
    ''' </summary>
    Private q05indicadorFieldSpecified As Boolean

    ''' <summary>
    ''' This Byte array has no flag because it is a reference type, so Nothing means no content. A
    ''' zero-length array is a different state from Nothing.
    ''' </summary>
    Private q05pdfField() As Byte

    ''' <summary>
    ''' q0610611indicadorField heads the fields that share the q0610611 prefix. Nothing in this
    ''' class ties the B05 fields below to its value, so they can hold data while the indicator is
    ''' False or unflagged.
    ''' </summary>
    Private q0610611indicadorField As Boolean

    ''' <summary>
    ''' Setting only q0610611indicadorField to True leaves this flag False, so the indicator still
    ''' counts as absent until this field is set too.
    ''' </summary>
    Private q0610611indicadorFieldSpecified As Boolean

    ''' <summary>
    ''' Integer tops out at 2,147,483,647, and this group mixes Integer and Long fields.
    ''' 3,000,000,000 fits q0610611B0507Field (Long) but overflows q0610611B0501Field, so copy
    ''' values between them with a range check.
    ''' </summary>
    Private q0610611B0501Field As Integer

    ''' <summary>
    ''' Flag for the Integer B0501. Integer starts at 0 like the Decimals above, so the same
    ''' unset-versus-zero rule applies to every numeric width in this group.
    ''' </summary>
    Private q0610611B0501FieldSpecified As Boolean

    ''' <summary>
    ''' B0502 is Integer too. Adding two Integer fields in Integer arithmetic, for example
    ''' 1,500,000,000 + 1,000,000,000, throws OverflowException under VB's default overflow
    ''' checking; converting to Long first gives 2,500,000,000.
    ''' </summary>
    Private q0610611B0502Field As Integer

    Private q0610611B0502FieldSpecified As Boolean

    ''' <summary>
    ''' B0503, Integer. Putting a Decimal such as 7.5 here with CInt rounds half to even and stores
    ''' 8, while 6.5 stores 6, so a half-unit amount can move either way.
    ''' </summary>
    Private q0610611B0503Field As Integer

    Private q0610611B0503FieldSpecified As Boolean

    ''' <summary>
    ''' B0504, Integer, with a range of -2,147,483,648 to 2,147,483,647. Nothing here rejects a
    ''' negative value, so any sign check belongs to the code that fills the field.
    ''' </summary>
    Private q0610611B0504Field As Integer

    Private q0610611B0504FieldSpecified As Boolean

    ''' <summary>
    ''' B0505 and B0506 complete the first run of six Integer fields; B0507 after them switches to
    ''' Long.
    ''' </summary>
    Private q0610611B0505Field As Integer

    Private q0610611B0505FieldSpecified As Boolean

    Private q0610611B0506Field As Integer

    Private q0610611B0506FieldSpecified As Boolean

    ''' <summary>
    ''' These two are Long, which goes up to 9,223,372,036,854,775,807. Unlike the Integer fields
    ''' around them, they take any realistic count.
    ''' </summary>
    Private q0610611B0507Field As Long

    ''' <summary>
    ''' Flag for the Long B0507. Moving B0507 into an Integer field needs CInt, which accepts
    ''' 2,147,483,647 but throws OverflowException for 2,147,483,648.
    ''' </summary>
    Private q0610611B0507FieldSpecified As Boolean

    ''' <summary>
    ''' B0508 is the second Long of the run. In VB, Long + Integer widens the Integer first, so
    ''' B0508 + B0501 is computed as a Long and does not overflow at Integer size.
    ''' </summary>
    Private q0610611B0508Field As Long

    Private q0610611B0508FieldSpecified As Boolean

    ''' <summary>
    ''' B0509 returns to Integer, so the group runs Integer × 6 (B0501–B0506), Long × 2
    ''' (B0507–B0508), Integer × 4 (B0509–B0512), then Long × 5 (B0513soma–B0517).
    ''' </summary>
    Private q0610611B0509Field As Integer

    Private q0610611B0509FieldSpecified As Boolean

    Private q0610611B0510Field As Integer

    Private q0610611B0510FieldSpecified As Boolean

    ''' <summary>
    ''' B0511, Integer. B0511 = CInt(B0514) compiles but fails at run time once B0514 exceeds the
    ''' Integer range, so narrowing copies inside this group need a range check first.
    ''' </summary>
    Private q0610611B0511Field As Integer

    Private q0610611B0511FieldSpecified As Boolean

    Private q0610611B0512Field As Integer

    ''' <summary>
    ''' Flag for B0512, the last Integer of the group; every field after it in the group is Long.
    ''' </summary>
    Private q0610611B0512FieldSpecified As Boolean

    ''' <summary>
    ''' This and the fields after it in the group are Long, while B0509 to B0512 above are Integer.
    ''' Keep each field's declared width when assigning to it.
    ''' </summary>
    Private q0610611B0513somaField As Long

    ''' <summary>
    ''' Flag for B0513soma. Its value is stored as given, not computed: nothing in this class adds
    ''' other fields into it, so a total placed here stays correct only if the code that fills it
    ''' keeps it in step.
    ''' </summary>
    Private q0610611B0513somaFieldSpecified As Boolean

    ''' <summary>
    ''' B0514 to B0517 are Long like B0513soma. Long arithmetic still overflows past
    ''' 9,223,372,036,854,775,807, with OverflowException under default checking.
    ''' </summary>
    Private q0610611B0514Field As Long

    Private q0610611B0514FieldSpecified As Boolean

    Private q0610611B0515Field As Long

    Private q0610611B0515FieldSpecified As Boolean

    Private q0610611B0516Field As Long

    Private q0610611B0516FieldSpecified As Boolean

    Private q0610611B0517Field As Long

    ''' <summary>
    ''' Last flag of the q0610611 group; the next group switches to Decimal and starts with its own
    ''' indicator.
    ''' </summary>
    Private q0610611B0517FieldSpecified As Boolean

    ''' <summary>
    ''' This group's values are Decimal, not the Integer and Long types of the group above. Its
    ''' indicator has its own flag like any other Boolean.
    ''' </summary>
    Private q0610612indicadorField As Boolean

    ''' <summary>
    ''' Flag for the q0610612 indicator. Its value counts only while this flag is True, independent
    ''' of the q0610611 indicator and its flag.
    ''' </summary>
    Private q0610612indicadorFieldSpecified As Boolean

    ''' <summary>
    ''' B0518soma is a Decimal held as given. Like B0513soma it is stored, not computed, so it can
    ''' disagree with the fields around it unless the caller keeps them aligned.
    ''' </summary>
    Private q0610612B0518somaField As Decimal

    Private q0610612B0518somaFieldSpecified As Boolean

    ''' <summary>
    ''' B0519, Decimal. Because this group is Decimal rather than Long, fractional amounts such as
    ''' 1234.56 are kept exactly and need no rounding on the way in.
    ''' </summary>
    Private q0610612B0519Field As Decimal

    Private q0610612B0519FieldSpecified As Boolean

    Private q0610612B0520Field As Decimal

    Private q0610612B0520FieldSpecified As Boolean

    ''' <summary>
    ''' B0521soma is the second stored soma field of this group; the group has three, at B0518,
    ''' B0521 and B0525.
    ''' </summary>
    Private q0610612B0521somaField As Decimal

    Private q0610612B0521somaFieldSpecified As Boolean

    Private q0610612B0522Field As Decimal

    Private q0610612B0522FieldSpecified As Boolean

    Private q0610612B0523Field As Decimal

    Private q0610612B0523FieldSpecified As Boolean

    Private q0610612B0524Field As Decimal

    Private q0610612B0524FieldSpecified As Boolean

    ''' <summary>
    ''' B0525soma is the third soma field; like the other two, nothing here computes it from B0526
    ''' to B0528.
    ''' </summary>
    Private q0610612B0525somaField As Decimal

    Private q0610612B0525somaFieldSpecified As Boolean

    Private q0610612B0526Field As Decimal

    Private q0610612B0526FieldSpecified As Boolean

    Private q0610612B0527Field As Decimal

    Private q0610612B0527FieldSpecified As Boolean

    ''' <summary>
    ''' B0528 ends the q0610612 group's values: eleven Decimals from B0518soma to B0528.
    ''' </summary>
    Private q0610612B0528Field As Decimal

    Private q0610612B0528FieldSpecified As Boolean

    ''' <summary>
    ''' The q0610613 group starts with its own indicator, separate from the q0610612 indicator
    ''' above; each group's indicator needs its own flag set.
    ''' </summary>
    Private q0610613indicadorField As Boolean

    Private q0610613indicadorFieldSpecified As Boolean

    ''' <summary>
    ''' B0529soma, a stored Decimal like the other soma fields, with its own flag below.
    ''' </summary>
    Private q0610613B0529somaField As Decimal

    Private q0610613B0529somaFieldSpecified As Boolean

    Private q0610613B0530Field As Decimal

    Private q0610613B0530FieldSpecified As Boolean

    Private q0610613B0531Field As Decimal

    Private q0610613B0531FieldSpecified As Boolean

    Private q0610613B0532Field As Decimal

    Private q0610613B0532FieldSpecified As Boolean

    ''' <summary>
    ''' B0533, Decimal. Decimal fields in this group accept negative values; nothing here restricts
    ''' the sign.
    ''' </summary>
    Private q0610613B0533Field As Decimal

    Private q0610613B0533FieldSpecified As Boolean

    Private q0610613B0534Field As Decimal

    Private q0610613B0534FieldSpecified As Boolean

    Private q0610613B0535Field As Decimal

    Private q0610613B0535FieldSpecified As Boolean

    Private q0610613B0536Field As Decimal

    Private q0610613B0536FieldSpecified As Boolean

    ''' <summary>
    ''' B0537 is the last q0610613 value, making nine values from B0529soma to B0537.
    ''' </summary>
    Private q0610613B0537Field As Decimal

    ''' <summary>
    ''' Last flag of the q0610613 group; the next block is laid out as rows and columns again.
    ''' </summary>
    Private q0610613B0537FieldSpecified As Boolean

    ''' <summary>
    ''' Each row here alternates types: fields ending 1 and 3 are Long, and fields ending 2 and 4
    ''' are Decimal. Putting an amount such as 12.5 into a Long field needs a conversion, and CLng
    ''' gives 12 because it rounds half to even.
    ''' </summary>
    Private q062B06011Field As Long

    ''' <summary>
    ''' Flag for q062B06011Field. Names read as the prefix q062B06, a two-digit row and a one-digit
    ''' column, so this is row 01, column 1, and the block runs to row 59.
    ''' </summary>
    Private q062B06011FieldSpecified As Boolean

    ''' <summary>
    ''' q062B06012Field is row 01, column 2, a Decimal. Copying a Long into it widens exactly, so
    ''' 9,000,000,000 from column 1 arrives with no loss.
    ''' </summary>
    Private q062B06012Field As Decimal

    Private q062B06012FieldSpecified As Boolean

    ''' <summary>
    ''' Row 01, column 3, a Long again. CLng(13.5) gives 14 and CLng(2.5) gives 2, since ties go to
    ''' the even integer; a column-2 amount moved here can shift by half a unit either way.
    ''' </summary>
    Private q062B06013Field As Long

    Private q062B06013FieldSpecified As Boolean

    ''' <summary>
    ''' Row 01, column 4, Decimal, closes the row. Each row spans eight declarations, so row n
    ''' starts 8 × (n − 1) declarations after q062B06011Field.
    ''' </summary>
    Private q062B06014Field As Decimal

    Private q062B06014FieldSpecified As Boolean

    ''' <summary>
    ''' Row 02 begins eight declarations after row 01, column 1, confirming the stride.
    ''' </summary>
    Private q062B06021Field As Long

    Private q062B06021FieldSpecified As Boolean

    Private q062B06022Field As Decimal

    Private q062B06022FieldSpecified As Boolean

    Private q062B06023Field As Long

    Private q062B06023FieldSpecified As Boolean

    Private q062B06024Field As Decimal

    Private q062B06024FieldSpecified As Boolean

    Private q062B06031Field As Long

    Private q062B06031FieldSpecified As Boolean

    Private q062B06032Field As Decimal

    Private q062B06032FieldSpecified As Boolean

    Private q062B06033Field As Long

    Private q062B06033FieldSpecified As Boolean

    Private q062B06034Field As Decimal

    Private q062B06034FieldSpecified As Boolean

    Private q062B06041Field As Long

    Private q062B06041FieldSpecified As Boolean

    Private q062B06042Field As Decimal

    Private q062B06042FieldSpecified As Boolean

    Private q062B06043Field As Long

    Private q062B06043FieldSpecified As Boolean

    Private q062B06044Field As Decimal

    Private q062B06044FieldSpecified As Boolean

    ''' <summary>
    ''' Row 05, 8 × 4 = 32 declarations in.
    ''' </summary>
    Private q062B06051Field As Long

    Private q062B06051FieldSpecified As Boolean

    Private q062B06052Field As Decimal

    Private q062B06052FieldSpecified As Boolean

    Private q062B06053Field As Long

    Private q062B06053FieldSpecified As Boolean

    Private q062B06054Field As Decimal

    Private q062B06054FieldSpecified As Boolean

    Private q062B06061Field As Long

    Private q062B06061FieldSpecified As Boolean

    Private q062B06062Field As Decimal

    Private q062B06062FieldSpecified As Boolean

    Private q062B06063Field As Long

    Private q062B06063FieldSpecified As Boolean

    Private q062B06064Field As Decimal

    Private q062B06064FieldSpecified As Boolean

    Private q062B06071Field As Long

    Private q062B06071FieldSpecified As Boolean

    Private q062B06072Field As Decimal

    Private q062B06072FieldSpecified As Boolean

    Private q062B06073Field As Long

    Private q062B06073FieldSpecified As Boolean

    Private q062B06074Field As Decimal

    Private q062B06074FieldSpecified As Boolean

    Private q062B06081Field As Long

    Private q062B06081FieldSpecified As Boolean

    Private q062B06082Field As Decimal

    Private q062B06082FieldSpecified As Boolean

    Private q062B06083Field As Long

    Private q062B06083FieldSpecified As Boolean

    Private q062B06084Field As Decimal

    Private q062B06084FieldSpecified As Boolean

    Private q062B06091Field As Long

    Private q062B06091FieldSpecified As Boolean

    Private q062B06092Field As Decimal

    Private q062B06092FieldSpecified As Boolean

    Private q062B06093Field As Long

    Private q062B06093FieldSpecified As Boolean

    Private q062B06094Field As Decimal

    Private q062B06094FieldSpecified As Boolean

    ''' <summary>
    ''' q062B06101Field is row 10, column 1: the row is always the two digits after q062B06, so this
    ''' is not row 1 with a column 01.
    ''' </summary>
    Private q062B06101Field As Long

    Private q062B06101FieldSpecified As Boolean

    Private q062B06102Field As Decimal

    Private q062B06102FieldSpecified As Boolean

    Private q062B06103Field As Long

    Private q062B06103FieldSpecified As Boolean

    Private q062B06104Field As Decimal

    Private q062B06104FieldSpecified As Boolean

    Private q062B06111Field As Long

    Private q062B06111FieldSpecified As Boolean

    Private q062B06112Field As Decimal

    Private q062B06112FieldSpecified As Boolean

    Private q062B06113Field As Long

    Private q062B06113FieldSpecified As Boolean

    Private q062B06114Field As Decimal

    Private q062B06114FieldSpecified As Boolean

    Private q062B06121Field As Long

    Private q062B06121FieldSpecified As Boolean

    Private q062B06122Field As Decimal

    Private q062B06122FieldSpecified As Boolean

    Private q062B06123Field As Long

    Private q062B06123FieldSpecified As Boolean

    Private q062B06124Field As Decimal

    Private q062B06124FieldSpecified As Boolean

    Private q062B06131Field As Long

    Private q062B06131FieldSpecified As Boolean

    Private q062B06132Field As Decimal

    Private q062B06132FieldSpecified As Boolean

    Private q062B06133Field As Long

    Private q062B06133FieldSpecified As Boolean

    Private q062B06134Field As Decimal

    Private q062B06134FieldSpecified As Boolean

    Private q062B06141Field As Long

    Private q062B06141FieldSpecified As Boolean

    Private q062B06142Field As Decimal

    Private q062B06142FieldSpecified As Boolean

    Private q062B06143Field As Long

    Private q062B06143FieldSpecified As Boolean

    Private q062B06144Field As Decimal

    Private q062B06144FieldSpecified As Boolean

    ''' <summary>
    ''' Row 15, 8 × 14 = 112 declarations in.
    ''' </summary>
    Private q062B06151Field As Long

    Private q062B06151FieldSpecified As Boolean

    Private q062B06152Field As Decimal

    Private q062B06152FieldSpecified As Boolean

    Private q062B06153Field As Long

    Private q062B06153FieldSpecified As Boolean

    Private q062B06154Field As Decimal

    Private q062B06154FieldSpecified As Boolean

    Private q062B06161Field As Long

    Private q062B06161FieldSpecified As Boolean

    Private q062B06162Field As Decimal

    Private q062B06162FieldSpecified As Boolean

    Private q062B06163Field As Long

    Private q062B06163FieldSpecified As Boolean

    Private q062B06164Field As Decimal

    Private q062B06164FieldSpecified As Boolean

    Private q062B06171Field As Long

    Private q062B06171FieldSpecified As Boolean

    Private q062B06172Field As Decimal

    Private q062B06172FieldSpecified As Boolean

    Private q062B06173Field As Long

    Private q062B06173FieldSpecified As Boolean

    Private q062B06174Field As Decimal

    Private q062B06174FieldSpecified As Boolean

    Private q062B06181Field As Long

    Private q062B06181FieldSpecified As Boolean

    Private q062B06182Field As Decimal

    Private q062B06182FieldSpecified As Boolean

    Private q062B06183Field As Long

    Private q062B06183FieldSpecified As Boolean

    Private q062B06184Field As Decimal

    Private q062B06184FieldSpecified As Boolean

    Private q062B06191Field As Long

    Private q062B06191FieldSpecified As Boolean

    Private q062B06192Field As Decimal

    Private q062B06192FieldSpecified As Boolean

    Private q062B06193Field As Long

    Private q062B06193FieldSpecified As Boolean

    Private q062B06194Field As Decimal

    Private q062B06194FieldSpecified As Boolean

    ''' <summary>
    ''' Row 20, column 1, 8 × 19 = 152 declarations after q062B06011Field.
    ''' </summary>
    Private q062B06201Field As Long

    Private q062B06201FieldSpecified As Boolean

    Private q062B06202Field As Decimal

    Private q062B06202FieldSpecified As Boolean

    Private q062B06203Field As Long

    Private q062B06203FieldSpecified As Boolean

    Private q062B06204Field As Decimal

    Private q062B06204FieldSpecified As Boolean

    Private q062B06211Field As Long

    Private q062B06211FieldSpecified As Boolean

    Private q062B06212Field As Decimal

    Private q062B06212FieldSpecified As Boolean

    Private q062B06213Field As Long

    Private q062B06213FieldSpecified As Boolean

    Private q062B06214Field As Decimal

    Private q062B06214FieldSpecified As Boolean

    Private q062B06221Field As Long

    Private q062B06221FieldSpecified As Boolean

    Private q062B06222Field As Decimal

    Private q062B06222FieldSpecified As Boolean

    Private q062B06223Field As Long

    Private q062B06223FieldSpecified As Boolean

    Private q062B06224Field As Decimal

    Private q062B06224FieldSpecified As Boolean

    Private q062B06231Field As Long

    Private q062B06231FieldSpecified As Boolean

    Private q062B06232Field As Decimal

    Private q062B06232FieldSpecified As Boolean

    Private q062B06233Field As Long

    Private q062B06233FieldSpecified As Boolean

    Private q062B06234Field As Decimal

    Private q062B06234FieldSpecified As Boolean

    Private q062B06241Field As Long

    Private q062B06241FieldSpecified As Boolean

    Private q062B06242Field As Decimal

    Private q062B06242FieldSpecified As Boolean

    Private q062B06243Field As Long

    Private q062B06243FieldSpecified As Boolean

    Private q062B06244Field As Decimal

    Private q062B06244FieldSpecified As Boolean

    ''' <summary>
    ''' Row 25, 8 × 24 = 192 declarations in.
    ''' </summary>
    Private q062B06251Field As Long

    Private q062B06251FieldSpecified As Boolean

    Private q062B06252Field As Decimal

    Private q062B06252FieldSpecified As Boolean

    Private q062B06253Field As Long

    Private q062B06253FieldSpecified As Boolean

    Private q062B06254Field As Decimal

    Private q062B06254FieldSpecified As Boolean

    Private q062B06261Field As Long

    Private q062B06261FieldSpecified As Boolean

    Private q062B06262Field As Decimal

    Private q062B06262FieldSpecified As Boolean

    Private q062B06263Field As Long

    Private q062B06263FieldSpecified As Boolean

    Private q062B06264Field As Decimal

    Private q062B06264FieldSpecified As Boolean

    Private q062B06271Field As Long

    Private q062B06271FieldSpecified As Boolean

    Private q062B06272Field As Decimal

    Private q062B06272FieldSpecified As Boolean

    Private q062B06273Field As Long

    Private q062B06273FieldSpecified As Boolean

    Private q062B06274Field As Decimal

    Private q062B06274FieldSpecified As Boolean

    Private q062B06281Field As Long

    Private q062B06281FieldSpecified As Boolean

    Private q062B06282Field As Decimal

    Private q062B06282FieldSpecified As Boolean

    Private q062B06283Field As Long

    Private q062B06283FieldSpecified As Boolean

    Private q062B06284Field As Decimal

    Private q062B06284FieldSpecified As Boolean

    Private q062B06291Field As Long

    Private q062B06291FieldSpecified As Boolean

    Private q062B06292Field As Decimal

    Private q062B06292FieldSpecified As Boolean

    Private q062B06293Field As Long

    Private q062B06293FieldSpecified As Boolean

    Private q062B06294Field As Decimal

    Private q062B06294FieldSpecified As Boolean

    ''' <summary>
    ''' Row 30 begins, 232 declarations in; the Long, Decimal, Long, Decimal pattern holds on every
    ''' row.
    ''' </summary>
    Private q062B06301Field As Long

    Private q062B06301FieldSpecified As Boolean

    Private q062B06302Field As Decimal

    Private q062B06302FieldSpecified As Boolean

    Private q062B06303Field As Long

    Private q062B06303FieldSpecified As Boolean

    Private q062B06304Field As Decimal

    Private q062B06304FieldSpecified As Boolean

    Private q062B06311Field As Long

    Private q062B06311FieldSpecified As Boolean

    Private q062B06312Field As Decimal

    Private q062B06312FieldSpecified As Boolean

    Private q062B06313Field As Long

    Private q062B06313FieldSpecified As Boolean

    Private q062B06314Field As Decimal

    Private q062B06314FieldSpecified As Boolean

    Private q062B06321Field As Long

    Private q062B06321FieldSpecified As Boolean

    Private q062B06322Field As Decimal

    Private q062B06322FieldSpecified As Boolean

    Private q062B06323Field As Long

    Private q062B06323FieldSpecified As Boolean

    Private q062B06324Field As Decimal

    Private q062B06324FieldSpecified As Boolean

    Private q062B06331Field As Long

    Private q062B06331FieldSpecified As Boolean

    Private q062B06332Field As Decimal

    Private q062B06332FieldSpecified As Boolean

    Private q062B06333Field As Long

    Private q062B06333FieldSpecified As Boolean

    Private q062B06334Field As Decimal

    Private q062B06334FieldSpecified As Boolean

    Private q062B06341Field As Long

    Private q062B06341FieldSpecified As Boolean

    Private q062B06342Field As Decimal

    Private q062B06342FieldSpecified As Boolean

    Private q062B06343Field As Long

    Private q062B06343FieldSpecified As Boolean

    Private q062B06344Field As Decimal

    Private q062B06344FieldSpecified As Boolean

    ''' <summary>
    ''' Row 35, 8 × 34 = 272 declarations in.
    ''' </summary>
    Private q062B06351Field As Long

    Private q062B06351FieldSpecified As Boolean

    Private q062B06352Field As Decimal

    Private q062B06352FieldSpecified As Boolean

    Private q062B06353Field As Long

    Private q062B06353FieldSpecified As Boolean

    Private q062B06354Field As Decimal

    Private q062B06354FieldSpecified As Boolean

    Private q062B06361Field As Long

    Private q062B06361FieldSpecified As Boolean

    Private q062B06362Field As Decimal

    Private q062B06362FieldSpecified As Boolean

    Private q062B06363Field As Long

    Private q062B06363FieldSpecified As Boolean

    Private q062B06364Field As Decimal

    Private q062B06364FieldSpecified As Boolean

    Private q062B06371Field As Long

    Private q062B06371FieldSpecified As Boolean

    Private q062B06372Field As Decimal

    Private q062B06372FieldSpecified As Boolean

    Private q062B06373Field As Long

    Private q062B06373FieldSpecified As Boolean

    Private q062B06374Field As Decimal

    Private q062B06374FieldSpecified As Boolean

    Private q062B06381Field As Long

    Private q062B06381FieldSpecified As Boolean

    Private q062B06382Field As Decimal

    Private q062B06382FieldSpecified As Boolean

    Private q062B06383Field As Long

    Private q062B06383FieldSpecified As Boolean

    Private q062B06384Field As Decimal

    Private q062B06384FieldSpecified As Boolean

    Private q062B06391Field As Long

    Private q062B06391FieldSpecified As Boolean

    Private q062B06392Field As Decimal

    Private q062B06392FieldSpecified As Boolean

    Private q062B06393Field As Long

    Private q062B06393FieldSpecified As Boolean

    Private q062B06394Field As Decimal

    Private q062B06394FieldSpecified As Boolean

    ''' <summary>
    ''' Row 40, 8 × 39 = 312 declarations in.
    ''' </summary>
    Private q062B06401Field As Long

    Private q062B06401FieldSpecified As Boolean

    Private q062B06402Field As Decimal

    Private q062B06402FieldSpecified As Boolean

    Private q062B06403Field As Long

    Private q062B06403FieldSpecified As Boolean

    Private q062B06404Field As Decimal

    Private q062B06404FieldSpecified As Boolean

    Private q062B06411Field As Long

    Private q062B06411FieldSpecified As Boolean

    Private q062B06412Field As Decimal

    Private q062B06412FieldSpecified As Boolean

    Private q062B06413Field As Long

    Private q062B06413FieldSpecified As Boolean

    Private q062B06414Field As Decimal

    Private q062B06414FieldSpecified As Boolean

    Private q062B06421Field As Long

    Private q062B06421FieldSpecified As Boolean

    Private q062B06422Field As Decimal

    Private q062B06422FieldSpecified As Boolean

    Private q062B06423Field As Long

    Private q062B06423FieldSpecified As Boolean

    Private q062B06424Field As Decimal

    Private q062B06424FieldSpecified As Boolean

    Private q062B06431Field As Long

    Private q062B06431FieldSpecified As Boolean

    Private q062B06432Field As Decimal

    Private q062B06432FieldSpecified As Boolean

    Private q062B06433Field As Long

    Private q062B06433FieldSpecified As Boolean

    Private q062B06434Field As Decimal

    Private q062B06434FieldSpecified As Boolean

    Private q062B06441Field As Long

    Private q062B06441FieldSpecified As Boolean

    Private q062B06442Field As Decimal

    Private q062B06442FieldSpecified As Boolean

    Private q062B06443Field As Long

    Private q062B06443FieldSpecified As Boolean

    Private q062B06444Field As Decimal

    Private q062B06444FieldSpecified As Boolean

    ''' <summary>
    ''' Row 45, 8 × 44 = 352 declarations in.
    ''' </summary>
    Private q062B06451Field As Long

    Private q062B06451FieldSpecified As Boolean

    Private q062B06452Field As Decimal

    Private q062B06452FieldSpecified As Boolean

    Private q062B06453Field As Long

    Private q062B06453FieldSpecified As Boolean

    Private q062B06454Field As Decimal

    Private q062B06454FieldSpecified As Boolean

    Private q062B06461Field As Long

    Private q062B06461FieldSpecified As Boolean

    Private q062B06462Field As Decimal

    Private q062B06462FieldSpecified As Boolean

    Private q062B06463Field As Long

    Private q062B06463FieldSpecified As Boolean

    Private q062B06464Field As Decimal

    Private q062B06464FieldSpecified As Boolean

    Private q062B06471Field As Long

    Private q062B06471FieldSpecified As Boolean

    Private q062B06472Field As Decimal

    Private q062B06472FieldSpecified As Boolean

    Private q062B06473Field As Long

    Private q062B06473FieldSpecified As Boolean

    Private q062B06474Field As Decimal

    Private q062B06474FieldSpecified As Boolean

    Private q062B06481Field As Long

    Private q062B06481FieldSpecified As Boolean

    Private q062B06482Field As Decimal

    Private q062B06482FieldSpecified As Boolean

    Private q062B06483Field As Long

    Private q062B06483FieldSpecified As Boolean

    Private q062B06484Field As Decimal

    Private q062B06484FieldSpecified As Boolean

    Private q062B06491Field As Long

    Private q062B06491FieldSpecified As Boolean

    Private q062B06492Field As Decimal

    Private q062B06492FieldSpecified As Boolean

    Private q062B06493Field As Long

    Private q062B06493FieldSpecified As Boolean

    Private q062B06494Field As Decimal

    Private q062B06494FieldSpecified As Boolean

    ''' <summary>
    ''' Row 50, column 1, 8 × 49 = 392 declarations in; row numbers of 50 and above still take
    ''' exactly two digits.
    ''' </summary>
    Private q062B06501Field As Long

    Private q062B06501FieldSpecified As Boolean

    Private q062B06502Field As Decimal

    Private q062B06502FieldSpecified As Boolean

    Private q062B06503Field As Long

    Private q062B06503FieldSpecified As Boolean

    Private q062B06504Field As Decimal

    Private q062B06504FieldSpecified As Boolean

    Private q062B06511Field As Long

    Private q062B06511FieldSpecified As Boolean

    Private q062B06512Field As Decimal

    Private q062B06512FieldSpecified As Boolean

    Private q062B06513Field As Long

    Private q062B06513FieldSpecified As Boolean

    Private q062B06514Field As Decimal

    Private q062B06514FieldSpecified As Boolean

    Private q062B06521Field As Long

    Private q062B06521FieldSpecified As Boolean

    Private q062B06522Field As Decimal

    Private q062B06522FieldSpecified As Boolean

    Private q062B06523Field As Long

    Private q062B06523FieldSpecified As Boolean

    Private q062B06524Field As Decimal

    Private q062B06524FieldSpecified As Boolean

    Private q062B06531Field As Long

    Private q062B06531FieldSpecified As Boolean

    Private q062B06532Field As Decimal

    Private q062B06532FieldSpecified As Boolean

    Private q062B06533Field As Long

    Private q062B06533FieldSpecified As Boolean

    Private q062B06534Field As Decimal

    Private q062B06534FieldSpecified As Boolean

    Private q062B06541Field As Long

    Private q062B06541FieldSpecified As Boolean

    Private q062B06542Field As Decimal

    Private q062B06542FieldSpecified As Boolean

    Private q062B06543Field As Long

    Private q062B06543FieldSpecified As Boolean

    Private q062B06544Field As Decimal

    Private q062B06544FieldSpecified As Boolean

    ''' <summary>
    ''' Row 55, 8 × 54 = 432 declarations in.
    ''' </summary>
    Private q062B06551Field As Long

    Private q062B06551FieldSpecified As Boolean

    Private q062B06552Field As Decimal

    Private q062B06552FieldSpecified As Boolean

    Private q062B06553Field As Long

    Private q062B06553FieldSpecified As Boolean

    Private q062B06554Field As Decimal

    Private q062B06554FieldSpecified As Boolean

    Private q062B06561Field As Long

    Private q062B06561FieldSpecified As Boolean

    Private q062B06562Field As Decimal

    Private q062B06562FieldSpecified As Boolean

    Private q062B06563Field As Long

    Private q062B06563FieldSpecified As Boolean

    Private q062B06564Field As Decimal

    Private q062B06564FieldSpecified As Boolean

    Private q062B06571Field As Long

    Private q062B06571FieldSpecified As Boolean

    Private q062B06572Field As Decimal

    Private q062B06572FieldSpecified As Boolean

    Private q062B06573Field As Long

    Private q062B06573FieldSpecified As Boolean

    Private q062B06574Field As Decimal

    Private q062B06574FieldSpecified As Boolean

    Private q062B06581Field As Long

    Private q062B06581FieldSpecified As Boolean

    Private q062B06582Field As Decimal

    Private q062B06582FieldSpecified As Boolean

    Private q062B06583Field As Long

    Private q062B06583FieldSpecified As Boolean

    Private q062B06584Field As Decimal

    Private q062B06584FieldSpecified As Boolean

    ''' <summary>
    ''' Row 59 is the last row: 59 rows × 4 columns = 236 values, 118 Long and 118 Decimal.
    ''' </summary>
    Private q062B06591Field As Long

    Private q062B06591FieldSpecified As Boolean

    Private q062B06592Field As Decimal

    Private q062B06592FieldSpecified As Boolean

    Private q062B06593Field As Long

    Private q062B06593FieldSpecified As Boolean

    Private q062B06594Field As Decimal

    ''' <summary>
    ''' Final flag of q062B06; the next block has fifteen columns per row, so column numbers there
    ''' run to two digits.
    ''' </summary>
    Private q062B06594FieldSpecified As Boolean

    ''' <summary>
    ''' Each row in this block has fifteen fields. From column 10 the names grow by a digit, so
    ''' q063B080110Field (row 01, column 10) is a different field from q063B08011Field (row 01,
    ''' column 1).
    ''' </summary>
    Private q063B08011Field As Decimal

    ''' <summary>
    ''' Flag for q063B08011Field, row 01, column 1. After the prefix q063B08 the first two digits
    ''' are the row, 01 to 32, and whatever follows, one or two digits, is the column, 1 to 15.
    ''' </summary>
    Private q063B08011FieldSpecified As Boolean

    Private q063B08012Field As Decimal

    Private q063B08012FieldSpecified As Boolean

    Private q063B08013Field As Decimal

    Private q063B08013FieldSpecified As Boolean

    Private q063B08014Field As Decimal

    Private q063B08014FieldSpecified As Boolean

    Private q063B08015Field As Decimal

    Private q063B08015FieldSpecified As Boolean

    Private q063B08016Field As Decimal

    Private q063B08016FieldSpecified As Boolean

    Private q063B08017Field As Decimal

    Private q063B08017FieldSpecified As Boolean

    Private q063B08018Field As Decimal

    Private q063B08018FieldSpecified As Boolean

    ''' <summary>
    ''' q063B08019Field is row 01, column 9, the last single-digit column; q063B080110Field after it
    ''' is column 10 of the same row.
    ''' </summary>
    Private q063B08019Field As Decimal

    Private q063B08019FieldSpecified As Boolean

    ''' <summary>
    ''' q063B080110Field is row 01, column 10. A parser that takes only one digit after the row
    ''' would read it as column 1 and then trip on the leftover 0.
    ''' </summary>
    Private q063B080110Field As Decimal

    Private q063B080110FieldSpecified As Boolean

    Private q063B080111Field As Decimal

    Private q063B080111FieldSpecified As Boolean

    ''' <summary>
    ''' q063B080112Field is row 01, column 12. It shares the digits 112 with q063B08112Field further
    ''' down, which is row 11, column 2; the two names split the same digits differently.
    ''' </summary>
    Private q063B080112Field As Decimal

    Private q063B080112FieldSpecified As Boolean

    Private q063B080113Field As Decimal

    Private q063B080113FieldSpecified As Boolean

    Private q063B080114Field As Decimal

    Private q063B080114FieldSpecified As Boolean

    ''' <summary>
    ''' q063B080115Field is row 01, column 15, the last column. A row spans thirty declarations, so
    ''' row n starts 30 × (n − 1) after q063B08011Field.
    ''' </summary>
    Private q063B080115Field As Decimal

    Private q063B080115FieldSpecified As Boolean

    ''' <summary>
    ''' Row 02 begins thirty declarations after row 01.
    ''' </summary>
    Private q063B08021Field As Decimal

    Private q063B08021FieldSpecified As Boolean

    Private q063B08022Field As Decimal

    Private q063B08022FieldSpecified As Boolean

    Private q063B08023Field As Decimal

    Private q063B08023FieldSpecified As Boolean

    Private q063B08024Field As Decimal

    Private q063B08024FieldSpecified As Boolean

    Private q063B08025Field As Decimal

    Private q063B08025FieldSpecified As Boolean

    Private q063B08026Field As Decimal

    Private q063B08026FieldSpecified As Boolean

    Private q063B08027Field As Decimal

    Private q063B08027FieldSpecified As Boolean

    Private q063B08028Field As Decimal

    Private q063B08028FieldSpecified As Boolean

    Private q063B08029Field As Decimal

    Private q063B08029FieldSpecified As Boolean

    Private q063B080210Field As Decimal

    Private q063B080210FieldSpecified As Boolean

    Private q063B080211Field As Decimal

    Private q063B080211FieldSpecified As Boolean

    Private q063B080212Field As Decimal

    Private q063B080212FieldSpecified As Boolean

    Private q063B080213Field As Decimal

    Private q063B080213FieldSpecified As Boolean

    Private q063B080214Field As Decimal

    Private q063B080214FieldSpecified As Boolean

    Private q063B080215Field As Decimal

    Private q063B080215FieldSpecified As Boolean

    Private q063B08031Field As Decimal

    Private q063B08031FieldSpecified As Boolean

    Private q063B08032Field As Decimal

    Private q063B08032FieldSpecified As Boolean

    Private q063B08033Field As Decimal

    Private q063B08033FieldSpecified As Boolean

    Private q063B08034Field As Decimal

    Private q063B08034FieldSpecified As Boolean

    Private q063B08035Field As Decimal

    Private q063B08035FieldSpecified As Boolean

    Private q063B08036Field As Decimal

    Private q063B08036FieldSpecified As Boolean

    Private q063B08037Field As Decimal

    Private q063B08037FieldSpecified As Boolean

    Private q063B08038Field As Decimal

    Private q063B08038FieldSpecified As Boolean

    Private q063B08039Field As Decimal

    Private q063B08039FieldSpecified As Boolean

    Private q063B080310Field As Decimal

    Private q063B080310FieldSpecified As Boolean

    Private q063B080311Field As Decimal

    Private q063B080311FieldSpecified As Boolean

    Private q063B080312Field As Decimal

    Private q063B080312FieldSpecified As Boolean

    Private q063B080313Field As Decimal

    Private q063B080313FieldSpecified As Boolean

    Private q063B080314Field As Decimal

    Private q063B080314FieldSpecified As Boolean

    Private q063B080315Field As Decimal

    Private q063B080315FieldSpecified As Boolean

    Private q063B08041Field As Decimal

    Private q063B08041FieldSpecified As Boolean

    Private q063B08042Field As Decimal

    Private q063B08042FieldSpecified As Boolean

    Private q063B08043Field As Decimal

    Private q063B08043FieldSpecified As Boolean

    Private q063B08044Field As Decimal

    Private q063B08044FieldSpecified As Boolean

    Private q063B08045Field As Decimal

    Private q063B08045FieldSpecified As Boolean

    Private q063B08046Field As Decimal

    Private q063B08046FieldSpecified As Boolean

    Private q063B08047Field As Decimal

    Private q063B08047FieldSpecified As Boolean

    Private q063B08048Field As Decimal

    Private q063B08048FieldSpecified As Boolean

    Private q063B08049Field As Decimal

    Private q063B08049FieldSpecified As Boolean

    Private q063B080410Field As Decimal

    Private q063B080410FieldSpecified As Boolean

    Private q063B080411Field As Decimal

    Private q063B080411FieldSpecified As Boolean

    Private q063B080412Field As Decimal

    Private q063B080412FieldSpecified As Boolean

    Private q063B080413Field As Decimal

    Private q063B080413FieldSpecified As Boolean

    Private q063B080414Field As Decimal

    Private q063B080414FieldSpecified As Boolean

    Private q063B080415Field As Decimal

    Private q063B080415FieldSpecified As Boolean

    ''' <summary>
    ''' Row 05, 30 × 4 = 120 declarations in.
    ''' </summary>
    Private q063B08051Field As Decimal

    Private q063B08051FieldSpecified As Boolean

    Private q063B08052Field As Decimal

    Private q063B08052FieldSpecified As Boolean

    Private q063B08053Field As Decimal

    Private q063B08053FieldSpecified As Boolean

    Private q063B08054Field As Decimal

    Private q063B08054FieldSpecified As Boolean

    Private q063B08055Field As Decimal

    Private q063B08055FieldSpecified As Boolean

    Private q063B08056Field As Decimal

    Private q063B08056FieldSpecified As Boolean

    Private q063B08057Field As Decimal

    Private q063B08057FieldSpecified As Boolean

    Private q063B08058Field As Decimal

    Private q063B08058FieldSpecified As Boolean

    Private q063B08059Field As Decimal

    Private q063B08059FieldSpecified As Boolean

    Private q063B080510Field As Decimal

    Private q063B080510FieldSpecified As Boolean

    Private q063B080511Field As Decimal

    Private q063B080511FieldSpecified As Boolean

    Private q063B080512Field As Decimal

    Private q063B080512FieldSpecified As Boolean

    Private q063B080513Field As Decimal

    Private q063B080513FieldSpecified As Boolean

    Private q063B080514Field As Decimal

    Private q063B080514FieldSpecified As Boolean

    Private q063B080515Field As Decimal

    Private q063B080515FieldSpecified As Boolean

    Private q063B08061Field As Decimal

    Private q063B08061FieldSpecified As Boolean

    Private q063B08062Field As Decimal

    Private q063B08062FieldSpecified As Boolean

    Private q063B08063Field As Decimal

    Private q063B08063FieldSpecified As Boolean

    Private q063B08064Field As Decimal

    Private q063B08064FieldSpecified As Boolean

    Private q063B08065Field As Decimal

    Private q063B08065FieldSpecified As Boolean

    Private q063B08066Field As Decimal

    Private q063B08066FieldSpecified As Boolean

    Private q063B08067Field As Decimal

    Private q063B08067FieldSpecified As Boolean

    Private q063B08068Field As Decimal

    Private q063B08068FieldSpecified As Boolean

    Private q063B08069Field As Decimal

    Private q063B08069FieldSpecified As Boolean

    Private q063B080610Field As Decimal

    Private q063B080610FieldSpecified As Boolean

    Private q063B080611Field As Decimal

    Private q063B080611FieldSpecified As Boolean

    Private q063B080612Field As Decimal

    Private q063B080612FieldSpecified As Boolean

    Private q063B080613Field As Decimal

    Private q063B080613FieldSpecified As Boolean

    Private q063B080614Field As Decimal

    Private q063B080614FieldSpecified As Boolean

    Private q063B080615Field As Decimal

    Private q063B080615FieldSpecified As Boolean

    Private q063B08071Field As Decimal

    Private q063B08071FieldSpecified As Boolean

    Private q063B08072Field As Decimal

    Private q063B08072FieldSpecified As Boolean

    Private q063B08073Field As Decimal

    Private q063B08073FieldSpecified As Boolean

    Private q063B08074Field As Decimal

    Private q063B08074FieldSpecified As Boolean

    Private q063B08075Field As Decimal

    Private q063B08075FieldSpecified As Boolean

    Private q063B08076Field As Decimal

    Private q063B08076FieldSpecified As Boolean

    Private q063B08077Field As Decimal

    Private q063B08077FieldSpecified As Boolean

    Private q063B08078Field As Decimal

    Private q063B08078FieldSpecified As Boolean

    Private q063B08079Field As Decimal

    Private q063B08079FieldSpecified As Boolean

    Private q063B080710Field As Decimal

    Private q063B080710FieldSpecified As Boolean

    Private q063B080711Field As Decimal

    Private q063B080711FieldSpecified As Boolean

    Private q063B080712Field As Decimal

    Private q063B080712FieldSpecified As Boolean

    Private q063B080713Field As Decimal

    Private q063B080713FieldSpecified As Boolean

    Private q063B080714Field As Decimal

    Private q063B080714FieldSpecified As Boolean

    Private q063B080715Field As Decimal

    Private q063B080715FieldSpecified As Boolean

    Private q063B08081Field As Decimal

    Private q063B08081FieldSpecified As Boolean

    Private q063B08082Field As Decimal

    Private q063B08082FieldSpecified As Boolean

    Private q063B08083Field As Decimal

    Private q063B08083FieldSpecified As Boolean

    Private q063B08084Field As Decimal

    Private q063B08084FieldSpecified As Boolean

    Private q063B08085Field As Decimal

    Private q063B08085FieldSpecified As Boolean

    Private q063B08086Field As Decimal

    Private q063B08086FieldSpecified As Boolean

    Private q063B08087Field As Decimal

    Private q063B08087FieldSpecified As Boolean

    Private q063B08088Field As Decimal

    Private q063B08088FieldSpecified As Boolean

    Private q063B08089Field As Decimal

    Private q063B08089FieldSpecified As Boolean

    Private q063B080810Field As Decimal

    Private q063B080810FieldSpecified As Boolean

    Private q063B080811Field As Decimal

    Private q063B080811FieldSpecified As Boolean

    Private q063B080812Field As Decimal

    Private q063B080812FieldSpecified As Boolean

    Private q063B080813Field As Decimal

    Private q063B080813FieldSpecified As Boolean

    Private q063B080814Field As Decimal

    Private q063B080814FieldSpecified As Boolean

    Private q063B080815Field As Decimal

    Private q063B080815FieldSpecified As Boolean

    Private q063B08091Field As Decimal

    Private q063B08091FieldSpecified As Boolean

    Private q063B08092Field As Decimal

    Private q063B08092FieldSpecified As Boolean

    Private q063B08093Field As Decimal

    Private q063B08093FieldSpecified As Boolean

    Private q063B08094Field As Decimal

    Private q063B08094FieldSpecified As Boolean

    Private q063B08095Field As Decimal

    Private q063B08095FieldSpecified As Boolean

    Private q063B08096Field As Decimal

    Private q063B08096FieldSpecified As Boolean

    Private q063B08097Field As Decimal

    Private q063B08097FieldSpecified As Boolean

    Private q063B08098Field As Decimal

    Private q063B08098FieldSpecified As Boolean

    Private q063B08099Field As Decimal

    Private q063B08099FieldSpecified As Boolean

    Private q063B080910Field As Decimal

    Private q063B080910FieldSpecified As Boolean

    Private q063B080911Field As Decimal

    Private q063B080911FieldSpecified As Boolean

    Private q063B080912Field As Decimal

    Private q063B080912FieldSpecified As Boolean

    Private q063B080913Field As Decimal

    Private q063B080913FieldSpecified As Boolean

    Private q063B080914Field As Decimal

    Private q063B080914FieldSpecified As Boolean

    Private q063B080915Field As Decimal

    Private q063B080915FieldSpecified As Boolean

    ''' <summary>
    ''' q063B08101Field is row 10, column 1, 30 × 9 = 270 declarations in. It is one digit shorter
    ''' than q063B081010Field, which is row 10, column 10.
    ''' </summary>
    Private q063B08101Field As Decimal

    Private q063B08101FieldSpecified As Boolean

    Private q063B08102Field As Decimal

    Private q063B08102FieldSpecified As Boolean

    Private q063B08103Field As Decimal

    Private q063B08103FieldSpecified As Boolean

    Private q063B08104Field As Decimal

    Private q063B08104FieldSpecified As Boolean

    Private q063B08105Field As Decimal

    Private q063B08105FieldSpecified As Boolean

    Private q063B08106Field As Decimal

    Private q063B08106FieldSpecified As Boolean

    Private q063B08107Field As Decimal

    Private q063B08107FieldSpecified As Boolean

    Private q063B08108Field As Decimal

    Private q063B08108FieldSpecified As Boolean

    Private q063B08109Field As Decimal

    Private q063B08109FieldSpecified As Boolean

    Private q063B081010Field As Decimal

    Private q063B081010FieldSpecified As Boolean

    Private q063B081011Field As Decimal

    Private q063B081011FieldSpecified As Boolean

    Private q063B081012Field As Decimal

    Private q063B081012FieldSpecified As Boolean

    Private q063B081013Field As Decimal

    Private q063B081013FieldSpecified As Boolean

    Private q063B081014Field As Decimal

    Private q063B081014FieldSpecified As Boolean

    Private q063B081015Field As Decimal

    Private q063B081015FieldSpecified As Boolean

    ''' <summary>
    ''' q063B08111Field is row 11, column 1, while q063B081111Field, row 11, column 11, sits ten
    ''' columns later in the same row.
    ''' </summary>
    Private q063B08111Field As Decimal

    Private q063B08111FieldSpecified As Boolean

    ''' <summary>
    ''' q063B08112Field is row 11, column 2, the field that q063B080112Field (row 01, column 12) can
    ''' be mistaken for.
    ''' </summary>
    Private q063B08112Field As Decimal

    Private q063B08112FieldSpecified As Boolean

    Private q063B08113Field As Decimal

    Private q063B08113FieldSpecified As Boolean

    Private q063B08114Field As Decimal

    Private q063B08114FieldSpecified As Boolean

    Private q063B08115Field As Decimal

    Private q063B08115FieldSpecified As Boolean

    Private q063B08116Field As Decimal

    Private q063B08116FieldSpecified As Boolean

    Private q063B08117Field As Decimal

    Private q063B08117FieldSpecified As Boolean

    Private q063B08118Field As Decimal

    Private q063B08118FieldSpecified As Boolean

    Private q063B08119Field As Decimal

    Private q063B08119FieldSpecified As Boolean

    Private q063B081110Field As Decimal

    Private q063B081110FieldSpecified As Boolean

    Private q063B081111Field As Decimal

    Private q063B081111FieldSpecified As Boolean

    Private q063B081112Field As Decimal

    Private q063B081112FieldSpecified As Boolean

    Private q063B081113Field As Decimal

    Private q063B081113FieldSpecified As Boolean

    Private q063B081114Field As Decimal

    Private q063B081114FieldSpecified As Boolean

    Private q063B081115Field As Decimal

    Private q063B081115FieldSpecified As Boolean

    ''' <summary>
    ''' Row 12. q063B08121Field and q063B081210Field both begin with row 12; the first is column 1
    ''' and the second column 10.
    ''' </summary>
    Private q063B08121Field As Decimal

    Private q063B08121FieldSpecified As Boolean

    Private q063B08122Field As Decimal

    Private q063B08122FieldSpecified As Boolean

    Private q063B08123Field As Decimal

    Private q063B08123FieldSpecified As Boolean

    Private q063B08124Field As Decimal

    Private q063B08124FieldSpecified As Boolean

    Private q063B08125Field As Decimal

    Private q063B08125FieldSpecified As Boolean

    Private q063B08126Field As Decimal

    Private q063B08126FieldSpecified As Boolean

    Private q063B08127Field As Decimal

    Private q063B08127FieldSpecified As Boolean

    Private q063B08128Field As Decimal

    Private q063B08128FieldSpecified As Boolean

    Private q063B08129Field As Decimal

    Private q063B08129FieldSpecified As Boolean

    Private q063B081210Field As Decimal

    Private q063B081210FieldSpecified As Boolean

    Private q063B081211Field As Decimal

    Private q063B081211FieldSpecified As Boolean

    Private q063B081212Field As Decimal

    Private q063B081212FieldSpecified As Boolean

    Private q063B081213Field As Decimal

    Private q063B081213FieldSpecified As Boolean

    Private q063B081214Field As Decimal

    Private q063B081214FieldSpecified As Boolean

    Private q063B081215Field As Decimal

    Private q063B081215FieldSpecified As Boolean

    Private q063B08131Field As Decimal

    Private q063B08131FieldSpecified As Boolean

    Private q063B08132Field As Decimal

    Private q063B08132FieldSpecified As Boolean

    Private q063B08133Field As Decimal

    Private q063B08133FieldSpecified As Boolean

    Private q063B08134Field As Decimal

    Private q063B08134FieldSpecified As Boolean

    Private q063B08135Field As Decimal

    Private q063B08135FieldSpecified As Boolean

    Private q063B08136Field As Decimal

    Private q063B08136FieldSpecified As Boolean

    Private q063B08137Field As Decimal

    Private q063B08137FieldSpecified As Boolean

    Private q063B08138Field As Decimal

    Private q063B08138FieldSpecified As Boolean

    Private q063B08139Field As Decimal

    Private q063B08139FieldSpecified As Boolean

    Private q063B081310Field As Decimal

    Private q063B081310FieldSpecified As Boolean

    Private q063B081311Field As Decimal

    Private q063B081311FieldSpecified As Boolean

    Private q063B081312Field As Decimal

    Private q063B081312FieldSpecified As Boolean

    Private q063B081313Field As Decimal

    Private q063B081313FieldSpecified As Boolean

    Private q063B081314Field As Decimal

    Private q063B081314FieldSpecified As Boolean

    Private q063B081315Field As Decimal

    Private q063B081315FieldSpecified As Boolean

    Private q063B08141Field As Decimal

    Private q063B08141FieldSpecified As Boolean

    Private q063B08142Field As Decimal

    Private q063B08142FieldSpecified As Boolean

    Private q063B08143Field As Decimal

    Private q063B08143FieldSpecified As Boolean

    Private q063B08144Field As Decimal

    Private q063B08144FieldSpecified As Boolean

    Private q063B08145Field As Decimal

    Private q063B08145FieldSpecified As Boolean

    Private q063B08146Field As Decimal

    Private q063B08146FieldSpecified As Boolean

    Private q063B08147Field As Decimal

    Private q063B08147FieldSpecified As Boolean

    Private q063B08148Field As Decimal

    Private q063B08148FieldSpecified As Boolean

    Private q063B08149Field As Decimal

    Private q063B08149FieldSpecified As Boolean

    Private q063B081410Field As Decimal

    Private q063B081410FieldSpecified As Boolean

    Private q063B081411Field As Decimal

    Private q063B081411FieldSpecified As Boolean

    Private q063B081412Field As Decimal

    Private q063B081412FieldSpecified As Boolean

    Private q063B081413Field As Decimal

    Private q063B081413FieldSpecified As Boolean

    Private q063B081414Field As Decimal

    Private q063B081414FieldSpecified As Boolean

    Private q063B081415Field As Decimal

    Private q063B081415FieldSpecified As Boolean

    ''' <summary>
    ''' Row 15, 30 × 14 = 420 declarations in.
    ''' </summary>
    Private q063B08151Field As Decimal

    Private q063B08151FieldSpecified As Boolean

    Private q063B08152Field As Decimal

    Private q063B08152FieldSpecified As Boolean

    Private q063B08153Field As Decimal

    Private q063B08153FieldSpecified As Boolean

    Private q063B08154Field As Decimal

    Private q063B08154FieldSpecified As Boolean

    Private q063B08155Field As Decimal

    Private q063B08155FieldSpecified As Boolean

    Private q063B08156Field As Decimal

    Private q063B08156FieldSpecified As Boolean

    Private q063B08157Field As Decimal

    Private q063B08157FieldSpecified As Boolean

    Private q063B08158Field As Decimal

    Private q063B08158FieldSpecified As Boolean

    Private q063B08159Field As Decimal

    Private q063B08159FieldSpecified As Boolean

    Private q063B081510Field As Decimal

    Private q063B081510FieldSpecified As Boolean

    Private q063B081511Field As Decimal

    Private q063B081511FieldSpecified As Boolean

    Private q063B081512Field As Decimal

    Private q063B081512FieldSpecified As Boolean

    Private q063B081513Field As Decimal

    Private q063B081513FieldSpecified As Boolean

    Private q063B081514Field As Decimal

    Private q063B081514FieldSpecified As Boolean

    Private q063B081515Field As Decimal

    Private q063B081515FieldSpecified As Boolean

    Private q063B08161Field As Decimal

    Private q063B08161FieldSpecified As Boolean

    Private q063B08162Field As Decimal

    Private q063B08162FieldSpecified As Boolean

    Private q063B08163Field As Decimal

    Private q063B08163FieldSpecified As Boolean

    Private q063B08164Field As Decimal

    Private q063B08164FieldSpecified As Boolean

    Private q063B08165Field As Decimal

    Private q063B08165FieldSpecified As Boolean

    Private q063B08166Field As Decimal

    Private q063B08166FieldSpecified As Boolean

    Private q063B08167Field As Decimal

    Private q063B08167FieldSpecified As Boolean

    Private q063B08168Field As Decimal

    Private q063B08168FieldSpecified As Boolean

    Private q063B08169Field As Decimal

    Private q063B08169FieldSpecified As Boolean

    Private q063B081610Field As Decimal

    Private q063B081610FieldSpecified As Boolean

    Private q063B081611Field As Decimal

    Private q063B081611FieldSpecified As Boolean

    Private q063B081612Field As Decimal

    Private q063B081612FieldSpecified As Boolean

    Private q063B081613Field As Decimal

    Private q063B081613FieldSpecified As Boolean

    Private q063B081614Field As Decimal

    Private q063B081614FieldSpecified As Boolean

    Private q063B081615Field As Decimal

    Private q063B081615FieldSpecified As Boolean

    Private q063B08171Field As Decimal

    Private q063B08171FieldSpecified As Boolean

    Private q063B08172Field As Decimal

    Private q063B08172FieldSpecified As Boolean

    Private q063B08173Field As Decimal

    Private q063B08173FieldSpecified As Boolean

    Private q063B08174Field As Decimal

    Private q063B08174FieldSpecified As Boolean

    Private q063B08175Field As Decimal

    Private q063B08175FieldSpecified As Boolean

    Private q063B08176Field As Decimal

    Private q063B08176FieldSpecified As Boolean

    Private q063B08177Field As Decimal

    Private q063B08177FieldSpecified As Boolean

    Private q063B08178Field As Decimal

    Private q063B08178FieldSpecified As Boolean

    Private q063B08179Field As Decimal

    Private q063B08179FieldSpecified As Boolean

    Private q063B081710Field As Decimal

    Private q063B081710FieldSpecified As Boolean

    Private q063B081711Field As Decimal

    Private q063B081711FieldSpecified As Boolean

    Private q063B081712Field As Decimal

    Private q063B081712FieldSpecified As Boolean

    Private q063B081713Field As Decimal

    Private q063B081713FieldSpecified As Boolean

    Private q063B081714Field As Decimal

    Private q063B081714FieldSpecified As Boolean

    Private q063B081715Field As Decimal

    Private q063B081715FieldSpecified As Boolean

    Private q063B08181Field As Decimal

    Private q063B08181FieldSpecified As Boolean

    Private q063B08182Field As Decimal

    Private q063B08182FieldSpecified As Boolean

    Private q063B08183Field As Decimal

    Private q063B08183FieldSpecified As Boolean

    Private q063B08184Field As Decimal

    Private q063B08184FieldSpecified As Boolean

    Private q063B08185Field As Decimal

    Private q063B08185FieldSpecified As Boolean

    Private q063B08186Field As Decimal

    Private q063B08186FieldSpecified As Boolean

    Private q063B08187Field As Decimal

    Private q063B08187FieldSpecified As Boolean

    Private q063B08188Field As Decimal

    Private q063B08188FieldSpecified As Boolean

    Private q063B08189Field As Decimal

    Private q063B08189FieldSpecified As Boolean

    Private q063B081810Field As Decimal

    Private q063B081810FieldSpecified As Boolean

    Private q063B081811Field As Decimal

    Private q063B081811FieldSpecified As Boolean

    Private q063B081812Field As Decimal

    Private q063B081812FieldSpecified As Boolean

    Private q063B081813Field As Decimal

    Private q063B081813FieldSpecified As Boolean

    Private q063B081814Field As Decimal

    Private q063B081814FieldSpecified As Boolean

    Private q063B081815Field As Decimal

    Private q063B081815FieldSpecified As Boolean

    Private q063B08191Field As Decimal

    Private q063B08191FieldSpecified As Boolean

    Private q063B08192Field As Decimal

    Private q063B08192FieldSpecified As Boolean

    Private q063B08193Field As Decimal

    Private q063B08193FieldSpecified As Boolean

    Private q063B08194Field As Decimal

    Private q063B08194FieldSpecified As Boolean

    Private q063B08195Field As Decimal

    Private q063B08195FieldSpecified As Boolean

    Private q063B08196Field As Decimal

    Private q063B08196FieldSpecified As Boolean

    Private q063B08197Field As Decimal

    Private q063B08197FieldSpecified As Boolean

    Private q063B08198Field As Decimal

    Private q063B08198FieldSpecified As Boolean

    Private q063B08199Field As Decimal

    Private q063B08199FieldSpecified As Boolean

    Private q063B081910Field As Decimal

    Private q063B081910FieldSpecified As Boolean

    Private q063B081911Field As Decimal

    Private q063B081911FieldSpecified As Boolean

    Private q063B081912Field As Decimal

    Private q063B081912FieldSpecified As Boolean

    Private q063B081913Field As Decimal

    Private q063B081913FieldSpecified As Boolean

    Private q063B081914Field As Decimal

    Private q063B081914FieldSpecified As Boolean

    Private q063B081915Field As Decimal

    Private q063B081915FieldSpecified As Boolean

    ''' <summary>
    ''' Row 20 begins 30 × 19 = 570 declarations into the block.
    ''' </summary>
    Private q063B08201Field As Decimal

    Private q063B08201FieldSpecified As Boolean

    Private q063B08202Field As Decimal

    Private q063B08202FieldSpecified As Boolean

    Private q063B08203Field As Decimal

    Private q063B08203FieldSpecified As Boolean

    Private q063B08204Field As Decimal

    Private q063B08204FieldSpecified As Boolean

    Private q063B08205Field As Decimal

    Private q063B08205FieldSpecified As Boolean

    Private q063B08206Field As Decimal

    Private q063B08206FieldSpecified As Boolean

    Private q063B08207Field As Decimal

    Private q063B08207FieldSpecified As Boolean

    Private q063B08208Field As Decimal

    Private q063B08208FieldSpecified As Boolean

    Private q063B08209Field As Decimal

    Private q063B08209FieldSpecified As Boolean

    Private q063B082010Field As Decimal

    Private q063B082010FieldSpecified As Boolean

    Private q063B082011Field As Decimal

    Private q063B082011FieldSpecified As Boolean

    Private q063B082012Field As Decimal

    Private q063B082012FieldSpecified As Boolean

    Private q063B082013Field As Decimal

    Private q063B082013FieldSpecified As Boolean

    Private q063B082014Field As Decimal

    Private q063B082014FieldSpecified As Boolean

    Private q063B082015Field As Decimal

    Private q063B082015FieldSpecified As Boolean

    Private q063B08211Field As Decimal

    Private q063B08211FieldSpecified As Boolean

    Private q063B08212Field As Decimal

    Private q063B08212FieldSpecified As Boolean

    Private q063B08213Field As Decimal

    Private q063B08213FieldSpecified As Boolean

    Private q063B08214Field As Decimal

    Private q063B08214FieldSpecified As Boolean

    Private q063B08215Field As Decimal

    Private q063B08215FieldSpecified As Boolean

    Private q063B08216Field As Decimal

    Private q063B08216FieldSpecified As Boolean

    Private q063B08217Field As Decimal

    Private q063B08217FieldSpecified As Boolean

    Private q063B08218Field As Decimal

    Private q063B08218FieldSpecified As Boolean

    Private q063B08219Field As Decimal

    Private q063B08219FieldSpecified As Boolean

    Private q063B082110Field As Decimal

    Private q063B082110FieldSpecified As Boolean

    Private q063B082111Field As Decimal

    Private q063B082111FieldSpecified As Boolean

    Private q063B082112Field As Decimal

    Private q063B082112FieldSpecified As Boolean

    Private q063B082113Field As Decimal

    Private q063B082113FieldSpecified As Boolean

    Private q063B082114Field As Decimal

    Private q063B082114FieldSpecified As Boolean

    Private q063B082115Field As Decimal

    Private q063B082115FieldSpecified As Boolean

    Private q063B08221Field As Decimal

    Private q063B08221FieldSpecified As Boolean

    Private q063B08222Field As Decimal

    Private q063B08222FieldSpecified As Boolean

    Private q063B08223Field As Decimal

    Private q063B08223FieldSpecified As Boolean

    Private q063B08224Field As Decimal

    Private q063B08224FieldSpecified As Boolean

    Private q063B08225Field As Decimal

    Private q063B08225FieldSpecified As Boolean

    Private q063B08226Field As Decimal

    Private q063B08226FieldSpecified As Boolean

    Private q063B08227Field As Decimal

    Private q063B08227FieldSpecified As Boolean

    Private q063B08228Field As Decimal

    Private q063B08228FieldSpecified As Boolean

    Private q063B08229Field As Decimal

    Private q063B08229FieldSpecified As Boolean

    Private q063B082210Field As Decimal

    Private q063B082210FieldSpecified As Boolean

    Private q063B082211Field As Decimal

    Private q063B082211FieldSpecified As Boolean

    Private q063B082212Field As Decimal

    Private q063B082212FieldSpecified As Boolean

    Private q063B082213Field As Decimal

    Private q063B082213FieldSpecified As Boolean

    Private q063B082214Field As Decimal

    Private q063B082214FieldSpecified As Boolean

    Private q063B082215Field As Decimal

    Private q063B082215FieldSpecified As Boolean

    Private q063B08231Field As Decimal

    Private q063B08231FieldSpecified As Boolean

    Private q063B08232Field As Decimal

    Private q063B08232FieldSpecified As Boolean

    Private q063B08233Field As Decimal

    Private q063B08233FieldSpecified As Boolean

    Private q063B08234Field As Decimal

    Private q063B08234FieldSpecified As Boolean

    Private q063B08235Field As Decimal

    Private q063B08235FieldSpecified As Boolean

    Private q063B08236Field As Decimal

    Private q063B08236FieldSpecified As Boolean

    Private q063B08237Field As Decimal

    Private q063B08237FieldSpecified As Boolean

    Private q063B08238Field As Decimal

    Private q063B08238FieldSpecified As Boolean

    Private q063B08239Field As Decimal

    Private q063B08239FieldSpecified As Boolean

    Private q063B082310Field As Decimal

    Private q063B082310FieldSpecified As Boolean

    Private q063B082311Field As Decimal

    Private q063B082311FieldSpecified As Boolean

    Private q063B082312Field As Decimal

    Private q063B082312FieldSpecified As Boolean

    Private q063B082313Field As Decimal

    Private q063B082313FieldSpecified As Boolean

    Private q063B082314Field As Decimal

    Private q063B082314FieldSpecified As Boolean

    Private q063B082315Field As Decimal

    Private q063B082315FieldSpecified As Boolean

    Private q063B08241Field As Decimal

    Private q063B08241FieldSpecified As Boolean

    Private q063B08242Field As Decimal

    Private q063B08242FieldSpecified As Boolean

    Private q063B08243Field As Decimal

    Private q063B08243FieldSpecified As Boolean

    Private q063B08244Field As Decimal

    Private q063B08244FieldSpecified As Boolean

    Private q063B08245Field As Decimal

    Private q063B08245FieldSpecified As Boolean

    Private q063B08246Field As Decimal

    Private q063B08246FieldSpecified As Boolean

    Private q063B08247Field As Decimal

    Private q063B08247FieldSpecified As Boolean

    Private q063B08248Field As Decimal

    Private q063B08248FieldSpecified As Boolean

    Private q063B08249Field As Decimal

    Private q063B08249FieldSpecified As Boolean

    Private q063B082410Field As Decimal

    Private q063B082410FieldSpecified As Boolean

    Private q063B082411Field As Decimal

    Private q063B082411FieldSpecified As Boolean

    Private q063B082412Field As Decimal

    Private q063B082412FieldSpecified As Boolean

    Private q063B082413Field As Decimal

    Private q063B082413FieldSpecified As Boolean

    Private q063B082414Field As Decimal

    Private q063B082414FieldSpecified As Boolean

    Private q063B082415Field As Decimal

    Private q063B082415FieldSpecified As Boolean

    ''' <summary>
    ''' Row 25, 30 × 24 = 720 declarations in.
    ''' </summary>
    Private q063B08251Field As Decimal

    Private q063B08251FieldSpecified As Boolean

    Private q063B08252Field As Decimal

    Private q063B08252FieldSpecified As Boolean

    Private q063B08253Field As Decimal

    Private q063B08253FieldSpecified As Boolean

    Private q063B08254Field As Decimal

    Private q063B08254FieldSpecified As Boolean

    Private q063B08255Field As Decimal

    Private q063B08255FieldSpecified As Boolean

    Private q063B08256Field As Decimal

    Private q063B08256FieldSpecified As Boolean

    Private q063B08257Field As Decimal

    Private q063B08257FieldSpecified As Boolean

    Private q063B08258Field As Decimal

    Private q063B08258FieldSpecified As Boolean

    Private q063B08259Field As Decimal

    Private q063B08259FieldSpecified As Boolean

    Private q063B082510Field As Decimal

    Private q063B082510FieldSpecified As Boolean

    Private q063B082511Field As Decimal

    Private q063B082511FieldSpecified As Boolean

    Private q063B082512Field As Decimal

    Private q063B082512FieldSpecified As Boolean

    Private q063B082513Field As Decimal

    Private q063B082513FieldSpecified As Boolean

    Private q063B082514Field As Decimal

    Private q063B082514FieldSpecified As Boolean

    Private q063B082515Field As Decimal

    Private q063B082515FieldSpecified As Boolean

    Private q063B08261Field As Decimal

    Private q063B08261FieldSpecified As Boolean

    Private q063B08262Field As Decimal

    Private q063B08262FieldSpecified As Boolean

    Private q063B08263Field As Decimal

    Private q063B08263FieldSpecified As Boolean

    Private q063B08264Field As Decimal

    Private q063B08264FieldSpecified As Boolean

    Private q063B08265Field As Decimal

    Private q063B08265FieldSpecified As Boolean

    Private q063B08266Field As Decimal

    Private q063B08266FieldSpecified As Boolean

    Private q063B08267Field As Decimal

    Private q063B08267FieldSpecified As Boolean

    Private q063B08268Field As Decimal

    Private q063B08268FieldSpecified As Boolean

    Private q063B08269Field As Decimal

    Private q063B08269FieldSpecified As Boolean

    Private q063B082610Field As Decimal

    Private q063B082610FieldSpecified As Boolean

    Private q063B082611Field As Decimal

    Private q063B082611FieldSpecified As Boolean

    Private q063B082612Field As Decimal

    Private q063B082612FieldSpecified As Boolean

    Private q063B082613Field As Decimal

    Private q063B082613FieldSpecified As Boolean

    Private q063B082614Field As Decimal

    Private q063B082614FieldSpecified As Boolean

    Private q063B082615Field As Decimal

    Private q063B082615FieldSpecified As Boolean

    Private q063B08271Field As Decimal

    Private q063B08271FieldSpecified As Boolean

    Private q063B08272Field As Decimal

    Private q063B08272FieldSpecified As Boolean

    Private q063B08273Field As Decimal

    Private q063B08273FieldSpecified As Boolean

    Private q063B08274Field As Decimal

    Private q063B08274FieldSpecified As Boolean

    Private q063B08275Field As Decimal

    Private q063B08275FieldSpecified As Boolean

    Private q063B08276Field As Decimal

    Private q063B08276FieldSpecified As Boolean

    Private q063B08277Field As Decimal

    Private q063B08277FieldSpecified As Boolean

    Private q063B08278Field As Decimal

    Private q063B08278FieldSpecified As Boolean

    Private q063B08279Field As Decimal

    Private q063B08279FieldSpecified As Boolean

    Private q063B082710Field As Decimal

    Private q063B082710FieldSpecified As Boolean

    Private q063B082711Field As Decimal

    Private q063B082711FieldSpecified As Boolean

    Private q063B082712Field As Decimal

    Private q063B082712FieldSpecified As Boolean

    Private q063B082713Field As Decimal

    Private q063B082713FieldSpecified As Boolean

    Private q063B082714Field As Decimal

    Private q063B082714FieldSpecified As Boolean

    Private q063B082715Field As Decimal

    Private q063B082715FieldSpecified As Boolean

    Private q063B08281Field As Decimal

    Private q063B08281FieldSpecified As Boolean

    Private q063B08282Field As Decimal

    Private q063B08282FieldSpecified As Boolean

    Private q063B08283Field As Decimal

    Private q063B08283FieldSpecified As Boolean

    Private q063B08284Field As Decimal

    Private q063B08284FieldSpecified As Boolean

    Private q063B08285Field As Decimal

    Private q063B08285FieldSpecified As Boolean

    Private q063B08286Field As Decimal

    Private q063B08286FieldSpecified As Boolean

    Private q063B08287Field As Decimal

    Private q063B08287FieldSpecified As Boolean

    Private q063B08288Field As Decimal

    Private q063B08288FieldSpecified As Boolean

    Private q063B08289Field As Decimal

    Private q063B08289FieldSpecified As Boolean

    Private q063B082810Field As Decimal

    Private q063B082810FieldSpecified As Boolean

    Private q063B082811Field As Decimal

    Private q063B082811FieldSpecified As Boolean

    Private q063B082812Field As Decimal

    Private q063B082812FieldSpecified As Boolean

    Private q063B082813Field As Decimal

    Private q063B082813FieldSpecified As Boolean

    Private q063B082814Field As Decimal

    Private q063B082814FieldSpecified As Boolean

    Private q063B082815Field As Decimal

    Private q063B082815FieldSpecified As Boolean

    Private q063B08291Field As Decimal

    Private q063B08291FieldSpecified As Boolean

    Private q063B08292Field As Decimal

    Private q063B08292FieldSpecified As Boolean

    Private q063B08293Field As Decimal

    Private q063B08293FieldSpecified As Boolean

    Private q063B08294Field As Decimal

    Private q063B08294FieldSpecified As Boolean

    Private q063B08295Field As Decimal

    Private q063B08295FieldSpecified As Boolean

    Private q063B08296Field As Decimal

    Private q063B08296FieldSpecified As Boolean

    Private q063B08297Field As Decimal

    Private q063B08297FieldSpecified As Boolean

    Private q063B08298Field As Decimal

    Private q063B08298FieldSpecified As Boolean

    Private q063B08299Field As Decimal

    Private q063B08299FieldSpecified As Boolean

    Private q063B082910Field As Decimal

    Private q063B082910FieldSpecified As Boolean

    Private q063B082911Field As Decimal

    Private q063B082911FieldSpecified As Boolean

    Private q063B082912Field As Decimal

    Private q063B082912FieldSpecified As Boolean

    Private q063B082913Field As Decimal

    Private q063B082913FieldSpecified As Boolean

    Private q063B082914Field As Decimal

    Private q063B082914FieldSpecified As Boolean

    Private q063B082915Field As Decimal

    Private q063B082915FieldSpecified As Boolean

    ''' <summary>
    ''' Row 30, column 1, 30 × 29 = 870 declarations in.
    ''' </summary>
    Private q063B08301Field As Decimal

    Private q063B08301FieldSpecified As Boolean

    Private q063B08302Field As Decimal

    Private q063B08302FieldSpecified As Boolean

    Private q063B08303Field As Decimal

    Private q063B08303FieldSpecified As Boolean

    Private q063B08304Field As Decimal

    Private q063B08304FieldSpecified As Boolean

    Private q063B08305Field As Decimal

    Private q063B08305FieldSpecified As Boolean

    Private q063B08306Field As Decimal

    Private q063B08306FieldSpecified As Boolean

    Private q063B08307Field As Decimal

    Private q063B08307FieldSpecified As Boolean

    Private q063B08308Field As Decimal

    Private q063B08308FieldSpecified As Boolean

    Private q063B08309Field As Decimal

    Private q063B08309FieldSpecified As Boolean

    Private q063B083010Field As Decimal

    Private q063B083010FieldSpecified As Boolean

    Private q063B083011Field As Decimal

    Private q063B083011FieldSpecified As Boolean

    Private q063B083012Field As Decimal

    Private q063B083012FieldSpecified As Boolean

    Private q063B083013Field As Decimal

    Private q063B083013FieldSpecified As Boolean

    Private q063B083014Field As Decimal

    Private q063B083014FieldSpecified As Boolean

    Private q063B083015Field As Decimal

    Private q063B083015FieldSpecified As Boolean

    Private q063B08311Field As Decimal

    Private q063B08311FieldSpecified As Boolean

    Private q063B08312Field As Decimal

    Private q063B08312FieldSpecified As Boolean

    Private q063B08313Field As Decimal

    Private q063B08313FieldSpecified As Boolean

    Private q063B08314Field As Decimal

    Private q063B08314FieldSpecified As Boolean

    Private q063B08315Field As Decimal

    Private q063B08315FieldSpecified As Boolean

    Private q063B08316Field As Decimal

    Private q063B08316FieldSpecified As Boolean

    Private q063B08317Field As Decimal

    Private q063B08317FieldSpecified As Boolean

    Private q063B08318Field As Decimal

    Private q063B08318FieldSpecified As Boolean

    Private q063B08319Field As Decimal

    Private q063B08319FieldSpecified As Boolean

    Private q063B083110Field As Decimal

    Private q063B083110FieldSpecified As Boolean

    Private q063B083111Field As Decimal

    Private q063B083111FieldSpecified As Boolean

    Private q063B083112Field As Decimal

    Private q063B083112FieldSpecified As Boolean

    Private q063B083113Field As Decimal

    Private q063B083113FieldSpecified As Boolean

    Private q063B083114Field As Decimal

    Private q063B083114FieldSpecified As Boolean

    Private q063B083115Field As Decimal

    Private q063B083115FieldSpecified As Boolean

    ''' <summary>
    ''' Row 32 is the last row, 30 × 31 = 930 declarations in; 32 rows × 15 columns give 480
    ''' amounts.
    ''' </summary>
    Private q063B08321Field As Decimal

    Private q063B08321FieldSpecified As Boolean

    Private q063B08322Field As Decimal

    Private q063B08322FieldSpecified As Boolean

    Private q063B08323Field As Decimal

    Private q063B08323FieldSpecified As Boolean

    Private q063B08324Field As Decimal

    Private q063B08324FieldSpecified As Boolean

    Private q063B08325Field As Decimal

    Private q063B08325FieldSpecified As Boolean

    Private q063B08326Field As Decimal

    Private q063B08326FieldSpecified As Boolean

    Private q063B08327Field As Decimal

    Private q063B08327FieldSpecified As Boolean

    Private q063B08328Field As Decimal

    Private q063B08328FieldSpecified As Boolean

    Private q063B08329Field As Decimal

    Private q063B08329FieldSpecified As Boolean

    Private q063B083210Field As Decimal

    Private q063B083210FieldSpecified As Boolean

    Private q063B083211Field As Decimal

    Private q063B083211FieldSpecified As Boolean

    Private q063B083212Field As Decimal

    Private q063B083212FieldSpecified As Boolean

    Private q063B083213Field As Decimal

    Private q063B083213FieldSpecified As Boolean

    Private q063B083214Field As Decimal

    Private q063B083214FieldSpecified As Boolean

    ''' <summary>
    ''' q063B083215Field is row 32, column 15, the final value of the block.
    ''' </summary>
    Private q063B083215Field As Decimal

    Private q063B083215FieldSpecified As Boolean

    ''' <summary>
    ''' This block is a single run of Decimal fields numbered 5001 to 5109, with no row and column
    ''' split in the names.
    ''' </summary>
    Private q064B5001Field As Decimal

    ''' <summary>
    ''' Flag for q064B5001Field. Every name here has exactly four digits after q064B, so
    ''' q064B5010Field is the tenth value of the run.
    ''' </summary>
    Private q064B5001FieldSpecified As Boolean

    Private q064B5002Field As Decimal

    Private q064B5002FieldSpecified As Boolean

    Private q064B5003Field As Decimal

    Private q064B5003FieldSpecified As Boolean

    Private q064B5004Field As Decimal

    Private q064B5004FieldSpecified As Boolean

    Private q064B5005Field As Decimal

    Private q064B5005FieldSpecified As Boolean

    Private q064B5006Field As Decimal

    Private q064B5006FieldSpecified As Boolean

    Private q064B5007Field As Decimal

    Private q064B5007FieldSpecified As Boolean

    Private q064B5008Field As Decimal

    Private q064B5008FieldSpecified As Boolean

    Private q064B5009Field As Decimal

    Private q064B5009FieldSpecified As Boolean

    ''' <summary>
    ''' q064B5010Field is the tenth value; the numbers count up by one from 5001.
    ''' </summary>
    Private q064B5010Field As Decimal

    Private q064B5010FieldSpecified As Boolean

    Private q064B5011Field As Decimal

    Private q064B5011FieldSpecified As Boolean

    Private q064B5012Field As Decimal

    Private q064B5012FieldSpecified As Boolean

    Private q064B5013Field As Decimal

    Private q064B5013FieldSpecified As Boolean

    Private q064B5014Field As Decimal

    Private q064B5014FieldSpecified As Boolean

    Private q064B5015Field As Decimal

    Private q064B5015FieldSpecified As Boolean

    Private q064B5016Field As Decimal

    Private q064B5016FieldSpecified As Boolean

    Private q064B5017Field As Decimal

    Private q064B5017FieldSpecified As Boolean

    Private q064B5018Field As Decimal

    Private q064B5018FieldSpecified As Boolean

    Private q064B5019Field As Decimal

    Private q064B5019FieldSpecified As Boolean

    ''' <summary>
    ''' q064B5020Field is the twentieth value. Each value is followed by its flag, so it sits (20 −
    ''' 1) × 2 = 38 declarations after q064B5001Field.
    ''' </summary>
    Private q064B5020Field As Decimal

    Private q064B5020FieldSpecified As Boolean

    Private q064B5021Field As Decimal

    Private q064B5021FieldSpecified As Boolean

    Private q064B5022Field As Decimal

    Private q064B5022FieldSpecified As Boolean

    Private q064B5023Field As Decimal

    Private q064B5023FieldSpecified As Boolean

    Private q064B5024Field As Decimal

    Private q064B5024FieldSpecified As Boolean

    Private q064B5025Field As Decimal

    Private q064B5025FieldSpecified As Boolean

    Private q064B5026Field As Decimal

    Private q064B5026FieldSpecified As Boolean

    Private q064B5027Field As Decimal

    Private q064B5027FieldSpecified As Boolean

    Private q064B5028Field As Decimal

    Private q064B5028FieldSpecified As Boolean

    Private q064B5029Field As Decimal

    Private q064B5029FieldSpecified As Boolean

    Private q064B5030Field As Decimal

    Private q064B5030FieldSpecified As Boolean

    Private q064B5031Field As Decimal

    Private q064B5031FieldSpecified As Boolean

    Private q064B5032Field As Decimal

    Private q064B5032FieldSpecified As Boolean

    Private q064B5033Field As Decimal

    Private q064B5033FieldSpecified As Boolean

    Private q064B5034Field As Decimal

    Private q064B5034FieldSpecified As Boolean

    Private q064B5035Field As Decimal

    Private q064B5035FieldSpecified As Boolean

    Private q064B5036Field As Decimal

    Private q064B5036FieldSpecified As Boolean

    Private q064B5037Field As Decimal

    Private q064B5037FieldSpecified As Boolean

    Private q064B5038Field As Decimal

    Private q064B5038FieldSpecified As Boolean

    Private q064B5039Field As Decimal

    Private q064B5039FieldSpecified As Boolean

    Private q064B5040Field As Decimal

    Private q064B5040FieldSpecified As Boolean

    Private q064B5041Field As Decimal

    Private q064B5041FieldSpecified As Boolean

    Private q064B5042Field As Decimal

    Private q064B5042FieldSpecified As Boolean

    Private q064B5043Field As Decimal

    Private q064B5043FieldSpecified As Boolean

    Private q064B5044Field As Decimal

    Private q064B5044FieldSpecified As Boolean

    Private q064B5045Field As Decimal

    Private q064B5045FieldSpecified As Boolean

    Private q064B5046Field As Decimal

    Private q064B5046FieldSpecified As Boolean

    Private q064B5047Field As Decimal

    Private q064B5047FieldSpecified As Boolean

    Private q064B5048Field As Decimal

    Private q064B5048FieldSpecified As Boolean

    Private q064B5049Field As Decimal

    Private q064B5049FieldSpecified As Boolean

    Private q064B5050Field As Decimal

    Private q064B5050FieldSpecified As Boolean

    Private q064B5051Field As Decimal

    Private q064B5051FieldSpecified As Boolean

    Private q064B5052Field As Decimal

    Private q064B5052FieldSpecified As Boolean

    Private q064B5053Field As Decimal

    Private q064B5053FieldSpecified As Boolean

    Private q064B5054Field As Decimal

    Private q064B5054FieldSpecified As Boolean

    Private q064B5055Field As Decimal

    Private q064B5055FieldSpecified As Boolean

    Private q064B5056Field As Decimal

    Private q064B5056FieldSpecified As Boolean

    Private q064B5057Field As Decimal

    Private q064B5057FieldSpecified As Boolean

    Private q064B5058Field As Decimal

    Private q064B5058FieldSpecified As Boolean

    Private q064B5059Field As Decimal

    Private q064B5059FieldSpecified As Boolean

    ''' <summary>
    ''' q064B5060Field, (60 − 1) × 2 = 118 declarations in.
    ''' </summary>
    Private q064B5060Field As Decimal

    Private q064B5060FieldSpecified As Boolean

    Private q064B5061Field As Decimal

    Private q064B5061FieldSpecified As Boolean

    Private q064B5062Field As Decimal

    Private q064B5062FieldSpecified As Boolean

    Private q064B5063Field As Decimal

    Private q064B5063FieldSpecified As Boolean

    Private q064B5064Field As Decimal

    Private q064B5064FieldSpecified As Boolean

    Private q064B5065Field As Decimal

    Private q064B5065FieldSpecified As Boolean

    Private q064B5066Field As Decimal

    Private q064B5066FieldSpecified As Boolean

    Private q064B5067Field As Decimal

    Private q064B5067FieldSpecified As Boolean

    Private q064B5068Field As Decimal

    Private q064B5068FieldSpecified As Boolean

    Private q064B5069Field As Decimal

    Private q064B5069FieldSpecified As Boolean

    Private q064B5070Field As Decimal

    Private q064B5070FieldSpecified As Boolean

    Private q064B5071Field As Decimal

    Private q064B5071FieldSpecified As Boolean

    Private q064B5072Field As Decimal

    Private q064B5072FieldSpecified As Boolean

    Private q064B5073Field As Decimal

    Private q064B5073FieldSpecified As Boolean

    Private q064B5074Field As Decimal

    Private q064B5074FieldSpecified As Boolean

    Private q064B5075Field As Decimal

    Private q064B5075FieldSpecified As Boolean

    Private q064B5076Field As Decimal

    Private q064B5076FieldSpecified As Boolean

    Private q064B5077Field As Decimal

    Private q064B5077FieldSpecified As Boolean

    Private q064B5078Field As Decimal

    Private q064B5078FieldSpecified As Boolean

    Private q064B5079Field As Decimal

    Private q064B5079FieldSpecified As Boolean

    Private q064B5080Field As Decimal

    Private q064B5080FieldSpecified As Boolean

    Private q064B5081Field As Decimal

    Private q064B5081FieldSpecified As Boolean

    Private q064B5082Field As Decimal

    Private q064B5082FieldSpecified As Boolean

    Private q064B5083Field As Decimal

    Private q064B5083FieldSpecified As Boolean

    Private q064B5084Field As Decimal

    Private q064B5084FieldSpecified As Boolean

    Private q064B5085Field As Decimal

    Private q064B5085FieldSpecified As Boolean

    Private q064B5086Field As Decimal

    Private q064B5086FieldSpecified As Boolean

    Private q064B5087Field As Decimal

    Private q064B5087FieldSpecified As Boolean

    Private q064B5088Field As Decimal

    Private q064B5088FieldSpecified As Boolean

    Private q064B5089Field As Decimal

    Private q064B5089FieldSpecified As Boolean

    Private q064B5090Field As Decimal

    Private q064B5090FieldSpecified As Boolean

    Private q064B5091Field As Decimal

    Private q064B5091FieldSpecified As Boolean

    Private q064B5092Field As Decimal

    Private q064B5092FieldSpecified As Boolean

    Private q064B5093Field As Decimal

    Private q064B5093FieldSpecified As Boolean

    Private q064B5094Field As Decimal

    Private q064B5094FieldSpecified As Boolean

    Private q064B5095Field As Decimal

    Private q064B5095FieldSpecified As Boolean

    Private q064B5096Field As Decimal

    Private q064B5096FieldSpecified As Boolean

    Private q064B5097Field As Decimal

    Private q064B5097FieldSpecified As Boolean

    Private q064B5098Field As Decimal

    Private q064B5098FieldSpecified As Boolean

    Private q064B5099Field As Decimal

    Private q064B5099FieldSpecified As Boolean

    ''' <summary>
    ''' q064B5100Field continues the run past 5099 with the same four-digit numbering, (100 − 1) × 2
    ''' = 198 declarations in.
    ''' </summary>
    Private q064B5100Field As Decimal

    Private q064B5100FieldSpecified As Boolean

    Private q064B5101Field As Decimal

    Private q064B5101FieldSpecified As Boolean

    Private q064B5102Field As Decimal

    Private q064B5102FieldSpecified As Boolean

    Private q064B5103Field As Decimal

    Private q064B5103FieldSpecified As Boolean

    Private q064B5104Field As Decimal

    Private q064B5104FieldSpecified As Boolean

    Private q064B5105Field As Decimal

    Private q064B5105FieldSpecified As Boolean

    Private q064B5106Field As Decimal

    Private q064B5106FieldSpecified As Boolean

    Private q064B5107Field As Decimal

    Private q064B5107FieldSpecified As Boolean

    Private q064B5108Field As Decimal

    Private q064B5108FieldSpecified As Boolean

    ''' <summary>
    ''' q064B5109Field is the last of 109 values in the run.
    ''' </summary>
    Private q064B5109Field As Decimal

    Private q064B5109FieldSpecified As Boolean

    ''' <summary>
    ''' Each row here is one Long followed by two Decimals, for rows 01 to 37. The Long field will
    ''' not take a fractional value.
    ''' </summary>
    Private q065B15011Field As Long

    ''' <summary>
    ''' Flag for q065B15011Field, a Long. Names read as the prefix q065B15, a two-digit row and a
    ''' one-digit column from 1 to 3.
    ''' </summary>
    Private q065B15011FieldSpecified As Boolean

    ''' <summary>
    ''' Row 01, column 2, Decimal. Moving a column-2 value into column 1 needs CLng, which rounds
    ''' 0.5 to 0 and 1.5 to 2.
    ''' </summary>
    Private q065B15012Field As Decimal

    Private q065B15012FieldSpecified As Boolean

    ''' <summary>
    ''' Row 01, column 3, the last column; each row spans six declarations, so row n starts 6 × (n −
    ''' 1) after q065B15011Field.
    ''' </summary>
    Private q065B15013Field As Decimal

    Private q065B15013FieldSpecified As Boolean

    ''' <summary>
    ''' Row 02 starts six declarations after row 01, column 1.
    ''' </summary>
    Private q065B15021Field As Long

    Private q065B15021FieldSpecified As Boolean

    Private q065B15022Field As Decimal

    Private q065B15022FieldSpecified As Boolean

    Private q065B15023Field As Decimal

    Private q065B15023FieldSpecified As Boolean

    Private q065B15031Field As Long

    Private q065B15031FieldSpecified As Boolean

    Private q065B15032Field As Decimal

    Private q065B15032FieldSpecified As Boolean

    Private q065B15033Field As Decimal

    Private q065B15033FieldSpecified As Boolean

    Private q065B15041Field As Long

    Private q065B15041FieldSpecified As Boolean

    Private q065B15042Field As Decimal

    Private q065B15042FieldSpecified As Boolean

    Private q065B15043Field As Decimal

    Private q065B15043FieldSpecified As Boolean

    Private q065B15051Field As Long

    Private q065B15051FieldSpecified As Boolean

    Private q065B15052Field As Decimal

    Private q065B15052FieldSpecified As Boolean

    Private q065B15053Field As Decimal

    Private q065B15053FieldSpecified As Boolean

    Private q065B15061Field As Long

    Private q065B15061FieldSpecified As Boolean

    Private q065B15062Field As Decimal

    Private q065B15062FieldSpecified As Boolean

    Private q065B15063Field As Decimal

    Private q065B15063FieldSpecified As Boolean

    Private q065B15071Field As Long

    Private q065B15071FieldSpecified As Boolean

    Private q065B15072Field As Decimal

    Private q065B15072FieldSpecified As Boolean

    Private q065B15073Field As Decimal

    Private q065B15073FieldSpecified As Boolean

    Private q065B15081Field As Long

    Private q065B15081FieldSpecified As Boolean

    Private q065B15082Field As Decimal

    Private q065B15082FieldSpecified As Boolean

    Private q065B15083Field As Decimal

    Private q065B15083FieldSpecified As Boolean

    Private q065B15091Field As Long

    Private q065B15091FieldSpecified As Boolean

    Private q065B15092Field As Decimal

    Private q065B15092FieldSpecified As Boolean

    Private q065B15093Field As Decimal

    Private q065B15093FieldSpecified As Boolean

    ''' <summary>
    ''' Row 10, column 1, 6 × 9 = 54 declarations after q065B15011Field.
    ''' </summary>
    Private q065B15101Field As Long

    Private q065B15101FieldSpecified As Boolean

    Private q065B15102Field As Decimal

    Private q065B15102FieldSpecified As Boolean

    Private q065B15103Field As Decimal

    Private q065B15103FieldSpecified As Boolean

    Private q065B15111Field As Long

    Private q065B15111FieldSpecified As Boolean

    Private q065B15112Field As Decimal

    Private q065B15112FieldSpecified As Boolean

    Private q065B15113Field As Decimal

    Private q065B15113FieldSpecified As Boolean

    Private q065B15121Field As Long

    Private q065B15121FieldSpecified As Boolean

    Private q065B15122Field As Decimal

    Private q065B15122FieldSpecified As Boolean

    Private q065B15123Field As Decimal

    Private q065B15123FieldSpecified As Boolean

    Private q065B15131Field As Long

    Private q065B15131FieldSpecified As Boolean

    Private q065B15132Field As Decimal

    Private q065B15132FieldSpecified As Boolean

    Private q065B15133Field As Decimal

    Private q065B15133FieldSpecified As Boolean

    Private q065B15141Field As Long

    Private q065B15141FieldSpecified As Boolean

    Private q065B15142Field As Decimal

    Private q065B15142FieldSpecified As Boolean

    Private q065B15143Field As Decimal

    Private q065B15143FieldSpecified As Boolean

    ''' <summary>
    ''' Row 15, 6 × 14 = 84 declarations in.
    ''' </summary>
    Private q065B15151Field As Long

    Private q065B15151FieldSpecified As Boolean

    Private q065B15152Field As Decimal

    Private q065B15152FieldSpecified As Boolean

    Private q065B15153Field As Decimal

    Private q065B15153FieldSpecified As Boolean

    Private q065B15161Field As Long

    Private q065B15161FieldSpecified As Boolean

    Private q065B15162Field As Decimal

    Private q065B15162FieldSpecified As Boolean

    Private q065B15163Field As Decimal

    Private q065B15163FieldSpecified As Boolean

    Private q065B15171Field As Long

    Private q065B15171FieldSpecified As Boolean

    Private q065B15172Field As Decimal

    Private q065B15172FieldSpecified As Boolean

    Private q065B15173Field As Decimal

    Private q065B15173FieldSpecified As Boolean

    Private q065B15181Field As Long

    Private q065B15181FieldSpecified As Boolean

    Private q065B15182Field As Decimal

    Private q065B15182FieldSpecified As Boolean

    Private q065B15183Field As Decimal

    Private q065B15183FieldSpecified As Boolean

    Private q065B15191Field As Long

    Private q065B15191FieldSpecified As Boolean

    Private q065B15192Field As Decimal

    Private q065B15192FieldSpecified As Boolean

    Private q065B15193Field As Decimal

    Private q065B15193FieldSpecified As Boolean

    Private q065B15201Field As Long

    Private q065B15201FieldSpecified As Boolean

    Private q065B15202Field As Decimal

    Private q065B15202FieldSpecified As Boolean

    Private q065B15203Field As Decimal

    Private q065B15203FieldSpecified As Boolean

    Private q065B15211Field As Long

    Private q065B15211FieldSpecified As Boolean

    Private q065B15212Field As Decimal

    Private q065B15212FieldSpecified As Boolean

    Private q065B15213Field As Decimal

    Private q065B15213FieldSpecified As Boolean

    Private q065B15221Field As Long

    Private q065B15221FieldSpecified As Boolean

    Private q065B15222Field As Decimal

    Private q065B15222FieldSpecified As Boolean

    Private q065B15223Field As Decimal

    Private q065B15223FieldSpecified As Boolean

    Private q065B15231Field As Long

    Private q065B15231FieldSpecified As Boolean

    Private q065B15232Field As Decimal

    Private q065B15232FieldSpecified As Boolean

    Private q065B15233Field As Decimal

    Private q065B15233FieldSpecified As Boolean

    Private q065B15241Field As Long

    Private q065B15241FieldSpecified As Boolean

    Private q065B15242Field As Decimal

    Private q065B15242FieldSpecified As Boolean

    Private q065B15243Field As Decimal

    Private q065B15243FieldSpecified As Boolean

    ''' <summary>
    ''' Row 25, 6 × 24 = 144 declarations in.
    ''' </summary>
    Private q065B15251Field As Long

    Private q065B15251FieldSpecified As Boolean

    Private q065B15252Field As Decimal

    Private q065B15252FieldSpecified As Boolean

    Private q065B15253Field As Decimal

    Private q065B15253FieldSpecified As Boolean

    Private q065B15261Field As Long

    Private q065B15261FieldSpecified As Boolean

    Private q065B15262Field As Decimal

    Private q065B15262FieldSpecified As Boolean

    Private q065B15263Field As Decimal

    Private q065B15263FieldSpecified As Boolean

    Private q065B15271Field As Long

    Private q065B15271FieldSpecified As Boolean

    Private q065B15272Field As Decimal

    Private q065B15272FieldSpecified As Boolean

    Private q065B15273Field As Decimal

    Private q065B15273FieldSpecified As Boolean

    Private q065B15281Field As Long

    Private q065B15281FieldSpecified As Boolean

    Private q065B15282Field As Decimal

    Private q065B15282FieldSpecified As Boolean

    Private q065B15283Field As Decimal

    Private q065B15283FieldSpecified As Boolean

    Private q065B15291Field As Long

    Private q065B15291FieldSpecified As Boolean

    Private q065B15292Field As Decimal

    Private q065B15292FieldSpecified As Boolean

    Private q065B15293Field As Decimal

    Private q065B15293FieldSpecified As Boolean

    Private q065B15301Field As Long

    Private q065B15301FieldSpecified As Boolean

    Private q065B15302Field As Decimal

    Private q065B15302FieldSpecified As Boolean

    Private q065B15303Field As Decimal

    Private q065B15303FieldSpecified As Boolean

    Private q065B15311Field As Long

    Private q065B15311FieldSpecified As Boolean

    Private q065B15312Field As Decimal

    Private q065B15312FieldSpecified As Boolean

    Private q065B15313Field As Decimal

    Private q065B15313FieldSpecified As Boolean

    Private q065B15321Field As Long

    Private q065B15321FieldSpecified As Boolean

    Private q065B15322Field As Decimal

    Private q065B15322FieldSpecified As Boolean

    Private q065B15323Field As Decimal

    Private q065B15323FieldSpecified As Boolean

    Private q065B15331Field As Long

    Private q065B15331FieldSpecified As Boolean

    Private q065B15332Field As Decimal

    Private q065B15332FieldSpecified As Boolean

    Private q065B15333Field As Decimal

    Private q065B15333FieldSpecified As Boolean

    Private q065B15341Field As Long

    Private q065B15341FieldSpecified As Boolean

    Private q065B15342Field As Decimal

    Private q065B15342FieldSpecified As Boolean

    Private q065B15343Field As Decimal

    Private q065B15343FieldSpecified As Boolean

    Private q065B15351Field As Long

    Private q065B15351FieldSpecified As Boolean

    Private q065B15352Field As Decimal

    Private q065B15352FieldSpecified As Boolean

    Private q065B15353Field As Decimal

    Private q065B15353FieldSpecified As Boolean

    Private q065B15361Field As Long

    Private q065B15361FieldSpecified As Boolean

    Private q065B15362Field As Decimal

    Private q065B15362FieldSpecified As Boolean

    Private q065B15363Field As Decimal

    Private q065B15363FieldSpecified As Boolean

    ''' <summary>
    ''' Row 37 is the last row, 6 × 36 = 216 declarations in: 37 Long values and 74 Decimals, 111 in
    ''' all.
    ''' </summary>
    Private q065B15371Field As Long

    Private q065B15371FieldSpecified As Boolean

    Private q065B15372Field As Decimal

    Private q065B15372FieldSpecified As Boolean

    Private q065B15373Field As Decimal

    ''' <summary>
    ''' Final flag of q065B15; the fields after it are single values, not rows.
    ''' </summary>
    Private q065B15373FieldSpecified As Boolean

    ''' <summary>
    ''' These four, and q067B1651Field after them, are lone Decimal fields with the usual
    ''' value-and-flag pairing.
    ''' </summary>
    Private q066B1601Field As Decimal

    ''' <summary>
    ''' Flag for q066B1601Field. These four values are numbered 1601 to 1604 with no row or column
    ''' split.
    ''' </summary>
    Private q066B1601FieldSpecified As Boolean

    Private q066B1602Field As Decimal

    Private q066B1602FieldSpecified As Boolean

    Private q066B1603Field As Decimal

    Private q066B1603FieldSpecified As Boolean

    ''' <summary>
    ''' q066B1604Field is the last of the q066 group.
    ''' </summary>
    Private q066B1604Field As Decimal

    Private q066B1604FieldSpecified As Boolean

    ''' <summary>
    ''' q067B1651Field is a single Decimal declared before the q067 row list; it is a separate
    ''' field, not one of that list's rows.
    ''' </summary>
    Private q067B1651Field As Decimal

    Private q067B1651FieldSpecified As Boolean

    ''' <summary>
    ''' Row lists are arrays with no flag, so Nothing and a zero-length array are distinct. Adding a
    ''' row means building a bigger array: ReDim Preserve from 3 to 4 elements copies the three
    ''' existing rows into a new array.
    ''' </summary>
    Private q067listaField() As AnexoBTypeQ067linha

    ''' <summary>
    ''' Each row in this block has nine Decimal fields, ending 1 to 9, for rows 01 to 06.
    ''' </summary>
    Private q068B20011Field As Decimal

    ''' <summary>
    ''' Flag for q068B20011Field. Names read as the prefix q068B20, a two-digit row from 01 to 06
    ''' and a one-digit column from 1 to 9; no column reaches two digits, so no name in this block
    ''' splits two ways.
    ''' </summary>
    Private q068B20011FieldSpecified As Boolean

    Private q068B20012Field As Decimal

    Private q068B20012FieldSpecified As Boolean

    Private q068B20013Field As Decimal

    Private q068B20013FieldSpecified As Boolean

    Private q068B20014Field As Decimal

    Private q068B20014FieldSpecified As Boolean

    Private q068B20015Field As Decimal

    Private q068B20015FieldSpecified As Boolean

    Private q068B20016Field As Decimal

    Private q068B20016FieldSpecified As Boolean

    Private q068B20017Field As Decimal

    Private q068B20017FieldSpecified As Boolean

    Private q068B20018Field As Decimal

    Private q068B20018FieldSpecified As Boolean

    ''' <summary>
    ''' q068B20019Field is row 01, column 9, the end of the row; each row spans eighteen
    ''' declarations.
    ''' </summary>
    Private q068B20019Field As Decimal

    Private q068B20019FieldSpecified As Boolean

    ''' <summary>
    ''' Row 02 begins eighteen declarations after row 01.
    ''' </summary>
    Private q068B20021Field As Decimal

    Private q068B20021FieldSpecified As Boolean

    Private q068B20022Field As Decimal

    Private q068B20022FieldSpecified As Boolean

    Private q068B20023Field As Decimal

    Private q068B20023FieldSpecified As Boolean

    Private q068B20024Field As Decimal

    Private q068B20024FieldSpecified As Boolean

    Private q068B20025Field As Decimal

    Private q068B20025FieldSpecified As Boolean

    Private q068B20026Field As Decimal

    Private q068B20026FieldSpecified As Boolean

    Private q068B20027Field As Decimal

    Private q068B20027FieldSpecified As Boolean

    Private q068B20028Field As Decimal

    Private q068B20028FieldSpecified As Boolean

    Private q068B20029Field As Decimal

    Private q068B20029FieldSpecified As Boolean

    Private q068B20031Field As Decimal

    Private q068B20031FieldSpecified As Boolean

    Private q068B20032Field As Decimal

    Private q068B20032FieldSpecified As Boolean

    Private q068B20033Field As Decimal

    Private q068B20033FieldSpecified As Boolean

    Private q068B20034Field As Decimal

    Private q068B20034FieldSpecified As Boolean

    Private q068B20035Field As Decimal

    Private q068B20035FieldSpecified As Boolean

    Private q068B20036Field As Decimal

    Private q068B20036FieldSpecified As Boolean

    Private q068B20037Field As Decimal

    Private q068B20037FieldSpecified As Boolean

    Private q068B20038Field As Decimal

    Private q068B20038FieldSpecified As Boolean

    Private q068B20039Field As Decimal

    Private q068B20039FieldSpecified As Boolean

    Private q068B20041Field As Decimal

    Private q068B20041FieldSpecified As Boolean

    Private q068B20042Field As Decimal

    Private q068B20042FieldSpecified As Boolean

    Private q068B20043Field As Decimal

    Private q068B20043FieldSpecified As Boolean

    Private q068B20044Field As Decimal

    Private q068B20044FieldSpecified As Boolean

    Private q068B20045Field As Decimal

    Private q068B20045FieldSpecified As Boolean

    Private q068B20046Field As Decimal

    Private q068B20046FieldSpecified As Boolean

    Private q068B20047Field As Decimal

    Private q068B20047FieldSpecified As Boolean

    Private q068B20048Field As Decimal

    Private q068B20048FieldSpecified As Boolean

    Private q068B20049Field As Decimal

    Private q068B20049FieldSpecified As Boolean

    Private q068B20051Field As Decimal

    Private q068B20051FieldSpecified As Boolean

    Private q068B20052Field As Decimal

    Private q068B20052FieldSpecified As Boolean

    Private q068B20053Field As Decimal

    Private q068B20053FieldSpecified As Boolean

    Private q068B20054Field As Decimal

    Private q068B20054FieldSpecified As Boolean

    Private q068B20055Field As Decimal

    Private q068B20055FieldSpecified As Boolean

    Private q068B20056Field As Decimal

    Private q068B20056FieldSpecified As Boolean

    Private q068B20057Field As Decimal

    Private q068B20057FieldSpecified As Boolean

    Private q068B20058Field As Decimal

    Private q068B20058FieldSpecified As Boolean

    Private q068B20059Field As Decimal

    Private q068B20059FieldSpecified As Boolean

    ''' <summary>
    ''' Row 06 is the last row, 18 × 5 = 90 declarations in; the block holds 6 × 9 = 54 values.
    ''' </summary>
    Private q068B20061Field As Decimal

    Private q068B20061FieldSpecified As Boolean

    Private q068B20062Field As Decimal

    Private q068B20062FieldSpecified As Boolean

    Private q068B20063Field As Decimal

    Private q068B20063FieldSpecified As Boolean

    Private q068B20064Field As Decimal

    Private q068B20064FieldSpecified As Boolean

    Private q068B20065Field As Decimal

    Private q068B20065FieldSpecified As Boolean

    Private q068B20066Field As Decimal

    Private q068B20066FieldSpecified As Boolean

    Private q068B20067Field As Decimal

    Private q068B20067FieldSpecified As Boolean

    Private q068B20068Field As Decimal

    Private q068B20068FieldSpecified As Boolean

    Private q068B20069Field As Decimal

    ''' <summary>
    ''' Final flag of q068B20; the sub-parts that follow each begin with an indicator.
    ''' </summary>
    Private q068B20069FieldSpecified As Boolean

    ''' <summary>
    ''' Each numbered sub-part from here on starts with an indicator and its flag, followed by that
    ''' sub-part's own fields or list.
    ''' </summary>
    Private q0690691indicadorField As Boolean

    ''' <summary>
    ''' Flag for the q0690691 indicator. The six values under it, B2101 to B2106soma, carry their
    ''' own flags, and nothing in this class checks them against this indicator.
    ''' </summary>
    Private q0690691indicadorFieldSpecified As Boolean

    Private q0690691B2101Field As Decimal

    Private q0690691B2101FieldSpecified As Boolean

    Private q0690691B2102Field As Decimal

    Private q0690691B2102FieldSpecified As Boolean

    Private q0690691B2103Field As Decimal

    Private q0690691B2103FieldSpecified As Boolean

    Private q0690691B2104Field As Decimal

    Private q0690691B2104FieldSpecified As Boolean

    Private q0690691B2105Field As Decimal

    Private q0690691B2105FieldSpecified As Boolean

    ''' <summary>
    ''' B2106soma is stored like the other soma fields; nothing here computes it from B2101 to
    ''' B2105.
    ''' </summary>
    Private q0690691B2106somaField As Decimal

    Private q0690691B2106somaFieldSpecified As Boolean

    ''' <summary>
    ''' The q0690692 indicator; its only companion is the Boolean B210712 that follows.
    ''' </summary>
    Private q0690692indicadorField As Boolean

    Private q0690692indicadorFieldSpecified As Boolean

    ''' <summary>
    ''' This is a Boolean answer with its own flag. False with the flag True is an answer of no, and
    ''' False with the flag False is no answer at all.
    ''' </summary>
    Private q0690692B210712Field As Boolean

    ''' <summary>
    ''' Flag for B210712. Reading B210712 without this flag cannot tell a stated False from a field
    ''' that was never set.
    ''' </summary>
    Private q0690692B210712FieldSpecified As Boolean

    ''' <summary>
    ''' The q0690693 indicator, paired with the row list q0690693listaField below.
    ''' </summary>
    Private q0690693indicadorField As Boolean

    ''' <summary>
    ''' Flag for the q0690693 indicator; a True indicator with this flag False counts as absent even
    ''' if the list below has rows.
    ''' </summary>
    Private q0690693indicadorFieldSpecified As Boolean

    ''' <summary>
    ''' The indicator above and this list are set separately. An indicator of True next to a Nothing
    ''' list can be stored, so code that needs both to agree has to check them together.
    ''' </summary>
    Private q0690693listaField() As AnexoBTypeQ0690693linha

    ''' <summary>
    ''' The q0690694 indicator. Its row list below, like q0690693's, is set apart from the indicator
    ''' and may be Nothing.
    ''' </summary>
    Private q0690694indicadorField As Boolean

    Private q0690694indicadorFieldSpecified As Boolean

    ''' <summary>
    ''' Row list for q0690694, an array of AnexoBTypeQ0690694linha. A For Each over Nothing throws
    ''' NullReferenceException, while a zero-length array loops zero times, so test for Nothing
    ''' before walking it.
    ''' </summary>
    Private q0690694listaField() As AnexoBTypeQ0690694linha

    ''' <summary>
    ''' The q0690695 indicator heads the widest sub-part here: a flagged Boolean, six Strings, then
    ''' two more flagged Booleans.
    ''' </summary>
    Private q0690695indicadorField As Boolean

    Private q0690695indicadorFieldSpecified As Boolean

    ''' <summary>
    ''' B211212 is a Boolean answer with its own flag, laid out like B210712 above.
    ''' </summary>
    Private q0690695B211212Field As Boolean

    Private q0690695B211212FieldSpecified As Boolean

    ''' <summary>
    ''' String fields carry no flag. Nothing marks absence, and an empty string is a distinct value
    ''' that counts as present.
    ''' </summary>
    Private q0690695B21131Field As String

    ''' <summary>
    ''' B21132 is the second of six Strings numbered 1 to 6 (B21131 to B21136), each Nothing until
    ''' set.
    ''' </summary>
    Private q0690695B21132Field As String

    Private q0690695B21133Field As String

    Private q0690695B21134Field As String

    Private q0690695B21135Field As String

    ''' <summary>
    ''' B21136 is the last of the six Strings. In VB, = on Strings treats Nothing and "" as equal,
    ''' so Is Nothing is needed to tell an unset field from an empty one.
    ''' </summary>
    Private q0690695B21136Field As String

    ''' <summary>
    ''' B211412, a flagged Boolean after the Strings.
    ''' </summary>
    Private q0690695B211412Field As Boolean

    Private q0690695B211412FieldSpecified As Boolean

    ''' <summary>
    ''' B211512, the last flagged Boolean of the q0690695 sub-part.
    ''' </summary>
    Private q0690695B211512Field As Boolean

    Private q0690695B211512FieldSpecified As Boolean

    ''' <summary>
    ''' The q0690696 indicator; its row list follows.
    ''' </summary>
    Private q0690696indicadorField As Boolean

    Private q0690696indicadorFieldSpecified As Boolean

    ''' <summary>
    ''' Row list for q0690696. Reading Length on a Nothing array throws NullReferenceException, so a
    ''' row count taken here must treat Nothing as zero rows explicitly.
    ''' </summary>
    Private q0690696listaField() As AnexoBTypeQ0690696linha

    Private q0690697indicadorField As Boolean

    Private q0690697indicadorFieldSpecified As Boolean

    ''' <summary>
    ''' Row list for q0690697, an array of AnexoBTypeQ0690697linha, which may be Nothing whatever
    ''' its indicator says.
    ''' </summary>
    Private q0690697listaField() As AnexoBTypeQ0690697linha

    Private q0690698indicadorField As Boolean

    Private q0690698indicadorFieldSpecified As Boolean

    ''' <summary>
    ''' Row list for q0690698. Growing it with ReDim Preserve allocates a new array, so any other
    ''' variable still holding the old array does not see the added row.
    ''' </summary>
    Private q0690698listaField() As AnexoBTypeQ0690698linha

    Private q0690699indicadorField As Boolean

    Private q0690699indicadorFieldSpecified As Boolean

    ''' <summary>
    ''' Row list for q0690699, the last indicator-and-list pair before q06906910.
    ''' </summary>
    Private q0690699listaField() As AnexoBTypeQ0690699linha

    ''' <summary>
    ''' The q06906910 indicator; its sub-part mixes one Integer, two Decimals and four Strings.
    ''' </summary>
    Private q06906910indicadorField As Boolean

    Private q06906910indicadorFieldSpecified As Boolean

    ''' <summary>
    ''' This field is Integer while the two after it are Decimal, so a value larger than
    ''' 2,147,483,647 fits only the Decimal fields.
    ''' </summary>
    Private q06906910B2124Field As Integer

    ''' <summary>
    ''' Flag for the Integer B2124. Copying B2125 into it needs CInt, which throws OverflowException
    ''' at 2,147,483,648 and rounds 3.5 to 4.
    ''' </summary>
    Private q06906910B2124FieldSpecified As Boolean

    ''' <summary>
    ''' B2125, Decimal; it and B2126 accept fractional values that B2124 cannot hold.
    ''' </summary>
    Private q06906910B2125Field As Decimal

    Private q06906910B2125FieldSpecified As Boolean

    Private q06906910B2126Field As Decimal

    ''' <summary>
    ''' Flag for B2126, the last flagged field of this sub-part; the four Strings after it have no
    ''' flags.
    ''' </summary>
    Private q06906910B2126FieldSpecified As Boolean

    ''' <summary>
    ''' Four more flagless Strings follow the same rule: Nothing means absent.
    ''' </summary>
    Private q06906910B2127Field As String

    ''' <summary>
    ''' B2128, a String that stays Nothing until set.
    ''' </summary>
    Private q06906910B2128Field As String

    Private q06906910B2129Field As String

    ''' <summary>
    ''' B2130, the last String of the sub-part. Its Length is 0 only when set to "", and reading
    ''' Length while it is Nothing throws NullReferenceException.
    ''' </summary>
    Private q06906910B2130Field As String

    ''' <summary>
    ''' Each row here is one Long followed by four Decimals. The prefix runs from 3601 to 3717, so
    ''' the block carries on past q062AB36991Field into q062AB37001Field with the same layout.
    ''' </summary>
    Private q062AB36011Field As Long

    ''' <summary>
    ''' Flag for q062AB36011Field, a Long. Names read as the prefix q062AB, a four-digit row number
    ''' from 3601 to 3717 and a one-digit column from 1 to 5; column 1 is Long and columns 2 to 5
    ''' Decimal.
    ''' </summary>
    Private q062AB36011FieldSpecified As Boolean

    ''' <summary>
    ''' Row 3601, column 2, the first Decimal of the row.
    ''' </summary>
    Private q062AB36012Field As Decimal

    Private q062AB36012FieldSpecified As Boolean

    Private q062AB36013Field As Decimal

    Private q062AB36013FieldSpecified As Boolean

    Private q062AB36014Field As Decimal

    Private q062AB36014FieldSpecified As Boolean

    ''' <summary>
    ''' Row 3601, column 5, ends the row. Each row spans ten declarations, so row r starts 10 × (r −
    ''' 3601) after q062AB36011Field.
    ''' </summary>
    Private q062AB36015Field As Decimal

    Private q062AB36015FieldSpecified As Boolean

    ''' <summary>
    ''' Row 3602 begins ten declarations after row 3601.
    ''' </summary>
    Private q062AB36021Field As Long

    Private q062AB36021FieldSpecified As Boolean

    Private q062AB36022Field As Decimal

    Private q062AB36022FieldSpecified As Boolean

    Private q062AB36023Field As Decimal

    Private q062AB36023FieldSpecified As Boolean

    Private q062AB36024Field As Decimal

    Private q062AB36024FieldSpecified As Boolean

    Private q062AB36025Field As Decimal

    Private q062AB36025FieldSpecified As Boolean

    Private q062AB36031Field As Long

    Private q062AB36031FieldSpecified As Boolean

    Private q062AB36032Field As Decimal

    Private q062AB36032FieldSpecified As Boolean

    Private q062AB36033Field As Decimal

    Private q062AB36033FieldSpecified As Boolean

    Private q062AB36034Field As Decimal

    Private q062AB36034FieldSpecified As Boolean

    Private q062AB36035Field As Decimal

    Private q062AB36035FieldSpecified As Boolean

    Private q062AB36041Field As Long

    Private q062AB36041FieldSpecified As Boolean

    Private q062AB36042Field As Decimal

    Private q062AB36042FieldSpecified As Boolean

    Private q062AB36043Field As Decimal

    Private q062AB36043FieldSpecified As Boolean

    Private q062AB36044Field As Decimal

    Private q062AB36044FieldSpecified As Boolean

    Private q062AB36045Field As Decimal

    Private q062AB36045FieldSpecified As Boolean

    Private q062AB36051Field As Long

    Private q062AB36051FieldSpecified As Boolean

    Private q062AB36052Field As Decimal

    Private q062AB36052FieldSpecified As Boolean

    Private q062AB36053Field As Decimal

    Private q062AB36053FieldSpecified As Boolean

    Private q062AB36054Field As Decimal

    Private q062AB36054FieldSpecified As Boolean

    Private q062AB36055Field As Decimal

    Private q062AB36055FieldSpecified As Boolean

    ''' <summary>
    ''' Row 3606, 10 × 5 = 50 declarations in.
    ''' </summary>
    Private q062AB36061Field As Long

    Private q062AB36061FieldSpecified As Boolean

    Private q062AB36062Field As Decimal

    Private q062AB36062FieldSpecified As Boolean

    Private q062AB36063Field As Decimal

    Private q062AB36063FieldSpecified As Boolean

    Private q062AB36064Field As Decimal

    Private q062AB36064FieldSpecified As Boolean

    Private q062AB36065Field As Decimal

    Private q062AB36065FieldSpecified As Boolean

    Private q062AB36071Field As Long

    Private q062AB36071FieldSpecified As Boolean

    Private q062AB36072Field As Decimal

    Private q062AB36072FieldSpecified As Boolean

    Private q062AB36073Field As Decimal

    Private q062AB36073FieldSpecified As Boolean

    Private q062AB36074Field As Decimal

    Private q062AB36074FieldSpecified As Boolean

    Private q062AB36075Field As Decimal

    Private q062AB36075FieldSpecified As Boolean

    Private q062AB36081Field As Long

    Private q062AB36081FieldSpecified As Boolean

    Private q062AB36082Field As Decimal

    Private q062AB36082FieldSpecified As Boolean

    Private q062AB36083Field As Decimal

    Private q062AB36083FieldSpecified As Boolean

    Private q062AB36084Field As Decimal

    Private q062AB36084FieldSpecified As Boolean

    Private q062AB36085Field As Decimal

    Private q062AB36085FieldSpecified As Boolean

    Private q062AB36091Field As Long

    Private q062AB36091FieldSpecified As Boolean

    Private q062AB36092Field As Decimal

    Private q062AB36092FieldSpecified As Boolean

    Private q062AB36093Field As Decimal

    Private q062AB36093FieldSpecified As Boolean

    Private q062AB36094Field As Decimal

    Private q062AB36094FieldSpecified As Boolean

    Private q062AB36095Field As Decimal

    Private q062AB36095FieldSpecified As Boolean

    ''' <summary>
    ''' Row 3610, 10 × 9 = 90 declarations in.
    ''' </summary>
    Private q062AB36101Field As Long

    Private q062AB36101FieldSpecified As Boolean

    Private q062AB36102Field As Decimal

    Private q062AB36102FieldSpecified As Boolean

    Private q062AB36103Field As Decimal

    Private q062AB36103FieldSpecified As Boolean

    Private q062AB36104Field As Decimal

    Private q062AB36104FieldSpecified As Boolean

    Private q062AB36105Field As Decimal

    Private q062AB36105FieldSpecified As Boolean

    Private q062AB36111Field As Long

    Private q062AB36111FieldSpecified As Boolean

    Private q062AB36112Field As Decimal

    Private q062AB36112FieldSpecified As Boolean

    Private q062AB36113Field As Decimal

    Private q062AB36113FieldSpecified As Boolean

    Private q062AB36114Field As Decimal

    Private q062AB36114FieldSpecified As Boolean

    Private q062AB36115Field As Decimal

    Private q062AB36115FieldSpecified As Boolean

    Private q062AB36121Field As Long

    Private q062AB36121FieldSpecified As Boolean

    Private q062AB36122Field As Decimal

    Private q062AB36122FieldSpecified As Boolean

    Private q062AB36123Field As Decimal

    Private q062AB36123FieldSpecified As Boolean

    Private q062AB36124Field As Decimal

    Private q062AB36124FieldSpecified As Boolean

    Private q062AB36125Field As Decimal

    Private q062AB36125FieldSpecified As Boolean

    Private q062AB36131Field As Long

    Private q062AB36131FieldSpecified As Boolean

    Private q062AB36132Field As Decimal

    Private q062AB36132FieldSpecified As Boolean

    Private q062AB36133Field As Decimal

    Private q062AB36133FieldSpecified As Boolean

    Private q062AB36134Field As Decimal

    Private q062AB36134FieldSpecified As Boolean

    Private q062AB36135Field As Decimal

    Private q062AB36135FieldSpecified As Boolean

    Private q062AB36141Field As Long

    Private q062AB36141FieldSpecified As Boolean

    Private q062AB36142Field As Decimal

    Private q062AB36142FieldSpecified As Boolean

    Private q062AB36143Field As Decimal

    Private q062AB36143FieldSpecified As Boolean

    Private q062AB36144Field As Decimal

    Private q062AB36144FieldSpecified As Boolean

    Private q062AB36145Field As Decimal

    Private q062AB36145FieldSpecified As Boolean

    Private q062AB36151Field As Long

    Private q062AB36151FieldSpecified As Boolean

    Private q062AB36152Field As Decimal

    Private q062AB36152FieldSpecified As Boolean

    Private q062AB36153Field As Decimal

    Private q062AB36153FieldSpecified As Boolean

    Private q062AB36154Field As Decimal

    Private q062AB36154FieldSpecified As Boolean

    Private q062AB36155Field As Decimal

    Private q062AB36155FieldSpecified As Boolean

    Private q062AB36161Field As Long

    Private q062AB36161FieldSpecified As Boolean

    Private q062AB36162Field As Decimal

    Private q062AB36162FieldSpecified As Boolean

    Private q062AB36163Field As Decimal

    Private q062AB36163FieldSpecified As Boolean

    Private q062AB36164Field As Decimal

    Private q062AB36164FieldSpecified As Boolean

    Private q062AB36165Field As Decimal

    Private q062AB36165FieldSpecified As Boolean

    Private q062AB36171Field As Long

    Private q062AB36171FieldSpecified As Boolean

    Private q062AB36172Field As Decimal

    Private q062AB36172FieldSpecified As Boolean

    Private q062AB36173Field As Decimal

    Private q062AB36173FieldSpecified As Boolean

    Private q062AB36174Field As Decimal

    Private q062AB36174FieldSpecified As Boolean

    Private q062AB36175Field As Decimal

    Private q062AB36175FieldSpecified As Boolean

    Private q062AB36181Field As Long

    Private q062AB36181FieldSpecified As Boolean

    Private q062AB36182Field As Decimal

    Private q062AB36182FieldSpecified As Boolean

    Private q062AB36183Field As Decimal

    Private q062AB36183FieldSpecified As Boolean

    Private q062AB36184Field As Decimal

    Private q062AB36184FieldSpecified As Boolean

    Private q062AB36185Field As Decimal

    Private q062AB36185FieldSpecified As Boolean

    Private q062AB36191Field As Long

    Private q062AB36191FieldSpecified As Boolean

    Private q062AB36192Field As Decimal

    Private q062AB36192FieldSpecified As Boolean

    Private q062AB36193Field As Decimal

    Private q062AB36193FieldSpecified As Boolean

    Private q062AB36194Field As Decimal

    Private q062AB36194FieldSpecified As Boolean

    Private q062AB36195Field As Decimal

    Private q062AB36195FieldSpecified As Boolean

    ''' <summary>
    ''' Row 3620, 10 × 19 = 190 declarations in.
    ''' </summary>
    Private q062AB36201Field As Long

    Private q062AB36201FieldSpecified As Boolean

    Private q062AB36202Field As Decimal

    Private q062AB36202FieldSpecified As Boolean

    Private q062AB36203Field As Decimal

    Private q062AB36203FieldSpecified As Boolean

    Private q062AB36204Field As Decimal

    Private q062AB36204FieldSpecified As Boolean

    Private q062AB36205Field As Decimal

    Private q062AB36205FieldSpecified As Boolean

    Private q062AB36211Field As Long

    Private q062AB36211FieldSpecified As Boolean

    Private q062AB36212Field As Decimal

    Private q062AB36212FieldSpecified As Boolean

    Private q062AB36213Field As Decimal

    Private q062AB36213FieldSpecified As Boolean

    Private q062AB36214Field As Decimal

    Private q062AB36214FieldSpecified As Boolean

    Private q062AB36215Field As Decimal

    Private q062AB36215FieldSpecified As Boolean

    Private q062AB36221Field As Long

    Private q062AB36221FieldSpecified As Boolean

    Private q062AB36222Field As Decimal

    Private q062AB36222FieldSpecified As Boolean

    Private q062AB36223Field As Decimal

    Private q062AB36223FieldSpecified As Boolean

    Private q062AB36224Field As Decimal

    Private q062AB36224FieldSpecified As Boolean

    Private q062AB36225Field As Decimal

    Private q062AB36225FieldSpecified As Boolean

    Private q062AB36231Field As Long

    Private q062AB36231FieldSpecified As Boolean

    Private q062AB36232Field As Decimal

    Private q062AB36232FieldSpecified As Boolean

    Private q062AB36233Field As Decimal

    Private q062AB36233FieldSpecified As Boolean

    Private q062AB36234Field As Decimal

    Private q062AB36234FieldSpecified As Boolean

    Private q062AB36235Field As Decimal

    Private q062AB36235FieldSpecified As Boolean

    Private q062AB36241Field As Long

    Private q062AB36241FieldSpecified As Boolean

    Private q062AB36242Field As Decimal

    Private q062AB36242FieldSpecified As Boolean

    Private q062AB36243Field As Decimal

    Private q062AB36243FieldSpecified As Boolean

    Private q062AB36244Field As Decimal

    Private q062AB36244FieldSpecified As Boolean

    Private q062AB36245Field As Decimal

    Private q062AB36245FieldSpecified As Boolean

    Private q062AB36251Field As Long

    Private q062AB36251FieldSpecified As Boolean

    Private q062AB36252Field As Decimal

    Private q062AB36252FieldSpecified As Boolean

    Private q062AB36253Field As Decimal

    Private q062AB36253FieldSpecified As Boolean

    Private q062AB36254Field As Decimal

    Private q062AB36254FieldSpecified As Boolean

    Private q062AB36255Field As Decimal

    Private q062AB36255FieldSpecified As Boolean

    Private q062AB36261Field As Long

    Private q062AB36261FieldSpecified As Boolean

    Private q062AB36262Field As Decimal

    Private q062AB36262FieldSpecified As Boolean

    Private q062AB36263Field As Decimal

    Private q062AB36263FieldSpecified As Boolean

    Private q062AB36264Field As Decimal

    Private q062AB36264FieldSpecified As Boolean

    Private q062AB36265Field As Decimal

    Private q062AB36265FieldSpecified As Boolean

    Private q062AB36271Field As Long

    Private q062AB36271FieldSpecified As Boolean

    Private q062AB36272Field As Decimal

    Private q062AB36272FieldSpecified As Boolean

    Private q062AB36273Field As Decimal

    Private q062AB36273FieldSpecified As Boolean

    Private q062AB36274Field As Decimal

    Private q062AB36274FieldSpecified As Boolean

    Private q062AB36275Field As Decimal

    Private q062AB36275FieldSpecified As Boolean

    Private q062AB36281Field As Long

    Private q062AB36281FieldSpecified As Boolean

    Private q062AB36282Field As Decimal

    Private q062AB36282FieldSpecified As Boolean

    Private q062AB36283Field As Decimal

    Private q062AB36283FieldSpecified As Boolean

    Private q062AB36284Field As Decimal

    Private q062AB36284FieldSpecified As Boolean

    Private q062AB36285Field As Decimal

    Private q062AB36285FieldSpecified As Boolean

    Private q062AB36291Field As Long

    Private q062AB36291FieldSpecified As Boolean

    Private q062AB36292Field As Decimal

    Private q062AB36292FieldSpecified As Boolean

    Private q062AB36293Field As Decimal

    Private q062AB36293FieldSpecified As Boolean

    Private q062AB36294Field As Decimal

    Private q062AB36294FieldSpecified As Boolean

    Private q062AB36295Field As Decimal

    Private q062AB36295FieldSpecified As Boolean

    ''' <summary>
    ''' Row 3630, 10 × 29 = 290 declarations in.
    ''' </summary>
    Private q062AB36301Field As Long

    Private q062AB36301FieldSpecified As Boolean

    Private q062AB36302Field As Decimal

    Private q062AB36302FieldSpecified As Boolean

    Private q062AB36303Field As Decimal

    Private q062AB36303FieldSpecified As Boolean

    Private q062AB36304Field As Decimal

    Private q062AB36304FieldSpecified As Boolean

    Private q062AB36305Field As Decimal

    Private q062AB36305FieldSpecified As Boolean

    Private q062AB36311Field As Long

    Private q062AB36311FieldSpecified As Boolean

    Private q062AB36312Field As Decimal

    Private q062AB36312FieldSpecified As Boolean

    Private q062AB36313Field As Decimal

    Private q062AB36313FieldSpecified As Boolean

    Private q062AB36314Field As Decimal

    Private q062AB36314FieldSpecified As Boolean

    Private q062AB36315Field As Decimal

    Private q062AB36315FieldSpecified As Boolean

    Private q062AB36321Field As Long

    Private q062AB36321FieldSpecified As Boolean

    Private q062AB36322Field As Decimal

    Private q062AB36322FieldSpecified As Boolean

    Private q062AB36323Field As Decimal

    Private q062AB36323FieldSpecified As Boolean

    Private q062AB36324Field As Decimal

    Private q062AB36324FieldSpecified As Boolean

    Private q062AB36325Field As Decimal

    Private q062AB36325FieldSpecified As Boolean

    Private q062AB36331Field As Long

    Private q062AB36331FieldSpecified As Boolean

    Private q062AB36332Field As Decimal

    Private q062AB36332FieldSpecified As Boolean

    Private q062AB36333Field As Decimal

    Private q062AB36333FieldSpecified As Boolean

    Private q062AB36334Field As Decimal

    Private q062AB36334FieldSpecified As Boolean

    Private q062AB36335Field As Decimal

    Private q062AB36335FieldSpecified As Boolean

    Private q062AB36341Field As Long

    Private q062AB36341FieldSpecified As Boolean

    Private q062AB36342Field As Decimal

    Private q062AB36342FieldSpecified As Boolean

    Private q062AB36343Field As Decimal

    Private q062AB36343FieldSpecified As Boolean

    Private q062AB36344Field As Decimal

    Private q062AB36344FieldSpecified As Boolean

    Private q062AB36345Field As Decimal

    Private q062AB36345FieldSpecified As Boolean

    Private q062AB36351Field As Long

    Private q062AB36351FieldSpecified As Boolean

    Private q062AB36352Field As Decimal

    Private q062AB36352FieldSpecified As Boolean

    Private q062AB36353Field As Decimal

    Private q062AB36353FieldSpecified As Boolean

    Private q062AB36354Field As Decimal

    Private q062AB36354FieldSpecified As Boolean

    Private q062AB36355Field As Decimal

    Private q062AB36355FieldSpecified As Boolean

    Private q062AB36361Field As Long

    Private q062AB36361FieldSpecified As Boolean

    Private q062AB36362Field As Decimal

    Private q062AB36362FieldSpecified As Boolean

    Private q062AB36363Field As Decimal

    Private q062AB36363FieldSpecified As Boolean

    Private q062AB36364Field As Decimal

    Private q062AB36364FieldSpecified As Boolean

    Private q062AB36365Field As Decimal

    Private q062AB36365FieldSpecified As Boolean

    Private q062AB36371Field As Long

    Private q062AB36371FieldSpecified As Boolean

    Private q062AB36372Field As Decimal

    Private q062AB36372FieldSpecified As Boolean

    Private q062AB36373Field As Decimal

    Private q062AB36373FieldSpecified As Boolean

    Private q062AB36374Field As Decimal

    Private q062AB36374FieldSpecified As Boolean

    Private q062AB36375Field As Decimal

    Private q062AB36375FieldSpecified As Boolean

    Private q062AB36381Field As Long

    Private q062AB36381FieldSpecified As Boolean

    Private q062AB36382Field As Decimal

    Private q062AB36382FieldSpecified As Boolean

    Private q062AB36383Field As Decimal

    Private q062AB36383FieldSpecified As Boolean

    Private q062AB36384Field As Decimal

    Private q062AB36384FieldSpecified As Boolean

    Private q062AB36385Field As Decimal

    Private q062AB36385FieldSpecified As Boolean

    Private q062AB36391Field As Long

    Private q062AB36391FieldSpecified As Boolean

    Private q062AB36392Field As Decimal

    Private q062AB36392FieldSpecified As Boolean

    Private q062AB36393Field As Decimal

    Private q062AB36393FieldSpecified As Boolean

    Private q062AB36394Field As Decimal

    Private q062AB36394FieldSpecified As Boolean

    Private q062AB36395Field As Decimal

    Private q062AB36395FieldSpecified As Boolean

    ''' <summary>
    ''' Row 3640, 10 × 39 = 390 declarations in.
    ''' </summary>
    Private q062AB36401Field As Long

    Private q062AB36401FieldSpecified As Boolean

    Private q062AB36402Field As Decimal

    Private q062AB36402FieldSpecified As Boolean

    Private q062AB36403Field As Decimal

    Private q062AB36403FieldSpecified As Boolean

    Private q062AB36404Field As Decimal

    Private q062AB36404FieldSpecified As Boolean

    Private q062AB36405Field As Decimal

    Private q062AB36405FieldSpecified As Boolean

    Private q062AB36411Field As Long

    Private q062AB36411FieldSpecified As Boolean

    Private q062AB36412Field As Decimal

    Private q062AB36412FieldSpecified As Boolean

    Private q062AB36413Field As Decimal

    Private q062AB36413FieldSpecified As Boolean

    Private q062AB36414Field As Decimal

    Private q062AB36414FieldSpecified As Boolean

    Private q062AB36415Field As Decimal

    Private q062AB36415FieldSpecified As Boolean

    Private q062AB36421Field As Long

    Private q062AB36421FieldSpecified As Boolean

    Private q062AB36422Field As Decimal

    Private q062AB36422FieldSpecified As Boolean

    Private q062AB36423Field As Decimal

    Private q062AB36423FieldSpecified As Boolean

    Private q062AB36424Field As Decimal

    Private q062AB36424FieldSpecified As Boolean

    Private q062AB36425Field As Decimal

    Private q062AB36425FieldSpecified As Boolean

    Private q062AB36431Field As Long

    Private q062AB36431FieldSpecified As Boolean

    Private q062AB36432Field As Decimal

    Private q062AB36432FieldSpecified As Boolean

    Private q062AB36433Field As Decimal

    Private q062AB36433FieldSpecified As Boolean

    Private q062AB36434Field As Decimal

    Private q062AB36434FieldSpecified As Boolean

    Private q062AB36435Field As Decimal

    Private q062AB36435FieldSpecified As Boolean

    Private q062AB36441Field As Long

    Private q062AB36441FieldSpecified As Boolean

    Private q062AB36442Field As Decimal

    Private q062AB36442FieldSpecified As Boolean

    Private q062AB36443Field As Decimal

    Private q062AB36443FieldSpecified As Boolean

    Private q062AB36444Field As Decimal

    Private q062AB36444FieldSpecified As Boolean

    Private q062AB36445Field As Decimal

    Private q062AB36445FieldSpecified As Boolean

    Private q062AB36451Field As Long

    Private q062AB36451FieldSpecified As Boolean

    Private q062AB36452Field As Decimal

    Private q062AB36452FieldSpecified As Boolean

    Private q062AB36453Field As Decimal

    Private q062AB36453FieldSpecified As Boolean

    Private q062AB36454Field As Decimal

    Private q062AB36454FieldSpecified As Boolean

    Private q062AB36455Field As Decimal

    Private q062AB36455FieldSpecified As Boolean

    Private q062AB36461Field As Long

    Private q062AB36461FieldSpecified As Boolean

    Private q062AB36462Field As Decimal

    Private q062AB36462FieldSpecified As Boolean

    Private q062AB36463Field As Decimal

    Private q062AB36463FieldSpecified As Boolean

    Private q062AB36464Field As Decimal

    Private q062AB36464FieldSpecified As Boolean

    Private q062AB36465Field As Decimal

    Private q062AB36465FieldSpecified As Boolean

    Private q062AB36471Field As Long

    Private q062AB36471FieldSpecified As Boolean

    Private q062AB36472Field As Decimal

    Private q062AB36472FieldSpecified As Boolean

    Private q062AB36473Field As Decimal

    Private q062AB36473FieldSpecified As Boolean

    Private q062AB36474Field As Decimal

    Private q062AB36474FieldSpecified As Boolean

    Private q062AB36475Field As Decimal

    Private q062AB36475FieldSpecified As Boolean

    Private q062AB36481Field As Long

    Private q062AB36481FieldSpecified As Boolean

    Private q062AB36482Field As Decimal

    Private q062AB36482FieldSpecified As Boolean

    Private q062AB36483Field As Decimal

    Private q062AB36483FieldSpecified As Boolean

    Private q062AB36484Field As Decimal

    Private q062AB36484FieldSpecified As Boolean

    Private q062AB36485Field As Decimal

    Private q062AB36485FieldSpecified As Boolean

    Private q062AB36491Field As Long

    Private q062AB36491FieldSpecified As Boolean

    Private q062AB36492Field As Decimal

    Private q062AB36492FieldSpecified As Boolean

    Private q062AB36493Field As Decimal

    Private q062AB36493FieldSpecified As Boolean

    Private q062AB36494Field As Decimal

    Private q062AB36494FieldSpecified As Boolean

    Private q062AB36495Field As Decimal

    Private q062AB36495FieldSpecified As Boolean

    ''' <summary>
    ''' Row 3650 begins 10 × 49 = 490 declarations into the block.
    ''' </summary>
    Private q062AB36501Field As Long

    Private q062AB36501FieldSpecified As Boolean

    Private q062AB36502Field As Decimal

    Private q062AB36502FieldSpecified As Boolean

    Private q062AB36503Field As Decimal

    Private q062AB36503FieldSpecified As Boolean

    Private q062AB36504Field As Decimal

    Private q062AB36504FieldSpecified As Boolean

    Private q062AB36505Field As Decimal

    Private q062AB36505FieldSpecified As Boolean

    Private q062AB36511Field As Long

    Private q062AB36511FieldSpecified As Boolean

    Private q062AB36512Field As Decimal

    Private q062AB36512FieldSpecified As Boolean

    Private q062AB36513Field As Decimal

    Private q062AB36513FieldSpecified As Boolean

    Private q062AB36514Field As Decimal

    Private q062AB36514FieldSpecified As Boolean

    Private q062AB36515Field As Decimal

    Private q062AB36515FieldSpecified As Boolean

    Private q062AB36521Field As Long

    Private q062AB36521FieldSpecified As Boolean

    Private q062AB36522Field As Decimal

    Private q062AB36522FieldSpecified As Boolean

    Private q062AB36523Field As Decimal

    Private q062AB36523FieldSpecified As Boolean

    Private q062AB36524Field As Decimal

    Private q062AB36524FieldSpecified As Boolean

    Private q062AB36525Field As Decimal

    Private q062AB36525FieldSpecified As Boolean

    Private q062AB36531Field As Long

    Private q062AB36531FieldSpecified As Boolean

    Private q062AB36532Field As Decimal

    Private q062AB36532FieldSpecified As Boolean

    Private q062AB36533Field As Decimal

    Private q062AB36533FieldSpecified As Boolean

    Private q062AB36534Field As Decimal

    Private q062AB36534FieldSpecified As Boolean

    Private q062AB36535Field As Decimal

    Private q062AB36535FieldSpecified As Boolean

    Private q062AB36541Field As Long

    Private q062AB36541FieldSpecified As Boolean

    Private q062AB36542Field As Decimal

    Private q062AB36542FieldSpecified As Boolean

    Private q062AB36543Field As Decimal

    Private q062AB36543FieldSpecified As Boolean

    Private q062AB36544Field As Decimal

    Private q062AB36544FieldSpecified As Boolean

    Private q062AB36545Field As Decimal

    Private q062AB36545FieldSpecified As Boolean

    Private q062AB36551Field As Long

    Private q062AB36551FieldSpecified As Boolean

    Private q062AB36552Field As Decimal

    Private q062AB36552FieldSpecified As Boolean

    Private q062AB36553Field As Decimal

    Private q062AB36553FieldSpecified As Boolean

    Private q062AB36554Field As Decimal

    Private q062AB36554FieldSpecified As Boolean

    Private q062AB36555Field As Decimal

    Private q062AB36555FieldSpecified As Boolean

    Private q062AB36561Field As Long

    Private q062AB36561FieldSpecified As Boolean

    Private q062AB36562Field As Decimal

    Private q062AB36562FieldSpecified As Boolean

    Private q062AB36563Field As Decimal

    Private q062AB36563FieldSpecified As Boolean

    Private q062AB36564Field As Decimal

    Private q062AB36564FieldSpecified As Boolean

    Private q062AB36565Field As Decimal

    Private q062AB36565FieldSpecified As Boolean

    Private q062AB36571Field As Long

    Private q062AB36571FieldSpecified As Boolean

    Private q062AB36572Field As Decimal

    Private q062AB36572FieldSpecified As Boolean

    Private q062AB36573Field As Decimal

    Private q062AB36573FieldSpecified As Boolean

    Private q062AB36574Field As Decimal

    Private q062AB36574FieldSpecified As Boolean

    Private q062AB36575Field As Decimal

    Private q062AB36575FieldSpecified As Boolean

    Private q062AB36581Field As Long

    Private q062AB36581FieldSpecified As Boolean

    Private q062AB36582Field As Decimal

    Private q062AB36582FieldSpecified As Boolean

    Private q062AB36583Field As Decimal

    Private q062AB36583FieldSpecified As Boolean

    Private q062AB36584Field As Decimal

    Private q062AB36584FieldSpecified As Boolean

    Private q062AB36585Field As Decimal

    Private q062AB36585FieldSpecified As Boolean

    Private q062AB36591Field As Long

    Private q062AB36591FieldSpecified As Boolean

    Private q062AB36592Field As Decimal

    Private q062AB36592FieldSpecified As Boolean

    Private q062AB36593Field As Decimal

    Private q062AB36593FieldSpecified As Boolean

    Private q062AB36594Field As Decimal

    Private q062AB36594FieldSpecified As Boolean

    Private q062AB36595Field As Decimal

    Private q062AB36595FieldSpecified As Boolean

    ''' <summary>
    ''' Row 3660, 10 × 59 = 590 declarations in.
    ''' </summary>
    Private q062AB36601Field As Long

    Private q062AB36601FieldSpecified As Boolean

    Private q062AB36602Field As Decimal

    Private q062AB36602FieldSpecified As Boolean

    Private q062AB36603Field As Decimal

    Private q062AB36603FieldSpecified As Boolean

    Private q062AB36604Field As Decimal

    Private q062AB36604FieldSpecified As Boolean

    Private q062AB36605Field As Decimal

    Private q062AB36605FieldSpecified As Boolean

    Private q062AB36611Field As Long

    Private q062AB36611FieldSpecified As Boolean

    Private q062AB36612Field As Decimal

    Private q062AB36612FieldSpecified As Boolean

    Private q062AB36613Field As Decimal

    Private q062AB36613FieldSpecified As Boolean

    Private q062AB36614Field As Decimal

    Private q062AB36614FieldSpecified As Boolean

    Private q062AB36615Field As Decimal

    Private q062AB36615FieldSpecified As Boolean

    Private q062AB36621Field As Long

    Private q062AB36621FieldSpecified As Boolean

    Private q062AB36622Field As Decimal

    Private q062AB36622FieldSpecified As Boolean

    Private q062AB36623Field As Decimal

    Private q062AB36623FieldSpecified As Boolean

    Private q062AB36624Field As Decimal

    Private q062AB36624FieldSpecified As Boolean

    Private q062AB36625Field As Decimal

    Private q062AB36625FieldSpecified As Boolean

    Private q062AB36631Field As Long

    Private q062AB36631FieldSpecified As Boolean

    Private q062AB36632Field As Decimal

    Private q062AB36632FieldSpecified As Boolean

    Private q062AB36633Field As Decimal

    Private q062AB36633FieldSpecified As Boolean

    Private q062AB36634Field As Decimal

    Private q062AB36634FieldSpecified As Boolean

    Private q062AB36635Field As Decimal

    Private q062AB36635FieldSpecified As Boolean

    Private q062AB36641Field As Long

    Private q062AB36641FieldSpecified As Boolean

    Private q062AB36642Field As Decimal

    Private q062AB36642FieldSpecified As Boolean

    Private q062AB36643Field As Decimal

    Private q062AB36643FieldSpecified As Boolean

    Private q062AB36644Field As Decimal

    Private q062AB36644FieldSpecified As Boolean

    Private q062AB36645Field As Decimal

    Private q062AB36645FieldSpecified As Boolean

    Private q062AB36651Field As Long

    Private q062AB36651FieldSpecified As Boolean

    Private q062AB36652Field As Decimal

    Private q062AB36652FieldSpecified As Boolean

    Private q062AB36653Field As Decimal

    Private q062AB36653FieldSpecified As Boolean

    Private q062AB36654Field As Decimal

    Private q062AB36654FieldSpecified As Boolean

    Private q062AB36655Field As Decimal

    Private q062AB36655FieldSpecified As Boolean

    Private q062AB36661Field As Long

    Private q062AB36661FieldSpecified As Boolean

    Private q062AB36662Field As Decimal

    Private q062AB36662FieldSpecified As Boolean

    Private q062AB36663Field As Decimal

    Private q062AB36663FieldSpecified As Boolean

    Private q062AB36664Field As Decimal

    Private q062AB36664FieldSpecified As Boolean

    Private q062AB36665Field As Decimal

    Private q062AB36665FieldSpecified As Boolean

    Private q062AB36671Field As Long

    Private q062AB36671FieldSpecified As Boolean

    Private q062AB36672Field As Decimal

    Private q062AB36672FieldSpecified As Boolean

    Private q062AB36673Field As Decimal

    Private q062AB36673FieldSpecified As Boolean

    Private q062AB36674Field As Decimal

    Private q062AB36674FieldSpecified As Boolean

    Private q062AB36675Field As Decimal

    Private q062AB36675FieldSpecified As Boolean

    Private q062AB36681Field As Long

    Private q062AB36681FieldSpecified As Boolean

    Private q062AB36682Field As Decimal

    Private q062AB36682FieldSpecified As Boolean

    Private q062AB36683Field As Decimal

    Private q062AB36683FieldSpecified As Boolean

    Private q062AB36684Field As Decimal

    Private q062AB36684FieldSpecified As Boolean

    Private q062AB36685Field As Decimal

    Private q062AB36685FieldSpecified As Boolean

    Private q062AB36691Field As Long

    Private q062AB36691FieldSpecified As Boolean

    Private q062AB36692Field As Decimal

    Private q062AB36692FieldSpecified As Boolean

    Private q062AB36693Field As Decimal

    Private q062AB36693FieldSpecified As Boolean

    Private q062AB36694Field As Decimal

    Private q062AB36694FieldSpecified As Boolean

    Private q062AB36695Field As Decimal

    Private q062AB36695FieldSpecified As Boolean

    Private q062AB36701Field As Long

    Private q062AB36701FieldSpecified As Boolean

    Private q062AB36702Field As Decimal

    Private q062AB36702FieldSpecified As Boolean

    Private q062AB36703Field As Decimal

    Private q062AB36703FieldSpecified As Boolean

    Private q062AB36704Field As Decimal

    Private q062AB36704FieldSpecified As Boolean

    Private q062AB36705Field As Decimal

    Private q062AB36705FieldSpecified As Boolean

    Private q062AB36711Field As Long

    Private q062AB36711FieldSpecified As Boolean

    Private q062AB36712Field As Decimal

    Private q062AB36712FieldSpecified As Boolean

    Private q062AB36713Field As Decimal

    Private q062AB36713FieldSpecified As Boolean

    Private q062AB36714Field As Decimal

    Private q062AB36714FieldSpecified As Boolean

    Private q062AB36715Field As Decimal

    Private q062AB36715FieldSpecified As Boolean

    Private q062AB36721Field As Long

    Private q062AB36721FieldSpecified As Boolean

    Private q062AB36722Field As Decimal

    Private q062AB36722FieldSpecified As Boolean

    Private q062AB36723Field As Decimal

    Private q062AB36723FieldSpecified As Boolean

    Private q062AB36724Field As Decimal

    Private q062AB36724FieldSpecified As Boolean

    Private q062AB36725Field As Decimal

    Private q062AB36725FieldSpecified As Boolean

    Private q062AB36731Field As Long

    Private q062AB36731FieldSpecified As Boolean

    Private q062AB36732Field As Decimal

    Private q062AB36732FieldSpecified As Boolean

    Private q062AB36733Field As Decimal

    Private q062AB36733FieldSpecified As Boolean

    Private q062AB36734Field As Decimal

    Private q062AB36734FieldSpecified As Boolean

    Private q062AB36735Field As Decimal

    Private q062AB36735FieldSpecified As Boolean

    Private q062AB36741Field As Long

    Private q062AB36741FieldSpecified As Boolean

    Private q062AB36742Field As Decimal

    Private q062AB36742FieldSpecified As Boolean

    Private q062AB36743Field As Decimal

    Private q062AB36743FieldSpecified As Boolean

    Private q062AB36744Field As Decimal

    Private q062AB36744FieldSpecified As Boolean

    Private q062AB36745Field As Decimal

    Private q062AB36745FieldSpecified As Boolean

    Private q062AB36751Field As Long

    Private q062AB36751FieldSpecified As Boolean

    Private q062AB36752Field As Decimal

    Private q062AB36752FieldSpecified As Boolean

    Private q062AB36753Field As Decimal

    Private q062AB36753FieldSpecified As Boolean

    Private q062AB36754Field As Decimal

    Private q062AB36754FieldSpecified As Boolean

    Private q062AB36755Field As Decimal

    Private q062AB36755FieldSpecified As Boolean

    Private q062AB36761Field As Long

    Private q062AB36761FieldSpecified As Boolean

    Private q062AB36762Field As Decimal

    Private q062AB36762FieldSpecified As Boolean

    Private q062AB36763Field As Decimal

    Private q062AB36763FieldSpecified As Boolean

    Private q062AB36764Field As Decimal

    Private q062AB36764FieldSpecified As Boolean

    Private q062AB36765Field As Decimal

    Private q062AB36765FieldSpecified As Boolean

    Private q062AB36771Field As Long

    Private q062AB36771FieldSpecified As Boolean

    Private q062AB36772Field As Decimal

    Private q062AB36772FieldSpecified As Boolean

    Private q062AB36773Field As Decimal

    Private q062AB36773FieldSpecified As Boolean

    Private q062AB36774Field As Decimal

    Private q062AB36774FieldSpecified As Boolean

    Private q062AB36775Field As Decimal

    Private q062AB36775FieldSpecified As Boolean

    Private q062AB36781Field As Long

    Private q062AB36781FieldSpecified As Boolean

    Private q062AB36782Field As Decimal

    Private q062AB36782FieldSpecified As Boolean

    Private q062AB36783Field As Decimal

    Private q062AB36783FieldSpecified As Boolean

    Private q062AB36784Field As Decimal

    Private q062AB36784FieldSpecified As Boolean

    Private q062AB36785Field As Decimal

    Private q062AB36785FieldSpecified As Boolean

    Private q062AB36791Field As Long

    Private q062AB36791FieldSpecified As Boolean

    Private q062AB36792Field As Decimal

    Private q062AB36792FieldSpecified As Boolean

    Private q062AB36793Field As Decimal

    Private q062AB36793FieldSpecified As Boolean

    Private q062AB36794Field As Decimal

    Private q062AB36794FieldSpecified As Boolean

    Private q062AB36795Field As Decimal

    Private q062AB36795FieldSpecified As Boolean

    ''' <summary>
    ''' Row 3680, 10 × 79 = 790 declarations in.
    ''' </summary>
    Private q062AB36801Field As Long

    Private q062AB36801FieldSpecified As Boolean

    Private q062AB36802Field As Decimal

    Private q062AB36802FieldSpecified As Boolean

    Private q062AB36803Field As Decimal

    Private q062AB36803FieldSpecified As Boolean

    Private q062AB36804Field As Decimal

    Private q062AB36804FieldSpecified As Boolean

    Private q062AB36805Field As Decimal

    Private q062AB36805FieldSpecified As Boolean

    Private q062AB36811Field As Long

    Private q062AB36811FieldSpecified As Boolean

    Private q062AB36812Field As Decimal

    Private q062AB36812FieldSpecified As Boolean

    Private q062AB36813Field As Decimal

    Private q062AB36813FieldSpecified As Boolean

    Private q062AB36814Field As Decimal

    Private q062AB36814FieldSpecified As Boolean

    Private q062AB36815Field As Decimal

    Private q062AB36815FieldSpecified As Boolean

    Private q062AB36821Field As Long

    Private q062AB36821FieldSpecified As Boolean

    Private q062AB36822Field As Decimal

    Private q062AB36822FieldSpecified As Boolean

    Private q062AB36823Field As Decimal

    Private q062AB36823FieldSpecified As Boolean

    Private q062AB36824Field As Decimal

    Private q062AB36824FieldSpecified As Boolean

    Private q062AB36825Field As Decimal

    Private q062AB36825FieldSpecified As Boolean

    Private q062AB36831Field As Long

    Private q062AB36831FieldSpecified As Boolean

    Private q062AB36832Field As Decimal

    Private q062AB36832FieldSpecified As Boolean

    Private q062AB36833Field As Decimal

    Private q062AB36833FieldSpecified As Boolean

    Private q062AB36834Field As Decimal

    Private q062AB36834FieldSpecified As Boolean

    Private q062AB36835Field As Decimal

    Private q062AB36835FieldSpecified As Boolean

    Private q062AB36841Field As Long

    Private q062AB36841FieldSpecified As Boolean

    Private q062AB36842Field As Decimal

    Private q062AB36842FieldSpecified As Boolean

    Private q062AB36843Field As Decimal

    Private q062AB36843FieldSpecified As Boolean

    Private q062AB36844Field As Decimal

    Private q062AB36844FieldSpecified As Boolean

    Private q062AB36845Field As Decimal

    Private q062AB36845FieldSpecified As Boolean

    Private q062AB36851Field As Long

    Private q062AB36851FieldSpecified As Boolean

    Private q062AB36852Field As Decimal

    Private q062AB36852FieldSpecified As Boolean

    Private q062AB36853Field As Decimal

    Private q062AB36853FieldSpecified As Boolean

    Private q062AB36854Field As Decimal

    Private q062AB36854FieldSpecified As Boolean

    Private q062AB36855Field As Decimal

    Private q062AB36855FieldSpecified As Boolean

    Private q062AB36861Field As Long

    Private q062AB36861FieldSpecified As Boolean

    Private q062AB36862Field As Decimal

    Private q062AB36862FieldSpecified As Boolean

    Private q062AB36863Field As Decimal

    Private q062AB36863FieldSpecified As Boolean

    Private q062AB36864Field As Decimal

    Private q062AB36864FieldSpecified As Boolean

    Private q062AB36865Field As Decimal

    Private q062AB36865FieldSpecified As Boolean

    Private q062AB36871Field As Long

    Private q062AB36871FieldSpecified As Boolean

    Private q062AB36872Field As Decimal

    Private q062AB36872FieldSpecified As Boolean

    Private q062AB36873Field As Decimal

    Private q062AB36873FieldSpecified As Boolean

    Private q062AB36874Field As Decimal

    Private q062AB36874FieldSpecified As Boolean

    Private q062AB36875Field As Decimal

    Private q062AB36875FieldSpecified As Boolean

    Private q062AB36881Field As Long

    Private q062AB36881FieldSpecified As Boolean

    Private q062AB36882Field As Decimal

    Private q062AB36882FieldSpecified As Boolean

    Private q062AB36883Field As Decimal

    Private q062AB36883FieldSpecified As Boolean

    Private q062AB36884Field As Decimal

    Private q062AB36884FieldSpecified As Boolean

    Private q062AB36885Field As Decimal

    Private q062AB36885FieldSpecified As Boolean

    Private q062AB36891Field As Long

    Private q062AB36891FieldSpecified As Boolean

    Private q062AB36892Field As Decimal

    Private q062AB36892FieldSpecified As Boolean

    Private q062AB36893Field As Decimal

    Private q062AB36893FieldSpecified As Boolean

    Private q062AB36894Field As Decimal

    Private q062AB36894FieldSpecified As Boolean

    Private q062AB36895Field As Decimal

    Private q062AB36895FieldSpecified As Boolean

    Private q062AB36901Field As Long

    Private q062AB36901FieldSpecified As Boolean

    Private q062AB36902Field As Decimal

    Private q062AB36902FieldSpecified As Boolean

    Private q062AB36903Field As Decimal

    Private q062AB36903FieldSpecified As Boolean

    Private q062AB36904Field As Decimal

    Private q062AB36904FieldSpecified As Boolean

    Private q062AB36905Field As Decimal

    Private q062AB36905FieldSpecified As Boolean

    Private q062AB36911Field As Long

    Private q062AB36911FieldSpecified As Boolean

    Private q062AB36912Field As Decimal

    Private q062AB36912FieldSpecified As Boolean

    Private q062AB36913Field As Decimal

    Private q062AB36913FieldSpecified As Boolean

    Private q062AB36914Field As Decimal

    Private q062AB36914FieldSpecified As Boolean

    Private q062AB36915Field As Decimal

    Private q062AB36915FieldSpecified As Boolean

    Private q062AB36921Field As Long

    Private q062AB36921FieldSpecified As Boolean

    Private q062AB36922Field As Decimal

    Private q062AB36922FieldSpecified As Boolean

    Private q062AB36923Field As Decimal

    Private q062AB36923FieldSpecified As Boolean

    Private q062AB36924Field As Decimal

    Private q062AB36924FieldSpecified As Boolean

    Private q062AB36925Field As Decimal

    Private q062AB36925FieldSpecified As Boolean

    Private q062AB36931Field As Long

    Private q062AB36931FieldSpecified As Boolean

    Private q062AB36932Field As Decimal

    Private q062AB36932FieldSpecified As Boolean

    Private q062AB36933Field As Decimal

    Private q062AB36933FieldSpecified As Boolean

    Private q062AB36934Field As Decimal

    Private q062AB36934FieldSpecified As Boolean

    Private q062AB36935Field As Decimal

    Private q062AB36935FieldSpecified As Boolean

    Private q062AB36941Field As Long

    Private q062AB36941FieldSpecified As Boolean

    Private q062AB36942Field As Decimal

    Private q062AB36942FieldSpecified As Boolean

    Private q062AB36943Field As Decimal

    Private q062AB36943FieldSpecified As Boolean

    Private q062AB36944Field As Decimal

    Private q062AB36944FieldSpecified As Boolean

    Private q062AB36945Field As Decimal

    Private q062AB36945FieldSpecified As Boolean

    Private q062AB36951Field As Long

    Private q062AB36951FieldSpecified As Boolean

    Private q062AB36952Field As Decimal

    Private q062AB36952FieldSpecified As Boolean

    Private q062AB36953Field As Decimal

    Private q062AB36953FieldSpecified As Boolean

    Private q062AB36954Field As Decimal

    Private q062AB36954FieldSpecified As Boolean

    Private q062AB36955Field As Decimal

    Private q062AB36955FieldSpecified As Boolean

    Private q062AB36961Field As Long

    Private q062AB36961FieldSpecified As Boolean

    Private q062AB36962Field As Decimal

    Private q062AB36962FieldSpecified As Boolean

    Private q062AB36963Field As Decimal

    Private q062AB36963FieldSpecified As Boolean

    Private q062AB36964Field As Decimal

    Private q062AB36964FieldSpecified As Boolean

    Private q062AB36965Field As Decimal

    Private q062AB36965FieldSpecified As Boolean

    Private q062AB36971Field As Long

    Private q062AB36971FieldSpecified As Boolean

    Private q062AB36972Field As Decimal

    Private q062AB36972FieldSpecified As Boolean

    Private q062AB36973Field As Decimal

    Private q062AB36973FieldSpecified As Boolean

    Private q062AB36974Field As Decimal

    Private q062AB36974FieldSpecified As Boolean

    Private q062AB36975Field As Decimal

    Private q062AB36975FieldSpecified As Boolean

    Private q062AB36981Field As Long

    Private q062AB36981FieldSpecified As Boolean

    Private q062AB36982Field As Decimal

    Private q062AB36982FieldSpecified As Boolean

    Private q062AB36983Field As Decimal

    Private q062AB36983FieldSpecified As Boolean

    Private q062AB36984Field As Decimal

    Private q062AB36984FieldSpecified As Boolean

    Private q062AB36985Field As Decimal

    Private q062AB36985FieldSpecified As Boolean

    ''' <summary>
    ''' Row 3699, 980 declarations in, is the last row with a 36 prefix; the next name is
    ''' q062AB37001Field, row 3700.
    ''' </summary>
    Private q062AB36991Field As Long

    Private q062AB36991FieldSpecified As Boolean

    Private q062AB36992Field As Decimal

    Private q062AB36992FieldSpecified As Boolean

    Private q062AB36993Field As Decimal

    Private q062AB36993FieldSpecified As Boolean

    Private q062AB36994Field As Decimal

    Private q062AB36994FieldSpecified As Boolean

    Private q062AB36995Field As Decimal

    Private q062AB36995FieldSpecified As Boolean

    ''' <summary>
    ''' Row 3700, column 1. The numbering carries straight on and the stride formula still holds: 10
    ''' × 99 = 990 declarations in.
    ''' </summary>
    Private q062AB37001Field As Long

    Private q062AB37001FieldSpecified As Boolean

    Private q062AB37002Field As Decimal

    Private q062AB37002FieldSpecified As Boolean

    Private q062AB37003Field As Decimal

    Private q062AB37003FieldSpecified As Boolean

    Private q062AB37004Field As Decimal

    Private q062AB37004FieldSpecified As Boolean

    Private q062AB37005Field As Decimal

    Private q062AB37005FieldSpecified As Boolean

    Private q062AB37011Field As Long

    Private q062AB37011FieldSpecified As Boolean

    Private q062AB37012Field As Decimal

    Private q062AB37012FieldSpecified As Boolean

    Private q062AB37013Field As Decimal

    Private q062AB37013FieldSpecified As Boolean

    Private q062AB37014Field As Decimal

    Private q062AB37014FieldSpecified As Boolean

    Private q062AB37015Field As Decimal

    Private q062AB37015FieldSpecified As Boolean

    Private q062AB37021Field As Long

    Private q062AB37021FieldSpecified As Boolean

    Private q062AB37022Field As Decimal

    Private q062AB37022FieldSpecified As Boolean

    Private q062AB37023Field As Decimal

    Private q062AB37023FieldSpecified As Boolean

    Private q062AB37024Field As Decimal

    Private q062AB37024FieldSpecified As Boolean

    Private q062AB37025Field As Decimal

    Private q062AB37025FieldSpecified As Boolean

    Private q062AB37031Field As Long

    Private q062AB37031FieldSpecified As Boolean

    Private q062AB37032Field As Decimal

    Private q062AB37032FieldSpecified As Boolean

    Private q062AB37033Field As Decimal

    Private q062AB37033FieldSpecified As Boolean

    Private q062AB37034Field As Decimal

    Private q062AB37034FieldSpecified As Boolean

    Private q062AB37035Field As Decimal

    Private q062AB37035FieldSpecified As Boolean

    Private q062AB37041Field As Long

    Private q062AB37041FieldSpecified As Boolean

    Private q062AB37042Field As Decimal

    Private q062AB37042FieldSpecified As Boolean

    Private q062AB37043Field As Decimal

    Private q062AB37043FieldSpecified As Boolean

    Private q062AB37044Field As Decimal

    Private q062AB37044FieldSpecified As Boolean

    Private q062AB37045Field As Decimal

    Private q062AB37045FieldSpecified As Boolean

    Private q062AB37051Field As Long

    Private q062AB37051FieldSpecified As Boolean

    Private q062AB37052Field As Decimal

    Private q062AB37052FieldSpecified As Boolean

    Private q062AB37053Field As Decimal

    Private q062AB37053FieldSpecified As Boolean

    Private q062AB37054Field As Decimal

    Private q062AB37054FieldSpecified As Boolean

    Private q062AB37055Field As Decimal

    Private q062AB37055FieldSpecified As Boolean

    Private q062AB37061Field As Long

    Private q062AB37061FieldSpecified As Boolean

    Private q062AB37062Field As Decimal

    Private q062AB37062FieldSpecified As Boolean

    Private q062AB37063Field As Decimal

    Private q062AB37063FieldSpecified As Boolean

    Private q062AB37064Field As Decimal

    Private q062AB37064FieldSpecified As Boolean

    Private q062AB37065Field As Decimal

    Private q062AB37065FieldSpecified As Boolean

    Private q062AB37071Field As Long

    Private q062AB37071FieldSpecified As Boolean

    Private q062AB37072Field As Decimal

    Private q062AB37072FieldSpecified As Boolean

    Private q062AB37073Field As Decimal

    Private q062AB37073FieldSpecified As Boolean

    Private q062AB37074Field As Decimal

    Private q062AB37074FieldSpecified As Boolean

    Private q062AB37075Field As Decimal

    Private q062AB37075FieldSpecified As Boolean

    Private q062AB37081Field As Long

    Private q062AB37081FieldSpecified As Boolean

    Private q062AB37082Field As Decimal

    Private q062AB37082FieldSpecified As Boolean

    Private q062AB37083Field As Decimal

    Private q062AB37083FieldSpecified As Boolean

    Private q062AB37084Field As Decimal

    Private q062AB37084FieldSpecified As Boolean

    Private q062AB37085Field As Decimal

    Private q062AB37085FieldSpecified As Boolean

    Private q062AB37091Field As Long

    Private q062AB37091FieldSpecified As Boolean

    Private q062AB37092Field As Decimal

    Private q062AB37092FieldSpecified As Boolean

    Private q062AB37093Field As Decimal

    Private q062AB37093FieldSpecified As Boolean

    Private q062AB37094Field As Decimal

    Private q062AB37094FieldSpecified As Boolean

    Private q062AB37095Field As Decimal

    Private q062AB37095FieldSpecified As Boolean

    ''' <summary>
    ''' Row 3710, 10 × 109 = 1090 declarations in.
    ''' </summary>
    Private q062AB37101Field As Long

    Private q062AB37101FieldSpecified As Boolean

    Private q062AB37102Field As Decimal

    Private q062AB37102FieldSpecified As Boolean

    Private q062AB37103Field As Decimal

    Private q062AB37103FieldSpecified As Boolean

    Private q062AB37104Field As Decimal

    Private q062AB37104FieldSpecified As Boolean

    Private q062AB37105Field As Decimal

    Private q062AB37105FieldSpecified As Boolean

    Private q062AB37111Field As Long

    Private q062AB37111FieldSpecified As Boolean

    Private q062AB37112Field As Decimal

    Private q062AB37112FieldSpecified As Boolean

    Private q062AB37113Field As Decimal

    Private q062AB37113FieldSpecified As Boolean

    Private q062AB37114Field As Decimal

    Private q062AB37114FieldSpecified As Boolean

    Private q062AB37115Field As Decimal

    Private q062AB37115FieldSpecified As Boolean

    Private q062AB37121Field As Long

    Private q062AB37121FieldSpecified As Boolean

    Private q062AB37122Field As Decimal

    Private q062AB37122FieldSpecified As Boolean

    Private q062AB37123Field As Decimal

    Private q062AB37123FieldSpecified As Boolean

    Private q062AB37124Field As Decimal

    Private q062AB37124FieldSpecified As Boolean

    Private q062AB37125Field As Decimal

    Private q062AB37125FieldSpecified As Boolean

    Private q062AB37131Field As Long

    Private q062AB37131FieldSpecified As Boolean

    Private q062AB37132Field As Decimal

    Private q062AB37132FieldSpecified As Boolean

    Private q062AB37133Field As Decimal

    Private q062AB37133FieldSpecified As Boolean

    Private q062AB37134Field As Decimal

    Private q062AB37134FieldSpecified As Boolean

    Private q062AB37135Field As Decimal

    Private q062AB37135FieldSpecified As Boolean

    Private q062AB37141Field As Long

    Private q062AB37141FieldSpecified As Boolean

    Private q062AB37142Field As Decimal

    Private q062AB37142FieldSpecified As Boolean

    Private q062AB37143Field As Decimal

    Private q062AB37143FieldSpecified As Boolean

    Private q062AB37144Field As Decimal

    Private q062AB37144FieldSpecified As Boolean

    Private q062AB37145Field As Decimal

    Private q062AB37145FieldSpecified As Boolean

    Private q062AB37151Field As Long

    Private q062AB37151FieldSpecified As Boolean

    Private q062AB37152Field As Decimal

    Private q062AB37152FieldSpecified As Boolean

    Private q062AB37153Field As Decimal

    Private q062AB37153FieldSpecified As Boolean

    Private q062AB37154Field As Decimal

    Private q062AB37154FieldSpecified As Boolean

    Private q062AB37155Field As Decimal

    Private q062AB37155FieldSpecified As Boolean

    Private q062AB37161Field As Long

    Private q062AB37161FieldSpecified As Boolean

    Private q062AB37162Field As Decimal

    Private q062AB37162FieldSpecified As Boolean

    Private q062AB37163Field As Decimal

    Private q062AB37163FieldSpecified As Boolean

    Private q062AB37164Field As Decimal

    Private q062AB37164FieldSpecified As Boolean

    Private q062AB37165Field As Decimal

    Private q062AB37165FieldSpecified As Boolean

    ''' <summary>
    ''' Row 3717 is the last row, 1160 declarations in: 117 rows give 117 Long and 468 Decimal
    ''' values.
    ''' </summary>
    Private q062AB37171Field As Long

    Private q062AB37171FieldSpecified As Boolean

    Private q062AB37172Field As Decimal

    Private q062AB37172FieldSpecified As Boolean

    Private q062AB37173Field As Decimal

    Private q062AB37173FieldSpecified As Boolean

    Private q062AB37174Field As Decimal

    Private q062AB37174FieldSpecified As Boolean

    Private q062AB37175Field As Decimal

    ''' <summary>
    ''' Final flag of q062AB; the next block is nine Decimal columns wide.
    ''' </summary>
    Private q062AB37175FieldSpecified As Boolean

    ''' <summary>
    ''' Each row in this block has nine Decimal fields, for rows 01 to 32.
    ''' </summary>
    Private q063AB38011Field As Decimal

    ''' <summary>
    ''' Flag for q063AB38011Field. Names read as the prefix q063AB38, a two-digit row from 01 to 32
    ''' and a one-digit column from 1 to 9.
    ''' </summary>
    Private q063AB38011FieldSpecified As Boolean

    Private q063AB38012Field As Decimal

    Private q063AB38012FieldSpecified As Boolean

    Private q063AB38013Field As Decimal

    Private q063AB38013FieldSpecified As Boolean

    Private q063AB38014Field As Decimal

    Private q063AB38014FieldSpecified As Boolean

    Private q063AB38015Field As Decimal

    Private q063AB38015FieldSpecified As Boolean

    Private q063AB38016Field As Decimal

    Private q063AB38016FieldSpecified As Boolean

    Private q063AB38017Field As Decimal

    Private q063AB38017FieldSpecified As Boolean

    Private q063AB38018Field As Decimal

    Private q063AB38018FieldSpecified As Boolean

    ''' <summary>
    ''' q063AB38019Field is row 01, column 9; each row spans eighteen declarations.
    ''' </summary>
    Private q063AB38019Field As Decimal

    Private q063AB38019FieldSpecified As Boolean

    ''' <summary>
    ''' Row 02 begins eighteen declarations after row 01.
    ''' </summary>
    Private q063AB38021Field As Decimal

    Private q063AB38021FieldSpecified As Boolean

    Private q063AB38022Field As Decimal

    Private q063AB38022FieldSpecified As Boolean

    Private q063AB38023Field As Decimal

    Private q063AB38023FieldSpecified As Boolean

    Private q063AB38024Field As Decimal

    Private q063AB38024FieldSpecified As Boolean

    Private q063AB38025Field As Decimal

    Private q063AB38025FieldSpecified As Boolean

    Private q063AB38026Field As Decimal

    Private q063AB38026FieldSpecified As Boolean

    Private q063AB38027Field As Decimal

    Private q063AB38027FieldSpecified As Boolean

    Private q063AB38028Field As Decimal

    Private q063AB38028FieldSpecified As Boolean

    Private q063AB38029Field As Decimal

    Private q063AB38029FieldSpecified As Boolean

    Private q063AB38031Field As Decimal

    Private q063AB38031FieldSpecified As Boolean

    Private q063AB38032Field As Decimal

    Private q063AB38032FieldSpecified As Boolean

    Private q063AB38033Field As Decimal

    Private q063AB38033FieldSpecified As Boolean

    Private q063AB38034Field As Decimal

    Private q063AB38034FieldSpecified As Boolean

    Private q063AB38035Field As Decimal

    Private q063AB38035FieldSpecified As Boolean

    Private q063AB38036Field As Decimal

    Private q063AB38036FieldSpecified As Boolean

    Private q063AB38037Field As Decimal

    Private q063AB38037FieldSpecified As Boolean

    Private q063AB38038Field As Decimal

    Private q063AB38038FieldSpecified As Boolean

    Private q063AB38039Field As Decimal

    Private q063AB38039FieldSpecified As Boolean

    Private q063AB38041Field As Decimal

    Private q063AB38041FieldSpecified As Boolean

    Private q063AB38042Field As Decimal

    Private q063AB38042FieldSpecified As Boolean

    Private q063AB38043Field As Decimal

    Private q063AB38043FieldSpecified As Boolean

    Private q063AB38044Field As Decimal

    Private q063AB38044FieldSpecified As Boolean

    Private q063AB38045Field As Decimal

    Private q063AB38045FieldSpecified As Boolean

    Private q063AB38046Field As Decimal

    Private q063AB38046FieldSpecified As Boolean

    Private q063AB38047Field As Decimal

    Private q063AB38047FieldSpecified As Boolean

    Private q063AB38048Field As Decimal

    Private q063AB38048FieldSpecified As Boolean

    Private q063AB38049Field As Decimal

    Private q063AB38049FieldSpecified As Boolean

    ''' <summary>
    ''' Row 05, 18 × 4 = 72 declarations in.
    ''' </summary>
    Private q063AB38051Field As Decimal

    Private q063AB38051FieldSpecified As Boolean

    Private q063AB38052Field As Decimal

    Private q063AB38052FieldSpecified As Boolean

    Private q063AB38053Field As Decimal

    Private q063AB38053FieldSpecified As Boolean

    Private q063AB38054Field As Decimal

    Private q063AB38054FieldSpecified As Boolean

    Private q063AB38055Field As Decimal

    Private q063AB38055FieldSpecified As Boolean

    Private q063AB38056Field As Decimal

    Private q063AB38056FieldSpecified As Boolean

    Private q063AB38057Field As Decimal

    Private q063AB38057FieldSpecified As Boolean

    Private q063AB38058Field As Decimal

    Private q063AB38058FieldSpecified As Boolean

    Private q063AB38059Field As Decimal

    Private q063AB38059FieldSpecified As Boolean

    Private q063AB38061Field As Decimal

    Private q063AB38061FieldSpecified As Boolean

    Private q063AB38062Field As Decimal

    Private q063AB38062FieldSpecified As Boolean

    Private q063AB38063Field As Decimal

    Private q063AB38063FieldSpecified As Boolean

    Private q063AB38064Field As Decimal

    Private q063AB38064FieldSpecified As Boolean

    Private q063AB38065Field As Decimal

    Private q063AB38065FieldSpecified As Boolean

    Private q063AB38066Field As Decimal

    Private q063AB38066FieldSpecified As Boolean

    Private q063AB38067Field As Decimal

    Private q063AB38067FieldSpecified As Boolean

    Private q063AB38068Field As Decimal

    Private q063AB38068FieldSpecified As Boolean

    Private q063AB38069Field As Decimal

    Private q063AB38069FieldSpecified As Boolean

    Private q063AB38071Field As Decimal

    Private q063AB38071FieldSpecified As Boolean

    Private q063AB38072Field As Decimal

    Private q063AB38072FieldSpecified As Boolean

    Private q063AB38073Field As Decimal

    Private q063AB38073FieldSpecified As Boolean

    Private q063AB38074Field As Decimal

    Private q063AB38074FieldSpecified As Boolean

    Private q063AB38075Field As Decimal

    Private q063AB38075FieldSpecified As Boolean

    Private q063AB38076Field As Decimal

    Private q063AB38076FieldSpecified As Boolean

    Private q063AB38077Field As Decimal

    Private q063AB38077FieldSpecified As Boolean

    Private q063AB38078Field As Decimal

    Private q063AB38078FieldSpecified As Boolean

    Private q063AB38079Field As Decimal

    Private q063AB38079FieldSpecified As Boolean

    Private q063AB38081Field As Decimal

    Private q063AB38081FieldSpecified As Boolean

    Private q063AB38082Field As Decimal

    Private q063AB38082FieldSpecified As Boolean

    Private q063AB38083Field As Decimal

    Private q063AB38083FieldSpecified As Boolean

    Private q063AB38084Field As Decimal

    Private q063AB38084FieldSpecified As Boolean

    Private q063AB38085Field As Decimal

    Private q063AB38085FieldSpecified As Boolean

    Private q063AB38086Field As Decimal

    Private q063AB38086FieldSpecified As Boolean

    Private q063AB38087Field As Decimal

    Private q063AB38087FieldSpecified As Boolean

    Private q063AB38088Field As Decimal

    Private q063AB38088FieldSpecified As Boolean

    Private q063AB38089Field As Decimal

    Private q063AB38089FieldSpecified As Boolean

    Private q063AB38091Field As Decimal

    Private q063AB38091FieldSpecified As Boolean

    Private q063AB38092Field As Decimal

    Private q063AB38092FieldSpecified As Boolean

    Private q063AB38093Field As Decimal

    Private q063AB38093FieldSpecified As Boolean

    Private q063AB38094Field As Decimal

    Private q063AB38094FieldSpecified As Boolean

    Private q063AB38095Field As Decimal

    Private q063AB38095FieldSpecified As Boolean

    Private q063AB38096Field As Decimal

    Private q063AB38096FieldSpecified As Boolean

    Private q063AB38097Field As Decimal

    Private q063AB38097FieldSpecified As Boolean

    Private q063AB38098Field As Decimal

    Private q063AB38098FieldSpecified As Boolean

    Private q063AB38099Field As Decimal

    Private q063AB38099FieldSpecified As Boolean

    ''' <summary>
    ''' Row 10, 18 × 9 = 162 declarations in.
    ''' </summary>
    Private q063AB38101Field As Decimal

    Private q063AB38101FieldSpecified As Boolean

    Private q063AB38102Field As Decimal

    Private q063AB38102FieldSpecified As Boolean

    Private q063AB38103Field As Decimal

    Private q063AB38103FieldSpecified As Boolean

    Private q063AB38104Field As Decimal

    Private q063AB38104FieldSpecified As Boolean

    Private q063AB38105Field As Decimal

    Private q063AB38105FieldSpecified As Boolean

    Private q063AB38106Field As Decimal

    Private q063AB38106FieldSpecified As Boolean

    Private q063AB38107Field As Decimal

    Private q063AB38107FieldSpecified As Boolean

    Private q063AB38108Field As Decimal

    Private q063AB38108FieldSpecified As Boolean

    Private q063AB38109Field As Decimal

    Private q063AB38109FieldSpecified As Boolean

    Private q063AB38111Field As Decimal

    Private q063AB38111FieldSpecified As Boolean

    Private q063AB38112Field As Decimal

    Private q063AB38112FieldSpecified As Boolean

    Private q063AB38113Field As Decimal

    Private q063AB38113FieldSpecified As Boolean

    Private q063AB38114Field As Decimal

    Private q063AB38114FieldSpecified As Boolean

    Private q063AB38115Field As Decimal

    Private q063AB38115FieldSpecified As Boolean

    Private q063AB38116Field As Decimal

    Private q063AB38116FieldSpecified As Boolean

    Private q063AB38117Field As Decimal

    Private q063AB38117FieldSpecified As Boolean

    Private q063AB38118Field As Decimal

    Private q063AB38118FieldSpecified As Boolean

    Private q063AB38119Field As Decimal

    Private q063AB38119FieldSpecified As Boolean

    Private q063AB38121Field As Decimal

    Private q063AB38121FieldSpecified As Boolean

    Private q063AB38122Field As Decimal

    Private q063AB38122FieldSpecified As Boolean

    Private q063AB38123Field As Decimal

    Private q063AB38123FieldSpecified As Boolean

    Private q063AB38124Field As Decimal

    Private q063AB38124FieldSpecified As Boolean

    Private q063AB38125Field As Decimal

    Private q063AB38125FieldSpecified As Boolean

    Private q063AB38126Field As Decimal

    Private q063AB38126FieldSpecified As Boolean

    Private q063AB38127Field As Decimal

    Private q063AB38127FieldSpecified As Boolean

    Private q063AB38128Field As Decimal

    Private q063AB38128FieldSpecified As Boolean

    Private q063AB38129Field As Decimal

    Private q063AB38129FieldSpecified As Boolean

    Private q063AB38131Field As Decimal

    Private q063AB38131FieldSpecified As Boolean

    Private q063AB38132Field As Decimal

    Private q063AB38132FieldSpecified As Boolean

    Private q063AB38133Field As Decimal

    Private q063AB38133FieldSpecified As Boolean

    Private q063AB38134Field As Decimal

    Private q063AB38134FieldSpecified As Boolean

    Private q063AB38135Field As Decimal

    Private q063AB38135FieldSpecified As Boolean

    Private q063AB38136Field As Decimal

    Private q063AB38136FieldSpecified As Boolean

    Private q063AB38137Field As Decimal

    Private q063AB38137FieldSpecified As Boolean

    Private q063AB38138Field As Decimal

    Private q063AB38138FieldSpecified As Boolean

    Private q063AB38139Field As Decimal

    Private q063AB38139FieldSpecified As Boolean

    Private q063AB38141Field As Decimal

    Private q063AB38141FieldSpecified As Boolean

    Private q063AB38142Field As Decimal

    Private q063AB38142FieldSpecified As Boolean

    Private q063AB38143Field As Decimal

    Private q063AB38143FieldSpecified As Boolean

    Private q063AB38144Field As Decimal

    Private q063AB38144FieldSpecified As Boolean

    Private q063AB38145Field As Decimal

    Private q063AB38145FieldSpecified As Boolean

    Private q063AB38146Field As Decimal

    Private q063AB38146FieldSpecified As Boolean

    Private q063AB38147Field As Decimal

    Private q063AB38147FieldSpecified As Boolean

    Private q063AB38148Field As Decimal

    Private q063AB38148FieldSpecified As Boolean

    Private q063AB38149Field As Decimal

    Private q063AB38149FieldSpecified As Boolean

    ''' <summary>
    ''' Row 15, 18 × 14 = 252 declarations in.
    ''' </summary>
    Private q063AB38151Field As Decimal

    Private q063AB38151FieldSpecified As Boolean

    Private q063AB38152Field As Decimal

    Private q063AB38152FieldSpecified As Boolean

    Private q063AB38153Field As Decimal

    Private q063AB38153FieldSpecified As Boolean

    Private q063AB38154Field As Decimal

    Private q063AB38154FieldSpecified As Boolean

    Private q063AB38155Field As Decimal

    Private q063AB38155FieldSpecified As Boolean

    Private q063AB38156Field As Decimal

    Private q063AB38156FieldSpecified As Boolean

    Private q063AB38157Field As Decimal

    Private q063AB38157FieldSpecified As Boolean

    Private q063AB38158Field As Decimal

    Private q063AB38158FieldSpecified As Boolean

    Private q063AB38159Field As Decimal

    Private q063AB38159FieldSpecified As Boolean

    Private q063AB38161Field As Decimal

    Private q063AB38161FieldSpecified As Boolean

    Private q063AB38162Field As Decimal

    Private q063AB38162FieldSpecified As Boolean

    Private q063AB38163Field As Decimal

    Private q063AB38163FieldSpecified As Boolean

    Private q063AB38164Field As Decimal

    Private q063AB38164FieldSpecified As Boolean

    Private q063AB38165Field As Decimal

    Private q063AB38165FieldSpecified As Boolean

    Private q063AB38166Field As Decimal

    Private q063AB38166FieldSpecified As Boolean

    Private q063AB38167Field As Decimal

    Private q063AB38167FieldSpecified As Boolean

    Private q063AB38168Field As Decimal

    Private q063AB38168FieldSpecified As Boolean

    Private q063AB38169Field As Decimal

    Private q063AB38169FieldSpecified As Boolean

    Private q063AB38171Field As Decimal

    Private q063AB38171FieldSpecified As Boolean

    Private q063AB38172Field As Decimal

    Private q063AB38172FieldSpecified As Boolean

    Private q063AB38173Field As Decimal

    Private q063AB38173FieldSpecified As Boolean

    Private q063AB38174Field As Decimal

    Private q063AB38174FieldSpecified As Boolean

    Private q063AB38175Field As Decimal

    Private q063AB38175FieldSpecified As Boolean

    Private q063AB38176Field As Decimal

    Private q063AB38176FieldSpecified As Boolean

    Private q063AB38177Field As Decimal

    Private q063AB38177FieldSpecified As Boolean

    Private q063AB38178Field As Decimal

    Private q063AB38178FieldSpecified As Boolean

    Private q063AB38179Field As Decimal

    Private q063AB38179FieldSpecified As Boolean

    Private q063AB38181Field As Decimal

    Private q063AB38181FieldSpecified As Boolean

    Private q063AB38182Field As Decimal

    Private q063AB38182FieldSpecified As Boolean

    Private q063AB38183Field As Decimal

    Private q063AB38183FieldSpecified As Boolean

    Private q063AB38184Field As Decimal

    Private q063AB38184FieldSpecified As Boolean

    Private q063AB38185Field As Decimal

    Private q063AB38185FieldSpecified As Boolean

    Private q063AB38186Field As Decimal

    Private q063AB38186FieldSpecified As Boolean

    Private q063AB38187Field As Decimal

    Private q063AB38187FieldSpecified As Boolean

    Private q063AB38188Field As Decimal

    Private q063AB38188FieldSpecified As Boolean

    Private q063AB38189Field As Decimal

    Private q063AB38189FieldSpecified As Boolean

    Private q063AB38191Field As Decimal

    Private q063AB38191FieldSpecified As Boolean

    Private q063AB38192Field As Decimal

    Private q063AB38192FieldSpecified As Boolean

    Private q063AB38193Field As Decimal

    Private q063AB38193FieldSpecified As Boolean

    Private q063AB38194Field As Decimal

    Private q063AB38194FieldSpecified As Boolean

    Private q063AB38195Field As Decimal

    Private q063AB38195FieldSpecified As Boolean

    Private q063AB38196Field As Decimal

    Private q063AB38196FieldSpecified As Boolean

    Private q063AB38197Field As Decimal

    Private q063AB38197FieldSpecified As Boolean

    Private q063AB38198Field As Decimal

    Private q063AB38198FieldSpecified As Boolean

    Private q063AB38199Field As Decimal

    Private q063AB38199FieldSpecified As Boolean

    ''' <summary>
    ''' Row 20, 18 × 19 = 342 declarations in.
    ''' </summary>
    Private q063AB38201Field As Decimal

    Private q063AB38201FieldSpecified As Boolean

    Private q063AB38202Field As Decimal

    Private q063AB38202FieldSpecified As Boolean

    Private q063AB38203Field As Decimal

    Private q063AB38203FieldSpecified As Boolean

    Private q063AB38204Field As Decimal

    Private q063AB38204FieldSpecified As Boolean

    Private q063AB38205Field As Decimal

    Private q063AB38205FieldSpecified As Boolean

    Private q063AB38206Field As Decimal

    Private q063AB38206FieldSpecified As Boolean

    Private q063AB38207Field As Decimal

    Private q063AB38207FieldSpecified As Boolean

    Private q063AB38208Field As Decimal

    Private q063AB38208FieldSpecified As Boolean

    Private q063AB38209Field As Decimal

    Private q063AB38209FieldSpecified As Boolean

    Private q063AB38211Field As Decimal

    Private q063AB38211FieldSpecified As Boolean

    Private q063AB38212Field As Decimal

    Private q063AB38212FieldSpecified As Boolean

    Private q063AB38213Field As Decimal

    Private q063AB38213FieldSpecified As Boolean

    Private q063AB38214Field As Decimal

    Private q063AB38214FieldSpecified As Boolean

    Private q063AB38215Field As Decimal

    Private q063AB38215FieldSpecified As Boolean

    Private q063AB38216Field As Decimal

    Private q063AB38216FieldSpecified As Boolean

    Private q063AB38217Field As Decimal

    Private q063AB38217FieldSpecified As Boolean

    Private q063AB38218Field As Decimal

    Private q063AB38218FieldSpecified As Boolean

    Private q063AB38219Field As Decimal

    Private q063AB38219FieldSpecified As Boolean

    Private q063AB38221Field As Decimal

    Private q063AB38221FieldSpecified As Boolean

    Private q063AB38222Field As Decimal

    Private q063AB38222FieldSpecified As Boolean

    Private q063AB38223Field As Decimal

    Private q063AB38223FieldSpecified As Boolean

    Private q063AB38224Field As Decimal

    Private q063AB38224FieldSpecified As Boolean

    Private q063AB38225Field As Decimal

    Private q063AB38225FieldSpecified As Boolean

    Private q063AB38226Field As Decimal

    Private q063AB38226FieldSpecified As Boolean

    Private q063AB38227Field As Decimal

    Private q063AB38227FieldSpecified As Boolean

    Private q063AB38228Field As Decimal

    Private q063AB38228FieldSpecified As Boolean

    Private q063AB38229Field As Decimal

    Private q063AB38229FieldSpecified As Boolean

    Private q063AB38231Field As Decimal

    Private q063AB38231FieldSpecified As Boolean

    Private q063AB38232Field As Decimal

    Private q063AB38232FieldSpecified As Boolean

    Private q063AB38233Field As Decimal

    Private q063AB38233FieldSpecified As Boolean

    Private q063AB38234Field As Decimal

    Private q063AB38234FieldSpecified As Boolean

    Private q063AB38235Field As Decimal

    Private q063AB38235FieldSpecified As Boolean

    Private q063AB38236Field As Decimal

    Private q063AB38236FieldSpecified As Boolean

    Private q063AB38237Field As Decimal

    Private q063AB38237FieldSpecified As Boolean

    Private q063AB38238Field As Decimal

    Private q063AB38238FieldSpecified As Boolean

    Private q063AB38239Field As Decimal

    Private q063AB38239FieldSpecified As Boolean

    Private q063AB38241Field As Decimal

    Private q063AB38241FieldSpecified As Boolean

    Private q063AB38242Field As Decimal

    Private q063AB38242FieldSpecified As Boolean

    Private q063AB38243Field As Decimal

    Private q063AB38243FieldSpecified As Boolean

    Private q063AB38244Field As Decimal

    Private q063AB38244FieldSpecified As Boolean

    Private q063AB38245Field As Decimal

    Private q063AB38245FieldSpecified As Boolean

    Private q063AB38246Field As Decimal

    Private q063AB38246FieldSpecified As Boolean

    Private q063AB38247Field As Decimal

    Private q063AB38247FieldSpecified As Boolean

    Private q063AB38248Field As Decimal

    Private q063AB38248FieldSpecified As Boolean

    Private q063AB38249Field As Decimal

    Private q063AB38249FieldSpecified As Boolean

    ''' <summary>
    ''' Row 25, 18 × 24 = 432 declarations in.
    ''' </summary>
    Private q063AB38251Field As Decimal

    Private q063AB38251FieldSpecified As Boolean

    Private q063AB38252Field As Decimal

    Private q063AB38252FieldSpecified As Boolean

    Private q063AB38253Field As Decimal

    Private q063AB38253FieldSpecified As Boolean

    Private q063AB38254Field As Decimal

    Private q063AB38254FieldSpecified As Boolean

    Private q063AB38255Field As Decimal

    Private q063AB38255FieldSpecified As Boolean

    Private q063AB38256Field As Decimal

    Private q063AB38256FieldSpecified As Boolean

    Private q063AB38257Field As Decimal

    Private q063AB38257FieldSpecified As Boolean

    Private q063AB38258Field As Decimal

    Private q063AB38258FieldSpecified As Boolean

    Private q063AB38259Field As Decimal

    Private q063AB38259FieldSpecified As Boolean

    Private q063AB38261Field As Decimal

    Private q063AB38261FieldSpecified As Boolean

    Private q063AB38262Field As Decimal

    Private q063AB38262FieldSpecified As Boolean

    Private q063AB38263Field As Decimal

    Private q063AB38263FieldSpecified As Boolean

    Private q063AB38264Field As Decimal

    Private q063AB38264FieldSpecified As Boolean

    Private q063AB38265Field As Decimal

    Private q063AB38265FieldSpecified As Boolean

    Private q063AB38266Field As Decimal

    Private q063AB38266FieldSpecified As Boolean

    Private q063AB38267Field As Decimal

    Private q063AB38267FieldSpecified As Boolean

    Private q063AB38268Field As Decimal

    Private q063AB38268FieldSpecified As Boolean

    Private q063AB38269Field As Decimal

    Private q063AB38269FieldSpecified As Boolean

    Private q063AB38271Field As Decimal

    Private q063AB38271FieldSpecified As Boolean

    Private q063AB38272Field As Decimal

    Private q063AB38272FieldSpecified As Boolean

    Private q063AB38273Field As Decimal

    Private q063AB38273FieldSpecified As Boolean

    Private q063AB38274Field As Decimal

    Private q063AB38274FieldSpecified As Boolean

    Private q063AB38275Field As Decimal

    Private q063AB38275FieldSpecified As Boolean

    Private q063AB38276Field As Decimal

    Private q063AB38276FieldSpecified As Boolean

    Private q063AB38277Field As Decimal

    Private q063AB38277FieldSpecified As Boolean

    Private q063AB38278Field As Decimal

    Private q063AB38278FieldSpecified As Boolean

    Private q063AB38279Field As Decimal

    Private q063AB38279FieldSpecified As Boolean

    Private q063AB38281Field As Decimal

    Private q063AB38281FieldSpecified As Boolean

    Private q063AB38282Field As Decimal

    Private q063AB38282FieldSpecified As Boolean

    Private q063AB38283Field As Decimal

    Private q063AB38283FieldSpecified As Boolean

    Private q063AB38284Field As Decimal

    Private q063AB38284FieldSpecified As Boolean

    Private q063AB38285Field As Decimal

    Private q063AB38285FieldSpecified As Boolean

    Private q063AB38286Field As Decimal

    Private q063AB38286FieldSpecified As Boolean

    Private q063AB38287Field As Decimal

    Private q063AB38287FieldSpecified As Boolean

    Private q063AB38288Field As Decimal

    Private q063AB38288FieldSpecified As Boolean

    Private q063AB38289Field As Decimal

    Private q063AB38289FieldSpecified As Boolean

    Private q063AB38291Field As Decimal

    Private q063AB38291FieldSpecified As Boolean

    Private q063AB38292Field As Decimal

    Private q063AB38292FieldSpecified As Boolean

    Private q063AB38293Field As Decimal

    Private q063AB38293FieldSpecified As Boolean

    Private q063AB38294Field As Decimal

    Private q063AB38294FieldSpecified As Boolean

    Private q063AB38295Field As Decimal

    Private q063AB38295FieldSpecified As Boolean

    Private q063AB38296Field As Decimal

    Private q063AB38296FieldSpecified As Boolean

    Private q063AB38297Field As Decimal

    Private q063AB38297FieldSpecified As Boolean

    Private q063AB38298Field As Decimal

    Private q063AB38298FieldSpecified As Boolean

    Private q063AB38299Field As Decimal

    Private q063AB38299FieldSpecified As Boolean

    Private q063AB38301Field As Decimal

    Private q063AB38301FieldSpecified As Boolean

    Private q063AB38302Field As Decimal

    Private q063AB38302FieldSpecified As Boolean

    Private q063AB38303Field As Decimal

    Private q063AB38303FieldSpecified As Boolean

    Private q063AB38304Field As Decimal

    Private q063AB38304FieldSpecified As Boolean

    Private q063AB38305Field As Decimal

    Private q063AB38305FieldSpecified As Boolean

    Private q063AB38306Field As Decimal

    Private q063AB38306FieldSpecified As Boolean

    Private q063AB38307Field As Decimal

    Private q063AB38307FieldSpecified As Boolean

    Private q063AB38308Field As Decimal

    Private q063AB38308FieldSpecified As Boolean

    Private q063AB38309Field As Decimal

    Private q063AB38309FieldSpecified As Boolean

    Private q063AB38311Field As Decimal

    Private q063AB38311FieldSpecified As Boolean

    Private q063AB38312Field As Decimal

    Private q063AB38312FieldSpecified As Boolean

    Private q063AB38313Field As Decimal

    Private q063AB38313FieldSpecified As Boolean

    Private q063AB38314Field As Decimal

    Private q063AB38314FieldSpecified As Boolean

    Private q063AB38315Field As Decimal

    Private q063AB38315FieldSpecified As Boolean

    Private q063AB38316Field As Decimal

    Private q063AB38316FieldSpecified As Boolean

    Private q063AB38317Field As Decimal

    Private q063AB38317FieldSpecified As Boolean

    Private q063AB38318Field As Decimal

    Private q063AB38318FieldSpecified As Boolean

    Private q063AB38319Field As Decimal

    Private q063AB38319FieldSpecified As Boolean

    ''' <summary>
    ''' Row 32 is the last row, 558 declarations in; 32 × 9 = 288 values. q063B08 also has 32 rows
    ''' but fifteen columns, so a loop sized for one block's width does not fit the other.
    ''' </summary>
    Private q063AB38321Field As Decimal

    Private q063AB38321FieldSpecified As Boolean

    Private q063AB38322Field As Decimal

    Private q063AB38322FieldSpecified As Boolean

    Private q063AB38323Field As Decimal

    Private q063AB38323FieldSpecified As Boolean

    Private q063AB38324Field As Decimal

    Private q063AB38324FieldSpecified As Boolean

    Private q063AB38325Field As Decimal

    Private q063AB38325FieldSpecified As Boolean

    Private q063AB38326Field As Decimal

    Private q063AB38326FieldSpecified As Boolean

    Private q063AB38327Field As Decimal

    Private q063AB38327FieldSpecified As Boolean

    Private q063AB38328Field As Decimal

    Private q063AB38328FieldSpecified As Boolean

    Private q063AB38329Field As Decimal

    ''' <summary>
    ''' Final flag of q063AB38.
    ''' </summary>
    Private q063AB38329FieldSpecified As Boolean

    ''' <summary>
    ''' Another single run of Decimal fields, numbered 3901 to 3961, each paired with its flag.
    ''' </summary>
    Private q064AB3901Field As Decimal

    ''' <summary>
    ''' Flag for q064AB3901Field, the first of 61 values numbered 3901 to 3961 in one run.
    ''' </summary>
    Private q064AB3901FieldSpecified As Boolean

    Private q064AB3902Field As Decimal

    Private q064AB3902FieldSpecified As Boolean

    Private q064AB3903Field As Decimal

    Private q064AB3903FieldSpecified As Boolean

    Private q064AB3904Field As Decimal

    Private q064AB3904FieldSpecified As Boolean

    Private q064AB3905Field As Decimal

    Private q064AB3905FieldSpecified As Boolean

    Private q064AB3906Field As Decimal

    Private q064AB3906FieldSpecified As Boolean

    Private q064AB3907Field As Decimal

    Private q064AB3907FieldSpecified As Boolean

    Private q064AB3908Field As Decimal

    Private q064AB3908FieldSpecified As Boolean

    Private q064AB3909Field As Decimal

    Private q064AB3909FieldSpecified As Boolean

    ''' <summary>
    ''' q064AB3910Field is the tenth value, 18 declarations after q064AB3901Field.
    ''' </summary>
    Private q064AB3910Field As Decimal

    Private q064AB3910FieldSpecified As Boolean

    Private q064AB3911Field As Decimal

    Private q064AB3911FieldSpecified As Boolean

    Private q064AB3912Field As Decimal

    Private q064AB3912FieldSpecified As Boolean

    Private q064AB3913Field As Decimal

    Private q064AB3913FieldSpecified As Boolean

    Private q064AB3914Field As Decimal

    Private q064AB3914FieldSpecified As Boolean

    Private q064AB3915Field As Decimal

    Private q064AB3915FieldSpecified As Boolean

    Private q064AB3916Field As Decimal

    Private q064AB3916FieldSpecified As Boolean

    Private q064AB3917Field As Decimal

    Private q064AB3917FieldSpecified As Boolean

    Private q064AB3918Field As Decimal

    Private q064AB3918FieldSpecified As Boolean

    Private q064AB3919Field As Decimal

    Private q064AB3919FieldSpecified As Boolean

    Private q064AB3920Field As Decimal

    Private q064AB3920FieldSpecified As Boolean

    ''' <summary>
    ''' q064AB3921Field, 40 declarations in.
    ''' </summary>
    Private q064AB3921Field As Decimal

    Private q064AB3921FieldSpecified As Boolean

    Private q064AB3922Field As Decimal

    Private q064AB3922FieldSpecified As Boolean

    Private q064AB3923Field As Decimal

    Private q064AB3923FieldSpecified As Boolean

    Private q064AB3924Field As Decimal

    Private q064AB3924FieldSpecified As Boolean

    Private q064AB3925Field As Decimal

    Private q064AB3925FieldSpecified As Boolean

    Private q064AB3926Field As Decimal

    Private q064AB3926FieldSpecified As Boolean

    Private q064AB3927Field As Decimal

    Private q064AB3927FieldSpecified As Boolean

    Private q064AB3928Field As Decimal

    Private q064AB3928FieldSpecified As Boolean

    Private q064AB3929Field As Decimal

    Private q064AB3929FieldSpecified As Boolean

    Private q064AB3930Field As Decimal

    Private q064AB3930FieldSpecified As Boolean

    Private q064AB3931Field As Decimal

    Private q064AB3931FieldSpecified As Boolean

    Private q064AB3932Field As Decimal

    Private q064AB3932FieldSpecified As Boolean

    Private q064AB3933Field As Decimal

    Private q064AB3933FieldSpecified As Boolean

    Private q064AB3934Field As Decimal

    Private q064AB3934FieldSpecified As Boolean

    Private q064AB3935Field As Decimal

    Private q064AB3935FieldSpecified As Boolean

    Private q064AB3936Field As Decimal

    Private q064AB3936FieldSpecified As Boolean

    Private q064AB3937Field As Decimal

    Private q064AB3937FieldSpecified As Boolean

    Private q064AB3938Field As Decimal

    Private q064AB3938FieldSpecified As Boolean

    Private q064AB3939Field As Decimal

    Private q064AB3939FieldSpecified As Boolean

    Private q064AB3940Field As Decimal

    Private q064AB3940FieldSpecified As Boolean

    ''' <summary>
    ''' q064AB3941Field, 80 declarations in.
    ''' </summary>
    Private q064AB3941Field As Decimal

    Private q064AB3941FieldSpecified As Boolean

    Private q064AB3942Field As Decimal

    Private q064AB3942FieldSpecified As Boolean

    Private q064AB3943Field As Decimal

    Private q064AB3943FieldSpecified As Boolean

    Private q064AB3944Field As Decimal

    Private q064AB3944FieldSpecified As Boolean

    Private q064AB3945Field As Decimal

    Private q064AB3945FieldSpecified As Boolean

    Private q064AB3946Field As Decimal

    Private q064AB3946FieldSpecified As Boolean

    Private q064AB3947Field As Decimal

    Private q064AB3947FieldSpecified As Boolean

    Private q064AB3948Field As Decimal

    Private q064AB3948FieldSpecified As Boolean

    Private q064AB3949Field As Decimal

    Private q064AB3949FieldSpecified As Boolean

    Private q064AB3950Field As Decimal

    Private q064AB3950FieldSpecified As Boolean

    Private q064AB3951Field As Decimal

    Private q064AB3951FieldSpecified As Boolean

    Private q064AB3952Field As Decimal

    Private q064AB3952FieldSpecified As Boolean

    Private q064AB3953Field As Decimal

    Private q064AB3953FieldSpecified As Boolean

    Private q064AB3954Field As Decimal

    Private q064AB3954FieldSpecified As Boolean

    Private q064AB3955Field As Decimal

    Private q064AB3955FieldSpecified As Boolean

    Private q064AB3956Field As Decimal

    Private q064AB3956FieldSpecified As Boolean

    Private q064AB3957Field As Decimal

    Private q064AB3957FieldSpecified As Boolean

    Private q064AB3958Field As Decimal

    Private q064AB3958FieldSpecified As Boolean

    Private q064AB3959Field As Decimal

    Private q064AB3959FieldSpecified As Boolean

    Private q064AB3960Field As Decimal

    Private q064AB3960FieldSpecified As Boolean

    ''' <summary>
    ''' q064AB3961Field is the last value of the run, 120 declarations after the first.
    ''' </summary>
    Private q064AB3961Field As Decimal

    Private q064AB3961FieldSpecified As Boolean

    ''' <summary>
    ''' From here most entries are yes/no answers. Each Boolean needs its flag, because False alone
    ''' cannot tell "no" from "unanswered".
    ''' </summary>
    Private q0712Field As Boolean

    ''' <summary>
    ''' Flag for the Boolean q0712Field; read the value only when this is True.
    ''' </summary>
    Private q0712FieldSpecified As Boolean

    ''' <summary>
    ''' Date fields start at the smallest DateTime value, which is still a valid date. The flag is
    ''' the only sign that no date was given.
    ''' </summary>
    Private q073Field As Date

    ''' <summary>
    ''' Testing q073Field = Nothing does not detect absence: Nothing converts to DateTime.MinValue,
    ''' so the test is True both for an unset date and for one set to that minimum.
    ''' </summary>
    Private q073FieldSpecified As Boolean

    ''' <summary>
    ''' q0745Field, a Boolean with its flag below.
    ''' </summary>
    Private q0745Field As Boolean

    Private q0745FieldSpecified As Boolean

    ''' <summary>
    ''' q076Field is the only Decimal among these answers; its flag separates a given 0 from none.
    ''' </summary>
    Private q076Field As Decimal

    Private q076FieldSpecified As Boolean

    ''' <summary>
    ''' q0778Field, a Boolean paired with the flag that follows it.
    ''' </summary>
    Private q0778Field As Boolean

    Private q0778FieldSpecified As Boolean

    ''' <summary>
    ''' q079Field; q0710Field, q0711Field, q07121Field and q0713Field after it share the same
    ''' Boolean-plus-flag layout, and none is computed from another.
    ''' </summary>
    Private q079Field As Boolean

    Private q079FieldSpecified As Boolean

    Private q0710Field As Boolean

    Private q0710FieldSpecified As Boolean

    Private q0711Field As Boolean

    Private q0711FieldSpecified As Boolean

    Private q07121Field As Boolean

    Private q07121FieldSpecified As Boolean

    Private q0713Field As Boolean

    Private q0713FieldSpecified As Boolean

    ''' <summary>
    ''' Both of these Date fields follow the same rule: read the date only when its flag is True.
    ''' </summary>
    Private q0714Field As Date

    ''' <summary>
    ''' Flag for q0714Field. Subtracting two Date fields gives a TimeSpan; if either flag is False
    ''' the result is measured from DateTime.MinValue and means nothing.
    ''' </summary>
    Private q0714FieldSpecified As Boolean

    Private q0715Field As Date

    ''' <summary>
    ''' Flag for q0715Field, the second of the two Dates.
    ''' </summary>
    Private q0715FieldSpecified As Boolean

    ''' <summary>
    ''' These Decimal fields are declared out of numeric order; for example, 1723 sits between 1702
    ''' and 1703. Match fields by name, not by position.
    ''' </summary>
    Private q07B1701Field As Decimal

    ''' <summary>
    ''' Flag for q07B1701Field, the first Decimal of the q07B17 run.
    ''' </summary>
    Private q07B1701FieldSpecified As Boolean

    Private q07B1702Field As Decimal

    Private q07B1702FieldSpecified As Boolean

    ''' <summary>
    ''' q07B1723Field sits third in declaration order though its number is 1723, so from here
    ''' position and number disagree.
    ''' </summary>
    Private q07B1723Field As Decimal

    Private q07B1723FieldSpecified As Boolean

    Private q07B1703Field As Decimal

    Private q07B1703FieldSpecified As Boolean

    Private q07B1704Field As Decimal

    Private q07B1704FieldSpecified As Boolean

    ''' <summary>
    ''' q07B1724Field to q07B1727Field run together here, declared between 1704 and 1705.
    ''' </summary>
    Private q07B1724Field As Decimal

    Private q07B1724FieldSpecified As Boolean

    Private q07B1725Field As Decimal

    Private q07B1725FieldSpecified As Boolean

    Private q07B1726Field As Decimal

    Private q07B1726FieldSpecified As Boolean

    Private q07B1727Field As Decimal

    Private q07B1727FieldSpecified As Boolean

    ''' <summary>
    ''' q07B1705Field resumes the low numbers; the next declared number is 1707.
    ''' </summary>
    Private q07B1705Field As Decimal

    Private q07B1705FieldSpecified As Boolean

    Private q07B1707Field As Decimal

    Private q07B1707FieldSpecified As Boolean

    Private q07B1708Field As Decimal

    Private q07B1708FieldSpecified As Boolean

    Private q07B1709Field As Decimal

    Private q07B1709FieldSpecified As Boolean

    Private q07B1710Field As Decimal

    Private q07B1710FieldSpecified As Boolean

    Private q07B1711Field As Decimal

    Private q07B1711FieldSpecified As Boolean

    ''' <summary>
    ''' q07B1712Field is the last Decimal before the q07B1717 row list.
    ''' </summary>
    Private q07B1712Field As Decimal

    Private q07B1712FieldSpecified As Boolean

    ''' <summary>
    ''' This row list is an array, so Nothing and an empty array differ, as with the lists above.
    ''' </summary>
    Private q07B1717listaField() As AnexoBTypeQ07B1717linha

    ''' <summary>
    ''' q0812Field begins a run of flagged Booleans, broken only by the two flagless Strings
    ''' q0819Field and q08B1750Field.
    ''' </summary>
    Private q0812Field As Boolean

    Private q0812FieldSpecified As Boolean

    Private q0834Field As Boolean

    Private q0834FieldSpecified As Boolean

    Private q0856Field As Boolean

    Private q0856FieldSpecified As Boolean

    Private q0878Field As Boolean

    Private q0878FieldSpecified As Boolean

    Private q08910Field As Boolean

    Private q08910FieldSpecified As Boolean

    Private q0811Field As Boolean

    Private q0811FieldSpecified As Boolean

    Private q08121Field As Boolean

    Private q08121FieldSpecified As Boolean

    ''' <summary>
    ''' q081314Field, a Boolean with its flag.
    ''' </summary>
    Private q081314Field As Boolean

    Private q081314FieldSpecified As Boolean

    Private q081516Field As Boolean

    Private q081516FieldSpecified As Boolean

    Private q081718Field As Boolean

    Private q081718FieldSpecified As Boolean

    ''' <summary>
    ''' This String has no flag, so Nothing marks it as absent.
    ''' </summary>
    Private q0819Field As String

    ''' <summary>
    ''' q0820Field; the Booleans resume after the String q0819Field.
    ''' </summary>
    Private q0820Field As Boolean

    Private q0820FieldSpecified As Boolean

    Private q082122Field As Boolean

    Private q082122FieldSpecified As Boolean

    Private q0823Field As Boolean

    Private q0823FieldSpecified As Boolean

    Private q0824Field As Boolean

    Private q0824FieldSpecified As Boolean

    Private q0825Field As Boolean

    Private q0825FieldSpecified As Boolean

    Private q0826Field As Boolean

    Private q0826FieldSpecified As Boolean

    Private q0827Field As Boolean

    Private q0827FieldSpecified As Boolean

    ''' <summary>
    ''' q0828Field, the last Boolean before the String q08B1750Field.
    ''' </summary>
    Private q0828Field As Boolean

    Private q0828FieldSpecified As Boolean

    ''' <summary>
    ''' This is a flagless String in the middle of flagged Booleans, and Nothing marks it as absent.
    ''' </summary>
    Private q08B1750Field As String

    ''' <summary>
    ''' q082930Field, the last Boolean of this run, follows the flagless String q08B1750Field.
    ''' </summary>
    Private q082930Field As Boolean

    Private q082930FieldSpecified As Boolean

    ''' <summary>
    ''' These Decimal fields are also declared out of numeric order (1821 follows 1801). Pair each
    ''' field with its own flag by name.
    ''' </summary>
    Private q09B1801Field As Decimal

    ''' <summary>
    ''' Flag for q09B1801Field. Declaration order here is 1801, 1821, 1809, 1810, 1802 and so on, so
    ''' a loop that assumes ascending numbers visits them in the wrong order.
    ''' </summary>
    Private q09B1801FieldSpecified As Boolean

    Private q09B1821Field As Decimal

    Private q09B1821FieldSpecified As Boolean

    Private q09B1809Field As Decimal

    Private q09B1809FieldSpecified As Boolean

    Private q09B1810Field As Decimal

    Private q09B1810FieldSpecified As Boolean

    Private q09B1802Field As Decimal

    Private q09B1802FieldSpecified As Boolean

    ''' <summary>
    ''' q09B1811somaField is stored like the other soma fields; nothing here derives it from its
    ''' neighbours.
    ''' </summary>
    Private q09B1811somaField As Decimal

    Private q09B1811somaFieldSpecified As Boolean

    Private q09B1812Field As Decimal

    Private q09B1812FieldSpecified As Boolean

    Private q09B1822Field As Decimal

    Private q09B1822FieldSpecified As Boolean

    Private q09B1813Field As Decimal

    Private q09B1813FieldSpecified As Boolean

    Private q09B1814Field As Decimal

    Private q09B1814FieldSpecified As Boolean

    Private q09B1815Field As Decimal

    Private q09B1815FieldSpecified As Boolean

    Private q09B1823Field As Decimal

    Private q09B1823FieldSpecified As Boolean

    Private q09B1816Field As Decimal

    Private q09B1816FieldSpecified As Boolean

    Private q09B1817Field As Decimal

    Private q09B1817FieldSpecified As Boolean

    Private q09B1807Field As Decimal

    Private q09B1807FieldSpecified As Boolean

    Private q09B1824Field As Decimal

    Private q09B1824FieldSpecified As Boolean

    Private q09B1818Field As Decimal

    Private q09B1818FieldSpecified As Boolean

    Private q09B1819Field As Decimal

    Private q09B1819FieldSpecified As Boolean

    Private q09B1808Field As Decimal

    Private q09B1808FieldSpecified As Boolean

    ''' <summary>
    ''' q09B1820somaField is the last of these Decimals and, like q09B1811somaField, a stored value.
    ''' </summary>
    Private q09B1820somaField As Decimal

    Private q09B1820somaFieldSpecified As Boolean

    ''' <summary>
    ''' This row list has no indicator of its own, unlike the lists in the sub-parts above.
    ''' </summary>
    Private q10B19012listaField() As AnexoBTypeQ10B19012linha

    ''' <summary>
    ''' Like the first option field, this SByte starts at 0 and is limited to -128 to 127. Its flag
    ''' separates "unset" from 0.
    ''' </summary>
    Private q10123opcaoField As SByte

    ''' <summary>
    ''' Flag for q10123opcaoField. CSByte(127) fits, but CSByte(128) throws OverflowException.
    ''' </summary>
    Private q10123opcaoFieldSpecified As Boolean

    ''' <summary>
    ''' q1112Field, a Boolean with its flag.
    ''' </summary>
    Private q1112Field As Boolean

    Private q1112FieldSpecified As Boolean

    ''' <summary>
    ''' q11B1950Field is a Decimal, and q11B1951Field after it is another; each has its own flag.
    ''' </summary>
    Private q11B1950Field As Decimal

    Private q11B1950FieldSpecified As Boolean

    Private q11B1951Field As Decimal

    Private q11B1951FieldSpecified As Boolean

    ''' <summary>
    ''' Flag for q1212Field, which is set apart from the row list that follows.
    ''' </summary>
    Private q1212Field As Boolean

    Private q1212FieldSpecified As Boolean

    ''' <summary>
    ''' This row list follows its own Boolean q1212Field, and the two are set independently.
    ''' </summary>
    Private q12B1970listaField() As AnexoBTypeQ12B1970linha

    ''' <summary>
    ''' idField is a String with no flag, so Nothing means no id is set.
    ''' </summary>
    Private idField As String
End Class
