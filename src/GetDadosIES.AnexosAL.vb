' Loads the annex A and annex L data for one declaration code from SQL Server into in-memory
' objects. Each public Get method runs a parameterised query that joins the header table IESDA to
' a value table (IESDA_V) or a text table (IESDA_T) on IdIES, filtered by m_CodIES and an annex
' letter. It then hands every row's CampoIES key and its value to a Put routine. All of them share
' the same state: m_Conn and m_TpConn build the command, m_Activa is both the success flag and the
' return value, and m_Mensagem holds the error text. Each method closes its reader before
' returning, and GetDadosAnexoL also decides whether m_IES.AnexoL is attached at all.
Imports System

Partial Public Class GetDadosIES


    ''' <summary>
    ''' Reads the numeric annex A fields for m_CodIES and passes each key/value pair to PutValorA,
    ''' raising OnExecute once per row. Returns True only when the whole result set was read without
    ''' an exception; otherwise it returns False and leaves the reason in m_Mensagem.
    ''' </summary>
    Public Function GetDadosAnexoA() As Boolean

        Dim sKeyDecl As String
        ' Rows whose CampoIES starts with A5 are excluded here, so this method never passes those
        ' fields to PutValorA.
        Dim Qry = "SELECT M.* FROM IESDA AS R " & _
                  " INNER JOIN IESDA_V AS M ON R.IdIES = M.IdIES " & _
                  " WHERE R.CodIES = @CodIES AND M.AnexoIES = 'A' AND M.CampoIES NOT like 'A5%'"

        ' The reader starts as Nothing so the cleanup block can tell whether ExecuteReader was
        ' ever reached.
        Dim dataReader As SqlClient.SqlDataReader = Nothing
        Dim dbCommand As SqlClient.SqlCommand = m_Conn.CreateCommand()


        Dim curValue As Decimal
        Try
            ' Cleared first so that a failure on this call reports False even if an earlier loader
            ' left the flag True.
            m_Activa = False
            With dbCommand
                .CommandType = CommandType.Text
                .CommandTimeout = m_TpConn
                .CommandText = Qry
                ' The If coalesce binds an empty string when m_CodIES is Nothing, so the parameter
                ' always holds a string; in that case only rows with an empty CodIES can match.
                .Parameters.AddWithValue("@CodIES", If(m_CodIES, ""))
                ' ExecuteReader needs m_Conn to be open. On a closed connection ADO.NET throws an
                ' InvalidOperationException, which lands in the general handler below and yields
                ' an "Erro (SYS)" message.
                dataReader = .ExecuteReader()
            End With
            While dataReader.Read
                ' Concatenating with an empty string turns the column value into a String, so a
                ' NULL CampoIES becomes an empty key instead of a cast error.
                sKeyDecl = "" & dataReader.GetValue(dataReader.GetOrdinal("CampoIES"))
                ' ValorIES is read as text and passed through ValSQL, and the result is held as a
                ' Decimal for PutValorA.
                curValue = Cyraren.Rotinas.ModBase.ValSQL("" & dataReader.GetValue(dataReader.GetOrdinal("ValorIES")))
                ' Raised before the value is stored, so subscribers are notified for every row,
                ' including a row whose store then throws.
                RaiseEvent OnExecute()
                PutValorA(sKeyDecl, curValue)
            End While
            dataReader.Close()
            ' Reached only after every row was handed on and the reader was closed. Rows already
            ' stored stay stored if a later row fails, because nothing here undoes them.
            m_Activa = True
        Catch ex As SqlClient.SqlException
            m_Activa = False
            m_Mensagem = "Anexo A - Erro (SQL):" & ex.Message
        Catch ex As DataException
            m_Activa = False
            m_Mensagem = "Anexo A - Erro (DATA):" & ex.Message
        Catch ex As Exception
            m_Activa = False
            m_Mensagem = "Anexo A - Erro (SYS):" & ex.Message
        End Try

        ' Runs on both paths, because after an exception the reader may still be open. A
        ' SqlConnection without multiple active result sets accepts only one open reader, so
        ' leaving it open would make the next loader on m_Conn fail. Errors while closing are
        ' swallowed so they cannot overwrite m_Activa or m_Mensagem.
        Try
            If dataReader IsNot Nothing Then
                If dataReader.IsClosed = False Then
                    dataReader.Close()
                End If
                dataReader = Nothing
            End If
        Catch ex As Exception
        End Try

        ' Returns the flag set above: True after a full read, False after any caught exception.
        GetDadosAnexoA = m_Activa

    End Function


    ''' <summary>
    ''' Reads the annex A text entries from IESDA_T and passes each key/text pair to PutTextoASNC.
    ''' Unlike the value loaders, it raises no OnExecute event. Success and error reporting follow
    ''' the same pattern as GetDadosAnexoA.
    ''' </summary>
    Public Function GetNotasAnexoASNC() As Boolean

        Dim sKeyDecl As String
        Dim sValor As String
        ' The ORDER BY fixes the order in which PutTextoASNC receives the keys, ascending by
        ' CampoIES. GetNotasAnexoA reads the same rows with no defined order.
        Dim Qry = "SELECT M.* FROM IESDA AS R " & _
                  " INNER JOIN IESDA_T AS M ON R.IdIES = M.IdIES " & _
                  " WHERE R.CodIES = @CodIES AND M.AnexoIES = 'A' " & _
                  "ORDER BY CampoIES "
        Dim dataReader As SqlClient.SqlDataReader = Nothing
        Dim dbCommand As SqlClient.SqlCommand = m_Conn.CreateCommand()


        Try
            m_Activa = False
            With dbCommand
                .CommandType = CommandType.Text
                .CommandTimeout = m_TpConn
                .CommandText = Qry
                .Parameters.AddWithValue("@CodIES", If(m_CodIES, ""))
                dataReader = .ExecuteReader()
            End With
            While dataReader.Read
                sKeyDecl = "" & dataReader.GetValue(dataReader.GetOrdinal("CampoIES"))
                ' As with the key, a NULL TextoIES becomes an empty string before it is handed on.
                sValor = "" & dataReader.GetValue(dataReader.GetOrdinal("TextoIES"))
                PutTextoASNC(sKeyDecl, sValor)
            End While
            dataReader.Close()
            ' Set only after the reader closed normally; a failure on any row leaves it False,
            ' while the texts already passed on remain wherever PutTextoASNC put them.
            m_Activa = True
        Catch ex As SqlClient.SqlException
            m_Activa = False
            m_Mensagem = "Anexo A/Notas - Erro (SQL):" & ex.Message
        Catch ex As DataException
            m_Activa = False
            m_Mensagem = "Anexo A/Notas - Erro (DATA):" & ex.Message
        Catch ex As Exception
            m_Activa = False
            m_Mensagem = "Anexo A/Notas - Erro (SYS):" & ex.Message
        End Try

        Try
            If dataReader IsNot Nothing Then
                If dataReader.IsClosed = False Then
                    dataReader.Close()
                End If
                dataReader = Nothing
            End If
        Catch ex As Exception
        End Try

        GetNotasAnexoASNC = m_Activa

    End Function

    ''' <summary>
    ''' Runs the same query as GetNotasAnexoASNC without the ORDER BY and feeds each row to
    ''' PutTextoA, so rows reach PutTextoA in whatever order the server returns them.
    ''' </summary>
    Public Function GetNotasAnexoA() As Boolean

        Dim sKeyDecl As String
        Dim sValor As String
        Dim Qry = "SELECT M.* FROM IESDA AS R " & _
                  " INNER JOIN IESDA_T AS M ON R.IdIES = M.IdIES " & _
                  " WHERE R.CodIES = @CodIES AND M.AnexoIES = 'A'"

        Dim dataReader As SqlClient.SqlDataReader = Nothing
        Dim dbCommand As SqlClient.SqlCommand = m_Conn.CreateCommand()


        Try
            m_Activa = False
            With dbCommand
                .CommandType = CommandType.Text
                .CommandTimeout = m_TpConn
                .CommandText = Qry
                .Parameters.AddWithValue("@CodIES", If(m_CodIES, ""))
                dataReader = .ExecuteReader()
            End With
            While dataReader.Read
                sKeyDecl = "" & dataReader.GetValue(dataReader.GetOrdinal("CampoIES"))
                sValor = "" & dataReader.GetValue(dataReader.GetOrdinal("TextoIES"))
                ' Called once per row with no value filtering here; an empty key or empty text is
                ' passed on unchanged.
                PutTextoA(sKeyDecl, sValor)
            End While
            dataReader.Close()
            m_Activa = True
        Catch ex As SqlClient.SqlException
            m_Activa = False
            m_Mensagem = "Anexo A/Notas - Erro (SQL):" & ex.Message
        Catch ex As DataException
            m_Activa = False
            m_Mensagem = "Anexo A/Notas - Erro (DATA):" & ex.Message
        Catch ex As Exception
            m_Activa = False
            m_Mensagem = "Anexo A/Notas - Erro (SYS):" & ex.Message
        End Try

        Try
            If dataReader IsNot Nothing Then
                If dataReader.IsClosed = False Then
                    dataReader.Close()
                End If
                dataReader = Nothing
            End If
        Catch ex As Exception
        End Try

        GetNotasAnexoA = m_Activa

    End Function

    ''' <summary>
    ''' Reads the annex L values and stores each one through PutValorL into m_AnexoL. It then
    ''' attaches m_AnexoL to m_IES.AnexoL only if at least one row came back; an empty result sets
    ''' m_IES.AnexoL to Nothing.
    ''' </summary>
    Public Function GetDadosAnexoL() As Boolean
        ' Set for every row read, whatever its value. A single row with ML05 = 0, which PutValorL
        ' ignores, still counts, so m_AnexoL is attached with no field set by this call.
        Dim haValores As Boolean = False
        Dim Qry = "SELECT M.* FROM IESDA AS R " & _
                  " INNER JOIN IESDA_V AS M ON R.IdIES = M.IdIES " & _
                  " WHERE R.CodIES = @CodIES AND M.AnexoIES = 'L'"
        Dim dataReader As SqlClient.SqlDataReader = Nothing
        Dim dbCommand As SqlClient.SqlCommand = m_Conn.CreateCommand()


        Dim sKeyDecl As String
        Dim curValor As Decimal
        Try
            m_Activa = False
            With dbCommand
                .CommandType = CommandType.Text
                .CommandTimeout = m_TpConn
                .CommandText = Qry
                .Parameters.AddWithValue("@CodIES", If(m_CodIES, ""))
                ' Uses the same parameter binding and open-connection requirement as the annex A
                ' loader; a failure here skips the attach step below entirely.
                dataReader = .ExecuteReader()
            End With
            While dataReader.Read()
                sKeyDecl = "" & dataReader.GetValue(dataReader.GetOrdinal("CampoIES"))
                curValor = Cyraren.Rotinas.ModBase.ValSQL("" & dataReader.GetValue(dataReader.GetOrdinal("ValorIES")))
                RaiseEvent OnExecute()
                PutValorL(sKeyDecl, curValor)
                haValores = True
            End While
            ' Decided after the loop so the annex is attached only when the query returned rows.
            ' If the loop throws, this step is skipped and m_IES.AnexoL keeps whatever it held
            ' before.
            If haValores = True Then
                m_IES.AnexoL = m_AnexoL
            Else
                m_IES.AnexoL = Nothing
            End If
            dataReader.Close()
            ' The attach above and the reader close both happen before the flag turns True, so a
            ' True result always means m_IES.AnexoL was updated on this call.
            m_Activa = True

        Catch ex As SqlClient.SqlException
            m_Activa = False
            m_Mensagem = "Anexo L - Erro (SQL):" & ex.Message

        Catch ex As DataException
            m_Activa = False
            m_Mensagem = "Anexo L - Erro (DATA):" & ex.Message
        Catch ex As Exception
            m_Activa = False
            m_Mensagem = "Anexo L - Erro (SYS):" & ex.Message
        End Try

        Try
            If dataReader IsNot Nothing Then
                If dataReader.IsClosed = False Then
                    dataReader.Close()
                End If
                dataReader = Nothing
            End If

        Catch ex As Exception

        End Try

        GetDadosAnexoL = m_Activa

    End Function


    ''' <summary>
    ''' Maps one annex L key to its property on m_AnexoL. Keys are compared in upper case, so "ml05"
    ''' and "ML05" both reach Q03L05, and a key with no matching case is ignored without error.
    ''' </summary>
    Private Function PutValorL(ByVal KeyDecl As String, ByVal Valor As Decimal) As Boolean
        With m_AnexoL
            Select Case KeyDecl.ToUpper
                Case "ML_SIM"
                    ' ML_SIM is stored even when its value is zero. A value of 1 gives Q07opcao =
                    ' 1, any other value such as 0 or 2 gives 0, and Q07opcaoSpecified is set True
                    ' in every case.
                    .Q07opcao = IIf(Valor = 1, 1, 0)
                    .Q07opcaoSpecified = True
                Case Else
                    ' For every other key a zero value is skipped, and the property and its
                    ' Specified flag stay as they were. For example, ML05 = 120.50 sets Q03L05 =
                    ' 120.50 and Q03L05Specified = True, while ML05 = 0 changes nothing.
                    If Valor <> 0 Then
                        Select Case KeyDecl.ToUpper
                            Case "ML01"
                                ' Each stored value is paired with its Specified flag, so a
                                ' property that was set can be told apart from one left at its
                                ' default.
                                .Q03L01 = Valor
                                .Q03L01Specified = True
                            Case "ML02"
                                .Q03L02 = Valor
                                .Q03L02Specified = True

                            Case "ML03"
                                .Q03L03 = Valor
                                .Q03L03Specified = True
                            Case "ML04"
                                .Q03L04 = Valor
                                .Q03L04Specified = True

                            Case "ML05"
                                .Q03L05 = Valor
                                .Q03L05Specified = True
                            Case "ML06"
                                .Q03L06 = Valor
                                .Q03L06Specified = True
                            Case "ML07"
                                .Q03L07 = Valor
                                .Q03L07Specified = True
                            Case "ML08"
                                .Q03L08 = Valor
                                .Q03L08Specified = True
                            Case "ML09"
                                .Q03L09 = Valor
                                .Q03L09Specified = True
                            Case "ML10"
                                .Q03L10 = Valor
                                .Q03L10Specified = True
                            Case "ML11"
                                .Q03L11 = Valor
                                .Q03L11Specified = True
                            Case "ML12"
                                .Q03L12 = Valor
                                .Q03L12Specified = True
                            Case "ML13"
                                .Q03L13 = Valor
                                .Q03L13Specified = True

                            Case "ML14"
                                .Q03L14 = Valor
                                .Q03L14Specified = True
                            Case "ML15"
                                .Q03L15 = Valor
                                .Q03L15Specified = True
                            Case "ML16"
                                .Q03L16 = Valor
                                .Q03L16Specified = True
                            Case "ML17"
                                .Q03L17 = Valor
                                .Q03L17Specified = True
                            Case "ML18"
                                .Q03L18 = Valor
                                .Q03L18Specified = True
                            Case "ML19"
                                .Q03L19 = Valor
                                .Q03L19Specified = True
                            ' The key number runs on across the property groups: ML01 to ML19 go
                            ' to Q03, ML20 to ML36 to Q04, ML37 to ML44 to Q05, ML45 to ML56 to
                            ' Q06, ML57 to ML59 to Q07, ML60 to Q08 and ML61 to ML63 to Q09.
                            Case "ML20"
                                .Q04L20 = Valor
                                .Q04L20Specified = True

                            Case "ML21"
                                .Q04L21 = Valor
                                .Q04L21Specified = True

                            Case "ML22"
                                .Q04L22 = Valor
                                .Q04L22Specified = True

                            Case "ML23"
                                .Q04L23 = Valor
                                .Q04L23Specified = True

                            Case "ML24"
                                .Q04L24 = Valor
                                .Q04L24Specified = True

                            Case "ML25"
                                .Q04L25 = Valor
                                .Q04L25Specified = True
                            Case "ML26"
                                .Q04L26 = Valor
                                .Q04L26Specified = True
                            Case "ML27"
                                .Q04L27 = Valor
                                .Q04L27Specified = True
                            Case "ML28"
                                .Q04L28 = Valor
                                .Q04L28Specified = True
                            Case "ML29"
                                .Q04L29 = Valor
                                .Q04L29Specified = True
                            Case "ML30"
                                .Q04L30 = Valor
                                .Q04L30Specified = True
                            Case "ML31"
                                .Q04L31 = Valor
                                .Q04L31Specified = True
                            Case "ML32"
                                .Q04L32 = Valor
                                .Q04L32Specified = True
                            Case "ML33"
                                .Q04L33 = Valor
                                .Q04L33Specified = True
                            Case "ML34"
                                .Q04L34 = Valor
                                .Q04L34Specified = True
                            Case "ML35"
                                .Q04L35 = Valor
                                .Q04L35Specified = True
                            Case "ML36"
                                .Q04L36 = Valor
                                .Q04L36Specified = True
                            Case "ML37"
                                .Q05L37 = Valor
                                .Q05L37Specified = True
                            Case "ML38"
                                .Q05L38 = Valor
                                .Q05L38Specified = True
                            Case "ML39"
                                .Q05L39 = Valor
                                .Q05L39Specified = True
                            Case "ML40"
                                .Q05L40 = Valor
                                .Q05L40Specified = True
                            Case "ML41"
                                .Q05L41 = Valor
                                .Q05L41Specified = True
                            Case "ML42"
                                .Q05L42 = Valor
                                .Q05L42Specified = True
                            Case "ML43"
                                .Q05L43 = Valor
                                .Q05L43Specified = True
                            Case "ML44"
                                .Q05L44 = Valor
                                .Q05L44Specified = True
                            Case "ML45"
                                .Q06L45 = Valor
                                .Q06L45Specified = True
                            Case "ML46"
                                .Q06L46 = Valor
                                .Q06L46Specified = True
                            Case "ML47"
                                .Q06L47 = Valor
                                .Q06L47Specified = True
                            Case "ML48"
                                .Q06L48 = Valor
                                .Q06L48Specified = True
                            Case "ML49"
                                .Q06L49 = Valor
                                .Q06L49Specified = True
                            Case "ML50"
                                .Q06L50 = Valor
                                .Q06L50Specified = True
                            Case "ML51"
                                .Q06L51 = Valor
                                .Q06L51Specified = True
                            Case "ML52"
                                .Q06L52 = Valor
                                .Q06L52Specified = True
                            Case "ML53"
                                .Q06L53 = Valor
                                .Q06L53Specified = True
                            Case "ML54"
                                .Q06L54 = Valor
                                .Q06L54Specified = True
                            Case "ML55"
                                .Q06L55 = Valor
                                .Q06L55Specified = True
                            Case "ML56"
                                .Q06L56 = Valor
                                .Q06L56Specified = True
                            Case "ML57"
                                .Q07L57 = Valor
                                .Q07L57Specified = True
                            Case "ML58"
                                .Q07L58 = Valor
                                .Q07L58Specified = True
                            Case "ML59"
                                .Q07L59 = Valor
                                .Q07L59Specified = True
                            Case "ML60"
                                .Q08L60 = Valor
                                .Q08L60Specified = True

                            Case "ML61"
                                .Q09L61 = Valor
                                .Q09L61Specified = True
                            Case "ML62"
                                .Q09L62 = Valor
                                .Q09L62Specified = True
                            Case "ML63"
                                .Q09L63 = Valor
                                .Q09L63Specified = True
                            ' Five keys share one target, and each non-zero value among ML64 to
                            ' ML68 overwrites Q03L64. The property therefore ends with the last of
                            ' them to arrive, and the query in GetDadosAnexoL sets no row order.
                            ' For example, ML64 = 10 followed by ML67 = 25 leaves Q03L64 = 25.
                            Case "ML64", "ML65", "ML66", "ML67", "ML68"
                                .Q03L64 = Valor
                                .Q03L64Specified = True

                            ' ML69 to ML79 go back to Q04 properties after the shared Q03L64
                            ' group.
                            Case "ML69"
                                .Q04L69 = Valor
                                .Q04L69Specified = True
                            Case "ML70"
                                .Q04L70 = Valor
                                .Q04L70Specified = True

                            Case "ML71"
                                .Q04L71 = Valor
                                .Q04L71Specified = True

                            Case "ML72"
                                .Q04L72 = Valor
                                .Q04L72Specified = True

                            Case "ML73"
                                .Q04L73 = Valor
                                .Q04L73Specified = True

                            Case "ML74"
                                .Q04L74 = Valor
                                .Q04L74Specified = True

                            Case "ML75"

                                .Q04L75 = Valor
                                .Q04L75Specified = True


                            Case "ML76"
                                .Q04L76 = Valor
                                .Q04L76Specified = True


                            Case "ML77"
                                .Q04L77 = Valor
                                .Q04L77Specified = True


                            Case "ML78"
                                .Q04L78 = Valor
                                .Q04L78Specified = True


                            Case "ML79"
                                .Q04L79 = Valor
                                .Q04L79Specified = True

                        End Select
                    End If
            End Select

        End With
        ' Always returns True, so the caller is not told about unmatched keys or skipped zero
        ' values.
        Return True
    End Function

End Class
