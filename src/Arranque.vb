''' <summary>
''' Validates the command-line call (exactly seven arguments, the first a fixed marker), builds a
''' SQL Server connection string from the next five and opens frmIES with it and the seventh.
''' </summary>
Module Arranque


    ' Cria e apresenta o formulário
    <STAThread()> _
    Public Sub Main()
        Dim ParamRaw As New ArrayList
        For index = 0 To My.Application.CommandLineArgs.Count - 1
            ParamRaw.Add(My.Application.CommandLineArgs(index))
        Next

        ' Both too few and too many arguments show the message and end the program.
        If ParamRaw.Count <> 7 Then
            MsgBox(My.Application.Info.ProductName & " - Parametros incompletos.", _
                        MsgBoxStyle.Critical, "Validação de entrada")
            Exit Sub
        ElseIf ParamRaw(0) <> "v10.XML.CTB" Then
            MsgBox(My.Application.Info.ProductName & " - Acesso não autorizado.", _
                        MsgBoxStyle.Critical, "Chamada Inválida")
            Exit Sub

        Else
            Dim sCTBA_IES_ConnectionStringBuilder As New System.Data.SqlClient.SqlConnectionStringBuilder()
            sCTBA_IES_ConnectionStringBuilder("SERVER") = ParamRaw(1)
            sCTBA_IES_ConnectionStringBuilder("DATABASE") = ParamRaw(2)
            sCTBA_IES_ConnectionStringBuilder("UID") = ParamRaw(3)
            ' The first four characters of the password argument are dropped; an argument shorter
            ' than four characters makes Substring throw.
            sCTBA_IES_ConnectionStringBuilder("PWD") = ParamRaw(4).ToString.Substring(4)
            sCTBA_IES_ConnectionStringBuilder("Connect Timeout") = ParamRaw(5)

            Dim sParamEXERCICIO As String = ParamRaw(6)
            ' Application.Run blocks until the form closes, and then Main returns.
            Application.Run(New frmIES(sCTBA_IES_ConnectionStringBuilder.ConnectionString, sParamEXERCICIO))
        End If
    End Sub

End Module
