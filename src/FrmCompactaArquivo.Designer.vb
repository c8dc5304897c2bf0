<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCompactaArquivo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCompactaArquivo))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Cmd_Caminho = New System.Windows.Forms.Button
        Me.Txt_Caminho = New System.Windows.Forms.TextBox
        Me.MenuArquivo = New System.Windows.Forms.MenuStrip
        Me.MnuArquivo = New System.Windows.Forms.ToolStripMenuItem
        Me.SalvarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.BtnCompactar = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.MenuArquivo.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Cmd_Caminho)
        Me.GroupBox1.Controls.Add(Me.Txt_Caminho)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(544, 54)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Caminho do arquivo"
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
        Me.MenuArquivo.Size = New System.Drawing.Size(564, 24)
        Me.MenuArquivo.TabIndex = 6
        Me.MenuArquivo.Text = "MenuStrip1"
        '
        'MnuArquivo
        '
        Me.MnuArquivo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalvarToolStripMenuItem, Me.SairToolStripMenuItem})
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
        'SairToolStripMenuItem
        '
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        Me.SairToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.SairToolStripMenuItem.Text = "&Fechar"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'BtnCompactar
        '
        Me.BtnCompactar.Image = My.Resources.Resources.Confirma
        Me.BtnCompactar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnCompactar.Location = New System.Drawing.Point(452, 101)
        Me.BtnCompactar.Name = "BtnCompactar"
        Me.BtnCompactar.Size = New System.Drawing.Size(104, 53)
        Me.BtnCompactar.TabIndex = 9
        Me.BtnCompactar.Text = "Comparctar"
        Me.BtnCompactar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnCompactar.UseVisualStyleBackColor = True
        '
        'FrmCompactaArquivo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(564, 158)
        Me.Controls.Add(Me.BtnCompactar)
        Me.Controls.Add(Me.MenuArquivo)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmCompactaArquivo"
        Me.Text = "Compactar Arquivo"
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
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents BtnCompactar As System.Windows.Forms.Button

End Class
