<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGeraArqRps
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGeraArqRps))
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.MenuArquivo = New System.Windows.Forms.MenuStrip()
        Me.MnuArquivo = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalvarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Limpar = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Sair = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Cmd_Caminho = New System.Windows.Forms.Button()
        Me.Txt_Caminho = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Cmb_Mes = New System.Windows.Forms.ComboBox()
        Me.Txt_Ano = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.BtnSalvar = New System.Windows.Forms.Button()
        Me.MenuArquivo.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(1, 109)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(543, 23)
        Me.ProgressBar1.TabIndex = 1
        '
        'MenuArquivo
        '
        Me.MenuArquivo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuArquivo})
        Me.MenuArquivo.Location = New System.Drawing.Point(0, 0)
        Me.MenuArquivo.Name = "MenuArquivo"
        Me.MenuArquivo.Size = New System.Drawing.Size(545, 24)
        Me.MenuArquivo.TabIndex = 3
        Me.MenuArquivo.Text = "MenuStrip1"
        '
        'MnuArquivo
        '
        Me.MnuArquivo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalvarToolStripMenuItem, Me.Limpar, Me.ToolStripMenuItem1, Me.Sair})
        Me.MnuArquivo.Name = "MnuArquivo"
        Me.MnuArquivo.Size = New System.Drawing.Size(56, 20)
        Me.MnuArquivo.Text = "&Arquivo"
        '
        'SalvarToolStripMenuItem
        '
        Me.SalvarToolStripMenuItem.Name = "SalvarToolStripMenuItem"
        Me.SalvarToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.SalvarToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.SalvarToolStripMenuItem.Text = "&Salvar"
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
        Me.GroupBox1.Controls.Add(Me.Cmd_Caminho)
        Me.GroupBox1.Controls.Add(Me.Txt_Caminho)
        Me.GroupBox1.Location = New System.Drawing.Point(1, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(544, 54)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Caminho para exportação de arquivo"
        '
        'Cmd_Caminho
        '
        Me.Cmd_Caminho.Image = CType(resources.GetObject("Cmd_Caminho.Image"), System.Drawing.Image)
        Me.Cmd_Caminho.Location = New System.Drawing.Point(506, 20)
        Me.Cmd_Caminho.Name = "Cmd_Caminho"
        Me.Cmd_Caminho.Size = New System.Drawing.Size(32, 23)
        Me.Cmd_Caminho.TabIndex = 7
        Me.Cmd_Caminho.Tag = ""
        Me.Cmd_Caminho.UseVisualStyleBackColor = True
        '
        'Txt_Caminho
        '
        Me.Txt_Caminho.Enabled = False
        Me.Txt_Caminho.Location = New System.Drawing.Point(12, 22)
        Me.Txt_Caminho.Name = "Txt_Caminho"
        Me.Txt_Caminho.Size = New System.Drawing.Size(488, 20)
        Me.Txt_Caminho.TabIndex = 6
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Cmb_Mes)
        Me.GroupBox2.Controls.Add(Me.Txt_Ano)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(1, 59)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(543, 45)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Dados para Exportação"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(127, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Mês:"
        '
        'Cmb_Mes
        '
        Me.Cmb_Mes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Mes.FormattingEnabled = True
        Me.Cmb_Mes.Location = New System.Drawing.Point(160, 19)
        Me.Cmb_Mes.Name = "Cmb_Mes"
        Me.Cmb_Mes.Size = New System.Drawing.Size(130, 21)
        Me.Cmb_Mes.TabIndex = 7
        '
        'Txt_Ano
        '
        Me.Txt_Ano.Location = New System.Drawing.Point(68, 20)
        Me.Txt_Ano.MaxLength = 4
        Me.Txt_Ano.Name = "Txt_Ano"
        Me.Txt_Ano.Size = New System.Drawing.Size(34, 20)
        Me.Txt_Ano.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Exercício:"
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Image = My.Resources.Resources.Cancelar
        Me.BtnCancelar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnCancelar.Location = New System.Drawing.Point(331, 137)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(104, 53)
        Me.BtnCancelar.TabIndex = 9
        Me.BtnCancelar.Text = "Cancelar"
        Me.BtnCancelar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnCancelar.UseVisualStyleBackColor = True
        '
        'BtnSalvar
        '
        Me.BtnSalvar.Image = My.Resources.Resources.Confirma
        Me.BtnSalvar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnSalvar.Location = New System.Drawing.Point(441, 137)
        Me.BtnSalvar.Name = "BtnSalvar"
        Me.BtnSalvar.Size = New System.Drawing.Size(104, 53)
        Me.BtnSalvar.TabIndex = 8
        Me.BtnSalvar.Text = "Exportar"
        Me.BtnSalvar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalvar.UseVisualStyleBackColor = True
        '
        'FrmGeraArqRps
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(545, 191)
        Me.Controls.Add(Me.BtnCancelar)
        Me.Controls.Add(Me.BtnSalvar)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuArquivo)
        Me.Controls.Add(Me.ProgressBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmGeraArqRps"
        Me.Text = "Gera Arquivo de RPS"
        Me.MenuArquivo.ResumeLayout(False)
        Me.MenuArquivo.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents MenuArquivo As System.Windows.Forms.MenuStrip
    Friend WithEvents MnuArquivo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Limpar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Sair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_Caminho As System.Windows.Forms.TextBox
    Friend WithEvents Cmd_Caminho As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Cmb_Mes As System.Windows.Forms.ComboBox
    Friend WithEvents Txt_Ano As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents SalvarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button
    Friend WithEvents BtnSalvar As System.Windows.Forms.Button
End Class
