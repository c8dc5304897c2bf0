<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCadLogin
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCadLogin))
        Me.cmbEstado = New System.Windows.Forms.ComboBox
        Me.mskCep = New System.Windows.Forms.MaskedTextBox
        Me.txtIncEstadual = New System.Windows.Forms.TextBox
        Me.txtBairro = New System.Windows.Forms.TextBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtCidade = New System.Windows.Forms.TextBox
        Me.txtEndereco = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtRazaoSocial = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.CmdSalvar = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.TxtSenha = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TxtConfSenha = New System.Windows.Forms.TextBox
        Me.CmdSair = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Txt_CodAti = New System.Windows.Forms.TextBox
        Me.txtVlrAlq = New System.Windows.Forms.TextBox
        Me.cmbDescAtividade = New System.Windows.Forms.ComboBox
        DesSrvLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'DesSrvLabel
        '
        DesSrvLabel.AutoSize = True
        DesSrvLabel.BackColor = System.Drawing.Color.Transparent
        DesSrvLabel.ForeColor = System.Drawing.SystemColors.ControlText
        DesSrvLabel.Location = New System.Drawing.Point(12, 147)
        DesSrvLabel.Name = "DesSrvLabel"
        DesSrvLabel.Size = New System.Drawing.Size(89, 13)
        DesSrvLabel.TabIndex = 31
        DesSrvLabel.Text = "Serviço Principal:"
        '
        'cmbEstado
        '
        Me.cmbEstado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEstado.FormattingEnabled = True
        Me.cmbEstado.Location = New System.Drawing.Point(509, 51)
        Me.cmbEstado.Name = "cmbEstado"
        Me.cmbEstado.Size = New System.Drawing.Size(65, 21)
        Me.cmbEstado.TabIndex = 14
        '
        'mskCep
        '
        Me.mskCep.Location = New System.Drawing.Point(509, 98)
        Me.mskCep.Mask = "99,999-999"
        Me.mskCep.Name = "mskCep"
        Me.mskCep.Size = New System.Drawing.Size(65, 20)
        Me.mskCep.TabIndex = 18
        Me.mskCep.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'txtIncEstadual
        '
        Me.txtIncEstadual.Location = New System.Drawing.Point(110, 6)
        Me.txtIncEstadual.MaxLength = 15
        Me.txtIncEstadual.Name = "txtIncEstadual"
        Me.txtIncEstadual.Size = New System.Drawing.Size(101, 20)
        Me.txtIncEstadual.TabIndex = 11
        '
        'txtBairro
        '
        Me.txtBairro.Location = New System.Drawing.Point(110, 98)
        Me.txtBairro.MaxLength = 100
        Me.txtBairro.Multiline = True
        Me.txtBairro.Name = "txtBairro"
        Me.txtBairro.Size = New System.Drawing.Size(342, 20)
        Me.txtBairro.TabIndex = 17
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(110, 121)
        Me.txtEmail.MaxLength = 100
        Me.txtEmail.Multiline = True
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(464, 20)
        Me.txtEmail.TabIndex = 19
        '
        'txtCidade
        '
        Me.txtCidade.Location = New System.Drawing.Point(110, 52)
        Me.txtCidade.MaxLength = 100
        Me.txtCidade.Multiline = True
        Me.txtCidade.Name = "txtCidade"
        Me.txtCidade.Size = New System.Drawing.Size(342, 20)
        Me.txtCidade.TabIndex = 13
        '
        'txtEndereco
        '
        Me.txtEndereco.Location = New System.Drawing.Point(110, 75)
        Me.txtEndereco.MaxLength = 100
        Me.txtEndereco.Multiline = True
        Me.txtEndereco.Name = "txtEndereco"
        Me.txtEndereco.Size = New System.Drawing.Size(464, 20)
        Me.txtEndereco.TabIndex = 15
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(12, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 13)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "Insc. Estadual:"
        '
        'txtRazaoSocial
        '
        Me.txtRazaoSocial.Location = New System.Drawing.Point(110, 29)
        Me.txtRazaoSocial.MaxLength = 100
        Me.txtRazaoSocial.Name = "txtRazaoSocial"
        Me.txtRazaoSocial.Size = New System.Drawing.Size(464, 20)
        Me.txtRazaoSocial.TabIndex = 12
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(458, 55)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Estado:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(12, 101)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 13)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Bairro:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(458, 101)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 13)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "CEP:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(12, 125)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 13)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "E-mail:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(12, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Cidade:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(12, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Endereço:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(12, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Razão Social:"
        '
        'CmdSalvar
        '
        Me.CmdSalvar.Image = CType(resources.GetObject("CmdSalvar.Image"), System.Drawing.Image)
        Me.CmdSalvar.Location = New System.Drawing.Point(413, 170)
        Me.CmdSalvar.Name = "CmdSalvar"
        Me.CmdSalvar.Size = New System.Drawing.Size(76, 41)
        Me.CmdSalvar.TabIndex = 33
        Me.CmdSalvar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.CmdSalvar, "Salvar")
        Me.CmdSalvar.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(12, 170)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Senha:"
        '
        'TxtSenha
        '
        Me.TxtSenha.Location = New System.Drawing.Point(110, 166)
        Me.TxtSenha.MaxLength = 8
        Me.TxtSenha.Name = "TxtSenha"
        Me.TxtSenha.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtSenha.Size = New System.Drawing.Size(63, 20)
        Me.TxtSenha.TabIndex = 31
        Me.TxtSenha.UseSystemPasswordChar = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(178, 170)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 13)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Confirmar Senha:"
        '
        'TxtConfSenha
        '
        Me.TxtConfSenha.Location = New System.Drawing.Point(266, 167)
        Me.TxtConfSenha.MaxLength = 8
        Me.TxtConfSenha.Name = "TxtConfSenha"
        Me.TxtConfSenha.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtConfSenha.Size = New System.Drawing.Size(63, 20)
        Me.TxtConfSenha.TabIndex = 32
        Me.TxtConfSenha.UseSystemPasswordChar = True
        '
        'CmdSair
        '
        Me.CmdSair.Image = CType(resources.GetObject("CmdSair.Image"), System.Drawing.Image)
        Me.CmdSair.Location = New System.Drawing.Point(499, 170)
        Me.CmdSair.Name = "CmdSair"
        Me.CmdSair.Size = New System.Drawing.Size(76, 41)
        Me.CmdSair.TabIndex = 34
        Me.CmdSair.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.CmdSair, "Cancelar")
        Me.CmdSair.UseVisualStyleBackColor = True
        '
        'Txt_CodAti
        '
        Me.Txt_CodAti.Location = New System.Drawing.Point(110, 144)
        Me.Txt_CodAti.MaxLength = 4
        Me.Txt_CodAti.Name = "Txt_CodAti"
        Me.Txt_CodAti.Size = New System.Drawing.Size(63, 20)
        Me.Txt_CodAti.TabIndex = 29
        '
        'txtVlrAlq
        '
        Me.txtVlrAlq.Location = New System.Drawing.Point(181, 144)
        Me.txtVlrAlq.MaxLength = 10
        Me.txtVlrAlq.Multiline = True
        Me.txtVlrAlq.Name = "txtVlrAlq"
        Me.txtVlrAlq.Size = New System.Drawing.Size(54, 20)
        Me.txtVlrAlq.TabIndex = 28
        Me.txtVlrAlq.Visible = False
        '
        'cmbDescAtividade
        '
        Me.cmbDescAtividade.DisplayMember = "TbServico.DesSrv"
        Me.cmbDescAtividade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDescAtividade.ForeColor = System.Drawing.Color.Black
        Me.cmbDescAtividade.FormattingEnabled = True
        Me.cmbDescAtividade.Location = New System.Drawing.Point(181, 143)
        Me.cmbDescAtividade.Name = "cmbDescAtividade"
        Me.cmbDescAtividade.Size = New System.Drawing.Size(394, 21)
        Me.cmbDescAtividade.TabIndex = 30
        Me.cmbDescAtividade.ValueMember = "TbServico.CodSrv"
        '
        'FrmCadLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(583, 218)
        Me.Controls.Add(DesSrvLabel)
        Me.Controls.Add(Me.Txt_CodAti)
        Me.Controls.Add(Me.txtVlrAlq)
        Me.Controls.Add(Me.cmbDescAtividade)
        Me.Controls.Add(Me.CmdSair)
        Me.Controls.Add(Me.CmdSalvar)
        Me.Controls.Add(Me.cmbEstado)
        Me.Controls.Add(Me.mskCep)
        Me.Controls.Add(Me.txtIncEstadual)
        Me.Controls.Add(Me.txtBairro)
        Me.Controls.Add(Me.TxtConfSenha)
        Me.Controls.Add(Me.TxtSenha)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.txtCidade)
        Me.Controls.Add(Me.txtEndereco)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtRazaoSocial)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmCadLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmCadLogin"
        Me.TransparencyKey = System.Drawing.SystemColors.ActiveBorder
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbEstado As System.Windows.Forms.ComboBox
    Friend WithEvents mskCep As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtIncEstadual As System.Windows.Forms.TextBox
    Friend WithEvents txtBairro As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtCidade As System.Windows.Forms.TextBox
    Friend WithEvents txtEndereco As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtRazaoSocial As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CmdSalvar As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtSenha As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtConfSenha As System.Windows.Forms.TextBox
    Friend WithEvents CmdSair As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Txt_CodAti As System.Windows.Forms.TextBox
    Friend WithEvents txtVlrAlq As System.Windows.Forms.TextBox
    Friend WithEvents cmbDescAtividade As System.Windows.Forms.ComboBox
End Class
