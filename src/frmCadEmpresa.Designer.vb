<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCadEmpresa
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
        Me.components = New System.ComponentModel.Container
        Dim DesSrvLabel As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadEmpresa))
        Me.MenuArquivo = New System.Windows.Forms.MenuStrip
        Me.MnuArquivo = New System.Windows.Forms.ToolStripMenuItem
        Me.Salvar = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.Sair = New System.Windows.Forms.ToolStripMenuItem
        Me.txtRazaoSocial = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtConfSenha = New System.Windows.Forms.TextBox
        Me.txtSenha = New System.Windows.Forms.TextBox
        Me.Txt_CodAti = New System.Windows.Forms.TextBox
        Me.txtVlrAlq = New System.Windows.Forms.TextBox
        Me.cmbDescAtividade = New System.Windows.Forms.ComboBox
        Me.cmbEstado = New System.Windows.Forms.ComboBox
        Me.mskCep = New System.Windows.Forms.MaskedTextBox
        Me.MskDocumento = New System.Windows.Forms.MaskedTextBox
        Me.txtIncEstadual = New System.Windows.Forms.TextBox
        Me.txtInscricao = New System.Windows.Forms.TextBox
        Me.txtBairro = New System.Windows.Forms.TextBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtCidade = New System.Windows.Forms.TextBox
        Me.txtEndereco = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.pcbLogomarca = New System.Windows.Forms.PictureBox
        Me.btnIncluirLogo = New System.Windows.Forms.Button
        Me.DataSetRelatorio = New Rps_Eletronico.DataSetRelatorio
        Me.DTRelMovRpsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        DesSrvLabel = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Me.MenuArquivo.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.pcbLogomarca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetRelatorio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DTRelMovRpsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DesSrvLabel
        '
        DesSrvLabel.AutoSize = True
        DesSrvLabel.ForeColor = System.Drawing.Color.Black
        DesSrvLabel.Location = New System.Drawing.Point(6, 188)
        DesSrvLabel.Name = "DesSrvLabel"
        DesSrvLabel.Size = New System.Drawing.Size(89, 13)
        DesSrvLabel.TabIndex = 15
        DesSrvLabel.Text = "Serviço Principal:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.ForeColor = System.Drawing.Color.Black
        Label6.Location = New System.Drawing.Point(6, 213)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(41, 13)
        Label6.TabIndex = 19
        Label6.Text = "Senha:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.ForeColor = System.Drawing.Color.Black
        Label10.Location = New System.Drawing.Point(180, 213)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(92, 13)
        Label10.TabIndex = 21
        Label10.Text = "Conformar Senha:"
        '
        'MenuArquivo
        '
        Me.MenuArquivo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuArquivo})
        Me.MenuArquivo.Location = New System.Drawing.Point(0, 0)
        Me.MenuArquivo.Name = "MenuArquivo"
        Me.MenuArquivo.Size = New System.Drawing.Size(568, 24)
        Me.MenuArquivo.TabIndex = 1
        Me.MenuArquivo.Text = "MenuStrip1"
        '
        'MnuArquivo
        '
        Me.MnuArquivo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Salvar, Me.ToolStripMenuItem1, Me.Sair})
        Me.MnuArquivo.Name = "MnuArquivo"
        Me.MnuArquivo.Size = New System.Drawing.Size(56, 20)
        Me.MnuArquivo.Text = "&Arquivo"
        '
        'Salvar
        '
        Me.Salvar.Name = "Salvar"
        Me.Salvar.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.Salvar.Size = New System.Drawing.Size(134, 22)
        Me.Salvar.Text = "&Salvar"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(131, 6)
        '
        'Sair
        '
        Me.Sair.Name = "Sair"
        Me.Sair.Size = New System.Drawing.Size(134, 22)
        Me.Sair.Text = "&Fechar"
        '
        'txtRazaoSocial
        '
        Me.txtRazaoSocial.Location = New System.Drawing.Point(97, 61)
        Me.txtRazaoSocial.MaxLength = 100
        Me.txtRazaoSocial.Name = "txtRazaoSocial"
        Me.txtRazaoSocial.Size = New System.Drawing.Size(342, 20)
        Me.txtRazaoSocial.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Razão Social:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtConfSenha)
        Me.GroupBox1.Controls.Add(Label10)
        Me.GroupBox1.Controls.Add(Me.txtSenha)
        Me.GroupBox1.Controls.Add(Label6)
        Me.GroupBox1.Controls.Add(DesSrvLabel)
        Me.GroupBox1.Controls.Add(Me.Txt_CodAti)
        Me.GroupBox1.Controls.Add(Me.txtVlrAlq)
        Me.GroupBox1.Controls.Add(Me.cmbDescAtividade)
        Me.GroupBox1.Controls.Add(Me.cmbEstado)
        Me.GroupBox1.Controls.Add(Me.mskCep)
        Me.GroupBox1.Controls.Add(Me.MskDocumento)
        Me.GroupBox1.Controls.Add(Me.txtIncEstadual)
        Me.GroupBox1.Controls.Add(Me.txtInscricao)
        Me.GroupBox1.Controls.Add(Me.txtBairro)
        Me.GroupBox1.Controls.Add(Me.txtEmail)
        Me.GroupBox1.Controls.Add(Me.txtCidade)
        Me.GroupBox1.Controls.Add(Me.txtEndereco)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txtRazaoSocial)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.btnIncluirLogo)
        Me.GroupBox1.Controls.Add(Me.pcbLogomarca)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(568, 237)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'txtConfSenha
        '
        Me.txtConfSenha.Location = New System.Drawing.Point(273, 209)
        Me.txtConfSenha.MaxLength = 8
        Me.txtConfSenha.Name = "txtConfSenha"
        Me.txtConfSenha.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtConfSenha.Size = New System.Drawing.Size(66, 20)
        Me.txtConfSenha.TabIndex = 22
        '
        'txtSenha
        '
        Me.txtSenha.Location = New System.Drawing.Point(97, 209)
        Me.txtSenha.MaxLength = 8
        Me.txtSenha.Name = "txtSenha"
        Me.txtSenha.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSenha.Size = New System.Drawing.Size(66, 20)
        Me.txtSenha.TabIndex = 20
        '
        'Txt_CodAti
        '
        Me.Txt_CodAti.Location = New System.Drawing.Point(97, 184)
        Me.Txt_CodAti.MaxLength = 4
        Me.Txt_CodAti.Name = "Txt_CodAti"
        Me.Txt_CodAti.Size = New System.Drawing.Size(66, 20)
        Me.Txt_CodAti.TabIndex = 13
        '
        'txtVlrAlq
        '
        Me.txtVlrAlq.Location = New System.Drawing.Point(183, 184)
        Me.txtVlrAlq.MaxLength = 10
        Me.txtVlrAlq.Multiline = True
        Me.txtVlrAlq.Name = "txtVlrAlq"
        Me.txtVlrAlq.Size = New System.Drawing.Size(54, 20)
        Me.txtVlrAlq.TabIndex = 12
        Me.txtVlrAlq.Visible = False
        '
        'cmbDescAtividade
        '
        Me.cmbDescAtividade.DisplayMember = "TbServico.DesSrv"
        Me.cmbDescAtividade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDescAtividade.ForeColor = System.Drawing.Color.Black
        Me.cmbDescAtividade.FormattingEnabled = True
        Me.cmbDescAtividade.Location = New System.Drawing.Point(169, 183)
        Me.cmbDescAtividade.Name = "cmbDescAtividade"
        Me.cmbDescAtividade.Size = New System.Drawing.Size(393, 21)
        Me.cmbDescAtividade.TabIndex = 14
        Me.cmbDescAtividade.ValueMember = "TbServico.CodSrv"
        '
        'cmbEstado
        '
        Me.cmbEstado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEstado.FormattingEnabled = True
        Me.cmbEstado.Location = New System.Drawing.Point(496, 108)
        Me.cmbEstado.Name = "cmbEstado"
        Me.cmbEstado.Size = New System.Drawing.Size(65, 21)
        Me.cmbEstado.TabIndex = 5
        '
        'mskCep
        '
        Me.mskCep.Location = New System.Drawing.Point(496, 133)
        Me.mskCep.Mask = "##,###-###"
        Me.mskCep.Name = "mskCep"
        Me.mskCep.Size = New System.Drawing.Size(65, 20)
        Me.mskCep.TabIndex = 9
        Me.mskCep.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MskDocumento
        '
        Me.MskDocumento.Enabled = False
        Me.MskDocumento.Location = New System.Drawing.Point(235, 13)
        Me.MskDocumento.Mask = "99,999,999/9999-99"
        Me.MskDocumento.Name = "MskDocumento"
        Me.MskDocumento.Size = New System.Drawing.Size(109, 20)
        Me.MskDocumento.TabIndex = 3
        Me.MskDocumento.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'txtIncEstadual
        '
        Me.txtIncEstadual.Location = New System.Drawing.Point(97, 37)
        Me.txtIncEstadual.MaxLength = 15
        Me.txtIncEstadual.Name = "txtIncEstadual"
        Me.txtIncEstadual.Size = New System.Drawing.Size(88, 20)
        Me.txtIncEstadual.TabIndex = 0
        '
        'txtInscricao
        '
        Me.txtInscricao.Enabled = False
        Me.txtInscricao.Location = New System.Drawing.Point(97, 13)
        Me.txtInscricao.MaxLength = 15
        Me.txtInscricao.Name = "txtInscricao"
        Me.txtInscricao.Size = New System.Drawing.Size(88, 20)
        Me.txtInscricao.TabIndex = 0
        '
        'txtBairro
        '
        Me.txtBairro.Location = New System.Drawing.Point(97, 133)
        Me.txtBairro.MaxLength = 50
        Me.txtBairro.Name = "txtBairro"
        Me.txtBairro.Size = New System.Drawing.Size(342, 20)
        Me.txtBairro.TabIndex = 8
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(97, 158)
        Me.txtEmail.MaxLength = 100
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(464, 20)
        Me.txtEmail.TabIndex = 10
        '
        'txtCidade
        '
        Me.txtCidade.Location = New System.Drawing.Point(97, 109)
        Me.txtCidade.MaxLength = 50
        Me.txtCidade.Name = "txtCidade"
        Me.txtCidade.Size = New System.Drawing.Size(342, 20)
        Me.txtCidade.TabIndex = 4
        '
        'txtEndereco
        '
        Me.txtEndereco.Location = New System.Drawing.Point(97, 85)
        Me.txtEndereco.MaxLength = 100
        Me.txtEndereco.Name = "txtEndereco"
        Me.txtEndereco.Size = New System.Drawing.Size(342, 20)
        Me.txtEndereco.TabIndex = 6
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 40)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 13)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Insc. Estadual:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Insc. Municipal:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(445, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Estado:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 137)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Bairro:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(445, 136)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "CEP:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 162)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 13)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "E-mail:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 112)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Cidade:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 89)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Endereço:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(197, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "CNPJ:"
        '
        'pcbLogomarca
        '
        Me.pcbLogomarca.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pcbLogomarca.Location = New System.Drawing.Point(447, 13)
        Me.pcbLogomarca.Name = "pcbLogomarca"
        Me.pcbLogomarca.Size = New System.Drawing.Size(114, 83)
        Me.pcbLogomarca.TabIndex = 18
        Me.pcbLogomarca.TabStop = False
        '
        'btnIncluirLogo
        '
        Me.btnIncluirLogo.BackColor = System.Drawing.Color.White
        Me.btnIncluirLogo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIncluirLogo.Location = New System.Drawing.Point(447, 13)
        Me.btnIncluirLogo.Name = "btnIncluirLogo"
        Me.btnIncluirLogo.Size = New System.Drawing.Size(114, 83)
        Me.btnIncluirLogo.TabIndex = 23
        Me.btnIncluirLogo.Text = "Clique aqui para Incluir Logo da Empresa"
        Me.btnIncluirLogo.UseVisualStyleBackColor = False
        '
        'DataSetRelatorio
        '
        Me.DataSetRelatorio.DataSetName = "DataSetRelatorio"
        Me.DataSetRelatorio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DTRelMovRpsBindingSource
        '
        Me.DTRelMovRpsBindingSource.DataMember = "DT_RelMovRps"
        Me.DTRelMovRpsBindingSource.DataSource = Me.DataSetRelatorio
        '
        'Button1
        '
        Me.Button1.Image = Global.Rps_Eletronico.My.Resources.Resources.Confirma
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(464, 245)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 52)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Salvar"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmCadEmpresa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(568, 299)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MenuArquivo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadEmpresa"
        Me.Text = "Cadastro de Empresa"
        Me.MenuArquivo.ResumeLayout(False)
        Me.MenuArquivo.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.pcbLogomarca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetRelatorio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DTRelMovRpsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuArquivo As System.Windows.Forms.MenuStrip
    Friend WithEvents MnuArquivo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Salvar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Sair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtRazaoSocial As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtInscricao As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MskDocumento As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtEndereco As System.Windows.Forms.TextBox
    Friend WithEvents txtCidade As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbEstado As System.Windows.Forms.ComboBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents mskCep As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtBairro As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtIncEstadual As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Txt_CodAti As System.Windows.Forms.TextBox
    Friend WithEvents txtVlrAlq As System.Windows.Forms.TextBox
    Friend WithEvents cmbDescAtividade As System.Windows.Forms.ComboBox
    Friend WithEvents DataSetRelatorio As Rps_Eletronico.DataSetRelatorio
    Friend WithEvents DTRelMovRpsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtSenha As System.Windows.Forms.TextBox
    Friend WithEvents txtConfSenha As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents pcbLogomarca As System.Windows.Forms.PictureBox
    Friend WithEvents btnIncluirLogo As System.Windows.Forms.Button
End Class
