<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConfiguracao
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmConfiguracao))
        Me.BtnSalvar = New System.Windows.Forms.Button
        Me.MenuArquivo = New System.Windows.Forms.MenuStrip
        Me.MnuArquivo = New System.Windows.Forms.ToolStripMenuItem
        Me.Salvar = New System.Windows.Forms.ToolStripMenuItem
        Me.Limpar = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.Sair = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmbFrmTbc = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtAlqINSS = New System.Windows.Forms.TextBox
        Me.txtAlqCSLL = New System.Windows.Forms.TextBox
        Me.txtAlqIR = New System.Windows.Forms.TextBox
        Me.txtAlqCOFINS = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtAlqPIS = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.MenuArquivo.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnSalvar
        '
        Me.BtnSalvar.Image = My.Resources.Resources.Confirma
        Me.BtnSalvar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnSalvar.Location = New System.Drawing.Point(12, 164)
        Me.BtnSalvar.Name = "BtnSalvar"
        Me.BtnSalvar.Size = New System.Drawing.Size(104, 53)
        Me.BtnSalvar.TabIndex = 90
        Me.BtnSalvar.Text = "Salva&r"
        Me.BtnSalvar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalvar.UseVisualStyleBackColor = True
        '
        'MenuArquivo
        '
        Me.MenuArquivo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuArquivo})
        Me.MenuArquivo.Location = New System.Drawing.Point(0, 0)
        Me.MenuArquivo.Name = "MenuArquivo"
        Me.MenuArquivo.Size = New System.Drawing.Size(679, 24)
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbFrmTbc)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 105)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(658, 53)
        Me.GroupBox1.TabIndex = 70
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "&Forma de Tributação Mais Utilizada"
        '
        'cmbFrmTbc
        '
        Me.cmbFrmTbc.FormattingEnabled = True
        Me.cmbFrmTbc.Location = New System.Drawing.Point(6, 19)
        Me.cmbFrmTbc.MaxLength = 10
        Me.cmbFrmTbc.Name = "cmbFrmTbc"
        Me.cmbFrmTbc.Size = New System.Drawing.Size(171, 21)
        Me.cmbFrmTbc.TabIndex = 70
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtAlqINSS)
        Me.GroupBox2.Controls.Add(Me.txtAlqCSLL)
        Me.GroupBox2.Controls.Add(Me.txtAlqIR)
        Me.GroupBox2.Controls.Add(Me.txtAlqCOFINS)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.txtAlqPIS)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 36)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(658, 63)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Aliquotas de Retenções Federais (%)"
        '
        'txtAlqINSS
        '
        Me.txtAlqINSS.Location = New System.Drawing.Point(578, 25)
        Me.txtAlqINSS.MaxLength = 7
        Me.txtAlqINSS.Name = "txtAlqINSS"
        Me.txtAlqINSS.Size = New System.Drawing.Size(68, 20)
        Me.txtAlqINSS.TabIndex = 50
        Me.txtAlqINSS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAlqCSLL
        '
        Me.txtAlqCSLL.Location = New System.Drawing.Point(447, 25)
        Me.txtAlqCSLL.MaxLength = 7
        Me.txtAlqCSLL.Name = "txtAlqCSLL"
        Me.txtAlqCSLL.Size = New System.Drawing.Size(68, 20)
        Me.txtAlqCSLL.TabIndex = 40
        Me.txtAlqCSLL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAlqIR
        '
        Me.txtAlqIR.Location = New System.Drawing.Point(308, 25)
        Me.txtAlqIR.MaxLength = 7
        Me.txtAlqIR.Name = "txtAlqIR"
        Me.txtAlqIR.Size = New System.Drawing.Size(68, 20)
        Me.txtAlqIR.TabIndex = 30
        Me.txtAlqIR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAlqCOFINS
        '
        Me.txtAlqCOFINS.Location = New System.Drawing.Point(195, 25)
        Me.txtAlqCOFINS.MaxLength = 7
        Me.txtAlqCOFINS.Name = "txtAlqCOFINS"
        Me.txtAlqCOFINS.Size = New System.Drawing.Size(68, 20)
        Me.txtAlqCOFINS.TabIndex = 20
        Me.txtAlqCOFINS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(534, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 13)
        Me.Label5.TabIndex = 49
        Me.Label5.Text = "I&NSS: "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(396, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "C&SLL: "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(278, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 13)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "&IR: "
        '
        'txtAlqPIS
        '
        Me.txtAlqPIS.Location = New System.Drawing.Point(46, 25)
        Me.txtAlqPIS.MaxLength = 7
        Me.txtAlqPIS.Name = "txtAlqPIS"
        Me.txtAlqPIS.Size = New System.Drawing.Size(68, 20)
        Me.txtAlqPIS.TabIndex = 10
        Me.txtAlqPIS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(138, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "&COFINS: "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "&PIS: "
        '
        'FrmConfiguracao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(679, 221)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuArquivo)
        Me.Controls.Add(Me.BtnSalvar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmConfiguracao"
        Me.Text = "Cadastro de Usuário"
        Me.MenuArquivo.ResumeLayout(False)
        Me.MenuArquivo.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnSalvar As System.Windows.Forms.Button
    Friend WithEvents MenuArquivo As System.Windows.Forms.MenuStrip
    Friend WithEvents MnuArquivo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Salvar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Limpar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Sair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbFrmTbc As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtAlqPIS As System.Windows.Forms.TextBox
    Friend WithEvents txtAlqINSS As System.Windows.Forms.TextBox
    Friend WithEvents txtAlqCSLL As System.Windows.Forms.TextBox
    Friend WithEvents txtAlqIR As System.Windows.Forms.TextBox
    Friend WithEvents txtAlqCOFINS As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
