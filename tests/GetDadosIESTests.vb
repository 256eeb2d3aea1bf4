' Loading (job 2) and the data side of writing (job 4) through GetDadosIES against the SQL Server
' stand-in (tests/run exports IES_LIGACAO; data in tests/dados.sql), and the file rules of the form's
' ConverteFicheiro.
Public Class GetDadosIESTests
    Private Shared ReadOnly Ligacao As String = Environment.GetEnvironmentVariable("IES_LIGACAO")

    ' As frmIES.IniciarForm: a GetDadosIES over a new IESDA, then GetDadosEmpresa.
    Private Shared Function Carregar(cod As String, ByRef ies As IESDA) As GetDadosIES
        ies = New IESDA
        Dim d As New GetDadosIES(Ligacao, 5, cod, ies)
        If d.Activa Then d.GetDadosEmpresa()
        Return d
    End Function

    Private Shared Function Processar(cod As String, ByRef ies As IESDA) As GetDadosIES
        Dim d = Carregar(cod, ies)
        Assert.True(d.ProcessarIES(), d.Mensagem)
        Return d
    End Function

    <Fact>
    Public Sub CarregarDeclaracao_PreencheEmpresaEORosto()
        Dim ies As IESDA = Nothing
        Dim d = Carregar("T2019", ies)
        Assert.True(d.Activa, d.Mensagem)
        Assert.Equal("Teste SNC, Lda", d.Empresa)
        Assert.Equal("500100200", ies.nif)
        Assert.Equal("2019", ies.ano)
        Assert.Equal("212345672", ies.nifrepresentante)
        With ies.Rosto
            Assert.Equal({"2019", "500100200", "62010", "1", "01", "212345672", "234567899"}, {.Q01ano, .Q03nif, .Q041, .Q043, .Q081, .Q09nifrepresentantelegal, .Q09niftoc})
            Assert.Equal({#1/1/2019#, #12/31/2019#}, {.Q011inicio, .Q011fim})
            Assert.Equal({3107, 2, 3, 2}, {CInt(.Q02codSF), .Q042, .Q044, .Q07opcao})
            Assert.False(.Q082Specified)
        End With
        ' A company whose situation is not 01 has its date.
        Carregar("T2018S", ies)
        Assert.Equal("03", ies.Rosto.Q081)
        Assert.True(ies.Rosto.Q082Specified)
        Assert.Equal(#6/30/2018#, ies.Rosto.Q082)
    End Sub

    <Fact>
    Public Sub CarregarDeclaracao_CodigoDesconhecido()
        Dim ies As IESDA = Nothing
        Dim d = Carregar("TNENHUM", ies)
        Assert.False(d.Activa)
        Assert.Equal("Registo da IES-DA não foi encontrado.", d.Mensagem)
    End Sub

    <Fact>
    Public Sub GravarDeclaracao_ProcessarIESEventosEXml()
        Dim ies As IESDA = Nothing, maxOp = -1, passos = 0, fim = 0
        Dim d = Carregar("T2019", ies)
        AddHandler d.OnBegin, Sub(n As Integer) maxOp = n
        AddHandler d.OnExecute, Sub() passos += 1
        AddHandler d.OnStop, Sub() fim += 1
        Assert.True(d.ProcessarIES(), d.Mensagem)
        ' The 13 annex A, L, O and P rows of T2019 (not its annex B row), one OnExecute each.
        Assert.Equal({13, 13, 1}, {maxOp, passos, fim})
        Dim sw As New StringWriter
        Call New XmlSerializer(GetType(IESDA)).Serialize(sw, ies)
        For Each s In {"<Q04B-A5212-3>12.5", "<Q03-L01>100.5", "<Q05A-05301A-CAE-1>46190</", "<AnexoO>", "<AnexoP>"}
            Assert.Contains(s, sw.ToString())
        Next
    End Sub

    <Fact>
    Public Sub ProcessarIES_AnexoASNC()
        Dim ies As IESDA = Nothing
        Processar("T2019", ies)
        Dim a = Assert.IsType(Of AnexoASNCType)(ies.Item)
        ' NormaIES 1: option 2, NCRF.
        Assert.Equal("NCRF", a.id)
        Assert.Equal(CSByte(2), a.Q02Aopcao)
        Assert.Equal({12.5D, 3D}, {a.Q04BA52123, a.Q05A0505AA54312soma})
        Assert.True(a.Q05A0505Aindicador)
        Assert.False(a.Q05A0530Aindicador)
        ' Set: the option, both amounts and both indicators; the zero A52124 and unknown A99999 are not.
        Dim marcados = GetType(AnexoASNCType).GetProperties().Where(Function(p) p.Name.EndsWith("Specified") AndAlso CBool(p.GetValue(a))).Select(Function(p) p.Name).OrderBy(Function(s) s)
        Assert.Equal({"Q02AopcaoSpecified", "Q04BA52123Specified", "Q05A0505AA54312somaSpecified", "Q05A0505AindicadorSpecified", "Q05A0530AindicadorSpecified"}, marcados)
        ' A0530A2 is blank: the list keeps A0530A1 and A0530A3 in order.
        Assert.Equal({"62010", "46190"}, a.Q05A05301Alista.Select(Function(l) l.Q05A05301ACAE1))
        Assert.Equal("Bases de preparação", a.Q05A0501Adivulgacao)
        Assert.Equal("Outras informações", a.Q06061AOutrasInformacoes)
        ' The declaration's own NormaIES, 3: option 4, NC-ME.
        Processar("T2018S", ies)
        a = DirectCast(ies.Item, AnexoASNCType)
        Assert.Equal({"NC-ME", "4"}, {a.id, CStr(a.Q02Aopcao)})
    End Sub

    <Fact>
    Public Sub ProcessarIES_AnexosLOP()
        Dim ies As IESDA = Nothing
        Processar("T2019", ies)
        With ies.AnexoL
            Assert.True(.Q07opcao AndAlso .Q07opcaoSpecified)
            Assert.Equal(100.5D, .Q03L01)
            Assert.False(.Q03L02Specified)
        End With
        ' Lines rounded half to even; the total from the unrounded amounts.
        Assert.Equal({"1:2", "2:2", "soma:3"}, ies.AnexoO.Q03lista.Select(Function(l) l.Q031 & ":" & l.Q032).Concat({"soma:" & ies.AnexoO.Q03soma}))
        Assert.Equal({"1:2", "2:10", "soma:12"}, ies.AnexoP.Q03lista.Select(Function(l) l.Q031 & ":" & l.Q032).Concat({"soma:" & ies.AnexoP.Q03soma}))
        Assert.True(ies.AnexoO.Q03somaSpecified AndAlso ies.AnexoP.Q03somaSpecified)
    End Sub

    <Fact>
    Public Sub ProcessarIES_AnexoAAntesDe2010()
        Dim ies As IESDA = Nothing
        Processar("T2008", ies)
        Dim a = Assert.IsType(Of AnexoAType)(ies.Item)
        Assert.Equal(100D, a.Q03A01011)
        ' After 2006 column 3 of A01 is dropped; a zero is dropped, but kept in column 3 of A02.
        Assert.Equal({True, False, False, True}, {a.Q03A01011Specified, a.Q03A01013Specified, a.Q03A01021Specified, a.Q04A02013Specified})
        Assert.True(a.Q050501Nota1indicador AndAlso a.Q050501Nota1indicadorSpecified)
        Assert.Equal("Nota um", a.Q050501Nota1comentario)
        Processar("T2006", ies)
        Assert.True(DirectCast(ies.Item, AnexoAType).Q03A01013Specified)
    End Sub

    <Fact>
    Public Sub ProcessarIES_AnexoQueFalhaParaOsSeguintes()
        Dim ies As IESDA = Nothing, fim = 0
        Dim d = Carregar("T2008E", ies)
        AddHandler d.OnStop, Sub() fim += 1
        ' Annex A code A010 is too short for annex A's rules.
        Assert.False(d.ProcessarIES())
        Assert.StartsWith("Anexo A - Erro (SYS):", d.Mensagem)
        Assert.Equal(1, fim)
        Assert.True(ies.Item Is Nothing AndAlso ies.AnexoL Is Nothing AndAlso ies.AnexoO Is Nothing AndAlso ies.AnexoP Is Nothing)
    End Sub

    <Fact>
    Public Sub ConverteFicheiro_BooleanosLatin1ENiveis()
        Dim orig = Path.GetTempFileName(), dest = Path.GetTempFileName()
        File.WriteAllLines(orig, {"<a>true</a><b>True</b><c>false</c><d>False</d><e>Informação</e>",
            "<Q03A-A5001-1>1500.00</Q03A-A5001-1><Q04A-1>2.00</Q04A-1><Q05A-0505A-A5431-2-soma>3.00</Q05A-0505A-A5431-2-soma>",
            "<Q06-061A-A8001>4.00</Q06-061A-A8001><Q03-L01>5.00</Q03-L01><Q04-L20>6.00</Q04-L20><Q07-L57>7.00</Q07-L57>"}, Encoding.Default)
        Dim args As Object() = {orig, dest, Nothing}
        Using f As New frmIES(Ligacao, "T2019")
            Assert.True(CBool(GetType(frmIES).GetMethod("ConverteFicheiro", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, args)), CStr(args(2)))
        End Using
        Dim esperado = String.Join(Environment.NewLine, {"<a>1</a><b>1</b><c>0</c><d>0</d><e>Informação</e>",
            "<Q03A-A5001-1>1500.</Q03A-A5001-1><Q04A-1>2.</Q04A-1><Q05A-0505A-A5431-2-soma>3.</Q05A-0505A-A5431-2-soma>",
            "<Q06-061A-A8001>4.</Q06-061A-A8001><Q03-L01>5.</Q03-L01><Q04-L20>6.</Q04-L20><Q07-L57>7.00</Q07-L57>", ""})
        Assert.Equal(Encoding.GetEncoding(28591).GetBytes(esperado), File.ReadAllBytes(dest))
        File.Delete(orig)
        File.Delete(dest)
    End Sub

    <Fact>
    Public Sub ModBase_TextosVaziosEPreenchidos()
        ' ModBase is a Friend module of the program.
        Dim m = GetType(GetDadosIES).Assembly.GetType("IES.Cyraren.Rotinas.ModBase")
        Dim v = Function(t As String) CDec(m.GetMethod("ValSQL").Invoke(Nothing, {t}))
        Dim d = Function(t As String) CDate(m.GetMethod("CVTextoData").Invoke(Nothing, {t}))
        ' Callers pass "" & a column's value, written in the user's culture (Portuguese).
        Dim c = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-PT")
        Try
            Assert.Equal({0D, 12.5D, -3D}, {v(""), v("" & 12.5D), v("" & -3D)})
            Assert.Equal({Nothing, #12/31/2019#}, {d(""), d("" & #12/31/2019#)})
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = c
        End Try
    End Sub
End Class
