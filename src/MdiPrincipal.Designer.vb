<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MdiPrincipal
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MdiPrincipal))
        Me.MenuPrincipal = New System.Windows.Forms.MenuStrip
        Me.CadastroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EmpresaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TomadorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UsuarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfiguraçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MovimentaçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EmitirRPSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RelatorioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RelaçãoDeRPSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RelaçãoDeAIDFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RelaçãoDeRetornoDeRPSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RelaçãoDeRPSNãoTransmitidoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ComunicaçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportaçãoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.GerarArquivoDeRPSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportaçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NFEOffLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RetornoRPSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UtilitáriosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CompactarArquivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CópiaDeSegurançaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LogoffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EfetuarLogofToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.Lbl_TlS_Empresa = New System.Windows.Forms.ToolStripStatusLabel
        Me.TlpMenu = New System.Windows.Forms.ToolStrip
        Me.TlsSalvar = New System.Windows.Forms.ToolStripButton
        Me.TlsExcluir = New System.Windows.Forms.ToolStripButton
        Me.TlsCancela = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TlsImprimir = New System.Windows.Forms.ToolStripButton
        Me.TlsAjuda = New System.Windows.Forms.ToolStripButton
        Me.MenuPrincipal.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TlpMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuPrincipal
        '
        Me.MenuPrincipal.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CadastroToolStripMenuItem, Me.MovimentaçãoToolStripMenuItem, Me.RelatorioToolStripMenuItem, Me.ComunicaçãoToolStripMenuItem, Me.UtilitáriosToolStripMenuItem, Me.LogoffToolStripMenuItem})
        Me.MenuPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.MenuPrincipal.Name = "MenuPrincipal"
        Me.MenuPrincipal.Size = New System.Drawing.Size(665, 24)
        Me.MenuPrincipal.TabIndex = 1
        Me.MenuPrincipal.Text = "MenuStrip1"
        '
        'CadastroToolStripMenuItem
        '
        Me.CadastroToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmpresaToolStripMenuItem, Me.TomadorToolStripMenuItem, Me.UsuarioToolStripMenuItem, Me.ConfiguraçãoToolStripMenuItem})
        Me.CadastroToolStripMenuItem.Name = "CadastroToolStripMenuItem"
        Me.CadastroToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.CadastroToolStripMenuItem.Text = "&Cadastro"
        '
        'EmpresaToolStripMenuItem
        '
        Me.EmpresaToolStripMenuItem.Name = "EmpresaToolStripMenuItem"
        Me.EmpresaToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.EmpresaToolStripMenuItem.Text = "&Empresa"
        '
        'TomadorToolStripMenuItem
        '
        Me.TomadorToolStripMenuItem.Name = "TomadorToolStripMenuItem"
        Me.TomadorToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.TomadorToolStripMenuItem.Text = "&Tomador"
        '
        'UsuarioToolStripMenuItem
        '
        Me.UsuarioToolStripMenuItem.Name = "UsuarioToolStripMenuItem"
        Me.UsuarioToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.UsuarioToolStripMenuItem.Text = "&Usuario"
        '
        'ConfiguraçãoToolStripMenuItem
        '
        Me.ConfiguraçãoToolStripMenuItem.Name = "ConfiguraçãoToolStripMenuItem"
        Me.ConfiguraçãoToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.ConfiguraçãoToolStripMenuItem.Text = "&Configuração"
        '
        'MovimentaçãoToolStripMenuItem
        '
        Me.MovimentaçãoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmitirRPSToolStripMenuItem})
        Me.MovimentaçãoToolStripMenuItem.Name = "MovimentaçãoToolStripMenuItem"
        Me.MovimentaçãoToolStripMenuItem.Size = New System.Drawing.Size(88, 20)
        Me.MovimentaçãoToolStripMenuItem.Text = "&Movimentação"
        '
        'EmitirRPSToolStripMenuItem
        '
        Me.EmitirRPSToolStripMenuItem.Name = "EmitirRPSToolStripMenuItem"
        Me.EmitirRPSToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.EmitirRPSToolStripMenuItem.Text = "&Emitir RPS"
        '
        'RelatorioToolStripMenuItem
        '
        Me.RelatorioToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RelaçãoDeRPSToolStripMenuItem, Me.RelaçãoDeAIDFToolStripMenuItem, Me.RelaçãoDeRetornoDeRPSToolStripMenuItem, Me.RelaçãoDeRPSNãoTransmitidoToolStripMenuItem})
        Me.RelatorioToolStripMenuItem.Name = "RelatorioToolStripMenuItem"
        Me.RelatorioToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.RelatorioToolStripMenuItem.Text = "&Relatórios"
        '
        'RelaçãoDeRPSToolStripMenuItem
        '
        Me.RelaçãoDeRPSToolStripMenuItem.Name = "RelaçãoDeRPSToolStripMenuItem"
        Me.RelaçãoDeRPSToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.RelaçãoDeRPSToolStripMenuItem.Text = "&Relação de RPS"
        '
        'RelaçãoDeAIDFToolStripMenuItem
        '
        Me.RelaçãoDeAIDFToolStripMenuItem.Name = "RelaçãoDeAIDFToolStripMenuItem"
        Me.RelaçãoDeAIDFToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.RelaçãoDeAIDFToolStripMenuItem.Text = "Rel&ação de RPS não Emitidos"
        '
        'RelaçãoDeRetornoDeRPSToolStripMenuItem
        '
        Me.RelaçãoDeRetornoDeRPSToolStripMenuItem.Name = "RelaçãoDeRetornoDeRPSToolStripMenuItem"
        Me.RelaçãoDeRetornoDeRPSToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.RelaçãoDeRetornoDeRPSToolStripMenuItem.Text = "Re&lação de RPS Transmitido"
        '
        'RelaçãoDeRPSNãoTransmitidoToolStripMenuItem
        '
        Me.RelaçãoDeRPSNãoTransmitidoToolStripMenuItem.Name = "RelaçãoDeRPSNãoTransmitidoToolStripMenuItem"
        Me.RelaçãoDeRPSNãoTransmitidoToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.RelaçãoDeRPSNãoTransmitidoToolStripMenuItem.Text = "Relaçã&o de RPS não Transmitido"
        '
        'ComunicaçãoToolStripMenuItem
        '
        Me.ComunicaçãoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportaçãoToolStripMenuItem1, Me.ImportaçãoToolStripMenuItem})
        Me.ComunicaçãoToolStripMenuItem.Name = "ComunicaçãoToolStripMenuItem"
        Me.ComunicaçãoToolStripMenuItem.Size = New System.Drawing.Size(82, 20)
        Me.ComunicaçãoToolStripMenuItem.Text = "C&omunicação"
        '
        'ExportaçãoToolStripMenuItem1
        '
        Me.ExportaçãoToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GerarArquivoDeRPSToolStripMenuItem})
        Me.ExportaçãoToolStripMenuItem1.Name = "ExportaçãoToolStripMenuItem1"
        Me.ExportaçãoToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.ExportaçãoToolStripMenuItem1.Text = "&Exportação"
        '
        'GerarArquivoDeRPSToolStripMenuItem
        '
        Me.GerarArquivoDeRPSToolStripMenuItem.Name = "GerarArquivoDeRPSToolStripMenuItem"
        Me.GerarArquivoDeRPSToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.GerarArquivoDeRPSToolStripMenuItem.Text = "&Gerar Arquivo de RPS"
        '
        'ImportaçãoToolStripMenuItem
        '
        Me.ImportaçãoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NFEOffLineToolStripMenuItem, Me.RetornoRPSToolStripMenuItem})
        Me.ImportaçãoToolStripMenuItem.Name = "ImportaçãoToolStripMenuItem"
        Me.ImportaçãoToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ImportaçãoToolStripMenuItem.Text = "&Importação"
        '
        'NFEOffLineToolStripMenuItem
        '
        Me.NFEOffLineToolStripMenuItem.Name = "NFEOffLineToolStripMenuItem"
        Me.NFEOffLineToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.NFEOffLineToolStripMenuItem.Text = "&Autorização de Impressão"
        '
        'RetornoRPSToolStripMenuItem
        '
        Me.RetornoRPSToolStripMenuItem.Name = "RetornoRPSToolStripMenuItem"
        Me.RetornoRPSToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.RetornoRPSToolStripMenuItem.Text = " &Retorno Transmissão"
        '
        'UtilitáriosToolStripMenuItem
        '
        Me.UtilitáriosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CompactarArquivoToolStripMenuItem, Me.CópiaDeSegurançaToolStripMenuItem})
        Me.UtilitáriosToolStripMenuItem.Name = "UtilitáriosToolStripMenuItem"
        Me.UtilitáriosToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.UtilitáriosToolStripMenuItem.Text = "&Utilitários"
        '
        'CompactarArquivoToolStripMenuItem
        '
        Me.CompactarArquivoToolStripMenuItem.Name = "CompactarArquivoToolStripMenuItem"
        Me.CompactarArquivoToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.CompactarArquivoToolStripMenuItem.Text = "&Compactar Arquivo"
        '
        'CópiaDeSegurançaToolStripMenuItem
        '
        Me.CópiaDeSegurançaToolStripMenuItem.Name = "CópiaDeSegurançaToolStripMenuItem"
        Me.CópiaDeSegurançaToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.CópiaDeSegurançaToolStripMenuItem.Text = "C&ópia de Segurança"
        '
        'LogoffToolStripMenuItem
        '
        Me.LogoffToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EfetuarLogofToolStripMenuItem})
        Me.LogoffToolStripMenuItem.Name = "LogoffToolStripMenuItem"
        Me.LogoffToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.LogoffToolStripMenuItem.Text = "Logoff"
        '
        'EfetuarLogofToolStripMenuItem
        '
        Me.EfetuarLogofToolStripMenuItem.Name = "EfetuarLogofToolStripMenuItem"
        Me.EfetuarLogofToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.EfetuarLogofToolStripMenuItem.Text = "Efetuar Logoff"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Lbl_TlS_Empresa})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 430)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(665, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Lbl_TlS_Empresa
        '
        Me.Lbl_TlS_Empresa.Name = "Lbl_TlS_Empresa"
        Me.Lbl_TlS_Empresa.Size = New System.Drawing.Size(0, 17)
        '
        'TlpMenu
        '
        Me.TlpMenu.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TlpMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TlsSalvar, Me.TlsExcluir, Me.TlsCancela, Me.ToolStripSeparator1, Me.TlsImprimir, Me.TlsAjuda})
        Me.TlpMenu.Location = New System.Drawing.Point(0, 24)
        Me.TlpMenu.Name = "TlpMenu"
        Me.TlpMenu.Size = New System.Drawing.Size(665, 25)
        Me.TlpMenu.TabIndex = 4
        Me.TlpMenu.Text = "ToolStrip1"
        '
        'TlsSalvar
        '
        Me.TlsSalvar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TlsSalvar.Image = CType(resources.GetObject("TlsSalvar.Image"), System.Drawing.Image)
        Me.TlsSalvar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TlsSalvar.Name = "TlsSalvar"
        Me.TlsSalvar.Size = New System.Drawing.Size(23, 22)
        Me.TlsSalvar.Text = "Salvar"
        '
        'TlsExcluir
        '
        Me.TlsExcluir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TlsExcluir.Image = CType(resources.GetObject("TlsExcluir.Image"), System.Drawing.Image)
        Me.TlsExcluir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TlsExcluir.Name = "TlsExcluir"
        Me.TlsExcluir.Size = New System.Drawing.Size(23, 22)
        Me.TlsExcluir.Text = "Excluir"
        '
        'TlsCancela
        '
        Me.TlsCancela.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TlsCancela.Image = CType(resources.GetObject("TlsCancela.Image"), System.Drawing.Image)
        Me.TlsCancela.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TlsCancela.Name = "TlsCancela"
        Me.TlsCancela.Size = New System.Drawing.Size(23, 22)
        Me.TlsCancela.Text = "Limpar"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'TlsImprimir
        '
        Me.TlsImprimir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TlsImprimir.Image = CType(resources.GetObject("TlsImprimir.Image"), System.Drawing.Image)
        Me.TlsImprimir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TlsImprimir.Name = "TlsImprimir"
        Me.TlsImprimir.Size = New System.Drawing.Size(23, 22)
        Me.TlsImprimir.Text = "Imprimir"
        '
        'TlsAjuda
        '
        Me.TlsAjuda.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TlsAjuda.Image = CType(resources.GetObject("TlsAjuda.Image"), System.Drawing.Image)
        Me.TlsAjuda.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TlsAjuda.Name = "TlsAjuda"
        Me.TlsAjuda.Size = New System.Drawing.Size(23, 22)
        Me.TlsAjuda.Text = "Ajuda"
        '
        'MdiPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(665, 452)
        Me.Controls.Add(Me.TlpMenu)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuPrincipal)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuPrincipal
        Me.Name = "MdiPrincipal"
        Me.Text = "Rps Eletrônico - Recibo de Prestação de Serviços"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuPrincipal.ResumeLayout(False)
        Me.MenuPrincipal.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TlpMenu.ResumeLayout(False)
        Me.TlpMenu.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuPrincipal As System.Windows.Forms.MenuStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents TlpMenu As System.Windows.Forms.ToolStrip
    Friend WithEvents TlsSalvar As System.Windows.Forms.ToolStripButton
    Friend WithEvents TlsExcluir As System.Windows.Forms.ToolStripButton
    Friend WithEvents TlsCancela As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TlsImprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents TlsAjuda As System.Windows.Forms.ToolStripButton
    Friend WithEvents CadastroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MovimentaçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RelatorioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComunicaçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmpresaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmitirRPSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RelaçãoDeRPSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportaçãoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GerarArquivoDeRPSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TomadorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogoffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EfetuarLogofToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Lbl_TlS_Empresa As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ImportaçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NFEOffLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RetornoRPSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RelaçãoDeRetornoDeRPSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RelaçãoDeAIDFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsuarioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UtilitáriosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompactarArquivoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CópiaDeSegurançaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RelaçãoDeRPSNãoTransmitidoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfiguraçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
