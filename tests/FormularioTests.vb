' The steps of jobs 2 to 6 that live in frmIES, driven as a user drives the form, against the SQL Server
' stand-in (tests/run exports IES_LIGACAO; data in tests/formulario.sql) under Xvfb. The designer's
' controls are Friend, so they are reached by reflection; modal windows are answered by a timer: under
' Mono a message box is a MessageBoxForm holding its text in msgbox_text, and SaveFileDialog runs a form
' of its own with the file name in a ComboBox and Save/Cancel buttons.
Public Class FormularioTests
    Implements IDisposable

    Private Shared ReadOnly Ligacao As String = Environment.GetEnvironmentVariable("IES_LIGACAO")
    Private ReadOnly Temp As String = Path.Combine(Path.GetTempPath(), "ies_formulario.xml")
    Private f As IES.frmIES

    ' Opens frmIES as Arranque does and pumps its events until Timer2 -> IniciarForm has run.
    Private Sub Abrir(cod As String, Optional sConn As String = Nothing)
        Dim carregado = False
        f = New IES.frmIES(If(sConn, Ligacao), cod)
        AddHandler f.Load, Sub() carregado = True
        f.Show()
        Esperar(Function() carregado AndAlso C("btnExit").Enabled)
    End Sub

    Private Function C(nome As String) As Object
        Return GetType(IES.frmIES).GetProperty(nome, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

    Private Shared Sub Esperar(feito As Func(Of Boolean))
        Dim fim = Now.AddSeconds(120)
        While Not feito()
            Assert.True(Now < fim, "tempo esgotado")
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ' Clicks a button whose handler opens modal windows, and hands each one to resposta once.
    Private Sub Clicar(nome As String, resposta As Action(Of Form))
        Dim vistos As New HashSet(Of Form)
        Using t As New Timer With {.Interval = 50}
            AddHandler t.Tick, Sub()
                                   For Each o In Application.OpenForms.Cast(Of Form).Where(Function(x) x IsNot f AndAlso vistos.Add(x)).ToArray()
                                       resposta(o)
                                   Next
                               End Sub
            t.Start()
            C(nome).PerformClick()
        End Using
    End Sub

    ' Clicks a button and returns the texts of the message boxes it shows, closing each.
    Private Function Mensagens(nome As String) As List(Of String)
        Dim textos As New List(Of String)
        Clicar(nome, Sub(o)
                         textos.Add(o.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(o))
                         o.DialogResult = DialogResult.OK
                     End Sub)
        Return textos
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If f IsNot Nothing AndAlso Not f.IsDisposed Then f.Dispose()
        File.Delete(Temp)
    End Sub

    <Fact>
    Public Sub Carregar_MostraEmpresaOuErroNaCaixaDoFicheiro()
        Abrir("F2019")
        Assert.Equal({"Formulário Teste, Lda", "503504564", "2019"}, {C("LblEmpresa").Text, C("lblNIF").Text, C("lblAno").Text})
        Assert.True(C("btnFile").Enabled)
        f.Dispose()
        ' A login the server refuses: its own message, not a later one.
        Abrir("F2019", New SqlConnectionStringBuilder(Ligacao) With {.Password = "errada"}.ConnectionString)
        Assert.StartsWith("Erro (SQL):Login failed", C("lblFile").Text)
        Assert.False(C("btnFile").Enabled Or C("btnXML").Enabled)
    End Sub

    <Fact>
    Public Sub EscolherFicheiro_NomePorOmissaoEGravarSoComFicheiro()
        Abrir("F2019")
        Dim nome As String = Nothing
        Clicar("btnFile", Sub(d)
                              Dim caixa = d.Controls.OfType(Of ComboBox)().First(Function(x) x.Text.EndsWith(".xml"))
                              nome = caixa.Text
                              caixa.Text = Temp
                              d.Controls.OfType(Of Button)().First(Function(x) x.Text = "Save").PerformClick()
                          End Sub)
        Assert.Equal("IES_503504564_2019.xml", nome)
        Assert.Equal(Temp, C("lblFile").Text)
        Assert.True(C("btnXML").Enabled)
        Clicar("btnFile", Sub(d) d.Controls.OfType(Of Button)().First(Function(x) x.Text = "Cancel").PerformClick())
        Assert.False(C("btnXML").Enabled)
    End Sub

    <Fact>
    Public Sub Gravar_EscreveDeclaracaoEmISO88591()
        Abrir("F2019")
        C("lblFile").Text = Temp
        C("btnXML").Enabled = True
        C("btnXML").PerformClick()
        Esperar(Function() C("lblMSG").Text = "Ficheiro criado com sucesso.")
        Dim xml = Encoding.GetEncoding(28591).GetString(File.ReadAllBytes(Temp))
        For Each parte In {"nif=""503504564""", "ano=""2019""", "<Q04B-A5212-3>12.5", "<Q05A-0505A-indicador>1<", "Preparação das contas"}
            Assert.Contains(parte, xml)
        Next
        Assert.False(File.Exists(Path.Combine(Application.StartupPath, "Tmp.txt")))
    End Sub

    <Fact>
    Public Sub Validar_UmaMensagemPorErroDeEsquemaEDepoisOFim()
        Abrir("F2019")
        C("lblFile").Text = Temp
        C("Button1").Visible = True
        For Each nif In {"503504564", "abc"}
            File.WriteAllText(Temp, "<IES-DA xmlns=""http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015"" versao=""6"" nif=""" & nif & """ ano=""2019""/>")
            Dim textos = Mensagens("Button1")
            Assert.Equal(If(nif = "abc", 2, 1), textos.Count)
            Assert.Equal("Validação/Leitura Terminada.", textos.Last)
            Assert.All(textos.Take(textos.Count - 1), Sub(t) Assert.StartsWith("Validation Error: ", t))
        Next
    End Sub

    <Fact>
    Public Sub Sair_FechaOFormulario()
        Abrir("F2019")
        C("btnExit").PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
