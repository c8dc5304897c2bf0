<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCopiaSeguranca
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCopiaSeguranca))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Cmd_Caminho = New System.Windows.Forms.Button
        Me.Txt_Caminho = New System.Windows.Forms.TextBox
        Me.MenuArquivo = New System.Windows.Forms.MenuStrip
        Me.MnuArquivo = New System.Windows.Forms.ToolStripMenuItem
        Me.SalvarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Limpar = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.Sair = New System.Windows.Forms.ToolStripMenuItem
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.BtnCancelar = New System.Windows.Forms.Button
        Me.BtnSalvar = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.MenuArquivo.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Cmd_Caminho)
        Me.GroupBox1.Controls.Add(Me.Txt_Caminho)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(544, 54)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Caminho para gravação da cópia"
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
        'MenuArquivo
        '
        Me.MenuArquivo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuArquivo})
        Me.MenuArquivo.Location = New System.Drawing.Point(0, 0)
        Me.MenuArquivo.Name = "MenuArquivo"
        Me.MenuArquivo.Size = New System.Drawing.Size(554, 24)
        Me.MenuArquivo.TabIndex = 6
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
        'BtnCancelar
        '
        Me.BtnCancelar.Image = My.Resources.Resources.Cancelar
        Me.BtnCancelar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnCancelar.Location = New System.Drawing.Point(333, 87)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(104, 53)
        Me.BtnCancelar.TabIndex = 11
        Me.BtnCancelar.Text = "Cancelar"
        Me.BtnCancelar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnCancelar.UseVisualStyleBackColor = True
        '
        'BtnSalvar
        '
        Me.BtnSalvar.Image = My.Resources.Resources.Confirma
        Me.BtnSalvar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnSalvar.Location = New System.Drawing.Point(443, 87)
        Me.BtnSalvar.Name = "BtnSalvar"
        Me.BtnSalvar.Size = New System.Drawing.Size(104, 53)
        Me.BtnSalvar.TabIndex = 10
        Me.BtnSalvar.Text = "Gravar"
        Me.BtnSalvar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalvar.UseVisualStyleBackColor = True
        '
        'FrmCopiaSeguranca
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(554, 145)
        Me.Controls.Add(Me.BtnCancelar)
        Me.Controls.Add(Me.BtnSalvar)
        Me.Controls.Add(Me.MenuArquivo)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmCopiaSeguranca"
        Me.Text = "Cópia de Seguranca"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MenuArquivo.ResumeLayout(False)
        Me.MenuArquivo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Cmd_Caminho As System.Windows.Forms.Button
    Friend WithEvents Txt_Caminho As System.Windows.Forms.TextBox
    Friend WithEvents MenuArquivo As System.Windows.Forms.MenuStrip
    Friend WithEvents MnuArquivo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalvarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Limpar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Sair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button
    Friend WithEvents BtnSalvar As System.Windows.Forms.Button
End Class
