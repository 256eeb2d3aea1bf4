' Loads the header data of an IES-DA declaration from SQL Server into an IESDA object supplied by
' the caller. The constructor sets the version, creates the Rosto and annex objects and opens the
' connection, and it records any failure in Mensagem and Activa instead of throwing.
' GetDadosEmpresa then reads the row for the code, fills Rosto and the top-level NIFs, and counts
' the matching annex rows through an UPDATE. CloseAll releases the connection, and callers should
' check Activa after each step.
Imports System.Data.SqlClient
Imports System.Drawing.Printing

Imports IES.Cyraren.Rotinas.ModBase
Partial Public Class GetDadosIES
    Private m_Conn As SqlConnection
    Private m_TpConn As Integer
    Private m_Mensagem As String
    Private m_Activa As Boolean
    Private m_CodIES As String
    Private m_Empresa As String
    Private m_Ano As String
    Private m_Nif As String

    Private m_IES As IESDA

    Private m_AnexoA As AnexoAType
    Private m_AnexoASNC As AnexoASNCType
    Private m_IES_rosto As RostoType
    Private m_AnexoL As AnexoLType

    ''' <summary>
    ''' Holds the number of rows touched by the annex UPDATE in GetDadosEmpresa, and is reset to 0
    ''' before that query runs.
    ''' </summary>
    Private m_MaxOperacoes As Integer

    ''' <summary>
    ''' VB bounds are upper bounds, so this holds three elements, indices 0 to 2.
    ''' </summary>
    Private m_ListaCAE(2) As AnexoASNCTypeQ05A05301Alinha

    Public Event OnBegin As OnBeginEventHandler
    Public Event OnStop As OnStopEventHandler
    Public Event OnExecute As OnExecuteEventHandler

    Public Sub New(ByVal sConn As String, ByVal TpConn As Integer, ByVal codIES As String, ByVal oIES As IESDA)
        Me.m_IES = oIES

        m_IES.versao = 6

        ' Must follow the assignment of m_IES, because it writes m_IES.Rosto, and GetDadosEmpresa
        ' later fills that object.
        CriarRosto()

        CriarAnexoA()
        CriarAnexoL()

        Me.m_TpConn = TpConn
        Me.m_CodIES = codIES
        Me.m_Conn = New SqlConnection(sConn)
        ' SqlException is caught first so that database errors get the "Erro (SQL):" prefix and
        ' all other failures get "Erro (SYS):".
        Try
            Me.m_Conn.Open()
            Me.m_Activa = True
        Catch ex As SqlException
            Me.m_Activa = False
            Me.m_Mensagem = "Erro (SQL):" & ex.Message
        Catch ex As Exception
            Me.m_Activa = False
            Me.m_Mensagem = "Erro (SYS):" & ex.Message
        End Try
    End Sub
    Private Sub CriarAnexoASNC()
        Me.m_AnexoASNC = New AnexoASNCType()
    End Sub
    Public Sub CriarAnexoP()
        Me.m_IES.AnexoP = New AnexoPType()
    End Sub
    Public Sub CriarAnexoO()
        Me.m_IES.AnexoO = New AnexoOType()
    End Sub
    Public Sub CriarAnexoA()
        Me.m_AnexoA = New AnexoAType()
    End Sub
    Public Sub CriarAnexoL()
        Me.m_AnexoL = New AnexoLType()
    End Sub
    Public Sub CriarRosto()
        Me.m_IES.Rosto = New RostoType()
    End Sub
    Public ReadOnly Property Empresa() As String
        Get
            Return Me.m_Empresa
        End Get
    End Property
    Public ReadOnly Property Mensagem() As String
        Get
            Return Me.m_Mensagem
        End Get
    End Property
    Public ReadOnly Property Activa() As Boolean
        Get
            Return Me.m_Activa
        End Get
    End Property
    Public Sub CloseAll()
        Try
            If Me.m_Conn.State = ConnectionState.Open Then
                Me.m_Conn.Close()
            End If
            ' A second call finds m_Conn Nothing and throws inside this Try, and the empty Catch
            ' swallows it.
            Me.m_Conn = Nothing
        Catch ex As Exception
        End Try
        ' Clears the reference even when Close threw before the assignment above.
        If Me.m_Conn IsNot Nothing Then
            Me.m_Conn = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Dados Base
    ''' </summary>
    Public Function GetDadosEmpresa() As Boolean
        Dim szSQL As String = "SELECT * FROM IESDA  WHERE CodIES = @CodIES"
        Dim Rd As SqlDataReader = Nothing
        Dim Cmd As SqlCommand = Me.m_Conn.CreateCommand()
        Dim nLinhas As Integer = 0
        Try
            ' Starts false so that a missing row or any exception reports failure, and only a
            ' fully read row sets it back to true.
            Me.m_Activa = False
            With Cmd
                .CommandType = System.Data.CommandType.Text
                .CommandTimeout = Me.m_TpConn
                .CommandText = szSQL
                .Parameters.Clear()
                ' A Nothing code is sent as NULL, which the equality in the WHERE clause does not
                ' match under default null handling, so it ends in the "not found" message.
                .Parameters.AddWithValue("@CodIES", If(Me.m_CodIES, CObj(DBNull.Value)))
                Rd = .ExecuteReader
            End With
            If Rd.Read = True Then
                ' Concatenating with "" turns a DBNull column into an empty string.
                Me.m_Empresa = "" & Rd.GetValue(Rd.GetOrdinal("NomeEmpIES"))
                Me.m_IES.ano = "" & Rd.GetValue(Rd.GetOrdinal("AnoIES"))
                Me.m_IES.nif = ("" & Rd.GetValue(Rd.GetOrdinal("NifEmpIES"))).Replace(" ", "")
                With Me.m_IES
                    With .Rosto
                        .Q01ano = Me.m_IES.ano
                        .Q011inicio = CVTextoData("" & Rd.GetValue(Rd.GetOrdinal("DtIniIES")))
                        .Q011inicioSpecified = True
                        .Q011fim = CVTextoData("" & Rd.GetValue(Rd.GetOrdinal("DtFimIES")))
                        .Q011fimSpecified = True
                        .Q02codSFSpecified = True
                        ' An empty or non-numeric value makes CShort throw, which lands in the
                        ' general Catch as "Erro (SYS):".
                        .Q02codSF = CShort("" & Rd.GetValue(Rd.GetOrdinal("RepFinIES")))
                        .Q03nif = ("" & Rd.GetValue(Rd.GetOrdinal("NifEmpIES"))).Replace(" ", "")

                        .Q041 = "" & Rd.GetValue(Rd.GetOrdinal("CAEEmpIES"))
                        .Q042 = CShort("" & Rd.GetValue(Rd.GetOrdinal("VolNegEmpIES")))
                        .Q042Specified = True
                        .Q043 = "" & Rd.GetValue(Rd.GetOrdinal("CTAEmpIES"))
                        ' A negative stored count passes CShort but makes CUShort throw an
                        ' overflow.
                        .Q044 = CUShort(CShort("" & Rd.GetValue(Rd.GetOrdinal("NEstabIES"))))
                        .Q044Specified = True

                        'Checkbox
                        .Q07opcao = CSByte(CShort("" & Rd.GetValue(Rd.GetOrdinal("DeclTipoIES"))) + 1)
                        ' The option above is the stored type plus one, so 0 becomes 1.
                        .Q07opcaoSpecified = True

                        'Situacao
                        .Q081 = (CShort("" & Rd.GetValue(Rd.GetOrdinal("StEmpIES"))) + 1).ToString("00")
                        .Q082 = CVTextoData("" & Rd.GetValue(Rd.GetOrdinal("StDtIES")))
                        ' Q081 is the stored status plus one in two digits, so 0 gives "01" and 4
                        ' gives "05", and the date counts as present only when the status is not
                        ' "01".
                        .Q082Specified = If(.Q081 <> "01", True, False)

                        .Q09nifrepresentantelegal = ("" & Rd.GetValue(Rd.GetOrdinal("NIFRespIES"))).Replace(" ", "")
                        .Q09niftoc = ("" & Rd.GetValue(Rd.GetOrdinal("NIFTocIES"))).Replace(" ", "")

                    End With

                    ' Copies the NIFs after Rosto is filled, so both levels hold the same stripped
                    ' values.
                    .nifrepresentante = .Rosto.Q09nifrepresentantelegal
                    .niftoc = .Rosto.Q09niftoc

                End With

                Me.m_Activa = True
                ' The reader must be closed before the same command runs again on this connection.
                Rd.Close()
                Me.m_MaxOperacoes = 0

                ' The UPDATE assigns AnexoIES its own value, so no data changes, and its row count
                ' gives the number of P, L, O and A rows for this code. It reuses the @CodIES
                ' parameter that is still on Cmd.
                szSQL = "UPDATE IESDA_V SET AnexoIES = M.AnexoIES " _
                      & " FROM IESDA AS R INNER JOIN IESDA_V AS M ON R.IdIES = M.IdIES " _
                      & " WHERE R.CodIES = @CodIES AND M.AnexoIES IN ( 'P', 'L', 'O', 'A' ) "

                With Cmd
                    .CommandType = CommandType.Text
                    .CommandTimeout = Me.m_TpConn
                    .CommandText = szSQL
                    nLinhas = .ExecuteNonQuery()
                End With

                ' For example, three matching annex rows leave m_MaxOperacoes at 3.
                Me.m_MaxOperacoes += nLinhas

                Exit Try

            Else
                Me.m_Mensagem = "Registo da IES-DA não foi encontrado."
            End If
        Catch ex As SqlException
            Me.m_Activa = False
            Me.m_Mensagem = "Erro (SQL):" & ex.Message
        Catch ex As DataException
            Me.m_Activa = False
            Me.m_Mensagem = "Erro (DATA):" & ex.Message
        Catch ex As Exception
            Me.m_Activa = False
            Me.m_Mensagem = "Erro (SYS):" & ex.Message
        End Try
        Try
            ' Closes a reader left open when an exception came between ExecuteReader and Close,
            ' and ignores any error in doing so.
            If Rd IsNot Nothing Then
                If Rd.IsClosed = False Then
                    Rd.Close()
                End If
                Rd = Nothing
            End If
        Catch ex As Exception
        End Try
        Return Me.m_Activa
    End Function

End Class
