<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCadUsuario
    Inherits System.Windows.Forms.Form

    'Form referencia substituições para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCadUsuario))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rbInativo = New System.Windows.Forms.RadioButton
        Me.rbAtivo = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtPwdUsrConfirmacao = New System.Windows.Forms.TextBox
        Me.txtPwdUsr = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbCodUsr = New System.Windows.Forms.ComboBox
        Me.txtNomUsr = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnCancelar = New System.Windows.Forms.Button
        Me.BtnSalvar = New System.Windows.Forms.Button
        Me.MenuArquivo = New System.Windows.Forms.MenuStrip
        Me.MnuArquivo = New System.Windows.Forms.ToolStripMenuItem
        Me.Salvar = New System.Windows.Forms.ToolStripMenuItem
        Me.Limpar = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.Sair = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel1.SuspendLayout()
        Me.MenuArquivo.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.rbInativo)
        Me.Panel1.Controls.Add(Me.rbAtivo)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtPwdUsrConfirmacao)
        Me.Panel1.Controls.Add(Me.txtPwdUsr)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.cmbCodUsr)
        Me.Panel1.Controls.Add(Me.txtNomUsr)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(9, 27)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(398, 120)
        Me.Panel1.TabIndex = 0
        '
        'rbInativo
        '
        Me.rbInativo.AutoSize = True
        Me.rbInativo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbInativo.ForeColor = System.Drawing.Color.Red
        Me.rbInativo.Location = New System.Drawing.Point(193, 92)
        Me.rbInativo.Name = "rbInativo"
        Me.rbInativo.Size = New System.Drawing.Size(64, 17)
        Me.rbInativo.TabIndex = 52
        Me.rbInativo.TabStop = True
        Me.rbInativo.Text = "Ina&tivo"
        Me.rbInativo.UseVisualStyleBackColor = True
        '
        'rbAtivo
        '
        Me.rbAtivo.AutoSize = True
        Me.rbAtivo.Checked = True
        Me.rbAtivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbAtivo.ForeColor = System.Drawing.Color.Green
        Me.rbAtivo.Location = New System.Drawing.Point(69, 92)
        Me.rbAtivo.Name = "rbAtivo"
        Me.rbAtivo.Size = New System.Drawing.Size(54, 17)
        Me.rbAtivo.TabIndex = 51
        Me.rbAtivo.TabStop = True
        Me.rbAtivo.Text = "&Ativo"
        Me.rbAtivo.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(14, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 50
        Me.Label5.Text = "S&ituação"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "&Senha"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(190, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 13)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "&Confirmação"
        '
        'txtPwdUsrConfirmacao
        '
        Me.txtPwdUsrConfirmacao.Location = New System.Drawing.Point(262, 66)
        Me.txtPwdUsrConfirmacao.MaxLength = 8
        Me.txtPwdUsrConfirmacao.Name = "txtPwdUsrConfirmacao"
        Me.txtPwdUsrConfirmacao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPwdUsrConfirmacao.Size = New System.Drawing.Size(102, 20)
        Me.txtPwdUsrConfirmacao.TabIndex = 41
        '
        'txtPwdUsr
        '
        Me.txtPwdUsr.Location = New System.Drawing.Point(63, 66)
        Me.txtPwdUsr.MaxLength = 8
        Me.txtPwdUsr.Name = "txtPwdUsr"
        Me.txtPwdUsr.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPwdUsr.Size = New System.Drawing.Size(108, 20)
        Me.txtPwdUsr.TabIndex = 31
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "&Nome"
        '
        'cmbCodUsr
        '
        Me.cmbCodUsr.FormattingEnabled = True
        Me.cmbCodUsr.Location = New System.Drawing.Point(63, 13)
        Me.cmbCodUsr.MaxLength = 10
        Me.cmbCodUsr.Name = "cmbCodUsr"
        Me.cmbCodUsr.Size = New System.Drawing.Size(151, 21)
        Me.cmbCodUsr.TabIndex = 11
        '
        'txtNomUsr
        '
        Me.txtNomUsr.Location = New System.Drawing.Point(63, 40)
        Me.txtNomUsr.MaxLength = 50
        Me.txtNomUsr.Name = "txtNomUsr"
        Me.txtNomUsr.Size = New System.Drawing.Size(301, 20)
        Me.txtNomUsr.TabIndex = 13
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "&Usuário"
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Image = My.Resources.Resources.Cancelar
        Me.BtnCancelar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnCancelar.Location = New System.Drawing.Point(303, 153)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(104, 53)
        Me.BtnCancelar.TabIndex = 70
        Me.BtnCancelar.Text = "Cance&lar"
        Me.BtnCancelar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnCancelar.UseVisualStyleBackColor = True
        '
        'BtnSalvar
        '
        Me.BtnSalvar.Image = My.Resources.Resources.Confirma
        Me.BtnSalvar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnSalvar.Location = New System.Drawing.Point(9, 153)
        Me.BtnSalvar.Name = "BtnSalvar"
        Me.BtnSalvar.Size = New System.Drawing.Size(104, 53)
        Me.BtnSalvar.TabIndex = 60
        Me.BtnSalvar.Text = "Salva&r"
        Me.BtnSalvar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalvar.UseVisualStyleBackColor = True
        '
        'MenuArquivo
        '
        Me.MenuArquivo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuArquivo})
        Me.MenuArquivo.Location = New System.Drawing.Point(0, 0)
        Me.MenuArquivo.Name = "MenuArquivo"
        Me.MenuArquivo.Size = New System.Drawing.Size(416, 24)
        Me.MenuArquivo.TabIndex = 71
        Me.MenuArquivo.Text = "MenuStrip1"
        '
        'MnuArquivo
        '
        Me.MnuArquivo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Salvar, Me.Limpar, Me.ToolStripMenuItem1, Me.Sair})
        Me.MnuArquivo.Name = "MnuArquivo"
        Me.MnuArquivo.Size = New System.Drawing.Size(56, 20)
        Me.MnuArquivo.Text = "&Arquivo"
        '
        'Salvar
        '
        Me.Salvar.Name = "Salvar"
        Me.Salvar.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.Salvar.Size = New System.Drawing.Size(146, 22)
        Me.Salvar.Text = "&Salvar"
        '
        'Limpar
        '
        Me.Limpar.Name = "Limpar"
        Me.Limpar.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.Limpar.Size = New System.Drawing.Size(146, 22)
        Me.Limpar.Text = "&Cancelar"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(143, 6)
        '
        'Sair
        '
        Me.Sair.Name = "Sair"
        Me.Sair.Size = New System.Drawing.Size(146, 22)
        Me.Sair.Text = "&Fechar"
        '
        'FrmCadUsuario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(416, 211)
        Me.Controls.Add(Me.MenuArquivo)
        Me.Controls.Add(Me.BtnCancelar)
        Me.Controls.Add(Me.BtnSalvar)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmCadUsuario"
        Me.Text = "Cadastro de Usuário"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.MenuArquivo.ResumeLayout(False)
        Me.MenuArquivo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNomUsr As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbCodUsr As System.Windows.Forms.ComboBox
    Friend WithEvents txtPwdUsrConfirmacao As System.Windows.Forms.TextBox
    Friend WithEvents txtPwdUsr As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button
    Friend WithEvents BtnSalvar As System.Windows.Forms.Button
    Friend WithEvents rbInativo As System.Windows.Forms.RadioButton
    Friend WithEvents rbAtivo As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MenuArquivo As System.Windows.Forms.MenuStrip
    Friend WithEvents MnuArquivo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Salvar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Limpar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Sair As System.Windows.Forms.ToolStripMenuItem
End Class
