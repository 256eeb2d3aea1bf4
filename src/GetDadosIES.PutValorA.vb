' Turns one annex A code and amount into a value on m_AnexoA, the record whose notes PutTextoA
' fills from text. Each call runs in a fixed order. Codes are first dropped by filing year, read
' from m_IES.Rosto.Q01ano. Next, most zero amounts are dropped. Then a positive amount inside a
' note's detail range raises that note's indicator. Last, the member the code names is written
' with its Specified partner. Codes are compared as uppercase text throughout, with the first
' three characters taken as the group, the first five as the row and the final digit as the
' column. The result carries no information, so the only effect of a call is on m_AnexoA.
#Region "Imports"

Imports System
Imports System.Xml.Serialization

#End Region

Partial Public Class GetDadosIES

    ''' <summary>
    ''' Worked trace for "A14381" with a zero amount and Q01ano "2009". The key is six characters
    ''' long with suffix "1", so the year filter passes it. The zero filter finds "A1438" in its
    ''' kept list. The key lies in the note 45 range, but a zero does not raise the flag. The Select
    ''' then writes 0 to Q050545Nota45A14381soma and sets its Specified partner. The same call with
    ''' "A14382" stops at the year filter, because a column-2 A14 code outside A148x and A149x is
    ''' dropped in that year.
    ''' </summary>
    Private Function PutValorA(ByVal KeyDecl As String, ByVal Valor As Decimal) As Boolean
        ' KeyDecl must not be Nothing and must be at least five characters long. ToUpper fails on
        ' Nothing. The Substring calls here and below throw ArgumentOutOfRangeException for
        ' shorter keys: this one needs three characters, the next four, and prefixo5 five.
        Dim prefixo3 As String = KeyDecl.ToUpper.Substring(0, 3)
        ' This four-character prefix only serves to exempt A148x and A149x from the A14 column-2
        ' rule in the year filter; for example "A14812" gives "A148".
        Dim prefixo4 As String = KeyDecl.ToUpper.Substring(0, 4)
        ' Keys longer than six characters, such as the indicator keys, take their last two
        ' characters as suffix, so "A0540N40" gives "40". Six- and five-character keys take only
        ' the last one, so "A01013" gives "3" and "A0148" gives "8". The year and zero rules
        ' compare the suffix with single digits, so the indicator keys never match them.
        Dim sufixo As String
        'remove o prefixo pra ver se coloca o campo nulo 

        If KeyDecl.Length > 6 Then
            ' Among the keys the Select below handles, only the indicator keys, such as
            ' "A0545N45", are longer than six characters. Their two-character suffix, "45" here,
            ' never equals a single column digit. Their length also puts them outside the year
            ' filter, whose two tests require exactly six and exactly five characters, so an
            ' indicator key is never dropped by year.
            sufixo = KeyDecl.ToUpper.Substring(KeyDecl.Length - 2, 2)
        Else
            ' For a five-character key the last digit is part of the row number, not a column, so
            ' "A0103" would give "3". The year filter's first test demands six characters, so such
            ' a key is never dropped as a column-3 code. The zero filter's column-3 test does not
            ' check length, though, so a five-character key from "A0201" to "A0276" ending in 3
            ' keeps a zero. No Case below names such a key, so nothing is written for it.
            sufixo = KeyDecl.ToUpper.Substring(KeyDecl.Length - 1, 1)
        End If

        ' chave feeds the exact-match and range tests on the whole key, such as the note ranges
        ' and the A0148 to A0152 list. prefixo5 names the row in the zero filter. Both come from
        ' the uppercased key, so they agree with prefixo3, prefixo4 and the suffix for any
        ' spelling of the same code.
        Dim chave, prefixo5 As String
        ' The Select below uppercases KeyDecl again rather than reading chave, and the two strings
        ' are equal, so a key that passes the filters is matched under the same spelling. A
        ' lowercase "a02071" therefore behaves exactly like "A02071", both in the filters and in
        ' the final write.
        chave = KeyDecl.ToUpper
        ' prefixo5 is the first five characters, so one entry in the zero rules covers a whole
        ' row of columns. For example "A02071" through "A02074" all give "A0207".
        prefixo5 = chave.Substring(0, 5)

        ' The empty Then branch drops the key: nothing is written and no note flag is raised. And
        ' binds tighter than Or, so this branch applies only to six-character codes when Q01ano is
        ' above 2006, and only to four groups: A01 codes in column 3 or 4, A02 codes in column 4,
        ' A14 codes in column 2 other than A148x and A149x, and codes from A02771 to A03372
        ' (compared as text) in column 2. For example "A01013", "A02014", "A14292" and "A02992"
        ' are dropped, while "A14812" and "A02771" go on. The ElseIf that follows drops the
        ' five-character codes A0148 to A0152 for the same years. Both checks run before the zero
        ' filter and the note flags, so a positive amount on a dropped code does not raise a note
        ' indicator either.
        If (prefixo3 = "A01" And (sufixo = "3" Or sufixo = "4") Or prefixo3 = "A02" And sufixo = "4" Or prefixo3 = "A14" And sufixo = "2" And Not prefixo4 = "A148" And Not prefixo4 = "A149" Or chave >= "A02771" And chave <= "A03372" And sufixo = "2") And KeyDecl.Length = 6 And m_IES.Rosto.Q01ano > "2006" Then
        ElseIf m_IES.Rosto.Q01ano > "2006" And KeyDecl.Length = 5 And (chave = "A0148" Or chave = "A0149" Or chave = "A0150" Or chave = "A0151" Or chave = "A0152") Then
        Else
            ' Most zero amounts are dropped here, and the member and its Specified flag stay as
            ' they were. The cases below list the exceptions, where a zero is kept and written
            ' like any other amount.
            If Valor = 0 Then
                ' Matching is on the five-character prefix, not the full key. So "A0207" keeps
                ' zeros for A02071 to A02074, and "A1466" keeps them for A14661 and A14662.
                Select Case prefixo5
                    ' Of these eight rows, all but A0212 are written to soma members, and A0212 is
                    ' written to plain ones. Worked example in 2008: "A02122" with a zero has
                    ' suffix "2", so the year filter passes it. Its prefix "A0212" is listed here,
                    ' no note range holds it, and Q04A02122 is written as 0 with its Specified
                    ' flag. "A02124" with a zero never gets this far in 2008, because the year
                    ' filter drops column-4 A02 codes first.
                    Case "A0207", "A0212", "A0227", "A0234", "A0246", "A0258", "A0265", "A0276"
                        ' Leaves Valor at zero so control falls through. The zero is then still
                        ' written and marked specified for these A02 rows.
                        Valor = Valor
                    ' These four prefixes are the rows of notes 45 and 46 that go to soma members.
                    ' A zero for a column-1 key such as "A14471" is written in any year. A
                    ' column-2 key such as "A14572" reaches this test only when Q01ano is not
                    ' above 2006, since the year filter drops it earlier. A kept zero never raises
                    ' the note flag, which needs a strictly positive amount.
                    Case "A1466", "A1457", "A1438", "A1447"
                        ' Zeros in these A14 rows, such as "A14381" or "A14662", are kept and
                        ' written the same way.
                        Valor = Valor
                    ' No Case in the Select below names A1401 to A1404, nor any six-character key
                    ' starting with them, so a zero kept here writes nothing. A positive amount on
                    ' the exact five-character keys only raises the note 43 indicator, again
                    ' without storing the amount in any member.
                    Case "A1401", "A1402", "A1403", "A1404"
                        ' Zeros for keys starting with these prefixes are kept rather than
                        ' dropped.
                        Valor = Valor
                    ' Worked traces for zeros reaching here. "A05691" with 0 fails the A02 test,
                    ' has group "A05", matches "A0569" and returns. "A05701" with 0 passes the
                    ' inner test and continues, so Q050540Nota40A05701 is written as 0. "A14701"
                    ' with 0 is neither A02 nor A05, but "A1470" lies between "A1467" and "A1492",
                    ' so it also continues and is written.
                    Case Else
                        ' Column-3 zeros are kept for any A02 row from A0201 to A0276, compared as
                        ' text. So "A02013" with a zero is written, while "A02011" with a zero
                        ' reaches the Exit below. Column-4 A02 codes never get this far when
                        ' Q01ano is above 2006, because the year filter has already dropped them.
                        If prefixo5 >= "A0201" And prefixo5 <= "A0276" And sufixo = "3" Then
                            ' The range test uses the five-character row, so its bounds take in
                            ' whole rows. "A02013" and "A02683" keep zeros, while a column-3 key
                            ' in row A0277 would not, because "A0277" sorts above "A0276". For
                            ' soma rows outside the main list this is the only way a zero gets
                            ' through, so "A02183" with a zero is written while "A02181" with a
                            ' zero is not.
                            Valor = Valor
                        ElseIf prefixo3 = "A05" Then
                            ' Every A05 zero is kept except those in the A0569x, A0577x and A0589x
                            ' rows. The kept ones include the indicator keys A0540N40 to A0546N46,
                            ' which therefore reach the Select with a zero.
                            If prefixo5 = "A0577" Or prefixo5 = "A0589" Or prefixo5 = "A0569" Then
                                ' Returns the default False without touching m_AnexoA.
                                Exit Function
                            End If
                        ElseIf Not (prefixo5 >= "A1467" And prefixo5 <= "A1492") Then
                            ' Any other zero outside A1467x to A1492x stops here. For example
                            ' "A01011", "A0601", "A14291" and "A14931" with a zero write nothing,
                            ' while zeros from A14671 to A14929 go on and are written.
                            Exit Function
                        End If
                End Select
            End If

            ' A note indicator is raised as soon as any line in its detail range has a positive
            ' amount. The ranges are compared as text on the full key and do not overlap, so at
            ' most one branch fires. Flags are only set to True here and never cleared, so the
            ' order of lines within a range does not matter. Note 10 covers A14671 to A14929 only;
            ' A14931 to A15054 fill note 10 members below without raising this flag.
            If chave >= "A14671" And chave <= "A14929" Then
                ' Only strictly positive amounts raise the flag; zero and negative amounts leave
                ' it as it was.
                If Valor > 0 Then
                    ' No Case in the Select below writes Q050510Nota10indicador, so once a
                    ' positive line from A14671 to A14929 raises it, nothing in this method lowers
                    ' it again. PutTextoA also writes this indicator, with the value 1, when note
                    ' A0501N10 has text. A negative amount in the range writes its own member but
                    ' leaves the flag as it was.
                    m_AnexoA.Q050510Nota10indicador = True
                    m_AnexoA.Q050510Nota10indicadorSpecified = True
                End If
            ElseIf chave >= "A14291" And chave <= "A14472" Then
                ' A later call with A0545N45 and a zero amount sets this same flag back to False.
                If Valor > 0 Then
                    ' After 2006 the column-2 codes in this range are dropped by the year filter
                    ' before this test runs. In those years only a positive column-1 line, such as
                    ' "A14301" with 200, can raise the note 45 indicator. PutTextoA has no case
                    ' for this indicator, so within the code shown it is set only by this method.
                    m_AnexoA.Q050545Nota45indicador = True
                    m_AnexoA.Q050545Nota45indicadorSpecified = True
                End If
            ElseIf chave >= "A14481" And chave <= "A14662" Then
                If Valor > 0 Then
                    ' As with note 45, in years above 2006 only column-1 lines from A14481 to
                    ' A14661 reach this test. Every column-2 code here starts with A144, A145 or
                    ' A146 and is dropped by the year filter. For example, "A14492" is dropped in
                    ' 2008 even though its row is A1449, because the exemption checks only the
                    ' first four characters, "A144". PutTextoA has no case for this indicator
                    ' either.
                    m_AnexoA.Q050546Nota46indicador = True
                    m_AnexoA.Q050546Nota46indicadorSpecified = True
                End If
            ElseIf chave >= "A05671" And chave <= "A05894" Then
                ' A later call with A0540N40 and a zero amount sets this same flag back to False.
                If Valor > 0 Then
                    ' The range spans the four columns of rows A0567 to A0589. A05 codes are never
                    ' dropped by year, so a positive amount raises this flag in any filing year.
                    ' PutTextoA's note A0501N40 writes the same indicator as 1, so its final value
                    ' depends on which of the two methods writes it last.
                    m_AnexoA.Q050540Nota40indicador = True
                    m_AnexoA.Q050540Nota40indicadorSpecified = True
                End If
            ElseIf chave >= "A05901" And chave <= "A05942" Then
                If Valor > 0 Then
                    ' The note 41 range holds rows A0590 to A0594, with two columns each. Zeros in
                    ' these rows pass the zero filter, being A05 codes outside A0569x, A0577x and
                    ' A0589x. Only a strictly positive amount, such as 15 in "A05912", raises the
                    ' flag. PutTextoA's note A0501N41 writes the same indicator.
                    m_AnexoA.Q050541Nota41indicador = True
                    m_AnexoA.Q050541Nota41indicadorSpecified = True
                End If
            ElseIf chave >= "A05951" And chave <= "A05983" Then
                ' A later call with A0542N42 and a zero amount sets this same flag back to False.
                If Valor > 0 Then
                    ' The note 42 range holds rows A0595 to A0598, with three columns each. The
                    ' five-character key "A0599" sorts above "A05983", because its fifth character
                    ' 9 is greater than 8. So it never raises this flag and is handled by the note
                    ' 43 test below.
                    m_AnexoA.Q050542Nota42indicador = True
                    m_AnexoA.Q050542Nota42indicadorSpecified = True
                End If
            ElseIf (chave = "A0599" Or chave = "A1401" Or chave = "A1402" Or chave = "A1403" Or chave = "A1404") AndAlso Valor > 0 Then
                ' These five keys only raise the note 43 indicator. The Select below has no Case
                ' for any of them, so the amount itself is never stored. "A0599" with a zero
                ' passes the zero filter as an A05 code, and A1401 to A1404 with a zero pass
                ' through their listed prefixes. In both cases the AndAlso test needs a positive
                ' amount, so a zero changes nothing. PutTextoA's note A0501N43 writes the same
                ' indicator.
                m_AnexoA.Q050543Nota43indicador = True
                m_AnexoA.Q050543Nota43indicadorSpecified = True
            End If

            ' At most one member is written per call, and keys with no Case are passed over with
            ' no error. Each Case also sets the member's Specified partner. With XmlSerializer, a
            ' value-type member is emitted only when that partner is True, so the value alone
            ' would not appear in the output.
            With m_AnexoA
                Select Case KeyDecl.ToUpper
                    ' A01 zeros are always dropped by the zero filter, so these members are only
                    ' ever written with a nonzero amount.
                    Case "A01011"
                        ' Row A0101 has columns 1 and 3 only. Worked trace for "A01011" with 1200
                        ' in 2009: suffix "1" is neither 3 nor 4, so the year filter passes it.
                        ' The amount is nonzero, no note range holds A01 codes, and the member is
                        ' written. The same key with a zero stops in the zero filter, since
                        ' "A0101" sorts below "A0201" and lies outside A1467x to A1492x.
                        .Q03A01011 = Valor
                        ' Specified is only ever set to True in this method and never cleared, so
                        ' a value written once stays marked present. If "A01011" arrives first
                        ' with 500 and later with 0, the second call is dropped by the zero filter
                        ' and the member keeps 500. If it arrives again with 700, the later amount
                        ' replaces the earlier one.
                        .Q03A01011Specified = True
                    ' A01 codes in column 3 or 4, like this one, are reached only when Q01ano is
                    ' not above 2006; later years drop them at the top.
                    Case "A01013"
                        ' Q01ano is compared with "2006" as text, so "2006" itself is not above it
                        ' and keeps this code, while "2007" drops it. In the A01 rows shown, a row
                        ' with column 1 also has column 3, and a row with column 2 also has column
                        ' 4. So in later years each row keeps only its column-1 or column-2
                        ' members.
                        .Q03A01013 = Valor
                        .Q03A01013Specified = True
                    Case "A01021"
                        ' Row A0102 has all four columns, so in 2009 only A01021 and A01022 can be
                        ' written, while A01023 and A01024 are dropped by year. For "A01021" with
                        ' -80, the negative amount passes the zero filter, which tests only for
                        ' zero, and is written as given.
                        .Q03A01021 = Valor
                        .Q03A01021Specified = True
                    Case "A01022"
                        .Q03A01022 = Valor
                        .Q03A01022Specified = True
                    Case "A01023"
                        .Q03A01023 = Valor
                        .Q03A01023Specified = True
                    Case "A01024"
                        .Q03A01024 = Valor
                        .Q03A01024Specified = True
                    ' Row A0103 has only columns 2 and 4. "A01032" carries suffix "2", which the
                    ' A01 year test does not name, so it is written in every year when nonzero.
                    ' "A01034" is kept only while Q01ano is not above 2006.
                    Case "A01032"
                        .Q03A01032 = Valor
                        .Q03A01032Specified = True
                    Case "A01034"
                        .Q03A01034 = Valor
                        .Q03A01034Specified = True
                    Case "A01041"
                        .Q03A01041 = Valor
                        .Q03A01041Specified = True
                    Case "A01043"
                        .Q03A01043 = Valor
                        .Q03A01043Specified = True
                    Case "A01051"
                        .Q03A01051 = Valor
                        .Q03A01051Specified = True
                    Case "A01053"
                        .Q03A01053 = Valor
                        .Q03A01053Specified = True
                    ' Row A0106 has all four columns. In 2006, "A01063" with 55 is not dropped,
                    ' because "2006" is not above "2006". It passes the zero filter as nonzero,
                    ' falls in no note range, and is written. In 2007 the same call returns before
                    ' the zero filter.
                    Case "A01061"
                        .Q03A01061 = Valor
                        .Q03A01061Specified = True
                    Case "A01062"
                        .Q03A01062 = Valor
                        .Q03A01062Specified = True
                    Case "A01063"
                        .Q03A01063 = Valor
                        .Q03A01063Specified = True
                    Case "A01064"
                        .Q03A01064 = Valor
                        .Q03A01064Specified = True
                    Case "A01071"
                        .Q03A01071 = Valor
                        .Q03A01071Specified = True
                    Case "A01073"
                        .Q03A01073 = Valor
                        .Q03A01073Specified = True
                    Case "A01081"
                        .Q03A01081 = Valor
                        .Q03A01081Specified = True
                    Case "A01083"
                        .Q03A01083 = Valor
                        .Q03A01083Specified = True
                    Case "A01091"
                        .Q03A01091 = Valor
                        .Q03A01091Specified = True
                    Case "A01092"
                        .Q03A01092 = Valor
                        .Q03A01092Specified = True
                    Case "A01093"
                        .Q03A01093 = Valor
                        .Q03A01093Specified = True
                    Case "A01094"
                        .Q03A01094 = Valor
                        .Q03A01094Specified = True
                    Case "A01101"
                        .Q03A01101 = Valor
                        .Q03A01101Specified = True
                    Case "A01103"
                        .Q03A01103 = Valor
                        .Q03A01103Specified = True
                    Case "A01111"
                        .Q03A01111 = Valor
                        .Q03A01111Specified = True
                    Case "A01112"
                        .Q03A01112 = Valor
                        .Q03A01112Specified = True
                    Case "A01113"
                        .Q03A01113 = Valor
                        .Q03A01113Specified = True
                    Case "A01114"
                        .Q03A01114 = Valor
                        .Q03A01114Specified = True
                    Case "A01122"
                        .Q03A01122 = Valor
                        .Q03A01122Specified = True
                    Case "A01124"
                        .Q03A01124 = Valor
                        .Q03A01124Specified = True
                    Case "A01132"
                        .Q03A01132 = Valor
                        .Q03A01132Specified = True
                    Case "A01134"
                        .Q03A01134 = Valor
                        .Q03A01134Specified = True
                    Case "A01141"
                        .Q03A01141 = Valor
                        .Q03A01141Specified = True
                    Case "A01143"
                        .Q03A01143 = Valor
                        .Q03A01143Specified = True
                    Case "A01151"
                        .Q03A01151 = Valor
                        .Q03A01151Specified = True
                    Case "A01153"
                        .Q03A01153 = Valor
                        .Q03A01153Specified = True
                    Case "A01161"
                        .Q03A01161 = Valor
                        .Q03A01161Specified = True
                    Case "A01162"
                        .Q03A01162 = Valor
                        .Q03A01162Specified = True
                    Case "A01163"
                        .Q03A01163 = Valor
                        .Q03A01163Specified = True
                    Case "A01164"
                        .Q03A01164 = Valor
                        .Q03A01164Specified = True
                    ' Rows A0117 to A0123 have only columns 2 and 4, so after 2006 each of them
                    ' yields only its column-2 member, such as Q03A01172 here. A zero on either
                    ' column is always dropped, because no A01 row is exempt in the zero filter.
                    Case "A01172"
                        .Q03A01172 = Valor
                        .Q03A01172Specified = True
                    Case "A01174"
                        .Q03A01174 = Valor
                        .Q03A01174Specified = True
                    Case "A01182"
                        .Q03A01182 = Valor
                        .Q03A01182Specified = True
                    Case "A01184"
                        .Q03A01184 = Valor
                        .Q03A01184Specified = True
                    Case "A01192"
                        .Q03A01192 = Valor
                        .Q03A01192Specified = True
                    Case "A01194"
                        .Q03A01194 = Valor
                        .Q03A01194Specified = True
                    Case "A01202"
                        .Q03A01202 = Valor
                        .Q03A01202Specified = True
                    Case "A01204"
                        .Q03A01204 = Valor
                        .Q03A01204Specified = True
                    Case "A01212"
                        .Q03A01212 = Valor
                        .Q03A01212Specified = True
                    Case "A01214"
                        .Q03A01214 = Valor
                        .Q03A01214Specified = True
                    Case "A01222"
                        .Q03A01222 = Valor
                        .Q03A01222Specified = True
                    Case "A01224"
                        .Q03A01224 = Valor
                        .Q03A01224Specified = True
                    Case "A01232"
                        ' Row A0123 is the only six-character A01 row written to soma members.
                        ' "A01232" with 4100 in 2009 is written, while "A01234" in the same year
                        ' is dropped by the year filter. That leaves the row with its column-2
                        ' total alone in later years.
                        .Q03A01232soma = Valor
                        .Q03A01232somaSpecified = True
                    Case "A01234"
                        .Q03A01234soma = Valor
                        .Q03A01234somaSpecified = True
                    Case "A01241"
                        .Q03A01241 = Valor
                        .Q03A01241Specified = True
                    Case "A01243"
                        .Q03A01243 = Valor
                        .Q03A01243Specified = True
                    Case "A01251"
                        .Q03A01251 = Valor
                        .Q03A01251Specified = True
                    Case "A01253"
                        .Q03A01253 = Valor
                        .Q03A01253Specified = True
                    Case "A01261"
                        .Q03A01261 = Valor
                        .Q03A01261Specified = True
                    Case "A01262"
                        .Q03A01262 = Valor
                        .Q03A01262Specified = True
                    Case "A01263"
                        .Q03A01263 = Valor
                        .Q03A01263Specified = True
                    Case "A01264"
                        .Q03A01264 = Valor
                        .Q03A01264Specified = True
                    Case "A01272"
                        .Q03A01272 = Valor
                        .Q03A01272Specified = True
                    Case "A01274"
                        .Q03A01274 = Valor
                        .Q03A01274Specified = True
                    Case "A01282"
                        .Q03A01282 = Valor
                        .Q03A01282Specified = True
                    Case "A01284"
                        .Q03A01284 = Valor
                        .Q03A01284Specified = True
                    Case "A01291"
                        ' Rows A0129 and A0130 have columns 1 and 3, and rows A0131 and A0132 have
                        ' all four. In any year after 2006 the column-3 and column-4 keys of these
                        ' rows are dropped before the zero filter runs, so they never reach this
                        ' Select in those years.
                        .Q03A01291 = Valor
                        .Q03A01291Specified = True
                    Case "A01293"
                        .Q03A01293 = Valor
                        .Q03A01293Specified = True
                    Case "A01301"
                        .Q03A01301 = Valor
                        .Q03A01301Specified = True
                    Case "A01303"
                        .Q03A01303 = Valor
                        .Q03A01303Specified = True
                    Case "A01311"
                        .Q03A01311 = Valor
                        .Q03A01311Specified = True
                    Case "A01312"
                        .Q03A01312 = Valor
                        .Q03A01312Specified = True
                    Case "A01313"
                        .Q03A01313 = Valor
                        .Q03A01313Specified = True
                    Case "A01314"
                        .Q03A01314 = Valor
                        .Q03A01314Specified = True
                    Case "A01321"
                        .Q03A01321 = Valor
                        .Q03A01321Specified = True
                    Case "A01322"
                        .Q03A01322 = Valor
                        .Q03A01322Specified = True
                    Case "A01323"
                        .Q03A01323 = Valor
                        .Q03A01323Specified = True
                    Case "A01324"
                        .Q03A01324 = Valor
                        .Q03A01324Specified = True
                    Case "A01332"
                        .Q03A01332 = Valor
                        .Q03A01332Specified = True
                    Case "A01334"
                        .Q03A01334 = Valor
                        .Q03A01334Specified = True
                    Case "A01341"
                        .Q03A01341 = Valor
                        .Q03A01341Specified = True
                    Case "A01343"
                        .Q03A01343 = Valor
                        .Q03A01343Specified = True
                    Case "A01351"
                        .Q03A01351 = Valor
                        .Q03A01351Specified = True
                    Case "A01353"
                        .Q03A01353 = Valor
                        .Q03A01353Specified = True
                    Case "A01361"
                        .Q03A01361 = Valor
                        .Q03A01361Specified = True
                    Case "A01363"
                        .Q03A01363 = Valor
                        .Q03A01363Specified = True
                    Case "A01371"
                        .Q03A01371 = Valor
                        .Q03A01371Specified = True
                    Case "A01373"
                        .Q03A01373 = Valor
                        .Q03A01373Specified = True
                    Case "A01381"
                        .Q03A01381 = Valor
                        .Q03A01381Specified = True
                    Case "A01383"
                        .Q03A01383 = Valor
                        .Q03A01383Specified = True
                    Case "A01391"
                        .Q03A01391 = Valor
                        .Q03A01391Specified = True
                    Case "A01392"
                        .Q03A01392 = Valor
                        .Q03A01392Specified = True
                    Case "A01393"
                        .Q03A01393 = Valor
                        .Q03A01393Specified = True
                    Case "A01394"
                        .Q03A01394 = Valor
                        .Q03A01394Specified = True
                    Case "A01402"
                        ' Rows A0140 to A0142 close the six-character A01 keys, with columns 2 and
                        ' 4. The next keys, A0143 to A0152, are five characters long, so the A01
                        ' year test, which needs six, does not apply to them.
                        .Q03A01402 = Valor
                        .Q03A01402Specified = True
                    Case "A01404"
                        .Q03A01404 = Valor
                        .Q03A01404Specified = True
                    Case "A01412"
                        .Q03A01412 = Valor
                        .Q03A01412Specified = True
                    Case "A01414"
                        .Q03A01414 = Valor
                        .Q03A01414Specified = True
                    Case "A01422"
                        .Q03A01422 = Valor
                        .Q03A01422Specified = True
                    Case "A01424"
                        .Q03A01424 = Valor
                        .Q03A01424Specified = True
                    ' A0143 to A0147 are five-character keys with no year rule. A zero for them is
                    ' dropped by the zero filter.
                    Case "A0143"
                        ' Zero trace for "A0145": row "A0145" sorts below "A0201", and it is
                        ' neither an A05 code nor in A1467x to A1492x, so a zero stops before
                        ' reaching here. The suffix of a five-character key is its last row digit,
                        ' "5" here, which no filter uses for these keys.
                        .Q03A0143soma = Valor
                        .Q03A0143somaSpecified = True
                    Case "A0144"
                        .Q03A0144soma = Valor
                        .Q03A0144somaSpecified = True
                    Case "A0145"
                        .Q03A0145soma = Valor
                        .Q03A0145somaSpecified = True
                    Case "A0146"
                        .Q03A0146soma = Valor
                        .Q03A0146somaSpecified = True
                    Case "A0147"
                        .Q03A0147soma = Valor
                        .Q03A0147somaSpecified = True
                    ' A0148 to A0152 are written only when Q01ano is not above 2006; later years
                    ' drop them at the top.
                    Case "A0148"
                        ' The ElseIf that drops A0148 to A0152 compares the whole uppercased key,
                        ' so only these exact five-character keys are affected. In 2006, "A0150"
                        ' with 900 is written here, and in 2007 the same call writes nothing. A
                        ' zero is dropped in either year, as for the other A01 keys.
                        .Q03A0148soma = Valor
                        .Q03A0148somaSpecified = True
                    Case "A0149"
                        .Q03A0149soma = Valor
                        .Q03A0149somaSpecified = True
                    Case "A0150"
                        .Q03A0150soma = Valor
                        .Q03A0150somaSpecified = True
                    Case "A0151"
                        .Q03A0151soma = Valor
                        .Q03A0151somaSpecified = True
                    Case "A0152"
                        .Q03A0152soma = Valor
                        .Q03A0152somaSpecified = True
                    ' Column-1 and column-2 zeros in this row are dropped. The column-3 zero is
                    ' kept by the A0201 to A0276 rule.
                    Case "A02011"
                        .Q04A02011 = Valor
                        .Q04A02011Specified = True
                    Case "A02012"
                        ' Zero trace for "A02012": its row "A0201" lies inside A0201 to A0276, but
                        ' the suffix is "2", not "3". So it is neither listed nor kept as a
                        ' column-3 code, and the method returns. With 75 it is written in every
                        ' year, since only column 4 of the A02 group is dropped by year.
                        .Q04A02012 = Valor
                        .Q04A02012Specified = True
                    Case "A02013"
                        .Q04A02013 = Valor
                        .Q04A02013Specified = True
                    ' Column-4 A02 codes like this one are reached only when Q01ano is not above
                    ' 2006.
                    Case "A02014"
                        .Q04A02014 = Valor
                        .Q04A02014Specified = True
                    Case "A02021"
                        .Q04A02021 = Valor
                        .Q04A02021Specified = True
                    Case "A02022"
                        .Q04A02022 = Valor
                        .Q04A02022Specified = True
                    Case "A02023"
                        .Q04A02023 = Valor
                        .Q04A02023Specified = True
                    Case "A02024"
                        ' Column-4 A02 codes such as this are dropped after 2006. In earlier years
                        ' their zeros are dropped too, because the column-3 rule checks for suffix
                        ' "3". So Q04A02024 is written only up to 2006 and only with a nonzero
                        ' amount, unless its row is one of the eight listed in the zero filter.
                        .Q04A02024 = Valor
                        .Q04A02024Specified = True
                    Case "A02031"
                        .Q04A02031 = Valor
                        .Q04A02031Specified = True
                    Case "A02032"
                        .Q04A02032 = Valor
                        .Q04A02032Specified = True
                    Case "A02033"
                        .Q04A02033 = Valor
                        .Q04A02033Specified = True
                    Case "A02034"
                        .Q04A02034 = Valor
                        .Q04A02034Specified = True
                    Case "A02041"
                        .Q04A02041 = Valor
                        .Q04A02041Specified = True
                    Case "A02042"
                        .Q04A02042 = Valor
                        .Q04A02042Specified = True
                    Case "A02043"
                        .Q04A02043 = Valor
                        .Q04A02043Specified = True
                    Case "A02044"
                        .Q04A02044 = Valor
                        .Q04A02044Specified = True
                    Case "A02051"
                        ' Rows A0205 and A0206 have no column 2. A key such as "A02052" passes
                        ' both filters when nonzero, matches no Case, and leaves m_AnexoA
                        ' unchanged. The same holds for the other A02 rows that have columns 1, 3
                        ' and 4 only.
                        .Q04A02051 = Valor
                        .Q04A02051Specified = True
                    Case "A02053"
                        .Q04A02053 = Valor
                        .Q04A02053Specified = True
                    Case "A02054"
                        .Q04A02054 = Valor
                        .Q04A02054Specified = True
                    Case "A02061"
                        .Q04A02061 = Valor
                        .Q04A02061Specified = True
                    Case "A02063"
                        .Q04A02063 = Valor
                        .Q04A02063Specified = True
                    Case "A02064"
                        .Q04A02064 = Valor
                        .Q04A02064Specified = True
                    ' Zeros in this row, and in rows A0212, A0227, A0234, A0246, A0258, A0265 and
                    ' A0276, are written whatever the column.
                    Case "A02071"
                        ' In years above 2006, A02074 is dropped by the year filter before the
                        ' zero rule is reached, so this row can then hold only its first three
                        ' soma members. For "A02072" with a zero in 2009, the year filter passes
                        ' suffix "2", the prefix "A0207" is listed, and Q04A02072soma is written
                        ' as 0.
                        .Q04A02071soma = Valor
                        .Q04A02071somaSpecified = True
                    Case "A02072"
                        .Q04A02072soma = Valor
                        .Q04A02072somaSpecified = True
                    Case "A02073"
                        .Q04A02073soma = Valor
                        .Q04A02073somaSpecified = True
                    Case "A02074"
                        .Q04A02074soma = Valor
                        .Q04A02074somaSpecified = True
                    Case "A02081"
                        .Q04A02081 = Valor
                        .Q04A02081Specified = True
                    Case "A02082"
                        .Q04A02082 = Valor
                        .Q04A02082Specified = True
                    Case "A02083"
                        .Q04A02083 = Valor
                        .Q04A02083Specified = True
                    Case "A02084"
                        .Q04A02084 = Valor
                        .Q04A02084Specified = True
                    Case "A02091"
                        .Q04A02091 = Valor
                        .Q04A02091Specified = True
                    Case "A02092"
                        .Q04A02092 = Valor
                        .Q04A02092Specified = True
                    Case "A02093"
                        .Q04A02093 = Valor
                        .Q04A02093Specified = True
                    Case "A02094"
                        .Q04A02094 = Valor
                        .Q04A02094Specified = True
                    Case "A02101"
                        .Q04A02101 = Valor
                        .Q04A02101Specified = True
                    Case "A02102"
                        .Q04A02102 = Valor
                        .Q04A02102Specified = True
                    Case "A02103"
                        .Q04A02103 = Valor
                        .Q04A02103Specified = True
                    Case "A02104"
                        .Q04A02104 = Valor
                        .Q04A02104Specified = True
                    Case "A02111"
                        .Q04A02111 = Valor
                        .Q04A02111Specified = True
                    Case "A02112"
                        .Q04A02112 = Valor
                        .Q04A02112Specified = True
                    Case "A02113"
                        .Q04A02113 = Valor
                        .Q04A02113Specified = True
                    Case "A02114"
                        .Q04A02114 = Valor
                        .Q04A02114Specified = True
                    Case "A02121"
                        ' Row A0212 is the one row in the zero filter's A02 list with plain
                        ' members rather than soma ones. "A02121" with a zero is therefore written
                        ' as 0 here. "A02111" with a zero, in the row above, is dropped, since its
                        ' row is not listed and its suffix is not 3.
                        .Q04A02121 = Valor
                        .Q04A02121Specified = True
                    Case "A02122"
                        .Q04A02122 = Valor
                        .Q04A02122Specified = True
                    Case "A02123"
                        .Q04A02123 = Valor
                        .Q04A02123Specified = True
                    Case "A02124"
                        .Q04A02124 = Valor
                        .Q04A02124Specified = True
                    Case "A02131"
                        .Q04A02131 = Valor
                        .Q04A02131Specified = True
                    Case "A02132"
                        .Q04A02132 = Valor
                        .Q04A02132Specified = True
                    Case "A02133"
                        .Q04A02133 = Valor
                        .Q04A02133Specified = True
                    Case "A02134"
                        .Q04A02134 = Valor
                        .Q04A02134Specified = True
                    Case "A02141"
                        .Q04A02141 = Valor
                        .Q04A02141Specified = True
                    Case "A02142"
                        .Q04A02142 = Valor
                        .Q04A02142Specified = True
                    Case "A02143"
                        .Q04A02143 = Valor
                        .Q04A02143Specified = True
                    Case "A02144"
                        .Q04A02144 = Valor
                        .Q04A02144Specified = True
                    Case "A02151"
                        .Q04A02151 = Valor
                        .Q04A02151Specified = True
                    Case "A02152"
                        .Q04A02152 = Valor
                        .Q04A02152Specified = True
                    Case "A02153"
                        .Q04A02153 = Valor
                        .Q04A02153Specified = True
                    Case "A02154"
                        .Q04A02154 = Valor
                        .Q04A02154Specified = True
                    Case "A02161"
                        .Q04A02161 = Valor
                        .Q04A02161Specified = True
                    Case "A02163"
                        .Q04A02163 = Valor
                        .Q04A02163Specified = True
                    Case "A02164"
                        .Q04A02164 = Valor
                        .Q04A02164Specified = True
                    Case "A02171"
                        .Q04A02171 = Valor
                        .Q04A02171Specified = True
                    Case "A02173"
                        .Q04A02173 = Valor
                        .Q04A02173Specified = True
                    Case "A02174"
                        .Q04A02174 = Valor
                        .Q04A02174Specified = True
                    Case "A02181"
                        ' Row A0218 uses soma members but is not in the zero filter's list, so of
                        ' its zeros only "A02183" passes, through the column-3 rule. "A02181" or
                        ' "A02182" with a zero writes nothing. "A02184" is also dropped by year
                        ' after 2006.
                        .Q04A02181soma = Valor
                        .Q04A02181somaSpecified = True
                    Case "A02182"
                        .Q04A02182soma = Valor
                        .Q04A02182somaSpecified = True
                    Case "A02183"
                        .Q04A02183soma = Valor
                        .Q04A02183somaSpecified = True
                    Case "A02184"
                        .Q04A02184soma = Valor
                        .Q04A02184somaSpecified = True
                    Case "A02191"
                        .Q04A02191 = Valor
                        .Q04A02191Specified = True
                    Case "A02192"
                        .Q04A02192 = Valor
                        .Q04A02192Specified = True
                    Case "A02193"
                        .Q04A02193 = Valor
                        .Q04A02193Specified = True
                    Case "A02194"
                        .Q04A02194 = Valor
                        .Q04A02194Specified = True
                    Case "A02201"
                        .Q04A02201 = Valor
                        .Q04A02201Specified = True
                    Case "A02202"
                        .Q04A02202 = Valor
                        .Q04A02202Specified = True
                    Case "A02203"
                        .Q04A02203 = Valor
                        .Q04A02203Specified = True
                    Case "A02204"
                        .Q04A02204 = Valor
                        .Q04A02204Specified = True
                    Case "A02211"
                        .Q04A02211 = Valor
                        .Q04A02211Specified = True
                    Case "A02212"
                        .Q04A02212 = Valor
                        .Q04A02212Specified = True
                    Case "A02213"
                        .Q04A02213 = Valor
                        .Q04A02213Specified = True
                    Case "A02214"
                        .Q04A02214 = Valor
                        .Q04A02214Specified = True
                    Case "A02221"
                        .Q04A02221 = Valor
                        .Q04A02221Specified = True
                    Case "A02222"
                        .Q04A02222 = Valor
                        .Q04A02222Specified = True
                    Case "A02223"
                        .Q04A02223 = Valor
                        .Q04A02223Specified = True
                    Case "A02224"
                        .Q04A02224 = Valor
                        .Q04A02224Specified = True
                    Case "A02231"
                        .Q04A02231 = Valor
                        .Q04A02231Specified = True
                    Case "A02232"
                        .Q04A02232 = Valor
                        .Q04A02232Specified = True
                    Case "A02233"
                        .Q04A02233 = Valor
                        .Q04A02233Specified = True
                    Case "A02234"
                        .Q04A02234 = Valor
                        .Q04A02234Specified = True
                    Case "A02241"
                        .Q04A02241 = Valor
                        .Q04A02241Specified = True
                    Case "A02242"
                        .Q04A02242 = Valor
                        .Q04A02242Specified = True
                    Case "A02243"
                        .Q04A02243 = Valor
                        .Q04A02243Specified = True
                    Case "A02244"
                        .Q04A02244 = Valor
                        .Q04A02244Specified = True
                    Case "A02251"
                        .Q04A02251 = Valor
                        .Q04A02251Specified = True
                    Case "A02253"
                        .Q04A02253 = Valor
                        .Q04A02253Specified = True
                    Case "A02254"
                        .Q04A02254 = Valor
                        .Q04A02254Specified = True
                    Case "A02261"
                        .Q04A02261 = Valor
                        .Q04A02261Specified = True
                    Case "A02263"
                        .Q04A02263 = Valor
                        .Q04A02263Specified = True
                    Case "A02264"
                        .Q04A02264 = Valor
                        .Q04A02264Specified = True
                    Case "A02271"
                        ' Row A0227 is listed in the zero filter, so a zero in columns 1 to 3 is
                        ' written to its soma member in any year. Column 4, "A02274", is written
                        ' only up to 2006, zero or not, because the year filter runs before the
                        ' zero filter.
                        .Q04A02271soma = Valor
                        .Q04A02271somaSpecified = True
                    Case "A02272"
                        .Q04A02272soma = Valor
                        .Q04A02272somaSpecified = True
                    Case "A02273"
                        .Q04A02273soma = Valor
                        .Q04A02273somaSpecified = True
                    Case "A02274"
                        .Q04A02274soma = Valor
                        .Q04A02274somaSpecified = True
                    Case "A02281"
                        .Q04A02281 = Valor
                        .Q04A02281Specified = True
                    Case "A02282"
                        .Q04A02282 = Valor
                        .Q04A02282Specified = True
                    Case "A02283"
                        .Q04A02283 = Valor
                        .Q04A02283Specified = True
                    Case "A02284"
                        .Q04A02284 = Valor
                        .Q04A02284Specified = True
                    Case "A02291"
                        .Q04A02291 = Valor
                        .Q04A02291Specified = True
                    Case "A02292"
                        .Q04A02292 = Valor
                        .Q04A02292Specified = True
                    Case "A02293"
                        .Q04A02293 = Valor
                        .Q04A02293Specified = True
                    Case "A02294"
                        .Q04A02294 = Valor
                        .Q04A02294Specified = True
                    Case "A02301"
                        .Q04A02301 = Valor
                        .Q04A02301Specified = True
                    Case "A02302"
                        .Q04A02302 = Valor
                        .Q04A02302Specified = True
                    Case "A02303"
                        .Q04A02303 = Valor
                        .Q04A02303Specified = True
                    Case "A02304"
                        .Q04A02304 = Valor
                        .Q04A02304Specified = True
                    Case "A02311"
                        .Q04A02311 = Valor
                        .Q04A02311Specified = True
                    Case "A02312"
                        .Q04A02312 = Valor
                        .Q04A02312Specified = True
                    Case "A02313"
                        .Q04A02313 = Valor
                        .Q04A02313Specified = True
                    Case "A02314"
                        .Q04A02314 = Valor
                        .Q04A02314Specified = True
                    Case "A02321"
                        .Q04A02321 = Valor
                        .Q04A02321Specified = True
                    Case "A02322"
                        .Q04A02322 = Valor
                        .Q04A02322Specified = True
                    Case "A02323"
                        .Q04A02323 = Valor
                        .Q04A02323Specified = True
                    Case "A02324"
                        .Q04A02324 = Valor
                        .Q04A02324Specified = True
                    Case "A02331"
                        .Q04A02331 = Valor
                        .Q04A02331Specified = True
                    Case "A02333"
                        .Q04A02333 = Valor
                        .Q04A02333Specified = True
                    Case "A02334"
                        .Q04A02334 = Valor
                        .Q04A02334Specified = True
                    Case "A02341"
                        ' Row A0234 follows the same rules as A0227: it is listed, so zeros are
                        ' kept in every column that survives the year filter. In 2009 the total
                        ' for "A02343" with 0 is written as 0, while "A02344" with 0 is not
                        ' written.
                        .Q04A02341soma = Valor
                        .Q04A02341somaSpecified = True
                    Case "A02342"
                        .Q04A02342soma = Valor
                        .Q04A02342somaSpecified = True
                    Case "A02343"
                        .Q04A02343soma = Valor
                        .Q04A02343somaSpecified = True
                    Case "A02344"
                        .Q04A02344soma = Valor
                        .Q04A02344somaSpecified = True
                    Case "A02351"
                        .Q04A02351 = Valor
                        .Q04A02351Specified = True
                    Case "A02352"
                        .Q04A02352 = Valor
                        .Q04A02352Specified = True
                    Case "A02353"
                        .Q04A02353 = Valor
                        .Q04A02353Specified = True
                    Case "A02354"
                        .Q04A02354 = Valor
                        .Q04A02354Specified = True
                    Case "A02361"
                        .Q04A02361 = Valor
                        .Q04A02361Specified = True
                    Case "A02362"
                        .Q04A02362 = Valor
                        .Q04A02362Specified = True
                    Case "A02363"
                        .Q04A02363 = Valor
                        .Q04A02363Specified = True
                    Case "A02364"
                        .Q04A02364 = Valor
                        .Q04A02364Specified = True
                    Case "A02371"
                        .Q04A02371 = Valor
                        .Q04A02371Specified = True
                    Case "A02372"
                        .Q04A02372 = Valor
                        .Q04A02372Specified = True
                    Case "A02373"
                        .Q04A02373 = Valor
                        .Q04A02373Specified = True
                    Case "A02374"
                        .Q04A02374 = Valor
                        .Q04A02374Specified = True
                    Case "A02381"
                        .Q04A02381 = Valor
                        .Q04A02381Specified = True
                    Case "A02382"
                        .Q04A02382 = Valor
                        .Q04A02382Specified = True
                    Case "A02383"
                        .Q04A02383 = Valor
                        .Q04A02383Specified = True
                    Case "A02384"
                        .Q04A02384 = Valor
                        .Q04A02384Specified = True
                    Case "A02391"
                        .Q04A02391 = Valor
                        .Q04A02391Specified = True
                    Case "A02392"
                        .Q04A02392 = Valor
                        .Q04A02392Specified = True
                    Case "A02393"
                        .Q04A02393 = Valor
                        .Q04A02393Specified = True
                    Case "A02394"
                        .Q04A02394 = Valor
                        .Q04A02394Specified = True
                    Case "A02401"
                        .Q04A02401 = Valor
                        .Q04A02401Specified = True
                    Case "A02402"
                        .Q04A02402 = Valor
                        .Q04A02402Specified = True
                    Case "A02403"
                        .Q04A02403 = Valor
                        .Q04A02403Specified = True
                    Case "A02404"
                        .Q04A02404 = Valor
                        .Q04A02404Specified = True
                    Case "A02411"
                        .Q04A02411 = Valor
                        .Q04A02411Specified = True
                    Case "A02413"
                        .Q04A02413 = Valor
                        .Q04A02413Specified = True
                    Case "A02414"
                        .Q04A02414 = Valor
                        .Q04A02414Specified = True
                    Case "A02421"
                        .Q04A02421 = Valor
                        .Q04A02421Specified = True
                    Case "A02423"
                        .Q04A02423 = Valor
                        .Q04A02423Specified = True
                    Case "A02424"
                        .Q04A02424 = Valor
                        .Q04A02424Specified = True
                    Case "A02431"
                        .Q04A02431 = Valor
                        .Q04A02431Specified = True
                    Case "A02432"
                        .Q04A02432 = Valor
                        .Q04A02432Specified = True
                    Case "A02433"
                        .Q04A02433 = Valor
                        .Q04A02433Specified = True
                    Case "A02434"
                        .Q04A02434 = Valor
                        .Q04A02434Specified = True
                    Case "A02441"
                        .Q04A02441 = Valor
                        .Q04A02441Specified = True
                    Case "A02442"
                        .Q04A02442 = Valor
                        .Q04A02442Specified = True
                    Case "A02443"
                        .Q04A02443 = Valor
                        .Q04A02443Specified = True
                    Case "A02444"
                        .Q04A02444 = Valor
                        .Q04A02444Specified = True
                    Case "A02451"
                        .Q04A02451 = Valor
                        .Q04A02451Specified = True
                    Case "A02452"
                        .Q04A02452 = Valor
                        .Q04A02452Specified = True
                    Case "A02453"
                        .Q04A02453 = Valor
                        .Q04A02453Specified = True
                    Case "A02454"
                        .Q04A02454 = Valor
                        .Q04A02454Specified = True
                    Case "A02461"
                        ' Row A0246 follows the same pattern as the other listed soma rows. Its
                        ' zero amounts never touch a note indicator, because A02 codes fall
                        ' outside every note range tested above.
                        .Q04A02461soma = Valor
                        .Q04A02461somaSpecified = True
                    Case "A02462"
                        .Q04A02462soma = Valor
                        .Q04A02462somaSpecified = True
                    Case "A02463"
                        .Q04A02463soma = Valor
                        .Q04A02463somaSpecified = True
                    Case "A02464"
                        .Q04A02464soma = Valor
                        .Q04A02464somaSpecified = True
                    Case "A02471"
                        .Q04A02471 = Valor
                        .Q04A02471Specified = True
                    Case "A02472"
                        .Q04A02472 = Valor
                        .Q04A02472Specified = True
                    Case "A02473"
                        .Q04A02473 = Valor
                        .Q04A02473Specified = True
                    Case "A02474"
                        .Q04A02474 = Valor
                        .Q04A02474Specified = True
                    Case "A02481"
                        .Q04A02481 = Valor
                        .Q04A02481Specified = True
                    Case "A02482"
                        .Q04A02482 = Valor
                        .Q04A02482Specified = True
                    Case "A02483"
                        .Q04A02483 = Valor
                        .Q04A02483Specified = True
                    Case "A02484"
                        .Q04A02484 = Valor
                        .Q04A02484Specified = True
                    Case "A02491"
                        .Q04A02491 = Valor
                        .Q04A02491Specified = True
                    Case "A02492"
                        .Q04A02492 = Valor
                        .Q04A02492Specified = True
                    Case "A02493"
                        .Q04A02493 = Valor
                        .Q04A02493Specified = True
                    Case "A02494"
                        .Q04A02494 = Valor
                        .Q04A02494Specified = True
                    Case "A02501"
                        .Q04A02501 = Valor
                        .Q04A02501Specified = True
                    Case "A02502"
                        .Q04A02502 = Valor
                        .Q04A02502Specified = True
                    Case "A02503"
                        .Q04A02503 = Valor
                        .Q04A02503Specified = True
                    Case "A02504"
                        .Q04A02504 = Valor
                        .Q04A02504Specified = True
                    Case "A02511"
                        .Q04A02511 = Valor
                        .Q04A02511Specified = True
                    Case "A02512"
                        .Q04A02512 = Valor
                        .Q04A02512Specified = True
                    Case "A02513"
                        .Q04A02513 = Valor
                        .Q04A02513Specified = True
                    Case "A02514"
                        .Q04A02514 = Valor
                        .Q04A02514Specified = True
                    Case "A02521"
                        .Q04A02521 = Valor
                        .Q04A02521Specified = True
                    Case "A02522"
                        .Q04A02522 = Valor
                        .Q04A02522Specified = True
                    Case "A02523"
                        .Q04A02523 = Valor
                        .Q04A02523Specified = True
                    Case "A02524"
                        .Q04A02524 = Valor
                        .Q04A02524Specified = True
                    Case "A02531"
                        .Q04A02531 = Valor
                        .Q04A02531Specified = True
                    Case "A02533"
                        .Q04A02533 = Valor
                        .Q04A02533Specified = True
                    Case "A02534"
                        .Q04A02534 = Valor
                        .Q04A02534Specified = True
                    Case "A02541"
                        .Q04A02541 = Valor
                        .Q04A02541Specified = True
                    Case "A02543"
                        .Q04A02543 = Valor
                        .Q04A02543Specified = True
                    Case "A02544"
                        .Q04A02544 = Valor
                        .Q04A02544Specified = True
                    Case "A02551"
                        .Q04A02551 = Valor
                        .Q04A02551Specified = True
                    Case "A02552"
                        .Q04A02552 = Valor
                        .Q04A02552Specified = True
                    Case "A02553"
                        .Q04A02553 = Valor
                        .Q04A02553Specified = True
                    Case "A02554"
                        .Q04A02554 = Valor
                        .Q04A02554Specified = True
                    Case "A02561"
                        .Q04A02561 = Valor
                        .Q04A02561Specified = True
                    Case "A02562"
                        .Q04A02562 = Valor
                        .Q04A02562Specified = True
                    Case "A02563"
                        .Q04A02563 = Valor
                        .Q04A02563Specified = True
                    Case "A02564"
                        .Q04A02564 = Valor
                        .Q04A02564Specified = True
                    Case "A02571"
                        .Q04A02571 = Valor
                        .Q04A02571Specified = True
                    Case "A02572"
                        .Q04A02572 = Valor
                        .Q04A02572Specified = True
                    Case "A02573"
                        .Q04A02573 = Valor
                        .Q04A02573Specified = True
                    Case "A02574"
                        .Q04A02574 = Valor
                        .Q04A02574Specified = True
                    Case "A02581"
                        ' Row A0258 is listed in the zero filter. A negative amount, such as -1500
                        ' in "A02581", is written as given, since no test in this method looks at
                        ' the sign of an A02 amount.
                        .Q04A02581soma = Valor
                        .Q04A02581somaSpecified = True
                    Case "A02582"
                        .Q04A02582soma = Valor
                        .Q04A02582somaSpecified = True
                    Case "A02583"
                        .Q04A02583soma = Valor
                        .Q04A02583somaSpecified = True
                    Case "A02584"
                        .Q04A02584soma = Valor
                        .Q04A02584somaSpecified = True
                    Case "A02591"
                        .Q04A02591 = Valor
                        .Q04A02591Specified = True
                    Case "A02592"
                        .Q04A02592 = Valor
                        .Q04A02592Specified = True
                    Case "A02593"
                        .Q04A02593 = Valor
                        .Q04A02593Specified = True
                    Case "A02594"
                        .Q04A02594 = Valor
                        .Q04A02594Specified = True
                    Case "A02601"
                        .Q04A02601 = Valor
                        .Q04A02601Specified = True
                    Case "A02602"
                        .Q04A02602 = Valor
                        .Q04A02602Specified = True
                    Case "A02603"
                        .Q04A02603 = Valor
                        .Q04A02603Specified = True
                    Case "A02604"
                        .Q04A02604 = Valor
                        .Q04A02604Specified = True
                    Case "A02611"
                        .Q04A02611 = Valor
                        .Q04A02611Specified = True
                    Case "A02612"
                        .Q04A02612 = Valor
                        .Q04A02612Specified = True
                    Case "A02613"
                        .Q04A02613 = Valor
                        .Q04A02613Specified = True
                    Case "A02614"
                        .Q04A02614 = Valor
                        .Q04A02614Specified = True
                    Case "A02621"
                        .Q04A02621 = Valor
                        .Q04A02621Specified = True
                    Case "A02622"
                        .Q04A02622 = Valor
                        .Q04A02622Specified = True
                    Case "A02623"
                        .Q04A02623 = Valor
                        .Q04A02623Specified = True
                    Case "A02624"
                        .Q04A02624 = Valor
                        .Q04A02624Specified = True
                    Case "A02631"
                        .Q04A02631 = Valor
                        .Q04A02631Specified = True
                    Case "A02632"
                        .Q04A02632 = Valor
                        .Q04A02632Specified = True
                    Case "A02633"
                        .Q04A02633 = Valor
                        .Q04A02633Specified = True
                    Case "A02634"
                        .Q04A02634 = Valor
                        .Q04A02634Specified = True
                    Case "A02641"
                        .Q04A02641 = Valor
                        .Q04A02641Specified = True
                    Case "A02642"
                        .Q04A02642 = Valor
                        .Q04A02642Specified = True
                    Case "A02643"
                        .Q04A02643 = Valor
                        .Q04A02643Specified = True
                    Case "A02644"
                        .Q04A02644 = Valor
                        .Q04A02644Specified = True
                    Case "A02651"
                        ' Row A0265 is the last listed row before A0276. The rows A0266 and A0267
                        ' that follow have no column 2, and of their zeros only column 3 is kept.
                        .Q04A02651soma = Valor
                        .Q04A02651somaSpecified = True
                    Case "A02652"
                        .Q04A02652soma = Valor
                        .Q04A02652somaSpecified = True
                    Case "A02653"
                        .Q04A02653soma = Valor
                        .Q04A02653somaSpecified = True
                    Case "A02654"
                        .Q04A02654soma = Valor
                        .Q04A02654somaSpecified = True
                    Case "A02661"
                        .Q04A02661 = Valor
                        .Q04A02661Specified = True
                    Case "A02663"
                        .Q04A02663 = Valor
                        .Q04A02663Specified = True
                    Case "A02664"
                        .Q04A02664 = Valor
                        .Q04A02664Specified = True
                    Case "A02671"
                        .Q04A02671 = Valor
                        .Q04A02671Specified = True
                    Case "A02673"
                        .Q04A02673 = Valor
                        .Q04A02673Specified = True
                    Case "A02674"
                        .Q04A02674 = Valor
                        .Q04A02674Specified = True
                    Case "A02681"
                        ' Row A0268 has soma members for columns 1, 3 and 4 and none for column 2.
                        ' It is not in the zero filter's list, so "A02683" keeps a zero through
                        ' the column-3 rule, while "A02681" with a zero writes nothing.
                        .Q04A02681soma = Valor
                        .Q04A02681somaSpecified = True
                    Case "A02683"
                        .Q04A02683soma = Valor
                        .Q04A02683somaSpecified = True
                    Case "A02684"
                        .Q04A02684soma = Valor
                        .Q04A02684somaSpecified = True
                    Case "A02691"
                        .Q04A02691 = Valor
                        .Q04A02691Specified = True
                    Case "A02693"
                        .Q04A02693 = Valor
                        .Q04A02693Specified = True
                    Case "A02694"
                        .Q04A02694 = Valor
                        .Q04A02694Specified = True
                    Case "A02701"
                        .Q04A02701 = Valor
                        .Q04A02701Specified = True
                    Case "A02703"
                        .Q04A02703 = Valor
                        .Q04A02703Specified = True
                    Case "A02704"
                        .Q04A02704 = Valor
                        .Q04A02704Specified = True
                    Case "A02711"
                        .Q04A02711 = Valor
                        .Q04A02711Specified = True
                    Case "A02713"
                        .Q04A02713 = Valor
                        .Q04A02713Specified = True
                    Case "A02714"
                        .Q04A02714 = Valor
                        .Q04A02714Specified = True
                    Case "A02721"
                        .Q04A02721 = Valor
                        .Q04A02721Specified = True
                    Case "A02723"
                        .Q04A02723 = Valor
                        .Q04A02723Specified = True
                    Case "A02724"
                        .Q04A02724 = Valor
                        .Q04A02724Specified = True
                    Case "A02731"
                        ' Row A0273 follows the same pattern as A0268. It has soma members in
                        ' columns 1, 3 and 4, zeros are kept only in column 3, and column 4 is
                        ' dropped after 2006.
                        .Q04A02731soma = Valor
                        .Q04A02731somaSpecified = True
                    Case "A02733"
                        .Q04A02733soma = Valor
                        .Q04A02733somaSpecified = True
                    Case "A02734"
                        .Q04A02734soma = Valor
                        .Q04A02734somaSpecified = True
                    ' This column-2 code sorts below "A02771" as text, so it is written in every
                    ' filing year; A02752 and A02762 likewise.
                    Case "A02742"
                        .Q04A02742soma = Valor
                        .Q04A02742somaSpecified = True
                    Case "A02752"
                        .Q04A02752soma = Valor
                        .Q04A02752somaSpecified = True
                    Case "A02761"
                        ' Row A0276 is the upper end of both the zero filter's list and its
                        ' column-3 range, so all four columns keep zeros. In years above 2006,
                        ' "A02764" is still dropped by the year filter. "A02762" is kept, because
                        ' it sorts below "A02771".
                        .Q04A02761soma = Valor
                        .Q04A02761somaSpecified = True
                    Case "A02762"
                        .Q04A02762soma = Valor
                        .Q04A02762somaSpecified = True
                    Case "A02763"
                        .Q04A02763soma = Valor
                        .Q04A02763somaSpecified = True
                    Case "A02764"
                        .Q04A02764soma = Valor
                        .Q04A02764somaSpecified = True
                    ' From here to A03372, column-1 codes are written in every year. Column-2
                    ' codes are written only when Q01ano is not above 2006. "A0277" sorts above
                    ' "A0276", so zeros in these rows are dropped.
                    Case "A02771"
                        .Q04A02771 = Valor
                        .Q04A02771Specified = True
                    Case "A02772"
                        ' Trace for "A02772" with 40: in 2008 the key lies from "A02771" to
                        ' "A03372", its suffix is "2" and it is six characters long, so the year
                        ' filter drops it. In 2006 the same call is written. A zero is dropped in
                        ' either year, since row "A0277" sorts past "A0276".
                        .Q04A02772 = Valor
                        .Q04A02772Specified = True
                    Case "A02781"
                        .Q04A02781 = Valor
                        .Q04A02781Specified = True
                    Case "A02782"
                        .Q04A02782 = Valor
                        .Q04A02782Specified = True
                    Case "A02791"
                        .Q04A02791 = Valor
                        .Q04A02791Specified = True
                    Case "A02792"
                        .Q04A02792 = Valor
                        .Q04A02792Specified = True
                    Case "A02801"
                        .Q04A02801 = Valor
                        .Q04A02801Specified = True
                    Case "A02802"
                        .Q04A02802 = Valor
                        .Q04A02802Specified = True
                    Case "A02811"
                        .Q04A02811 = Valor
                        .Q04A02811Specified = True
                    Case "A02812"
                        .Q04A02812 = Valor
                        .Q04A02812Specified = True
                    Case "A02821"
                        .Q04A02821 = Valor
                        .Q04A02821Specified = True
                    Case "A02822"
                        .Q04A02822 = Valor
                        .Q04A02822Specified = True
                    Case "A02831"
                        .Q04A02831 = Valor
                        .Q04A02831Specified = True
                    Case "A02832"
                        .Q04A02832 = Valor
                        .Q04A02832Specified = True
                    Case "A02841"
                        .Q04A02841 = Valor
                        .Q04A02841Specified = True
                    Case "A02842"
                        .Q04A02842 = Valor
                        .Q04A02842Specified = True
                    Case "A02851"
                        .Q04A02851 = Valor
                        .Q04A02851Specified = True
                    Case "A02852"
                        .Q04A02852 = Valor
                        .Q04A02852Specified = True
                    Case "A02861"
                        .Q04A02861 = Valor
                        .Q04A02861Specified = True
                    Case "A02862"
                        .Q04A02862 = Valor
                        .Q04A02862Specified = True
                    Case "A02871"
                        .Q04A02871 = Valor
                        .Q04A02871Specified = True
                    Case "A02872"
                        .Q04A02872 = Valor
                        .Q04A02872Specified = True
                    Case "A02881"
                        .Q04A02881 = Valor
                        .Q04A02881Specified = True
                    Case "A02882"
                        .Q04A02882 = Valor
                        .Q04A02882Specified = True
                    Case "A02891"
                        .Q04A02891 = Valor
                        .Q04A02891Specified = True
                    Case "A02892"
                        .Q04A02892 = Valor
                        .Q04A02892Specified = True
                    Case "A02901"
                        .Q04A02901 = Valor
                        .Q04A02901Specified = True
                    Case "A02902"
                        .Q04A02902 = Valor
                        .Q04A02902Specified = True
                    Case "A02911"
                        ' Row A0291 goes to soma members, yet no zero rule covers it, so a zero
                        ' total is never written. In years above 2006 only "A02911" can be
                        ' written, because "A02912" is dropped by year.
                        .Q04A02911soma = Valor
                        .Q04A02911somaSpecified = True
                    Case "A02912"
                        .Q04A02912soma = Valor
                        .Q04A02912somaSpecified = True
                    Case "A02921"
                        .Q04A02921 = Valor
                        .Q04A02921Specified = True
                    Case "A02922"
                        .Q04A02922 = Valor
                        .Q04A02922Specified = True
                    Case "A02931"
                        .Q04A02931 = Valor
                        .Q04A02931Specified = True
                    Case "A02932"
                        .Q04A02932 = Valor
                        .Q04A02932Specified = True
                    Case "A02941"
                        .Q04A02941 = Valor
                        .Q04A02941Specified = True
                    Case "A02942"
                        .Q04A02942 = Valor
                        .Q04A02942Specified = True
                    Case "A02951"
                        ' Row A0295 is one of the soma rows in this two-column block, with A0313,
                        ' A0331, A0335, A0336 and A0337. They all follow the same rules: column 1
                        ' in every year, column 2 only up to 2006, and zeros never written.
                        .Q04A02951soma = Valor
                        .Q04A02951somaSpecified = True
                    Case "A02952"
                        .Q04A02952soma = Valor
                        .Q04A02952somaSpecified = True
                    Case "A02961"
                        .Q04A02961 = Valor
                        .Q04A02961Specified = True
                    Case "A02962"
                        .Q04A02962 = Valor
                        .Q04A02962Specified = True
                    Case "A02971"
                        .Q04A02971 = Valor
                        .Q04A02971Specified = True
                    Case "A02972"
                        .Q04A02972 = Valor
                        .Q04A02972Specified = True
                    Case "A02981"
                        .Q04A02981 = Valor
                        .Q04A02981Specified = True
                    Case "A02982"
                        .Q04A02982 = Valor
                        .Q04A02982Specified = True
                    Case "A02991"
                        .Q04A02991 = Valor
                        .Q04A02991Specified = True
                    Case "A02992"
                        .Q04A02992 = Valor
                        .Q04A02992Specified = True
                    Case "A03001"
                        ' Keys in the A03 group are caught by the range test on the whole key, not
                        ' by prefixo3, so the column-2 rule carries on past the A02 group.
                        ' "A03001" has suffix "1" and is written in every year when nonzero.
                        .Q04A03001 = Valor
                        .Q04A03001Specified = True
                    Case "A03002"
                        ' Trace for "A03002" in 2009: the key sorts between "A02771" and "A03372",
                        ' its suffix is "2", and it is six characters long. So the year filter
                        ' drops it with no write.
                        .Q04A03002 = Valor
                        .Q04A03002Specified = True
                    Case "A03011"
                        .Q04A03011 = Valor
                        .Q04A03011Specified = True
                    Case "A03012"
                        .Q04A03012 = Valor
                        .Q04A03012Specified = True
                    Case "A03021"
                        .Q04A03021 = Valor
                        .Q04A03021Specified = True
                    Case "A03022"
                        .Q04A03022 = Valor
                        .Q04A03022Specified = True
                    Case "A03031"
                        .Q04A03031 = Valor
                        .Q04A03031Specified = True
                    Case "A03032"
                        .Q04A03032 = Valor
                        .Q04A03032Specified = True
                    Case "A03041"
                        .Q04A03041 = Valor
                        .Q04A03041Specified = True
                    Case "A03042"
                        .Q04A03042 = Valor
                        .Q04A03042Specified = True
                    Case "A03051"
                        .Q04A03051 = Valor
                        .Q04A03051Specified = True
                    Case "A03052"
                        .Q04A03052 = Valor
                        .Q04A03052Specified = True
                    Case "A03061"
                        .Q04A03061 = Valor
                        .Q04A03061Specified = True
                    Case "A03062"
                        .Q04A03062 = Valor
                        .Q04A03062Specified = True
                    Case "A03071"
                        .Q04A03071 = Valor
                        .Q04A03071Specified = True
                    Case "A03072"
                        .Q04A03072 = Valor
                        .Q04A03072Specified = True
                    Case "A03081"
                        .Q04A03081 = Valor
                        .Q04A03081Specified = True
                    Case "A03082"
                        .Q04A03082 = Valor
                        .Q04A03082Specified = True
                    Case "A03091"
                        .Q04A03091 = Valor
                        .Q04A03091Specified = True
                    Case "A03092"
                        .Q04A03092 = Valor
                        .Q04A03092Specified = True
                    Case "A03101"
                        .Q04A03101 = Valor
                        .Q04A03101Specified = True
                    Case "A03102"
                        .Q04A03102 = Valor
                        .Q04A03102Specified = True
                    Case "A03111"
                        .Q04A03111 = Valor
                        .Q04A03111Specified = True
                    Case "A03112"
                        .Q04A03112 = Valor
                        .Q04A03112Specified = True
                    Case "A03121"
                        .Q04A03121 = Valor
                        .Q04A03121Specified = True
                    Case "A03122"
                        .Q04A03122 = Valor
                        .Q04A03122Specified = True
                    Case "A03131"
                        ' Row A0313 goes to soma members in the middle of the two-column block. As
                        ' for A0291, its zero totals are dropped, and "A03132" is written only
                        ' when Q01ano is not above 2006.
                        .Q04A03131soma = Valor
                        .Q04A03131somaSpecified = True
                    Case "A03132"
                        .Q04A03132soma = Valor
                        .Q04A03132somaSpecified = True
                    Case "A03141"
                        .Q04A03141 = Valor
                        .Q04A03141Specified = True
                    Case "A03142"
                        .Q04A03142 = Valor
                        .Q04A03142Specified = True
                    Case "A03151"
                        .Q04A03151 = Valor
                        .Q04A03151Specified = True
                    Case "A03152"
                        .Q04A03152 = Valor
                        .Q04A03152Specified = True
                    Case "A03161"
                        .Q04A03161 = Valor
                        .Q04A03161Specified = True
                    Case "A03162"
                        .Q04A03162 = Valor
                        .Q04A03162Specified = True
                    Case "A03171"
                        .Q04A03171 = Valor
                        .Q04A03171Specified = True
                    Case "A03172"
                        .Q04A03172 = Valor
                        .Q04A03172Specified = True
                    Case "A03181"
                        .Q04A03181 = Valor
                        .Q04A03181Specified = True
                    Case "A03182"
                        .Q04A03182 = Valor
                        .Q04A03182Specified = True
                    Case "A03191"
                        .Q04A03191 = Valor
                        .Q04A03191Specified = True
                    Case "A03192"
                        .Q04A03192 = Valor
                        .Q04A03192Specified = True
                    Case "A03201"
                        .Q04A03201 = Valor
                        .Q04A03201Specified = True
                    Case "A03202"
                        .Q04A03202 = Valor
                        .Q04A03202Specified = True
                    Case "A03211"
                        .Q04A03211 = Valor
                        .Q04A03211Specified = True
                    Case "A03212"
                        .Q04A03212 = Valor
                        .Q04A03212Specified = True
                    Case "A03221"
                        .Q04A03221 = Valor
                        .Q04A03221Specified = True
                    Case "A03222"
                        .Q04A03222 = Valor
                        .Q04A03222Specified = True
                    Case "A03231"
                        .Q04A03231 = Valor
                        .Q04A03231Specified = True
                    Case "A03232"
                        .Q04A03232 = Valor
                        .Q04A03232Specified = True
                    Case "A03241"
                        .Q04A03241 = Valor
                        .Q04A03241Specified = True
                    Case "A03242"
                        .Q04A03242 = Valor
                        .Q04A03242Specified = True
                    Case "A03251"
                        .Q04A03251 = Valor
                        .Q04A03251Specified = True
                    Case "A03252"
                        .Q04A03252 = Valor
                        .Q04A03252Specified = True
                    Case "A03261"
                        .Q04A03261 = Valor
                        .Q04A03261Specified = True
                    Case "A03262"
                        .Q04A03262 = Valor
                        .Q04A03262Specified = True
                    Case "A03271"
                        .Q04A03271 = Valor
                        .Q04A03271Specified = True
                    Case "A03272"
                        .Q04A03272 = Valor
                        .Q04A03272Specified = True
                    Case "A03281"
                        .Q04A03281 = Valor
                        .Q04A03281Specified = True
                    Case "A03282"
                        .Q04A03282 = Valor
                        .Q04A03282Specified = True
                    Case "A03291"
                        .Q04A03291 = Valor
                        .Q04A03291Specified = True
                    Case "A03292"
                        .Q04A03292 = Valor
                        .Q04A03292Specified = True
                    Case "A03301"
                        .Q04A03301 = Valor
                        .Q04A03301Specified = True
                    Case "A03302"
                        .Q04A03302 = Valor
                        .Q04A03302Specified = True
                    Case "A03311"
                        .Q04A03311soma = Valor
                        .Q04A03311somaSpecified = True
                    Case "A03312"
                        .Q04A03312soma = Valor
                        .Q04A03312somaSpecified = True
                    Case "A03321"
                        .Q04A03321 = Valor
                        .Q04A03321Specified = True
                    Case "A03322"
                        .Q04A03322 = Valor
                        .Q04A03322Specified = True
                    Case "A03331"
                        .Q04A03331 = Valor
                        .Q04A03331Specified = True
                    Case "A03332"
                        .Q04A03332 = Valor
                        .Q04A03332Specified = True
                    Case "A03341"
                        .Q04A03341 = Valor
                        .Q04A03341Specified = True
                    Case "A03342"
                        .Q04A03342 = Valor
                        .Q04A03342Specified = True
                    Case "A03351"
                        ' Rows A0335, A0336 and A0337 are consecutive soma rows. A zero in any of
                        ' them stops in the zero filter, since their rows sort above "A0276" and
                        ' below "A1467".
                        .Q04A03351soma = Valor
                        .Q04A03351somaSpecified = True
                    Case "A03352"
                        .Q04A03352soma = Valor
                        .Q04A03352somaSpecified = True
                    Case "A03361"
                        .Q04A03361soma = Valor
                        .Q04A03361somaSpecified = True
                    Case "A03362"
                        .Q04A03362soma = Valor
                        .Q04A03362somaSpecified = True
                    Case "A03371"
                        .Q04A03371soma = Valor
                        .Q04A03371somaSpecified = True
                    Case "A03372"
                        ' The upper bound "A03372" is inclusive, so this last column-2 key is also
                        ' dropped after 2006. That leaves only A03371 in row A0337 for those
                        ' years.
                        .Q04A03372soma = Valor
                        .Q04A03372somaSpecified = True
                    ' A05 zeros get past the zero filter, so a zero here writes an explicit False.
                    ' That False overwrites a True raised earlier in the same run by a positive
                    ' A05671 to A05894 line, so the order in which lines arrive matters. Any
                    ' nonzero amount, negative included, writes True, because IIf gives 1 and
                    ' CBool(1) is True.
                    Case "A0540N40"
                        .Q050540Nota40indicador = CBool(IIf(Valor <> 0, 1, 0))
                        .Q050540Nota40indicadorSpecified = True
                    ' Zeros are kept in the A05 rows here except A0569x, A0577x and A0589x, whose
                    ' zeros are dropped.
                    Case "A05671"
                        ' Trace for "A05671" with 0: A05 codes have no year rule, and the zero
                        ' filter keeps it because "A0567" is not one of the three excluded rows.
                        ' The key is in the note 40 range, but a zero does not raise the flag, and
                        ' Q050540Nota40A05671 is written as 0. With -40 the member is written the
                        ' same way, and the flag is again left unchanged.
                        .Q050540Nota40A05671 = Valor
                        .Q050540Nota40A05671Specified = True
                    Case "A05672"
                        .Q050540Nota40A05672 = Valor
                        .Q050540Nota40A05672Specified = True
                    Case "A05673"
                        .Q050540Nota40A05673 = Valor
                        .Q050540Nota40A05673Specified = True
                    Case "A05674"
                        .Q050540Nota40A05674 = Valor
                        .Q050540Nota40A05674Specified = True
                    Case "A05681"
                        .Q050540Nota40A05681 = Valor
                        .Q050540Nota40A05681Specified = True
                    Case "A05682"
                        .Q050540Nota40A05682 = Valor
                        .Q050540Nota40A05682Specified = True
                    Case "A05683"
                        .Q050540Nota40A05683 = Valor
                        .Q050540Nota40A05683Specified = True
                    Case "A05684"
                        .Q050540Nota40A05684 = Valor
                        .Q050540Nota40A05684Specified = True
                    ' Zeros in this A0569 row are dropped by the zero filter.
                    Case "A05691"
                        .Q050540Nota40A05691 = Valor
                        .Q050540Nota40A05691Specified = True
                    Case "A05692"
                        ' Trace for "A05692" with 10: the amount is nonzero, so the A0569 zero
                        ' exclusion does not apply. The key lies from A05671 to A05894, so the
                        ' note 40 indicator is raised, and then this member is written. A second
                        ' call with "A05692" and 0 returns in the zero filter, so the member keeps
                        ' 10.
                        .Q050540Nota40A05692 = Valor
                        .Q050540Nota40A05692Specified = True
                    Case "A05693"
                        .Q050540Nota40A05693 = Valor
                        .Q050540Nota40A05693Specified = True
                    Case "A05694"
                        .Q050540Nota40A05694 = Valor
                        .Q050540Nota40A05694Specified = True
                    Case "A05701"
                        ' Rows A0570 to A0576 keep zeros, so every call for them writes its
                        ' member. None of these writes lowers a note 40 indicator that an earlier
                        ' positive line raised. Within this method, only an A0540N40 call with a
                        ' zero does that.
                        .Q050540Nota40A05701 = Valor
                        .Q050540Nota40A05701Specified = True
                    Case "A05702"
                        .Q050540Nota40A05702 = Valor
                        .Q050540Nota40A05702Specified = True
                    Case "A05703"
                        .Q050540Nota40A05703 = Valor
                        .Q050540Nota40A05703Specified = True
                    Case "A05704"
                        .Q050540Nota40A05704 = Valor
                        .Q050540Nota40A05704Specified = True
                    Case "A05711"
                        .Q050540Nota40A05711 = Valor
                        .Q050540Nota40A05711Specified = True
                    Case "A05712"
                        .Q050540Nota40A05712 = Valor
                        .Q050540Nota40A05712Specified = True
                    Case "A05713"
                        .Q050540Nota40A05713 = Valor
                        .Q050540Nota40A05713Specified = True
                    Case "A05714"
                        .Q050540Nota40A05714 = Valor
                        .Q050540Nota40A05714Specified = True
                    Case "A05721"
                        .Q050540Nota40A05721 = Valor
                        .Q050540Nota40A05721Specified = True
                    Case "A05722"
                        .Q050540Nota40A05722 = Valor
                        .Q050540Nota40A05722Specified = True
                    Case "A05723"
                        .Q050540Nota40A05723 = Valor
                        .Q050540Nota40A05723Specified = True
                    Case "A05724"
                        .Q050540Nota40A05724 = Valor
                        .Q050540Nota40A05724Specified = True
                    Case "A05731"
                        .Q050540Nota40A05731 = Valor
                        .Q050540Nota40A05731Specified = True
                    Case "A05732"
                        .Q050540Nota40A05732 = Valor
                        .Q050540Nota40A05732Specified = True
                    Case "A05733"
                        .Q050540Nota40A05733 = Valor
                        .Q050540Nota40A05733Specified = True
                    Case "A05734"
                        .Q050540Nota40A05734 = Valor
                        .Q050540Nota40A05734Specified = True
                    Case "A05741"
                        .Q050540Nota40A05741 = Valor
                        .Q050540Nota40A05741Specified = True
                    Case "A05742"
                        .Q050540Nota40A05742 = Valor
                        .Q050540Nota40A05742Specified = True
                    Case "A05743"
                        .Q050540Nota40A05743 = Valor
                        .Q050540Nota40A05743Specified = True
                    Case "A05744"
                        .Q050540Nota40A05744 = Valor
                        .Q050540Nota40A05744Specified = True
                    Case "A05751"
                        .Q050540Nota40A05751 = Valor
                        .Q050540Nota40A05751Specified = True
                    Case "A05752"
                        .Q050540Nota40A05752 = Valor
                        .Q050540Nota40A05752Specified = True
                    Case "A05753"
                        .Q050540Nota40A05753 = Valor
                        .Q050540Nota40A05753Specified = True
                    Case "A05754"
                        .Q050540Nota40A05754 = Valor
                        .Q050540Nota40A05754Specified = True
                    Case "A05761"
                        .Q050540Nota40A05761 = Valor
                        .Q050540Nota40A05761Specified = True
                    Case "A05762"
                        .Q050540Nota40A05762 = Valor
                        .Q050540Nota40A05762Specified = True
                    Case "A05763"
                        .Q050540Nota40A05763 = Valor
                        .Q050540Nota40A05763Specified = True
                    Case "A05764"
                        .Q050540Nota40A05764 = Valor
                        .Q050540Nota40A05764Specified = True
                    ' Zeros in this A0577 row are dropped by the zero filter.
                    Case "A05771"
                        .Q050540Nota40A05771 = Valor
                        .Q050540Nota40A05771Specified = True
                    Case "A05772"
                        .Q050540Nota40A05772 = Valor
                        .Q050540Nota40A05772Specified = True
                    Case "A05773"
                        .Q050540Nota40A05773 = Valor
                        .Q050540Nota40A05773Specified = True
                    Case "A05774"
                        .Q050540Nota40A05774 = Valor
                        .Q050540Nota40A05774Specified = True
                    Case "A05781"
                        ' After the excluded A0577 row, rows A0578 to A0588 keep zeros again. Row
                        ' A0589 is the next and last A05 row in note 40 whose zeros are dropped.
                        .Q050540Nota40A05781 = Valor
                        .Q050540Nota40A05781Specified = True
                    Case "A05782"
                        .Q050540Nota40A05782 = Valor
                        .Q050540Nota40A05782Specified = True
                    Case "A05783"
                        .Q050540Nota40A05783 = Valor
                        .Q050540Nota40A05783Specified = True
                    Case "A05784"
                        .Q050540Nota40A05784 = Valor
                        .Q050540Nota40A05784Specified = True
                    Case "A05791"
                        .Q050540Nota40A05791 = Valor
                        .Q050540Nota40A05791Specified = True
                    Case "A05792"
                        .Q050540Nota40A05792 = Valor
                        .Q050540Nota40A05792Specified = True
                    Case "A05793"
                        .Q050540Nota40A05793 = Valor
                        .Q050540Nota40A05793Specified = True
                    Case "A05794"
                        .Q050540Nota40A05794 = Valor
                        .Q050540Nota40A05794Specified = True
                    Case "A05801"
                        .Q050540Nota40A05801 = Valor
                        .Q050540Nota40A05801Specified = True
                    Case "A05802"
                        .Q050540Nota40A05802 = Valor
                        .Q050540Nota40A05802Specified = True
                    Case "A05803"
                        .Q050540Nota40A05803 = Valor
                        .Q050540Nota40A05803Specified = True
                    Case "A05804"
                        .Q050540Nota40A05804 = Valor
                        .Q050540Nota40A05804Specified = True
                    Case "A05811"
                        .Q050540Nota40A05811 = Valor
                        .Q050540Nota40A05811Specified = True
                    Case "A05812"
                        .Q050540Nota40A05812 = Valor
                        .Q050540Nota40A05812Specified = True
                    Case "A05813"
                        .Q050540Nota40A05813 = Valor
                        .Q050540Nota40A05813Specified = True
                    Case "A05814"
                        .Q050540Nota40A05814 = Valor
                        .Q050540Nota40A05814Specified = True
                    Case "A05821"
                        .Q050540Nota40A05821 = Valor
                        .Q050540Nota40A05821Specified = True
                    Case "A05822"
                        .Q050540Nota40A05822 = Valor
                        .Q050540Nota40A05822Specified = True
                    Case "A05823"
                        .Q050540Nota40A05823 = Valor
                        .Q050540Nota40A05823Specified = True
                    Case "A05824"
                        .Q050540Nota40A05824 = Valor
                        .Q050540Nota40A05824Specified = True
                    Case "A05831"
                        .Q050540Nota40A05831 = Valor
                        .Q050540Nota40A05831Specified = True
                    Case "A05832"
                        .Q050540Nota40A05832 = Valor
                        .Q050540Nota40A05832Specified = True
                    Case "A05833"
                        .Q050540Nota40A05833 = Valor
                        .Q050540Nota40A05833Specified = True
                    Case "A05834"
                        .Q050540Nota40A05834 = Valor
                        .Q050540Nota40A05834Specified = True
                    Case "A05841"
                        .Q050540Nota40A05841 = Valor
                        .Q050540Nota40A05841Specified = True
                    Case "A05842"
                        .Q050540Nota40A05842 = Valor
                        .Q050540Nota40A05842Specified = True
                    Case "A05843"
                        .Q050540Nota40A05843 = Valor
                        .Q050540Nota40A05843Specified = True
                    Case "A05844"
                        .Q050540Nota40A05844 = Valor
                        .Q050540Nota40A05844Specified = True
                    Case "A05851"
                        .Q050540Nota40A05851 = Valor
                        .Q050540Nota40A05851Specified = True
                    Case "A05852"
                        .Q050540Nota40A05852 = Valor
                        .Q050540Nota40A05852Specified = True
                    Case "A05853"
                        .Q050540Nota40A05853 = Valor
                        .Q050540Nota40A05853Specified = True
                    Case "A05854"
                        .Q050540Nota40A05854 = Valor
                        .Q050540Nota40A05854Specified = True
                    Case "A05861"
                        .Q050540Nota40A05861 = Valor
                        .Q050540Nota40A05861Specified = True
                    Case "A05862"
                        .Q050540Nota40A05862 = Valor
                        .Q050540Nota40A05862Specified = True
                    Case "A05863"
                        .Q050540Nota40A05863 = Valor
                        .Q050540Nota40A05863Specified = True
                    Case "A05864"
                        .Q050540Nota40A05864 = Valor
                        .Q050540Nota40A05864Specified = True
                    Case "A05871"
                        .Q050540Nota40A05871 = Valor
                        .Q050540Nota40A05871Specified = True
                    Case "A05872"
                        .Q050540Nota40A05872 = Valor
                        .Q050540Nota40A05872Specified = True
                    Case "A05873"
                        .Q050540Nota40A05873 = Valor
                        .Q050540Nota40A05873Specified = True
                    Case "A05874"
                        .Q050540Nota40A05874 = Valor
                        .Q050540Nota40A05874Specified = True
                    Case "A05881"
                        .Q050540Nota40A05881 = Valor
                        .Q050540Nota40A05881Specified = True
                    Case "A05882"
                        .Q050540Nota40A05882 = Valor
                        .Q050540Nota40A05882Specified = True
                    Case "A05883"
                        .Q050540Nota40A05883 = Valor
                        .Q050540Nota40A05883Specified = True
                    Case "A05884"
                        .Q050540Nota40A05884 = Valor
                        .Q050540Nota40A05884Specified = True
                    ' Zeros in this A0589 row are dropped by the zero filter.
                    Case "A05891"
                        .Q050540Nota40A05891 = Valor
                        .Q050540Nota40A05891Specified = True
                    Case "A05892"
                        .Q050540Nota40A05892 = Valor
                        .Q050540Nota40A05892Specified = True
                    Case "A05893"
                        .Q050540Nota40A05893 = Valor
                        .Q050540Nota40A05893Specified = True
                    Case "A05894"
                        ' This is the inclusive upper end of the note 40 range, so a positive
                        ' amount here still raises the indicator. Its zero is dropped along with
                        ' the rest of row A0589.
                        .Q050540Nota40A05894 = Valor
                        .Q050540Nota40A05894Specified = True
                    ' As with A0540N40, a zero writes an explicit False. That can clear a flag
                    ' raised earlier by a positive A05901 to A05942 line.
                    Case "A0541N41"
                        .Q050541Nota41indicador = CBool(IIf(Valor <> 0, 1, 0))
                        .Q050541Nota41indicadorSpecified = True
                    Case "A05901"
                        ' The note 41 rows, A0590 to A0594, have two columns each. A zero in any
                        ' of them is written, because among A05 codes the zero filter excludes
                        ' only A0569x, A0577x and A0589x. "A05902" with 0 writes 0 and leaves the
                        ' note 41 flag as it was.
                        .Q050541Nota41A05901 = Valor
                        .Q050541Nota41A05901Specified = True
                    Case "A05902"
                        .Q050541Nota41A05902 = Valor
                        .Q050541Nota41A05902Specified = True
                    Case "A05911"
                        .Q050541Nota41A05911 = Valor
                        .Q050541Nota41A05911Specified = True
                    Case "A05912"
                        .Q050541Nota41A05912 = Valor
                        .Q050541Nota41A05912Specified = True
                    Case "A05921"
                        .Q050541Nota41A05921 = Valor
                        .Q050541Nota41A05921Specified = True
                    Case "A05922"
                        .Q050541Nota41A05922 = Valor
                        .Q050541Nota41A05922Specified = True
                    Case "A05931"
                        .Q050541Nota41A05931 = Valor
                        .Q050541Nota41A05931Specified = True
                    Case "A05932"
                        .Q050541Nota41A05932 = Valor
                        .Q050541Nota41A05932Specified = True
                    Case "A05941"
                        ' Row A0594 holds the note 41 totals in soma members. A positive total
                        ' here also raises the note 41 indicator, because "A05941" and "A05942"
                        ' lie inside its range.
                        .Q050541Nota41A05941soma = Valor
                        .Q050541Nota41A05941somaSpecified = True
                    Case "A05942"
                        .Q050541Nota41A05942soma = Valor
                        .Q050541Nota41A05942somaSpecified = True
                    ' A zero writes an explicit False. That can clear a flag raised earlier by a
                    ' positive A05951 to A05983 line.
                    Case "A0542N42"
                        .Q050542Nota42indicador = CBool(IIf(Valor <> 0, 1, 0))
                        .Q050542Nota42indicadorSpecified = True
                    Case "A05951"
                        ' Note 42 rows A0595 to A0598 have three columns. A05 codes face no year
                        ' rule, so column 3 of these rows is written in every year, unlike column
                        ' 3 of the A01 rows.
                        .Q050542Nota42A05951 = Valor
                        .Q050542Nota42A05951Specified = True
                    Case "A05952"
                        .Q050542Nota42A05952 = Valor
                        .Q050542Nota42A05952Specified = True
                    Case "A05953"
                        .Q050542Nota42A05953 = Valor
                        .Q050542Nota42A05953Specified = True
                    Case "A05961"
                        .Q050542Nota42A05961 = Valor
                        .Q050542Nota42A05961Specified = True
                    Case "A05962"
                        .Q050542Nota42A05962 = Valor
                        .Q050542Nota42A05962Specified = True
                    Case "A05963"
                        .Q050542Nota42A05963 = Valor
                        .Q050542Nota42A05963Specified = True
                    Case "A05971"
                        .Q050542Nota42A05971 = Valor
                        .Q050542Nota42A05971Specified = True
                    Case "A05972"
                        .Q050542Nota42A05972 = Valor
                        .Q050542Nota42A05972Specified = True
                    Case "A05973"
                        .Q050542Nota42A05973 = Valor
                        .Q050542Nota42A05973Specified = True
                    Case "A05981"
                        ' The A0598 totals end the note 42 range at "A05983". As with the other
                        ' A05 rows outside the three excluded ones, a zero total is written here.
                        .Q050542Nota42A05981soma = Valor
                        .Q050542Nota42A05981somaSpecified = True
                    Case "A05982"
                        .Q050542Nota42A05982soma = Valor
                        .Q050542Nota42A05982somaSpecified = True
                    Case "A05983"
                        .Q050542Nota42A05983soma = Valor
                        .Q050542Nota42A05983somaSpecified = True
                    ' This key starts with A05, so a zero passes the zero filter and writes False.
                    ' That can clear a flag raised earlier by a positive A14291 to A14472 line.
                    Case "A0545N45"
                        .Q050545Nota45indicador = CBool(IIf(Valor <> 0, 1, 0))
                        .Q050545Nota45indicadorSpecified = True
                    ' Zeros from here to A14372 are dropped. Column-2 codes in this note are
                    ' written only when Q01ano is not above 2006.
                    Case "A14291"
                        .Q050545Nota45A14291 = Valor
                        .Q050545Nota45A14291Specified = True
                    Case "A14292"
                        ' Trace for "A14292" in 2009: prefixo3 is "A14", the suffix is "2", the
                        ' first four characters are "A142" rather than A148 or A149, and the key
                        ' is six characters long, so the year filter drops it. In 2005 a nonzero
                        ' amount is written, and a positive one also raises the note 45 indicator.
                        .Q050545Nota45A14292 = Valor
                        .Q050545Nota45A14292Specified = True
                    Case "A14301"
                        .Q050545Nota45A14301 = Valor
                        .Q050545Nota45A14301Specified = True
                    Case "A14302"
                        .Q050545Nota45A14302 = Valor
                        .Q050545Nota45A14302Specified = True
                    Case "A14311"
                        ' Zero trace for "A14311": row "A1431" is not listed, it is not an A02 or
                        ' A05 code, and "A1431" sorts below "A1467", so the method returns. In
                        ' note 45 only the soma rows A1438 and A1447 keep zeros.
                        .Q050545Nota45A14311 = Valor
                        .Q050545Nota45A14311Specified = True
                    Case "A14312"
                        .Q050545Nota45A14312 = Valor
                        .Q050545Nota45A14312Specified = True
                    Case "A14321"
                        .Q050545Nota45A14321 = Valor
                        .Q050545Nota45A14321Specified = True
                    Case "A14322"
                        .Q050545Nota45A14322 = Valor
                        .Q050545Nota45A14322Specified = True
                    Case "A14331"
                        .Q050545Nota45A14331 = Valor
                        .Q050545Nota45A14331Specified = True
                    Case "A14332"
                        .Q050545Nota45A14332 = Valor
                        .Q050545Nota45A14332Specified = True
                    Case "A14341"
                        .Q050545Nota45A14341 = Valor
                        .Q050545Nota45A14341Specified = True
                    Case "A14342"
                        .Q050545Nota45A14342 = Valor
                        .Q050545Nota45A14342Specified = True
                    Case "A14351"
                        .Q050545Nota45A14351 = Valor
                        .Q050545Nota45A14351Specified = True
                    Case "A14352"
                        .Q050545Nota45A14352 = Valor
                        .Q050545Nota45A14352Specified = True
                    Case "A14361"
                        .Q050545Nota45A14361 = Valor
                        .Q050545Nota45A14361Specified = True
                    Case "A14362"
                        .Q050545Nota45A14362 = Valor
                        .Q050545Nota45A14362Specified = True
                    Case "A14371"
                        .Q050545Nota45A14371 = Valor
                        .Q050545Nota45A14371Specified = True
                    Case "A14372"
                        .Q050545Nota45A14372 = Valor
                        .Q050545Nota45A14372Specified = True
                    ' Zeros in this row are kept through the "A1438" entry in the zero filter.
                    Case "A14381"
                        .Q050545Nota45A14381soma = Valor
                        .Q050545Nota45A14381somaSpecified = True
                    Case "A14382"
                        ' Column 2 of the A1438 totals reaches here only up to 2006. In those
                        ' years a zero is kept through the "A1438" entry and written as 0. After
                        ' 2006 the year filter drops it first, zero or not.
                        .Q050545Nota45A14382soma = Valor
                        .Q050545Nota45A14382somaSpecified = True
                    Case "A14391"
                        .Q050545Nota45A14391 = Valor
                        .Q050545Nota45A14391Specified = True
                    Case "A14392"
                        .Q050545Nota45A14392 = Valor
                        .Q050545Nota45A14392Specified = True
                    Case "A14401"
                        .Q050545Nota45A14401 = Valor
                        .Q050545Nota45A14401Specified = True
                    Case "A14402"
                        .Q050545Nota45A14402 = Valor
                        .Q050545Nota45A14402Specified = True
                    Case "A14411"
                        .Q050545Nota45A14411 = Valor
                        .Q050545Nota45A14411Specified = True
                    Case "A14412"
                        .Q050545Nota45A14412 = Valor
                        .Q050545Nota45A14412Specified = True
                    Case "A14421"
                        .Q050545Nota45A14421 = Valor
                        .Q050545Nota45A14421Specified = True
                    Case "A14422"
                        .Q050545Nota45A14422 = Valor
                        .Q050545Nota45A14422Specified = True
                    Case "A14431"
                        .Q050545Nota45A14431 = Valor
                        .Q050545Nota45A14431Specified = True
                    Case "A14432"
                        .Q050545Nota45A14432 = Valor
                        .Q050545Nota45A14432Specified = True
                    Case "A14441"
                        .Q050545Nota45A14441 = Valor
                        .Q050545Nota45A14441Specified = True
                    Case "A14442"
                        .Q050545Nota45A14442 = Valor
                        .Q050545Nota45A14442Specified = True
                    Case "A14451"
                        .Q050545Nota45A14451 = Valor
                        .Q050545Nota45A14451Specified = True
                    Case "A14452"
                        .Q050545Nota45A14452 = Valor
                        .Q050545Nota45A14452Specified = True
                    Case "A14461"
                        .Q050545Nota45A14461 = Valor
                        .Q050545Nota45A14461Specified = True
                    Case "A14462"
                        .Q050545Nota45A14462 = Valor
                        .Q050545Nota45A14462Specified = True
                    ' Zeros in this row are kept through the "A1447" entry in the zero filter.
                    Case "A14471"
                        .Q050545Nota45A14471soma = Valor
                        .Q050545Nota45A14471somaSpecified = True
                    Case "A14472"
                        ' This is the last key of the note 45 range, inclusive. Like A14382, it is
                        ' written only when Q01ano is not above 2006.
                        .Q050545Nota45A14472soma = Valor
                        .Q050545Nota45A14472somaSpecified = True
                    Case "A0546N46"
                        ' Unlike the other indicator keys, this one is written only for a positive
                        ' amount. A zero or negative amount leaves the flag untouched, so it never
                        ' writes False and never clears a flag raised by an A14481 to A14662 line.
                        ' Inside this branch the IIf always yields True.
                        If Valor > 0 Then
                            .Q050546Nota46indicador = CBool(IIf(Valor <> 0, 1, 0))
                            .Q050546Nota46indicadorSpecified = True
                        End If
                    ' Zeros in the note 46 rows are dropped except in A1457x and A1466x. Column-2
                    ' codes here are written only when Q01ano is not above 2006.
                    Case "A14481"
                        ' The note 46 range starts here. Trace for "A14481" with 300 in 2009:
                        ' suffix "1" passes the year filter, and the amount is nonzero. The key
                        ' lies from A14481 to A14662, so the note 46 indicator is raised, and this
                        ' member is written.
                        .Q050546Nota46A14481 = Valor
                        .Q050546Nota46A14481Specified = True
                    Case "A14482"
                        .Q050546Nota46A14482 = Valor
                        .Q050546Nota46A14482Specified = True
                    Case "A14491"
                        ' Row A1449 looks like it might be exempt, but the year exemption compares
                        ' only the first four characters, "A144". So "A14492" is dropped after
                        ' 2006 like the other column-2 keys of this note. Only keys whose first
                        ' four characters are "A148" or "A149", that is rows A1480 to A1499, are
                        ' exempt.
                        .Q050546Nota46A14491 = Valor
                        .Q050546Nota46A14491Specified = True
                    Case "A14492"
                        .Q050546Nota46A14492 = Valor
                        .Q050546Nota46A14492Specified = True
                    Case "A14501"
                        .Q050546Nota46A14501 = Valor
                        .Q050546Nota46A14501Specified = True
                    Case "A14502"
                        .Q050546Nota46A14502 = Valor
                        .Q050546Nota46A14502Specified = True
                    Case "A14511"
                        .Q050546Nota46A14511 = Valor
                        .Q050546Nota46A14511Specified = True
                    Case "A14512"
                        .Q050546Nota46A14512 = Valor
                        .Q050546Nota46A14512Specified = True
                    Case "A14521"
                        .Q050546Nota46A14521 = Valor
                        .Q050546Nota46A14521Specified = True
                    Case "A14522"
                        .Q050546Nota46A14522 = Valor
                        .Q050546Nota46A14522Specified = True
                    Case "A14531"
                        .Q050546Nota46A14531 = Valor
                        .Q050546Nota46A14531Specified = True
                    Case "A14532"
                        .Q050546Nota46A14532 = Valor
                        .Q050546Nota46A14532Specified = True
                    Case "A14541"
                        .Q050546Nota46A14541 = Valor
                        .Q050546Nota46A14541Specified = True
                    Case "A14542"
                        .Q050546Nota46A14542 = Valor
                        .Q050546Nota46A14542Specified = True
                    Case "A14551"
                        .Q050546Nota46A14551 = Valor
                        .Q050546Nota46A14551Specified = True
                    Case "A14552"
                        .Q050546Nota46A14552 = Valor
                        .Q050546Nota46A14552Specified = True
                    Case "A14561"
                        .Q050546Nota46A14561 = Valor
                        .Q050546Nota46A14561Specified = True
                    Case "A14562"
                        .Q050546Nota46A14562 = Valor
                        .Q050546Nota46A14562Specified = True
                    ' Zeros in this row are kept through the "A1457" entry in the zero filter.
                    Case "A14571"
                        .Q050546Nota46A14571soma = Valor
                        .Q050546Nota46A14571somaSpecified = True
                    Case "A14572"
                        ' Column 2 of the A1457 totals keeps zeros through the "A1457" entry, but
                        ' only up to 2006. Later years drop it in the year filter.
                        .Q050546Nota46A14572soma = Valor
                        .Q050546Nota46A14572somaSpecified = True
                    Case "A14581"
                        .Q050546Nota46A14581 = Valor
                        .Q050546Nota46A14581Specified = True
                    Case "A14582"
                        .Q050546Nota46A14582 = Valor
                        .Q050546Nota46A14582Specified = True
                    Case "A14591"
                        .Q050546Nota46A14591 = Valor
                        .Q050546Nota46A14591Specified = True
                    Case "A14592"
                        .Q050546Nota46A14592 = Valor
                        .Q050546Nota46A14592Specified = True
                    Case "A14601"
                        .Q050546Nota46A14601 = Valor
                        .Q050546Nota46A14601Specified = True
                    Case "A14602"
                        .Q050546Nota46A14602 = Valor
                        .Q050546Nota46A14602Specified = True
                    Case "A14611"
                        .Q050546Nota46A14611 = Valor
                        .Q050546Nota46A14611Specified = True
                    Case "A14612"
                        .Q050546Nota46A14612 = Valor
                        .Q050546Nota46A14612Specified = True
                    Case "A14621"
                        .Q050546Nota46A14621 = Valor
                        .Q050546Nota46A14621Specified = True
                    Case "A14622"
                        .Q050546Nota46A14622 = Valor
                        .Q050546Nota46A14622Specified = True
                    Case "A14631"
                        .Q050546Nota46A14631 = Valor
                        .Q050546Nota46A14631Specified = True
                    Case "A14632"
                        .Q050546Nota46A14632 = Valor
                        .Q050546Nota46A14632Specified = True
                    Case "A14641"
                        .Q050546Nota46A14641 = Valor
                        .Q050546Nota46A14641Specified = True
                    Case "A14642"
                        .Q050546Nota46A14642 = Valor
                        .Q050546Nota46A14642Specified = True
                    Case "A14651"
                        .Q050546Nota46A14651 = Valor
                        .Q050546Nota46A14651Specified = True
                    Case "A14652"
                        .Q050546Nota46A14652 = Valor
                        .Q050546Nota46A14652Specified = True
                    ' Zeros in this row are kept through the "A1466" entry in the zero filter.
                    Case "A14661"
                        .Q050546Nota46A14661soma = Valor
                        .Q050546Nota46A14661somaSpecified = True
                    Case "A14662"
                        ' This last key of the note 46 range is in column 2. So in years above
                        ' 2006 the range in practice ends at A14661, which keeps zeros through the
                        ' "A1466" entry.
                        .Q050546Nota46A14662soma = Valor
                        .Q050546Nota46A14662somaSpecified = True
                    ' Five-character A06 keys have no year rule, but their zeros are dropped by
                    ' the zero filter.
                    Case "A0601"
                        .Q06A0601 = Valor
                        .Q06A0601Specified = True
                    Case "A0602"
                        ' No note range tested above contains A06 keys, since they sort between
                        ' "A05983" and "A14291". Writing them therefore never raises an indicator.
                        ' A negative amount is written as given.
                        .Q06A0602 = Valor
                        .Q06A0602Specified = True
                    Case "A0603"
                        .Q06A0603 = Valor
                        .Q06A0603Specified = True
                    Case "A0604"
                        .Q06A0604 = Valor
                        .Q06A0604Specified = True
                    Case "A0605"
                        .Q06A0605 = Valor
                        .Q06A0605Specified = True
                    Case "A0606"
                        .Q06A0606 = Valor
                        .Q06A0606Specified = True
                    Case "A0607"
                        .Q06A0607 = Valor
                        .Q06A0607Specified = True
                    Case "A0608"
                        .Q06A0608 = Valor
                        .Q06A0608Specified = True
                    Case "A0609"
                        .Q06A0609 = Valor
                        .Q06A0609Specified = True
                    Case "A0610"
                        .Q06A0610 = Valor
                        .Q06A0610Specified = True
                    Case "A0611"
                        .Q06A0611 = Valor
                        .Q06A0611Specified = True
                    Case "A0612"
                        .Q06A0612 = Valor
                        .Q06A0612Specified = True
                    Case "A0613"
                        .Q06A0613 = Valor
                        .Q06A0613Specified = True
                    Case "A0614"
                        .Q06A0614 = Valor
                        .Q06A0614Specified = True
                    Case "A0615"
                        .Q06A0615 = Valor
                        .Q06A0615Specified = True
                    Case "A0616"
                        .Q06A0616 = Valor
                        .Q06A0616Specified = True
                    Case "A0617"
                        ' Every A06 key is five characters long, and the only five-character year
                        ' rule lists A0148 to A0152, so the year filter never drops an A06 key.
                        ' Trace for "A0617" with 250: no year drop, a nonzero amount, no note
                        ' range, and Q06A0617 is written with its Specified partner.
                        .Q06A0617 = Valor
                        .Q06A0617Specified = True
                    Case "A0618"
                        .Q06A0618 = Valor
                        .Q06A0618Specified = True
                    Case "A0619"
                        .Q06A0619 = Valor
                        .Q06A0619Specified = True
                    Case "A0620"
                        .Q06A0620 = Valor
                        .Q06A0620Specified = True
                    Case "A0621"
                        .Q06A0621 = Valor
                        .Q06A0621Specified = True
                    Case "A0622"
                        .Q06A0622 = Valor
                        .Q06A0622Specified = True
                    Case "A0623"
                        .Q06A0623 = Valor
                        .Q06A0623Specified = True
                    Case "A0624"
                        .Q06A0624 = Valor
                        .Q06A0624Specified = True
                    Case "A0625"
                        .Q06A0625 = Valor
                        .Q06A0625Specified = True
                    Case "A0626"
                        .Q06A0626 = Valor
                        .Q06A0626Specified = True
                    Case "A0627"
                        .Q06A0627 = Valor
                        .Q06A0627Specified = True
                    Case "A0628"
                        .Q06A0628 = Valor
                        .Q06A0628Specified = True
                    Case "A0629"
                        .Q06A0629 = Valor
                        .Q06A0629Specified = True
                    Case "A0630"
                        .Q06A0630 = Valor
                        .Q06A0630Specified = True
                    Case "A0631"
                        .Q06A0631 = Valor
                        .Q06A0631Specified = True
                    Case "A0632"
                        .Q06A0632 = Valor
                        .Q06A0632Specified = True
                    Case "A0633"
                        .Q06A0633 = Valor
                        .Q06A0633Specified = True
                    Case "A0634"
                        .Q06A0634 = Valor
                        .Q06A0634Specified = True
                    Case "A0635"
                        .Q06A0635 = Valor
                        .Q06A0635Specified = True
                    Case "A0636"
                        .Q06A0636 = Valor
                        .Q06A0636Specified = True
                    Case "A0637"
                        .Q06A0637 = Valor
                        .Q06A0637Specified = True
                    Case "A0638"
                        .Q06A0638 = Valor
                        .Q06A0638Specified = True
                    Case "A0639"
                        .Q06A0639 = Valor
                        .Q06A0639Specified = True
                    Case "A0640"
                        .Q06A0640 = Valor
                        .Q06A0640Specified = True
                    Case "A0641"
                        .Q06A0641 = Valor
                        .Q06A0641Specified = True
                    Case "A0642"
                        .Q06A0642 = Valor
                        .Q06A0642Specified = True
                    Case "A0643"
                        .Q06A0643 = Valor
                        .Q06A0643Specified = True
                    Case "A0644"
                        .Q06A0644 = Valor
                        .Q06A0644Specified = True
                    Case "A0645"
                        .Q06A0645 = Valor
                        .Q06A0645Specified = True
                    Case "A0646"
                        .Q06A0646 = Valor
                        .Q06A0646Specified = True
                    Case "A0647"
                        .Q06A0647 = Valor
                        .Q06A0647Specified = True
                    Case "A0648"
                        .Q06A0648 = Valor
                        .Q06A0648Specified = True
                    Case "A0649"
                        .Q06A0649 = Valor
                        .Q06A0649Specified = True
                    Case "A0650"
                        .Q06A0650 = Valor
                        .Q06A0650Specified = True
                    Case "A0651"
                        .Q06A0651 = Valor
                        .Q06A0651Specified = True
                    Case "A0652"
                        .Q06A0652 = Valor
                        .Q06A0652Specified = True
                    Case "A0653"
                        .Q06A0653 = Valor
                        .Q06A0653Specified = True
                    Case "A0654"
                        .Q06A0654 = Valor
                        .Q06A0654Specified = True
                    Case "A0655"
                        .Q06A0655 = Valor
                        .Q06A0655Specified = True
                    Case "A0656"
                        .Q06A0656 = Valor
                        .Q06A0656Specified = True
                    Case "A0657"
                        .Q06A0657 = Valor
                        .Q06A0657Specified = True
                    Case "A0658"
                        .Q06A0658 = Valor
                        .Q06A0658Specified = True
                    Case "A0659"
                        .Q06A0659 = Valor
                        .Q06A0659Specified = True
                    Case "A0660"
                        .Q06A0660 = Valor
                        .Q06A0660Specified = True
                    Case "A0661"
                        .Q06A0661 = Valor
                        .Q06A0661Specified = True
                    Case "A0662"
                        .Q06A0662 = Valor
                        .Q06A0662Specified = True
                    Case "A0663"
                        .Q06A0663 = Valor
                        .Q06A0663Specified = True
                    Case "A0664"
                        .Q06A0664 = Valor
                        .Q06A0664Specified = True
                    Case "A0665"
                        .Q06A0665 = Valor
                        .Q06A0665Specified = True
                    Case "A0666"
                        .Q06A0666 = Valor
                        .Q06A0666Specified = True
                    Case "A0667"
                        ' A0667 is the last A06 key with a Case. An A06 key outside A0601 to A0667
                        ' matches no Case and leaves m_AnexoA unchanged, and a zero for it would
                        ' already have stopped in the zero filter.
                        .Q06A0667 = Valor
                        .Q06A0667Specified = True
                    ' Zeros from here to A14929 are kept, because "A1467" to "A1492" is exempt in
                    ' the zero filter.
                    Case "A14671"
                        .Q050510Nota10A14671 = Valor
                        .Q050510Nota10A14671Specified = True
                    ' Column-2 codes from A14672 to A14792 are written only when Q01ano is not
                    ' above 2006; their four-character prefix is not A148 or A149.
                    Case "A14672"
                        .Q050510Nota10A14672 = Valor
                        .Q050510Nota10A14672Specified = True
                    Case "A14673"
                        ' Columns 3 to 8 of rows A1467 to A1480 have no year rule, since for A14
                        ' codes the year filter tests only suffix "2". Trace for "A14673" with 0:
                        ' row "A1467" lies inside A1467 to A1492, so the zero is kept. The note 10
                        ' flag needs a positive amount, and Q050510Nota10A14673 is written as 0.
                        .Q050510Nota10A14673 = Valor
                        .Q050510Nota10A14673Specified = True
                    Case "A14674"
                        .Q050510Nota10A14674 = Valor
                        .Q050510Nota10A14674Specified = True
                    Case "A14675"
                        .Q050510Nota10A14675 = Valor
                        .Q050510Nota10A14675Specified = True
                    Case "A14676"
                        .Q050510Nota10A14676 = Valor
                        .Q050510Nota10A14676Specified = True
                    Case "A14677"
                        .Q050510Nota10A14677 = Valor
                        .Q050510Nota10A14677Specified = True
                    Case "A14678"
                        .Q050510Nota10A14678 = Valor
                        .Q050510Nota10A14678Specified = True
                    Case "A14679"
                        ' Column 9 of each row from A1467 to A1492 is written to a soma member.
                        ' Its suffix "9" is never tested by the year filter, so this total is
                        ' written in every year, zeros included.
                        .Q050510Nota10A14679soma = Valor
                        .Q050510Nota10A14679somaSpecified = True
                    Case "A14681"
                        ' Rows A1468 to A1479 repeat the layout of A1467: eight plain columns and
                        ' a column-9 total. A positive amount in any of them raises the note 10
                        ' indicator before the member is written.
                        .Q050510Nota10A14681 = Valor
                        .Q050510Nota10A14681Specified = True
                    Case "A14682"
                        .Q050510Nota10A14682 = Valor
                        .Q050510Nota10A14682Specified = True
                    Case "A14683"
                        .Q050510Nota10A14683 = Valor
                        .Q050510Nota10A14683Specified = True
                    Case "A14684"
                        .Q050510Nota10A14684 = Valor
                        .Q050510Nota10A14684Specified = True
                    Case "A14685"
                        .Q050510Nota10A14685 = Valor
                        .Q050510Nota10A14685Specified = True
                    Case "A14686"
                        .Q050510Nota10A14686 = Valor
                        .Q050510Nota10A14686Specified = True
                    Case "A14687"
                        .Q050510Nota10A14687 = Valor
                        .Q050510Nota10A14687Specified = True
                    Case "A14688"
                        .Q050510Nota10A14688 = Valor
                        .Q050510Nota10A14688Specified = True
                    Case "A14689"
                        .Q050510Nota10A14689soma = Valor
                        .Q050510Nota10A14689somaSpecified = True
                    Case "A14691"
                        .Q050510Nota10A14691 = Valor
                        .Q050510Nota10A14691Specified = True
                    Case "A14692"
                        .Q050510Nota10A14692 = Valor
                        .Q050510Nota10A14692Specified = True
                    Case "A14693"
                        .Q050510Nota10A14693 = Valor
                        .Q050510Nota10A14693Specified = True
                    Case "A14694"
                        .Q050510Nota10A14694 = Valor
                        .Q050510Nota10A14694Specified = True
                    Case "A14695"
                        .Q050510Nota10A14695 = Valor
                        .Q050510Nota10A14695Specified = True
                    Case "A14696"
                        .Q050510Nota10A14696 = Valor
                        .Q050510Nota10A14696Specified = True
                    Case "A14697"
                        .Q050510Nota10A14697 = Valor
                        .Q050510Nota10A14697Specified = True
                    Case "A14698"
                        .Q050510Nota10A14698 = Valor
                        .Q050510Nota10A14698Specified = True
                    Case "A14699"
                        .Q050510Nota10A14699soma = Valor
                        .Q050510Nota10A14699somaSpecified = True
                    Case "A14701"
                        .Q050510Nota10A14701 = Valor
                        .Q050510Nota10A14701Specified = True
                    Case "A14702"
                        .Q050510Nota10A14702 = Valor
                        .Q050510Nota10A14702Specified = True
                    Case "A14703"
                        .Q050510Nota10A14703 = Valor
                        .Q050510Nota10A14703Specified = True
                    Case "A14704"
                        .Q050510Nota10A14704 = Valor
                        .Q050510Nota10A14704Specified = True
                    Case "A14705"
                        .Q050510Nota10A14705 = Valor
                        .Q050510Nota10A14705Specified = True
                    Case "A14706"
                        .Q050510Nota10A14706 = Valor
                        .Q050510Nota10A14706Specified = True
                    Case "A14707"
                        .Q050510Nota10A14707 = Valor
                        .Q050510Nota10A14707Specified = True
                    Case "A14708"
                        .Q050510Nota10A14708 = Valor
                        .Q050510Nota10A14708Specified = True
                    Case "A14709"
                        .Q050510Nota10A14709soma = Valor
                        .Q050510Nota10A14709somaSpecified = True
                    Case "A14711"
                        .Q050510Nota10A14711 = Valor
                        .Q050510Nota10A14711Specified = True
                    Case "A14712"
                        .Q050510Nota10A14712 = Valor
                        .Q050510Nota10A14712Specified = True
                    Case "A14713"
                        .Q050510Nota10A14713 = Valor
                        .Q050510Nota10A14713Specified = True
                    Case "A14714"
                        .Q050510Nota10A14714 = Valor
                        .Q050510Nota10A14714Specified = True
                    Case "A14715"
                        .Q050510Nota10A14715 = Valor
                        .Q050510Nota10A14715Specified = True
                    Case "A14716"
                        .Q050510Nota10A14716 = Valor
                        .Q050510Nota10A14716Specified = True
                    Case "A14717"
                        .Q050510Nota10A14717 = Valor
                        .Q050510Nota10A14717Specified = True
                    Case "A14718"
                        .Q050510Nota10A14718 = Valor
                        .Q050510Nota10A14718Specified = True
                    Case "A14719"
                        .Q050510Nota10A14719soma = Valor
                        .Q050510Nota10A14719somaSpecified = True
                    Case "A14721"
                        .Q050510Nota10A14721 = Valor
                        .Q050510Nota10A14721Specified = True
                    Case "A14722"
                        .Q050510Nota10A14722 = Valor
                        .Q050510Nota10A14722Specified = True
                    Case "A14723"
                        .Q050510Nota10A14723 = Valor
                        .Q050510Nota10A14723Specified = True
                    Case "A14724"
                        .Q050510Nota10A14724 = Valor
                        .Q050510Nota10A14724Specified = True
                    Case "A14725"
                        .Q050510Nota10A14725 = Valor
                        .Q050510Nota10A14725Specified = True
                    Case "A14726"
                        .Q050510Nota10A14726 = Valor
                        .Q050510Nota10A14726Specified = True
                    Case "A14727"
                        .Q050510Nota10A14727 = Valor
                        .Q050510Nota10A14727Specified = True
                    Case "A14728"
                        .Q050510Nota10A14728 = Valor
                        .Q050510Nota10A14728Specified = True
                    Case "A14729"
                        .Q050510Nota10A14729soma = Valor
                        .Q050510Nota10A14729somaSpecified = True
                    Case "A14731"
                        .Q050510Nota10A14731 = Valor
                        .Q050510Nota10A14731Specified = True
                    Case "A14732"
                        .Q050510Nota10A14732 = Valor
                        .Q050510Nota10A14732Specified = True
                    Case "A14733"
                        .Q050510Nota10A14733 = Valor
                        .Q050510Nota10A14733Specified = True
                    Case "A14734"
                        .Q050510Nota10A14734 = Valor
                        .Q050510Nota10A14734Specified = True
                    Case "A14735"
                        .Q050510Nota10A14735 = Valor
                        .Q050510Nota10A14735Specified = True
                    Case "A14736"
                        .Q050510Nota10A14736 = Valor
                        .Q050510Nota10A14736Specified = True
                    Case "A14737"
                        .Q050510Nota10A14737 = Valor
                        .Q050510Nota10A14737Specified = True
                    Case "A14738"
                        .Q050510Nota10A14738 = Valor
                        .Q050510Nota10A14738Specified = True
                    Case "A14739"
                        .Q050510Nota10A14739soma = Valor
                        .Q050510Nota10A14739somaSpecified = True
                    Case "A14741"
                        .Q050510Nota10A14741 = Valor
                        .Q050510Nota10A14741Specified = True
                    Case "A14742"
                        .Q050510Nota10A14742 = Valor
                        .Q050510Nota10A14742Specified = True
                    Case "A14743"
                        .Q050510Nota10A14743 = Valor
                        .Q050510Nota10A14743Specified = True
                    Case "A14744"
                        .Q050510Nota10A14744 = Valor
                        .Q050510Nota10A14744Specified = True
                    Case "A14745"
                        .Q050510Nota10A14745 = Valor
                        .Q050510Nota10A14745Specified = True
                    Case "A14746"
                        .Q050510Nota10A14746 = Valor
                        .Q050510Nota10A14746Specified = True
                    Case "A14747"
                        .Q050510Nota10A14747 = Valor
                        .Q050510Nota10A14747Specified = True
                    Case "A14748"
                        .Q050510Nota10A14748 = Valor
                        .Q050510Nota10A14748Specified = True
                    Case "A14749"
                        .Q050510Nota10A14749soma = Valor
                        .Q050510Nota10A14749somaSpecified = True
                    Case "A14751"
                        .Q050510Nota10A14751 = Valor
                        .Q050510Nota10A14751Specified = True
                    Case "A14752"
                        .Q050510Nota10A14752 = Valor
                        .Q050510Nota10A14752Specified = True
                    Case "A14753"
                        .Q050510Nota10A14753 = Valor
                        .Q050510Nota10A14753Specified = True
                    Case "A14754"
                        .Q050510Nota10A14754 = Valor
                        .Q050510Nota10A14754Specified = True
                    Case "A14755"
                        ' Trace for "A14755" with -30: suffix "5" has no year rule, and the amount
                        ' is nonzero. The key is in the note 10 range, but the amount is negative,
                        ' so the flag is untouched and the member is written as -30.
                        .Q050510Nota10A14755 = Valor
                        .Q050510Nota10A14755Specified = True
                    Case "A14756"
                        .Q050510Nota10A14756 = Valor
                        .Q050510Nota10A14756Specified = True
                    Case "A14757"
                        .Q050510Nota10A14757 = Valor
                        .Q050510Nota10A14757Specified = True
                    Case "A14758"
                        .Q050510Nota10A14758 = Valor
                        .Q050510Nota10A14758Specified = True
                    Case "A14759"
                        .Q050510Nota10A14759soma = Valor
                        .Q050510Nota10A14759somaSpecified = True
                    Case "A14761"
                        .Q050510Nota10A14761 = Valor
                        .Q050510Nota10A14761Specified = True
                    Case "A14762"
                        .Q050510Nota10A14762 = Valor
                        .Q050510Nota10A14762Specified = True
                    Case "A14763"
                        .Q050510Nota10A14763 = Valor
                        .Q050510Nota10A14763Specified = True
                    Case "A14764"
                        .Q050510Nota10A14764 = Valor
                        .Q050510Nota10A14764Specified = True
                    Case "A14765"
                        .Q050510Nota10A14765 = Valor
                        .Q050510Nota10A14765Specified = True
                    Case "A14766"
                        .Q050510Nota10A14766 = Valor
                        .Q050510Nota10A14766Specified = True
                    Case "A14767"
                        .Q050510Nota10A14767 = Valor
                        .Q050510Nota10A14767Specified = True
                    Case "A14768"
                        .Q050510Nota10A14768 = Valor
                        .Q050510Nota10A14768Specified = True
                    Case "A14769"
                        .Q050510Nota10A14769soma = Valor
                        .Q050510Nota10A14769somaSpecified = True
                    Case "A14771"
                        .Q050510Nota10A14771 = Valor
                        .Q050510Nota10A14771Specified = True
                    Case "A14772"
                        .Q050510Nota10A14772 = Valor
                        .Q050510Nota10A14772Specified = True
                    Case "A14773"
                        .Q050510Nota10A14773 = Valor
                        .Q050510Nota10A14773Specified = True
                    Case "A14774"
                        .Q050510Nota10A14774 = Valor
                        .Q050510Nota10A14774Specified = True
                    Case "A14775"
                        .Q050510Nota10A14775 = Valor
                        .Q050510Nota10A14775Specified = True
                    Case "A14776"
                        .Q050510Nota10A14776 = Valor
                        .Q050510Nota10A14776Specified = True
                    Case "A14777"
                        .Q050510Nota10A14777 = Valor
                        .Q050510Nota10A14777Specified = True
                    Case "A14778"
                        .Q050510Nota10A14778 = Valor
                        .Q050510Nota10A14778Specified = True
                    Case "A14779"
                        .Q050510Nota10A14779soma = Valor
                        .Q050510Nota10A14779somaSpecified = True
                    Case "A14781"
                        .Q050510Nota10A14781 = Valor
                        .Q050510Nota10A14781Specified = True
                    Case "A14782"
                        .Q050510Nota10A14782 = Valor
                        .Q050510Nota10A14782Specified = True
                    Case "A14783"
                        .Q050510Nota10A14783 = Valor
                        .Q050510Nota10A14783Specified = True
                    Case "A14784"
                        .Q050510Nota10A14784 = Valor
                        .Q050510Nota10A14784Specified = True
                    Case "A14785"
                        .Q050510Nota10A14785 = Valor
                        .Q050510Nota10A14785Specified = True
                    Case "A14786"
                        .Q050510Nota10A14786 = Valor
                        .Q050510Nota10A14786Specified = True
                    Case "A14787"
                        .Q050510Nota10A14787 = Valor
                        .Q050510Nota10A14787Specified = True
                    Case "A14788"
                        .Q050510Nota10A14788 = Valor
                        .Q050510Nota10A14788Specified = True
                    Case "A14789"
                        .Q050510Nota10A14789soma = Valor
                        .Q050510Nota10A14789somaSpecified = True
                    Case "A14791"
                        .Q050510Nota10A14791 = Valor
                        .Q050510Nota10A14791Specified = True
                    Case "A14792"
                        .Q050510Nota10A14792 = Valor
                        ' This is the last column-2 key of note 10 that the year filter drops
                        ' after 2006, because its first four characters are "A147". From row A1480
                        ' on, the first four characters are "A148" or "A149", and the exemption
                        ' applies.
                        .Q050510Nota10A14792Specified = True
                    Case "A14793"
                        .Q050510Nota10A14793 = Valor
                        .Q050510Nota10A14793Specified = True
                    Case "A14794"
                        .Q050510Nota10A14794 = Valor
                        .Q050510Nota10A14794Specified = True
                    Case "A14795"
                        .Q050510Nota10A14795 = Valor
                        .Q050510Nota10A14795Specified = True
                    Case "A14796"
                        .Q050510Nota10A14796 = Valor
                        .Q050510Nota10A14796Specified = True
                    Case "A14797"
                        .Q050510Nota10A14797 = Valor
                        .Q050510Nota10A14797Specified = True
                    Case "A14798"
                        .Q050510Nota10A14798 = Valor
                        .Q050510Nota10A14798Specified = True
                    Case "A14799"
                        .Q050510Nota10A14799soma = Valor
                        .Q050510Nota10A14799somaSpecified = True
                    Case "A14801"
                        ' Row A1480 is the first in note 10 whose first four characters match
                        ' "A148". So all nine of its columns are written in every year. Zeros are
                        ' kept here too, because "A1480" lies in A1467 to A1492.
                        .Q050510Nota10A14801 = Valor
                        .Q050510Nota10A14801Specified = True
                    ' From here through A14992, column-2 codes are written in every year, because
                    ' the A148 and A149 prefixes are exempt from the year rule.
                    Case "A14802"
                        .Q050510Nota10A14802 = Valor
                        .Q050510Nota10A14802Specified = True
                    Case "A14803"
                        .Q050510Nota10A14803 = Valor
                        .Q050510Nota10A14803Specified = True
                    Case "A14804"
                        .Q050510Nota10A14804 = Valor
                        .Q050510Nota10A14804Specified = True
                    Case "A14805"
                        .Q050510Nota10A14805 = Valor
                        .Q050510Nota10A14805Specified = True
                    Case "A14806"
                        .Q050510Nota10A14806 = Valor
                        .Q050510Nota10A14806Specified = True
                    Case "A14807"
                        .Q050510Nota10A14807 = Valor
                        .Q050510Nota10A14807Specified = True
                    Case "A14808"
                        .Q050510Nota10A14808 = Valor
                        .Q050510Nota10A14808Specified = True
                    Case "A14809"
                        .Q050510Nota10A14809soma = Valor
                        .Q050510Nota10A14809somaSpecified = True
                    Case "A14811"
                        .Q050510Nota10A14811 = Valor
                        .Q050510Nota10A14811Specified = True
                    Case "A14812"
                        ' Trace for "A14812" with 60 in 2009: prefixo3 is "A14" and the suffix is
                        ' "2", but prefixo4 is "A148", so the year filter keeps it. The amount is
                        ' nonzero, and the key lies inside A14671 to A14929, so the note 10
                        ' indicator is raised and this member is written.
                        .Q050510Nota10A14812 = Valor
                        .Q050510Nota10A14812Specified = True
                    Case "A14813"
                        .Q050510Nota10A14813 = Valor
                        .Q050510Nota10A14813Specified = True
                    Case "A14814"
                        .Q050510Nota10A14814 = Valor
                        .Q050510Nota10A14814Specified = True
                    Case "A14815"
                        .Q050510Nota10A14815 = Valor
                        .Q050510Nota10A14815Specified = True
                    Case "A14816"
                        .Q050510Nota10A14816 = Valor
                        .Q050510Nota10A14816Specified = True
                    Case "A14817"
                        .Q050510Nota10A14817 = Valor
                        .Q050510Nota10A14817Specified = True
                    Case "A14818"
                        .Q050510Nota10A14818 = Valor
                        .Q050510Nota10A14818Specified = True
                    Case "A14819"
                        .Q050510Nota10A14819soma = Valor
                        .Q050510Nota10A14819somaSpecified = True
                    Case "A14821"
                        .Q050510Nota10A14821 = Valor
                        .Q050510Nota10A14821Specified = True
                    Case "A14822"
                        .Q050510Nota10A14822 = Valor
                        .Q050510Nota10A14822Specified = True
                    Case "A14823"
                        .Q050510Nota10A14823 = Valor
                        .Q050510Nota10A14823Specified = True
                    Case "A14824"
                        .Q050510Nota10A14824 = Valor
                        .Q050510Nota10A14824Specified = True
                    Case "A14825"
                        .Q050510Nota10A14825 = Valor
                        .Q050510Nota10A14825Specified = True
                    Case "A14826"
                        .Q050510Nota10A14826 = Valor
                        .Q050510Nota10A14826Specified = True
                    Case "A14827"
                        .Q050510Nota10A14827 = Valor
                        .Q050510Nota10A14827Specified = True
                    Case "A14828"
                        .Q050510Nota10A14828 = Valor
                        .Q050510Nota10A14828Specified = True
                    Case "A14829"
                        .Q050510Nota10A14829soma = Valor
                        .Q050510Nota10A14829somaSpecified = True
                    Case "A14831"
                        .Q050510Nota10A14831 = Valor
                        .Q050510Nota10A14831Specified = True
                    Case "A14832"
                        .Q050510Nota10A14832 = Valor
                        .Q050510Nota10A14832Specified = True
                    Case "A14833"
                        .Q050510Nota10A14833 = Valor
                        .Q050510Nota10A14833Specified = True
                    Case "A14834"
                        .Q050510Nota10A14834 = Valor
                        .Q050510Nota10A14834Specified = True
                    Case "A14835"
                        .Q050510Nota10A14835 = Valor
                        .Q050510Nota10A14835Specified = True
                    Case "A14836"
                        .Q050510Nota10A14836 = Valor
                        .Q050510Nota10A14836Specified = True
                    Case "A14837"
                        .Q050510Nota10A14837 = Valor
                        .Q050510Nota10A14837Specified = True
                    Case "A14838"
                        .Q050510Nota10A14838 = Valor
                        .Q050510Nota10A14838Specified = True
                    Case "A14839"
                        .Q050510Nota10A14839soma = Valor
                        .Q050510Nota10A14839somaSpecified = True
                    Case "A14841"
                        .Q050510Nota10A14841 = Valor
                        .Q050510Nota10A14841Specified = True
                    Case "A14842"
                        .Q050510Nota10A14842 = Valor
                        .Q050510Nota10A14842Specified = True
                    Case "A14843"
                        .Q050510Nota10A14843 = Valor
                        .Q050510Nota10A14843Specified = True
                    Case "A14844"
                        .Q050510Nota10A14844 = Valor
                        .Q050510Nota10A14844Specified = True
                    Case "A14845"
                        .Q050510Nota10A14845 = Valor
                        .Q050510Nota10A14845Specified = True
                    Case "A14846"
                        .Q050510Nota10A14846 = Valor
                        .Q050510Nota10A14846Specified = True
                    Case "A14847"
                        .Q050510Nota10A14847 = Valor
                        .Q050510Nota10A14847Specified = True
                    Case "A14848"
                        .Q050510Nota10A14848 = Valor
                        .Q050510Nota10A14848Specified = True
                    Case "A14849"
                        .Q050510Nota10A14849soma = Valor
                        .Q050510Nota10A14849somaSpecified = True
                    Case "A14851"
                        .Q050510Nota10A14851 = Valor
                        .Q050510Nota10A14851Specified = True
                    Case "A14852"
                        .Q050510Nota10A14852 = Valor
                        .Q050510Nota10A14852Specified = True
                    Case "A14853"
                        .Q050510Nota10A14853 = Valor
                        .Q050510Nota10A14853Specified = True
                    Case "A14854"
                        .Q050510Nota10A14854 = Valor
                        .Q050510Nota10A14854Specified = True
                    Case "A14855"
                        .Q050510Nota10A14855 = Valor
                        .Q050510Nota10A14855Specified = True
                    Case "A14856"
                        .Q050510Nota10A14856 = Valor
                        .Q050510Nota10A14856Specified = True
                    Case "A14857"
                        .Q050510Nota10A14857 = Valor
                        .Q050510Nota10A14857Specified = True
                    Case "A14858"
                        .Q050510Nota10A14858 = Valor
                        .Q050510Nota10A14858Specified = True
                    Case "A14859"
                        .Q050510Nota10A14859soma = Valor
                        .Q050510Nota10A14859somaSpecified = True
                    Case "A14861"
                        .Q050510Nota10A14861 = Valor
                        .Q050510Nota10A14861Specified = True
                    Case "A14862"
                        .Q050510Nota10A14862 = Valor
                        .Q050510Nota10A14862Specified = True
                    Case "A14863"
                        .Q050510Nota10A14863 = Valor
                        .Q050510Nota10A14863Specified = True
                    Case "A14864"
                        .Q050510Nota10A14864 = Valor
                        .Q050510Nota10A14864Specified = True
                    Case "A14865"
                        .Q050510Nota10A14865 = Valor
                        .Q050510Nota10A14865Specified = True
                    Case "A14866"
                        .Q050510Nota10A14866 = Valor
                        .Q050510Nota10A14866Specified = True
                    Case "A14867"
                        .Q050510Nota10A14867 = Valor
                        .Q050510Nota10A14867Specified = True
                    Case "A14868"
                        .Q050510Nota10A14868 = Valor
                        .Q050510Nota10A14868Specified = True
                    Case "A14869"
                        .Q050510Nota10A14869soma = Valor
                        .Q050510Nota10A14869somaSpecified = True
                    Case "A14871"
                        .Q050510Nota10A14871 = Valor
                        .Q050510Nota10A14871Specified = True
                    Case "A14872"
                        .Q050510Nota10A14872 = Valor
                        .Q050510Nota10A14872Specified = True
                    Case "A14873"
                        .Q050510Nota10A14873 = Valor
                        .Q050510Nota10A14873Specified = True
                    Case "A14874"
                        .Q050510Nota10A14874 = Valor
                        .Q050510Nota10A14874Specified = True
                    Case "A14875"
                        .Q050510Nota10A14875 = Valor
                        .Q050510Nota10A14875Specified = True
                    Case "A14876"
                        .Q050510Nota10A14876 = Valor
                        .Q050510Nota10A14876Specified = True
                    Case "A14877"
                        .Q050510Nota10A14877 = Valor
                        .Q050510Nota10A14877Specified = True
                    Case "A14878"
                        .Q050510Nota10A14878 = Valor
                        .Q050510Nota10A14878Specified = True
                    Case "A14879"
                        .Q050510Nota10A14879soma = Valor
                        .Q050510Nota10A14879somaSpecified = True
                    Case "A14881"
                        .Q050510Nota10A14881 = Valor
                        .Q050510Nota10A14881Specified = True
                    Case "A14882"
                        .Q050510Nota10A14882 = Valor
                        .Q050510Nota10A14882Specified = True
                    Case "A14883"
                        .Q050510Nota10A14883 = Valor
                        .Q050510Nota10A14883Specified = True
                    Case "A14884"
                        .Q050510Nota10A14884 = Valor
                        .Q050510Nota10A14884Specified = True
                    Case "A14885"
                        .Q050510Nota10A14885 = Valor
                        .Q050510Nota10A14885Specified = True
                    Case "A14886"
                        .Q050510Nota10A14886 = Valor
                        .Q050510Nota10A14886Specified = True
                    Case "A14887"
                        .Q050510Nota10A14887 = Valor
                        .Q050510Nota10A14887Specified = True
                    Case "A14888"
                        .Q050510Nota10A14888 = Valor
                        .Q050510Nota10A14888Specified = True
                    Case "A14889"
                        .Q050510Nota10A14889soma = Valor
                        .Q050510Nota10A14889somaSpecified = True
                    Case "A14891"
                        .Q050510Nota10A14891 = Valor
                        .Q050510Nota10A14891Specified = True
                    Case "A14892"
                        .Q050510Nota10A14892 = Valor
                        .Q050510Nota10A14892Specified = True
                    Case "A14893"
                        .Q050510Nota10A14893 = Valor
                        .Q050510Nota10A14893Specified = True
                    Case "A14894"
                        .Q050510Nota10A14894 = Valor
                        .Q050510Nota10A14894Specified = True
                    Case "A14895"
                        .Q050510Nota10A14895 = Valor
                        .Q050510Nota10A14895Specified = True
                    Case "A14896"
                        .Q050510Nota10A14896 = Valor
                        .Q050510Nota10A14896Specified = True
                    Case "A14897"
                        .Q050510Nota10A14897 = Valor
                        .Q050510Nota10A14897Specified = True
                    Case "A14898"
                        .Q050510Nota10A14898 = Valor
                        .Q050510Nota10A14898Specified = True
                    Case "A14899"
                        .Q050510Nota10A14899soma = Valor
                        .Q050510Nota10A14899somaSpecified = True
                    Case "A14901"
                        ' Row A1490 moves the exemption to the "A149" prefix, with the same
                        ' effect: column 2 is written in every year. Rows A1490 to A1492 still
                        ' keep zeros and can raise the note 10 indicator.
                        .Q050510Nota10A14901 = Valor
                        .Q050510Nota10A14901Specified = True
                    Case "A14902"
                        .Q050510Nota10A14902 = Valor
                        .Q050510Nota10A14902Specified = True
                    Case "A14903"
                        .Q050510Nota10A14903 = Valor
                        .Q050510Nota10A14903Specified = True
                    Case "A14904"
                        .Q050510Nota10A14904 = Valor
                        .Q050510Nota10A14904Specified = True
                    Case "A14905"
                        .Q050510Nota10A14905 = Valor
                        .Q050510Nota10A14905Specified = True
                    Case "A14906"
                        .Q050510Nota10A14906 = Valor
                        .Q050510Nota10A14906Specified = True
                    Case "A14907"
                        .Q050510Nota10A14907 = Valor
                        .Q050510Nota10A14907Specified = True
                    Case "A14908"
                        .Q050510Nota10A14908 = Valor
                        .Q050510Nota10A14908Specified = True
                    Case "A14909"
                        .Q050510Nota10A14909soma = Valor
                        .Q050510Nota10A14909somaSpecified = True
                    Case "A14911"
                        .Q050510Nota10A14911 = Valor
                        .Q050510Nota10A14911Specified = True
                    Case "A14912"
                        .Q050510Nota10A14912 = Valor
                        .Q050510Nota10A14912Specified = True
                    Case "A14913"
                        .Q050510Nota10A14913 = Valor
                        .Q050510Nota10A14913Specified = True
                    Case "A14914"
                        .Q050510Nota10A14914 = Valor
                        .Q050510Nota10A14914Specified = True
                    Case "A14915"
                        .Q050510Nota10A14915 = Valor
                        .Q050510Nota10A14915Specified = True
                    Case "A14916"
                        .Q050510Nota10A14916 = Valor
                        .Q050510Nota10A14916Specified = True
                    Case "A14917"
                        .Q050510Nota10A14917 = Valor
                        .Q050510Nota10A14917Specified = True
                    Case "A14918"
                        .Q050510Nota10A14918 = Valor
                        .Q050510Nota10A14918Specified = True
                    Case "A14919"
                        .Q050510Nota10A14919soma = Valor
                        .Q050510Nota10A14919somaSpecified = True
                    Case "A14921"
                        .Q050510Nota10A14921 = Valor
                        .Q050510Nota10A14921Specified = True
                    Case "A14922"
                        .Q050510Nota10A14922 = Valor
                        .Q050510Nota10A14922Specified = True
                    Case "A14923"
                        .Q050510Nota10A14923 = Valor
                        .Q050510Nota10A14923Specified = True
                    Case "A14924"
                        .Q050510Nota10A14924 = Valor
                        .Q050510Nota10A14924Specified = True
                    Case "A14925"
                        .Q050510Nota10A14925 = Valor
                        .Q050510Nota10A14925Specified = True
                    Case "A14926"
                        .Q050510Nota10A14926 = Valor
                        .Q050510Nota10A14926Specified = True
                    Case "A14927"
                        .Q050510Nota10A14927 = Valor
                        .Q050510Nota10A14927Specified = True
                    Case "A14928"
                        .Q050510Nota10A14928 = Valor
                        .Q050510Nota10A14928Specified = True
                    Case "A14929"
                        ' This key is the inclusive end of both the note 10 flag range, "A14929",
                        ' and the rows that keep zeros, which end at "A1492". A positive "A14929"
                        ' raises the indicator, and a zero is written as 0. Neither holds for the
                        ' next key, A14931.
                        .Q050510Nota10A14929soma = Valor
                        .Q050510Nota10A14929somaSpecified = True
                    ' From here to A15054, zeros are dropped because "A1493" sorts above "A1492".
                    ' A positive amount here does not raise the note 10 indicator, whose range
                    ' stops at A14929.
                    Case "A14931"
                        .Q050510Nota10A14931 = Valor
                        .Q050510Nota10A14931Specified = True
                    Case "A14932"
                        ' Row A1493 has four columns, the fourth being a soma total. Column 2
                        ' here, "A14932", starts with "A149", so it escapes the year filter. A
                        ' zero is dropped, because "A1493" lies above "A1492".
                        .Q050510Nota10A14932 = Valor
                        .Q050510Nota10A14932Specified = True
                    Case "A14933"
                        .Q050510Nota10A14933 = Valor
                        .Q050510Nota10A14933Specified = True
                    Case "A14934"
                        ' The column-4 totals of rows A1493 to A1505 use soma members, but their
                        ' zeros are dropped like the other columns here. The year filter tests
                        ' suffix "4" only for A01 and A02 codes, so it never drops these totals.
                        .Q050510Nota10A14934soma = Valor
                        .Q050510Nota10A14934somaSpecified = True
                    Case "A14941"
                        .Q050510Nota10A14941 = Valor
                        .Q050510Nota10A14941Specified = True
                    Case "A14942"
                        .Q050510Nota10A14942 = Valor
                        .Q050510Nota10A14942Specified = True
                    Case "A14943"
                        .Q050510Nota10A14943 = Valor
                        .Q050510Nota10A14943Specified = True
                    Case "A14944"
                        .Q050510Nota10A14944soma = Valor
                        .Q050510Nota10A14944somaSpecified = True
                    Case "A14951"
                        .Q050510Nota10A14951 = Valor
                        .Q050510Nota10A14951Specified = True
                    Case "A14952"
                        .Q050510Nota10A14952 = Valor
                        .Q050510Nota10A14952Specified = True
                    Case "A14953"
                        .Q050510Nota10A14953 = Valor
                        .Q050510Nota10A14953Specified = True
                    Case "A14954"
                        .Q050510Nota10A14954soma = Valor
                        .Q050510Nota10A14954somaSpecified = True
                    Case "A14961"
                        .Q050510Nota10A14961 = Valor
                        .Q050510Nota10A14961Specified = True
                    Case "A14962"
                        .Q050510Nota10A14962 = Valor
                        .Q050510Nota10A14962Specified = True
                    Case "A14963"
                        .Q050510Nota10A14963 = Valor
                        .Q050510Nota10A14963Specified = True
                    Case "A14964"
                        .Q050510Nota10A14964soma = Valor
                        .Q050510Nota10A14964somaSpecified = True
                    Case "A14971"
                        .Q050510Nota10A14971 = Valor
                        .Q050510Nota10A14971Specified = True
                    Case "A14972"
                        .Q050510Nota10A14972 = Valor
                        .Q050510Nota10A14972Specified = True
                    Case "A14973"
                        .Q050510Nota10A14973 = Valor
                        .Q050510Nota10A14973Specified = True
                    Case "A14974"
                        .Q050510Nota10A14974soma = Valor
                        .Q050510Nota10A14974somaSpecified = True
                    Case "A14981"
                        .Q050510Nota10A14981 = Valor
                        .Q050510Nota10A14981Specified = True
                    Case "A14982"
                        .Q050510Nota10A14982 = Valor
                        .Q050510Nota10A14982Specified = True
                    Case "A14983"
                        .Q050510Nota10A14983 = Valor
                        .Q050510Nota10A14983Specified = True
                    Case "A14984"
                        .Q050510Nota10A14984soma = Valor
                        .Q050510Nota10A14984somaSpecified = True
                    Case "A14991"
                        .Q050510Nota10A14991 = Valor
                        .Q050510Nota10A14991Specified = True
                    Case "A14992"
                        .Q050510Nota10A14992 = Valor
                        ' A14992 is the last column-2 key with the "A149" prefix. From A1500 the
                        ' group changes to A15, which the year filter does not test at all.
                        .Q050510Nota10A14992Specified = True
                    Case "A14993"
                        .Q050510Nota10A14993 = Valor
                        .Q050510Nota10A14993Specified = True
                    Case "A14994"
                        .Q050510Nota10A14994soma = Valor
                        .Q050510Nota10A14994somaSpecified = True
                    ' These keys start with A15, not A14, so column-2 codes here are written in
                    ' every filing year.
                    Case "A15001"
                        .Q050510Nota10A15001 = Valor
                        .Q050510Nota10A15001Specified = True
                    Case "A15002"
                        ' Trace for "A15002" with 0: no year rule applies to A15 codes, and row
                        ' "A1500" is outside every zero exemption, so the method returns. With 120
                        ' it is written, and the note 10 indicator is not raised, since "A15002"
                        ' sorts above "A14929".
                        .Q050510Nota10A15002 = Valor
                        .Q050510Nota10A15002Specified = True
                    Case "A15003"
                        .Q050510Nota10A15003 = Valor
                        .Q050510Nota10A15003Specified = True
                    Case "A15004"
                        ' Rows A1500 to A1505 follow the A1493 layout: three plain columns, then a
                        ' soma total in column 4.
                        .Q050510Nota10A15004soma = Valor
                        .Q050510Nota10A15004somaSpecified = True
                    Case "A15011"
                        .Q050510Nota10A15011 = Valor
                        .Q050510Nota10A15011Specified = True
                    Case "A15012"
                        .Q050510Nota10A15012 = Valor
                        .Q050510Nota10A15012Specified = True
                    Case "A15013"
                        .Q050510Nota10A15013 = Valor
                        .Q050510Nota10A15013Specified = True
                    Case "A15014"
                        .Q050510Nota10A15014soma = Valor
                        .Q050510Nota10A15014somaSpecified = True
                    Case "A15021"
                        .Q050510Nota10A15021 = Valor
                        .Q050510Nota10A15021Specified = True
                    Case "A15022"
                        .Q050510Nota10A15022 = Valor
                        .Q050510Nota10A15022Specified = True
                    Case "A15023"
                        .Q050510Nota10A15023 = Valor
                        .Q050510Nota10A15023Specified = True
                    Case "A15024"
                        .Q050510Nota10A15024soma = Valor
                        .Q050510Nota10A15024somaSpecified = True
                    Case "A15031"
                        .Q050510Nota10A15031 = Valor
                        .Q050510Nota10A15031Specified = True
                    Case "A15032"
                        .Q050510Nota10A15032 = Valor
                        .Q050510Nota10A15032Specified = True
                    Case "A15033"
                        .Q050510Nota10A15033 = Valor
                        .Q050510Nota10A15033Specified = True
                    Case "A15034"
                        .Q050510Nota10A15034soma = Valor
                        .Q050510Nota10A15034somaSpecified = True
                    Case "A15041"
                        .Q050510Nota10A15041 = Valor
                        .Q050510Nota10A15041Specified = True
                    Case "A15042"
                        .Q050510Nota10A15042 = Valor
                        .Q050510Nota10A15042Specified = True
                    Case "A15043"
                        .Q050510Nota10A15043 = Valor
                        .Q050510Nota10A15043Specified = True
                    Case "A15044"
                        .Q050510Nota10A15044soma = Valor
                        .Q050510Nota10A15044somaSpecified = True
                    Case "A15051"
                        .Q050510Nota10A15051 = Valor
                        .Q050510Nota10A15051Specified = True
                    Case "A15052"
                        .Q050510Nota10A15052 = Valor
                        .Q050510Nota10A15052Specified = True
                    Case "A15053"
                        .Q050510Nota10A15053 = Valor
                        .Q050510Nota10A15053Specified = True
                    Case "A15054"
                        ' This is the last Case. A key that matches none of the Cases reaches End
                        ' Select with no write and leaves m_AnexoA as it was, apart from any note
                        ' flag raised above.
                        .Q050510Nota10A15054soma = Valor
                        .Q050510Nota10A15054somaSpecified = True
                End Select
            End With
        End If

        ' Every path returns False, and so does Exit Function, which leaves the default. Callers
        ' cannot tell a written member from a dropped key by the result.
        Return False

    End Function

End Class
