' Loads annexes O and P and the SNC form of annex A of an IES declaration from the IESDA and
' IESDA_V tables into m_IES, choosing the annex A layout by the declaration year. ProcessarIES
' drives the run: it raises OnBegin, calls EscolheAnexoA, GetDadosAnexoL, GetDadosAnexoO and
' GetDadosAnexoP in that order, stops at the first that returns False, and then raises OnStop. The
' loaders in this file raise OnExecute once per row read, set m_Activa to their result and leave a
' message in m_Mensagem on failure. Annex A amounts reach m_AnexoASNC through PutValorASNC, which
' finds the target member by reflection. PutTextoASNC fills the three m_ListaCAE slots, and
' PreencherQ0530 later copies the filled ones into the annex.
Imports System.Data
Imports System.Data.SqlClient

Imports IES.Cyraren.Rotinas.ModBase

Imports IES.Cyraren.Rotinas.Classes.ModEstruturas

Partial Public Class GetDadosIES

    ''' <summary>
    ''' Reads every IESDA_V row of annex O for m_CodIES and appends each one as a Q03 line holding
    ''' its field code and amount, then stores the total in Q03soma. CriarAnexoO runs only when the
    ''' first row arrives, so a declaration with no annex O rows leaves the annex untouched and
    ''' still returns True. The result is m_Activa, which is True only if the whole read finished.
    ''' </summary>
    Public Function GetDadosAnexoO() As Boolean
        Dim bPrimeiro As Boolean
        Dim cmd As SqlCommand
        Dim sCampo As String
        Dim sSql As String = "SELECT M.* FROM IESDA AS R  INNER JOIN IESDA_V AS M ON R.IdIES = M.IdIES  WHERE R.CodIES = @CodIES AND M.AnexoIES = 'O'"
        Dim nIndice As Integer
        Dim dr As SqlDataReader = Nothing
        cmd = m_Conn.CreateCommand()
        Dim nSoma As Decimal
        nSoma = 0
        bPrimeiro = True
        nIndice = -1
        Dim nValor As Decimal

        Try
            m_Activa = False
            With cmd
                .CommandType = CommandType.Text
                .CommandTimeout = m_TpConn
                .CommandText = sSql
                ' A null m_CodIES is sent as an empty string so the parameter always carries a
                ' value, because AddWithValue with Nothing would leave the parameter unsupplied.
                .Parameters.AddWithValue("@CodIES", If(m_CodIES, String.Empty))
                dr = .ExecuteReader()
            End With
            nIndice = -1
            While dr.Read()
                If bPrimeiro Then
                    CriarAnexoO()
                    bPrimeiro = False
                End If
                sCampo = "" & dr.GetString(dr.GetOrdinal("CampoIES"))
                nValor = ValSQL("" & dr.GetValue(dr.GetOrdinal("ValorIES")))
                ' The total adds the unrounded decimals, so it can differ from the sum of the
                ' rounded lines: amounts 0.5 and 0.5 give lines of 0 and 0 but a total of 1.
                nSoma = nSoma + nValor
                nIndice = nIndice + 1
                ' Grows the list by one element and keeps the earlier lines, so index 0 holds the
                ' first row read.
                ReDim Preserve m_IES.AnexoO.Q03lista(nIndice)
                m_IES.AnexoO.Q03lista(nIndice) = New AnexoOTypeQ03linha()
                With m_IES.AnexoO.Q03lista(nIndice)
                    .Q031 = sCampo
                    ' Convert.ToInt64 rounds half to even, so 12.5 becomes 12 and 13.5 becomes 14.
                    .Q032 = Convert.ToInt64(nValor)
                    .Q032Specified = True
                End With
                RaiseEvent OnExecute()
            End While
            ' The total is set only when at least one line was read, so an empty annex gets no
            ' total rather than a zero one.
            If nIndice >= 0 Then
                With m_IES.AnexoO
                    .Q03soma = Convert.ToInt64(nSoma)
                    .Q03somaSpecified = True
                End With
            End If
            dr.Close()
            ' This is reached only when no exception occurred, and each handler below sets the
            ' flag back to False.
            m_Activa = True
        Catch exSql As SqlException
            m_Activa = False
            m_Mensagem = "Anexo O - Erro (SQL):" & exSql.Message
        Catch exData As DataException
            m_Activa = False
            m_Mensagem = "Anexo O - Erro (DATA):" & exData.Message
        Catch ex As Exception
            m_Activa = False
            m_Mensagem = "Anexo O - Erro (SYS):" & ex.Message
        End Try

        ' Runs after both success and failure. It closes a reader left open when an exception
        ' skipped dr.Close, and it ignores any error raised while closing.
        Try
            If dr IsNot Nothing Then
                If Not dr.IsClosed Then
                    dr.Close()
                End If
                dr = Nothing
            End If
        Catch ex As Exception
        End Try

        Return m_Activa
    End Function

    ''' <summary>
    ''' Follows the same steps as GetDadosAnexoO for annex P rows, filling m_IES.AnexoP through
    ''' CriarAnexoP, with the same rounding of lines and total and error messages tagged Anexo P.
    ''' </summary>
    Public Function GetDadosAnexoP() As Boolean
        Dim bPrimeiro As Boolean
        Dim cmd As SqlCommand
        Dim sCampo As String
        Dim sSql As String = "SELECT M.* FROM IESDA AS R  INNER JOIN IESDA_V AS M ON R.IdIES = M.IdIES  WHERE R.CodIES = @CodIES AND M.AnexoIES = 'P'"
        Dim nIndice As Integer
        Dim dr As SqlDataReader = Nothing
        cmd = m_Conn.CreateCommand()
        Dim nSoma As Decimal
        nSoma = 0
        bPrimeiro = True
        nIndice = -1
        Dim nValor As Decimal

        Try
            m_Activa = False
            With cmd
                .CommandType = CommandType.Text
                .CommandTimeout = m_TpConn
                .CommandText = sSql
                .Parameters.AddWithValue("@CodIES", If(m_CodIES, String.Empty))
                dr = .ExecuteReader()
            End With
            nIndice = -1
            While dr.Read()
                If bPrimeiro Then
                    CriarAnexoP()
                    bPrimeiro = False
                End If
                sCampo = "" & dr.GetString(dr.GetOrdinal("CampoIES"))
                nValor = ValSQL("" & dr.GetValue(dr.GetOrdinal("ValorIES")))
                nSoma = nSoma + nValor
                nIndice = nIndice + 1
                ReDim Preserve m_IES.AnexoP.Q03lista(nIndice)
                m_IES.AnexoP.Q03lista(nIndice) = New AnexoPTypeQ03linha()
                With m_IES.AnexoP.Q03lista(nIndice)
                    .Q031 = sCampo
                    .Q032 = Convert.ToInt64(nValor)
                    .Q032Specified = True
                End With
                RaiseEvent OnExecute()
            End While
            If nIndice >= 0 Then
                With m_IES.AnexoP
                    .Q03soma = Convert.ToInt64(nSoma)
                    .Q03somaSpecified = True
                End With
            End If
            dr.Close()
            m_Activa = True
        Catch exSql As SqlException
            m_Activa = False
            m_Mensagem = "Anexo P - Erro (SQL):" & exSql.Message
        Catch exData As DataException
            m_Activa = False
            m_Mensagem = "Anexo P - Erro (DATA):" & exData.Message
        Catch ex As Exception
            m_Activa = False
            m_Mensagem = "Anexo P - Erro (SYS):" & ex.Message
        End Try

        Try
            If dr IsNot Nothing Then
                If Not dr.IsClosed Then
                    dr.Close()
                End If
                dr = Nothing
            End If
        Catch ex As Exception
        End Try

        Return m_Activa
    End Function

    ''' <summary>
    ''' Builds a fresh m_AnexoASNC with two queries. The first reads NormaIES to set the annex id
    ''' and Q02Aopcao. The second passes each annex A amount whose field code begins with A or Q, in
    ''' CampoIES order, to PutValorASNC.
    ''' </summary>
    Public Function GetDadosAnexoASNC() As Boolean
        Dim cmd As SqlCommand
        Dim nNorma As Integer
        Dim sCampo As String
        Dim sSql As String = "SELECT M.*, R.NormaIES  FROM IESDA AS R  LEFT JOIN IESDA_V AS M ON R.IdIES = M.IdIES  WHERE R.CodIES = @CodIES AND M.AnexoIES = 'A' AND ( M.CampoIES like 'A%' or M.CampoIES like 'Q%' )  ORDER BY CampoIES "
        ' This query reads the NormaIES of the declaration with the given CodIES.
        Dim sSqlNorma As String = "SELECT R.NormaIES  FROM IESDA AS R  WHERE R.CodIES = @CodIES"
        Dim dr As SqlDataReader = Nothing
        cmd = m_Conn.CreateCommand()
        sCampo = ""
        nNorma = 0
        ' Replaced on every call, so values from an earlier declaration don't carry over.
        m_AnexoASNC = New AnexoASNCType()
        Dim nValor As Decimal

        Try
            m_Activa = False
            ' This default stays when no declaration row is found, and in that case Q02Aopcao
            ' stays unspecified.
            m_AnexoASNC.id = "NCRF"
            With cmd
                .CommandType = CommandType.Text
                .CommandTimeout = m_TpConn
                .CommandText = sSqlNorma
                .Parameters.AddWithValue("@CodIES", If(m_CodIES, String.Empty))
                dr = .ExecuteReader()
            End With
            If dr.Read() Then
                ' CInt rounds a fractional value and throws on a database null, which the general
                ' handler reports as a system error.
                nNorma = CInt(dr.GetValue(dr.GetOrdinal("NormaIES")))
                ' For example, NormaIES 2 gives id NCRF-PE and option 3, while 0, 4 or any other
                ' value falls to NIC with option 1.
                Select Case nNorma
                    Case 1
                        m_AnexoASNC.id = "NCRF"
                        m_AnexoASNC.Q02Aopcao = 2
                        m_AnexoASNC.Q02AopcaoSpecified = True
                    Case 2
                        m_AnexoASNC.id = "NCRF-PE"
                        m_AnexoASNC.Q02Aopcao = 3
                        m_AnexoASNC.Q02AopcaoSpecified = True
                    Case 3
                        m_AnexoASNC.id = "NC-ME"
                        m_AnexoASNC.Q02Aopcao = 4
                        m_AnexoASNC.Q02AopcaoSpecified = True
                    Case Else
                        m_AnexoASNC.id = "NIC"
                        m_AnexoASNC.Q02Aopcao = 1
                        m_AnexoASNC.Q02AopcaoSpecified = True
                End Select
                ' The three slots are reset only when the declaration row exists. PutTextoASNC
                ' fills them afterwards, and PreencherQ0530 keeps the non-empty ones.
                m_ListaCAE(0) = New AnexoASNCTypeQ05A05301Alinha()
                m_ListaCAE(1) = New AnexoASNCTypeQ05A05301Alinha()
                m_ListaCAE(2) = New AnexoASNCTypeQ05A05301Alinha()
                m_ListaCAE(0).Q05A05301ACAE1 = ""
                m_ListaCAE(1).Q05A05301ACAE1 = ""
                m_ListaCAE(2).Q05A05301ACAE1 = ""
            End If
            ' The first reader is closed before the same command runs again on the same
            ' connection.
            dr.Close()

            With cmd
                .CommandType = CommandType.Text
                .CommandTimeout = m_TpConn
                .CommandText = sSql
                ' The parameter of the NormaIES query is cleared and added again for this query.
                .Parameters.Clear()
                .Parameters.AddWithValue("@CodIES", If(m_CodIES, String.Empty))
                dr = .ExecuteReader()
            End With
            While dr.Read()
                ' Rows come in CampoIES order, so when two codes map to the same member, the later
                ' non-zero amount overwrites the earlier one.
                sCampo = "" & dr.GetValue(dr.GetOrdinal("CampoIES"))
                nValor = ValSQL("" & dr.GetValue(dr.GetOrdinal("ValorIES")))
                RaiseEvent OnExecute()
                PutValorASNC(sCampo, nValor)
            End While
            dr.Close()
            m_Activa = True
        Catch exSql As SqlException
            m_Activa = False
            m_Mensagem = "Anexo A - Erro (SQL):" & exSql.Message
        Catch exData As DataException
            m_Activa = False
            m_Mensagem = "Anexo A - Erro (DATA):" & exData.Message
        Catch ex As Exception
            m_Activa = False
            m_Mensagem = "Anexo A - Erro (SYS):" & ex.Message
        End Try

        Try
            If dr IsNot Nothing Then
                If Not dr.IsClosed Then
                    dr.Close()
                End If
                dr = Nothing
            End If
        Catch ex As Exception
        End Try

        Return m_Activa
    End Function

    ''' <summary>
    ''' Chooses the annex A layout by declaration year. A year below 2010 uses GetDadosAnexoA and
    ''' GetNotasAnexoA and puts m_AnexoA in m_IES.Item. Any later year uses the SNC loaders, fills
    ''' the Q05A05301A list and puts m_AnexoASNC there. Each step runs only if the one before it
    ''' succeeded, and m_IES.Item is set only when all of them did.
    ''' </summary>
    Public Function EscolheAnexoA() As Boolean
        Dim bOk As Boolean = True

        If m_IES.Rosto.Q01ano < "2010" Then
            If Not GetDadosAnexoA() Then
                bOk = False
            ElseIf Not GetNotasAnexoA() Then
                bOk = False
            Else
                m_IES.Item = m_AnexoA
            End If
        ElseIf Not GetDadosAnexoASNC() Then
            bOk = False
        ElseIf Not GetNotasAnexoASNC() Then
            bOk = False
        Else
            PreencherQ0530()
            m_IES.Item = m_AnexoASNC
        End If

        Return bOk
    End Function

    ''' <summary>
    ''' Copies the non-empty m_ListaCAE entries into Q05A05301Alista in slot order, sizing the array
    ''' to fit after a first counting pass. For example, with slots 0 and 2 filled it builds a
    ''' two-element list holding slot 0 then slot 2. With no slot filled, the list is left as it
    ''' was.
    ''' </summary>
    Private Sub PreencherQ0530()
        Dim i As Integer = 0
        Dim nTotal As Integer = 0

        For i = 0 To 2
            If m_ListaCAE(i).Q05A05301ACAE1.Length > 0 Then
                nTotal = nTotal + 1
            End If
        Next

        If nTotal > 0 Then
            ReDim m_AnexoASNC.Q05A05301Alista(nTotal - 1)
            nTotal = 0
            For i = 0 To 2
                If m_ListaCAE(i).Q05A05301ACAE1.Length > 0 Then
                    m_AnexoASNC.Q05A05301Alista(nTotal) = m_ListaCAE(i)
                    nTotal = nTotal + 1
                End If
            Next
        End If
    End Sub

    Public Function ProcessarIES() As Boolean
        Dim bOk As Boolean = True

        RaiseEvent OnBegin(m_MaxOperacoes)

        If Not EscolheAnexoA() Then
            bOk = False
        ElseIf Not GetDadosAnexoL() Then
            bOk = False
        ElseIf Not GetDadosAnexoO() Then
            bOk = False
        ElseIf Not GetDadosAnexoP() Then
            bOk = False
        End If

        ' Raised even after a failed step, so listeners always see the run end.
        RaiseEvent OnStop()

        Return bOk
    End Function

    ''' <summary>
    ''' Stores a text value by annex A field code, compared in upper case. The three A0530A codes go
    ''' to m_ListaCAE slots 0 to 2, and the other codes go to the matching Q05 or Q06 member of
    ''' m_AnexoASNC. A blank or whitespace-only value leaves the target as it was, while a non-blank
    ''' one is stored untrimmed. Unknown codes are ignored, and the result is False in every case,
    ''' so it doesn't show whether a code matched.
    ''' </summary>
    Private Function PutTextoASNC(ByVal KeyDecl As String, ByVal Valor As String) As Boolean
        With m_AnexoASNC
            Select Case KeyDecl.ToUpper()
                Case "A0530A1"
                    If Valor.Trim().Length > 0 Then
                        ' The slot objects must already exist, and GetDadosAnexoASNC creates them
                        ' when it finds the declaration row.
                        m_ListaCAE(0).Q05A05301ACAE1 = Valor
                    End If
                Case "A0530A2"
                    If Valor.Trim().Length > 0 Then
                        m_ListaCAE(1).Q05A05301ACAE1 = Valor
                    End If
                Case "A0530A3"
                    If Valor.Trim().Length > 0 Then
                        m_ListaCAE(2).Q05A05301ACAE1 = Valor
                    End If
                Case "A0507N07"
                    If Valor.Trim().Length > 0 Then
                        .Q05A0507Adivulgacao = Valor
                    End If
                Case "A0508N08"
                    If Valor.Trim().Length > 0 Then
                        .Q05A0508Adivulgacao = Valor
                    End If
                Case "A0501N01"
                    If Valor.Trim().Length > 0 Then
                        .Q05A0501Adivulgacao = Valor
                    End If
                Case "A0502N02"
                    If Valor.Trim().Length > 0 Then
                        .Q05A0502Adivulgacao = Valor
                    End If
                Case "A0503N03"
                    If Valor.Trim().Length > 0 Then
                        .Q05A0503Adivulgacao = Valor
                    End If
                Case "A0504N04"
                    If Valor.Trim().Length > 0 Then
                        .Q05A0504Adivulgacao = Valor
                    End If
                Case "A0519N19"
                    If Valor.Trim().Length > 0 Then
                        .Q05A0519Adivulgacao = Valor
                    End If
                Case "A0523N23"
                    If Valor.Trim().Length > 0 Then
                        .Q05A0523Adivulgacao = Valor
                    End If
                Case "A0526N26"
                    If Valor.Trim().Length > 0 Then
                        .Q05A0526Adivulgacao = Valor
                    End If
                Case "A0528N28"
                    If Valor.Trim().Length > 0 Then
                        .Q05A0528Adivulgacao = Valor
                    End If
                Case "A0529N29"
                    If Valor.Trim().Length > 0 Then
                        .Q05A0529Adivulgacao = Valor
                    End If
                Case "A0530N30"
                    If Valor.Trim().Length > 0 Then
                        .Q05A0530Adivulgacao = Valor
                    End If
                Case "A0531N31"
                    If Valor.Trim().Length > 0 Then
                        .Q05A0531Adivulgacao = Valor
                    End If
                Case "A0601N01"
                    If Valor.Trim().Length > 0 Then
                        .Q06061AOutrasInformacoes = Valor
                    End If
            End Select
        End With

        Return False
    End Function

    ' The members PutValorASNC can fill, by field code, each with its Specified flag (Nothing if it
    ' has none). Built by the first call and shared by every instance.
    Private Shared m_CamposASNC As Dictionary(Of String, PropertyInfo())

    ''' <summary>
    ''' Stores one annex A amount in the member of m_AnexoASNC that sCampo names, and marks it
    ''' specified. A code beginning with Q is the member's own name (Q05A0505Aindicador); any other
    ''' is its element name from the A-code on, without hyphens or a trailing "-soma", so
    ''' "Q04B-A5212-3" is "A52123" and "Q05A-0505A-A5431-2-soma" is "A54312". Codes match without
    ''' regard to case, and a code that names no member is ignored. The amount is converted to the
    ''' member's type, so a Boolean member is True for any non-zero amount. A zero amount leaves the
    ''' member unset, except a Boolean one, which is set either way.
    ''' </summary>
    Private Sub PutValorASNC(ByVal sCampo As String, ByVal nValor As Decimal)
        Dim oCampo() As PropertyInfo = Nothing

        ' The map is built once from the properties of AnexoASNCType and reused by every later
        ' call and instance.
        If m_CamposASNC Is Nothing Then
            Dim oLista As New Dictionary(Of String, PropertyInfo())(StringComparer.OrdinalIgnoreCase)
            For Each oProp As PropertyInfo In GetType(AnexoASNCType).GetProperties()
                ' Only numbers and Booleans are set from here; texts, dates, bytes and lists are not.
                Select Case Type.GetTypeCode(oProp.PropertyType)
                    Case TypeCode.Boolean, TypeCode.SByte, TypeCode.Int32, TypeCode.Int64, TypeCode.Decimal
                        ' Properties without an XmlElement attribute are never mapped, even when
                        ' their type qualifies.
                        Dim oElem As XmlElementAttribute = Attribute.GetCustomAttribute(oProp, GetType(XmlElementAttribute))
                        If oElem IsNot Nothing Then
                            ' Pairs the property with its Specified companion. GetProperty returns
                            ' Nothing when the type has no such companion, and the setter below
                            ' checks for that before use.
                            oCampo = {oProp, GetType(AnexoASNCType).GetProperty(oProp.Name & "Specified")}
                            oLista(oProp.Name) = oCampo
                            ' The capture starts at an A followed by a digit, either at the start
                            ' of the element name or right after a hyphen, and runs lazily to the
                            ' end, dropping an optional -soma suffix. An element name with no such
                            ' segment can be reached only by its property name.
                            Dim oCodigo As Match = Regex.Match(oElem.ElementName, "(?:^|-)(A\d.*?)(?:-soma)?$")
                            If oCodigo.Success Then
                                ' A code equal to an existing key replaces that key, so the last
                                ' property with that code wins.
                                oLista(oCodigo.Groups(1).Value.Replace("-", "")) = oCampo
                            End If
                        End If
                End Select
            Next
            m_CamposASNC = oLista
        End If

        ' TryGetValue leaves oCampo as Nothing for an unknown code, and AndAlso stops before
        ' oCampo is read.
        If m_CamposASNC.TryGetValue(sCampo, oCampo) AndAlso (nValor <> 0 OrElse oCampo(0).PropertyType Is GetType(Boolean)) Then
            ' For SByte, Int32 and Int64 members, Convert.ChangeType rounds half to even, so 2.5
            ' gives 2. It throws OverflowException when the amount doesn't fit the member's type,
            ' which GetDadosAnexoASNC reports as a system error.
            oCampo(0).SetValue(m_AnexoASNC, Convert.ChangeType(nValor, oCampo(0).PropertyType), Nothing)
            If oCampo(1) IsNot Nothing Then
                oCampo(1).SetValue(m_AnexoASNC, True, Nothing)
            End If
        End If
    End Sub

End Class
