' Builds the IES-DA XML declaration file for one company and can check a finished file against its
' XSD. After the form loads, a one-shot timer creates GetDadosIES, which loads the company data
' into the shared IESDA object. The user picks a destination file, and the generate button runs
' ProcessarIES. A background worker then serializes IESDA to Tmp.txt in the startup folder, and
' ConverteFicheiro rewrites it line by line into the chosen file. m_Result and m_Message carry the
' outcome between the serializer, the completion handler and the on-screen status label.
#Region "Imports..."
Imports System.IO
Imports System.Data.SqlClient
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Text
#End Region

Public Class frmIES

#Region "Variaveis privadas..."
    Private sConnection As String
    ''' <summary>
    ''' Connect timeout taken from the connection string in the constructor and handed to
    ''' GetDadosIES along with the string itself.
    ''' </summary>
    Private tpConn As Integer
    Private CodIES As String
    ''' <summary>
    ''' Declared WithEvents so the Handles clauses in the progress region can react to its OnBegin,
    ''' OnExecute and OnStop events.
    ''' </summary>
    Private WithEvents m_Dados As GetDadosIES
    Private m_IES As IESDA
    ''' <summary>
    ''' Shared outcome flag and error text. WriteXML sets them on the worker thread, and
    ''' BackWork_RunWorkerCompleted reads them afterwards, so the serializer must finish before the
    ''' completion handler runs.
    ''' </summary>
    Private m_Result As Boolean
    Private m_Message As String
#End Region

#Region "Construtor..."
    Public Sub New(ByVal sConn As String, ByVal sIES As String)
        InitializeComponent()
        sConnection = sConn
        'tempo de connection
        With New SqlConnectionStringBuilder(sConn)
            ' Only ConnectTimeout is read from the builder; the builder itself is discarded at End
            ' With.
            tpConn = .ConnectTimeout
        End With
        'Chave empresa
        CodIES = sIES
        ' The completed handler has no Handles clause, so it is attached here; without this line
        ' the conversion, temp-file cleanup and result display would never run.
        AddHandler BackWork.RunWorkerCompleted, AddressOf BackWork_RunWorkerCompleted
    End Sub
#End Region

#Region "Form ..."
    Private Sub frmIES_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Me.Text & "v" & My.Application.Info.Version.ToString
        ' Loading is deferred to Timer2 so the form is shown first. The group and exit button stay
        ' disabled until IniciarForm finishes.
        Timer2.Enabled = True
        Me.GroupB.Enabled = False
        btnExit.Enabled = False
    End Sub

    ''' <summary>
    ''' Creates a fresh IESDA and GetDadosIES pair. After GetDadosEmpresa succeeds, the company name
    ''' comes from GetDadosIES, while NIF and year are read back from the same IESDA instance.
    ''' </summary>
    Private Sub IniciarForm()
        'inicializar dados
        m_IES = New IESDA
        m_Dados = New GetDadosIES(sConnection, tpConn, CodIES, m_IES)
        With m_Dados
            ' AndAlso means GetDadosEmpresa is only attempted when Activa is True.
            If .Activa AndAlso .GetDadosEmpresa Then
                ' Preencher form...
                LblEmpresa.Text = .Empresa
                lblNIF.Text = m_IES.nif
                lblAno.Text = m_IES.ano
            Else
                ' On failure the reason is shown in the file label and both action buttons are
                ' disabled. The group and exit button are still enabled below, so the user can
                ' read the message and leave.
                lblFile.Text = .Mensagem
                btnFile.Enabled = False
                btnXML.Enabled = False
            End If
        End With
        Me.GroupB.Enabled = True
        btnExit.Enabled = True

    End Sub
#End Region

#Region "Procedimento de Geração..."
    ''' <summary>
    ''' Disables all three buttons, then runs ProcessarIES synchronously. The XML writing is handed
    ''' to the background worker; only Exit is re-enabled here, and the other buttons stay off.
    ''' </summary>
    Private Sub btnXML_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnXML.Click
        'bloquear botões...
        btnXML.Enabled = False
        btnFile.Enabled = False
        btnExit.Enabled = False
        'Vamos correr a rotina...
        If Not m_Dados.ProcessarIES Then
            MsgBox(m_Dados.Mensagem, vbCritical)
        Else
            'versao ficheiro
            m_IES.versao = 6

            'Criar XML
            Timer1.Enabled = True
            With lblMSG
                .TextAlign = ContentAlignment.TopLeft
                .Text = " Criar ficheiro XML, aguarde um momento..."
                .Refresh()
                .Visible = True
            End With
            ' Starts BackWork_DoWork; the label text and Timer1 animation set above stay visible
            ' until the completed handler replaces them.
            BackWork.RunWorkerAsync()
        End If
        'desbloquear botões
        btnExit.Enabled = True
    End Sub


    ''' <summary>
    ''' Runs the same sequence as btnXML_Click entirely on the UI thread. It serializes through
    ''' WriteXMLNew, then converts Tmp.txt into the chosen file, with message boxes marking each
    ''' stage.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'bloquear botões...
        btnXML.Enabled = False
        btnFile.Enabled = False
        btnExit.Enabled = False
        'Vamos correr a rotina...
        If Not m_Dados.ProcessarIES Then
            MsgBox(m_Dados.Mensagem, vbCritical)
        Else
            'versao ficheiro
            m_IES.versao = 6

            'Criar XML
            With lblMSG
                .TextAlign = ContentAlignment.TopLeft
                .Text = " Criar ficheiro XML, aguarde um momento..."
                .Refresh()
                .Visible = True
            End With
            MsgBox("VAMOS CRIAR FICHEIRO XML")

            ' The conversion only runs when serialization left m_Result True. Both branches then
            ' report m_Result and m_Message in the same way.
            If WriteXMLNew(m_IES) Then
                Timer1.Enabled = False
                If m_Result Then
                    'ajustar ficheiro de temporário para ficheiro destino...
                    m_Result = ConverteFicheiro(Application.StartupPath & "\Tmp.txt", Me.lblFile.Text, m_Message)
                End If
                Try
                Catch ex As Exception
                    m_Result = False
                    m_Message = "ERRO AO ELIMINAR FICHEIRO DE APOIO"
                End Try
                BarraP.Visible = False
                lblMSG.TextAlign = ContentAlignment.MiddleLeft
                If Not m_Result Then
                    lblMSG.Text = m_Message
                    lblMSG.BackColor = Color.Red
                    lblMSG.ForeColor = Color.White
                    MsgBox(m_Message)
                Else
                    lblMSG.Text = "Ficheiro criado com sucesso."
                End If
                btnExit.Enabled = True
            Else
                lblMSG.TextAlign = ContentAlignment.MiddleLeft
                If Not m_Result Then
                    lblMSG.Text = m_Message
                    lblMSG.BackColor = Color.Red
                    lblMSG.ForeColor = Color.White
                    MsgBox(m_Message)
                Else
                    lblMSG.Text = "Ficheiro criado com sucesso."
                End If
                btnExit.Enabled = True
            End If
        End If
        'desbloquear botões
        btnExit.Enabled = True
    End Sub

    ''' <summary>
    ''' Serializes IESDA into Tmp.txt with StreamWriter's default encoding, unlike WriteXML, which
    ''' forces Encoding.Default. The result is also stored in m_Result.
    ''' </summary>
    Private Function WriteXMLNew(ByVal Dados As IESDA) As Boolean
        '
        ' nova versão tem que fazer serialização em memória para 
        '  ajustar dados e não permitir nível 0 para trimestres depois...
        '
        Try
            MsgBox("CRIAR FICHEIRO AOUT")
            Dim objStreamWrite As New StreamWriter(Application.StartupPath & "\Tmp.txt")
            MsgBox("DEF.....NIR XML")
            Dim x As New XmlSerializer(GetType(IESDA))
            MsgBox("fim da definição")
            Try
                m_Result = True
                x.Serialize(objStreamWrite, Dados)
                objStreamWrite.Close()
                MsgBox("FIM FILE")
            Catch IO As IOException
                m_Message = "Erro IO:" & IO.Message
                m_Result = False
            Catch Xml As XmlException
                m_Message = "Erro XML:" & Xml.Message
                m_Result = False
            Catch ex As Exception
                m_Message = "Erro Geral:" & ex.Message
                m_Result = False
            End Try
        Catch ex As Exception
            m_Message = "Erro de Serialização:" & ex.Message
            m_Result = False
        End Try
        Return m_Result
    End Function

    ''' <summary>
    ''' Worker-thread serializer: writes IESDA to Tmp.txt in the startup folder and reports success
    ''' through m_Result and m_Message, not through any control.
    ''' </summary>
    Private Function WriteXML(ByVal FullNameXml As String, ByVal Dados As IESDA) As Boolean
        Dim x As New XmlSerializer(GetType(IESDA))
        ' Written with Encoding.Default because ConverteFicheiro reads Tmp.txt back with the same
        ' encoding.
        Dim objStreamWrite As New StreamWriter(Application.StartupPath & "\Tmp.txt", False, Encoding.Default)
        Try
            Try
                m_Result = True
                x.Serialize(objStreamWrite, Dados)
                objStreamWrite.Close()
            Catch IO As IOException
                m_Message = "Erro IO:" & IO.Message
                m_Result = False
            Catch Xml As XmlException
                m_Message = "Erro XML:" & Xml.Message
                m_Result = False
            Catch ex As Exception
                m_Message = "Erro Geral:" & ex.Message
                m_Result = False
            End Try
        Catch ex As Exception
            m_Message = "Erro de Serialização:" & ex.Message
            m_Result = False
        End Try
        Return m_Result
    End Function

    ''' <summary>
    ''' Copies sOrigem to sDestino line by line, rewriting text on each line. It returns False and
    ''' fills MsgErro on any exception; the caller deletes the temp file afterwards.
    ''' </summary>
    Private Function ConverteFicheiro(ByVal sOrigem As String, ByVal sDestino As String, ByRef MsgErro As String) As Boolean
        Dim Result As Boolean = False
        Dim fp As StreamWriter
        Dim Linha As String

        Try
            'Modificar label informação
            With lblMSG
                .TextAlign = ContentAlignment.TopLeft
                .Text = "Ajustar dados no ficheiro XML..."
                .Refresh()
            End With
            ' The bar counts lines read, starting from a guessed maximum of 1500.
            With BarraP
                .Value = 0
                .Visible = True
                .Maximum = 1500
            End With
            MsgErro = ""
            Linha = ""
            Dim readFile As FileStream = New FileStream(sOrigem, FileMode.Open, FileAccess.Read, FileShare.Read)
            Dim srOri As StreamReader = New StreamReader(readFile, Encoding.Default)
            ' Code page 28591 is ISO-8859-1 (Latin-1), so the output encoding can differ from the
            ' Encoding.Default input.
            fp = New StreamWriter(sDestino, False, Encoding.GetEncoding(28591))
            While srOri.Peek() > -1
                '
                If BarraP.Value = BarraP.Maximum Then
                    BarraP.Maximum = BarraP.Maximum + 100
                End If
                BarraP.Value = BarraP.Value + 1
                Linha = srOri.ReadLine
                ' "alterar valores Boolean
                Linha = Linha.Replace("True", "1")
                Linha = Linha.Replace("true", "1")
                Linha = Linha.Replace("False", "0")
                Linha = Linha.Replace("false", "0")
                ' Ajuste de Níveis
                Linha = Linha.Replace("00</Q03A", "</Q03A")
                Linha = Linha.Replace("00</Q04A", "</Q04A")
                Linha = Linha.Replace("00</Q05A", "</Q05A")
                Linha = Linha.Replace("00</Q06-061A", "</Q06-061A")
                Linha = Linha.Replace("00</Q03-L", "</Q03-L")
                Linha = Linha.Replace("00</Q04-L", "</Q04-L")
                ' "Escrever novo registo no ficheiro
                fp.WriteLine(Linha)
            End While
            srOri.Close()
            fp.Close()
            Result = True
        Catch ex As Exception
            Result = False
            MsgErro = "ERRO CONVERSÃO XML: " & ex.Message
        End Try
        Return Result
    End Function



    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFile.Click
        With SaveFileDlg
            .Filter = "Ficheiro XML|*.xml"
            'Se não existe ficheiro, deve intitular 
            If lblFile.Text.Trim.Length = 0 Then
                .FileName = "IES_" & m_IES.nif & "_" & m_IES.ano & ".xml"
            Else
                .FileName = lblFile.Text
            End If

            If .ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                lblFile.Text = .FileName
                btnXML.Enabled = True
            Else
                ' Cancelling disables generation even if a file had been chosen earlier, so btnXML
                ' only runs after a confirmed dialog.
                btnXML.Enabled = False
            End If
        End With
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ValidarXML()
    End Sub

    ''' <summary>
    ''' Reads the file named in lblFile through a schema-validating XmlReader. Each schema violation
    ''' is reported by ValidationCallBack while reading continues; other exceptions end the read
    ''' with a message.
    ''' </summary>
    Private Sub ValidarXML()
        Dim objXMLReader As XmlReader
        '--- set the XSD validation settings
        Dim appXmlValidatorSettings As New XmlReaderSettings()
        '--- add the XSD to the settings
        Try
            ' The schema is loaded from the xsd folder under the application directory for that
            ' target namespace. If it cannot be loaded, validation is abandoned.
            appXmlValidatorSettings.Schemas.Add _
                          ("http://www.portaldasfinancas.gov.pt/de/schema/IES-DA/2015", _
                            My.Application.Info.DirectoryPath & "\xsd\IES-DA.XSD")

            '--- set the validation type
            appXmlValidatorSettings.ValidationType = ValidationType.Schema
        Catch exp As Exception
            MsgBox("ERRO ESQUEMA:" & exp.Message)
            Exit Sub
        End Try
        ' With a handler attached, validation errors raise events instead of exceptions, so the
        ' whole file is read.
        AddHandler appXmlValidatorSettings.ValidationEventHandler, AddressOf ValidationCallBack
        objXMLReader = Nothing
        Try
            objXMLReader = XmlReader.Create(lblFile.Text, appXmlValidatorSettings)
            BarraP.Maximum = 25
            BarraP.Value = 1
            BarraP.Visible = True
            ' The bar cycles between 1 and 25 as a activity indicator, since the node count is
            ' unknown.
            While objXMLReader.Read
                If BarraP.Value >= BarraP.Maximum Then
                    BarraP.Value = 1
                Else
                    BarraP.Value += 1
                End If
            End While
            BarraP.Visible = False
            MsgBox("Validação/Leitura Terminada.")
            objXMLReader.Close()
        Catch ev As Exception
            MsgBox("erro:" & ev.Message)
            objXMLReader.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Called once per validation error or warning, each shown in its own message box.
    ''' </summary>
    Private Shared Sub ValidationCallBack(ByVal sender As Object, _
                                      ByVal e As System.Xml.Schema.ValidationEventArgs)
        MsgBox("Validation Error: " & e.Message)
    End Sub

#End Region

#Region "Progress bar..."
    ''' <summary>
    ''' GetDadosIES announces how many steps follow, which becomes the bar's Maximum.
    ''' </summary>
    Private Sub m_Dados_OnBegin(ByVal MaxOperacoes As Integer) Handles m_Dados.OnBegin
        With Me.lblMSG
            .TextAlign = ContentAlignment.TopLeft
            .Visible = True
            .Text = " Copiar valores XML..."
            .Refresh()
        End With
        With Me.BarraP
            .Visible = True
            .Minimum = 0
            .Maximum = MaxOperacoes
            .Value = 0
        End With
    End Sub
    ''' <summary>
    ''' Setting Value past Maximum throws, so extra steps beyond MaxOperacoes show an error box
    ''' instead of ending processing.
    ''' </summary>
    Private Sub m_Dados_OnExecute() Handles m_Dados.OnExecute
        Try
            With BarraP
                .Value += 1
            End With
        Catch ex As Exception
            MsgBox("Erro contador:" & ex.Message)
        End Try
    End Sub
    Private Sub m_Dados_OnStop() Handles m_Dados.OnStop
        With BarraP
            .Visible = False
        End With
        With Me.lblMSG
            .Visible = False
        End With
    End Sub
#End Region

#Region "Background Work..."
    ''' <summary>
    ''' Runs on the worker thread; the only outcome passed on is m_Result and m_Message.
    ''' </summary>
    Private Sub BackWork_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackWork.DoWork
        Call WriteXML(lblFile.Text, m_IES)

    End Sub

    ''' <summary>
    ''' Raised on the UI thread after DoWork. It stops the timer animation and converts Tmp.txt only
    ''' if serialization succeeded.
    ''' </summary>
    Private Sub BackWork_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        Timer1.Enabled = False
        If m_Result Then
            'ajustar ficheiro de temporário para ficheiro destino...
            m_Result = ConverteFicheiro(Application.StartupPath & "\Tmp.txt", Me.lblFile.Text, m_Message)
        End If
        ' The temp file is deleted on both success and failure. A delete error marks the whole run
        ' as failed.
        Try
            File.Delete(Application.StartupPath & "\Tmp.txt")
        Catch ex As Exception
            m_Result = False
            m_Message = "ERRO AO ELIMINAR FICHEIRO DE APOIO"
        End Try
        BarraP.Visible = False
        lblMSG.TextAlign = ContentAlignment.MiddleLeft
        If Not m_Result Then
            lblMSG.Text = m_Message
            lblMSG.BackColor = Color.Red
            lblMSG.ForeColor = Color.White
            MsgBox(m_Message)
        Else
            lblMSG.Text = "Ficheiro criado com sucesso."
        End If
        btnExit.Enabled = True
    End Sub

    ''' <summary>
    ''' Animates the bar while the worker runs. Any Maximum other than 251, or a full bar, resets it
    ''' to 0..251; otherwise it advances by one per tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            With BarraP
                'rever este procedimento é muito abrupto
                If .Maximum <> 251 Or .Value >= .Maximum Then ' como não funcionou obrigámos a dimensão máxima...
                    .Value = 0
                    .Maximum = 251
                    .Minimum = 0
                    .Visible = True
                Else
                    .Value += 1
                End If
            End With

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Disables itself first, so IniciarForm runs exactly once.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Enabled = False
        IniciarForm()
    End Sub
#End Region

End Class
