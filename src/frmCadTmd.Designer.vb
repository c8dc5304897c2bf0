<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCadTmd
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadTmd))
        Me.MenuArquivo = New System.Windows.Forms.MenuStrip
        Me.MnuArquivo = New System.Windows.Forms.ToolStripMenuItem
        Me.Salvar = New System.Windows.Forms.ToolStripMenuItem
        Me.Limpar = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.Sair = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.mskTlfTmd = New System.Windows.Forms.MaskedTextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Cmb_Nome = New System.Windows.Forms.ComboBox
        Me.txtInsEst = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtInsMun = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtEmlTmd = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmbTipDoc = New System.Windows.Forms.ComboBox
        Me.cmbEstado = New System.Windows.Forms.ComboBox
        Me.mskCep = New System.Windows.Forms.MaskedTextBox
        Me.MskDocumento = New System.Windows.Forms.MaskedTextBox
        Me.txtBairro = New System.Windows.Forms.TextBox
        Me.txtCidade = New System.Windows.Forms.TextBox
        Me.txtEndereco = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnCancelar = New System.Windows.Forms.Button
        Me.BtnSalvar = New System.Windows.Forms.Button
        Me.MenuArquivo.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuArquivo
        '
        Me.MenuArquivo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuArquivo})
        Me.MenuArquivo.Location = New System.Drawing.Point(0, 0)
        Me.MenuArquivo.Name = "MenuArquivo"
        Me.MenuArquivo.Size = New System.Drawing.Size(569, 24)
        Me.MenuArquivo.TabIndex = 2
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.mskTlfTmd)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Cmb_Nome)
        Me.GroupBox1.Controls.Add(Me.txtInsEst)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtInsMun)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtEmlTmd)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.cmbTipDoc)
        Me.GroupBox1.Controls.Add(Me.cmbEstado)
        Me.GroupBox1.Controls.Add(Me.mskCep)
        Me.GroupBox1.Controls.Add(Me.MskDocumento)
        Me.GroupBox1.Controls.Add(Me.txtBairro)
        Me.GroupBox1.Controls.Add(Me.txtCidade)
        Me.GroupBox1.Controls.Add(Me.txtEndereco)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(568, 173)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'mskTlfTmd
        '
        Me.mskTlfTmd.Location = New System.Drawing.Point(97, 147)
        Me.mskTlfTmd.Mask = "(##)####-####"
        Me.mskTlfTmd.Name = "mskTlfTmd"
        Me.mskTlfTmd.Size = New System.Drawing.Size(91, 20)
        Me.mskTlfTmd.TabIndex = 11
        Me.mskTlfTmd.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(12, 150)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 13)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Telefone:"
        '
        'Cmb_Nome
        '
        Me.Cmb_Nome.FormattingEnabled = True
        Me.Cmb_Nome.Location = New System.Drawing.Point(98, 59)
        Me.Cmb_Nome.MaxLength = 100
        Me.Cmb_Nome.Name = "Cmb_Nome"
        Me.Cmb_Nome.Size = New System.Drawing.Size(463, 21)
        Me.Cmb_Nome.TabIndex = 5
        '
        'txtInsEst
        '
        Me.txtInsEst.Location = New System.Drawing.Point(297, 39)
        Me.txtInsEst.MaxLength = 15
        Me.txtInsEst.Name = "txtInsEst"
        Me.txtInsEst.Size = New System.Drawing.Size(107, 20)
        Me.txtInsEst.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(218, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 13)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "Insc. Estadual:"
        '
        'txtInsMun
        '
        Me.txtInsMun.Location = New System.Drawing.Point(98, 39)
        Me.txtInsMun.MaxLength = 15
        Me.txtInsMun.Name = "txtInsMun"
        Me.txtInsMun.Size = New System.Drawing.Size(104, 20)
        Me.txtInsMun.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Insc. Municipal:"
        '
        'txtEmlTmd
        '
        Me.txtEmlTmd.Location = New System.Drawing.Point(235, 147)
        Me.txtEmlTmd.MaxLength = 150
        Me.txtEmlTmd.Name = "txtEmlTmd"
        Me.txtEmlTmd.Size = New System.Drawing.Size(328, 20)
        Me.txtEmlTmd.TabIndex = 12
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(194, 150)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 13)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Email:"
        '
        'cmbTipDoc
        '
        Me.cmbTipDoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipDoc.FormattingEnabled = True
        Me.cmbTipDoc.Location = New System.Drawing.Point(98, 16)
        Me.cmbTipDoc.Name = "cmbTipDoc"
        Me.cmbTipDoc.Size = New System.Drawing.Size(104, 21)
        Me.cmbTipDoc.TabIndex = 1
        '
        'cmbEstado
        '
        Me.cmbEstado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEstado.FormattingEnabled = True
        Me.cmbEstado.Location = New System.Drawing.Point(497, 81)
        Me.cmbEstado.Name = "cmbEstado"
        Me.cmbEstado.Size = New System.Drawing.Size(65, 21)
        Me.cmbEstado.TabIndex = 7
        '
        'mskCep
        '
        Me.mskCep.Location = New System.Drawing.Point(497, 125)
        Me.mskCep.Mask = "##,###-###"
        Me.mskCep.Name = "mskCep"
        Me.mskCep.Size = New System.Drawing.Size(65, 20)
        Me.mskCep.TabIndex = 10
        Me.mskCep.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MskDocumento
        '
        Me.MskDocumento.Location = New System.Drawing.Point(297, 17)
        Me.MskDocumento.Name = "MskDocumento"
        Me.MskDocumento.Size = New System.Drawing.Size(107, 20)
        Me.MskDocumento.TabIndex = 2
        Me.MskDocumento.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'txtBairro
        '
        Me.txtBairro.Location = New System.Drawing.Point(98, 125)
        Me.txtBairro.MaxLength = 20
        Me.txtBairro.Name = "txtBairro"
        Me.txtBairro.Size = New System.Drawing.Size(342, 20)
        Me.txtBairro.TabIndex = 9
        '
        'txtCidade
        '
        Me.txtCidade.Location = New System.Drawing.Point(98, 82)
        Me.txtCidade.MaxLength = 50
        Me.txtCidade.Name = "txtCidade"
        Me.txtCidade.Size = New System.Drawing.Size(342, 20)
        Me.txtCidade.TabIndex = 6
        '
        'txtEndereco
        '
        Me.txtEndereco.Location = New System.Drawing.Point(98, 103)
        Me.txtEndereco.MaxLength = 100
        Me.txtEndereco.Name = "txtEndereco"
        Me.txtEndereco.Size = New System.Drawing.Size(464, 20)
        Me.txtEndereco.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(448, 86)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Estado:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 129)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Bairro:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(446, 128)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "CEP:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 86)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Cidade:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 107)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Endereço:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(218, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Documento:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Tipo Docum.:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Nome:"
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Image = My.Resources.Resources.Cancelar
        Me.BtnCancelar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnCancelar.Location = New System.Drawing.Point(355, 179)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(104, 53)
        Me.BtnCancelar.TabIndex = 14
        Me.BtnCancelar.Text = "Cancelar"
        Me.BtnCancelar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnCancelar.UseVisualStyleBackColor = True
        '
        'BtnSalvar
        '
        Me.BtnSalvar.Image = My.Resources.Resources.Confirma
        Me.BtnSalvar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnSalvar.Location = New System.Drawing.Point(465, 179)
        Me.BtnSalvar.Name = "BtnSalvar"
        Me.BtnSalvar.Size = New System.Drawing.Size(104, 53)
        Me.BtnSalvar.TabIndex = 13
        Me.BtnSalvar.Text = "Salvar"
        Me.BtnSalvar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalvar.UseVisualStyleBackColor = True
        '
        'frmCadTmd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(569, 235)
        Me.Controls.Add(Me.BtnCancelar)
        Me.Controls.Add(Me.BtnSalvar)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuArquivo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadTmd"
        Me.Text = "Cadastro de Tomador"
        Me.MenuArquivo.ResumeLayout(False)
        Me.MenuArquivo.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuArquivo As System.Windows.Forms.MenuStrip
    Friend WithEvents MnuArquivo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Salvar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Limpar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Sair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbTipDoc As System.Windows.Forms.ComboBox
    Friend WithEvents cmbEstado As System.Windows.Forms.ComboBox
    Friend WithEvents mskCep As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MskDocumento As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtBairro As System.Windows.Forms.TextBox
    Friend WithEvents txtCidade As System.Windows.Forms.TextBox
    Friend WithEvents txtEndereco As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtEmlTmd As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtInsEst As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtInsMun As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtnSalvar As System.Windows.Forms.Button
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button
    Friend WithEvents Cmb_Nome As System.Windows.Forms.ComboBox
    Friend WithEvents mskTlfTmd As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
