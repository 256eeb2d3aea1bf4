' AnexoCType holds the amounts, answers and dates of one annex as private fields, and this part of
' the Partial class has no logic, so nothing in it ties one field to another. The fields fall into
' blocks by prefix. Blocks q03 to q06 hold grouped Decimal amounts, q0707 holds the notes Nota1 to
' Nota45, and q08 to q13 hold mixed amounts, Booleans, dates, detail arrays and one SByte option.
' Each Decimal, Long, Boolean, Date and SByte value is followed by a Boolean of the same name plus
' Specified, so any code that fills or reads an instance has to write or test that flag together
' with its value. Strings and arrays carry no flag and use Nothing for absence.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Partial Public Class AnexoCType
    
    ''' <summary>
    ''' Every Decimal, Boolean, Date, Long and SByte member here is a value type and can never be
    ''' Nothing. A new instance therefore holds 0, False or Date.MinValue in every slot, and every
    ''' flag also starts False, so the instance states no value until a flag is raised.
    ''' </summary>
    Private q03C01011Field As Decimal
    
    ''' <summary>
    ''' Raise this flag whenever q03C01011Field is given a value, zero included. While the flag is
    ''' False the amount counts as absent, whatever number the field holds.
    ''' </summary>
    Private q03C01011FieldSpecified As Boolean
    
    ''' <summary>
    ''' In the q03 block every suffix from 1 to 3 has a partner three higher in the same group: 1
    ''' with 4, 2 with 5, 3 with 6. This field is the 4 of the pair that starts with q03C01011, so
    ''' adding or removing one side of a pair leaves the other unmatched.
    ''' </summary>
    Private q03C01014Field As Decimal
    
    ''' <summary>
    ''' Option Strict is Off, so a Double, Integer or String can be assigned to these Decimal fields
    ''' without a cast. A String that is not a number compiles but fails at run time with
    ''' InvalidCastException.
    ''' </summary>
    Private q03C01014FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0102 holds suffixes 1, 2, 4 and 5. Groups in this block hold two, four or six members,
    ''' so a fixed range of suffixes from 1 to 6 does not describe any group but the largest.
    ''' </summary>
    Private q03C01021Field As Decimal
    
    ''' <summary>
    ''' A value and its flag are two separate fields, and nothing in this class keeps them in step.
    ''' Writing 0 declares a zero; only setting the flag to False removes the amount.
    ''' </summary>
    Private q03C01021FieldSpecified As Boolean
    
    ''' <summary>
    ''' Nothing here checks sign or range. Any Decimal up to ±79,228,162,514,264,337,593,543,950,335
    ''' is held as given, negative amounts included.
    ''' </summary>
    Private q03C01022Field As Decimal
    
    ''' <summary>
    ''' Decimal keeps its scale. 1.50D and 1.5D compare equal but have scale 2 and 1, and 1.50D *
    ''' 2.00D yields 3.0000. Compare amounts with = rather than through their text, since the text
    ''' keeps the trailing zeros.
    ''' </summary>
    Private q03C01022FieldSpecified As Boolean
    
    ''' <summary>
    ''' Converting a Double to Decimal keeps at most 15 significant digits. A Double holding
    ''' 1234567890.123456789 arrives as 1234567890.12346, so compute in Decimal from the start when
    ''' every digit counts.
    ''' </summary>
    Private q03C01024Field As Decimal
    
    ''' <summary>
    ''' SerializableAttribute makes every field, flags included, part of a binary-serialized
    ''' instance under its exact name. Renaming or retyping a field breaks reading instances stored
    ''' before the change.
    ''' </summary>
    Private q03C01024FieldSpecified As Boolean
    
    ''' <summary>
    ''' The XmlTypeAttribute places this type in a fixed XML namespace. Elements from a document in
    ''' another namespace do not map onto these fields, which then keep their defaults with every
    ''' flag False.
    ''' </summary>
    Private q03C01025Field As Decimal
    
    ''' <summary>
    ''' The class is Partial, so other files may add members to AnexoCType. A name declared here
    ''' cannot be declared again in another part.
    ''' </summary>
    Private q03C01025FieldSpecified As Boolean
    
    ''' <summary>
    ''' Nothing here synchronizes access. A reader on another thread can see a new value while its
    ''' flag still holds the old state, or the reverse.
    ''' </summary>
    Private q03C01031Field As Decimal
    
    ''' <summary>
    ''' DebuggerStepThroughAttribute makes the debugger step over this type's members. To watch a
    ''' value change, inspect it at the calling code.
    ''' </summary>
    Private q03C01031FieldSpecified As Boolean
    
    ''' <summary>
    ''' The link between a value and its flag rests only on the naming pattern, name plus Specified.
    ''' Renaming one without the other hides which flag governs which value.
    ''' </summary>
    Private q03C01034Field As Decimal
    
    ''' <summary>
    ''' Group 0103 holds only suffixes 1 and 4, so q03C01031Field and q03C01034Field are its whole
    ''' content. Suppose q03C01031 is 500 with its flag True and q03C01034 is 200 with its flag
    ''' False. A total over present values is then 500, not 700. Code that reads the Decimal without
    ''' testing this flag would add the 200 and report an amount the instance does not state.
    ''' </summary>
    Private q03C01034FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0104 holds all six suffixes, 1 to 6, as three pairs. Group 0116 is the only other
    ''' group in q03 with all six.
    ''' </summary>
    Private q03C01041Field As Decimal
    
    ''' <summary>
    ''' Group 0104 declares its six members in suffix order, 1 to 6, and pairs 1 with 4, 2 with 5
    ''' and 3 with 6. The partner of suffix s is s + 3 when s is 3 or less, and s - 3 above that.
    ''' Suffix 5 therefore maps to 2, and suffix 3 maps to 6.
    ''' </summary>
    Private q03C01041FieldSpecified As Boolean
    
    ''' <summary>
    ''' Suffix 2 of group 0104, partnered with q03C01045Field. Either member of the pair can be
    ''' stated while the other stays unstated, so a check that expects both must test both flags,
    ''' not just one.
    ''' </summary>
    Private q03C01042Field As Decimal
    
    Private q03C01042FieldSpecified As Boolean
    
    ''' <summary>
    ''' Suffix 3 of group 0104. Groups 0101 to 0103 and 0105 to 0108 have no suffix 3 or 6, so among
    ''' the first eight q03 groups this field and q03C01046Field are the only members with those
    ''' suffixes.
    ''' </summary>
    Private q03C01043Field As Decimal
    
    Private q03C01043FieldSpecified As Boolean
    
    ''' <summary>
    ''' Partner of q03C01041Field. Math.Round on a Decimal rounds ties to even by default:
    ''' Math.Round(10.125D, 2) gives 10.12 and Math.Round(10.135D, 2) gives 10.14. Pass
    ''' MidpointRounding.AwayFromZero when 10.125 must become 10.13 before it is stored here.
    ''' </summary>
    Private q03C01044Field As Decimal
    
    Private q03C01044FieldSpecified As Boolean
    
    ''' <summary>
    ''' Partner of q03C01042Field. Under Option Strict Off, joining text that holds a number to an
    ''' amount with + adds numerically, so "10" + 5D yields 15 rather than the text 105. Use &amp;
    ''' when text is wanted.
    ''' </summary>
    Private q03C01045Field As Decimal
    
    Private q03C01045FieldSpecified As Boolean
    
    ''' <summary>
    ''' Last member of group 0104 and the partner of q03C01043Field. It is the only suffix-6 member
    ''' in the first eight q03 groups.
    ''' </summary>
    Private q03C01046Field As Decimal
    
    Private q03C01046FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0105 holds only 1 and 4, like 0101, 0103 and 0107. From 0101 to 0108 the odd-numbered
    ''' groups have two members each. The even-numbered ones are larger: four members in 0102, 0106
    ''' and 0108, and six in 0104.
    ''' </summary>
    Private q03C01051Field As Decimal
    
    Private q03C01051FieldSpecified As Boolean
    
    ''' <summary>
    ''' CDec reads text with the current culture, so the same characters can give different amounts
    ''' on machines that use a comma as the decimal separator. Convert text with an explicit culture
    ''' before assigning it to q03C01054Field or any other amount.
    ''' </summary>
    Private q03C01054Field As Decimal
    
    Private q03C01054FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0106 holds 1, 2, 4 and 5, the same shape as 0102 and 0108. That is two pairs, 1 with 4
    ''' and 2 with 5, with no suffix 3 or 6.
    ''' </summary>
    Private q03C01061Field As Decimal
    
    Private q03C01061FieldSpecified As Boolean
    
    ''' <summary>
    ''' Decimal.ToString uses the current culture, so 1234.5D can print as 1234,5 on one machine and
    ''' 1234.5 on another. Write amounts to text with an explicit culture when the text must read
    ''' the same everywhere.
    ''' </summary>
    Private q03C01062Field As Decimal
    
    Private q03C01062FieldSpecified As Boolean
    
    ''' <summary>
    ''' Partner of q03C01061Field. Subtraction of present amounts is exact in Decimal: 0.3D - 0.1D
    ''' is exactly 0.2, while the same sum in Double gives 0.19999999999999998.
    ''' </summary>
    Private q03C01064Field As Decimal
    
    Private q03C01064FieldSpecified As Boolean
    
    ''' <summary>
    ''' Partner of q03C01062Field and the last member of group 0106. Adding amounts near the Decimal
    ''' limit throws OverflowException rather than wrapping around, so a running total over many
    ''' large values can fail partway through a loop.
    ''' </summary>
    Private q03C01065Field As Decimal
    
    Private q03C01065FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0107 is a 1-and-4 pair made of q03C01071Field and q03C01074Field. It is the last
    ''' two-member group before the four-member group 0108.
    ''' </summary>
    Private q03C01071Field As Decimal
    
    Private q03C01071FieldSpecified As Boolean
    
    Private q03C01074Field As Decimal
    
    Private q03C01074FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0108 repeats the 1, 2, 4, 5 shape. It is the last q03 group to use suffix 1 until
    ''' group 0113, because groups 0109 to 0112 start at suffix 2 or 3.
    ''' </summary>
    Private q03C01081Field As Decimal
    
    Private q03C01081FieldSpecified As Boolean
    
    ''' <summary>
    ''' Suffix 2 of group 0108, partnered with q03C01085Field. In Visual Basic, assigning Nothing to
    ''' a Decimal stores 0 and leaves the flag as it was. Assigning Nothing therefore does not make
    ''' the amount absent; only lowering the flag does.
    ''' </summary>
    Private q03C01082Field As Decimal
    
    Private q03C01082FieldSpecified As Boolean
    
    ''' <summary>
    ''' Partner of q03C01081Field. Decimal multiplication adds the scales of its operands, so 12.50D
    ''' * 1.20D gives 15.0000. Round the result if a fixed number of decimal places is wanted before
    ''' it is stored or shown.
    ''' </summary>
    Private q03C01084Field As Decimal
    
    Private q03C01084FieldSpecified As Boolean
    
    ''' <summary>
    ''' Last member of group 0108. The next field opens group 0109, whose lowest suffix is 2, not 1.
    ''' </summary>
    Private q03C01085Field As Decimal
    
    Private q03C01085FieldSpecified As Boolean
    
    ''' <summary>
    ''' From group 0109 the pattern shifts. Group 0109 holds 2, 3, 5 and 6, and groups 0110 to 0112
    ''' hold only 3 and 6, so suffix 1 does not appear in every group.
    ''' </summary>
    Private q03C01092Field As Decimal
    
    ''' <summary>
    ''' Group 0109 holds two pairs, 2 with 5 and 3 with 6. The pairs are q03C01092 with q03C01095,
    ''' and q03C01093 with q03C01096.
    ''' </summary>
    Private q03C01092FieldSpecified As Boolean
    
    ''' <summary>
    ''' First suffix-3 member since group 0104. Every group from here through 0112 carries both
    ''' suffix 3 and suffix 6.
    ''' </summary>
    Private q03C01093Field As Decimal
    
    Private q03C01093FieldSpecified As Boolean
    
    ''' <summary>
    ''' Partner of q03C01092Field. Math.Truncate(-2.7D) gives -2 while Math.Floor(-2.7D) gives -3,
    ''' so the choice matters when a negative amount is cut to whole units.
    ''' </summary>
    Private q03C01095Field As Decimal
    
    Private q03C01095FieldSpecified As Boolean
    
    ''' <summary>
    ''' Last member of group 0109 and the partner of q03C01093Field.
    ''' </summary>
    Private q03C01096Field As Decimal
    
    Private q03C01096FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0110 holds only 3 and 6, so q03C01103Field and q03C01106Field are its whole content.
    ''' Groups 0111 and 0112 repeat the same two suffixes.
    ''' </summary>
    Private q03C01103Field As Decimal
    
    Private q03C01103FieldSpecified As Boolean
    
    ''' <summary>
    ''' Decimal has no NaN or infinity. Dividing q03C01103Field by this field while it holds 0
    ''' throws DivideByZeroException, and this happens whether the zero was stated or merely left at
    ''' its default.
    ''' </summary>
    Private q03C01106Field As Decimal
    
    Private q03C01106FieldSpecified As Boolean
    
    ''' <summary>
    ''' Groups 0113 to 0120 go back to starting at suffix 1, alternating two-member and four-member
    ''' groups apart from the six-member group 0116.
    ''' </summary>
    Private q03C01113Field As Decimal
    
    Private q03C01113FieldSpecified As Boolean
    
    ''' <summary>
    ''' Partner of q03C01113Field. Groups 0110, 0111 and 0112 are all 3-and-6 pairs and hold six
    ''' values between them.
    ''' </summary>
    Private q03C01116Field As Decimal
    
    Private q03C01116FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0112 closes the run of 3-and-6 pairs that began at 0110. Its members are
    ''' q03C01123Field and q03C01126Field.
    ''' </summary>
    Private q03C01123Field As Decimal
    
    Private q03C01123FieldSpecified As Boolean
    
    ''' <summary>
    ''' Partner of q03C01123Field. The next field returns to suffix 1 with group 0113.
    ''' </summary>
    Private q03C01126Field As Decimal
    
    Private q03C01126FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0113 is a 1-and-4 pair made of q03C01131Field and q03C01134Field.
    ''' </summary>
    Private q03C01131Field As Decimal
    
    Private q03C01131FieldSpecified As Boolean
    
    ''' <summary>
    ''' Partner of q03C01131Field. Under Option Strict Off, a Decimal assigned to an Integer
    ''' variable rounds ties to even. It throws OverflowException beyond ±2,147,483,647, which is
    ''' far below the Decimal range these fields accept.
    ''' </summary>
    Private q03C01134Field As Decimal
    
    Private q03C01134FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0114 holds 1, 2, 4 and 5, the same layout as 0102, 0106 and 0108, with pairs 1141 and
    ''' 1144, and 1142 and 1145.
    ''' </summary>
    Private q03C01141Field As Decimal
    
    Private q03C01141FieldSpecified As Boolean
    
    Private q03C01142Field As Decimal
    
    Private q03C01142FieldSpecified As Boolean
    
    Private q03C01144Field As Decimal
    
    Private q03C01144FieldSpecified As Boolean
    
    Private q03C01145Field As Decimal
    
    Private q03C01145FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0115 is a 1-and-4 pair made of q03C01151Field and q03C01154Field. It sits between the
    ''' four-member group 0114 and the six-member group 0116.
    ''' </summary>
    Private q03C01151Field As Decimal
    
    Private q03C01151FieldSpecified As Boolean
    
    Private q03C01154Field As Decimal
    
    Private q03C01154FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0116 holds all six suffixes, 1 to 6. Each of its six values has its own flag, so any
    ''' subset of the group can be present.
    ''' </summary>
    Private q03C01161Field As Decimal
    
    Private q03C01161FieldSpecified As Boolean
    
    ''' <summary>
    ''' Suffix 2 of group 0116, partnered with q03C01165Field.
    ''' </summary>
    Private q03C01162Field As Decimal
    
    Private q03C01162FieldSpecified As Boolean
    
    ''' <summary>
    ''' Suffix 3 of group 0116. No other group from 0113 to 0120 carries suffix 3 or 6, so this
    ''' field and q03C01166Field are the only such members in that stretch.
    ''' </summary>
    Private q03C01163Field As Decimal
    
    Private q03C01163FieldSpecified As Boolean
    
    ''' <summary>
    ''' Partner of q03C01161Field. A total for group 0116 over present values counts only members
    ''' whose flags are True. For example, with 1161 = 10, 1162 = 20 and 1164 = 30 flagged and the
    ''' other three unflagged, the total is 60 whatever the unflagged fields hold.
    ''' </summary>
    Private q03C01164Field As Decimal
    
    Private q03C01164FieldSpecified As Boolean
    
    Private q03C01165Field As Decimal
    
    Private q03C01165FieldSpecified As Boolean
    
    ''' <summary>
    ''' Last member of group 0116 and the partner of q03C01163Field.
    ''' </summary>
    Private q03C01166Field As Decimal
    
    Private q03C01166FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0117 is a 1-and-4 pair made of q03C01171Field and q03C01174Field.
    ''' </summary>
    Private q03C01171Field As Decimal
    
    Private q03C01171FieldSpecified As Boolean
    
    Private q03C01174Field As Decimal
    
    Private q03C01174FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0118 holds 1, 2, 4 and 5. Groups 0118 and 0120 are the last two q03 groups with this
    ''' four-member shape.
    ''' </summary>
    Private q03C01181Field As Decimal
    
    Private q03C01181FieldSpecified As Boolean
    
    Private q03C01182Field As Decimal
    
    Private q03C01182FieldSpecified As Boolean
    
    Private q03C01184Field As Decimal
    
    Private q03C01184FieldSpecified As Boolean
    
    Private q03C01185Field As Decimal
    
    Private q03C01185FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0119 is a 1-and-4 pair made of q03C01191Field and q03C01194Field. Group 0120 after it
    ''' is the last q03 group to hold suffix 1.
    ''' </summary>
    Private q03C01191Field As Decimal
    
    Private q03C01191FieldSpecified As Boolean
    
    Private q03C01194Field As Decimal
    
    Private q03C01194FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0120 holds 1, 2, 4 and 5 and is the last q03 group to use suffix 1 or 4.
    ''' </summary>
    Private q03C01201Field As Decimal
    
    Private q03C01201FieldSpecified As Boolean
    
    Private q03C01202Field As Decimal
    
    Private q03C01202FieldSpecified As Boolean
    
    Private q03C01204Field As Decimal
    
    Private q03C01204FieldSpecified As Boolean
    
    ''' <summary>
    ''' Last member of group 0120 and the partner of q03C01202Field. From the next field on, q03
    ''' uses only suffixes 2, 3, 5 and 6.
    ''' </summary>
    Private q03C01205Field As Decimal
    
    Private q03C01205FieldSpecified As Boolean
    
    ''' <summary>
    ''' Groups 0121 to 0133 no longer use suffix 1 and hold only combinations of 2, 3, 5 and 6.
    ''' </summary>
    Private q03C01212Field As Decimal
    
    Private q03C01212FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0121 holds 2, 3, 5 and 6, the same shape as 0109. It pairs q03C01212 with q03C01215,
    ''' and q03C01213 with q03C01216.
    ''' </summary>
    Private q03C01213Field As Decimal
    
    Private q03C01213FieldSpecified As Boolean
    
    Private q03C01215Field As Decimal
    
    Private q03C01215FieldSpecified As Boolean
    
    Private q03C01216Field As Decimal
    
    Private q03C01216FieldSpecified As Boolean
    
    ''' <summary>
    ''' Groups 0123, 0124, 0125 and 0127 each hold only the pair 2 and 5.
    ''' </summary>
    Private q03C01223Field As Decimal
    
    ''' <summary>
    ''' Group 0122 holds only 3 and 6, as q03C01223Field and q03C01226Field.
    ''' </summary>
    Private q03C01223FieldSpecified As Boolean
    
    Private q03C01226Field As Decimal
    
    Private q03C01226FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0123 is a 2-and-5 pair made of q03C01232Field and q03C01235Field.
    ''' </summary>
    Private q03C01232Field As Decimal
    
    Private q03C01232FieldSpecified As Boolean
    
    Private q03C01235Field As Decimal
    
    Private q03C01235FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0124 is a 2-and-5 pair made of q03C01242Field and q03C01245Field.
    ''' </summary>
    Private q03C01242Field As Decimal
    
    Private q03C01242FieldSpecified As Boolean
    
    Private q03C01245Field As Decimal
    
    Private q03C01245FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0125 is a 2-and-5 pair. It is the last q03 group in which every suffix from 1 to 3 has
    ''' its partner three higher.
    ''' </summary>
    Private q03C01252Field As Decimal
    
    Private q03C01252FieldSpecified As Boolean
    
    Private q03C01255Field As Decimal
    
    Private q03C01255FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0126 holds suffixes 2 and 3 with no 5 or 6. It is the only group in q03, q04 or q05
    ''' where a suffix from 1 to 3 has no member three higher, so looking up a partner by adding 3
    ''' finds no field here.
    ''' </summary>
    Private q03C01262Field As Decimal
    
    Private q03C01262FieldSpecified As Boolean
    
    ''' <summary>
    ''' Last q03 value. The block runs from group 0101 to group 0126, which is 26 groups and 76
    ''' values, each followed by its own flag.
    ''' </summary>
    Private q03C01263Field As Decimal
    
    Private q03C01263FieldSpecified As Boolean
    
    ''' <summary>
    ''' The q04 block starts at group 0221, not 0201, and runs to 0236: 16 groups and 42 values,
    ''' paired n with n + 3 as in q03. The name carries the group after C0, so q04C02214 reads as
    ''' group 0221, member 4.
    ''' </summary>
    Private q04C02211Field As Decimal
    
    Private q04C02211FieldSpecified As Boolean
    
    ''' <summary>
    ''' Suffix 2 of group 0221, partnered with q04C02215Field. Group 0221 holds 1, 2, 4 and 5, the
    ''' same shape as q03's group 0102.
    ''' </summary>
    Private q04C02212Field As Decimal
    
    Private q04C02212FieldSpecified As Boolean
    
    Private q04C02214Field As Decimal
    
    Private q04C02214FieldSpecified As Boolean
    
    Private q04C02215Field As Decimal
    
    Private q04C02215FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0222 is a 1-and-4 pair made of q04C02221Field and q04C02224Field, set between two
    ''' four-member groups.
    ''' </summary>
    Private q04C02221Field As Decimal
    
    Private q04C02221FieldSpecified As Boolean
    
    Private q04C02224Field As Decimal
    
    Private q04C02224FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0223 holds 1, 2, 4 and 5, like 0221. It is the last q04 group to use suffix 1 or 4,
    ''' because all later q04 groups start at suffix 2 or 3.
    ''' </summary>
    Private q04C02231Field As Decimal
    
    Private q04C02231FieldSpecified As Boolean
    
    Private q04C02232Field As Decimal
    
    Private q04C02232FieldSpecified As Boolean
    
    Private q04C02234Field As Decimal
    
    Private q04C02234FieldSpecified As Boolean
    
    Private q04C02235Field As Decimal
    
    Private q04C02235FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0224 holds 2, 3, 5 and 6. It pairs q04C02242 with q04C02245, and q04C02243 with
    ''' q04C02246.
    ''' </summary>
    Private q04C02242Field As Decimal
    
    Private q04C02242FieldSpecified As Boolean
    
    Private q04C02243Field As Decimal
    
    Private q04C02243FieldSpecified As Boolean
    
    Private q04C02245Field As Decimal
    
    Private q04C02245FieldSpecified As Boolean
    
    Private q04C02246Field As Decimal
    
    Private q04C02246FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0225 is a 3-and-6 pair made of q04C02253Field and q04C02256Field.
    ''' </summary>
    Private q04C02253Field As Decimal
    
    Private q04C02253FieldSpecified As Boolean
    
    Private q04C02256Field As Decimal
    
    Private q04C02256FieldSpecified As Boolean
    
    ''' <summary>
    ''' Groups 0226, 0227, 0228 and 0230 each hold only the 2-and-5 pair.
    ''' </summary>
    Private q04C02262Field As Decimal
    
    ''' <summary>
    ''' Group 0226 holds only q04C02262Field and q04C02265Field. It opens three 2-and-5 pairs in a
    ''' row, 0226 to 0228.
    ''' </summary>
    Private q04C02262FieldSpecified As Boolean
    
    Private q04C02265Field As Decimal
    
    Private q04C02265FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0227 is a 2-and-5 pair. Repeated Decimal additions stay exact: ten additions of 0.1D
    ''' give exactly 1.0, while ten Double additions of 0.1 give 0.9999999999999999.
    ''' </summary>
    Private q04C02272Field As Decimal
    
    Private q04C02272FieldSpecified As Boolean
    
    Private q04C02275Field As Decimal
    
    Private q04C02275FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0228 is the third 2-and-5 pair in a row. The next group, 0229, widens again to four
    ''' members.
    ''' </summary>
    Private q04C02282Field As Decimal
    
    Private q04C02282FieldSpecified As Boolean
    
    Private q04C02285Field As Decimal
    
    Private q04C02285FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0229 holds 2, 3, 5 and 6, the same shape as 0224 and 0231. It pairs q04C02292 with
    ''' q04C02295, and q04C02293 with q04C02296.
    ''' </summary>
    Private q04C02292Field As Decimal
    
    Private q04C02292FieldSpecified As Boolean
    
    Private q04C02293Field As Decimal
    
    Private q04C02293FieldSpecified As Boolean
    
    Private q04C02295Field As Decimal
    
    Private q04C02295FieldSpecified As Boolean
    
    Private q04C02296Field As Decimal
    
    Private q04C02296FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0230 is a 2-and-5 pair between the four-member groups 0229 and 0231.
    ''' </summary>
    Private q04C02302Field As Decimal
    
    Private q04C02302FieldSpecified As Boolean
    
    Private q04C02305Field As Decimal
    
    Private q04C02305FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0231 holds 2, 3, 5 and 6 and is the last q04 group with more than two members.
    ''' </summary>
    Private q04C02312Field As Decimal
    
    Private q04C02312FieldSpecified As Boolean
    
    Private q04C02313Field As Decimal
    
    Private q04C02313FieldSpecified As Boolean
    
    Private q04C02315Field As Decimal
    
    Private q04C02315FieldSpecified As Boolean
    
    Private q04C02316Field As Decimal
    
    Private q04C02316FieldSpecified As Boolean
    
    ''' <summary>
    ''' q04C02323Field and q04C02326Field make up group 0232, the first two-member group after 0231.
    ''' </summary>
    Private q04C02323Field As Decimal
    
    Private q04C02323FieldSpecified As Boolean
    
    Private q04C02326Field As Decimal
    
    Private q04C02326FieldSpecified As Boolean
    
    ''' <summary>
    ''' The q04 block ends with groups 0232 to 0236, each a 3-and-6 pair, and q04C02366Field is its
    ''' last value.
    ''' </summary>
    Private q04C02333Field As Decimal
    
    Private q04C02333FieldSpecified As Boolean
    
    Private q04C02336Field As Decimal
    
    Private q04C02336FieldSpecified As Boolean
    
    Private q04C02343Field As Decimal
    
    Private q04C02343FieldSpecified As Boolean
    
    Private q04C02346Field As Decimal
    
    Private q04C02346FieldSpecified As Boolean
    
    Private q04C02353Field As Decimal
    
    Private q04C02353FieldSpecified As Boolean
    
    Private q04C02356Field As Decimal
    
    Private q04C02356FieldSpecified As Boolean
    
    Private q04C02363Field As Decimal
    
    Private q04C02363FieldSpecified As Boolean
    
    Private q04C02366Field As Decimal
    
    Private q04C02366FieldSpecified As Boolean
    
    ''' <summary>
    ''' The q05 block covers groups 0301 to 0329, 29 in all, with the same pairing of n and n + 3.
    ''' Unlike q03 and q04 it opens with three 3-and-6 groups.
    ''' </summary>
    Private q05C03013Field As Decimal
    
    ''' <summary>
    ''' Group 0301 is a 3-and-6 pair. The q05 names put the group after C0, so q05C03016 reads as
    ''' group 0301, member 6.
    ''' </summary>
    Private q05C03013FieldSpecified As Boolean
    
    Private q05C03016Field As Decimal
    
    Private q05C03016FieldSpecified As Boolean
    
    Private q05C03023Field As Decimal
    
    Private q05C03023FieldSpecified As Boolean
    
    Private q05C03026Field As Decimal
    
    Private q05C03026FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0303 is the third and last of the 3-and-6 pairs that open q05. Its members are
    ''' q05C03033Field and q05C03036Field.
    ''' </summary>
    Private q05C03033Field As Decimal
    
    Private q05C03033FieldSpecified As Boolean
    
    Private q05C03036Field As Decimal
    
    Private q05C03036FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0304 is the first q05 group to use suffix 1.
    ''' </summary>
    Private q05C03041Field As Decimal
    
    Private q05C03041FieldSpecified As Boolean
    
    ''' <summary>
    ''' Partner of q05C03041Field. Group 0304 holds nothing else.
    ''' </summary>
    Private q05C03044Field As Decimal
    
    Private q05C03044FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0305 holds 1, 2, 4 and 5. It pairs q05C03051 with q05C03054, and q05C03052 with
    ''' q05C03055.
    ''' </summary>
    Private q05C03051Field As Decimal
    
    Private q05C03051FieldSpecified As Boolean
    
    Private q05C03052Field As Decimal
    
    Private q05C03052FieldSpecified As Boolean
    
    Private q05C03054Field As Decimal
    
    Private q05C03054FieldSpecified As Boolean
    
    Private q05C03055Field As Decimal
    
    Private q05C03055FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0306 is a 1-and-4 pair between the four-member groups 0305 and 0307.
    ''' </summary>
    Private q05C03061Field As Decimal
    
    Private q05C03061FieldSpecified As Boolean
    
    Private q05C03064Field As Decimal
    
    Private q05C03064FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0307 holds 1, 2, 4 and 5, like 0305. The group after it drops suffix 1.
    ''' </summary>
    Private q05C03071Field As Decimal
    
    Private q05C03071FieldSpecified As Boolean
    
    Private q05C03072Field As Decimal
    
    Private q05C03072FieldSpecified As Boolean
    
    Private q05C03074Field As Decimal
    
    Private q05C03074FieldSpecified As Boolean
    
    Private q05C03075Field As Decimal
    
    Private q05C03075FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0308 holds 2, 3, 5 and 6, and groups 0309 to 0311 that follow are 3-and-6 pairs.
    ''' </summary>
    Private q05C03082Field As Decimal
    
    Private q05C03082FieldSpecified As Boolean
    
    ''' <summary>
    ''' Suffix 3 of group 0308 and the partner of q05C03086Field.
    ''' </summary>
    Private q05C03083Field As Decimal
    
    Private q05C03083FieldSpecified As Boolean
    
    Private q05C03085Field As Decimal
    
    Private q05C03085FieldSpecified As Boolean
    
    Private q05C03086Field As Decimal
    
    Private q05C03086FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0309 is a 3-and-6 pair made of q05C03093Field and q05C03096Field. It is the first of
    ''' three such pairs, 0309 to 0311.
    ''' </summary>
    Private q05C03093Field As Decimal
    
    Private q05C03093FieldSpecified As Boolean
    
    Private q05C03096Field As Decimal
    
    Private q05C03096FieldSpecified As Boolean
    
    Private q05C03103Field As Decimal
    
    Private q05C03103FieldSpecified As Boolean
    
    Private q05C03106Field As Decimal
    
    Private q05C03106FieldSpecified As Boolean
    
    Private q05C03113Field As Decimal
    
    Private q05C03113FieldSpecified As Boolean
    
    Private q05C03116Field As Decimal
    
    Private q05C03116FieldSpecified As Boolean
    
    ''' <summary>
    ''' Groups 0312 and 0315 hold only the 2-and-5 pair, and group 0313 between them holds 2, 3, 5
    ''' and 6.
    ''' </summary>
    Private q05C03122Field As Decimal
    
    Private q05C03122FieldSpecified As Boolean
    
    Private q05C03125Field As Decimal
    
    Private q05C03125FieldSpecified As Boolean
    
    ''' <summary>
    ''' Within group 0313, q05C03132Field pairs with q05C03135Field and q05C03133Field pairs with
    ''' q05C03136Field.
    ''' </summary>
    Private q05C03132Field As Decimal
    
    Private q05C03132FieldSpecified As Boolean
    
    Private q05C03133Field As Decimal
    
    Private q05C03133FieldSpecified As Boolean
    
    Private q05C03135Field As Decimal
    
    Private q05C03135FieldSpecified As Boolean
    
    Private q05C03136Field As Decimal
    
    Private q05C03136FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0314 is a 3-and-6 pair and the only one between groups 0312 and 0315.
    ''' </summary>
    Private q05C03143Field As Decimal
    
    Private q05C03143FieldSpecified As Boolean
    
    Private q05C03146Field As Decimal
    
    Private q05C03146FieldSpecified As Boolean
    
    Private q05C03152Field As Decimal
    
    Private q05C03152FieldSpecified As Boolean
    
    Private q05C03155Field As Decimal
    
    Private q05C03155FieldSpecified As Boolean
    
    ''' <summary>
    ''' Groups 0316 and 0317 are both 1-and-4 pairs, and group 0318 adds suffixes 2 and 5.
    ''' </summary>
    Private q05C03161Field As Decimal
    
    Private q05C03161FieldSpecified As Boolean
    
    Private q05C03164Field As Decimal
    
    Private q05C03164FieldSpecified As Boolean
    
    Private q05C03171Field As Decimal
    
    Private q05C03171FieldSpecified As Boolean
    
    Private q05C03174Field As Decimal
    
    Private q05C03174FieldSpecified As Boolean
    
    ''' <summary>
    ''' Within group 0318, q05C03181Field pairs with q05C03184Field and q05C03182Field with
    ''' q05C03185Field. Group 0318 is the last q05 group to carry suffix 1 or 4.
    ''' </summary>
    Private q05C03181Field As Decimal
    
    Private q05C03181FieldSpecified As Boolean
    
    Private q05C03182Field As Decimal
    
    Private q05C03182FieldSpecified As Boolean
    
    Private q05C03184Field As Decimal
    
    Private q05C03184FieldSpecified As Boolean
    
    Private q05C03185Field As Decimal
    
    Private q05C03185FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0319 holds 2, 3, 5 and 6 and is the last q05 group with more than two members. It
    ''' pairs 3192 with 3195, and 3193 with 3196.
    ''' </summary>
    Private q05C03192Field As Decimal
    
    Private q05C03192FieldSpecified As Boolean
    
    Private q05C03193Field As Decimal
    
    Private q05C03193FieldSpecified As Boolean
    
    Private q05C03195Field As Decimal
    
    Private q05C03195FieldSpecified As Boolean
    
    Private q05C03196Field As Decimal
    
    Private q05C03196FieldSpecified As Boolean
    
    ''' <summary>
    ''' Groups 0320 to 0329 are all 3-and-6 pairs.
    ''' </summary>
    Private q05C03203Field As Decimal
    
    ''' <summary>
    ''' The run from 0320 to 0329 holds 20 values, ten pairs of suffix 3 and 6, which is more than a
    ''' quarter of the q05 block.
    ''' </summary>
    Private q05C03203FieldSpecified As Boolean
    
    Private q05C03206Field As Decimal
    
    Private q05C03206FieldSpecified As Boolean
    
    Private q05C03213Field As Decimal
    
    Private q05C03213FieldSpecified As Boolean
    
    Private q05C03216Field As Decimal
    
    Private q05C03216FieldSpecified As Boolean
    
    Private q05C03223Field As Decimal
    
    Private q05C03223FieldSpecified As Boolean
    
    Private q05C03226Field As Decimal
    
    Private q05C03226FieldSpecified As Boolean
    
    Private q05C03233Field As Decimal
    
    Private q05C03233FieldSpecified As Boolean
    
    Private q05C03236Field As Decimal
    
    Private q05C03236FieldSpecified As Boolean
    
    Private q05C03243Field As Decimal
    
    Private q05C03243FieldSpecified As Boolean
    
    Private q05C03246Field As Decimal
    
    Private q05C03246FieldSpecified As Boolean
    
    Private q05C03253Field As Decimal
    
    Private q05C03253FieldSpecified As Boolean
    
    Private q05C03256Field As Decimal
    
    Private q05C03256FieldSpecified As Boolean
    
    Private q05C03263Field As Decimal
    
    Private q05C03263FieldSpecified As Boolean
    
    Private q05C03266Field As Decimal
    
    Private q05C03266FieldSpecified As Boolean
    
    Private q05C03273Field As Decimal
    
    Private q05C03273FieldSpecified As Boolean
    
    Private q05C03276Field As Decimal
    
    Private q05C03276FieldSpecified As Boolean
    
    Private q05C03283Field As Decimal
    
    Private q05C03283FieldSpecified As Boolean
    
    Private q05C03286Field As Decimal
    
    Private q05C03286FieldSpecified As Boolean
    
    ''' <summary>
    ''' q05C03293Field and q05C03296Field make the last q05 group, 0329.
    ''' </summary>
    Private q05C03293Field As Decimal
    
    Private q05C03293FieldSpecified As Boolean
    
    ''' <summary>
    ''' Last q05 value. The block totals 70 values: 6 in its opening three pairs, 44 in groups 0304
    ''' to 0319 and 20 in the closing run.
    ''' </summary>
    Private q05C03296Field As Decimal
    
    Private q05C03296FieldSpecified As Boolean
    
    ''' <summary>
    ''' The q06 block has a different shape from the earlier blocks. Groups 0401 to 0454 each hold
    ''' exactly four values, suffixes 1 to 4, with no n + 3 pairing, giving 54 groups and 216
    ''' values.
    ''' </summary>
    Private q06C04011Field As Decimal
    
    ''' <summary>
    ''' There is no flag for a whole group. Each of the four values carries its own, so a group may
    ''' be partly present, for example with suffix 1 set and suffixes 2 to 4 absent.
    ''' </summary>
    Private q06C04011FieldSpecified As Boolean
    
    ''' <summary>
    ''' q06C04012Field is the second of four in group 0401. Like the other three, it reads as absent
    ''' until its own flag is raised.
    ''' </summary>
    Private q06C04012Field As Decimal
    
    ''' <summary>
    ''' In q06 the group is the four digits after C and the member is the last digit, so q06C04012
    ''' is group 0401, member 2. A member's position in the four-member run is (group - 401) × 4 +
    ''' member, which makes this field the 2nd value of the block.
    ''' </summary>
    Private q06C04012FieldSpecified As Boolean
    
    Private q06C04013Field As Decimal
    
    Private q06C04013FieldSpecified As Boolean
    
    Private q06C04014Field As Decimal
    
    Private q06C04014FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0402 starts at value 5 of the block, since (402 - 401) × 4 + 1 = 5.
    ''' </summary>
    Private q06C04021Field As Decimal
    
    Private q06C04021FieldSpecified As Boolean
    
    Private q06C04022Field As Decimal
    
    Private q06C04022FieldSpecified As Boolean
    
    Private q06C04023Field As Decimal
    
    Private q06C04023FieldSpecified As Boolean
    
    Private q06C04024Field As Decimal
    
    Private q06C04024FieldSpecified As Boolean
    
    Private q06C04031Field As Decimal
    
    Private q06C04031FieldSpecified As Boolean
    
    Private q06C04032Field As Decimal
    
    Private q06C04032FieldSpecified As Boolean
    
    Private q06C04033Field As Decimal
    
    Private q06C04033FieldSpecified As Boolean
    
    Private q06C04034Field As Decimal
    
    Private q06C04034FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0404 has members 1 to 4 like every group from 0401 to 0454. Nothing in q06 pairs
    ''' suffix n with n + 3, so the partner rule of q03 to q05 does not apply here.
    ''' </summary>
    Private q06C04041Field As Decimal
    
    Private q06C04041FieldSpecified As Boolean
    
    Private q06C04042Field As Decimal
    
    Private q06C04042FieldSpecified As Boolean
    
    Private q06C04043Field As Decimal
    
    Private q06C04043FieldSpecified As Boolean
    
    Private q06C04044Field As Decimal
    
    Private q06C04044FieldSpecified As Boolean
    
    Private q06C04051Field As Decimal
    
    Private q06C04051FieldSpecified As Boolean
    
    Private q06C04052Field As Decimal
    
    Private q06C04052FieldSpecified As Boolean
    
    Private q06C04053Field As Decimal
    
    Private q06C04053FieldSpecified As Boolean
    
    Private q06C04054Field As Decimal
    
    Private q06C04054FieldSpecified As Boolean
    
    Private q06C04061Field As Decimal
    
    Private q06C04061FieldSpecified As Boolean
    
    Private q06C04062Field As Decimal
    
    Private q06C04062FieldSpecified As Boolean
    
    Private q06C04063Field As Decimal
    
    Private q06C04063FieldSpecified As Boolean
    
    Private q06C04064Field As Decimal
    
    Private q06C04064FieldSpecified As Boolean
    
    Private q06C04071Field As Decimal
    
    Private q06C04071FieldSpecified As Boolean
    
    Private q06C04072Field As Decimal
    
    Private q06C04072FieldSpecified As Boolean
    
    Private q06C04073Field As Decimal
    
    Private q06C04073FieldSpecified As Boolean
    
    Private q06C04074Field As Decimal
    
    Private q06C04074FieldSpecified As Boolean
    
    ''' <summary>
    ''' Copying group 0408 to another instance means copying four values and four flags. If only the
    ''' values are copied, the amounts stay absent in the target until the flags follow.
    ''' </summary>
    Private q06C04081Field As Decimal
    
    Private q06C04081FieldSpecified As Boolean
    
    Private q06C04082Field As Decimal
    
    Private q06C04082FieldSpecified As Boolean
    
    Private q06C04083Field As Decimal
    
    Private q06C04083FieldSpecified As Boolean
    
    Private q06C04084Field As Decimal
    
    Private q06C04084FieldSpecified As Boolean
    
    Private q06C04091Field As Decimal
    
    Private q06C04091FieldSpecified As Boolean
    
    Private q06C04092Field As Decimal
    
    Private q06C04092FieldSpecified As Boolean
    
    Private q06C04093Field As Decimal
    
    Private q06C04093FieldSpecified As Boolean
    
    Private q06C04094Field As Decimal
    
    Private q06C04094FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0410 is the tenth q06 group. Its member 3 is value (410 - 401) × 4 + 3 = 39 of the
    ''' block.
    ''' </summary>
    Private q06C04101Field As Decimal
    
    Private q06C04101FieldSpecified As Boolean
    
    Private q06C04102Field As Decimal
    
    Private q06C04102FieldSpecified As Boolean
    
    Private q06C04103Field As Decimal
    
    Private q06C04103FieldSpecified As Boolean
    
    Private q06C04104Field As Decimal
    
    Private q06C04104FieldSpecified As Boolean
    
    Private q06C04111Field As Decimal
    
    Private q06C04111FieldSpecified As Boolean
    
    Private q06C04112Field As Decimal
    
    Private q06C04112FieldSpecified As Boolean
    
    Private q06C04113Field As Decimal
    
    Private q06C04113FieldSpecified As Boolean
    
    Private q06C04114Field As Decimal
    
    Private q06C04114FieldSpecified As Boolean
    
    Private q06C04121Field As Decimal
    
    Private q06C04121FieldSpecified As Boolean
    
    Private q06C04122Field As Decimal
    
    Private q06C04122FieldSpecified As Boolean
    
    Private q06C04123Field As Decimal
    
    Private q06C04123FieldSpecified As Boolean
    
    Private q06C04124Field As Decimal
    
    Private q06C04124FieldSpecified As Boolean
    
    Private q06C04131Field As Decimal
    
    Private q06C04131FieldSpecified As Boolean
    
    Private q06C04132Field As Decimal
    
    Private q06C04132FieldSpecified As Boolean
    
    Private q06C04133Field As Decimal
    
    Private q06C04133FieldSpecified As Boolean
    
    Private q06C04134Field As Decimal
    
    Private q06C04134FieldSpecified As Boolean
    
    ''' <summary>
    ''' A group can be complete, partly filled or empty. With only members 1 and 3 of group 0414
    ''' flagged, a reader that requires all four finds the group incomplete, and a reader that takes
    ''' present values finds two.
    ''' </summary>
    Private q06C04141Field As Decimal
    
    Private q06C04141FieldSpecified As Boolean
    
    Private q06C04142Field As Decimal
    
    Private q06C04142FieldSpecified As Boolean
    
    Private q06C04143Field As Decimal
    
    Private q06C04143FieldSpecified As Boolean
    
    Private q06C04144Field As Decimal
    
    Private q06C04144FieldSpecified As Boolean
    
    Private q06C04151Field As Decimal
    
    Private q06C04151FieldSpecified As Boolean
    
    Private q06C04152Field As Decimal
    
    Private q06C04152FieldSpecified As Boolean
    
    Private q06C04153Field As Decimal
    
    Private q06C04153FieldSpecified As Boolean
    
    Private q06C04154Field As Decimal
    
    Private q06C04154FieldSpecified As Boolean
    
    Private q06C04161Field As Decimal
    
    Private q06C04161FieldSpecified As Boolean
    
    Private q06C04162Field As Decimal
    
    Private q06C04162FieldSpecified As Boolean
    
    Private q06C04163Field As Decimal
    
    Private q06C04163FieldSpecified As Boolean
    
    Private q06C04164Field As Decimal
    
    Private q06C04164FieldSpecified As Boolean
    
    Private q06C04171Field As Decimal
    
    Private q06C04171FieldSpecified As Boolean
    
    Private q06C04172Field As Decimal
    
    Private q06C04172FieldSpecified As Boolean
    
    Private q06C04173Field As Decimal
    
    Private q06C04173FieldSpecified As Boolean
    
    Private q06C04174Field As Decimal
    
    Private q06C04174FieldSpecified As Boolean
    
    Private q06C04181Field As Decimal
    
    Private q06C04181FieldSpecified As Boolean
    
    Private q06C04182Field As Decimal
    
    Private q06C04182FieldSpecified As Boolean
    
    Private q06C04183Field As Decimal
    
    Private q06C04183FieldSpecified As Boolean
    
    Private q06C04184Field As Decimal
    
    Private q06C04184FieldSpecified As Boolean
    
    ''' <summary>
    ''' The four-member groups continue without a break from 0401 up to 0454, one suffix 1 to 4
    ''' each.
    ''' </summary>
    Private q06C04191Field As Decimal
    
    Private q06C04191FieldSpecified As Boolean
    
    Private q06C04192Field As Decimal
    
    Private q06C04192FieldSpecified As Boolean
    
    Private q06C04193Field As Decimal
    
    Private q06C04193FieldSpecified As Boolean
    
    Private q06C04194Field As Decimal
    
    Private q06C04194FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0420 covers values 77 to 80 of the block, since (420 - 401) × 4 + 1 = 77.
    ''' </summary>
    Private q06C04201Field As Decimal
    
    Private q06C04201FieldSpecified As Boolean
    
    Private q06C04202Field As Decimal
    
    Private q06C04202FieldSpecified As Boolean
    
    Private q06C04203Field As Decimal
    
    Private q06C04203FieldSpecified As Boolean
    
    Private q06C04204Field As Decimal
    
    Private q06C04204FieldSpecified As Boolean
    
    Private q06C04211Field As Decimal
    
    Private q06C04211FieldSpecified As Boolean
    
    Private q06C04212Field As Decimal
    
    Private q06C04212FieldSpecified As Boolean
    
    Private q06C04213Field As Decimal
    
    Private q06C04213FieldSpecified As Boolean
    
    Private q06C04214Field As Decimal
    
    Private q06C04214FieldSpecified As Boolean
    
    Private q06C04221Field As Decimal
    
    Private q06C04221FieldSpecified As Boolean
    
    Private q06C04222Field As Decimal
    
    Private q06C04222FieldSpecified As Boolean
    
    Private q06C04223Field As Decimal
    
    Private q06C04223FieldSpecified As Boolean
    
    Private q06C04224Field As Decimal
    
    Private q06C04224FieldSpecified As Boolean
    
    Private q06C04231Field As Decimal
    
    Private q06C04231FieldSpecified As Boolean
    
    Private q06C04232Field As Decimal
    
    Private q06C04232FieldSpecified As Boolean
    
    Private q06C04233Field As Decimal
    
    Private q06C04233FieldSpecified As Boolean
    
    Private q06C04234Field As Decimal
    
    Private q06C04234FieldSpecified As Boolean
    
    Private q06C04241Field As Decimal
    
    Private q06C04241FieldSpecified As Boolean
    
    Private q06C04242Field As Decimal
    
    Private q06C04242FieldSpecified As Boolean
    
    Private q06C04243Field As Decimal
    
    Private q06C04243FieldSpecified As Boolean
    
    Private q06C04244Field As Decimal
    
    Private q06C04244FieldSpecified As Boolean
    
    ''' <summary>
    ''' An Integer such as 250 assigned to q06C04251Field widens to Decimal exactly. Whole numbers
    ''' inside the Integer or Long range need no rounding on the way in.
    ''' </summary>
    Private q06C04251Field As Decimal
    
    Private q06C04251FieldSpecified As Boolean
    
    Private q06C04252Field As Decimal
    
    Private q06C04252FieldSpecified As Boolean
    
    Private q06C04253Field As Decimal
    
    Private q06C04253FieldSpecified As Boolean
    
    Private q06C04254Field As Decimal
    
    Private q06C04254FieldSpecified As Boolean
    
    Private q06C04261Field As Decimal
    
    Private q06C04261FieldSpecified As Boolean
    
    Private q06C04262Field As Decimal
    
    Private q06C04262FieldSpecified As Boolean
    
    Private q06C04263Field As Decimal
    
    Private q06C04263FieldSpecified As Boolean
    
    Private q06C04264Field As Decimal
    
    Private q06C04264FieldSpecified As Boolean
    
    Private q06C04271Field As Decimal
    
    Private q06C04271FieldSpecified As Boolean
    
    Private q06C04272Field As Decimal
    
    Private q06C04272FieldSpecified As Boolean
    
    Private q06C04273Field As Decimal
    
    Private q06C04273FieldSpecified As Boolean
    
    Private q06C04274Field As Decimal
    
    Private q06C04274FieldSpecified As Boolean
    
    Private q06C04281Field As Decimal
    
    Private q06C04281FieldSpecified As Boolean
    
    Private q06C04282Field As Decimal
    
    Private q06C04282FieldSpecified As Boolean
    
    Private q06C04283Field As Decimal
    
    Private q06C04283FieldSpecified As Boolean
    
    Private q06C04284Field As Decimal
    
    Private q06C04284FieldSpecified As Boolean
    
    Private q06C04291Field As Decimal
    
    Private q06C04291FieldSpecified As Boolean
    
    Private q06C04292Field As Decimal
    
    Private q06C04292FieldSpecified As Boolean
    
    Private q06C04293Field As Decimal
    
    Private q06C04293FieldSpecified As Boolean
    
    Private q06C04294Field As Decimal
    
    Private q06C04294FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0430 covers values 117 to 120 of the block, since (430 - 401) × 4 + 1 = 117.
    ''' </summary>
    Private q06C04301Field As Decimal
    
    Private q06C04301FieldSpecified As Boolean
    
    Private q06C04302Field As Decimal
    
    Private q06C04302FieldSpecified As Boolean
    
    Private q06C04303Field As Decimal
    
    Private q06C04303FieldSpecified As Boolean
    
    Private q06C04304Field As Decimal
    
    Private q06C04304FieldSpecified As Boolean
    
    Private q06C04311Field As Decimal
    
    Private q06C04311FieldSpecified As Boolean
    
    Private q06C04312Field As Decimal
    
    Private q06C04312FieldSpecified As Boolean
    
    Private q06C04313Field As Decimal
    
    Private q06C04313FieldSpecified As Boolean
    
    Private q06C04314Field As Decimal
    
    Private q06C04314FieldSpecified As Boolean
    
    Private q06C04321Field As Decimal
    
    Private q06C04321FieldSpecified As Boolean
    
    Private q06C04322Field As Decimal
    
    Private q06C04322FieldSpecified As Boolean
    
    Private q06C04323Field As Decimal
    
    Private q06C04323FieldSpecified As Boolean
    
    Private q06C04324Field As Decimal
    
    Private q06C04324FieldSpecified As Boolean
    
    Private q06C04331Field As Decimal
    
    Private q06C04331FieldSpecified As Boolean
    
    Private q06C04332Field As Decimal
    
    Private q06C04332FieldSpecified As Boolean
    
    Private q06C04333Field As Decimal
    
    Private q06C04333FieldSpecified As Boolean
    
    Private q06C04334Field As Decimal
    
    Private q06C04334FieldSpecified As Boolean
    
    Private q06C04341Field As Decimal
    
    Private q06C04341FieldSpecified As Boolean
    
    Private q06C04342Field As Decimal
    
    Private q06C04342FieldSpecified As Boolean
    
    Private q06C04343Field As Decimal
    
    Private q06C04343FieldSpecified As Boolean
    
    Private q06C04344Field As Decimal
    
    Private q06C04344FieldSpecified As Boolean
    
    Private q06C04351Field As Decimal
    
    Private q06C04351FieldSpecified As Boolean
    
    Private q06C04352Field As Decimal
    
    Private q06C04352FieldSpecified As Boolean
    
    Private q06C04353Field As Decimal
    
    Private q06C04353FieldSpecified As Boolean
    
    Private q06C04354Field As Decimal
    
    Private q06C04354FieldSpecified As Boolean
    
    Private q06C04361Field As Decimal
    
    Private q06C04361FieldSpecified As Boolean
    
    Private q06C04362Field As Decimal
    
    Private q06C04362FieldSpecified As Boolean
    
    Private q06C04363Field As Decimal
    
    Private q06C04363FieldSpecified As Boolean
    
    Private q06C04364Field As Decimal
    
    Private q06C04364FieldSpecified As Boolean
    
    Private q06C04371Field As Decimal
    
    Private q06C04371FieldSpecified As Boolean
    
    Private q06C04372Field As Decimal
    
    Private q06C04372FieldSpecified As Boolean
    
    Private q06C04373Field As Decimal
    
    Private q06C04373FieldSpecified As Boolean
    
    Private q06C04374Field As Decimal
    
    Private q06C04374FieldSpecified As Boolean
    
    Private q06C04381Field As Decimal
    
    Private q06C04381FieldSpecified As Boolean
    
    Private q06C04382Field As Decimal
    
    Private q06C04382FieldSpecified As Boolean
    
    Private q06C04383Field As Decimal
    
    Private q06C04383FieldSpecified As Boolean
    
    Private q06C04384Field As Decimal
    
    Private q06C04384FieldSpecified As Boolean
    
    Private q06C04391Field As Decimal
    
    Private q06C04391FieldSpecified As Boolean
    
    Private q06C04392Field As Decimal
    
    Private q06C04392FieldSpecified As Boolean
    
    Private q06C04393Field As Decimal
    
    Private q06C04393FieldSpecified As Boolean
    
    Private q06C04394Field As Decimal
    
    Private q06C04394FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0440 covers values 157 to 160 of the block, since (440 - 401) × 4 + 1 = 157.
    ''' </summary>
    Private q06C04401Field As Decimal
    
    Private q06C04401FieldSpecified As Boolean
    
    Private q06C04402Field As Decimal
    
    Private q06C04402FieldSpecified As Boolean
    
    Private q06C04403Field As Decimal
    
    Private q06C04403FieldSpecified As Boolean
    
    Private q06C04404Field As Decimal
    
    Private q06C04404FieldSpecified As Boolean
    
    Private q06C04411Field As Decimal
    
    Private q06C04411FieldSpecified As Boolean
    
    Private q06C04412Field As Decimal
    
    Private q06C04412FieldSpecified As Boolean
    
    Private q06C04413Field As Decimal
    
    Private q06C04413FieldSpecified As Boolean
    
    Private q06C04414Field As Decimal
    
    Private q06C04414FieldSpecified As Boolean
    
    Private q06C04421Field As Decimal
    
    Private q06C04421FieldSpecified As Boolean
    
    Private q06C04422Field As Decimal
    
    Private q06C04422FieldSpecified As Boolean
    
    Private q06C04423Field As Decimal
    
    Private q06C04423FieldSpecified As Boolean
    
    Private q06C04424Field As Decimal
    
    Private q06C04424FieldSpecified As Boolean
    
    Private q06C04431Field As Decimal
    
    Private q06C04431FieldSpecified As Boolean
    
    Private q06C04432Field As Decimal
    
    Private q06C04432FieldSpecified As Boolean
    
    Private q06C04433Field As Decimal
    
    Private q06C04433FieldSpecified As Boolean
    
    Private q06C04434Field As Decimal
    
    Private q06C04434FieldSpecified As Boolean
    
    Private q06C04441Field As Decimal
    
    Private q06C04441FieldSpecified As Boolean
    
    Private q06C04442Field As Decimal
    
    Private q06C04442FieldSpecified As Boolean
    
    Private q06C04443Field As Decimal
    
    Private q06C04443FieldSpecified As Boolean
    
    Private q06C04444Field As Decimal
    
    Private q06C04444FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0445 covers values 177 to 180 of the block, since (445 - 401) × 4 + 1 = 177.
    ''' </summary>
    Private q06C04451Field As Decimal
    
    Private q06C04451FieldSpecified As Boolean
    
    Private q06C04452Field As Decimal
    
    Private q06C04452FieldSpecified As Boolean
    
    Private q06C04453Field As Decimal
    
    Private q06C04453FieldSpecified As Boolean
    
    Private q06C04454Field As Decimal
    
    Private q06C04454FieldSpecified As Boolean
    
    Private q06C04461Field As Decimal
    
    Private q06C04461FieldSpecified As Boolean
    
    Private q06C04462Field As Decimal
    
    Private q06C04462FieldSpecified As Boolean
    
    Private q06C04463Field As Decimal
    
    Private q06C04463FieldSpecified As Boolean
    
    Private q06C04464Field As Decimal
    
    Private q06C04464FieldSpecified As Boolean
    
    Private q06C04471Field As Decimal
    
    Private q06C04471FieldSpecified As Boolean
    
    Private q06C04472Field As Decimal
    
    Private q06C04472FieldSpecified As Boolean
    
    Private q06C04473Field As Decimal
    
    Private q06C04473FieldSpecified As Boolean
    
    Private q06C04474Field As Decimal
    
    Private q06C04474FieldSpecified As Boolean
    
    Private q06C04481Field As Decimal
    
    Private q06C04481FieldSpecified As Boolean
    
    Private q06C04482Field As Decimal
    
    Private q06C04482FieldSpecified As Boolean
    
    Private q06C04483Field As Decimal
    
    Private q06C04483FieldSpecified As Boolean
    
    Private q06C04484Field As Decimal
    
    Private q06C04484FieldSpecified As Boolean
    
    Private q06C04491Field As Decimal
    
    Private q06C04491FieldSpecified As Boolean
    
    Private q06C04492Field As Decimal
    
    Private q06C04492FieldSpecified As Boolean
    
    Private q06C04493Field As Decimal
    
    Private q06C04493FieldSpecified As Boolean
    
    Private q06C04494Field As Decimal
    
    Private q06C04494FieldSpecified As Boolean
    
    Private q06C04501Field As Decimal
    
    Private q06C04501FieldSpecified As Boolean
    
    Private q06C04502Field As Decimal
    
    Private q06C04502FieldSpecified As Boolean
    
    Private q06C04503Field As Decimal
    
    Private q06C04503FieldSpecified As Boolean
    
    Private q06C04504Field As Decimal
    
    Private q06C04504FieldSpecified As Boolean
    
    Private q06C04511Field As Decimal
    
    Private q06C04511FieldSpecified As Boolean
    
    Private q06C04512Field As Decimal
    
    Private q06C04512FieldSpecified As Boolean
    
    Private q06C04513Field As Decimal
    
    Private q06C04513FieldSpecified As Boolean
    
    Private q06C04514Field As Decimal
    
    Private q06C04514FieldSpecified As Boolean
    
    Private q06C04521Field As Decimal
    
    Private q06C04521FieldSpecified As Boolean
    
    Private q06C04522Field As Decimal
    
    Private q06C04522FieldSpecified As Boolean
    
    Private q06C04523Field As Decimal
    
    Private q06C04523FieldSpecified As Boolean
    
    Private q06C04524Field As Decimal
    
    Private q06C04524FieldSpecified As Boolean
    
    Private q06C04531Field As Decimal
    
    Private q06C04531FieldSpecified As Boolean
    
    Private q06C04532Field As Decimal
    
    Private q06C04532FieldSpecified As Boolean
    
    Private q06C04533Field As Decimal
    
    Private q06C04533FieldSpecified As Boolean
    
    Private q06C04534Field As Decimal
    
    Private q06C04534FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0454 is the last four-member group and covers values 213 to 216 of the block. The next
    ''' group has only two members.
    ''' </summary>
    Private q06C04541Field As Decimal
    
    Private q06C04541FieldSpecified As Boolean
    
    Private q06C04542Field As Decimal
    
    Private q06C04542FieldSpecified As Boolean
    
    Private q06C04543Field As Decimal
    
    Private q06C04543FieldSpecified As Boolean
    
    Private q06C04544Field As Decimal
    
    Private q06C04544FieldSpecified As Boolean
    
    ''' <summary>
    ''' From group 0455 each q06 group holds only suffixes 1 and 2. The two-member run lasts to
    ''' group 0507, giving 53 groups and 106 values.
    ''' </summary>
    Private q06C04551Field As Decimal
    
    ''' <summary>
    ''' With only two members per group from here on, the group number alone no longer implies four
    ''' values.
    ''' </summary>
    Private q06C04551FieldSpecified As Boolean
    
    ''' <summary>
    ''' A member's position in the two-member run is 216 + (group - 455) × 2 + member. Group 0455,
    ''' member 2 is therefore value 218 of the q06 block.
    ''' </summary>
    Private q06C04552Field As Decimal
    
    Private q06C04552FieldSpecified As Boolean
    
    Private q06C04561Field As Decimal
    
    Private q06C04561FieldSpecified As Boolean
    
    Private q06C04562Field As Decimal
    
    Private q06C04562FieldSpecified As Boolean
    
    Private q06C04571Field As Decimal
    
    Private q06C04571FieldSpecified As Boolean
    
    Private q06C04572Field As Decimal
    
    Private q06C04572FieldSpecified As Boolean
    
    Private q06C04581Field As Decimal
    
    Private q06C04581FieldSpecified As Boolean
    
    Private q06C04582Field As Decimal
    
    Private q06C04582FieldSpecified As Boolean
    
    Private q06C04591Field As Decimal
    
    Private q06C04591FieldSpecified As Boolean
    
    Private q06C04592Field As Decimal
    
    Private q06C04592FieldSpecified As Boolean
    
    Private q06C04601Field As Decimal
    
    Private q06C04601FieldSpecified As Boolean
    
    Private q06C04602Field As Decimal
    
    Private q06C04602FieldSpecified As Boolean
    
    Private q06C04611Field As Decimal
    
    Private q06C04611FieldSpecified As Boolean
    
    Private q06C04612Field As Decimal
    
    Private q06C04612FieldSpecified As Boolean
    
    Private q06C04621Field As Decimal
    
    Private q06C04621FieldSpecified As Boolean
    
    Private q06C04622Field As Decimal
    
    Private q06C04622FieldSpecified As Boolean
    
    Private q06C04631Field As Decimal
    
    Private q06C04631FieldSpecified As Boolean
    
    Private q06C04632Field As Decimal
    
    Private q06C04632FieldSpecified As Boolean
    
    Private q06C04641Field As Decimal
    
    Private q06C04641FieldSpecified As Boolean
    
    Private q06C04642Field As Decimal
    
    Private q06C04642FieldSpecified As Boolean
    
    Private q06C04651Field As Decimal
    
    Private q06C04651FieldSpecified As Boolean
    
    Private q06C04652Field As Decimal
    
    Private q06C04652FieldSpecified As Boolean
    
    Private q06C04661Field As Decimal
    
    Private q06C04661FieldSpecified As Boolean
    
    Private q06C04662Field As Decimal
    
    Private q06C04662FieldSpecified As Boolean
    
    Private q06C04671Field As Decimal
    
    Private q06C04671FieldSpecified As Boolean
    
    Private q06C04672Field As Decimal
    
    Private q06C04672FieldSpecified As Boolean
    
    Private q06C04681Field As Decimal
    
    Private q06C04681FieldSpecified As Boolean
    
    Private q06C04682Field As Decimal
    
    Private q06C04682FieldSpecified As Boolean
    
    Private q06C04691Field As Decimal
    
    Private q06C04691FieldSpecified As Boolean
    
    Private q06C04692Field As Decimal
    
    Private q06C04692FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0470, member 1 is value 216 + 15 × 2 + 1 = 247 of the block.
    ''' </summary>
    Private q06C04701Field As Decimal
    
    Private q06C04701FieldSpecified As Boolean
    
    Private q06C04702Field As Decimal
    
    Private q06C04702FieldSpecified As Boolean
    
    Private q06C04711Field As Decimal
    
    Private q06C04711FieldSpecified As Boolean
    
    Private q06C04712Field As Decimal
    
    Private q06C04712FieldSpecified As Boolean
    
    Private q06C04721Field As Decimal
    
    Private q06C04721FieldSpecified As Boolean
    
    Private q06C04722Field As Decimal
    
    Private q06C04722FieldSpecified As Boolean
    
    Private q06C04731Field As Decimal
    
    Private q06C04731FieldSpecified As Boolean
    
    Private q06C04732Field As Decimal
    
    Private q06C04732FieldSpecified As Boolean
    
    Private q06C04741Field As Decimal
    
    Private q06C04741FieldSpecified As Boolean
    
    Private q06C04742Field As Decimal
    
    Private q06C04742FieldSpecified As Boolean
    
    Private q06C04751Field As Decimal
    
    Private q06C04751FieldSpecified As Boolean
    
    Private q06C04752Field As Decimal
    
    Private q06C04752FieldSpecified As Boolean
    
    Private q06C04761Field As Decimal
    
    Private q06C04761FieldSpecified As Boolean
    
    Private q06C04762Field As Decimal
    
    Private q06C04762FieldSpecified As Boolean
    
    Private q06C04771Field As Decimal
    
    Private q06C04771FieldSpecified As Boolean
    
    Private q06C04772Field As Decimal
    
    Private q06C04772FieldSpecified As Boolean
    
    Private q06C04781Field As Decimal
    
    Private q06C04781FieldSpecified As Boolean
    
    Private q06C04782Field As Decimal
    
    Private q06C04782FieldSpecified As Boolean
    
    Private q06C04791Field As Decimal
    
    Private q06C04791FieldSpecified As Boolean
    
    Private q06C04792Field As Decimal
    
    Private q06C04792FieldSpecified As Boolean
    
    Private q06C04801Field As Decimal
    
    Private q06C04801FieldSpecified As Boolean
    
    Private q06C04802Field As Decimal
    
    Private q06C04802FieldSpecified As Boolean
    
    Private q06C04811Field As Decimal
    
    Private q06C04811FieldSpecified As Boolean
    
    Private q06C04812Field As Decimal
    
    Private q06C04812FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0482, member 1 is value 216 + 27 × 2 + 1 = 271 of the block.
    ''' </summary>
    Private q06C04821Field As Decimal
    
    Private q06C04821FieldSpecified As Boolean
    
    Private q06C04822Field As Decimal
    
    Private q06C04822FieldSpecified As Boolean
    
    Private q06C04831Field As Decimal
    
    Private q06C04831FieldSpecified As Boolean
    
    Private q06C04832Field As Decimal
    
    Private q06C04832FieldSpecified As Boolean
    
    Private q06C04841Field As Decimal
    
    Private q06C04841FieldSpecified As Boolean
    
    Private q06C04842Field As Decimal
    
    Private q06C04842FieldSpecified As Boolean
    
    Private q06C04851Field As Decimal
    
    Private q06C04851FieldSpecified As Boolean
    
    Private q06C04852Field As Decimal
    
    Private q06C04852FieldSpecified As Boolean
    
    Private q06C04861Field As Decimal
    
    Private q06C04861FieldSpecified As Boolean
    
    Private q06C04862Field As Decimal
    
    Private q06C04862FieldSpecified As Boolean
    
    Private q06C04871Field As Decimal
    
    Private q06C04871FieldSpecified As Boolean
    
    Private q06C04872Field As Decimal
    
    Private q06C04872FieldSpecified As Boolean
    
    Private q06C04881Field As Decimal
    
    Private q06C04881FieldSpecified As Boolean
    
    Private q06C04882Field As Decimal
    
    Private q06C04882FieldSpecified As Boolean
    
    Private q06C04891Field As Decimal
    
    Private q06C04891FieldSpecified As Boolean
    
    Private q06C04892Field As Decimal
    
    Private q06C04892FieldSpecified As Boolean
    
    Private q06C04901Field As Decimal
    
    Private q06C04901FieldSpecified As Boolean
    
    Private q06C04902Field As Decimal
    
    Private q06C04902FieldSpecified As Boolean
    
    Private q06C04911Field As Decimal
    
    Private q06C04911FieldSpecified As Boolean
    
    Private q06C04912Field As Decimal
    
    Private q06C04912FieldSpecified As Boolean
    
    Private q06C04921Field As Decimal
    
    Private q06C04921FieldSpecified As Boolean
    
    Private q06C04922Field As Decimal
    
    Private q06C04922FieldSpecified As Boolean
    
    Private q06C04931Field As Decimal
    
    Private q06C04931FieldSpecified As Boolean
    
    Private q06C04932Field As Decimal
    
    Private q06C04932FieldSpecified As Boolean
    
    Private q06C04941Field As Decimal
    
    Private q06C04941FieldSpecified As Boolean
    
    Private q06C04942Field As Decimal
    
    Private q06C04942FieldSpecified As Boolean
    
    Private q06C04951Field As Decimal
    
    Private q06C04951FieldSpecified As Boolean
    
    Private q06C04952Field As Decimal
    
    Private q06C04952FieldSpecified As Boolean
    
    Private q06C04961Field As Decimal
    
    Private q06C04961FieldSpecified As Boolean
    
    Private q06C04962Field As Decimal
    
    Private q06C04962FieldSpecified As Boolean
    
    Private q06C04971Field As Decimal
    
    Private q06C04971FieldSpecified As Boolean
    
    Private q06C04972Field As Decimal
    
    Private q06C04972FieldSpecified As Boolean
    
    Private q06C04981Field As Decimal
    
    Private q06C04981FieldSpecified As Boolean
    
    Private q06C04982Field As Decimal
    
    Private q06C04982FieldSpecified As Boolean
    
    Private q06C04991Field As Decimal
    
    Private q06C04991FieldSpecified As Boolean
    
    Private q06C04992Field As Decimal
    
    Private q06C04992FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0500 follows group 0499 with no gap. Member 1 here is value 216 + 45 × 2 + 1 = 307 of
    ''' the q06 block.
    ''' </summary>
    Private q06C05001Field As Decimal
    
    Private q06C05001FieldSpecified As Boolean
    
    Private q06C05002Field As Decimal
    
    Private q06C05002FieldSpecified As Boolean
    
    Private q06C05011Field As Decimal
    
    Private q06C05011FieldSpecified As Boolean
    
    Private q06C05012Field As Decimal
    
    Private q06C05012FieldSpecified As Boolean
    
    Private q06C05021Field As Decimal
    
    Private q06C05021FieldSpecified As Boolean
    
    Private q06C05022Field As Decimal
    
    Private q06C05022FieldSpecified As Boolean
    
    Private q06C05031Field As Decimal
    
    Private q06C05031FieldSpecified As Boolean
    
    Private q06C05032Field As Decimal
    
    Private q06C05032FieldSpecified As Boolean
    
    Private q06C05041Field As Decimal
    
    Private q06C05041FieldSpecified As Boolean
    
    Private q06C05042Field As Decimal
    
    Private q06C05042FieldSpecified As Boolean
    
    Private q06C05051Field As Decimal
    
    Private q06C05051FieldSpecified As Boolean
    
    Private q06C05052Field As Decimal
    
    Private q06C05052FieldSpecified As Boolean
    
    Private q06C05061Field As Decimal
    
    Private q06C05061FieldSpecified As Boolean
    
    Private q06C05062Field As Decimal
    
    Private q06C05062FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group 0507 closes the q06 block, which in total holds 216 + 106 = 322 values.
    ''' </summary>
    Private q06C05071Field As Decimal
    
    Private q06C05071FieldSpecified As Boolean
    
    ''' <summary>
    ''' This is the last q06 value. The position formula gives 216 + 52 × 2 + 2 = 322, which matches
    ''' the block's total.
    ''' </summary>
    Private q06C05072Field As Decimal
    
    Private q06C05072FieldSpecified As Boolean
    
    ''' <summary>
    ''' Each Nota has a Boolean indicator with its own flag, which gives three states. With the flag
    ''' False the note is unanswered; with the flag True the indicator is either an explicit no
    ''' (False) or a yes (True). The notes run from Nota1 to Nota45.
    ''' </summary>
    Private q070701Nota1indicadorField As Boolean
    
    ''' <summary>
    ''' Boolean defaults to False, so an explicit no is told apart from no answer only by setting
    ''' this flag.
    ''' </summary>
    Private q070701Nota1indicadorFieldSpecified As Boolean
    
    ''' <summary>
    ''' Comments are Strings and carry no flag. Nothing is the absent state, and any other value
    ''' counts as a present comment.
    ''' </summary>
    Private q070701Nota1comentarioField As String
    
    ''' <summary>
    ''' Nota2 has the same shape as Nota1, an indicator with its flag and one comment, with nothing
    ''' else.
    ''' </summary>
    Private q070702Nota2indicadorField As Boolean
    
    ''' <summary>
    ''' As with Nota1, there are three states: flag False, flag True with False, and flag True with
    ''' True. Writing the indicator without raising the flag leaves the note unanswered, even when
    ''' the indicator reads True.
    ''' </summary>
    Private q070702Nota2indicadorFieldSpecified As Boolean
    
    Private q070702Nota2comentarioField As String
    
    ''' <summary>
    ''' Nota3 has the same indicator, flag and comment as Nota1 and Nota2. In the q0707 names the
    ''' two digits after 0707 repeat the note number, so q070703 belongs to Nota3 and q070745 to
    ''' Nota45.
    ''' </summary>
    Private q070703Nota3indicadorField As Boolean
    
    Private q070703Nota3indicadorFieldSpecified As Boolean
    
    Private q070703Nota3comentarioField As String
    
    ''' <summary>
    ''' Nota4 is the first note with detail lines. Its fields are this indicator and its flag, the
    ''' q070704Nota4listaField array and one comment.
    ''' </summary>
    Private q070704Nota4indicadorField As Boolean
    
    Private q070704Nota4indicadorFieldSpecified As Boolean
    
    ''' <summary>
    ''' The Nota4 detail lines are an array with no flag, so Nothing means no lines. An array has a
    ''' fixed length: adding a line means building a longer array, for example with ReDim Preserve,
    ''' and any single element can itself be Nothing.
    ''' </summary>
    Private q070704Nota4listaField() As AnexoCTypeQ070704Nota4linha
    
    ''' <summary>
    ''' The indicator, the list and the comment are separate fields. No rule here ties the presence
    ''' of lines to the indicator's value.
    ''' </summary>
    Private q070704Nota4comentarioField As String
    
    ''' <summary>
    ''' Nota5 returns to the plain shape of an indicator, its flag and one comment.
    ''' </summary>
    Private q070705Nota5indicadorField As Boolean
    
    Private q070705Nota5indicadorFieldSpecified As Boolean
    
    Private q070705Nota5comentarioField As String
    
    ''' <summary>
    ''' Nota6 repeats the shape of Nota4 with its own line type, AnexoCTypeQ070706Nota6linha: an
    ''' indicator with its flag, a detail array and a comment.
    ''' </summary>
    Private q070706Nota6indicadorField As Boolean
    
    Private q070706Nota6indicadorFieldSpecified As Boolean
    
    ''' <summary>
    ''' The Nota6 lines follow the same rules as the Nota4 list, with absence shown by Nothing and
    ''' no flag.
    ''' </summary>
    Private q070706Nota6listaField() As AnexoCTypeQ070706Nota6linha
    
    ''' <summary>
    ''' For Each over q070706Nota6listaField throws NullReferenceException while the array is
    ''' Nothing, but runs zero times over a zero-length array. Test for Nothing before looping over
    ''' any of the detail arrays.
    ''' </summary>
    Private q070706Nota6comentarioField As String
    
    ''' <summary>
    ''' Nota7 holds this indicator with its flag, fifteen Long values each with a flag, and one
    ''' comment.
    ''' </summary>
    Private q070707Nota7indicadorField As Boolean
    
    Private q070707Nota7indicadorFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nota7 holds Long values rather than Decimal: fifteen of them, C0637 to C0651, whole numbers
    ''' only.
    ''' </summary>
    Private q070707Nota7C0637Field As Long
    
    ''' <summary>
    ''' Option Strict is Off, so a Decimal or Double can be assigned to these Long fields without a
    ''' cast. It is rounded to the nearest whole number with ties to even: 2.5 becomes 2, 3.5
    ''' becomes 4, and -2.5 becomes -2. A value beyond ±9,223,372,036,854,775,807 throws
    ''' OverflowException.
    ''' </summary>
    Private q070707Nota7C0637FieldSpecified As Boolean
    
    ''' <summary>
    ''' Each Nota7 value has its own flag, independent of the Nota7 indicator. Nothing here clears
    ''' the values when the indicator is set to False.
    ''' </summary>
    Private q070707Nota7C0638Field As Long
    
    ''' <summary>
    ''' Dividing two Long values with / gives a Double, so with C0637 = 7 and C0638 = 2 the quotient
    ''' is 3.5. The \ operator truncates toward zero instead: 7 \ 2 is 3 and -7 \ 2 is -3.
    ''' </summary>
    Private q070707Nota7C0638FieldSpecified As Boolean
    
    ''' <summary>
    ''' Long arithmetic is overflow-checked in Visual Basic by default. Adding two Nota7 values
    ''' whose sum passes 9,223,372,036,854,775,807 throws OverflowException rather than wrapping to
    ''' a negative number.
    ''' </summary>
    Private q070707Nota7C0639Field As Long
    
    Private q070707Nota7C0639FieldSpecified As Boolean
    
    Private q070707Nota7C0640Field As Long
    
    Private q070707Nota7C0640FieldSpecified As Boolean
    
    Private q070707Nota7C0641Field As Long
    
    Private q070707Nota7C0641FieldSpecified As Boolean
    
    Private q070707Nota7C0642Field As Long
    
    Private q070707Nota7C0642FieldSpecified As Boolean
    
    Private q070707Nota7C0643Field As Long
    
    Private q070707Nota7C0643FieldSpecified As Boolean
    
    Private q070707Nota7C0644Field As Long
    
    Private q070707Nota7C0644FieldSpecified As Boolean
    
    ''' <summary>
    ''' An expression that mixes a Long with a Decimal widens the Long, so C0645 + 0.5D is a Decimal
    ''' that keeps its fraction until it is assigned back to a Long field.
    ''' </summary>
    Private q070707Nota7C0645Field As Long
    
    Private q070707Nota7C0645FieldSpecified As Boolean
    
    Private q070707Nota7C0646Field As Long
    
    Private q070707Nota7C0646FieldSpecified As Boolean
    
    Private q070707Nota7C0647Field As Long
    
    Private q070707Nota7C0647FieldSpecified As Boolean
    
    Private q070707Nota7C0648Field As Long
    
    Private q070707Nota7C0648FieldSpecified As Boolean
    
    Private q070707Nota7C0649Field As Long
    
    Private q070707Nota7C0649FieldSpecified As Boolean
    
    Private q070707Nota7C0650Field As Long
    
    Private q070707Nota7C0650FieldSpecified As Boolean
    
    Private q070707Nota7C0651Field As Long
    
    ''' <summary>
    ''' C0651 is the last of the fifteen Nota7 values. The numbering continues at C0652 in Nota8.
    ''' </summary>
    Private q070707Nota7C0651FieldSpecified As Boolean
    
    ''' <summary>
    ''' A single comment serves all fifteen Nota7 values.
    ''' </summary>
    Private q070707Nota7comentarioField As String
    
    ''' <summary>
    ''' Nota8 holds this indicator with its flag, eleven Decimal values each with a flag, and one
    ''' comment.
    ''' </summary>
    Private q070708Nota8indicadorField As Boolean
    
    Private q070708Nota8indicadorFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nota8 holds eleven Decimals, C0652 to C0662, numbered on from Nota7's C0651.
    ''' </summary>
    Private q070708Nota8C0652Field As Decimal
    
    ''' <summary>
    ''' Nota8 values are Decimal, while Nota7's are Long. A number such as 12.75 fits C0652 exactly
    ''' but would be rounded to 13 if it were stored one field earlier, in C0651.
    ''' </summary>
    Private q070708Nota8C0652FieldSpecified As Boolean
    
    Private q070708Nota8C0653Field As Decimal
    
    Private q070708Nota8C0653FieldSpecified As Boolean
    
    Private q070708Nota8C0654Field As Decimal
    
    Private q070708Nota8C0654FieldSpecified As Boolean
    
    Private q070708Nota8C0655Field As Decimal
    
    Private q070708Nota8C0655FieldSpecified As Boolean
    
    Private q070708Nota8C0656Field As Decimal
    
    Private q070708Nota8C0656FieldSpecified As Boolean
    
    Private q070708Nota8C0657Field As Decimal
    
    Private q070708Nota8C0657FieldSpecified As Boolean
    
    Private q070708Nota8C0658Field As Decimal
    
    Private q070708Nota8C0658FieldSpecified As Boolean
    
    Private q070708Nota8C0659Field As Decimal
    
    Private q070708Nota8C0659FieldSpecified As Boolean
    
    Private q070708Nota8C0660Field As Decimal
    
    Private q070708Nota8C0660FieldSpecified As Boolean
    
    Private q070708Nota8C0661Field As Decimal
    
    Private q070708Nota8C0661FieldSpecified As Boolean
    
    ''' <summary>
    ''' C0662 is the last Nota8 value. The next C number, C0663, opens Nota24, not Nota9.
    ''' </summary>
    Private q070708Nota8C0662Field As Decimal
    
    Private q070708Nota8C0662FieldSpecified As Boolean
    
    Private q070708Nota8comentarioField As String
    
    ''' <summary>
    ''' Notas 9 to 21 hold only an indicator and a comment. The comment can be present or absent
    ''' whatever the indicator says.
    ''' </summary>
    Private q070709Nota9indicadorField As Boolean
    
    Private q070709Nota9indicadorFieldSpecified As Boolean
    
    Private q070709Nota9comentarioField As String
    
    Private q070710Nota10indicadorField As Boolean
    
    Private q070710Nota10indicadorFieldSpecified As Boolean
    
    Private q070710Nota10comentarioField As String
    
    Private q070711Nota11indicadorField As Boolean
    
    Private q070711Nota11indicadorFieldSpecified As Boolean
    
    Private q070711Nota11comentarioField As String
    
    Private q070712Nota12indicadorField As Boolean
    
    Private q070712Nota12indicadorFieldSpecified As Boolean
    
    Private q070712Nota12comentarioField As String
    
    Private q070713Nota13indicadorField As Boolean
    
    Private q070713Nota13indicadorFieldSpecified As Boolean
    
    Private q070713Nota13comentarioField As String
    
    Private q070714Nota14indicadorField As Boolean
    
    Private q070714Nota14indicadorFieldSpecified As Boolean
    
    Private q070714Nota14comentarioField As String
    
    ''' <summary>
    ''' Answering a note with no takes two writes: indicator False and flag True. Raising only the
    ''' flag gives the same answer, because the indicator already defaults to False. Raising only
    ''' the indicator leaves the note unanswered.
    ''' </summary>
    Private q070715Nota15indicadorField As Boolean
    
    Private q070715Nota15indicadorFieldSpecified As Boolean
    
    Private q070715Nota15comentarioField As String
    
    Private q070716Nota16indicadorField As Boolean
    
    Private q070716Nota16indicadorFieldSpecified As Boolean
    
    Private q070716Nota16comentarioField As String
    
    Private q070717Nota17indicadorField As Boolean
    
    Private q070717Nota17indicadorFieldSpecified As Boolean
    
    Private q070717Nota17comentarioField As String
    
    Private q070718Nota18indicadorField As Boolean
    
    Private q070718Nota18indicadorFieldSpecified As Boolean
    
    Private q070718Nota18comentarioField As String
    
    Private q070719Nota19indicadorField As Boolean
    
    Private q070719Nota19indicadorFieldSpecified As Boolean
    
    Private q070719Nota19comentarioField As String
    
    Private q070720Nota20indicadorField As Boolean
    
    Private q070720Nota20indicadorFieldSpecified As Boolean
    
    Private q070720Nota20comentarioField As String
    
    Private q070721Nota21indicadorField As Boolean
    
    Private q070721Nota21indicadorFieldSpecified As Boolean
    
    Private q070721Nota21comentarioField As String
    
    ''' <summary>
    ''' Nota22 keeps 371 flags: this one for the indicator and one for each of its 370 values.
    ''' Clearing the note means lowering all of them.
    ''' </summary>
    Private q070722Nota22indicadorField As Boolean
    
    Private q070722Nota22indicadorFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nota22 repeats a five-member group. The member ending in 1 is a Long, and members 2 to 5 are
    ''' Decimal. The groups run from C0765 to C0799 and from C1600 to C1638, 74 groups and 370
    ''' values.
    ''' </summary>
    Private q070722Nota22C07651Field As Long
    
    ''' <summary>
    ''' A Long holds no fraction. A Decimal assigned here loses its fractional part by rounding with
    ''' ties to even.
    ''' </summary>
    Private q070722Nota22C07651FieldSpecified As Boolean
    
    ''' <summary>
    ''' Members 2 to 5 may hold fractions, unlike member 1 of the same group.
    ''' </summary>
    Private q070722Nota22C07652Field As Decimal
    
    ''' <summary>
    ''' In Nota22 the group is the four digits after C and the member is the last digit, so C07652
    ''' is group 0765, member 2.
    ''' </summary>
    Private q070722Nota22C07652FieldSpecified As Boolean
    
    Private q070722Nota22C07653Field As Decimal
    
    Private q070722Nota22C07653FieldSpecified As Boolean
    
    Private q070722Nota22C07654Field As Decimal
    
    Private q070722Nota22C07654FieldSpecified As Boolean
    
    Private q070722Nota22C07655Field As Decimal
    
    Private q070722Nota22C07655FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group C0766 again starts with a Long. Moving a value from member 1 to member 2 changes its
    ''' type as well as its position.
    ''' </summary>
    Private q070722Nota22C07661Field As Long
    
    Private q070722Nota22C07661FieldSpecified As Boolean
    
    Private q070722Nota22C07662Field As Decimal
    
    Private q070722Nota22C07662FieldSpecified As Boolean
    
    Private q070722Nota22C07663Field As Decimal
    
    Private q070722Nota22C07663FieldSpecified As Boolean
    
    Private q070722Nota22C07664Field As Decimal
    
    Private q070722Nota22C07664FieldSpecified As Boolean
    
    Private q070722Nota22C07665Field As Decimal
    
    Private q070722Nota22C07665FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group C0767, like every Nota22 group, mixes types. Copying the Decimal in C07672 into the
    ''' Long in C07671 drops the fraction, while copying the other way keeps the value exactly.
    ''' </summary>
    Private q070722Nota22C07671Field As Long
    
    Private q070722Nota22C07671FieldSpecified As Boolean
    
    Private q070722Nota22C07672Field As Decimal
    
    Private q070722Nota22C07672FieldSpecified As Boolean
    
    Private q070722Nota22C07673Field As Decimal
    
    Private q070722Nota22C07673FieldSpecified As Boolean
    
    Private q070722Nota22C07674Field As Decimal
    
    Private q070722Nota22C07674FieldSpecified As Boolean
    
    Private q070722Nota22C07675Field As Decimal
    
    Private q070722Nota22C07675FieldSpecified As Boolean
    
    Private q070722Nota22C07681Field As Long
    
    Private q070722Nota22C07681FieldSpecified As Boolean
    
    Private q070722Nota22C07682Field As Decimal
    
    Private q070722Nota22C07682FieldSpecified As Boolean
    
    Private q070722Nota22C07683Field As Decimal
    
    Private q070722Nota22C07683FieldSpecified As Boolean
    
    Private q070722Nota22C07684Field As Decimal
    
    Private q070722Nota22C07684FieldSpecified As Boolean
    
    Private q070722Nota22C07685Field As Decimal
    
    Private q070722Nota22C07685FieldSpecified As Boolean
    
    Private q070722Nota22C07691Field As Long
    
    Private q070722Nota22C07691FieldSpecified As Boolean
    
    Private q070722Nota22C07692Field As Decimal
    
    Private q070722Nota22C07692FieldSpecified As Boolean
    
    Private q070722Nota22C07693Field As Decimal
    
    Private q070722Nota22C07693FieldSpecified As Boolean
    
    Private q070722Nota22C07694Field As Decimal
    
    Private q070722Nota22C07694FieldSpecified As Boolean
    
    Private q070722Nota22C07695Field As Decimal
    
    Private q070722Nota22C07695FieldSpecified As Boolean
    
    ''' <summary>
    ''' A group's index in the first Nota22 run is its number minus 764, so C0770 is the sixth group
    ''' and its values are 26 to 30 of the note.
    ''' </summary>
    Private q070722Nota22C07701Field As Long
    
    Private q070722Nota22C07701FieldSpecified As Boolean
    
    Private q070722Nota22C07702Field As Decimal
    
    Private q070722Nota22C07702FieldSpecified As Boolean
    
    Private q070722Nota22C07703Field As Decimal
    
    Private q070722Nota22C07703FieldSpecified As Boolean
    
    Private q070722Nota22C07704Field As Decimal
    
    Private q070722Nota22C07704FieldSpecified As Boolean
    
    Private q070722Nota22C07705Field As Decimal
    
    Private q070722Nota22C07705FieldSpecified As Boolean
    
    Private q070722Nota22C07711Field As Long
    
    Private q070722Nota22C07711FieldSpecified As Boolean
    
    Private q070722Nota22C07712Field As Decimal
    
    Private q070722Nota22C07712FieldSpecified As Boolean
    
    Private q070722Nota22C07713Field As Decimal
    
    Private q070722Nota22C07713FieldSpecified As Boolean
    
    Private q070722Nota22C07714Field As Decimal
    
    Private q070722Nota22C07714FieldSpecified As Boolean
    
    Private q070722Nota22C07715Field As Decimal
    
    Private q070722Nota22C07715FieldSpecified As Boolean
    
    Private q070722Nota22C07721Field As Long
    
    Private q070722Nota22C07721FieldSpecified As Boolean
    
    Private q070722Nota22C07722Field As Decimal
    
    Private q070722Nota22C07722FieldSpecified As Boolean
    
    Private q070722Nota22C07723Field As Decimal
    
    Private q070722Nota22C07723FieldSpecified As Boolean
    
    Private q070722Nota22C07724Field As Decimal
    
    Private q070722Nota22C07724FieldSpecified As Boolean
    
    Private q070722Nota22C07725Field As Decimal
    
    Private q070722Nota22C07725FieldSpecified As Boolean
    
    Private q070722Nota22C07731Field As Long
    
    Private q070722Nota22C07731FieldSpecified As Boolean
    
    Private q070722Nota22C07732Field As Decimal
    
    Private q070722Nota22C07732FieldSpecified As Boolean
    
    Private q070722Nota22C07733Field As Decimal
    
    Private q070722Nota22C07733FieldSpecified As Boolean
    
    Private q070722Nota22C07734Field As Decimal
    
    Private q070722Nota22C07734FieldSpecified As Boolean
    
    Private q070722Nota22C07735Field As Decimal
    
    Private q070722Nota22C07735FieldSpecified As Boolean
    
    Private q070722Nota22C07741Field As Long
    
    Private q070722Nota22C07741FieldSpecified As Boolean
    
    Private q070722Nota22C07742Field As Decimal
    
    Private q070722Nota22C07742FieldSpecified As Boolean
    
    Private q070722Nota22C07743Field As Decimal
    
    Private q070722Nota22C07743FieldSpecified As Boolean
    
    Private q070722Nota22C07744Field As Decimal
    
    Private q070722Nota22C07744FieldSpecified As Boolean
    
    Private q070722Nota22C07745Field As Decimal
    
    Private q070722Nota22C07745FieldSpecified As Boolean
    
    Private q070722Nota22C07751Field As Long
    
    Private q070722Nota22C07751FieldSpecified As Boolean
    
    Private q070722Nota22C07752Field As Decimal
    
    Private q070722Nota22C07752FieldSpecified As Boolean
    
    Private q070722Nota22C07753Field As Decimal
    
    Private q070722Nota22C07753FieldSpecified As Boolean
    
    Private q070722Nota22C07754Field As Decimal
    
    Private q070722Nota22C07754FieldSpecified As Boolean
    
    Private q070722Nota22C07755Field As Decimal
    
    Private q070722Nota22C07755FieldSpecified As Boolean
    
    Private q070722Nota22C07761Field As Long
    
    Private q070722Nota22C07761FieldSpecified As Boolean
    
    Private q070722Nota22C07762Field As Decimal
    
    Private q070722Nota22C07762FieldSpecified As Boolean
    
    Private q070722Nota22C07763Field As Decimal
    
    Private q070722Nota22C07763FieldSpecified As Boolean
    
    Private q070722Nota22C07764Field As Decimal
    
    Private q070722Nota22C07764FieldSpecified As Boolean
    
    Private q070722Nota22C07765Field As Decimal
    
    Private q070722Nota22C07765FieldSpecified As Boolean
    
    Private q070722Nota22C07771Field As Long
    
    Private q070722Nota22C07771FieldSpecified As Boolean
    
    Private q070722Nota22C07772Field As Decimal
    
    Private q070722Nota22C07772FieldSpecified As Boolean
    
    Private q070722Nota22C07773Field As Decimal
    
    Private q070722Nota22C07773FieldSpecified As Boolean
    
    Private q070722Nota22C07774Field As Decimal
    
    Private q070722Nota22C07774FieldSpecified As Boolean
    
    Private q070722Nota22C07775Field As Decimal
    
    Private q070722Nota22C07775FieldSpecified As Boolean
    
    Private q070722Nota22C07781Field As Long
    
    Private q070722Nota22C07781FieldSpecified As Boolean
    
    Private q070722Nota22C07782Field As Decimal
    
    Private q070722Nota22C07782FieldSpecified As Boolean
    
    Private q070722Nota22C07783Field As Decimal
    
    Private q070722Nota22C07783FieldSpecified As Boolean
    
    Private q070722Nota22C07784Field As Decimal
    
    Private q070722Nota22C07784FieldSpecified As Boolean
    
    Private q070722Nota22C07785Field As Decimal
    
    Private q070722Nota22C07785FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group C0779 has index 779 - 764 = 15 and holds values 71 to 75 of Nota22.
    ''' </summary>
    Private q070722Nota22C07791Field As Long
    
    Private q070722Nota22C07791FieldSpecified As Boolean
    
    Private q070722Nota22C07792Field As Decimal
    
    Private q070722Nota22C07792FieldSpecified As Boolean
    
    Private q070722Nota22C07793Field As Decimal
    
    Private q070722Nota22C07793FieldSpecified As Boolean
    
    Private q070722Nota22C07794Field As Decimal
    
    Private q070722Nota22C07794FieldSpecified As Boolean
    
    Private q070722Nota22C07795Field As Decimal
    
    Private q070722Nota22C07795FieldSpecified As Boolean
    
    Private q070722Nota22C07801Field As Long
    
    Private q070722Nota22C07801FieldSpecified As Boolean
    
    Private q070722Nota22C07802Field As Decimal
    
    Private q070722Nota22C07802FieldSpecified As Boolean
    
    Private q070722Nota22C07803Field As Decimal
    
    Private q070722Nota22C07803FieldSpecified As Boolean
    
    Private q070722Nota22C07804Field As Decimal
    
    Private q070722Nota22C07804FieldSpecified As Boolean
    
    Private q070722Nota22C07805Field As Decimal
    
    Private q070722Nota22C07805FieldSpecified As Boolean
    
    Private q070722Nota22C07811Field As Long
    
    Private q070722Nota22C07811FieldSpecified As Boolean
    
    Private q070722Nota22C07812Field As Decimal
    
    Private q070722Nota22C07812FieldSpecified As Boolean
    
    Private q070722Nota22C07813Field As Decimal
    
    Private q070722Nota22C07813FieldSpecified As Boolean
    
    Private q070722Nota22C07814Field As Decimal
    
    Private q070722Nota22C07814FieldSpecified As Boolean
    
    Private q070722Nota22C07815Field As Decimal
    
    Private q070722Nota22C07815FieldSpecified As Boolean
    
    Private q070722Nota22C07821Field As Long
    
    Private q070722Nota22C07821FieldSpecified As Boolean
    
    Private q070722Nota22C07822Field As Decimal
    
    Private q070722Nota22C07822FieldSpecified As Boolean
    
    Private q070722Nota22C07823Field As Decimal
    
    Private q070722Nota22C07823FieldSpecified As Boolean
    
    Private q070722Nota22C07824Field As Decimal
    
    Private q070722Nota22C07824FieldSpecified As Boolean
    
    Private q070722Nota22C07825Field As Decimal
    
    Private q070722Nota22C07825FieldSpecified As Boolean
    
    Private q070722Nota22C07831Field As Long
    
    Private q070722Nota22C07831FieldSpecified As Boolean
    
    Private q070722Nota22C07832Field As Decimal
    
    Private q070722Nota22C07832FieldSpecified As Boolean
    
    Private q070722Nota22C07833Field As Decimal
    
    Private q070722Nota22C07833FieldSpecified As Boolean
    
    Private q070722Nota22C07834Field As Decimal
    
    Private q070722Nota22C07834FieldSpecified As Boolean
    
    Private q070722Nota22C07835Field As Decimal
    
    Private q070722Nota22C07835FieldSpecified As Boolean
    
    Private q070722Nota22C07841Field As Long
    
    Private q070722Nota22C07841FieldSpecified As Boolean
    
    Private q070722Nota22C07842Field As Decimal
    
    Private q070722Nota22C07842FieldSpecified As Boolean
    
    Private q070722Nota22C07843Field As Decimal
    
    Private q070722Nota22C07843FieldSpecified As Boolean
    
    Private q070722Nota22C07844Field As Decimal
    
    Private q070722Nota22C07844FieldSpecified As Boolean
    
    Private q070722Nota22C07845Field As Decimal
    
    Private q070722Nota22C07845FieldSpecified As Boolean
    
    Private q070722Nota22C07851Field As Long
    
    Private q070722Nota22C07851FieldSpecified As Boolean
    
    Private q070722Nota22C07852Field As Decimal
    
    Private q070722Nota22C07852FieldSpecified As Boolean
    
    Private q070722Nota22C07853Field As Decimal
    
    Private q070722Nota22C07853FieldSpecified As Boolean
    
    Private q070722Nota22C07854Field As Decimal
    
    Private q070722Nota22C07854FieldSpecified As Boolean
    
    Private q070722Nota22C07855Field As Decimal
    
    Private q070722Nota22C07855FieldSpecified As Boolean
    
    Private q070722Nota22C07861Field As Long
    
    Private q070722Nota22C07861FieldSpecified As Boolean
    
    Private q070722Nota22C07862Field As Decimal
    
    Private q070722Nota22C07862FieldSpecified As Boolean
    
    Private q070722Nota22C07863Field As Decimal
    
    Private q070722Nota22C07863FieldSpecified As Boolean
    
    Private q070722Nota22C07864Field As Decimal
    
    Private q070722Nota22C07864FieldSpecified As Boolean
    
    Private q070722Nota22C07865Field As Decimal
    
    Private q070722Nota22C07865FieldSpecified As Boolean
    
    Private q070722Nota22C07871Field As Long
    
    Private q070722Nota22C07871FieldSpecified As Boolean
    
    Private q070722Nota22C07872Field As Decimal
    
    Private q070722Nota22C07872FieldSpecified As Boolean
    
    Private q070722Nota22C07873Field As Decimal
    
    Private q070722Nota22C07873FieldSpecified As Boolean
    
    Private q070722Nota22C07874Field As Decimal
    
    Private q070722Nota22C07874FieldSpecified As Boolean
    
    Private q070722Nota22C07875Field As Decimal
    
    Private q070722Nota22C07875FieldSpecified As Boolean
    
    Private q070722Nota22C07881Field As Long
    
    Private q070722Nota22C07881FieldSpecified As Boolean
    
    Private q070722Nota22C07882Field As Decimal
    
    Private q070722Nota22C07882FieldSpecified As Boolean
    
    Private q070722Nota22C07883Field As Decimal
    
    Private q070722Nota22C07883FieldSpecified As Boolean
    
    Private q070722Nota22C07884Field As Decimal
    
    Private q070722Nota22C07884FieldSpecified As Boolean
    
    Private q070722Nota22C07885Field As Decimal
    
    Private q070722Nota22C07885FieldSpecified As Boolean
    
    Private q070722Nota22C07891Field As Long
    
    Private q070722Nota22C07891FieldSpecified As Boolean
    
    Private q070722Nota22C07892Field As Decimal
    
    Private q070722Nota22C07892FieldSpecified As Boolean
    
    Private q070722Nota22C07893Field As Decimal
    
    Private q070722Nota22C07893FieldSpecified As Boolean
    
    Private q070722Nota22C07894Field As Decimal
    
    Private q070722Nota22C07894FieldSpecified As Boolean
    
    Private q070722Nota22C07895Field As Decimal
    
    Private q070722Nota22C07895FieldSpecified As Boolean
    
    Private q070722Nota22C07901Field As Long
    
    Private q070722Nota22C07901FieldSpecified As Boolean
    
    Private q070722Nota22C07902Field As Decimal
    
    Private q070722Nota22C07902FieldSpecified As Boolean
    
    Private q070722Nota22C07903Field As Decimal
    
    Private q070722Nota22C07903FieldSpecified As Boolean
    
    Private q070722Nota22C07904Field As Decimal
    
    Private q070722Nota22C07904FieldSpecified As Boolean
    
    Private q070722Nota22C07905Field As Decimal
    
    Private q070722Nota22C07905FieldSpecified As Boolean
    
    Private q070722Nota22C07911Field As Long
    
    Private q070722Nota22C07911FieldSpecified As Boolean
    
    Private q070722Nota22C07912Field As Decimal
    
    Private q070722Nota22C07912FieldSpecified As Boolean
    
    Private q070722Nota22C07913Field As Decimal
    
    Private q070722Nota22C07913FieldSpecified As Boolean
    
    Private q070722Nota22C07914Field As Decimal
    
    Private q070722Nota22C07914FieldSpecified As Boolean
    
    Private q070722Nota22C07915Field As Decimal
    
    Private q070722Nota22C07915FieldSpecified As Boolean
    
    Private q070722Nota22C07921Field As Long
    
    Private q070722Nota22C07921FieldSpecified As Boolean
    
    Private q070722Nota22C07922Field As Decimal
    
    Private q070722Nota22C07922FieldSpecified As Boolean
    
    Private q070722Nota22C07923Field As Decimal
    
    Private q070722Nota22C07923FieldSpecified As Boolean
    
    Private q070722Nota22C07924Field As Decimal
    
    Private q070722Nota22C07924FieldSpecified As Boolean
    
    Private q070722Nota22C07925Field As Decimal
    
    Private q070722Nota22C07925FieldSpecified As Boolean
    
    Private q070722Nota22C07931Field As Long
    
    Private q070722Nota22C07931FieldSpecified As Boolean
    
    Private q070722Nota22C07932Field As Decimal
    
    Private q070722Nota22C07932FieldSpecified As Boolean
    
    Private q070722Nota22C07933Field As Decimal
    
    Private q070722Nota22C07933FieldSpecified As Boolean
    
    Private q070722Nota22C07934Field As Decimal
    
    Private q070722Nota22C07934FieldSpecified As Boolean
    
    Private q070722Nota22C07935Field As Decimal
    
    Private q070722Nota22C07935FieldSpecified As Boolean
    
    Private q070722Nota22C07941Field As Long
    
    Private q070722Nota22C07941FieldSpecified As Boolean
    
    Private q070722Nota22C07942Field As Decimal
    
    Private q070722Nota22C07942FieldSpecified As Boolean
    
    Private q070722Nota22C07943Field As Decimal
    
    Private q070722Nota22C07943FieldSpecified As Boolean
    
    Private q070722Nota22C07944Field As Decimal
    
    Private q070722Nota22C07944FieldSpecified As Boolean
    
    Private q070722Nota22C07945Field As Decimal
    
    Private q070722Nota22C07945FieldSpecified As Boolean
    
    Private q070722Nota22C07951Field As Long
    
    Private q070722Nota22C07951FieldSpecified As Boolean
    
    Private q070722Nota22C07952Field As Decimal
    
    Private q070722Nota22C07952FieldSpecified As Boolean
    
    Private q070722Nota22C07953Field As Decimal
    
    Private q070722Nota22C07953FieldSpecified As Boolean
    
    Private q070722Nota22C07954Field As Decimal
    
    Private q070722Nota22C07954FieldSpecified As Boolean
    
    Private q070722Nota22C07955Field As Decimal
    
    Private q070722Nota22C07955FieldSpecified As Boolean
    
    Private q070722Nota22C07961Field As Long
    
    Private q070722Nota22C07961FieldSpecified As Boolean
    
    Private q070722Nota22C07962Field As Decimal
    
    Private q070722Nota22C07962FieldSpecified As Boolean
    
    Private q070722Nota22C07963Field As Decimal
    
    Private q070722Nota22C07963FieldSpecified As Boolean
    
    Private q070722Nota22C07964Field As Decimal
    
    Private q070722Nota22C07964FieldSpecified As Boolean
    
    Private q070722Nota22C07965Field As Decimal
    
    Private q070722Nota22C07965FieldSpecified As Boolean
    
    Private q070722Nota22C07971Field As Long
    
    Private q070722Nota22C07971FieldSpecified As Boolean
    
    Private q070722Nota22C07972Field As Decimal
    
    Private q070722Nota22C07972FieldSpecified As Boolean
    
    Private q070722Nota22C07973Field As Decimal
    
    Private q070722Nota22C07973FieldSpecified As Boolean
    
    Private q070722Nota22C07974Field As Decimal
    
    Private q070722Nota22C07974FieldSpecified As Boolean
    
    Private q070722Nota22C07975Field As Decimal
    
    Private q070722Nota22C07975FieldSpecified As Boolean
    
    Private q070722Nota22C07981Field As Long
    
    Private q070722Nota22C07981FieldSpecified As Boolean
    
    Private q070722Nota22C07982Field As Decimal
    
    Private q070722Nota22C07982FieldSpecified As Boolean
    
    Private q070722Nota22C07983Field As Decimal
    
    Private q070722Nota22C07983FieldSpecified As Boolean
    
    Private q070722Nota22C07984Field As Decimal
    
    Private q070722Nota22C07984FieldSpecified As Boolean
    
    Private q070722Nota22C07985Field As Decimal
    
    Private q070722Nota22C07985FieldSpecified As Boolean
    
    ''' <summary>
    ''' C0799 closes the first Nota22 run at index 35, which covers values 171 to 175. The next
    ''' group is C1600.
    ''' </summary>
    Private q070722Nota22C07991Field As Long
    
    Private q070722Nota22C07991FieldSpecified As Boolean
    
    Private q070722Nota22C07992Field As Decimal
    
    Private q070722Nota22C07992FieldSpecified As Boolean
    
    Private q070722Nota22C07993Field As Decimal
    
    Private q070722Nota22C07993FieldSpecified As Boolean
    
    Private q070722Nota22C07994Field As Decimal
    
    Private q070722Nota22C07994FieldSpecified As Boolean
    
    Private q070722Nota22C07995Field As Decimal
    
    Private q070722Nota22C07995FieldSpecified As Boolean
    
    ''' <summary>
    ''' The group numbering jumps from C0799 to C1600 here. Both runs belong to Nota22 and keep the
    ''' same shape: a Long first, then four Decimals.
    ''' </summary>
    Private q070722Nota22C16001Field As Long
    
    ''' <summary>
    ''' Each of the five members in a Nota22 group has its own flag, and there is no group-level
    ''' flag, so a group can hold its Long while its Decimals stay absent.
    ''' </summary>
    Private q070722Nota22C16001FieldSpecified As Boolean
    
    ''' <summary>
    ''' The second run counts its groups as number minus 1599, so C1600 has index 1 and C1638 has
    ''' index 39. Added to the 35 groups of the first run, that gives 74 groups.
    ''' </summary>
    Private q070722Nota22C16002Field As Decimal
    
    Private q070722Nota22C16002FieldSpecified As Boolean
    
    Private q070722Nota22C16003Field As Decimal
    
    Private q070722Nota22C16003FieldSpecified As Boolean
    
    Private q070722Nota22C16004Field As Decimal
    
    Private q070722Nota22C16004FieldSpecified As Boolean
    
    Private q070722Nota22C16005Field As Decimal
    
    Private q070722Nota22C16005FieldSpecified As Boolean
    
    Private q070722Nota22C16011Field As Long
    
    Private q070722Nota22C16011FieldSpecified As Boolean
    
    Private q070722Nota22C16012Field As Decimal
    
    Private q070722Nota22C16012FieldSpecified As Boolean
    
    Private q070722Nota22C16013Field As Decimal
    
    Private q070722Nota22C16013FieldSpecified As Boolean
    
    Private q070722Nota22C16014Field As Decimal
    
    Private q070722Nota22C16014FieldSpecified As Boolean
    
    Private q070722Nota22C16015Field As Decimal
    
    Private q070722Nota22C16015FieldSpecified As Boolean
    
    Private q070722Nota22C16021Field As Long
    
    Private q070722Nota22C16021FieldSpecified As Boolean
    
    Private q070722Nota22C16022Field As Decimal
    
    Private q070722Nota22C16022FieldSpecified As Boolean
    
    Private q070722Nota22C16023Field As Decimal
    
    Private q070722Nota22C16023FieldSpecified As Boolean
    
    Private q070722Nota22C16024Field As Decimal
    
    Private q070722Nota22C16024FieldSpecified As Boolean
    
    Private q070722Nota22C16025Field As Decimal
    
    Private q070722Nota22C16025FieldSpecified As Boolean
    
    Private q070722Nota22C16031Field As Long
    
    Private q070722Nota22C16031FieldSpecified As Boolean
    
    Private q070722Nota22C16032Field As Decimal
    
    Private q070722Nota22C16032FieldSpecified As Boolean
    
    Private q070722Nota22C16033Field As Decimal
    
    Private q070722Nota22C16033FieldSpecified As Boolean
    
    Private q070722Nota22C16034Field As Decimal
    
    Private q070722Nota22C16034FieldSpecified As Boolean
    
    Private q070722Nota22C16035Field As Decimal
    
    Private q070722Nota22C16035FieldSpecified As Boolean
    
    Private q070722Nota22C16041Field As Long
    
    Private q070722Nota22C16041FieldSpecified As Boolean
    
    Private q070722Nota22C16042Field As Decimal
    
    Private q070722Nota22C16042FieldSpecified As Boolean
    
    Private q070722Nota22C16043Field As Decimal
    
    Private q070722Nota22C16043FieldSpecified As Boolean
    
    Private q070722Nota22C16044Field As Decimal
    
    Private q070722Nota22C16044FieldSpecified As Boolean
    
    Private q070722Nota22C16045Field As Decimal
    
    Private q070722Nota22C16045FieldSpecified As Boolean
    
    Private q070722Nota22C16051Field As Long
    
    Private q070722Nota22C16051FieldSpecified As Boolean
    
    Private q070722Nota22C16052Field As Decimal
    
    Private q070722Nota22C16052FieldSpecified As Boolean
    
    Private q070722Nota22C16053Field As Decimal
    
    Private q070722Nota22C16053FieldSpecified As Boolean
    
    Private q070722Nota22C16054Field As Decimal
    
    Private q070722Nota22C16054FieldSpecified As Boolean
    
    Private q070722Nota22C16055Field As Decimal
    
    Private q070722Nota22C16055FieldSpecified As Boolean
    
    Private q070722Nota22C16061Field As Long
    
    Private q070722Nota22C16061FieldSpecified As Boolean
    
    Private q070722Nota22C16062Field As Decimal
    
    Private q070722Nota22C16062FieldSpecified As Boolean
    
    Private q070722Nota22C16063Field As Decimal
    
    Private q070722Nota22C16063FieldSpecified As Boolean
    
    Private q070722Nota22C16064Field As Decimal
    
    Private q070722Nota22C16064FieldSpecified As Boolean
    
    Private q070722Nota22C16065Field As Decimal
    
    Private q070722Nota22C16065FieldSpecified As Boolean
    
    Private q070722Nota22C16071Field As Long
    
    Private q070722Nota22C16071FieldSpecified As Boolean
    
    Private q070722Nota22C16072Field As Decimal
    
    Private q070722Nota22C16072FieldSpecified As Boolean
    
    Private q070722Nota22C16073Field As Decimal
    
    Private q070722Nota22C16073FieldSpecified As Boolean
    
    Private q070722Nota22C16074Field As Decimal
    
    Private q070722Nota22C16074FieldSpecified As Boolean
    
    Private q070722Nota22C16075Field As Decimal
    
    Private q070722Nota22C16075FieldSpecified As Boolean
    
    Private q070722Nota22C16081Field As Long
    
    Private q070722Nota22C16081FieldSpecified As Boolean
    
    Private q070722Nota22C16082Field As Decimal
    
    Private q070722Nota22C16082FieldSpecified As Boolean
    
    Private q070722Nota22C16083Field As Decimal
    
    Private q070722Nota22C16083FieldSpecified As Boolean
    
    Private q070722Nota22C16084Field As Decimal
    
    Private q070722Nota22C16084FieldSpecified As Boolean
    
    Private q070722Nota22C16085Field As Decimal
    
    Private q070722Nota22C16085FieldSpecified As Boolean
    
    Private q070722Nota22C16091Field As Long
    
    Private q070722Nota22C16091FieldSpecified As Boolean
    
    Private q070722Nota22C16092Field As Decimal
    
    Private q070722Nota22C16092FieldSpecified As Boolean
    
    Private q070722Nota22C16093Field As Decimal
    
    Private q070722Nota22C16093FieldSpecified As Boolean
    
    Private q070722Nota22C16094Field As Decimal
    
    Private q070722Nota22C16094FieldSpecified As Boolean
    
    Private q070722Nota22C16095Field As Decimal
    
    Private q070722Nota22C16095FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group C1610 has index 11 in the second run and is group 35 + 11 = 46 of Nota22, holding
    ''' values 226 to 230.
    ''' </summary>
    Private q070722Nota22C16101Field As Long
    
    Private q070722Nota22C16101FieldSpecified As Boolean
    
    Private q070722Nota22C16102Field As Decimal
    
    Private q070722Nota22C16102FieldSpecified As Boolean
    
    Private q070722Nota22C16103Field As Decimal
    
    Private q070722Nota22C16103FieldSpecified As Boolean
    
    Private q070722Nota22C16104Field As Decimal
    
    Private q070722Nota22C16104FieldSpecified As Boolean
    
    Private q070722Nota22C16105Field As Decimal
    
    Private q070722Nota22C16105FieldSpecified As Boolean
    
    Private q070722Nota22C16111Field As Long
    
    Private q070722Nota22C16111FieldSpecified As Boolean
    
    Private q070722Nota22C16112Field As Decimal
    
    Private q070722Nota22C16112FieldSpecified As Boolean
    
    Private q070722Nota22C16113Field As Decimal
    
    Private q070722Nota22C16113FieldSpecified As Boolean
    
    Private q070722Nota22C16114Field As Decimal
    
    Private q070722Nota22C16114FieldSpecified As Boolean
    
    Private q070722Nota22C16115Field As Decimal
    
    Private q070722Nota22C16115FieldSpecified As Boolean
    
    Private q070722Nota22C16121Field As Long
    
    Private q070722Nota22C16121FieldSpecified As Boolean
    
    Private q070722Nota22C16122Field As Decimal
    
    Private q070722Nota22C16122FieldSpecified As Boolean
    
    Private q070722Nota22C16123Field As Decimal
    
    Private q070722Nota22C16123FieldSpecified As Boolean
    
    Private q070722Nota22C16124Field As Decimal
    
    Private q070722Nota22C16124FieldSpecified As Boolean
    
    Private q070722Nota22C16125Field As Decimal
    
    Private q070722Nota22C16125FieldSpecified As Boolean
    
    Private q070722Nota22C16131Field As Long
    
    Private q070722Nota22C16131FieldSpecified As Boolean
    
    Private q070722Nota22C16132Field As Decimal
    
    Private q070722Nota22C16132FieldSpecified As Boolean
    
    Private q070722Nota22C16133Field As Decimal
    
    Private q070722Nota22C16133FieldSpecified As Boolean
    
    Private q070722Nota22C16134Field As Decimal
    
    Private q070722Nota22C16134FieldSpecified As Boolean
    
    Private q070722Nota22C16135Field As Decimal
    
    Private q070722Nota22C16135FieldSpecified As Boolean
    
    Private q070722Nota22C16141Field As Long
    
    Private q070722Nota22C16141FieldSpecified As Boolean
    
    Private q070722Nota22C16142Field As Decimal
    
    Private q070722Nota22C16142FieldSpecified As Boolean
    
    Private q070722Nota22C16143Field As Decimal
    
    Private q070722Nota22C16143FieldSpecified As Boolean
    
    Private q070722Nota22C16144Field As Decimal
    
    Private q070722Nota22C16144FieldSpecified As Boolean
    
    Private q070722Nota22C16145Field As Decimal
    
    Private q070722Nota22C16145FieldSpecified As Boolean
    
    Private q070722Nota22C16151Field As Long
    
    Private q070722Nota22C16151FieldSpecified As Boolean
    
    Private q070722Nota22C16152Field As Decimal
    
    Private q070722Nota22C16152FieldSpecified As Boolean
    
    Private q070722Nota22C16153Field As Decimal
    
    Private q070722Nota22C16153FieldSpecified As Boolean
    
    Private q070722Nota22C16154Field As Decimal
    
    Private q070722Nota22C16154FieldSpecified As Boolean
    
    Private q070722Nota22C16155Field As Decimal
    
    Private q070722Nota22C16155FieldSpecified As Boolean
    
    Private q070722Nota22C16161Field As Long
    
    Private q070722Nota22C16161FieldSpecified As Boolean
    
    Private q070722Nota22C16162Field As Decimal
    
    Private q070722Nota22C16162FieldSpecified As Boolean
    
    Private q070722Nota22C16163Field As Decimal
    
    Private q070722Nota22C16163FieldSpecified As Boolean
    
    Private q070722Nota22C16164Field As Decimal
    
    Private q070722Nota22C16164FieldSpecified As Boolean
    
    Private q070722Nota22C16165Field As Decimal
    
    Private q070722Nota22C16165FieldSpecified As Boolean
    
    Private q070722Nota22C16171Field As Long
    
    Private q070722Nota22C16171FieldSpecified As Boolean
    
    Private q070722Nota22C16172Field As Decimal
    
    Private q070722Nota22C16172FieldSpecified As Boolean
    
    Private q070722Nota22C16173Field As Decimal
    
    Private q070722Nota22C16173FieldSpecified As Boolean
    
    Private q070722Nota22C16174Field As Decimal
    
    Private q070722Nota22C16174FieldSpecified As Boolean
    
    Private q070722Nota22C16175Field As Decimal
    
    Private q070722Nota22C16175FieldSpecified As Boolean
    
    Private q070722Nota22C16181Field As Long
    
    Private q070722Nota22C16181FieldSpecified As Boolean
    
    Private q070722Nota22C16182Field As Decimal
    
    Private q070722Nota22C16182FieldSpecified As Boolean
    
    Private q070722Nota22C16183Field As Decimal
    
    Private q070722Nota22C16183FieldSpecified As Boolean
    
    Private q070722Nota22C16184Field As Decimal
    
    Private q070722Nota22C16184FieldSpecified As Boolean
    
    Private q070722Nota22C16185Field As Decimal
    
    Private q070722Nota22C16185FieldSpecified As Boolean
    
    Private q070722Nota22C16191Field As Long
    
    Private q070722Nota22C16191FieldSpecified As Boolean
    
    Private q070722Nota22C16192Field As Decimal
    
    Private q070722Nota22C16192FieldSpecified As Boolean
    
    Private q070722Nota22C16193Field As Decimal
    
    Private q070722Nota22C16193FieldSpecified As Boolean
    
    Private q070722Nota22C16194Field As Decimal
    
    Private q070722Nota22C16194FieldSpecified As Boolean
    
    Private q070722Nota22C16195Field As Decimal
    
    Private q070722Nota22C16195FieldSpecified As Boolean
    
    Private q070722Nota22C16201Field As Long
    
    Private q070722Nota22C16201FieldSpecified As Boolean
    
    Private q070722Nota22C16202Field As Decimal
    
    Private q070722Nota22C16202FieldSpecified As Boolean
    
    Private q070722Nota22C16203Field As Decimal
    
    Private q070722Nota22C16203FieldSpecified As Boolean
    
    Private q070722Nota22C16204Field As Decimal
    
    Private q070722Nota22C16204FieldSpecified As Boolean
    
    Private q070722Nota22C16205Field As Decimal
    
    Private q070722Nota22C16205FieldSpecified As Boolean
    
    Private q070722Nota22C16211Field As Long
    
    Private q070722Nota22C16211FieldSpecified As Boolean
    
    Private q070722Nota22C16212Field As Decimal
    
    Private q070722Nota22C16212FieldSpecified As Boolean
    
    Private q070722Nota22C16213Field As Decimal
    
    Private q070722Nota22C16213FieldSpecified As Boolean
    
    Private q070722Nota22C16214Field As Decimal
    
    Private q070722Nota22C16214FieldSpecified As Boolean
    
    Private q070722Nota22C16215Field As Decimal
    
    Private q070722Nota22C16215FieldSpecified As Boolean
    
    Private q070722Nota22C16221Field As Long
    
    Private q070722Nota22C16221FieldSpecified As Boolean
    
    Private q070722Nota22C16222Field As Decimal
    
    Private q070722Nota22C16222FieldSpecified As Boolean
    
    Private q070722Nota22C16223Field As Decimal
    
    Private q070722Nota22C16223FieldSpecified As Boolean
    
    Private q070722Nota22C16224Field As Decimal
    
    Private q070722Nota22C16224FieldSpecified As Boolean
    
    Private q070722Nota22C16225Field As Decimal
    
    Private q070722Nota22C16225FieldSpecified As Boolean
    
    Private q070722Nota22C16231Field As Long
    
    Private q070722Nota22C16231FieldSpecified As Boolean
    
    Private q070722Nota22C16232Field As Decimal
    
    Private q070722Nota22C16232FieldSpecified As Boolean
    
    Private q070722Nota22C16233Field As Decimal
    
    Private q070722Nota22C16233FieldSpecified As Boolean
    
    Private q070722Nota22C16234Field As Decimal
    
    Private q070722Nota22C16234FieldSpecified As Boolean
    
    Private q070722Nota22C16235Field As Decimal
    
    Private q070722Nota22C16235FieldSpecified As Boolean
    
    Private q070722Nota22C16241Field As Long
    
    Private q070722Nota22C16241FieldSpecified As Boolean
    
    Private q070722Nota22C16242Field As Decimal
    
    Private q070722Nota22C16242FieldSpecified As Boolean
    
    Private q070722Nota22C16243Field As Decimal
    
    Private q070722Nota22C16243FieldSpecified As Boolean
    
    Private q070722Nota22C16244Field As Decimal
    
    Private q070722Nota22C16244FieldSpecified As Boolean
    
    Private q070722Nota22C16245Field As Decimal
    
    Private q070722Nota22C16245FieldSpecified As Boolean
    
    Private q070722Nota22C16251Field As Long
    
    Private q070722Nota22C16251FieldSpecified As Boolean
    
    Private q070722Nota22C16252Field As Decimal
    
    Private q070722Nota22C16252FieldSpecified As Boolean
    
    Private q070722Nota22C16253Field As Decimal
    
    Private q070722Nota22C16253FieldSpecified As Boolean
    
    Private q070722Nota22C16254Field As Decimal
    
    Private q070722Nota22C16254FieldSpecified As Boolean
    
    Private q070722Nota22C16255Field As Decimal
    
    Private q070722Nota22C16255FieldSpecified As Boolean
    
    Private q070722Nota22C16261Field As Long
    
    Private q070722Nota22C16261FieldSpecified As Boolean
    
    Private q070722Nota22C16262Field As Decimal
    
    Private q070722Nota22C16262FieldSpecified As Boolean
    
    Private q070722Nota22C16263Field As Decimal
    
    Private q070722Nota22C16263FieldSpecified As Boolean
    
    Private q070722Nota22C16264Field As Decimal
    
    Private q070722Nota22C16264FieldSpecified As Boolean
    
    Private q070722Nota22C16265Field As Decimal
    
    Private q070722Nota22C16265FieldSpecified As Boolean
    
    Private q070722Nota22C16271Field As Long
    
    Private q070722Nota22C16271FieldSpecified As Boolean
    
    Private q070722Nota22C16272Field As Decimal
    
    Private q070722Nota22C16272FieldSpecified As Boolean
    
    Private q070722Nota22C16273Field As Decimal
    
    Private q070722Nota22C16273FieldSpecified As Boolean
    
    Private q070722Nota22C16274Field As Decimal
    
    Private q070722Nota22C16274FieldSpecified As Boolean
    
    Private q070722Nota22C16275Field As Decimal
    
    Private q070722Nota22C16275FieldSpecified As Boolean
    
    Private q070722Nota22C16281Field As Long
    
    Private q070722Nota22C16281FieldSpecified As Boolean
    
    Private q070722Nota22C16282Field As Decimal
    
    Private q070722Nota22C16282FieldSpecified As Boolean
    
    Private q070722Nota22C16283Field As Decimal
    
    Private q070722Nota22C16283FieldSpecified As Boolean
    
    Private q070722Nota22C16284Field As Decimal
    
    Private q070722Nota22C16284FieldSpecified As Boolean
    
    Private q070722Nota22C16285Field As Decimal
    
    Private q070722Nota22C16285FieldSpecified As Boolean
    
    Private q070722Nota22C16291Field As Long
    
    Private q070722Nota22C16291FieldSpecified As Boolean
    
    Private q070722Nota22C16292Field As Decimal
    
    Private q070722Nota22C16292FieldSpecified As Boolean
    
    Private q070722Nota22C16293Field As Decimal
    
    Private q070722Nota22C16293FieldSpecified As Boolean
    
    Private q070722Nota22C16294Field As Decimal
    
    Private q070722Nota22C16294FieldSpecified As Boolean
    
    Private q070722Nota22C16295Field As Decimal
    
    Private q070722Nota22C16295FieldSpecified As Boolean
    
    Private q070722Nota22C16301Field As Long
    
    Private q070722Nota22C16301FieldSpecified As Boolean
    
    Private q070722Nota22C16302Field As Decimal
    
    Private q070722Nota22C16302FieldSpecified As Boolean
    
    Private q070722Nota22C16303Field As Decimal
    
    Private q070722Nota22C16303FieldSpecified As Boolean
    
    Private q070722Nota22C16304Field As Decimal
    
    Private q070722Nota22C16304FieldSpecified As Boolean
    
    Private q070722Nota22C16305Field As Decimal
    
    Private q070722Nota22C16305FieldSpecified As Boolean
    
    Private q070722Nota22C16311Field As Long
    
    Private q070722Nota22C16311FieldSpecified As Boolean
    
    Private q070722Nota22C16312Field As Decimal
    
    Private q070722Nota22C16312FieldSpecified As Boolean
    
    Private q070722Nota22C16313Field As Decimal
    
    Private q070722Nota22C16313FieldSpecified As Boolean
    
    Private q070722Nota22C16314Field As Decimal
    
    Private q070722Nota22C16314FieldSpecified As Boolean
    
    Private q070722Nota22C16315Field As Decimal
    
    Private q070722Nota22C16315FieldSpecified As Boolean
    
    Private q070722Nota22C16321Field As Long
    
    Private q070722Nota22C16321FieldSpecified As Boolean
    
    Private q070722Nota22C16322Field As Decimal
    
    Private q070722Nota22C16322FieldSpecified As Boolean
    
    Private q070722Nota22C16323Field As Decimal
    
    Private q070722Nota22C16323FieldSpecified As Boolean
    
    Private q070722Nota22C16324Field As Decimal
    
    Private q070722Nota22C16324FieldSpecified As Boolean
    
    Private q070722Nota22C16325Field As Decimal
    
    Private q070722Nota22C16325FieldSpecified As Boolean
    
    Private q070722Nota22C16331Field As Long
    
    Private q070722Nota22C16331FieldSpecified As Boolean
    
    Private q070722Nota22C16332Field As Decimal
    
    Private q070722Nota22C16332FieldSpecified As Boolean
    
    Private q070722Nota22C16333Field As Decimal
    
    Private q070722Nota22C16333FieldSpecified As Boolean
    
    Private q070722Nota22C16334Field As Decimal
    
    Private q070722Nota22C16334FieldSpecified As Boolean
    
    Private q070722Nota22C16335Field As Decimal
    
    Private q070722Nota22C16335FieldSpecified As Boolean
    
    Private q070722Nota22C16341Field As Long
    
    Private q070722Nota22C16341FieldSpecified As Boolean
    
    Private q070722Nota22C16342Field As Decimal
    
    Private q070722Nota22C16342FieldSpecified As Boolean
    
    Private q070722Nota22C16343Field As Decimal
    
    Private q070722Nota22C16343FieldSpecified As Boolean
    
    Private q070722Nota22C16344Field As Decimal
    
    Private q070722Nota22C16344FieldSpecified As Boolean
    
    Private q070722Nota22C16345Field As Decimal
    
    Private q070722Nota22C16345FieldSpecified As Boolean
    
    Private q070722Nota22C16351Field As Long
    
    Private q070722Nota22C16351FieldSpecified As Boolean
    
    Private q070722Nota22C16352Field As Decimal
    
    Private q070722Nota22C16352FieldSpecified As Boolean
    
    Private q070722Nota22C16353Field As Decimal
    
    Private q070722Nota22C16353FieldSpecified As Boolean
    
    Private q070722Nota22C16354Field As Decimal
    
    Private q070722Nota22C16354FieldSpecified As Boolean
    
    Private q070722Nota22C16355Field As Decimal
    
    Private q070722Nota22C16355FieldSpecified As Boolean
    
    Private q070722Nota22C16361Field As Long
    
    Private q070722Nota22C16361FieldSpecified As Boolean
    
    Private q070722Nota22C16362Field As Decimal
    
    Private q070722Nota22C16362FieldSpecified As Boolean
    
    Private q070722Nota22C16363Field As Decimal
    
    Private q070722Nota22C16363FieldSpecified As Boolean
    
    Private q070722Nota22C16364Field As Decimal
    
    Private q070722Nota22C16364FieldSpecified As Boolean
    
    Private q070722Nota22C16365Field As Decimal
    
    Private q070722Nota22C16365FieldSpecified As Boolean
    
    Private q070722Nota22C16371Field As Long
    
    Private q070722Nota22C16371FieldSpecified As Boolean
    
    Private q070722Nota22C16372Field As Decimal
    
    Private q070722Nota22C16372FieldSpecified As Boolean
    
    Private q070722Nota22C16373Field As Decimal
    
    Private q070722Nota22C16373FieldSpecified As Boolean
    
    Private q070722Nota22C16374Field As Decimal
    
    Private q070722Nota22C16374FieldSpecified As Boolean
    
    Private q070722Nota22C16375Field As Decimal
    
    Private q070722Nota22C16375FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group C1638 is the last Nota22 group: index 39 of the second run, 74 overall, holding values
    ''' 366 to 370.
    ''' </summary>
    Private q070722Nota22C16381Field As Long
    
    Private q070722Nota22C16381FieldSpecified As Boolean
    
    Private q070722Nota22C16382Field As Decimal
    
    Private q070722Nota22C16382FieldSpecified As Boolean
    
    Private q070722Nota22C16383Field As Decimal
    
    Private q070722Nota22C16383FieldSpecified As Boolean
    
    Private q070722Nota22C16384Field As Decimal
    
    Private q070722Nota22C16384FieldSpecified As Boolean
    
    Private q070722Nota22C16385Field As Decimal
    
    Private q070722Nota22C16385FieldSpecified As Boolean
    
    ''' <summary>
    ''' This is the only comment for the whole of Nota22, covering all 370 values.
    ''' </summary>
    Private q070722Nota22comentarioField As String
    
    ''' <summary>
    ''' Nota23 numbering starts at C1639, directly after Nota22's last group, C1638.
    ''' </summary>
    Private q070723Nota23indicadorField As Boolean
    
    Private q070723Nota23indicadorFieldSpecified As Boolean
    
    ''' <summary>
    ''' Every Nota23 value is a Decimal, with no Long member. Groups C1639 to C1657 hold ten members
    ''' each, C1658 to C1665 eleven, and C1666 to C1678 five: 190 + 88 + 65 = 343 values.
    ''' </summary>
    Private q070723Nota23C16391Field As Decimal
    
    ''' <summary>
    ''' In Nota23 the group is the four digits after C and the member is whatever follows, one or
    ''' two digits. C16391 is group 1639, member 1, and C163910 is member 10 of the same group.
    ''' </summary>
    Private q070723Nota23C16391FieldSpecified As Boolean
    
    Private q070723Nota23C16392Field As Decimal
    
    Private q070723Nota23C16392FieldSpecified As Boolean
    
    Private q070723Nota23C16393Field As Decimal
    
    Private q070723Nota23C16393FieldSpecified As Boolean
    
    Private q070723Nota23C16394Field As Decimal
    
    Private q070723Nota23C16394FieldSpecified As Boolean
    
    Private q070723Nota23C16395Field As Decimal
    
    Private q070723Nota23C16395FieldSpecified As Boolean
    
    Private q070723Nota23C16396Field As Decimal
    
    Private q070723Nota23C16396FieldSpecified As Boolean
    
    Private q070723Nota23C16397Field As Decimal
    
    Private q070723Nota23C16397FieldSpecified As Boolean
    
    Private q070723Nota23C16398Field As Decimal
    
    Private q070723Nota23C16398FieldSpecified As Boolean
    
    Private q070723Nota23C16399Field As Decimal
    
    Private q070723Nota23C16399FieldSpecified As Boolean
    
    ''' <summary>
    ''' C163910 follows C16399 as the tenth member of group C1639. In a plain text sort it lands
    ''' beside C16391, so sorted listings mix it in with the first member.
    ''' </summary>
    Private q070723Nota23C163910Field As Decimal
    
    Private q070723Nota23C163910FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group C1640 is the second ten-member group and begins at value (1640 - 1639) × 10 + 1 = 11
    ''' of Nota23.
    ''' </summary>
    Private q070723Nota23C16401Field As Decimal
    
    Private q070723Nota23C16401FieldSpecified As Boolean
    
    Private q070723Nota23C16402Field As Decimal
    
    Private q070723Nota23C16402FieldSpecified As Boolean
    
    Private q070723Nota23C16403Field As Decimal
    
    Private q070723Nota23C16403FieldSpecified As Boolean
    
    Private q070723Nota23C16404Field As Decimal
    
    Private q070723Nota23C16404FieldSpecified As Boolean
    
    Private q070723Nota23C16405Field As Decimal
    
    Private q070723Nota23C16405FieldSpecified As Boolean
    
    Private q070723Nota23C16406Field As Decimal
    
    Private q070723Nota23C16406FieldSpecified As Boolean
    
    Private q070723Nota23C16407Field As Decimal
    
    Private q070723Nota23C16407FieldSpecified As Boolean
    
    Private q070723Nota23C16408Field As Decimal
    
    Private q070723Nota23C16408FieldSpecified As Boolean
    
    Private q070723Nota23C16409Field As Decimal
    
    Private q070723Nota23C16409FieldSpecified As Boolean
    
    ''' <summary>
    ''' The suffix-10 member of each ten-member group follows suffix 9, as C164010 follows C16409.
    ''' </summary>
    Private q070723Nota23C164010Field As Decimal
    
    Private q070723Nota23C164010FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group C1641 begins at value 21 of Nota23 and ends at value 30 with C164110.
    ''' </summary>
    Private q070723Nota23C16411Field As Decimal
    
    Private q070723Nota23C16411FieldSpecified As Boolean
    
    Private q070723Nota23C16412Field As Decimal
    
    Private q070723Nota23C16412FieldSpecified As Boolean
    
    Private q070723Nota23C16413Field As Decimal
    
    Private q070723Nota23C16413FieldSpecified As Boolean
    
    Private q070723Nota23C16414Field As Decimal
    
    Private q070723Nota23C16414FieldSpecified As Boolean
    
    Private q070723Nota23C16415Field As Decimal
    
    Private q070723Nota23C16415FieldSpecified As Boolean
    
    Private q070723Nota23C16416Field As Decimal
    
    Private q070723Nota23C16416FieldSpecified As Boolean
    
    Private q070723Nota23C16417Field As Decimal
    
    Private q070723Nota23C16417FieldSpecified As Boolean
    
    Private q070723Nota23C16418Field As Decimal
    
    Private q070723Nota23C16418FieldSpecified As Boolean
    
    Private q070723Nota23C16419Field As Decimal
    
    Private q070723Nota23C16419FieldSpecified As Boolean
    
    Private q070723Nota23C164110Field As Decimal
    
    Private q070723Nota23C164110FieldSpecified As Boolean
    
    Private q070723Nota23C16421Field As Decimal
    
    Private q070723Nota23C16421FieldSpecified As Boolean
    
    Private q070723Nota23C16422Field As Decimal
    
    Private q070723Nota23C16422FieldSpecified As Boolean
    
    Private q070723Nota23C16423Field As Decimal
    
    Private q070723Nota23C16423FieldSpecified As Boolean
    
    Private q070723Nota23C16424Field As Decimal
    
    Private q070723Nota23C16424FieldSpecified As Boolean
    
    Private q070723Nota23C16425Field As Decimal
    
    Private q070723Nota23C16425FieldSpecified As Boolean
    
    Private q070723Nota23C16426Field As Decimal
    
    Private q070723Nota23C16426FieldSpecified As Boolean
    
    Private q070723Nota23C16427Field As Decimal
    
    Private q070723Nota23C16427FieldSpecified As Boolean
    
    Private q070723Nota23C16428Field As Decimal
    
    Private q070723Nota23C16428FieldSpecified As Boolean
    
    Private q070723Nota23C16429Field As Decimal
    
    Private q070723Nota23C16429FieldSpecified As Boolean
    
    Private q070723Nota23C164210Field As Decimal
    
    Private q070723Nota23C164210FieldSpecified As Boolean
    
    Private q070723Nota23C16431Field As Decimal
    
    Private q070723Nota23C16431FieldSpecified As Boolean
    
    Private q070723Nota23C16432Field As Decimal
    
    Private q070723Nota23C16432FieldSpecified As Boolean
    
    Private q070723Nota23C16433Field As Decimal
    
    Private q070723Nota23C16433FieldSpecified As Boolean
    
    Private q070723Nota23C16434Field As Decimal
    
    Private q070723Nota23C16434FieldSpecified As Boolean
    
    Private q070723Nota23C16435Field As Decimal
    
    Private q070723Nota23C16435FieldSpecified As Boolean
    
    Private q070723Nota23C16436Field As Decimal
    
    Private q070723Nota23C16436FieldSpecified As Boolean
    
    Private q070723Nota23C16437Field As Decimal
    
    Private q070723Nota23C16437FieldSpecified As Boolean
    
    Private q070723Nota23C16438Field As Decimal
    
    Private q070723Nota23C16438FieldSpecified As Boolean
    
    Private q070723Nota23C16439Field As Decimal
    
    Private q070723Nota23C16439FieldSpecified As Boolean
    
    Private q070723Nota23C164310Field As Decimal
    
    Private q070723Nota23C164310FieldSpecified As Boolean
    
    Private q070723Nota23C16441Field As Decimal
    
    Private q070723Nota23C16441FieldSpecified As Boolean
    
    Private q070723Nota23C16442Field As Decimal
    
    Private q070723Nota23C16442FieldSpecified As Boolean
    
    Private q070723Nota23C16443Field As Decimal
    
    Private q070723Nota23C16443FieldSpecified As Boolean
    
    Private q070723Nota23C16444Field As Decimal
    
    Private q070723Nota23C16444FieldSpecified As Boolean
    
    Private q070723Nota23C16445Field As Decimal
    
    Private q070723Nota23C16445FieldSpecified As Boolean
    
    Private q070723Nota23C16446Field As Decimal
    
    Private q070723Nota23C16446FieldSpecified As Boolean
    
    Private q070723Nota23C16447Field As Decimal
    
    Private q070723Nota23C16447FieldSpecified As Boolean
    
    Private q070723Nota23C16448Field As Decimal
    
    Private q070723Nota23C16448FieldSpecified As Boolean
    
    Private q070723Nota23C16449Field As Decimal
    
    Private q070723Nota23C16449FieldSpecified As Boolean
    
    Private q070723Nota23C164410Field As Decimal
    
    Private q070723Nota23C164410FieldSpecified As Boolean
    
    Private q070723Nota23C16451Field As Decimal
    
    Private q070723Nota23C16451FieldSpecified As Boolean
    
    Private q070723Nota23C16452Field As Decimal
    
    Private q070723Nota23C16452FieldSpecified As Boolean
    
    Private q070723Nota23C16453Field As Decimal
    
    Private q070723Nota23C16453FieldSpecified As Boolean
    
    Private q070723Nota23C16454Field As Decimal
    
    Private q070723Nota23C16454FieldSpecified As Boolean
    
    Private q070723Nota23C16455Field As Decimal
    
    Private q070723Nota23C16455FieldSpecified As Boolean
    
    Private q070723Nota23C16456Field As Decimal
    
    Private q070723Nota23C16456FieldSpecified As Boolean
    
    Private q070723Nota23C16457Field As Decimal
    
    Private q070723Nota23C16457FieldSpecified As Boolean
    
    Private q070723Nota23C16458Field As Decimal
    
    Private q070723Nota23C16458FieldSpecified As Boolean
    
    Private q070723Nota23C16459Field As Decimal
    
    Private q070723Nota23C16459FieldSpecified As Boolean
    
    Private q070723Nota23C164510Field As Decimal
    
    Private q070723Nota23C164510FieldSpecified As Boolean
    
    Private q070723Nota23C16461Field As Decimal
    
    Private q070723Nota23C16461FieldSpecified As Boolean
    
    Private q070723Nota23C16462Field As Decimal
    
    Private q070723Nota23C16462FieldSpecified As Boolean
    
    Private q070723Nota23C16463Field As Decimal
    
    Private q070723Nota23C16463FieldSpecified As Boolean
    
    Private q070723Nota23C16464Field As Decimal
    
    Private q070723Nota23C16464FieldSpecified As Boolean
    
    Private q070723Nota23C16465Field As Decimal
    
    Private q070723Nota23C16465FieldSpecified As Boolean
    
    Private q070723Nota23C16466Field As Decimal
    
    Private q070723Nota23C16466FieldSpecified As Boolean
    
    Private q070723Nota23C16467Field As Decimal
    
    Private q070723Nota23C16467FieldSpecified As Boolean
    
    Private q070723Nota23C16468Field As Decimal
    
    Private q070723Nota23C16468FieldSpecified As Boolean
    
    Private q070723Nota23C16469Field As Decimal
    
    Private q070723Nota23C16469FieldSpecified As Boolean
    
    Private q070723Nota23C164610Field As Decimal
    
    Private q070723Nota23C164610FieldSpecified As Boolean
    
    Private q070723Nota23C16471Field As Decimal
    
    Private q070723Nota23C16471FieldSpecified As Boolean
    
    Private q070723Nota23C16472Field As Decimal
    
    Private q070723Nota23C16472FieldSpecified As Boolean
    
    Private q070723Nota23C16473Field As Decimal
    
    Private q070723Nota23C16473FieldSpecified As Boolean
    
    Private q070723Nota23C16474Field As Decimal
    
    Private q070723Nota23C16474FieldSpecified As Boolean
    
    Private q070723Nota23C16475Field As Decimal
    
    Private q070723Nota23C16475FieldSpecified As Boolean
    
    Private q070723Nota23C16476Field As Decimal
    
    Private q070723Nota23C16476FieldSpecified As Boolean
    
    Private q070723Nota23C16477Field As Decimal
    
    Private q070723Nota23C16477FieldSpecified As Boolean
    
    Private q070723Nota23C16478Field As Decimal
    
    Private q070723Nota23C16478FieldSpecified As Boolean
    
    Private q070723Nota23C16479Field As Decimal
    
    Private q070723Nota23C16479FieldSpecified As Boolean
    
    Private q070723Nota23C164710Field As Decimal
    
    Private q070723Nota23C164710FieldSpecified As Boolean
    
    Private q070723Nota23C16481Field As Decimal
    
    Private q070723Nota23C16481FieldSpecified As Boolean
    
    Private q070723Nota23C16482Field As Decimal
    
    Private q070723Nota23C16482FieldSpecified As Boolean
    
    Private q070723Nota23C16483Field As Decimal
    
    Private q070723Nota23C16483FieldSpecified As Boolean
    
    Private q070723Nota23C16484Field As Decimal
    
    Private q070723Nota23C16484FieldSpecified As Boolean
    
    Private q070723Nota23C16485Field As Decimal
    
    Private q070723Nota23C16485FieldSpecified As Boolean
    
    Private q070723Nota23C16486Field As Decimal
    
    Private q070723Nota23C16486FieldSpecified As Boolean
    
    Private q070723Nota23C16487Field As Decimal
    
    Private q070723Nota23C16487FieldSpecified As Boolean
    
    Private q070723Nota23C16488Field As Decimal
    
    Private q070723Nota23C16488FieldSpecified As Boolean
    
    Private q070723Nota23C16489Field As Decimal
    
    Private q070723Nota23C16489FieldSpecified As Boolean
    
    Private q070723Nota23C164810Field As Decimal
    
    Private q070723Nota23C164810FieldSpecified As Boolean
    
    Private q070723Nota23C16491Field As Decimal
    
    Private q070723Nota23C16491FieldSpecified As Boolean
    
    Private q070723Nota23C16492Field As Decimal
    
    Private q070723Nota23C16492FieldSpecified As Boolean
    
    Private q070723Nota23C16493Field As Decimal
    
    Private q070723Nota23C16493FieldSpecified As Boolean
    
    Private q070723Nota23C16494Field As Decimal
    
    Private q070723Nota23C16494FieldSpecified As Boolean
    
    Private q070723Nota23C16495Field As Decimal
    
    Private q070723Nota23C16495FieldSpecified As Boolean
    
    Private q070723Nota23C16496Field As Decimal
    
    Private q070723Nota23C16496FieldSpecified As Boolean
    
    Private q070723Nota23C16497Field As Decimal
    
    Private q070723Nota23C16497FieldSpecified As Boolean
    
    Private q070723Nota23C16498Field As Decimal
    
    Private q070723Nota23C16498FieldSpecified As Boolean
    
    Private q070723Nota23C16499Field As Decimal
    
    Private q070723Nota23C16499FieldSpecified As Boolean
    
    Private q070723Nota23C164910Field As Decimal
    
    Private q070723Nota23C164910FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group C1650 begins at value (1650 - 1639) × 10 + 1 = 111 of Nota23.
    ''' </summary>
    Private q070723Nota23C16501Field As Decimal
    
    Private q070723Nota23C16501FieldSpecified As Boolean
    
    Private q070723Nota23C16502Field As Decimal
    
    Private q070723Nota23C16502FieldSpecified As Boolean
    
    Private q070723Nota23C16503Field As Decimal
    
    Private q070723Nota23C16503FieldSpecified As Boolean
    
    Private q070723Nota23C16504Field As Decimal
    
    Private q070723Nota23C16504FieldSpecified As Boolean
    
    Private q070723Nota23C16505Field As Decimal
    
    Private q070723Nota23C16505FieldSpecified As Boolean
    
    Private q070723Nota23C16506Field As Decimal
    
    Private q070723Nota23C16506FieldSpecified As Boolean
    
    Private q070723Nota23C16507Field As Decimal
    
    Private q070723Nota23C16507FieldSpecified As Boolean
    
    Private q070723Nota23C16508Field As Decimal
    
    Private q070723Nota23C16508FieldSpecified As Boolean
    
    Private q070723Nota23C16509Field As Decimal
    
    Private q070723Nota23C16509FieldSpecified As Boolean
    
    Private q070723Nota23C165010Field As Decimal
    
    Private q070723Nota23C165010FieldSpecified As Boolean
    
    Private q070723Nota23C16511Field As Decimal
    
    Private q070723Nota23C16511FieldSpecified As Boolean
    
    Private q070723Nota23C16512Field As Decimal
    
    Private q070723Nota23C16512FieldSpecified As Boolean
    
    Private q070723Nota23C16513Field As Decimal
    
    Private q070723Nota23C16513FieldSpecified As Boolean
    
    Private q070723Nota23C16514Field As Decimal
    
    Private q070723Nota23C16514FieldSpecified As Boolean
    
    Private q070723Nota23C16515Field As Decimal
    
    Private q070723Nota23C16515FieldSpecified As Boolean
    
    Private q070723Nota23C16516Field As Decimal
    
    Private q070723Nota23C16516FieldSpecified As Boolean
    
    Private q070723Nota23C16517Field As Decimal
    
    Private q070723Nota23C16517FieldSpecified As Boolean
    
    Private q070723Nota23C16518Field As Decimal
    
    Private q070723Nota23C16518FieldSpecified As Boolean
    
    Private q070723Nota23C16519Field As Decimal
    
    Private q070723Nota23C16519FieldSpecified As Boolean
    
    Private q070723Nota23C165110Field As Decimal
    
    Private q070723Nota23C165110FieldSpecified As Boolean
    
    Private q070723Nota23C16521Field As Decimal
    
    Private q070723Nota23C16521FieldSpecified As Boolean
    
    Private q070723Nota23C16522Field As Decimal
    
    Private q070723Nota23C16522FieldSpecified As Boolean
    
    Private q070723Nota23C16523Field As Decimal
    
    Private q070723Nota23C16523FieldSpecified As Boolean
    
    Private q070723Nota23C16524Field As Decimal
    
    Private q070723Nota23C16524FieldSpecified As Boolean
    
    Private q070723Nota23C16525Field As Decimal
    
    Private q070723Nota23C16525FieldSpecified As Boolean
    
    Private q070723Nota23C16526Field As Decimal
    
    Private q070723Nota23C16526FieldSpecified As Boolean
    
    Private q070723Nota23C16527Field As Decimal
    
    Private q070723Nota23C16527FieldSpecified As Boolean
    
    Private q070723Nota23C16528Field As Decimal
    
    Private q070723Nota23C16528FieldSpecified As Boolean
    
    Private q070723Nota23C16529Field As Decimal
    
    Private q070723Nota23C16529FieldSpecified As Boolean
    
    Private q070723Nota23C165210Field As Decimal
    
    Private q070723Nota23C165210FieldSpecified As Boolean
    
    Private q070723Nota23C16531Field As Decimal
    
    Private q070723Nota23C16531FieldSpecified As Boolean
    
    Private q070723Nota23C16532Field As Decimal
    
    Private q070723Nota23C16532FieldSpecified As Boolean
    
    Private q070723Nota23C16533Field As Decimal
    
    Private q070723Nota23C16533FieldSpecified As Boolean
    
    Private q070723Nota23C16534Field As Decimal
    
    Private q070723Nota23C16534FieldSpecified As Boolean
    
    Private q070723Nota23C16535Field As Decimal
    
    Private q070723Nota23C16535FieldSpecified As Boolean
    
    Private q070723Nota23C16536Field As Decimal
    
    Private q070723Nota23C16536FieldSpecified As Boolean
    
    Private q070723Nota23C16537Field As Decimal
    
    Private q070723Nota23C16537FieldSpecified As Boolean
    
    Private q070723Nota23C16538Field As Decimal
    
    Private q070723Nota23C16538FieldSpecified As Boolean
    
    Private q070723Nota23C16539Field As Decimal
    
    Private q070723Nota23C16539FieldSpecified As Boolean
    
    Private q070723Nota23C165310Field As Decimal
    
    Private q070723Nota23C165310FieldSpecified As Boolean
    
    Private q070723Nota23C16541Field As Decimal
    
    Private q070723Nota23C16541FieldSpecified As Boolean
    
    Private q070723Nota23C16542Field As Decimal
    
    Private q070723Nota23C16542FieldSpecified As Boolean
    
    Private q070723Nota23C16543Field As Decimal
    
    Private q070723Nota23C16543FieldSpecified As Boolean
    
    Private q070723Nota23C16544Field As Decimal
    
    Private q070723Nota23C16544FieldSpecified As Boolean
    
    Private q070723Nota23C16545Field As Decimal
    
    Private q070723Nota23C16545FieldSpecified As Boolean
    
    Private q070723Nota23C16546Field As Decimal
    
    Private q070723Nota23C16546FieldSpecified As Boolean
    
    Private q070723Nota23C16547Field As Decimal
    
    Private q070723Nota23C16547FieldSpecified As Boolean
    
    Private q070723Nota23C16548Field As Decimal
    
    Private q070723Nota23C16548FieldSpecified As Boolean
    
    Private q070723Nota23C16549Field As Decimal
    
    Private q070723Nota23C16549FieldSpecified As Boolean
    
    Private q070723Nota23C165410Field As Decimal
    
    Private q070723Nota23C165410FieldSpecified As Boolean
    
    Private q070723Nota23C16551Field As Decimal
    
    Private q070723Nota23C16551FieldSpecified As Boolean
    
    Private q070723Nota23C16552Field As Decimal
    
    Private q070723Nota23C16552FieldSpecified As Boolean
    
    Private q070723Nota23C16553Field As Decimal
    
    Private q070723Nota23C16553FieldSpecified As Boolean
    
    Private q070723Nota23C16554Field As Decimal
    
    Private q070723Nota23C16554FieldSpecified As Boolean
    
    Private q070723Nota23C16555Field As Decimal
    
    Private q070723Nota23C16555FieldSpecified As Boolean
    
    Private q070723Nota23C16556Field As Decimal
    
    Private q070723Nota23C16556FieldSpecified As Boolean
    
    Private q070723Nota23C16557Field As Decimal
    
    Private q070723Nota23C16557FieldSpecified As Boolean
    
    Private q070723Nota23C16558Field As Decimal
    
    Private q070723Nota23C16558FieldSpecified As Boolean
    
    Private q070723Nota23C16559Field As Decimal
    
    Private q070723Nota23C16559FieldSpecified As Boolean
    
    Private q070723Nota23C165510Field As Decimal
    
    Private q070723Nota23C165510FieldSpecified As Boolean
    
    Private q070723Nota23C16561Field As Decimal
    
    Private q070723Nota23C16561FieldSpecified As Boolean
    
    Private q070723Nota23C16562Field As Decimal
    
    Private q070723Nota23C16562FieldSpecified As Boolean
    
    Private q070723Nota23C16563Field As Decimal
    
    Private q070723Nota23C16563FieldSpecified As Boolean
    
    Private q070723Nota23C16564Field As Decimal
    
    Private q070723Nota23C16564FieldSpecified As Boolean
    
    Private q070723Nota23C16565Field As Decimal
    
    Private q070723Nota23C16565FieldSpecified As Boolean
    
    Private q070723Nota23C16566Field As Decimal
    
    Private q070723Nota23C16566FieldSpecified As Boolean
    
    Private q070723Nota23C16567Field As Decimal
    
    Private q070723Nota23C16567FieldSpecified As Boolean
    
    Private q070723Nota23C16568Field As Decimal
    
    Private q070723Nota23C16568FieldSpecified As Boolean
    
    Private q070723Nota23C16569Field As Decimal
    
    Private q070723Nota23C16569FieldSpecified As Boolean
    
    Private q070723Nota23C165610Field As Decimal
    
    Private q070723Nota23C165610FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group C1657 is the last ten-member group and holds values 181 to 190.
    ''' </summary>
    Private q070723Nota23C16571Field As Decimal
    
    Private q070723Nota23C16571FieldSpecified As Boolean
    
    Private q070723Nota23C16572Field As Decimal
    
    Private q070723Nota23C16572FieldSpecified As Boolean
    
    Private q070723Nota23C16573Field As Decimal
    
    Private q070723Nota23C16573FieldSpecified As Boolean
    
    Private q070723Nota23C16574Field As Decimal
    
    Private q070723Nota23C16574FieldSpecified As Boolean
    
    Private q070723Nota23C16575Field As Decimal
    
    Private q070723Nota23C16575FieldSpecified As Boolean
    
    Private q070723Nota23C16576Field As Decimal
    
    Private q070723Nota23C16576FieldSpecified As Boolean
    
    Private q070723Nota23C16577Field As Decimal
    
    Private q070723Nota23C16577FieldSpecified As Boolean
    
    Private q070723Nota23C16578Field As Decimal
    
    Private q070723Nota23C16578FieldSpecified As Boolean
    
    Private q070723Nota23C16579Field As Decimal
    
    Private q070723Nota23C16579FieldSpecified As Boolean
    
    Private q070723Nota23C165710Field As Decimal
    
    Private q070723Nota23C165710FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group C1658 starts the run of eleven-member groups.
    ''' </summary>
    Private q070723Nota23C16581Field As Decimal
    
    ''' <summary>
    ''' Eleven-member groups begin at value 191. A member's position is 190 + (group - 1658) × 11 +
    ''' member.
    ''' </summary>
    Private q070723Nota23C16581FieldSpecified As Boolean
    
    Private q070723Nota23C16582Field As Decimal
    
    Private q070723Nota23C16582FieldSpecified As Boolean
    
    Private q070723Nota23C16583Field As Decimal
    
    Private q070723Nota23C16583FieldSpecified As Boolean
    
    Private q070723Nota23C16584Field As Decimal
    
    Private q070723Nota23C16584FieldSpecified As Boolean
    
    Private q070723Nota23C16585Field As Decimal
    
    Private q070723Nota23C16585FieldSpecified As Boolean
    
    Private q070723Nota23C16586Field As Decimal
    
    Private q070723Nota23C16586FieldSpecified As Boolean
    
    Private q070723Nota23C16587Field As Decimal
    
    Private q070723Nota23C16587FieldSpecified As Boolean
    
    Private q070723Nota23C16588Field As Decimal
    
    Private q070723Nota23C16588FieldSpecified As Boolean
    
    Private q070723Nota23C16589Field As Decimal
    
    Private q070723Nota23C16589FieldSpecified As Boolean
    
    Private q070723Nota23C165810Field As Decimal
    
    Private q070723Nota23C165810FieldSpecified As Boolean
    
    ''' <summary>
    ''' C165811 is the eleventh member of group C1658 and follows C165810. Groups C1658 to C1665
    ''' each carry a suffix 11.
    ''' </summary>
    Private q070723Nota23C165811Field As Decimal
    
    Private q070723Nota23C165811FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group C1659 begins at value 190 + 11 + 1 = 202 of Nota23.
    ''' </summary>
    Private q070723Nota23C16591Field As Decimal
    
    Private q070723Nota23C16591FieldSpecified As Boolean
    
    Private q070723Nota23C16592Field As Decimal
    
    Private q070723Nota23C16592FieldSpecified As Boolean
    
    Private q070723Nota23C16593Field As Decimal
    
    Private q070723Nota23C16593FieldSpecified As Boolean
    
    Private q070723Nota23C16594Field As Decimal
    
    Private q070723Nota23C16594FieldSpecified As Boolean
    
    Private q070723Nota23C16595Field As Decimal
    
    Private q070723Nota23C16595FieldSpecified As Boolean
    
    Private q070723Nota23C16596Field As Decimal
    
    Private q070723Nota23C16596FieldSpecified As Boolean
    
    Private q070723Nota23C16597Field As Decimal
    
    Private q070723Nota23C16597FieldSpecified As Boolean
    
    Private q070723Nota23C16598Field As Decimal
    
    Private q070723Nota23C16598FieldSpecified As Boolean
    
    Private q070723Nota23C16599Field As Decimal
    
    Private q070723Nota23C16599FieldSpecified As Boolean
    
    Private q070723Nota23C165910Field As Decimal
    
    Private q070723Nota23C165910FieldSpecified As Boolean
    
    ''' <summary>
    ''' C165911 is value 190 + 11 + 11 = 212, the last value of group C1659.
    ''' </summary>
    Private q070723Nota23C165911Field As Decimal
    
    Private q070723Nota23C165911FieldSpecified As Boolean
    
    Private q070723Nota23C16601Field As Decimal
    
    Private q070723Nota23C16601FieldSpecified As Boolean
    
    Private q070723Nota23C16602Field As Decimal
    
    Private q070723Nota23C16602FieldSpecified As Boolean
    
    Private q070723Nota23C16603Field As Decimal
    
    Private q070723Nota23C16603FieldSpecified As Boolean
    
    Private q070723Nota23C16604Field As Decimal
    
    Private q070723Nota23C16604FieldSpecified As Boolean
    
    Private q070723Nota23C16605Field As Decimal
    
    Private q070723Nota23C16605FieldSpecified As Boolean
    
    Private q070723Nota23C16606Field As Decimal
    
    Private q070723Nota23C16606FieldSpecified As Boolean
    
    Private q070723Nota23C16607Field As Decimal
    
    Private q070723Nota23C16607FieldSpecified As Boolean
    
    Private q070723Nota23C16608Field As Decimal
    
    Private q070723Nota23C16608FieldSpecified As Boolean
    
    Private q070723Nota23C16609Field As Decimal
    
    Private q070723Nota23C16609FieldSpecified As Boolean
    
    Private q070723Nota23C166010Field As Decimal
    
    Private q070723Nota23C166010FieldSpecified As Boolean
    
    Private q070723Nota23C166011Field As Decimal
    
    Private q070723Nota23C166011FieldSpecified As Boolean
    
    Private q070723Nota23C16611Field As Decimal
    
    Private q070723Nota23C16611FieldSpecified As Boolean
    
    Private q070723Nota23C16612Field As Decimal
    
    Private q070723Nota23C16612FieldSpecified As Boolean
    
    Private q070723Nota23C16613Field As Decimal
    
    Private q070723Nota23C16613FieldSpecified As Boolean
    
    Private q070723Nota23C16614Field As Decimal
    
    Private q070723Nota23C16614FieldSpecified As Boolean
    
    Private q070723Nota23C16615Field As Decimal
    
    Private q070723Nota23C16615FieldSpecified As Boolean
    
    Private q070723Nota23C16616Field As Decimal
    
    Private q070723Nota23C16616FieldSpecified As Boolean
    
    Private q070723Nota23C16617Field As Decimal
    
    Private q070723Nota23C16617FieldSpecified As Boolean
    
    Private q070723Nota23C16618Field As Decimal
    
    Private q070723Nota23C16618FieldSpecified As Boolean
    
    Private q070723Nota23C16619Field As Decimal
    
    Private q070723Nota23C16619FieldSpecified As Boolean
    
    Private q070723Nota23C166110Field As Decimal
    
    Private q070723Nota23C166110FieldSpecified As Boolean
    
    Private q070723Nota23C166111Field As Decimal
    
    Private q070723Nota23C166111FieldSpecified As Boolean
    
    Private q070723Nota23C16621Field As Decimal
    
    Private q070723Nota23C16621FieldSpecified As Boolean
    
    Private q070723Nota23C16622Field As Decimal
    
    Private q070723Nota23C16622FieldSpecified As Boolean
    
    Private q070723Nota23C16623Field As Decimal
    
    Private q070723Nota23C16623FieldSpecified As Boolean
    
    Private q070723Nota23C16624Field As Decimal
    
    Private q070723Nota23C16624FieldSpecified As Boolean
    
    Private q070723Nota23C16625Field As Decimal
    
    Private q070723Nota23C16625FieldSpecified As Boolean
    
    Private q070723Nota23C16626Field As Decimal
    
    Private q070723Nota23C16626FieldSpecified As Boolean
    
    Private q070723Nota23C16627Field As Decimal
    
    Private q070723Nota23C16627FieldSpecified As Boolean
    
    Private q070723Nota23C16628Field As Decimal
    
    Private q070723Nota23C16628FieldSpecified As Boolean
    
    Private q070723Nota23C16629Field As Decimal
    
    Private q070723Nota23C16629FieldSpecified As Boolean
    
    Private q070723Nota23C166210Field As Decimal
    
    Private q070723Nota23C166210FieldSpecified As Boolean
    
    Private q070723Nota23C166211Field As Decimal
    
    Private q070723Nota23C166211FieldSpecified As Boolean
    
    Private q070723Nota23C16631Field As Decimal
    
    Private q070723Nota23C16631FieldSpecified As Boolean
    
    Private q070723Nota23C16632Field As Decimal
    
    Private q070723Nota23C16632FieldSpecified As Boolean
    
    Private q070723Nota23C16633Field As Decimal
    
    Private q070723Nota23C16633FieldSpecified As Boolean
    
    Private q070723Nota23C16634Field As Decimal
    
    Private q070723Nota23C16634FieldSpecified As Boolean
    
    Private q070723Nota23C16635Field As Decimal
    
    Private q070723Nota23C16635FieldSpecified As Boolean
    
    Private q070723Nota23C16636Field As Decimal
    
    Private q070723Nota23C16636FieldSpecified As Boolean
    
    Private q070723Nota23C16637Field As Decimal
    
    Private q070723Nota23C16637FieldSpecified As Boolean
    
    Private q070723Nota23C16638Field As Decimal
    
    Private q070723Nota23C16638FieldSpecified As Boolean
    
    Private q070723Nota23C16639Field As Decimal
    
    Private q070723Nota23C16639FieldSpecified As Boolean
    
    Private q070723Nota23C166310Field As Decimal
    
    Private q070723Nota23C166310FieldSpecified As Boolean
    
    Private q070723Nota23C166311Field As Decimal
    
    Private q070723Nota23C166311FieldSpecified As Boolean
    
    Private q070723Nota23C16641Field As Decimal
    
    Private q070723Nota23C16641FieldSpecified As Boolean
    
    Private q070723Nota23C16642Field As Decimal
    
    Private q070723Nota23C16642FieldSpecified As Boolean
    
    Private q070723Nota23C16643Field As Decimal
    
    Private q070723Nota23C16643FieldSpecified As Boolean
    
    Private q070723Nota23C16644Field As Decimal
    
    Private q070723Nota23C16644FieldSpecified As Boolean
    
    Private q070723Nota23C16645Field As Decimal
    
    Private q070723Nota23C16645FieldSpecified As Boolean
    
    Private q070723Nota23C16646Field As Decimal
    
    Private q070723Nota23C16646FieldSpecified As Boolean
    
    Private q070723Nota23C16647Field As Decimal
    
    Private q070723Nota23C16647FieldSpecified As Boolean
    
    Private q070723Nota23C16648Field As Decimal
    
    Private q070723Nota23C16648FieldSpecified As Boolean
    
    Private q070723Nota23C16649Field As Decimal
    
    Private q070723Nota23C16649FieldSpecified As Boolean
    
    Private q070723Nota23C166410Field As Decimal
    
    Private q070723Nota23C166410FieldSpecified As Boolean
    
    Private q070723Nota23C166411Field As Decimal
    
    Private q070723Nota23C166411FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group C1665 is the last eleven-member group and holds values 268 to 278.
    ''' </summary>
    Private q070723Nota23C16651Field As Decimal
    
    Private q070723Nota23C16651FieldSpecified As Boolean
    
    Private q070723Nota23C16652Field As Decimal
    
    Private q070723Nota23C16652FieldSpecified As Boolean
    
    Private q070723Nota23C16653Field As Decimal
    
    Private q070723Nota23C16653FieldSpecified As Boolean
    
    Private q070723Nota23C16654Field As Decimal
    
    Private q070723Nota23C16654FieldSpecified As Boolean
    
    Private q070723Nota23C16655Field As Decimal
    
    Private q070723Nota23C16655FieldSpecified As Boolean
    
    Private q070723Nota23C16656Field As Decimal
    
    Private q070723Nota23C16656FieldSpecified As Boolean
    
    Private q070723Nota23C16657Field As Decimal
    
    Private q070723Nota23C16657FieldSpecified As Boolean
    
    Private q070723Nota23C16658Field As Decimal
    
    Private q070723Nota23C16658FieldSpecified As Boolean
    
    Private q070723Nota23C16659Field As Decimal
    
    Private q070723Nota23C16659FieldSpecified As Boolean
    
    Private q070723Nota23C166510Field As Decimal
    
    Private q070723Nota23C166510FieldSpecified As Boolean
    
    Private q070723Nota23C166511Field As Decimal
    
    Private q070723Nota23C166511FieldSpecified As Boolean
    
    ''' <summary>
    ''' From group C1666 to C1678 each group holds only five members.
    ''' </summary>
    Private q070723Nota23C16661Field As Decimal
    
    ''' <summary>
    ''' Five-member groups begin at value 279. A member's position is 278 + (group - 1666) × 5 +
    ''' member.
    ''' </summary>
    Private q070723Nota23C16661FieldSpecified As Boolean
    
    Private q070723Nota23C16662Field As Decimal
    
    Private q070723Nota23C16662FieldSpecified As Boolean
    
    Private q070723Nota23C16663Field As Decimal
    
    Private q070723Nota23C16663FieldSpecified As Boolean
    
    Private q070723Nota23C16664Field As Decimal
    
    Private q070723Nota23C16664FieldSpecified As Boolean
    
    Private q070723Nota23C16665Field As Decimal
    
    Private q070723Nota23C16665FieldSpecified As Boolean
    
    Private q070723Nota23C16671Field As Decimal
    
    Private q070723Nota23C16671FieldSpecified As Boolean
    
    Private q070723Nota23C16672Field As Decimal
    
    Private q070723Nota23C16672FieldSpecified As Boolean
    
    Private q070723Nota23C16673Field As Decimal
    
    Private q070723Nota23C16673FieldSpecified As Boolean
    
    Private q070723Nota23C16674Field As Decimal
    
    Private q070723Nota23C16674FieldSpecified As Boolean
    
    Private q070723Nota23C16675Field As Decimal
    
    Private q070723Nota23C16675FieldSpecified As Boolean
    
    Private q070723Nota23C16681Field As Decimal
    
    Private q070723Nota23C16681FieldSpecified As Boolean
    
    Private q070723Nota23C16682Field As Decimal
    
    Private q070723Nota23C16682FieldSpecified As Boolean
    
    Private q070723Nota23C16683Field As Decimal
    
    Private q070723Nota23C16683FieldSpecified As Boolean
    
    Private q070723Nota23C16684Field As Decimal
    
    Private q070723Nota23C16684FieldSpecified As Boolean
    
    Private q070723Nota23C16685Field As Decimal
    
    Private q070723Nota23C16685FieldSpecified As Boolean
    
    Private q070723Nota23C16691Field As Decimal
    
    Private q070723Nota23C16691FieldSpecified As Boolean
    
    Private q070723Nota23C16692Field As Decimal
    
    Private q070723Nota23C16692FieldSpecified As Boolean
    
    Private q070723Nota23C16693Field As Decimal
    
    Private q070723Nota23C16693FieldSpecified As Boolean
    
    Private q070723Nota23C16694Field As Decimal
    
    Private q070723Nota23C16694FieldSpecified As Boolean
    
    Private q070723Nota23C16695Field As Decimal
    
    Private q070723Nota23C16695FieldSpecified As Boolean
    
    Private q070723Nota23C16701Field As Decimal
    
    Private q070723Nota23C16701FieldSpecified As Boolean
    
    Private q070723Nota23C16702Field As Decimal
    
    Private q070723Nota23C16702FieldSpecified As Boolean
    
    Private q070723Nota23C16703Field As Decimal
    
    Private q070723Nota23C16703FieldSpecified As Boolean
    
    Private q070723Nota23C16704Field As Decimal
    
    Private q070723Nota23C16704FieldSpecified As Boolean
    
    Private q070723Nota23C16705Field As Decimal
    
    Private q070723Nota23C16705FieldSpecified As Boolean
    
    Private q070723Nota23C16711Field As Decimal
    
    Private q070723Nota23C16711FieldSpecified As Boolean
    
    Private q070723Nota23C16712Field As Decimal
    
    Private q070723Nota23C16712FieldSpecified As Boolean
    
    Private q070723Nota23C16713Field As Decimal
    
    Private q070723Nota23C16713FieldSpecified As Boolean
    
    Private q070723Nota23C16714Field As Decimal
    
    Private q070723Nota23C16714FieldSpecified As Boolean
    
    Private q070723Nota23C16715Field As Decimal
    
    Private q070723Nota23C16715FieldSpecified As Boolean
    
    Private q070723Nota23C16721Field As Decimal
    
    Private q070723Nota23C16721FieldSpecified As Boolean
    
    Private q070723Nota23C16722Field As Decimal
    
    Private q070723Nota23C16722FieldSpecified As Boolean
    
    Private q070723Nota23C16723Field As Decimal
    
    Private q070723Nota23C16723FieldSpecified As Boolean
    
    Private q070723Nota23C16724Field As Decimal
    
    Private q070723Nota23C16724FieldSpecified As Boolean
    
    Private q070723Nota23C16725Field As Decimal
    
    Private q070723Nota23C16725FieldSpecified As Boolean
    
    Private q070723Nota23C16731Field As Decimal
    
    Private q070723Nota23C16731FieldSpecified As Boolean
    
    Private q070723Nota23C16732Field As Decimal
    
    Private q070723Nota23C16732FieldSpecified As Boolean
    
    Private q070723Nota23C16733Field As Decimal
    
    Private q070723Nota23C16733FieldSpecified As Boolean
    
    Private q070723Nota23C16734Field As Decimal
    
    Private q070723Nota23C16734FieldSpecified As Boolean
    
    Private q070723Nota23C16735Field As Decimal
    
    Private q070723Nota23C16735FieldSpecified As Boolean
    
    Private q070723Nota23C16741Field As Decimal
    
    Private q070723Nota23C16741FieldSpecified As Boolean
    
    Private q070723Nota23C16742Field As Decimal
    
    Private q070723Nota23C16742FieldSpecified As Boolean
    
    Private q070723Nota23C16743Field As Decimal
    
    Private q070723Nota23C16743FieldSpecified As Boolean
    
    Private q070723Nota23C16744Field As Decimal
    
    Private q070723Nota23C16744FieldSpecified As Boolean
    
    Private q070723Nota23C16745Field As Decimal
    
    Private q070723Nota23C16745FieldSpecified As Boolean
    
    Private q070723Nota23C16751Field As Decimal
    
    Private q070723Nota23C16751FieldSpecified As Boolean
    
    Private q070723Nota23C16752Field As Decimal
    
    Private q070723Nota23C16752FieldSpecified As Boolean
    
    Private q070723Nota23C16753Field As Decimal
    
    Private q070723Nota23C16753FieldSpecified As Boolean
    
    Private q070723Nota23C16754Field As Decimal
    
    Private q070723Nota23C16754FieldSpecified As Boolean
    
    Private q070723Nota23C16755Field As Decimal
    
    Private q070723Nota23C16755FieldSpecified As Boolean
    
    Private q070723Nota23C16761Field As Decimal
    
    Private q070723Nota23C16761FieldSpecified As Boolean
    
    Private q070723Nota23C16762Field As Decimal
    
    Private q070723Nota23C16762FieldSpecified As Boolean
    
    Private q070723Nota23C16763Field As Decimal
    
    Private q070723Nota23C16763FieldSpecified As Boolean
    
    Private q070723Nota23C16764Field As Decimal
    
    Private q070723Nota23C16764FieldSpecified As Boolean
    
    Private q070723Nota23C16765Field As Decimal
    
    Private q070723Nota23C16765FieldSpecified As Boolean
    
    Private q070723Nota23C16771Field As Decimal
    
    Private q070723Nota23C16771FieldSpecified As Boolean
    
    Private q070723Nota23C16772Field As Decimal
    
    Private q070723Nota23C16772FieldSpecified As Boolean
    
    Private q070723Nota23C16773Field As Decimal
    
    Private q070723Nota23C16773FieldSpecified As Boolean
    
    Private q070723Nota23C16774Field As Decimal
    
    Private q070723Nota23C16774FieldSpecified As Boolean
    
    Private q070723Nota23C16775Field As Decimal
    
    Private q070723Nota23C16775FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group C1678 is the last Nota23 group and holds values 339 to 343.
    ''' </summary>
    Private q070723Nota23C16781Field As Decimal
    
    Private q070723Nota23C16781FieldSpecified As Boolean
    
    Private q070723Nota23C16782Field As Decimal
    
    Private q070723Nota23C16782FieldSpecified As Boolean
    
    Private q070723Nota23C16783Field As Decimal
    
    Private q070723Nota23C16783FieldSpecified As Boolean
    
    Private q070723Nota23C16784Field As Decimal
    
    Private q070723Nota23C16784FieldSpecified As Boolean
    
    Private q070723Nota23C16785Field As Decimal
    
    Private q070723Nota23C16785FieldSpecified As Boolean
    
    ''' <summary>
    ''' A single comment serves all 343 Nota23 values.
    ''' </summary>
    Private q070723Nota23comentarioField As String
    
    ''' <summary>
    ''' Nota24 holds this indicator with its flag, 27 Decimal values each with a flag, and one
    ''' comment.
    ''' </summary>
    Private q070724Nota24indicadorField As Boolean
    
    Private q070724Nota24indicadorFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nota24 holds groups C0663 to C0671 with three members each, 27 values. Its numbers continue
    ''' from Nota8's C0662 and sit below Nota22's C0765, so the numbers do not rise with the note
    ''' order.
    ''' </summary>
    Private q070724Nota24C06631Field As Decimal
    
    Private q070724Nota24C06631FieldSpecified As Boolean
    
    Private q070724Nota24C06632Field As Decimal
    
    Private q070724Nota24C06632FieldSpecified As Boolean
    
    Private q070724Nota24C06633Field As Decimal
    
    Private q070724Nota24C06633FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group C0664, member 1 is value (664 - 663) × 3 + 1 = 4 of Nota24.
    ''' </summary>
    Private q070724Nota24C06641Field As Decimal
    
    Private q070724Nota24C06641FieldSpecified As Boolean
    
    Private q070724Nota24C06642Field As Decimal
    
    Private q070724Nota24C06642FieldSpecified As Boolean
    
    Private q070724Nota24C06643Field As Decimal
    
    Private q070724Nota24C06643FieldSpecified As Boolean
    
    Private q070724Nota24C06651Field As Decimal
    
    Private q070724Nota24C06651FieldSpecified As Boolean
    
    Private q070724Nota24C06652Field As Decimal
    
    Private q070724Nota24C06652FieldSpecified As Boolean
    
    Private q070724Nota24C06653Field As Decimal
    
    Private q070724Nota24C06653FieldSpecified As Boolean
    
    Private q070724Nota24C06661Field As Decimal
    
    Private q070724Nota24C06661FieldSpecified As Boolean
    
    Private q070724Nota24C06662Field As Decimal
    
    Private q070724Nota24C06662FieldSpecified As Boolean
    
    Private q070724Nota24C06663Field As Decimal
    
    Private q070724Nota24C06663FieldSpecified As Boolean
    
    Private q070724Nota24C06671Field As Decimal
    
    Private q070724Nota24C06671FieldSpecified As Boolean
    
    Private q070724Nota24C06672Field As Decimal
    
    Private q070724Nota24C06672FieldSpecified As Boolean
    
    Private q070724Nota24C06673Field As Decimal
    
    Private q070724Nota24C06673FieldSpecified As Boolean
    
    Private q070724Nota24C06681Field As Decimal
    
    Private q070724Nota24C06681FieldSpecified As Boolean
    
    Private q070724Nota24C06682Field As Decimal
    
    Private q070724Nota24C06682FieldSpecified As Boolean
    
    Private q070724Nota24C06683Field As Decimal
    
    Private q070724Nota24C06683FieldSpecified As Boolean
    
    Private q070724Nota24C06691Field As Decimal
    
    Private q070724Nota24C06691FieldSpecified As Boolean
    
    Private q070724Nota24C06692Field As Decimal
    
    Private q070724Nota24C06692FieldSpecified As Boolean
    
    Private q070724Nota24C06693Field As Decimal
    
    Private q070724Nota24C06693FieldSpecified As Boolean
    
    Private q070724Nota24C06701Field As Decimal
    
    Private q070724Nota24C06701FieldSpecified As Boolean
    
    Private q070724Nota24C06702Field As Decimal
    
    Private q070724Nota24C06702FieldSpecified As Boolean
    
    Private q070724Nota24C06703Field As Decimal
    
    Private q070724Nota24C06703FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group C0671 is the last Nota24 group and holds values 25 to 27.
    ''' </summary>
    Private q070724Nota24C06711Field As Decimal
    
    Private q070724Nota24C06711FieldSpecified As Boolean
    
    Private q070724Nota24C06712Field As Decimal
    
    Private q070724Nota24C06712FieldSpecified As Boolean
    
    Private q070724Nota24C06713Field As Decimal
    
    Private q070724Nota24C06713FieldSpecified As Boolean
    
    ''' <summary>
    ''' The Nota24 comment follows its 27 values.
    ''' </summary>
    Private q070724Nota24comentarioField As String
    
    ''' <summary>
    ''' Nota25 has only an indicator, its flag and a comment.
    ''' </summary>
    Private q070725Nota25indicadorField As Boolean
    
    Private q070725Nota25indicadorFieldSpecified As Boolean
    
    Private q070725Nota25comentarioField As String
    
    ''' <summary>
    ''' Nota26 sits between Nota25 and Nota27, neither of which holds values. It has this indicator
    ''' with its flag, 24 Decimals and a comment.
    ''' </summary>
    Private q070726Nota26indicadorField As Boolean
    
    Private q070726Nota26indicadorFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nota26 holds groups C0672 to C0677 with four members each, 24 values, numbered on from
    ''' Nota24.
    ''' </summary>
    Private q070726Nota26C06721Field As Decimal
    
    Private q070726Nota26C06721FieldSpecified As Boolean
    
    Private q070726Nota26C06722Field As Decimal
    
    Private q070726Nota26C06722FieldSpecified As Boolean
    
    Private q070726Nota26C06723Field As Decimal
    
    Private q070726Nota26C06723FieldSpecified As Boolean
    
    Private q070726Nota26C06724Field As Decimal
    
    Private q070726Nota26C06724FieldSpecified As Boolean
    
    Private q070726Nota26C06731Field As Decimal
    
    Private q070726Nota26C06731FieldSpecified As Boolean
    
    Private q070726Nota26C06732Field As Decimal
    
    Private q070726Nota26C06732FieldSpecified As Boolean
    
    Private q070726Nota26C06733Field As Decimal
    
    Private q070726Nota26C06733FieldSpecified As Boolean
    
    Private q070726Nota26C06734Field As Decimal
    
    Private q070726Nota26C06734FieldSpecified As Boolean
    
    Private q070726Nota26C06741Field As Decimal
    
    Private q070726Nota26C06741FieldSpecified As Boolean
    
    Private q070726Nota26C06742Field As Decimal
    
    Private q070726Nota26C06742FieldSpecified As Boolean
    
    Private q070726Nota26C06743Field As Decimal
    
    Private q070726Nota26C06743FieldSpecified As Boolean
    
    Private q070726Nota26C06744Field As Decimal
    
    Private q070726Nota26C06744FieldSpecified As Boolean
    
    Private q070726Nota26C06751Field As Decimal
    
    Private q070726Nota26C06751FieldSpecified As Boolean
    
    Private q070726Nota26C06752Field As Decimal
    
    Private q070726Nota26C06752FieldSpecified As Boolean
    
    Private q070726Nota26C06753Field As Decimal
    
    Private q070726Nota26C06753FieldSpecified As Boolean
    
    Private q070726Nota26C06754Field As Decimal
    
    Private q070726Nota26C06754FieldSpecified As Boolean
    
    Private q070726Nota26C06761Field As Decimal
    
    Private q070726Nota26C06761FieldSpecified As Boolean
    
    Private q070726Nota26C06762Field As Decimal
    
    Private q070726Nota26C06762FieldSpecified As Boolean
    
    Private q070726Nota26C06763Field As Decimal
    
    Private q070726Nota26C06763FieldSpecified As Boolean
    
    Private q070726Nota26C06764Field As Decimal
    
    Private q070726Nota26C06764FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group C0677 is the last Nota26 group and holds values 21 to 24 of the note.
    ''' </summary>
    Private q070726Nota26C06771Field As Decimal
    
    Private q070726Nota26C06771FieldSpecified As Boolean
    
    Private q070726Nota26C06772Field As Decimal
    
    Private q070726Nota26C06772FieldSpecified As Boolean
    
    Private q070726Nota26C06773Field As Decimal
    
    Private q070726Nota26C06773FieldSpecified As Boolean
    
    Private q070726Nota26C06774Field As Decimal
    
    Private q070726Nota26C06774FieldSpecified As Boolean
    
    Private q070726Nota26comentarioField As String
    
    Private q070727Nota27indicadorField As Boolean
    
    Private q070727Nota27indicadorFieldSpecified As Boolean
    
    Private q070727Nota27comentarioField As String
    
    ''' <summary>
    ''' Nota28 numbering starts at C0685, while Nota26 stops at C0677, so the C numbers jump by
    ''' eight between the two notes.
    ''' </summary>
    Private q070728Nota28indicadorField As Boolean
    
    Private q070728Nota28indicadorFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nota28 holds two-member groups, C0685 to C0701, giving 17 groups and 34 values.
    ''' </summary>
    Private q070728Nota28C06851Field As Decimal
    
    Private q070728Nota28C06851FieldSpecified As Boolean
    
    Private q070728Nota28C06852Field As Decimal
    
    Private q070728Nota28C06852FieldSpecified As Boolean
    
    Private q070728Nota28C06861Field As Decimal
    
    Private q070728Nota28C06861FieldSpecified As Boolean
    
    Private q070728Nota28C06862Field As Decimal
    
    Private q070728Nota28C06862FieldSpecified As Boolean
    
    Private q070728Nota28C06871Field As Decimal
    
    Private q070728Nota28C06871FieldSpecified As Boolean
    
    Private q070728Nota28C06872Field As Decimal
    
    Private q070728Nota28C06872FieldSpecified As Boolean
    
    Private q070728Nota28C06881Field As Decimal
    
    Private q070728Nota28C06881FieldSpecified As Boolean
    
    Private q070728Nota28C06882Field As Decimal
    
    Private q070728Nota28C06882FieldSpecified As Boolean
    
    Private q070728Nota28C06891Field As Decimal
    
    Private q070728Nota28C06891FieldSpecified As Boolean
    
    Private q070728Nota28C06892Field As Decimal
    
    Private q070728Nota28C06892FieldSpecified As Boolean
    
    Private q070728Nota28C06901Field As Decimal
    
    Private q070728Nota28C06901FieldSpecified As Boolean
    
    Private q070728Nota28C06902Field As Decimal
    
    Private q070728Nota28C06902FieldSpecified As Boolean
    
    Private q070728Nota28C06911Field As Decimal
    
    Private q070728Nota28C06911FieldSpecified As Boolean
    
    Private q070728Nota28C06912Field As Decimal
    
    Private q070728Nota28C06912FieldSpecified As Boolean
    
    Private q070728Nota28C06921Field As Decimal
    
    Private q070728Nota28C06921FieldSpecified As Boolean
    
    Private q070728Nota28C06922Field As Decimal
    
    Private q070728Nota28C06922FieldSpecified As Boolean
    
    Private q070728Nota28C06931Field As Decimal
    
    Private q070728Nota28C06931FieldSpecified As Boolean
    
    Private q070728Nota28C06932Field As Decimal
    
    Private q070728Nota28C06932FieldSpecified As Boolean
    
    Private q070728Nota28C06941Field As Decimal
    
    Private q070728Nota28C06941FieldSpecified As Boolean
    
    Private q070728Nota28C06942Field As Decimal
    
    Private q070728Nota28C06942FieldSpecified As Boolean
    
    Private q070728Nota28C06951Field As Decimal
    
    Private q070728Nota28C06951FieldSpecified As Boolean
    
    Private q070728Nota28C06952Field As Decimal
    
    Private q070728Nota28C06952FieldSpecified As Boolean
    
    Private q070728Nota28C06961Field As Decimal
    
    Private q070728Nota28C06961FieldSpecified As Boolean
    
    Private q070728Nota28C06962Field As Decimal
    
    Private q070728Nota28C06962FieldSpecified As Boolean
    
    Private q070728Nota28C06971Field As Decimal
    
    Private q070728Nota28C06971FieldSpecified As Boolean
    
    Private q070728Nota28C06972Field As Decimal
    
    Private q070728Nota28C06972FieldSpecified As Boolean
    
    Private q070728Nota28C06981Field As Decimal
    
    Private q070728Nota28C06981FieldSpecified As Boolean
    
    Private q070728Nota28C06982Field As Decimal
    
    Private q070728Nota28C06982FieldSpecified As Boolean
    
    Private q070728Nota28C06991Field As Decimal
    
    Private q070728Nota28C06991FieldSpecified As Boolean
    
    Private q070728Nota28C06992Field As Decimal
    
    Private q070728Nota28C06992FieldSpecified As Boolean
    
    ''' <summary>
    ''' The group number passes from C0699 to C0700 here, so the last two Nota28 groups are named
    ''' C070… rather than C069….
    ''' </summary>
    Private q070728Nota28C07001Field As Decimal
    
    Private q070728Nota28C07001FieldSpecified As Boolean
    
    Private q070728Nota28C07002Field As Decimal
    
    Private q070728Nota28C07002FieldSpecified As Boolean
    
    Private q070728Nota28C07011Field As Decimal
    
    Private q070728Nota28C07011FieldSpecified As Boolean
    
    Private q070728Nota28C07012Field As Decimal
    
    Private q070728Nota28C07012FieldSpecified As Boolean
    
    ''' <summary>
    ''' One comment serves all 34 Nota28 values.
    ''' </summary>
    Private q070728Nota28comentarioField As String
    
    Private q070729Nota29indicadorField As Boolean
    
    Private q070729Nota29indicadorFieldSpecified As Boolean
    
    Private q070729Nota29comentarioField As String
    
    Private q070730Nota30indicadorField As Boolean
    
    Private q070730Nota30indicadorFieldSpecified As Boolean
    
    Private q070730Nota30comentarioField As String
    
    Private q070731Nota31indicadorField As Boolean
    
    Private q070731Nota31indicadorFieldSpecified As Boolean
    
    Private q070731Nota31comentarioField As String
    
    Private q070732Nota32indicadorField As Boolean
    
    Private q070732Nota32indicadorFieldSpecified As Boolean
    
    Private q070732Nota32comentarioField As String
    
    ''' <summary>
    ''' Nota33 follows four notes with no values, Nota29 to Nota32, and holds twelve Decimals in
    ''' three groups.
    ''' </summary>
    Private q070733Nota33indicadorField As Boolean
    
    Private q070733Nota33indicadorFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nota33 holds groups C0702 to C0704 with four members each, 12 values, numbered on from
    ''' Nota28's C0701.
    ''' </summary>
    Private q070733Nota33C07021Field As Decimal
    
    Private q070733Nota33C07021FieldSpecified As Boolean
    
    Private q070733Nota33C07022Field As Decimal
    
    Private q070733Nota33C07022FieldSpecified As Boolean
    
    Private q070733Nota33C07023Field As Decimal
    
    Private q070733Nota33C07023FieldSpecified As Boolean
    
    Private q070733Nota33C07024Field As Decimal
    
    Private q070733Nota33C07024FieldSpecified As Boolean
    
    Private q070733Nota33C07031Field As Decimal
    
    Private q070733Nota33C07031FieldSpecified As Boolean
    
    Private q070733Nota33C07032Field As Decimal
    
    Private q070733Nota33C07032FieldSpecified As Boolean
    
    Private q070733Nota33C07033Field As Decimal
    
    Private q070733Nota33C07033FieldSpecified As Boolean
    
    Private q070733Nota33C07034Field As Decimal
    
    Private q070733Nota33C07034FieldSpecified As Boolean
    
    Private q070733Nota33C07041Field As Decimal
    
    Private q070733Nota33C07041FieldSpecified As Boolean
    
    Private q070733Nota33C07042Field As Decimal
    
    Private q070733Nota33C07042FieldSpecified As Boolean
    
    Private q070733Nota33C07043Field As Decimal
    
    Private q070733Nota33C07043FieldSpecified As Boolean
    
    Private q070733Nota33C07044Field As Decimal
    
    Private q070733Nota33C07044FieldSpecified As Boolean
    
    Private q070733Nota33comentarioField As String
    
    ''' <summary>
    ''' Nota34 has 26 four-member groups, more than Nota26 with six or Nota33 with three.
    ''' </summary>
    Private q070734Nota34indicadorField As Boolean
    
    Private q070734Nota34indicadorFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nota34 holds groups C0705 to C0730 with four members each, 26 groups and 104 values.
    ''' </summary>
    Private q070734Nota34C07051Field As Decimal
    
    ''' <summary>
    ''' Group C0705, member m is value (group - 705) × 4 + m of Nota34, so C07304 is value 104.
    ''' </summary>
    Private q070734Nota34C07051FieldSpecified As Boolean
    
    Private q070734Nota34C07052Field As Decimal
    
    Private q070734Nota34C07052FieldSpecified As Boolean
    
    Private q070734Nota34C07053Field As Decimal
    
    Private q070734Nota34C07053FieldSpecified As Boolean
    
    Private q070734Nota34C07054Field As Decimal
    
    Private q070734Nota34C07054FieldSpecified As Boolean
    
    Private q070734Nota34C07061Field As Decimal
    
    Private q070734Nota34C07061FieldSpecified As Boolean
    
    Private q070734Nota34C07062Field As Decimal
    
    Private q070734Nota34C07062FieldSpecified As Boolean
    
    Private q070734Nota34C07063Field As Decimal
    
    Private q070734Nota34C07063FieldSpecified As Boolean
    
    Private q070734Nota34C07064Field As Decimal
    
    Private q070734Nota34C07064FieldSpecified As Boolean
    
    Private q070734Nota34C07071Field As Decimal
    
    Private q070734Nota34C07071FieldSpecified As Boolean
    
    Private q070734Nota34C07072Field As Decimal
    
    Private q070734Nota34C07072FieldSpecified As Boolean
    
    Private q070734Nota34C07073Field As Decimal
    
    Private q070734Nota34C07073FieldSpecified As Boolean
    
    Private q070734Nota34C07074Field As Decimal
    
    Private q070734Nota34C07074FieldSpecified As Boolean
    
    Private q070734Nota34C07081Field As Decimal
    
    Private q070734Nota34C07081FieldSpecified As Boolean
    
    Private q070734Nota34C07082Field As Decimal
    
    Private q070734Nota34C07082FieldSpecified As Boolean
    
    Private q070734Nota34C07083Field As Decimal
    
    Private q070734Nota34C07083FieldSpecified As Boolean
    
    Private q070734Nota34C07084Field As Decimal
    
    Private q070734Nota34C07084FieldSpecified As Boolean
    
    Private q070734Nota34C07091Field As Decimal
    
    Private q070734Nota34C07091FieldSpecified As Boolean
    
    Private q070734Nota34C07092Field As Decimal
    
    Private q070734Nota34C07092FieldSpecified As Boolean
    
    Private q070734Nota34C07093Field As Decimal
    
    Private q070734Nota34C07093FieldSpecified As Boolean
    
    Private q070734Nota34C07094Field As Decimal
    
    Private q070734Nota34C07094FieldSpecified As Boolean
    
    Private q070734Nota34C07101Field As Decimal
    
    Private q070734Nota34C07101FieldSpecified As Boolean
    
    Private q070734Nota34C07102Field As Decimal
    
    Private q070734Nota34C07102FieldSpecified As Boolean
    
    Private q070734Nota34C07103Field As Decimal
    
    Private q070734Nota34C07103FieldSpecified As Boolean
    
    Private q070734Nota34C07104Field As Decimal
    
    Private q070734Nota34C07104FieldSpecified As Boolean
    
    Private q070734Nota34C07111Field As Decimal
    
    Private q070734Nota34C07111FieldSpecified As Boolean
    
    Private q070734Nota34C07112Field As Decimal
    
    Private q070734Nota34C07112FieldSpecified As Boolean
    
    Private q070734Nota34C07113Field As Decimal
    
    Private q070734Nota34C07113FieldSpecified As Boolean
    
    Private q070734Nota34C07114Field As Decimal
    
    Private q070734Nota34C07114FieldSpecified As Boolean
    
    Private q070734Nota34C07121Field As Decimal
    
    Private q070734Nota34C07121FieldSpecified As Boolean
    
    Private q070734Nota34C07122Field As Decimal
    
    Private q070734Nota34C07122FieldSpecified As Boolean
    
    Private q070734Nota34C07123Field As Decimal
    
    Private q070734Nota34C07123FieldSpecified As Boolean
    
    Private q070734Nota34C07124Field As Decimal
    
    Private q070734Nota34C07124FieldSpecified As Boolean
    
    Private q070734Nota34C07131Field As Decimal
    
    Private q070734Nota34C07131FieldSpecified As Boolean
    
    Private q070734Nota34C07132Field As Decimal
    
    Private q070734Nota34C07132FieldSpecified As Boolean
    
    Private q070734Nota34C07133Field As Decimal
    
    Private q070734Nota34C07133FieldSpecified As Boolean
    
    Private q070734Nota34C07134Field As Decimal
    
    Private q070734Nota34C07134FieldSpecified As Boolean
    
    Private q070734Nota34C07141Field As Decimal
    
    Private q070734Nota34C07141FieldSpecified As Boolean
    
    Private q070734Nota34C07142Field As Decimal
    
    Private q070734Nota34C07142FieldSpecified As Boolean
    
    Private q070734Nota34C07143Field As Decimal
    
    Private q070734Nota34C07143FieldSpecified As Boolean
    
    Private q070734Nota34C07144Field As Decimal
    
    Private q070734Nota34C07144FieldSpecified As Boolean
    
    Private q070734Nota34C07151Field As Decimal
    
    Private q070734Nota34C07151FieldSpecified As Boolean
    
    Private q070734Nota34C07152Field As Decimal
    
    Private q070734Nota34C07152FieldSpecified As Boolean
    
    Private q070734Nota34C07153Field As Decimal
    
    Private q070734Nota34C07153FieldSpecified As Boolean
    
    Private q070734Nota34C07154Field As Decimal
    
    Private q070734Nota34C07154FieldSpecified As Boolean
    
    Private q070734Nota34C07161Field As Decimal
    
    Private q070734Nota34C07161FieldSpecified As Boolean
    
    Private q070734Nota34C07162Field As Decimal
    
    Private q070734Nota34C07162FieldSpecified As Boolean
    
    Private q070734Nota34C07163Field As Decimal
    
    Private q070734Nota34C07163FieldSpecified As Boolean
    
    Private q070734Nota34C07164Field As Decimal
    
    Private q070734Nota34C07164FieldSpecified As Boolean
    
    Private q070734Nota34C07171Field As Decimal
    
    Private q070734Nota34C07171FieldSpecified As Boolean
    
    Private q070734Nota34C07172Field As Decimal
    
    Private q070734Nota34C07172FieldSpecified As Boolean
    
    Private q070734Nota34C07173Field As Decimal
    
    Private q070734Nota34C07173FieldSpecified As Boolean
    
    Private q070734Nota34C07174Field As Decimal
    
    Private q070734Nota34C07174FieldSpecified As Boolean
    
    Private q070734Nota34C07181Field As Decimal
    
    Private q070734Nota34C07181FieldSpecified As Boolean
    
    Private q070734Nota34C07182Field As Decimal
    
    Private q070734Nota34C07182FieldSpecified As Boolean
    
    Private q070734Nota34C07183Field As Decimal
    
    Private q070734Nota34C07183FieldSpecified As Boolean
    
    Private q070734Nota34C07184Field As Decimal
    
    Private q070734Nota34C07184FieldSpecified As Boolean
    
    Private q070734Nota34C07191Field As Decimal
    
    Private q070734Nota34C07191FieldSpecified As Boolean
    
    Private q070734Nota34C07192Field As Decimal
    
    Private q070734Nota34C07192FieldSpecified As Boolean
    
    Private q070734Nota34C07193Field As Decimal
    
    Private q070734Nota34C07193FieldSpecified As Boolean
    
    Private q070734Nota34C07194Field As Decimal
    
    Private q070734Nota34C07194FieldSpecified As Boolean
    
    Private q070734Nota34C07201Field As Decimal
    
    Private q070734Nota34C07201FieldSpecified As Boolean
    
    Private q070734Nota34C07202Field As Decimal
    
    Private q070734Nota34C07202FieldSpecified As Boolean
    
    Private q070734Nota34C07203Field As Decimal
    
    Private q070734Nota34C07203FieldSpecified As Boolean
    
    Private q070734Nota34C07204Field As Decimal
    
    Private q070734Nota34C07204FieldSpecified As Boolean
    
    Private q070734Nota34C07211Field As Decimal
    
    Private q070734Nota34C07211FieldSpecified As Boolean
    
    Private q070734Nota34C07212Field As Decimal
    
    Private q070734Nota34C07212FieldSpecified As Boolean
    
    Private q070734Nota34C07213Field As Decimal
    
    Private q070734Nota34C07213FieldSpecified As Boolean
    
    Private q070734Nota34C07214Field As Decimal
    
    Private q070734Nota34C07214FieldSpecified As Boolean
    
    Private q070734Nota34C07221Field As Decimal
    
    Private q070734Nota34C07221FieldSpecified As Boolean
    
    Private q070734Nota34C07222Field As Decimal
    
    Private q070734Nota34C07222FieldSpecified As Boolean
    
    Private q070734Nota34C07223Field As Decimal
    
    Private q070734Nota34C07223FieldSpecified As Boolean
    
    Private q070734Nota34C07224Field As Decimal
    
    Private q070734Nota34C07224FieldSpecified As Boolean
    
    Private q070734Nota34C07231Field As Decimal
    
    Private q070734Nota34C07231FieldSpecified As Boolean
    
    Private q070734Nota34C07232Field As Decimal
    
    Private q070734Nota34C07232FieldSpecified As Boolean
    
    Private q070734Nota34C07233Field As Decimal
    
    Private q070734Nota34C07233FieldSpecified As Boolean
    
    Private q070734Nota34C07234Field As Decimal
    
    Private q070734Nota34C07234FieldSpecified As Boolean
    
    Private q070734Nota34C07241Field As Decimal
    
    Private q070734Nota34C07241FieldSpecified As Boolean
    
    Private q070734Nota34C07242Field As Decimal
    
    Private q070734Nota34C07242FieldSpecified As Boolean
    
    Private q070734Nota34C07243Field As Decimal
    
    Private q070734Nota34C07243FieldSpecified As Boolean
    
    Private q070734Nota34C07244Field As Decimal
    
    Private q070734Nota34C07244FieldSpecified As Boolean
    
    Private q070734Nota34C07251Field As Decimal
    
    Private q070734Nota34C07251FieldSpecified As Boolean
    
    Private q070734Nota34C07252Field As Decimal
    
    Private q070734Nota34C07252FieldSpecified As Boolean
    
    Private q070734Nota34C07253Field As Decimal
    
    Private q070734Nota34C07253FieldSpecified As Boolean
    
    Private q070734Nota34C07254Field As Decimal
    
    Private q070734Nota34C07254FieldSpecified As Boolean
    
    Private q070734Nota34C07261Field As Decimal
    
    Private q070734Nota34C07261FieldSpecified As Boolean
    
    Private q070734Nota34C07262Field As Decimal
    
    Private q070734Nota34C07262FieldSpecified As Boolean
    
    Private q070734Nota34C07263Field As Decimal
    
    Private q070734Nota34C07263FieldSpecified As Boolean
    
    Private q070734Nota34C07264Field As Decimal
    
    Private q070734Nota34C07264FieldSpecified As Boolean
    
    Private q070734Nota34C07271Field As Decimal
    
    Private q070734Nota34C07271FieldSpecified As Boolean
    
    Private q070734Nota34C07272Field As Decimal
    
    Private q070734Nota34C07272FieldSpecified As Boolean
    
    Private q070734Nota34C07273Field As Decimal
    
    Private q070734Nota34C07273FieldSpecified As Boolean
    
    Private q070734Nota34C07274Field As Decimal
    
    Private q070734Nota34C07274FieldSpecified As Boolean
    
    Private q070734Nota34C07281Field As Decimal
    
    Private q070734Nota34C07281FieldSpecified As Boolean
    
    Private q070734Nota34C07282Field As Decimal
    
    Private q070734Nota34C07282FieldSpecified As Boolean
    
    Private q070734Nota34C07283Field As Decimal
    
    Private q070734Nota34C07283FieldSpecified As Boolean
    
    Private q070734Nota34C07284Field As Decimal
    
    Private q070734Nota34C07284FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group C0729 holds values 97 to 100 of Nota34.
    ''' </summary>
    Private q070734Nota34C07291Field As Decimal
    
    ''' <summary>
    ''' The q06C05… names continue the q06 numbering from group 0499 to group 0500. A search for
    ''' "q06C04" misses the last eight groups, 0500 to 0507, which are still part of the same block.
    ''' </summary>
    Private q070734Nota34C07291FieldSpecified As Boolean
    
    Private q070734Nota34C07292Field As Decimal
    
    Private q070734Nota34C07292FieldSpecified As Boolean
    
    Private q070734Nota34C07293Field As Decimal
    
    Private q070734Nota34C07293FieldSpecified As Boolean
    
    Private q070734Nota34C07294Field As Decimal
    
    Private q070734Nota34C07294FieldSpecified As Boolean
    
    Private q070734Nota34C07301Field As Decimal
    
    Private q070734Nota34C07301FieldSpecified As Boolean
    
    Private q070734Nota34C07302Field As Decimal
    
    Private q070734Nota34C07302FieldSpecified As Boolean
    
    Private q070734Nota34C07303Field As Decimal
    
    Private q070734Nota34C07303FieldSpecified As Boolean
    
    Private q070734Nota34C07304Field As Decimal
    
    Private q070734Nota34C07304FieldSpecified As Boolean
    
    ''' <summary>
    ''' One comment serves all 104 Nota34 values.
    ''' </summary>
    Private q070734Nota34comentarioField As String
    
    ''' <summary>
    ''' Nota35 and Nota36 each hold only an indicator with its flag and a comment.
    ''' </summary>
    Private q070735Nota35indicadorField As Boolean
    
    Private q070735Nota35indicadorFieldSpecified As Boolean
    
    Private q070735Nota35comentarioField As String
    
    Private q070736Nota36indicadorField As Boolean
    
    Private q070736Nota36indicadorFieldSpecified As Boolean
    
    Private q070736Nota36comentarioField As String
    
    ''' <summary>
    ''' Nota37 holds this indicator with its flag, twelve Decimal values each with a flag, and a
    ''' comment.
    ''' </summary>
    Private q070737Nota37indicadorField As Boolean
    
    Private q070737Nota37indicadorFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nota37 holds two-member groups C0731 to C0736, 12 values.
    ''' </summary>
    Private q070737Nota37C07311Field As Decimal
    
    Private q070737Nota37C07311FieldSpecified As Boolean
    
    Private q070737Nota37C07312Field As Decimal
    
    Private q070737Nota37C07312FieldSpecified As Boolean
    
    Private q070737Nota37C07321Field As Decimal
    
    Private q070737Nota37C07321FieldSpecified As Boolean
    
    Private q070737Nota37C07322Field As Decimal
    
    Private q070737Nota37C07322FieldSpecified As Boolean
    
    Private q070737Nota37C07331Field As Decimal
    
    Private q070737Nota37C07331FieldSpecified As Boolean
    
    Private q070737Nota37C07332Field As Decimal
    
    Private q070737Nota37C07332FieldSpecified As Boolean
    
    Private q070737Nota37C07341Field As Decimal
    
    Private q070737Nota37C07341FieldSpecified As Boolean
    
    Private q070737Nota37C07342Field As Decimal
    
    Private q070737Nota37C07342FieldSpecified As Boolean
    
    Private q070737Nota37C07351Field As Decimal
    
    Private q070737Nota37C07351FieldSpecified As Boolean
    
    Private q070737Nota37C07352Field As Decimal
    
    Private q070737Nota37C07352FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group C0736 is the last Nota37 group. The numbering continues at C0737 in Nota40.
    ''' </summary>
    Private q070737Nota37C07361Field As Decimal
    
    Private q070737Nota37C07361FieldSpecified As Boolean
    
    Private q070737Nota37C07362Field As Decimal
    
    Private q070737Nota37C07362FieldSpecified As Boolean
    
    Private q070737Nota37comentarioField As String
    
    Private q070738Nota38indicadorField As Boolean
    
    Private q070738Nota38indicadorFieldSpecified As Boolean
    
    Private q070738Nota38comentarioField As String
    
    Private q070739Nota39indicadorField As Boolean
    
    Private q070739Nota39indicadorFieldSpecified As Boolean
    
    Private q070739Nota39comentarioField As String
    
    ''' <summary>
    ''' Nota40 follows Nota38 and Nota39, which hold no values. It carries 65 Decimals in thirteen
    ''' groups.
    ''' </summary>
    Private q070740Nota40indicadorField As Boolean
    
    Private q070740Nota40indicadorFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nota40 holds groups C0737 to C0749 with five members each, 65 values, all Decimal.
    ''' </summary>
    Private q070740Nota40C07371Field As Decimal
    
    ''' <summary>
    ''' Nota40 groups have five Decimal members, unlike the five-member groups of Nota22, whose
    ''' first member is a Long.
    ''' </summary>
    Private q070740Nota40C07371FieldSpecified As Boolean
    
    Private q070740Nota40C07372Field As Decimal
    
    Private q070740Nota40C07372FieldSpecified As Boolean
    
    Private q070740Nota40C07373Field As Decimal
    
    Private q070740Nota40C07373FieldSpecified As Boolean
    
    Private q070740Nota40C07374Field As Decimal
    
    Private q070740Nota40C07374FieldSpecified As Boolean
    
    Private q070740Nota40C07375Field As Decimal
    
    Private q070740Nota40C07375FieldSpecified As Boolean
    
    Private q070740Nota40C07381Field As Decimal
    
    Private q070740Nota40C07381FieldSpecified As Boolean
    
    Private q070740Nota40C07382Field As Decimal
    
    Private q070740Nota40C07382FieldSpecified As Boolean
    
    Private q070740Nota40C07383Field As Decimal
    
    Private q070740Nota40C07383FieldSpecified As Boolean
    
    Private q070740Nota40C07384Field As Decimal
    
    Private q070740Nota40C07384FieldSpecified As Boolean
    
    Private q070740Nota40C07385Field As Decimal
    
    Private q070740Nota40C07385FieldSpecified As Boolean
    
    Private q070740Nota40C07391Field As Decimal
    
    Private q070740Nota40C07391FieldSpecified As Boolean
    
    Private q070740Nota40C07392Field As Decimal
    
    Private q070740Nota40C07392FieldSpecified As Boolean
    
    Private q070740Nota40C07393Field As Decimal
    
    Private q070740Nota40C07393FieldSpecified As Boolean
    
    Private q070740Nota40C07394Field As Decimal
    
    Private q070740Nota40C07394FieldSpecified As Boolean
    
    Private q070740Nota40C07395Field As Decimal
    
    Private q070740Nota40C07395FieldSpecified As Boolean
    
    Private q070740Nota40C07401Field As Decimal
    
    Private q070740Nota40C07401FieldSpecified As Boolean
    
    Private q070740Nota40C07402Field As Decimal
    
    Private q070740Nota40C07402FieldSpecified As Boolean
    
    Private q070740Nota40C07403Field As Decimal
    
    Private q070740Nota40C07403FieldSpecified As Boolean
    
    Private q070740Nota40C07404Field As Decimal
    
    Private q070740Nota40C07404FieldSpecified As Boolean
    
    Private q070740Nota40C07405Field As Decimal
    
    Private q070740Nota40C07405FieldSpecified As Boolean
    
    Private q070740Nota40C07411Field As Decimal
    
    Private q070740Nota40C07411FieldSpecified As Boolean
    
    Private q070740Nota40C07412Field As Decimal
    
    Private q070740Nota40C07412FieldSpecified As Boolean
    
    Private q070740Nota40C07413Field As Decimal
    
    Private q070740Nota40C07413FieldSpecified As Boolean
    
    Private q070740Nota40C07414Field As Decimal
    
    Private q070740Nota40C07414FieldSpecified As Boolean
    
    Private q070740Nota40C07415Field As Decimal
    
    Private q070740Nota40C07415FieldSpecified As Boolean
    
    Private q070740Nota40C07421Field As Decimal
    
    Private q070740Nota40C07421FieldSpecified As Boolean
    
    Private q070740Nota40C07422Field As Decimal
    
    Private q070740Nota40C07422FieldSpecified As Boolean
    
    Private q070740Nota40C07423Field As Decimal
    
    Private q070740Nota40C07423FieldSpecified As Boolean
    
    Private q070740Nota40C07424Field As Decimal
    
    Private q070740Nota40C07424FieldSpecified As Boolean
    
    Private q070740Nota40C07425Field As Decimal
    
    Private q070740Nota40C07425FieldSpecified As Boolean
    
    Private q070740Nota40C07431Field As Decimal
    
    Private q070740Nota40C07431FieldSpecified As Boolean
    
    Private q070740Nota40C07432Field As Decimal
    
    Private q070740Nota40C07432FieldSpecified As Boolean
    
    Private q070740Nota40C07433Field As Decimal
    
    Private q070740Nota40C07433FieldSpecified As Boolean
    
    Private q070740Nota40C07434Field As Decimal
    
    Private q070740Nota40C07434FieldSpecified As Boolean
    
    Private q070740Nota40C07435Field As Decimal
    
    Private q070740Nota40C07435FieldSpecified As Boolean
    
    Private q070740Nota40C07441Field As Decimal
    
    Private q070740Nota40C07441FieldSpecified As Boolean
    
    Private q070740Nota40C07442Field As Decimal
    
    Private q070740Nota40C07442FieldSpecified As Boolean
    
    Private q070740Nota40C07443Field As Decimal
    
    Private q070740Nota40C07443FieldSpecified As Boolean
    
    Private q070740Nota40C07444Field As Decimal
    
    Private q070740Nota40C07444FieldSpecified As Boolean
    
    Private q070740Nota40C07445Field As Decimal
    
    Private q070740Nota40C07445FieldSpecified As Boolean
    
    Private q070740Nota40C07451Field As Decimal
    
    Private q070740Nota40C07451FieldSpecified As Boolean
    
    Private q070740Nota40C07452Field As Decimal
    
    Private q070740Nota40C07452FieldSpecified As Boolean
    
    Private q070740Nota40C07453Field As Decimal
    
    Private q070740Nota40C07453FieldSpecified As Boolean
    
    Private q070740Nota40C07454Field As Decimal
    
    Private q070740Nota40C07454FieldSpecified As Boolean
    
    Private q070740Nota40C07455Field As Decimal
    
    Private q070740Nota40C07455FieldSpecified As Boolean
    
    Private q070740Nota40C07461Field As Decimal
    
    Private q070740Nota40C07461FieldSpecified As Boolean
    
    Private q070740Nota40C07462Field As Decimal
    
    Private q070740Nota40C07462FieldSpecified As Boolean
    
    Private q070740Nota40C07463Field As Decimal
    
    Private q070740Nota40C07463FieldSpecified As Boolean
    
    Private q070740Nota40C07464Field As Decimal
    
    Private q070740Nota40C07464FieldSpecified As Boolean
    
    Private q070740Nota40C07465Field As Decimal
    
    Private q070740Nota40C07465FieldSpecified As Boolean
    
    Private q070740Nota40C07471Field As Decimal
    
    Private q070740Nota40C07471FieldSpecified As Boolean
    
    Private q070740Nota40C07472Field As Decimal
    
    Private q070740Nota40C07472FieldSpecified As Boolean
    
    Private q070740Nota40C07473Field As Decimal
    
    Private q070740Nota40C07473FieldSpecified As Boolean
    
    Private q070740Nota40C07474Field As Decimal
    
    Private q070740Nota40C07474FieldSpecified As Boolean
    
    Private q070740Nota40C07475Field As Decimal
    
    Private q070740Nota40C07475FieldSpecified As Boolean
    
    Private q070740Nota40C07481Field As Decimal
    
    Private q070740Nota40C07481FieldSpecified As Boolean
    
    Private q070740Nota40C07482Field As Decimal
    
    Private q070740Nota40C07482FieldSpecified As Boolean
    
    Private q070740Nota40C07483Field As Decimal
    
    Private q070740Nota40C07483FieldSpecified As Boolean
    
    Private q070740Nota40C07484Field As Decimal
    
    Private q070740Nota40C07484FieldSpecified As Boolean
    
    Private q070740Nota40C07485Field As Decimal
    
    Private q070740Nota40C07485FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group C0749 is the last Nota40 group and holds values 61 to 65. Nota42 continues the
    ''' numbering at C0750.
    ''' </summary>
    Private q070740Nota40C07491Field As Decimal
    
    Private q070740Nota40C07491FieldSpecified As Boolean
    
    Private q070740Nota40C07492Field As Decimal
    
    Private q070740Nota40C07492FieldSpecified As Boolean
    
    Private q070740Nota40C07493Field As Decimal
    
    Private q070740Nota40C07493FieldSpecified As Boolean
    
    Private q070740Nota40C07494Field As Decimal
    
    Private q070740Nota40C07494FieldSpecified As Boolean
    
    Private q070740Nota40C07495Field As Decimal
    
    Private q070740Nota40C07495FieldSpecified As Boolean
    
    Private q070740Nota40comentarioField As String
    
    Private q070741Nota41indicadorField As Boolean
    
    Private q070741Nota41indicadorFieldSpecified As Boolean
    
    Private q070741Nota41comentarioField As String
    
    ''' <summary>
    ''' Nota42 holds this indicator with its flag, ten single Decimals and a comment.
    ''' </summary>
    Private q070742Nota42indicadorField As Boolean
    
    Private q070742Nota42indicadorFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nota42 holds ten single Decimals, C0750 to C0759. Their names end in four digits with no
    ''' group suffix, unlike the grouped notes.
    ''' </summary>
    Private q070742Nota42C0750Field As Decimal
    
    Private q070742Nota42C0750FieldSpecified As Boolean
    
    Private q070742Nota42C0751Field As Decimal
    
    Private q070742Nota42C0751FieldSpecified As Boolean
    
    Private q070742Nota42C0752Field As Decimal
    
    Private q070742Nota42C0752FieldSpecified As Boolean
    
    Private q070742Nota42C0753Field As Decimal
    
    Private q070742Nota42C0753FieldSpecified As Boolean
    
    Private q070742Nota42C0754Field As Decimal
    
    Private q070742Nota42C0754FieldSpecified As Boolean
    
    Private q070742Nota42C0755Field As Decimal
    
    Private q070742Nota42C0755FieldSpecified As Boolean
    
    Private q070742Nota42C0756Field As Decimal
    
    Private q070742Nota42C0756FieldSpecified As Boolean
    
    Private q070742Nota42C0757Field As Decimal
    
    Private q070742Nota42C0757FieldSpecified As Boolean
    
    Private q070742Nota42C0758Field As Decimal
    
    Private q070742Nota42C0758FieldSpecified As Boolean
    
    Private q070742Nota42C0759Field As Decimal
    
    Private q070742Nota42C0759FieldSpecified As Boolean
    
    Private q070742Nota42comentarioField As String
    
    Private q070743Nota43indicadorField As Boolean
    
    Private q070743Nota43indicadorFieldSpecified As Boolean
    
    Private q070743Nota43comentarioField As String
    
    ''' <summary>
    ''' Nota44 holds this indicator with its flag, five three-member groups and a comment.
    ''' </summary>
    Private q070744Nota44indicadorField As Boolean
    
    Private q070744Nota44indicadorFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nota44 holds groups C0760 to C0764 with three members each, 15 values.
    ''' </summary>
    Private q070744Nota44C07601Field As Decimal
    
    Private q070744Nota44C07601FieldSpecified As Boolean
    
    Private q070744Nota44C07602Field As Decimal
    
    Private q070744Nota44C07602FieldSpecified As Boolean
    
    Private q070744Nota44C07603Field As Decimal
    
    Private q070744Nota44C07603FieldSpecified As Boolean
    
    Private q070744Nota44C07611Field As Decimal
    
    Private q070744Nota44C07611FieldSpecified As Boolean
    
    Private q070744Nota44C07612Field As Decimal
    
    Private q070744Nota44C07612FieldSpecified As Boolean
    
    Private q070744Nota44C07613Field As Decimal
    
    Private q070744Nota44C07613FieldSpecified As Boolean
    
    Private q070744Nota44C07621Field As Decimal
    
    Private q070744Nota44C07621FieldSpecified As Boolean
    
    Private q070744Nota44C07622Field As Decimal
    
    Private q070744Nota44C07622FieldSpecified As Boolean
    
    Private q070744Nota44C07623Field As Decimal
    
    Private q070744Nota44C07623FieldSpecified As Boolean
    
    Private q070744Nota44C07631Field As Decimal
    
    Private q070744Nota44C07631FieldSpecified As Boolean
    
    Private q070744Nota44C07632Field As Decimal
    
    Private q070744Nota44C07632FieldSpecified As Boolean
    
    Private q070744Nota44C07633Field As Decimal
    
    Private q070744Nota44C07633FieldSpecified As Boolean
    
    ''' <summary>
    ''' Group C0764 is the last Nota44 group. Nota22's first group, C0765, follows it in number even
    ''' though Nota22 is declared much earlier in the class.
    ''' </summary>
    Private q070744Nota44C07641Field As Decimal
    
    Private q070744Nota44C07641FieldSpecified As Boolean
    
    Private q070744Nota44C07642Field As Decimal
    
    Private q070744Nota44C07642FieldSpecified As Boolean
    
    Private q070744Nota44C07643Field As Decimal
    
    Private q070744Nota44C07643FieldSpecified As Boolean
    
    Private q070744Nota44comentarioField As String
    
    Private q070745Nota45indicadorField As Boolean
    
    Private q070745Nota45indicadorFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nota45 is the last note and holds only an indicator and a comment.
    ''' </summary>
    Private q070745Nota45comentarioField As String
    
    ''' <summary>
    ''' The q08 block holds single Decimal values, each with its own flag, numbered from C0801
    ''' onward.
    ''' </summary>
    Private q08C0801Field As Decimal
    
    ''' <summary>
    ''' The q08 amounts are single Decimals with no group suffix, C0801 to C0831 followed by C0833
    ''' and C0834, 33 values in all.
    ''' </summary>
    Private q08C0801FieldSpecified As Boolean
    
    Private q08C0802Field As Decimal
    
    Private q08C0802FieldSpecified As Boolean
    
    Private q08C0803Field As Decimal
    
    Private q08C0803FieldSpecified As Boolean
    
    Private q08C0804Field As Decimal
    
    Private q08C0804FieldSpecified As Boolean
    
    Private q08C0805Field As Decimal
    
    Private q08C0805FieldSpecified As Boolean
    
    Private q08C0806Field As Decimal
    
    Private q08C0806FieldSpecified As Boolean
    
    Private q08C0807Field As Decimal
    
    Private q08C0807FieldSpecified As Boolean
    
    Private q08C0808Field As Decimal
    
    Private q08C0808FieldSpecified As Boolean
    
    Private q08C0809Field As Decimal
    
    Private q08C0809FieldSpecified As Boolean
    
    Private q08C0810Field As Decimal
    
    Private q08C0810FieldSpecified As Boolean
    
    Private q08C0811Field As Decimal
    
    Private q08C0811FieldSpecified As Boolean
    
    Private q08C0812Field As Decimal
    
    Private q08C0812FieldSpecified As Boolean
    
    Private q08C0813Field As Decimal
    
    Private q08C0813FieldSpecified As Boolean
    
    Private q08C0814Field As Decimal
    
    Private q08C0814FieldSpecified As Boolean
    
    Private q08C0815Field As Decimal
    
    Private q08C0815FieldSpecified As Boolean
    
    Private q08C0816Field As Decimal
    
    Private q08C0816FieldSpecified As Boolean
    
    Private q08C0817Field As Decimal
    
    Private q08C0817FieldSpecified As Boolean
    
    Private q08C0818Field As Decimal
    
    Private q08C0818FieldSpecified As Boolean
    
    Private q08C0819Field As Decimal
    
    Private q08C0819FieldSpecified As Boolean
    
    ''' <summary>
    ''' Because q08 amounts are single values, no pairing rule links them, and any one of them may
    ''' be present alone.
    ''' </summary>
    Private q08C0820Field As Decimal
    
    Private q08C0820FieldSpecified As Boolean
    
    Private q08C0821Field As Decimal
    
    Private q08C0821FieldSpecified As Boolean
    
    Private q08C0822Field As Decimal
    
    Private q08C0822FieldSpecified As Boolean
    
    Private q08C0823Field As Decimal
    
    Private q08C0823FieldSpecified As Boolean
    
    Private q08C0824Field As Decimal
    
    Private q08C0824FieldSpecified As Boolean
    
    Private q08C0825Field As Decimal
    
    Private q08C0825FieldSpecified As Boolean
    
    Private q08C0826Field As Decimal
    
    Private q08C0826FieldSpecified As Boolean
    
    ''' <summary>
    ''' q08C0833 is declared between q08C0826 and q08C0827, not after q08C0831, so the declaration
    ''' order here does not follow the numbers.
    ''' </summary>
    Private q08C0833Field As Decimal
    
    Private q08C0833FieldSpecified As Boolean
    
    ''' <summary>
    ''' q08C0827Field resumes the numbered run after q08C0833Field.
    ''' </summary>
    Private q08C0827Field As Decimal
    
    Private q08C0827FieldSpecified As Boolean
    
    Private q08C0828Field As Decimal
    
    Private q08C0828FieldSpecified As Boolean
    
    Private q08C0829Field As Decimal
    
    Private q08C0829FieldSpecified As Boolean
    
    Private q08C0830Field As Decimal
    
    Private q08C0830FieldSpecified As Boolean
    
    ''' <summary>
    ''' C0831 closes the unbroken run that began at C0801.
    ''' </summary>
    Private q08C0831Field As Decimal
    
    Private q08C0831FieldSpecified As Boolean
    
    ''' <summary>
    ''' This detail list sits between C0831 and C0834. It has no flag, so Nothing means no lines.
    ''' </summary>
    Private q08082listaField() As AnexoCTypeQ08082linha
    
    ''' <summary>
    ''' q08C0834Field is declared after the list, not beside the other C08… amounts.
    ''' </summary>
    Private q08C0834Field As Decimal
    
    Private q08C0834FieldSpecified As Boolean
    
    ''' <summary>
    ''' q0912 and q09121 are separate Boolean fields, each with its own flag, and their names differ
    ''' only by a trailing 1. Check which one a change is meant for.
    ''' </summary>
    Private q0912Field As Boolean
    
    Private q0912FieldSpecified As Boolean
    
    ''' <summary>
    ''' Date is a value type whose default is Date.MinValue, so the flag is the only sign that no
    ''' date was given. A Date also carries a time of day, and nothing here strips it.
    ''' </summary>
    Private q093Field As Date
    
    ''' <summary>
    ''' Option Strict is Off, so a String assigned to a Date field is parsed with the current
    ''' culture. Text whose day and month are both below 13 gives two different dates under
    ''' day-first and month-first settings.
    ''' </summary>
    Private q093FieldSpecified As Boolean
    
    ''' <summary>
    ''' Option Strict is Off, so a Boolean assigned to a numeric variable gives -1 for True, not 1.
    ''' Any nonzero number assigned to a Boolean field becomes True.
    ''' </summary>
    Private q0945Field As Boolean
    
    Private q0945FieldSpecified As Boolean
    
    ''' <summary>
    ''' q096Field is a Decimal among Booleans, with its own flag like the rest.
    ''' </summary>
    Private q096Field As Decimal
    
    ''' <summary>
    ''' q096 holds a Decimal amount, so the Decimal rules of the q03 to q08 amounts apply here too:
    ''' exact cents, kept scale and no range check.
    ''' </summary>
    Private q096FieldSpecified As Boolean
    
    ''' <summary>
    ''' q0978Field and the Booleans after it up to q0913Field each keep their own flag, and none of
    ''' them reads or sets another.
    ''' </summary>
    Private q0978Field As Boolean
    
    Private q0978FieldSpecified As Boolean
    
    Private q099Field As Boolean
    
    Private q099FieldSpecified As Boolean
    
    Private q0910Field As Boolean
    
    Private q0910FieldSpecified As Boolean
    
    Private q0911Field As Boolean
    
    Private q0911FieldSpecified As Boolean
    
    ''' <summary>
    ''' q09121Field is not q0912Field. Setting one leaves the other and its flag untouched.
    ''' </summary>
    Private q09121Field As Boolean
    
    Private q09121FieldSpecified As Boolean
    
    Private q0913Field As Boolean
    
    Private q0913FieldSpecified As Boolean
    
    ''' <summary>
    ''' q0914 and q0915 are independent dates. Nothing here checks their order against each other or
    ''' against q093.
    ''' </summary>
    Private q0914Field As Date
    
    ''' <summary>
    ''' Comparing q0914Field with q0915Field compares the time of day as well, so the same day at
    ''' 10:00 counts as later than at 09:00. Compare the .Date parts when only the day matters.
    ''' </summary>
    Private q0914FieldSpecified As Boolean
    
    ''' <summary>
    ''' An unset q0915Field holds Date.MinValue, which sorts before any real date. An order check
    ''' that ignores the flag therefore sees every filled q0914 as falling after it.
    ''' </summary>
    Private q0915Field As Date
    
    Private q0915FieldSpecified As Boolean
    
    ''' <summary>
    ''' The q09 amounts are not declared in numeric order. They run C0901, C0902soma, C0915soma,
    ''' C0916 to C0922, and then C0903 to C0908.
    ''' </summary>
    Private q09C0901Field As Decimal
    
    Private q09C0901FieldSpecified As Boolean
    
    ''' <summary>
    ''' q09C0902soma is stored like any other value. Nothing in this class derives it from other
    ''' fields, so it keeps whatever was last assigned even after other fields change.
    ''' </summary>
    Private q09C0902somaField As Decimal
    
    Private q09C0902somaFieldSpecified As Boolean
    
    ''' <summary>
    ''' q09C0915soma is declared before C0916 to C0922 and before C0903. Like q09C0902soma, it is
    ''' stored, not computed.
    ''' </summary>
    Private q09C0915somaField As Decimal
    
    Private q09C0915somaFieldSpecified As Boolean
    
    ''' <summary>
    ''' C0916 to C0922 are seven Decimal amounts, each with its own flag, declared between C0915soma
    ''' and C0903.
    ''' </summary>
    Private q09C0916Field As Decimal
    
    Private q09C0916FieldSpecified As Boolean
    
    Private q09C0917Field As Decimal
    
    Private q09C0917FieldSpecified As Boolean
    
    Private q09C0918Field As Decimal
    
    Private q09C0918FieldSpecified As Boolean
    
    Private q09C0919Field As Decimal
    
    Private q09C0919FieldSpecified As Boolean
    
    Private q09C0920Field As Decimal
    
    Private q09C0920FieldSpecified As Boolean
    
    Private q09C0921Field As Decimal
    
    Private q09C0921FieldSpecified As Boolean
    
    Private q09C0922Field As Decimal
    
    Private q09C0922FieldSpecified As Boolean
    
    ''' <summary>
    ''' q09C0903 to q09C0908 follow C0922 in declaration order, not C0902.
    ''' </summary>
    Private q09C0903Field As Decimal
    
    Private q09C0903FieldSpecified As Boolean
    
    Private q09C0904Field As Decimal
    
    Private q09C0904FieldSpecified As Boolean
    
    Private q09C0905Field As Decimal
    
    Private q09C0905FieldSpecified As Boolean
    
    Private q09C0906Field As Decimal
    
    Private q09C0906FieldSpecified As Boolean
    
    Private q09C0907Field As Decimal
    
    Private q09C0907FieldSpecified As Boolean
    
    ''' <summary>
    ''' C0908 is the last single q09 amount. The detail list q09C0909listaField follows it.
    ''' </summary>
    Private q09C0908Field As Decimal
    
    Private q09C0908FieldSpecified As Boolean
    
    ''' <summary>
    ''' These detail lines have no flag, so Nothing means no lines. The array has a fixed length and
    ''' grows only by building a new one.
    ''' </summary>
    Private q09C0909listaField() As AnexoCTypeQ09C0909linha
    
    ''' <summary>
    ''' q1012 and q10121 are separate Boolean fields, each with its own flag, and their names differ
    ''' only by a trailing 1. The same near-duplicate naming occurs in q09.
    ''' </summary>
    Private q1012Field As Boolean
    
    Private q1012FieldSpecified As Boolean
    
    ''' <summary>
    ''' Several q10 names join two numbers, as in q1034, q1056, q1078, q10910 and q101314. Each one
    ''' is still a single Boolean with a single flag.
    ''' </summary>
    Private q1034Field As Boolean
    
    Private q1034FieldSpecified As Boolean
    
    Private q1056Field As Boolean
    
    Private q1056FieldSpecified As Boolean
    
    Private q1078Field As Boolean
    
    Private q1078FieldSpecified As Boolean
    
    Private q10910Field As Boolean
    
    Private q10910FieldSpecified As Boolean
    
    Private q1011Field As Boolean
    
    Private q1011FieldSpecified As Boolean
    
    Private q10121Field As Boolean
    
    Private q10121FieldSpecified As Boolean
    
    Private q101314Field As Boolean
    
    Private q101314FieldSpecified As Boolean
    
    Private q101516Field As Boolean
    
    Private q101516FieldSpecified As Boolean
    
    Private q101718Field As Boolean
    
    Private q101718FieldSpecified As Boolean
    
    ''' <summary>
    ''' q1019 is a String among Booleans. It has no flag, and Nothing is its absent state.
    ''' </summary>
    Private q1019Field As String
    
    ''' <summary>
    ''' q1020Field follows q1019Field, which has no flag, so q10 is not an unbroken run of
    ''' value-and-flag pairs.
    ''' </summary>
    Private q1020Field As Boolean
    
    Private q1020FieldSpecified As Boolean
    
    Private q102122Field As Boolean
    
    Private q102122FieldSpecified As Boolean
    
    Private q1023Field As Boolean
    
    Private q1023FieldSpecified As Boolean
    
    Private q1024Field As Boolean
    
    Private q1024FieldSpecified As Boolean
    
    Private q1025Field As Boolean
    
    Private q1025FieldSpecified As Boolean
    
    Private q1026Field As Boolean
    
    Private q1026FieldSpecified As Boolean
    
    Private q1027Field As Boolean
    
    Private q1027FieldSpecified As Boolean
    
    Private q1028Field As Boolean
    
    Private q1028FieldSpecified As Boolean
    
    ''' <summary>
    ''' q10C0950 is a String with no flag, and Nothing is its absent state.
    ''' </summary>
    Private q10C0950Field As String
    
    ''' <summary>
    ''' q102930Field is the last q10 field and, like q102122, joins two numbers in its name.
    ''' </summary>
    Private q102930Field As Boolean
    
    Private q102930FieldSpecified As Boolean
    
    ''' <summary>
    ''' The q11 values are not declared in numeric order. The sequence runs 2001, 2021, 2009, 2010,
    ''' 2002, 2011soma, 2012, 2022 and so on, with 2007 and 2008 placed late. A listing sorted by
    ''' number will not match the order here.
    ''' </summary>
    Private q11C2001Field As Decimal
    
    ''' <summary>
    ''' The q11 numbers are 2001, 2002 and 2007 to 2024, twenty fields in all. Two of them, C2011
    ''' and C2020, are named soma.
    ''' </summary>
    Private q11C2001FieldSpecified As Boolean
    
    Private q11C2021Field As Decimal
    
    Private q11C2021FieldSpecified As Boolean
    
    Private q11C2009Field As Decimal
    
    Private q11C2009FieldSpecified As Boolean
    
    Private q11C2010Field As Decimal
    
    Private q11C2010FieldSpecified As Boolean
    
    Private q11C2002Field As Decimal
    
    Private q11C2002FieldSpecified As Boolean
    
    ''' <summary>
    ''' q11C2011soma is stored, not derived. It keeps its last assigned value when the other q11
    ''' amounts change.
    ''' </summary>
    Private q11C2011somaField As Decimal
    
    Private q11C2011somaFieldSpecified As Boolean
    
    Private q11C2012Field As Decimal
    
    Private q11C2012FieldSpecified As Boolean
    
    Private q11C2022Field As Decimal
    
    Private q11C2022FieldSpecified As Boolean
    
    Private q11C2013Field As Decimal
    
    Private q11C2013FieldSpecified As Boolean
    
    Private q11C2014Field As Decimal
    
    Private q11C2014FieldSpecified As Boolean
    
    Private q11C2015Field As Decimal
    
    Private q11C2015FieldSpecified As Boolean
    
    Private q11C2023Field As Decimal
    
    Private q11C2023FieldSpecified As Boolean
    
    Private q11C2016Field As Decimal
    
    Private q11C2016FieldSpecified As Boolean
    
    Private q11C2017Field As Decimal
    
    Private q11C2017FieldSpecified As Boolean
    
    ''' <summary>
    ''' q11C2007 is declared after C2017 and q11C2008 after C2019.
    ''' </summary>
    Private q11C2007Field As Decimal
    
    Private q11C2007FieldSpecified As Boolean
    
    Private q11C2024Field As Decimal
    
    Private q11C2024FieldSpecified As Boolean
    
    Private q11C2018Field As Decimal
    
    Private q11C2018FieldSpecified As Boolean
    
    Private q11C2019Field As Decimal
    
    Private q11C2019FieldSpecified As Boolean
    
    Private q11C2008Field As Decimal
    
    Private q11C2008FieldSpecified As Boolean
    
    ''' <summary>
    ''' q11C2020soma is stored like q11C2011soma. Nothing here recomputes it.
    ''' </summary>
    Private q11C2020somaField As Decimal
    
    ''' <summary>
    ''' Like every stored total in the class, q11C2020soma can be present while the amounts around
    ''' it are absent, or absent while they are present.
    ''' </summary>
    Private q11C2020somaFieldSpecified As Boolean
    
    ''' <summary>
    ''' These detail lines have no flag, so Nothing means no lines, and any element can be Nothing.
    ''' </summary>
    Private q12C21012listaField() As AnexoCTypeQ12C21012linha
    
    ''' <summary>
    ''' SByte holds only -128 to 127. Because Option Strict is Off, assigning an Integer such as 200
    ''' compiles but throws OverflowException at run time. A fractional value rounds to the nearest
    ''' whole number with ties to even, so 1.5 becomes 2 and 2.5 also becomes 2.
    ''' </summary>
    Private q12123opcaoField As SByte
    
    ''' <summary>
    ''' Zero is a valid SByte value. Without this flag, an option that was never chosen and option 0
    ''' hold the same number.
    ''' </summary>
    Private q12123opcaoFieldSpecified As Boolean
    
    ''' <summary>
    ''' q1312 is a Boolean with its own flag, so no answer, an explicit no and a yes are three
    ''' distinct states.
    ''' </summary>
    Private q1312Field As Boolean
    
    Private q1312FieldSpecified As Boolean
    
    ''' <summary>
    ''' The last two amounts, q13C2201 and q13C2202, each have their own flag, so either can be
    ''' present without the other.
    ''' </summary>
    Private q13C2201Field As Decimal
    
    Private q13C2201FieldSpecified As Boolean
    
    ''' <summary>
    ''' q13C2202Field is the last field in the class.
    ''' </summary>
    Private q13C2202Field As Decimal
    
    Private q13C2202FieldSpecified As Boolean
End Class
