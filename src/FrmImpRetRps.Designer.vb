<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmImpRetRps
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmImpRetRps))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Cmd_Caminho = New System.Windows.Forms.Button
        Me.txtCaminho = New System.Windows.Forms.TextBox
        Me.MenuArquivo = New System.Windows.Forms.MenuStrip
        Me.MnuArquivo = New System.Windows.Forms.ToolStripMenuItem
        Me.Limpar = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.Sair = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.PnlProc = New System.Windows.Forms.Panel
        Me.lblMensagemProcessamento = New System.Windows.Forms.Label
        Me.lblProcessadoTotal = New System.Windows.Forms.Label
        Me.PrgsBarImp = New System.Windows.Forms.ProgressBar
        Me.BtnCancelar = New System.Windows.Forms.Button
        Me.BtnImportar = New System.Windows.Forms.Button
        Me.PnlResultado = New System.Windows.Forms.Panel
        Me.dgvLog = New System.Windows.Forms.DataGridView
        Me.GroupBox1.SuspendLayout()
        Me.MenuArquivo.SuspendLayout()
        Me.PnlProc.SuspendLayout()
        Me.PnlResultado.SuspendLayout()
        CType(Me.dgvLog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Cmd_Caminho)
        Me.GroupBox1.Controls.Add(Me.txtCaminho)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(544, 54)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Caminho para importação de arquivo"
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
        'txtCaminho
        '
        Me.txtCaminho.Enabled = False
        Me.txtCaminho.Location = New System.Drawing.Point(12, 22)
        Me.txtCaminho.Name = "txtCaminho"
        Me.txtCaminho.Size = New System.Drawing.Size(488, 20)
        Me.txtCaminho.TabIndex = 6
        '
        'MenuArquivo
        '
        Me.MenuArquivo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuArquivo})
        Me.MenuArquivo.Location = New System.Drawing.Point(0, 0)
        Me.MenuArquivo.Name = "MenuArquivo"
        Me.MenuArquivo.Size = New System.Drawing.Size(561, 24)
        Me.MenuArquivo.TabIndex = 14
        Me.MenuArquivo.Text = "MenuStrip1"
        '
        'MnuArquivo
        '
        Me.MnuArquivo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Limpar, Me.ToolStripMenuItem1, Me.Sair})
        Me.MnuArquivo.Name = "MnuArquivo"
        Me.MnuArquivo.Size = New System.Drawing.Size(56, 20)
        Me.MnuArquivo.Text = "&Arquivo"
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
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PnlProc
        '
        Me.PnlProc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PnlProc.Controls.Add(Me.lblMensagemProcessamento)
        Me.PnlProc.Controls.Add(Me.lblProcessadoTotal)
        Me.PnlProc.Controls.Add(Me.PrgsBarImp)
        Me.PnlProc.Controls.Add(Me.BtnCancelar)
        Me.PnlProc.Controls.Add(Me.BtnImportar)
        Me.PnlProc.Location = New System.Drawing.Point(15, 87)
        Me.PnlProc.Name = "PnlProc"
        Me.PnlProc.Size = New System.Drawing.Size(544, 137)
        Me.PnlProc.TabIndex = 18
        '
        'lblMensagemProcessamento
        '
        Me.lblMensagemProcessamento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMensagemProcessamento.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblMensagemProcessamento.Location = New System.Drawing.Point(16, 98)
        Me.lblMensagemProcessamento.Name = "lblMensagemProcessamento"
        Me.lblMensagemProcessamento.Size = New System.Drawing.Size(274, 26)
        Me.lblMensagemProcessamento.TabIndex = 21
        Me.lblMensagemProcessamento.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProcessadoTotal
        '
        Me.lblProcessadoTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcessadoTotal.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblProcessadoTotal.Location = New System.Drawing.Point(16, 0)
        Me.lblProcessadoTotal.Name = "lblProcessadoTotal"
        Me.lblProcessadoTotal.Size = New System.Drawing.Size(499, 29)
        Me.lblProcessadoTotal.TabIndex = 20
        Me.lblProcessadoTotal.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PrgsBarImp
        '
        Me.PrgsBarImp.Location = New System.Drawing.Point(19, 32)
        Me.PrgsBarImp.Name = "PrgsBarImp"
        Me.PrgsBarImp.Size = New System.Drawing.Size(499, 33)
        Me.PrgsBarImp.TabIndex = 19
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Image = Global.Rps_Eletronico.My.Resources.Resources.Cancelar
        Me.BtnCancelar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnCancelar.Location = New System.Drawing.Point(305, 71)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(104, 53)
        Me.BtnCancelar.TabIndex = 18
        Me.BtnCancelar.Text = "Cancelar"
        Me.BtnCancelar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnCancelar.UseVisualStyleBackColor = True
        '
        'BtnImportar
        '
        Me.BtnImportar.Image = Global.Rps_Eletronico.My.Resources.Resources.Confirma
        Me.BtnImportar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnImportar.Location = New System.Drawing.Point(415, 71)
        Me.BtnImportar.Name = "BtnImportar"
        Me.BtnImportar.Size = New System.Drawing.Size(104, 53)
        Me.BtnImportar.TabIndex = 17
        Me.BtnImportar.Text = "Importar"
        Me.BtnImportar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnImportar.UseVisualStyleBackColor = True
        '
        'PnlResultado
        '
        Me.PnlResultado.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PnlResultado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PnlResultado.Controls.Add(Me.dgvLog)
        Me.PnlResultado.Location = New System.Drawing.Point(15, 287)
        Me.PnlResultado.Name = "PnlResultado"
        Me.PnlResultado.Size = New System.Drawing.Size(544, 150)
        Me.PnlResultado.TabIndex = 19
        '
        'dgvLog
        '
        Me.dgvLog.AllowUserToAddRows = False
        Me.dgvLog.AllowUserToDeleteRows = False
        Me.dgvLog.AllowUserToResizeColumns = False
        Me.dgvLog.AllowUserToResizeRows = False
        Me.dgvLog.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedVertical
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvLog.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvLog.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvLog.GridColor = System.Drawing.Color.LemonChiffon
        Me.dgvLog.Location = New System.Drawing.Point(16, 16)
        Me.dgvLog.Name = "dgvLog"
        Me.dgvLog.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgvLog.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvLog.RowTemplate.Height = 18
        Me.dgvLog.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvLog.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvLog.Size = New System.Drawing.Size(499, 118)
        Me.dgvLog.TabIndex = 16
        Me.dgvLog.TabStop = False
        '
        'FrmImpRetRps
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(561, 449)
        Me.Controls.Add(Me.PnlResultado)
        Me.Controls.Add(Me.PnlProc)
        Me.Controls.Add(Me.MenuArquivo)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmImpRetRps"
        Me.Text = "Importação do Retorno de Transmissão"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MenuArquivo.ResumeLayout(False)
        Me.MenuArquivo.PerformLayout()
        Me.PnlProc.ResumeLayout(False)
        Me.PnlResultado.ResumeLayout(False)
        CType(Me.dgvLog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Cmd_Caminho As System.Windows.Forms.Button
    Friend WithEvents txtCaminho As System.Windows.Forms.TextBox
    Friend WithEvents MenuArquivo As System.Windows.Forms.MenuStrip
    Friend WithEvents MnuArquivo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Limpar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Sair As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PnlProc As System.Windows.Forms.Panel
    Friend WithEvents lblProcessadoTotal As System.Windows.Forms.Label
    Friend WithEvents PrgsBarImp As System.Windows.Forms.ProgressBar
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button
    Friend WithEvents BtnImportar As System.Windows.Forms.Button
    Friend WithEvents PnlResultado As System.Windows.Forms.Panel
    Friend WithEvents dgvLog As System.Windows.Forms.DataGridView
    Friend WithEvents lblMensagemProcessamento As System.Windows.Forms.Label
End Class
