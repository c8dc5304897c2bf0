<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCadLogoEmpresa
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCadLogoEmpresa))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Cmd_Caminho = New System.Windows.Forms.Button
        Me.Txt_Caminho = New System.Windows.Forms.TextBox
        Me.btnIncluirLogo = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Cmd_Caminho)
        Me.GroupBox1.Controls.Add(Me.Txt_Caminho)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 3)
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
        'btnIncluirLogo
        '
        Me.btnIncluirLogo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIncluirLogo.Location = New System.Drawing.Point(221, 70)
        Me.btnIncluirLogo.Name = "btnIncluirLogo"
        Me.btnIncluirLogo.Size = New System.Drawing.Size(120, 43)
        Me.btnIncluirLogo.TabIndex = 6
        Me.btnIncluirLogo.Text = "Incluir Logomarca"
        Me.btnIncluirLogo.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Imagem|*.jpg"
        Me.OpenFileDialog1.Multiselect = True
        '
        'frmCadLogoEmpresa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(551, 122)
        Me.Controls.Add(Me.btnIncluirLogo)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmCadLogoEmpresa"
        Me.Text = "Cadastro Logomarca da Empresa"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Cmd_Caminho As System.Windows.Forms.Button
    Friend WithEvents Txt_Caminho As System.Windows.Forms.TextBox
    Friend WithEvents btnIncluirLogo As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
