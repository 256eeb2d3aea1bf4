<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIES
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIES))
        Me.GroupB = New System.Windows.Forms.GroupBox()
        Me.btnFile = New System.Windows.Forms.Button()
        Me.lblFile = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblAno = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblNIF = New System.Windows.Forms.Label()
        Me.LblEmpresa = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnXML = New System.Windows.Forms.Button()
        Me.SaveFileDlg = New System.Windows.Forms.SaveFileDialog()
        Me.BarraP = New System.Windows.Forms.ProgressBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblMSG = New System.Windows.Forms.Label()
        Me.BackWork = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupB.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupB
        '
        Me.GroupB.Controls.Add(Me.btnFile)
        Me.GroupB.Controls.Add(Me.lblFile)
        Me.GroupB.Controls.Add(Me.Button1)
        Me.GroupB.Controls.Add(Me.PictureBox2)
        Me.GroupB.Controls.Add(Me.lblAno)
        Me.GroupB.Controls.Add(Me.Label4)
        Me.GroupB.Controls.Add(Me.Label3)
        Me.GroupB.Controls.Add(Me.Label1)
        Me.GroupB.Controls.Add(Me.lblNIF)
        Me.GroupB.Controls.Add(Me.LblEmpresa)
        Me.GroupB.Location = New System.Drawing.Point(4, 89)
        Me.GroupB.Name = "GroupB"
        Me.GroupB.Size = New System.Drawing.Size(537, 125)
        Me.GroupB.TabIndex = 1
        Me.GroupB.TabStop = False
        '
        'btnFile
        '
        Me.btnFile.Image = My.Resources.Resources.Export_16
        Me.btnFile.Location = New System.Drawing.Point(8, 87)
        Me.btnFile.Name = "btnFile"
        Me.btnFile.Size = New System.Drawing.Size(50, 32)
        Me.btnFile.TabIndex = 7
        Me.btnFile.UseVisualStyleBackColor = True
        '
        'lblFile
        '
        Me.lblFile.BackColor = System.Drawing.SystemColors.Window
        Me.lblFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFile.Location = New System.Drawing.Point(58, 87)
        Me.lblFile.Name = "lblFile"
        Me.lblFile.Size = New System.Drawing.Size(472, 32)
        Me.lblFile.TabIndex = 6
        Me.lblFile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(312, 48)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox2.Image = My.Resources.Resources.IES_AL
        Me.PictureBox2.Location = New System.Drawing.Point(490, 40)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(40, 36)
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'lblAno
        '
        Me.lblAno.BackColor = System.Drawing.SystemColors.Window
        Me.lblAno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAno.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAno.Location = New System.Drawing.Point(204, 48)
        Me.lblAno.Name = "lblAno"
        Me.lblAno.Size = New System.Drawing.Size(66, 21)
        Me.lblAno.TabIndex = 5
        Me.lblAno.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(170, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 21)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "ANO"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(8, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 21)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "NOME"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(8, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 21)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "NIF "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNIF
        '
        Me.lblNIF.BackColor = System.Drawing.SystemColors.Window
        Me.lblNIF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNIF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNIF.Location = New System.Drawing.Point(58, 48)
        Me.lblNIF.Name = "lblNIF"
        Me.lblNIF.Size = New System.Drawing.Size(117, 21)
        Me.lblNIF.TabIndex = 1
        Me.lblNIF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEmpresa
        '
        Me.LblEmpresa.BackColor = System.Drawing.SystemColors.Window
        Me.LblEmpresa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblEmpresa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblEmpresa.Location = New System.Drawing.Point(58, 16)
        Me.LblEmpresa.Name = "LblEmpresa"
        Me.LblEmpresa.Size = New System.Drawing.Size(472, 21)
        Me.LblEmpresa.TabIndex = 0
        Me.LblEmpresa.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnExit
        '
        Me.btnExit.Image = My.Resources.Resources.Exit_24
        Me.btnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnExit.Location = New System.Drawing.Point(435, 220)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(106, 36)
        Me.btnExit.TabIndex = 3
        Me.btnExit.Text = "Sair"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(4, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(537, 80)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'btnXML
        '
        Me.btnXML.Enabled = False
        Me.btnXML.Image = My.Resources.Resources.Guardar_24
        Me.btnXML.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnXML.Location = New System.Drawing.Point(316, 220)
        Me.btnXML.Name = "btnXML"
        Me.btnXML.Size = New System.Drawing.Size(113, 36)
        Me.btnXML.TabIndex = 0
        Me.btnXML.Text = "Gravar "
        Me.btnXML.UseVisualStyleBackColor = True
        '
        'BarraP
        '
        Me.BarraP.BackColor = System.Drawing.Color.SteelBlue
        Me.BarraP.Location = New System.Drawing.Point(12, 236)
        Me.BarraP.Name = "BarraP"
        Me.BarraP.Size = New System.Drawing.Size(290, 16)
        Me.BarraP.TabIndex = 5
        Me.BarraP.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(324, 44)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "IES - v2012/2020"
        '
        'lblMSG
        '
        Me.lblMSG.BackColor = System.Drawing.Color.PowderBlue
        Me.lblMSG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMSG.Location = New System.Drawing.Point(6, 220)
        Me.lblMSG.Name = "lblMSG"
        Me.lblMSG.Size = New System.Drawing.Size(307, 36)
        Me.lblMSG.TabIndex = 7
        Me.lblMSG.Text = "Criar ficheiro XML, aguarde um momento por favor..."
        Me.lblMSG.Visible = False
        '
        'BackWork
        '
        '
        'Timer1
        '
        Me.Timer1.Interval = 250
        '
        'Timer2
        '
        '
        'frmIES
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(546, 263)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BarraP)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.GroupB)
        Me.Controls.Add(Me.btnXML)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblMSG)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmIES"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Criar Ficheiro IES em XML"
        Me.GroupB.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnXML As System.Windows.Forms.Button
    Friend WithEvents GroupB As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents LblEmpresa As System.Windows.Forms.Label
    Friend WithEvents lblNIF As System.Windows.Forms.Label
    Friend WithEvents lblAno As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnFile As System.Windows.Forms.Button
    Friend WithEvents lblFile As System.Windows.Forms.Label
    Friend WithEvents SaveFileDlg As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BarraP As System.Windows.Forms.ProgressBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblMSG As System.Windows.Forms.Label
    Friend WithEvents BackWork As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
End Class
