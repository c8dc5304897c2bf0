<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLogin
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLogin))
        Me.TxtCodCadBic = New System.Windows.Forms.TextBox()
        Me.MskCnpj = New System.Windows.Forms.MaskedTextBox()
        Me.TxtCmp1 = New System.Windows.Forms.TextBox()
        Me.TxtCmp2 = New System.Windows.Forms.TextBox()
        Me.TxtCmp3 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CmdValidar = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CmdEntrar = New System.Windows.Forms.Button()
        Me.CmdSair = New System.Windows.Forms.Button()
        Me.TxtSenha = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LstWEmpresas = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Lbl_Empresa = New System.Windows.Forms.Label()
        Me.LblDoc = New System.Windows.Forms.Label()
        Me.LblIns = New System.Windows.Forms.Label()
        Me.LblRaz = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.MskDocumento = New System.Windows.Forms.MaskedTextBox()
        Me.TxtInsMun = New System.Windows.Forms.TextBox()
        Me.lblVersao = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnContinuar = New System.Windows.Forms.Button()
        Me.LstLog = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmbCodUsr = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtCodCadBic
        '
        Me.TxtCodCadBic.Location = New System.Drawing.Point(152, 60)
        Me.TxtCodCadBic.Name = "TxtCodCadBic"
        Me.TxtCodCadBic.Size = New System.Drawing.Size(100, 20)
        Me.TxtCodCadBic.TabIndex = 0
        '
        'MskCnpj
        '
        Me.MskCnpj.Location = New System.Drawing.Point(273, 60)
        Me.MskCnpj.Mask = "99,999,999/9999-99"
        Me.MskCnpj.Name = "MskCnpj"
        Me.MskCnpj.Size = New System.Drawing.Size(108, 20)
        Me.MskCnpj.TabIndex = 1
        Me.MskCnpj.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'TxtCmp1
        '
        Me.TxtCmp1.Location = New System.Drawing.Point(420, 60)
        Me.TxtCmp1.MaxLength = 4
        Me.TxtCmp1.Name = "TxtCmp1"
        Me.TxtCmp1.Size = New System.Drawing.Size(40, 20)
        Me.TxtCmp1.TabIndex = 2
        '
        'TxtCmp2
        '
        Me.TxtCmp2.Location = New System.Drawing.Point(477, 60)
        Me.TxtCmp2.MaxLength = 4
        Me.TxtCmp2.Name = "TxtCmp2"
        Me.TxtCmp2.Size = New System.Drawing.Size(40, 20)
        Me.TxtCmp2.TabIndex = 3
        '
        'TxtCmp3
        '
        Me.TxtCmp3.Location = New System.Drawing.Point(533, 60)
        Me.TxtCmp3.MaxLength = 4
        Me.TxtCmp3.Name = "TxtCmp3"
        Me.TxtCmp3.Size = New System.Drawing.Size(40, 20)
        Me.TxtCmp3.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(150, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Inscrição"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(270, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "CNPJ"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(417, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Código de Acesso"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(463, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(11, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "-"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(519, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(11, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "-"
        '
        'CmdValidar
        '
        Me.CmdValidar.BackColor = System.Drawing.Color.Transparent
        Me.CmdValidar.FlatAppearance.BorderColor = System.Drawing.Color.NavajoWhite
        Me.CmdValidar.FlatAppearance.BorderSize = 0
        Me.CmdValidar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.CmdValidar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.CmdValidar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdValidar.Image = CType(resources.GetObject("CmdValidar.Image"), System.Drawing.Image)
        Me.CmdValidar.Location = New System.Drawing.Point(599, 33)
        Me.CmdValidar.Name = "CmdValidar"
        Me.CmdValidar.Size = New System.Drawing.Size(52, 47)
        Me.CmdValidar.TabIndex = 5
        Me.CmdValidar.Tag = ""
        Me.ToolTip1.SetToolTip(Me.CmdValidar, "Validar")
        Me.CmdValidar.UseVisualStyleBackColor = False
        '
        'CmdEntrar
        '
        Me.CmdEntrar.BackColor = System.Drawing.Color.Transparent
        Me.CmdEntrar.FlatAppearance.BorderColor = System.Drawing.Color.NavajoWhite
        Me.CmdEntrar.FlatAppearance.BorderSize = 0
        Me.CmdEntrar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.CmdEntrar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.CmdEntrar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdEntrar.Image = CType(resources.GetObject("CmdEntrar.Image"), System.Drawing.Image)
        Me.CmdEntrar.Location = New System.Drawing.Point(575, 375)
        Me.CmdEntrar.Name = "CmdEntrar"
        Me.CmdEntrar.Size = New System.Drawing.Size(47, 37)
        Me.CmdEntrar.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.CmdEntrar, "Entrar")
        Me.CmdEntrar.UseVisualStyleBackColor = False
        '
        'CmdSair
        '
        Me.CmdSair.BackColor = System.Drawing.Color.Transparent
        Me.CmdSair.FlatAppearance.BorderColor = System.Drawing.Color.NavajoWhite
        Me.CmdSair.FlatAppearance.BorderSize = 0
        Me.CmdSair.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.CmdSair.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.CmdSair.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdSair.Image = CType(resources.GetObject("CmdSair.Image"), System.Drawing.Image)
        Me.CmdSair.Location = New System.Drawing.Point(626, 375)
        Me.CmdSair.Name = "CmdSair"
        Me.CmdSair.Size = New System.Drawing.Size(40, 37)
        Me.CmdSair.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.CmdSair, "Sair")
        Me.CmdSair.UseVisualStyleBackColor = False
        '
        'TxtSenha
        '
        Me.TxtSenha.Location = New System.Drawing.Point(509, 387)
        Me.TxtSenha.MaxLength = 8
        Me.TxtSenha.Name = "TxtSenha"
        Me.TxtSenha.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtSenha.Size = New System.Drawing.Size(59, 20)
        Me.TxtSenha.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(506, 371)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Senha"
        '
        'LstWEmpresas
        '
        Me.LstWEmpresas.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.LstWEmpresas.Alignment = System.Windows.Forms.ListViewAlignment.[Default]
        Me.LstWEmpresas.BackColor = System.Drawing.Color.AntiqueWhite
        Me.LstWEmpresas.BackgroundImage = CType(resources.GetObject("LstWEmpresas.BackgroundImage"), System.Drawing.Image)
        Me.LstWEmpresas.BackgroundImageTiled = True
        Me.LstWEmpresas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LstWEmpresas.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.LstWEmpresas.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstWEmpresas.GridLines = True
        Me.LstWEmpresas.LabelWrap = False
        Me.LstWEmpresas.Location = New System.Drawing.Point(20, 120)
        Me.LstWEmpresas.Name = "LstWEmpresas"
        Me.LstWEmpresas.Size = New System.Drawing.Size(646, 248)
        Me.LstWEmpresas.TabIndex = 9
        Me.LstWEmpresas.UseCompatibleStateImageBehavior = False
        Me.LstWEmpresas.View = System.Windows.Forms.View.SmallIcon
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 650
        '
        'Lbl_Empresa
        '
        Me.Lbl_Empresa.AutoSize = True
        Me.Lbl_Empresa.Location = New System.Drawing.Point(17, 394)
        Me.Lbl_Empresa.Name = "Lbl_Empresa"
        Me.Lbl_Empresa.Size = New System.Drawing.Size(0, 13)
        Me.Lbl_Empresa.TabIndex = 11
        '
        'LblDoc
        '
        Me.LblDoc.AutoSize = True
        Me.LblDoc.BackColor = System.Drawing.Color.Transparent
        Me.LblDoc.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDoc.ForeColor = System.Drawing.SystemColors.Desktop
        Me.LblDoc.Location = New System.Drawing.Point(14, 104)
        Me.LblDoc.Name = "LblDoc"
        Me.LblDoc.Size = New System.Drawing.Size(43, 16)
        Me.LblDoc.TabIndex = 12
        Me.LblDoc.Text = " CNPJ"
        '
        'LblIns
        '
        Me.LblIns.AutoSize = True
        Me.LblIns.BackColor = System.Drawing.Color.Transparent
        Me.LblIns.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIns.ForeColor = System.Drawing.SystemColors.Desktop
        Me.LblIns.Location = New System.Drawing.Point(161, 104)
        Me.LblIns.Name = "LblIns"
        Me.LblIns.Size = New System.Drawing.Size(141, 16)
        Me.LblIns.TabIndex = 13
        Me.LblIns.Text = "Inscrição Municipal"
        '
        'LblRaz
        '
        Me.LblRaz.AutoSize = True
        Me.LblRaz.BackColor = System.Drawing.Color.Transparent
        Me.LblRaz.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRaz.ForeColor = System.Drawing.SystemColors.Desktop
        Me.LblRaz.Location = New System.Drawing.Point(320, 104)
        Me.LblRaz.Name = "LblRaz"
        Me.LblRaz.Size = New System.Drawing.Size(92, 16)
        Me.LblRaz.TabIndex = 14
        Me.LblRaz.Text = "Razão Social"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(253, 371)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "CNPJ"
        '
        'MskDocumento
        '
        Me.MskDocumento.Enabled = False
        Me.MskDocumento.Location = New System.Drawing.Point(256, 387)
        Me.MskDocumento.Mask = "##,###,###/####-##"
        Me.MskDocumento.Name = "MskDocumento"
        Me.MskDocumento.Size = New System.Drawing.Size(108, 20)
        Me.MskDocumento.TabIndex = 16
        Me.MskDocumento.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'TxtInsMun
        '
        Me.TxtInsMun.Enabled = False
        Me.TxtInsMun.Location = New System.Drawing.Point(144, 387)
        Me.TxtInsMun.Name = "TxtInsMun"
        Me.TxtInsMun.Size = New System.Drawing.Size(100, 20)
        Me.TxtInsMun.TabIndex = 17
        Me.TxtInsMun.Visible = False
        '
        'lblVersao
        '
        Me.lblVersao.AutoSize = True
        Me.lblVersao.BackColor = System.Drawing.Color.Transparent
        Me.lblVersao.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersao.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblVersao.Location = New System.Drawing.Point(608, 14)
        Me.lblVersao.Name = "lblVersao"
        Me.lblVersao.Size = New System.Drawing.Size(54, 13)
        Me.lblVersao.TabIndex = 18
        Me.lblVersao.Text = "Vs 1.0.0"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnContinuar)
        Me.Panel1.Controls.Add(Me.LstLog)
        Me.Panel1.Location = New System.Drawing.Point(-3, -3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(679, 418)
        Me.Panel1.TabIndex = 19
        '
        'btnContinuar
        '
        Me.btnContinuar.Enabled = False
        Me.btnContinuar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnContinuar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnContinuar.ForeColor = System.Drawing.Color.Green
        Me.btnContinuar.Location = New System.Drawing.Point(262, 377)
        Me.btnContinuar.Name = "btnContinuar"
        Me.btnContinuar.Size = New System.Drawing.Size(161, 29)
        Me.btnContinuar.TabIndex = 11
        Me.btnContinuar.Text = "Continuar"
        Me.btnContinuar.UseVisualStyleBackColor = True
        Me.btnContinuar.Visible = False
        '
        'LstLog
        '
        Me.LstLog.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.LstLog.Alignment = System.Windows.Forms.ListViewAlignment.[Default]
        Me.LstLog.BackColor = System.Drawing.Color.AntiqueWhite
        Me.LstLog.BackgroundImage = CType(resources.GetObject("LstLog.BackgroundImage"), System.Drawing.Image)
        Me.LstLog.BackgroundImageTiled = True
        Me.LstLog.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LstLog.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2})
        Me.LstLog.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstLog.GridLines = True
        Me.LstLog.LabelWrap = False
        Me.LstLog.Location = New System.Drawing.Point(24, 14)
        Me.LstLog.Name = "LstLog"
        Me.LstLog.Size = New System.Drawing.Size(647, 355)
        Me.LstLog.TabIndex = 10
        Me.LstLog.UseCompatibleStateImageBehavior = False
        Me.LstLog.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Atualizando versão ..."
        Me.ColumnHeader2.Width = 630
        '
        'cmbCodUsr
        '
        Me.cmbCodUsr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCodUsr.FormattingEnabled = True
        Me.cmbCodUsr.Location = New System.Drawing.Point(382, 386)
        Me.cmbCodUsr.Name = "cmbCodUsr"
        Me.cmbCodUsr.Size = New System.Drawing.Size(121, 21)
        Me.cmbCodUsr.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(379, 370)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 13)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Usuário"
        '
        'FrmLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(679, 428)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblVersao)
        Me.Controls.Add(Me.TxtInsMun)
        Me.Controls.Add(Me.MskDocumento)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.LblRaz)
        Me.Controls.Add(Me.LblIns)
        Me.Controls.Add(Me.LblDoc)
        Me.Controls.Add(Me.Lbl_Empresa)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtSenha)
        Me.Controls.Add(Me.CmdSair)
        Me.Controls.Add(Me.CmdEntrar)
        Me.Controls.Add(Me.CmdValidar)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtCmp3)
        Me.Controls.Add(Me.TxtCmp2)
        Me.Controls.Add(Me.TxtCmp1)
        Me.Controls.Add(Me.MskCnpj)
        Me.Controls.Add(Me.TxtCodCadBic)
        Me.Controls.Add(Me.LstWEmpresas)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cmbCodUsr)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmLogin"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtCodCadBic As System.Windows.Forms.TextBox
    Friend WithEvents MskCnpj As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TxtCmp1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtCmp2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtCmp3 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CmdValidar As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CmdEntrar As System.Windows.Forms.Button
    Friend WithEvents CmdSair As System.Windows.Forms.Button
    Friend WithEvents TxtSenha As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LstWEmpresas As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Lbl_Empresa As System.Windows.Forms.Label
    Friend WithEvents LblDoc As System.Windows.Forms.Label
    Friend WithEvents LblIns As System.Windows.Forms.Label
    Friend WithEvents LblRaz As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents MskDocumento As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TxtInsMun As System.Windows.Forms.TextBox
    Friend WithEvents lblVersao As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LstLog As System.Windows.Forms.ListView
    Friend WithEvents btnContinuar As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmbCodUsr As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
