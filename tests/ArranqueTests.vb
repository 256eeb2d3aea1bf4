' Job 1: IES.exe started with Mono as the accounting program starts it, against the SQL Server stand-in
' (tests/run exports IES_LIGACAO) on the test's display. The outcomes are told apart by the X windows
' that appear: Mono names each window after its form's or control's text (xdotool reads that name
' in Latin-1, so the patterns skip the accented letters).
Public Class ArranqueTests

    <Fact>
    Public Sub Arranque_ValidaArgumentosEAbreFormulario()
        Dim b As New SqlConnectionStringBuilder(Environment.GetEnvironmentVariable("IES_LIGACAO"))
        Dim sete = {"v10.XML.CTB", b.DataSource, b.InitialCatalog, b.UserID, "xxxx" & b.Password, "5", "F2019A"}
        Assert.True(Janela(sete.Take(6), "^Valida.*o de entrada$"))
        Assert.True(Janela({"outra"}.Concat(sete.Skip(1)), "^Chamada Inv.*lida$"))
        ' The company's name shows once frmIES has read the declaration over the connection built.
        Assert.True(Janela(sete, "^Arranque Teste, Lda$"))
    End Sub

    ' Starts IES.exe with args; True if a window whose name fits the pattern appears within 30 s.
    Private Shared Function Janela(args As IEnumerable(Of String), padrao As String) As Boolean
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "IES.exe")
        Dim psi As New Diagnostics.ProcessStartInfo("mono", """" & exe & """ " & String.Join(" ", args.Select(Function(a) """" & a & """"))) With {.UseShellExecute = False}
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Using p = Diagnostics.Process.Start(psi)
            Try
                Dim fim = Now.AddSeconds(30)
                While Now < fim
                    Using x = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("xdotool", "search --name """ & padrao & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                        If x.StandardOutput.ReadToEnd().Trim() <> "" Then Return True
                    End Using
                    Threading.Thread.Sleep(250)
                End While
                Return False
            Finally
                If Not p.HasExited Then p.Kill()
                p.WaitForExit()
            End Try
        End Using
    End Function
End Class
