Partial Class frmEmissaoRPS
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Label25 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label36 As System.Windows.Forms.Label
        Dim Label35 As System.Windows.Forms.Label
        Dim Label37 As System.Windows.Forms.Label
        Dim Label34 As System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim lblRetencoes As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmissaoRPS))
        Me.MenuArquivo = New System.Windows.Forms.MenuStrip
        Me.ArquivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SalvarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImprimirToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.FecharToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuArquivo = New System.Windows.Forms.ToolStripMenuItem
        Me.Limpar = New System.Windows.Forms.ToolStripMenuItem
        Me.ImprimirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.Sair = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Lbl_Estado = New System.Windows.Forms.Label
        Me.Lbl_Email = New System.Windows.Forms.Label
        Me.Lbl_CEP = New System.Windows.Forms.Label
        Me.Lbl_Bairro = New System.Windows.Forms.Label
        Me.Lbl_Endereco = New System.Windows.Forms.Label
        Me.Lbl_Cidade = New System.Windows.Forms.Label
        Me.Lbl_Documento = New System.Windows.Forms.Label
        Me.Lbl_InsEst = New System.Windows.Forms.Label
        Me.Lbl_RzaSoc = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.tbcEmsRps = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Lbl_QdeRPSArz = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.mskTlfTmd = New System.Windows.Forms.MaskedTextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.btn_Informar_InsEst = New System.Windows.Forms.Button
        Me.btn_Informar_InsMun = New System.Windows.Forms.Button
        Me.btn_Informar_Doc = New System.Windows.Forms.Button
        Me.txtInsEst = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtInsMun = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtEmlTmd = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmbEstado = New System.Windows.Forms.ComboBox
        Me.mskCep = New System.Windows.Forms.MaskedTextBox
        Me.txtBairro = New System.Windows.Forms.TextBox
        Me.txtCidade = New System.Windows.Forms.TextBox
        Me.txtEndereco = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Cmb_Nome = New System.Windows.Forms.ComboBox
        Me.cmbTipDoc = New System.Windows.Forms.ComboBox
        Me.MskDocumento = New System.Windows.Forms.MaskedTextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Txt_CodAti = New System.Windows.Forms.TextBox
        Me.txtVlrAlq = New System.Windows.Forms.TextBox
        Me.cmbDescAtividade = New System.Windows.Forms.ComboBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtValorTot20 = New System.Windows.Forms.TextBox
        Me.txtValorTot19 = New System.Windows.Forms.TextBox
        Me.txtValorTot18 = New System.Windows.Forms.TextBox
        Me.txtValorTot17 = New System.Windows.Forms.TextBox
        Me.txtValorTot16 = New System.Windows.Forms.TextBox
        Me.txtValorTot15 = New System.Windows.Forms.TextBox
        Me.txtValorTot14 = New System.Windows.Forms.TextBox
        Me.txtValorTot13 = New System.Windows.Forms.TextBox
        Me.txtValorTot12 = New System.Windows.Forms.TextBox
        Me.txtValorTot11 = New System.Windows.Forms.TextBox
        Me.txtValorUnit20 = New System.Windows.Forms.TextBox
        Me.txtValorUnit19 = New System.Windows.Forms.TextBox
        Me.txtValorUnit18 = New System.Windows.Forms.TextBox
        Me.txtValorUnit17 = New System.Windows.Forms.TextBox
        Me.txtValorUnit16 = New System.Windows.Forms.TextBox
        Me.txtValorUnit15 = New System.Windows.Forms.TextBox
        Me.txtValorUnit14 = New System.Windows.Forms.TextBox
        Me.txtValorUnit13 = New System.Windows.Forms.TextBox
        Me.txtValorUnit12 = New System.Windows.Forms.TextBox
        Me.txtValorUnit11 = New System.Windows.Forms.TextBox
        Me.txtQde20 = New System.Windows.Forms.TextBox
        Me.txtQde19 = New System.Windows.Forms.TextBox
        Me.txtQde18 = New System.Windows.Forms.TextBox
        Me.txtQde17 = New System.Windows.Forms.TextBox
        Me.txtQde16 = New System.Windows.Forms.TextBox
        Me.txtQde15 = New System.Windows.Forms.TextBox
        Me.txtQde14 = New System.Windows.Forms.TextBox
        Me.txtQde13 = New System.Windows.Forms.TextBox
        Me.txtQde12 = New System.Windows.Forms.TextBox
        Me.txtQde11 = New System.Windows.Forms.TextBox
        Me.txtQde10 = New System.Windows.Forms.TextBox
        Me.txtServico20 = New System.Windows.Forms.TextBox
        Me.txtServico19 = New System.Windows.Forms.TextBox
        Me.txtServico18 = New System.Windows.Forms.TextBox
        Me.txtServico17 = New System.Windows.Forms.TextBox
        Me.txtServico16 = New System.Windows.Forms.TextBox
        Me.txtServico15 = New System.Windows.Forms.TextBox
        Me.txtServico14 = New System.Windows.Forms.TextBox
        Me.txtServico13 = New System.Windows.Forms.TextBox
        Me.txtServico12 = New System.Windows.Forms.TextBox
        Me.txtServico11 = New System.Windows.Forms.TextBox
        Me.txtValorTot10 = New System.Windows.Forms.TextBox
        Me.txtValorTot09 = New System.Windows.Forms.TextBox
        Me.txtValorTot08 = New System.Windows.Forms.TextBox
        Me.txtValorTot07 = New System.Windows.Forms.TextBox
        Me.txtValorTot06 = New System.Windows.Forms.TextBox
        Me.txtValorTot05 = New System.Windows.Forms.TextBox
        Me.txtValorTot04 = New System.Windows.Forms.TextBox
        Me.txtValorTot03 = New System.Windows.Forms.TextBox
        Me.txtValorTot02 = New System.Windows.Forms.TextBox
        Me.txtQde09 = New System.Windows.Forms.TextBox
        Me.txtQde08 = New System.Windows.Forms.TextBox
        Me.txtQde07 = New System.Windows.Forms.TextBox
        Me.txtQde06 = New System.Windows.Forms.TextBox
        Me.txtQde05 = New System.Windows.Forms.TextBox
        Me.txtQde04 = New System.Windows.Forms.TextBox
        Me.txtQde03 = New System.Windows.Forms.TextBox
        Me.txtQde02 = New System.Windows.Forms.TextBox
        Me.txtQde01 = New System.Windows.Forms.TextBox
        Me.txtValorTot01 = New System.Windows.Forms.TextBox
        Me.txtValorUnit10 = New System.Windows.Forms.TextBox
        Me.txtValorUnit09 = New System.Windows.Forms.TextBox
        Me.txtValorUnit08 = New System.Windows.Forms.TextBox
        Me.txtValorUnit07 = New System.Windows.Forms.TextBox
        Me.txtValorUnit06 = New System.Windows.Forms.TextBox
        Me.txtValorUnit05 = New System.Windows.Forms.TextBox
        Me.txtValorUnit04 = New System.Windows.Forms.TextBox
        Me.txtValorUnit03 = New System.Windows.Forms.TextBox
        Me.txtValorUnit02 = New System.Windows.Forms.TextBox
        Me.txtValorUnit01 = New System.Windows.Forms.TextBox
        Me.txtServico10 = New System.Windows.Forms.TextBox
        Me.txtServico09 = New System.Windows.Forms.TextBox
        Me.txtServico08 = New System.Windows.Forms.TextBox
        Me.txtServico07 = New System.Windows.Forms.TextBox
        Me.txtServico06 = New System.Windows.Forms.TextBox
        Me.txtServico05 = New System.Windows.Forms.TextBox
        Me.txtServico04 = New System.Windows.Forms.TextBox
        Me.txtServico03 = New System.Windows.Forms.TextBox
        Me.txtServico02 = New System.Windows.Forms.TextBox
        Me.txtServico01 = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.txtDesOtrRtn = New System.Windows.Forms.TextBox
        Me.txtVlrOtrRtn = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.txtBCRet = New System.Windows.Forms.TextBox
        Me.txtVlrCSLL = New System.Windows.Forms.TextBox
        Me.txtVlrIR = New System.Windows.Forms.TextBox
        Me.txtVlrINSS = New System.Windows.Forms.TextBox
        Me.txtVlrCOFINS = New System.Windows.Forms.TextBox
        Me.txtVlrPIS = New System.Windows.Forms.TextBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.BtnImprimir = New System.Windows.Forms.Button
        Me.txtObs = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.cmbTipRec = New System.Windows.Forms.ComboBox
        Me.txtAlqINSS = New System.Windows.Forms.TextBox
        Me.txtAlqCSLL = New System.Windows.Forms.TextBox
        Me.txtAlqIR = New System.Windows.Forms.TextBox
        Me.txtAlqCOFINS = New System.Windows.Forms.TextBox
        Me.txtAlqPIS = New System.Windows.Forms.TextBox
        Me.Msk_Emissao = New System.Windows.Forms.MaskedTextBox
        Me.CmbAliquota = New System.Windows.Forms.ComboBox
        Me.TxtTotServico = New System.Windows.Forms.TextBox
        Me.txtDesconto = New System.Windows.Forms.TextBox
        Me.CmbRetido = New System.Windows.Forms.ComboBox
        Me.txtVlrIssqn = New System.Windows.Forms.TextBox
        Me.txtDeducao = New System.Windows.Forms.TextBox
        Me.txtBaseCalc = New System.Windows.Forms.TextBox
        Me.txtVlrLqd = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.LblMotivo = New System.Windows.Forms.Label
        Me.Txt_Motivo = New System.Windows.Forms.TextBox
        Me.Cmd_Cancelar = New System.Windows.Forms.Button
        Me.Msk_NumRps = New System.Windows.Forms.MaskedTextBox
        Me.txtRetencoes = New System.Windows.Forms.TextBox
        Label25 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Label17 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        Label19 = New System.Windows.Forms.Label
        Label28 = New System.Windows.Forms.Label
        Label27 = New System.Windows.Forms.Label
        Label26 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label36 = New System.Windows.Forms.Label
        Label35 = New System.Windows.Forms.Label
        Label37 = New System.Windows.Forms.Label
        Label34 = New System.Windows.Forms.Label
        Label33 = New System.Windows.Forms.Label
        Label24 = New System.Windows.Forms.Label
        Label23 = New System.Windows.Forms.Label
        Label22 = New System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        Label20 = New System.Windows.Forms.Label
        Label29 = New System.Windows.Forms.Label
        Label30 = New System.Windows.Forms.Label
        Label32 = New System.Windows.Forms.Label
        lblRetencoes = New System.Windows.Forms.Label
        Me.MenuArquivo.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tbcEmsRps.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.ForeColor = System.Drawing.Color.Black
        Label25.Location = New System.Drawing.Point(422, 16)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(70, 13)
        Label25.TabIndex = 28
        Label25.Text = "Valor Unitário"
        Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.ForeColor = System.Drawing.Color.Black
        Label16.Location = New System.Drawing.Point(14, 16)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(73, 13)
        Label16.TabIndex = 29
        Label16.Text = "Discriminação"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.ForeColor = System.Drawing.Color.Black
        Label17.Location = New System.Drawing.Point(498, 16)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(58, 13)
        Label17.TabIndex = 30
        Label17.Text = "Valor Total"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.ForeColor = System.Drawing.Color.Black
        Label18.Location = New System.Drawing.Point(377, 16)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(39, 13)
        Label18.TabIndex = 31
        Label18.Text = "Quant."
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.ForeColor = System.Drawing.Color.Black
        Label19.Location = New System.Drawing.Point(12, 328)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(10, 13)
        Label19.TabIndex = 58
        Label19.Text = ":"
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.ForeColor = System.Drawing.Color.Black
        Label28.Location = New System.Drawing.Point(331, 67)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(75, 13)
        Label28.TabIndex = 57
        Label28.Text = "Data Emissão:"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.ForeColor = System.Drawing.Color.Black
        Label27.Location = New System.Drawing.Point(9, 96)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(48, 13)
        Label27.TabIndex = 56
        Label27.Text = "Aliquota:"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.ForeColor = System.Drawing.Color.Black
        Label26.Location = New System.Drawing.Point(12, 19)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(98, 13)
        Label26.TabIndex = 55
        Label26.Text = "Total dos Serviços:"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.ForeColor = System.Drawing.Color.Black
        Label15.Location = New System.Drawing.Point(254, 54)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(56, 13)
        Label15.TabIndex = 54
        Label15.Text = "Desconto:"
        Label15.Visible = False
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.ForeColor = System.Drawing.Color.Black
        Label36.Location = New System.Drawing.Point(12, 120)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(70, 13)
        Label36.TabIndex = 52
        Label36.Text = "Valor ISSQN:"
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.ForeColor = System.Drawing.Color.Black
        Label35.Location = New System.Drawing.Point(12, 70)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(87, 13)
        Label35.TabIndex = 53
        Label35.Text = "Base de Calculo:"
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.ForeColor = System.Drawing.Color.Black
        Label37.Location = New System.Drawing.Point(330, 19)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(93, 13)
        Label37.TabIndex = 51
        Label37.Text = "Forma Tributação:"
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.ForeColor = System.Drawing.Color.Black
        Label34.Location = New System.Drawing.Point(12, 44)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(59, 13)
        Label34.TabIndex = 50
        Label34.Text = "Deduções:"
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.ForeColor = System.Drawing.Color.Black
        Label33.Location = New System.Drawing.Point(333, 123)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(73, 13)
        Label33.TabIndex = 49
        Label33.Text = "Valor Líquido:"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.ForeColor = System.Drawing.Color.Black
        Label24.Location = New System.Drawing.Point(330, 26)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(36, 13)
        Label24.TabIndex = 79
        Label24.Text = "CSLL:"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.ForeColor = System.Drawing.Color.Black
        Label23.Location = New System.Drawing.Point(12, 78)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(21, 13)
        Label23.TabIndex = 78
        Label23.Text = "IR:"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.ForeColor = System.Drawing.Color.Black
        Label22.Location = New System.Drawing.Point(330, 52)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(35, 13)
        Label22.TabIndex = 77
        Label22.Text = "INSS:"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.ForeColor = System.Drawing.Color.Black
        Label21.Location = New System.Drawing.Point(12, 52)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(49, 13)
        Label21.TabIndex = 76
        Label21.Text = "COFINS:"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.ForeColor = System.Drawing.Color.Black
        Label20.Location = New System.Drawing.Point(12, 26)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(27, 13)
        Label20.TabIndex = 75
        Label20.Text = "PIS:"
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.ForeColor = System.Drawing.Color.Black
        Label29.Location = New System.Drawing.Point(10, 22)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(34, 13)
        Label29.TabIndex = 78
        Label29.Text = "Valor:"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.ForeColor = System.Drawing.Color.Black
        Label30.Location = New System.Drawing.Point(12, 52)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(58, 13)
        Label30.TabIndex = 79
        Label30.Text = "Descrição:"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.ForeColor = System.Drawing.Color.Black
        Label32.Location = New System.Drawing.Point(330, 44)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(99, 13)
        Label32.TabIndex = 382
        Label32.Text = "Tipo Recolhimento:"
        '
        'MenuArquivo
        '
        Me.MenuArquivo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArquivoToolStripMenuItem})
        Me.MenuArquivo.Location = New System.Drawing.Point(0, 0)
        Me.MenuArquivo.Name = "MenuArquivo"
        Me.MenuArquivo.Size = New System.Drawing.Size(591, 24)
        Me.MenuArquivo.TabIndex = 2
        Me.MenuArquivo.Text = "MenuStrip1"
        '
        'ArquivoToolStripMenuItem
        '
        Me.ArquivoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalvarToolStripMenuItem, Me.ImprimirToolStripMenuItem1, Me.ToolStripMenuItem2, Me.FecharToolStripMenuItem})
        Me.ArquivoToolStripMenuItem.Name = "ArquivoToolStripMenuItem"
        Me.ArquivoToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.ArquivoToolStripMenuItem.Text = "&Arquivo"
        '
        'SalvarToolStripMenuItem
        '
        Me.SalvarToolStripMenuItem.Name = "SalvarToolStripMenuItem"
        Me.SalvarToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.SalvarToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.SalvarToolStripMenuItem.Text = "&Cancelar"
        '
        'ImprimirToolStripMenuItem1
        '
        Me.ImprimirToolStripMenuItem1.Name = "ImprimirToolStripMenuItem1"
        Me.ImprimirToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ImprimirToolStripMenuItem1.Size = New System.Drawing.Size(161, 22)
        Me.ImprimirToolStripMenuItem1.Text = "&Imprimir"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(158, 6)
        '
        'FecharToolStripMenuItem
        '
        Me.FecharToolStripMenuItem.Name = "FecharToolStripMenuItem"
        Me.FecharToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.FecharToolStripMenuItem.Text = "&Fechar"
        '
        'MnuArquivo
        '
        Me.MnuArquivo.Name = "MnuArquivo"
        Me.MnuArquivo.Size = New System.Drawing.Size(56, 20)
        Me.MnuArquivo.Text = "&Arquivo"
        '
        'Limpar
        '
        Me.Limpar.Name = "Limpar"
        Me.Limpar.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.Limpar.Size = New System.Drawing.Size(161, 22)
        Me.Limpar.Text = "&Cancelar"
        '
        'ImprimirToolStripMenuItem
        '
        Me.ImprimirToolStripMenuItem.Name = "ImprimirToolStripMenuItem"
        Me.ImprimirToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ImprimirToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ImprimirToolStripMenuItem.Text = "&Imprimir"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(158, 6)
        '
        'Sair
        '
        Me.Sair.Name = "Sair"
        Me.Sair.Size = New System.Drawing.Size(161, 22)
        Me.Sair.Text = "&Fechar"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Lbl_Estado)
        Me.GroupBox1.Controls.Add(Me.Lbl_Email)
        Me.GroupBox1.Controls.Add(Me.Lbl_CEP)
        Me.GroupBox1.Controls.Add(Me.Lbl_Bairro)
        Me.GroupBox1.Controls.Add(Me.Lbl_Endereco)
        Me.GroupBox1.Controls.Add(Me.Lbl_Cidade)
        Me.GroupBox1.Controls.Add(Me.Lbl_Documento)
        Me.GroupBox1.Controls.Add(Me.Lbl_InsEst)
        Me.GroupBox1.Controls.Add(Me.Lbl_RzaSoc)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox1.Location = New System.Drawing.Point(10, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(568, 150)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Contribuinte"
        '
        'Lbl_Estado
        '
        Me.Lbl_Estado.AutoSize = True
        Me.Lbl_Estado.Location = New System.Drawing.Point(443, 68)
        Me.Lbl_Estado.Name = "Lbl_Estado"
        Me.Lbl_Estado.Size = New System.Drawing.Size(0, 13)
        Me.Lbl_Estado.TabIndex = 9
        '
        'Lbl_Email
        '
        Me.Lbl_Email.AutoSize = True
        Me.Lbl_Email.Location = New System.Drawing.Point(91, 127)
        Me.Lbl_Email.Name = "Lbl_Email"
        Me.Lbl_Email.Size = New System.Drawing.Size(0, 13)
        Me.Lbl_Email.TabIndex = 9
        '
        'Lbl_CEP
        '
        Me.Lbl_CEP.AutoSize = True
        Me.Lbl_CEP.Location = New System.Drawing.Point(443, 108)
        Me.Lbl_CEP.Name = "Lbl_CEP"
        Me.Lbl_CEP.Size = New System.Drawing.Size(0, 13)
        Me.Lbl_CEP.TabIndex = 9
        '
        'Lbl_Bairro
        '
        Me.Lbl_Bairro.AutoSize = True
        Me.Lbl_Bairro.Location = New System.Drawing.Point(91, 108)
        Me.Lbl_Bairro.Name = "Lbl_Bairro"
        Me.Lbl_Bairro.Size = New System.Drawing.Size(0, 13)
        Me.Lbl_Bairro.TabIndex = 9
        '
        'Lbl_Endereco
        '
        Me.Lbl_Endereco.AutoSize = True
        Me.Lbl_Endereco.Location = New System.Drawing.Point(91, 89)
        Me.Lbl_Endereco.Name = "Lbl_Endereco"
        Me.Lbl_Endereco.Size = New System.Drawing.Size(0, 13)
        Me.Lbl_Endereco.TabIndex = 9
        '
        'Lbl_Cidade
        '
        Me.Lbl_Cidade.AutoSize = True
        Me.Lbl_Cidade.Location = New System.Drawing.Point(91, 68)
        Me.Lbl_Cidade.Name = "Lbl_Cidade"
        Me.Lbl_Cidade.Size = New System.Drawing.Size(0, 13)
        Me.Lbl_Cidade.TabIndex = 9
        '
        'Lbl_Documento
        '
        Me.Lbl_Documento.AutoSize = True
        Me.Lbl_Documento.Location = New System.Drawing.Point(91, 45)
        Me.Lbl_Documento.Name = "Lbl_Documento"
        Me.Lbl_Documento.Size = New System.Drawing.Size(0, 13)
        Me.Lbl_Documento.TabIndex = 9
        '
        'Lbl_InsEst
        '
        Me.Lbl_InsEst.AutoSize = True
        Me.Lbl_InsEst.Location = New System.Drawing.Point(443, 45)
        Me.Lbl_InsEst.Name = "Lbl_InsEst"
        Me.Lbl_InsEst.Size = New System.Drawing.Size(0, 13)
        Me.Lbl_InsEst.TabIndex = 9
        '
        'Lbl_RzaSoc
        '
        Me.Lbl_RzaSoc.AutoSize = True
        Me.Lbl_RzaSoc.Location = New System.Drawing.Point(91, 23)
        Me.Lbl_RzaSoc.Name = "Lbl_RzaSoc"
        Me.Lbl_RzaSoc.Size = New System.Drawing.Size(0, 13)
        Me.Lbl_RzaSoc.TabIndex = 9
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(414, 108)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(31, 13)
        Me.Label45.TabIndex = 6
        Me.Label45.Text = "CEP:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(12, 127)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "E-mail:"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(12, 108)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(37, 13)
        Me.Label43.TabIndex = 6
        Me.Label43.Text = "Bairro:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(12, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Cidade:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(12, 89)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Endereço:"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(368, 45)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(77, 13)
        Me.Label47.TabIndex = 5
        Me.Label47.Text = "Insc. Estadual:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(12, 45)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(62, 13)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "CPF/CNPJ:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(12, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(73, 13)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Razão Social:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(402, 68)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Estado:"
        '
        'tbcEmsRps
        '
        Me.tbcEmsRps.Controls.Add(Me.TabPage1)
        Me.tbcEmsRps.Controls.Add(Me.TabPage3)
        Me.tbcEmsRps.Controls.Add(Me.TabPage2)
        Me.tbcEmsRps.Location = New System.Drawing.Point(0, 37)
        Me.tbcEmsRps.Name = "tbcEmsRps"
        Me.tbcEmsRps.SelectedIndex = 0
        Me.tbcEmsRps.Size = New System.Drawing.Size(591, 516)
        Me.tbcEmsRps.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Lbl_QdeRPSArz)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(583, 490)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Dados Rps"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Lbl_QdeRPSArz
        '
        Me.Lbl_QdeRPSArz.AutoSize = True
        Me.Lbl_QdeRPSArz.Location = New System.Drawing.Point(11, 460)
        Me.Lbl_QdeRPSArz.Name = "Lbl_QdeRPSArz"
        Me.Lbl_QdeRPSArz.Size = New System.Drawing.Size(22, 13)
        Me.Lbl_QdeRPSArz.TabIndex = 11
        Me.Lbl_QdeRPSArz.Text = "Arz"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.mskTlfTmd)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.btn_Informar_InsEst)
        Me.GroupBox2.Controls.Add(Me.btn_Informar_InsMun)
        Me.GroupBox2.Controls.Add(Me.btn_Informar_Doc)
        Me.GroupBox2.Controls.Add(Me.txtInsEst)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.txtInsMun)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.txtEmlTmd)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.cmbEstado)
        Me.GroupBox2.Controls.Add(Me.mskCep)
        Me.GroupBox2.Controls.Add(Me.txtBairro)
        Me.GroupBox2.Controls.Add(Me.txtCidade)
        Me.GroupBox2.Controls.Add(Me.txtEndereco)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Cmb_Nome)
        Me.GroupBox2.Controls.Add(Me.cmbTipDoc)
        Me.GroupBox2.Controls.Add(Me.MskDocumento)
        Me.GroupBox2.Controls.Add(Me.Label40)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox2.Location = New System.Drawing.Point(10, 157)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(568, 253)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Dados Tomador"
        '
        'mskTlfTmd
        '
        Me.mskTlfTmd.Location = New System.Drawing.Point(92, 228)
        Me.mskTlfTmd.Mask = "(##)####-####"
        Me.mskTlfTmd.Name = "mskTlfTmd"
        Me.mskTlfTmd.Size = New System.Drawing.Size(91, 20)
        Me.mskTlfTmd.TabIndex = 11
        Me.mskTlfTmd.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(185, 229)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(38, 13)
        Me.Label31.TabIndex = 28
        Me.Label31.Text = "E-mail:"
        '
        'btn_Informar_InsEst
        '
        Me.btn_Informar_InsEst.ForeColor = System.Drawing.Color.Red
        Me.btn_Informar_InsEst.Location = New System.Drawing.Point(256, 101)
        Me.btn_Informar_InsEst.Name = "btn_Informar_InsEst"
        Me.btn_Informar_InsEst.Size = New System.Drawing.Size(79, 20)
        Me.btn_Informar_InsEst.TabIndex = 4
        Me.btn_Informar_InsEst.TabStop = False
        Me.btn_Informar_InsEst.Tag = "naoinformar"
        Me.btn_Informar_InsEst.Text = "Não Informar"
        Me.btn_Informar_InsEst.UseVisualStyleBackColor = True
        '
        'btn_Informar_InsMun
        '
        Me.btn_Informar_InsMun.ForeColor = System.Drawing.Color.Red
        Me.btn_Informar_InsMun.Location = New System.Drawing.Point(256, 74)
        Me.btn_Informar_InsMun.Name = "btn_Informar_InsMun"
        Me.btn_Informar_InsMun.Size = New System.Drawing.Size(79, 20)
        Me.btn_Informar_InsMun.TabIndex = 3
        Me.btn_Informar_InsMun.TabStop = False
        Me.btn_Informar_InsMun.Tag = "naoinformar"
        Me.btn_Informar_InsMun.Text = "Não Informar"
        Me.btn_Informar_InsMun.UseVisualStyleBackColor = True
        '
        'btn_Informar_Doc
        '
        Me.btn_Informar_Doc.ForeColor = System.Drawing.Color.Red
        Me.btn_Informar_Doc.Location = New System.Drawing.Point(256, 48)
        Me.btn_Informar_Doc.Name = "btn_Informar_Doc"
        Me.btn_Informar_Doc.Size = New System.Drawing.Size(79, 20)
        Me.btn_Informar_Doc.TabIndex = 2
        Me.btn_Informar_Doc.TabStop = False
        Me.btn_Informar_Doc.Tag = "naoinformar"
        Me.btn_Informar_Doc.Text = "Não Informar"
        Me.btn_Informar_Doc.UseVisualStyleBackColor = True
        '
        'txtInsEst
        '
        Me.txtInsEst.Location = New System.Drawing.Point(92, 101)
        Me.txtInsEst.MaxLength = 20
        Me.txtInsEst.Name = "txtInsEst"
        Me.txtInsEst.Size = New System.Drawing.Size(159, 20)
        Me.txtInsEst.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(7, 108)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 13)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "Insc. Estadual:"
        '
        'txtInsMun
        '
        Me.txtInsMun.Location = New System.Drawing.Point(92, 74)
        Me.txtInsMun.MaxLength = 20
        Me.txtInsMun.Name = "txtInsMun"
        Me.txtInsMun.Size = New System.Drawing.Size(159, 20)
        Me.txtInsMun.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(7, 81)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(81, 13)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Insc. Municipal:"
        '
        'txtEmlTmd
        '
        Me.txtEmlTmd.Location = New System.Drawing.Point(226, 227)
        Me.txtEmlTmd.MaxLength = 150
        Me.txtEmlTmd.Name = "txtEmlTmd"
        Me.txtEmlTmd.Size = New System.Drawing.Size(331, 20)
        Me.txtEmlTmd.TabIndex = 12
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(7, 229)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Telefone:"
        '
        'cmbEstado
        '
        Me.cmbEstado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEstado.FormattingEnabled = True
        Me.cmbEstado.Location = New System.Drawing.Point(491, 153)
        Me.cmbEstado.Name = "cmbEstado"
        Me.cmbEstado.Size = New System.Drawing.Size(65, 21)
        Me.cmbEstado.TabIndex = 7
        '
        'mskCep
        '
        Me.mskCep.Location = New System.Drawing.Point(491, 202)
        Me.mskCep.Mask = "##,###-###"
        Me.mskCep.Name = "mskCep"
        Me.mskCep.Size = New System.Drawing.Size(65, 20)
        Me.mskCep.TabIndex = 10
        Me.mskCep.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'txtBairro
        '
        Me.txtBairro.Location = New System.Drawing.Point(92, 202)
        Me.txtBairro.MaxLength = 20
        Me.txtBairro.Name = "txtBairro"
        Me.txtBairro.Size = New System.Drawing.Size(342, 20)
        Me.txtBairro.TabIndex = 9
        '
        'txtCidade
        '
        Me.txtCidade.Location = New System.Drawing.Point(92, 154)
        Me.txtCidade.MaxLength = 50
        Me.txtCidade.Name = "txtCidade"
        Me.txtCidade.Size = New System.Drawing.Size(342, 20)
        Me.txtCidade.TabIndex = 6
        '
        'txtEndereco
        '
        Me.txtEndereco.Location = New System.Drawing.Point(92, 178)
        Me.txtEndereco.MaxLength = 100
        Me.txtEndereco.Name = "txtEndereco"
        Me.txtEndereco.Size = New System.Drawing.Size(464, 20)
        Me.txtEndereco.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(440, 157)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Estado:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(7, 207)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Bairro:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(440, 207)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "CEP:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(7, 158)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Cidade:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(7, 183)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Endereço:"
        '
        'Cmb_Nome
        '
        Me.Cmb_Nome.FormattingEnabled = True
        Me.Cmb_Nome.Location = New System.Drawing.Point(92, 129)
        Me.Cmb_Nome.MaxLength = 100
        Me.Cmb_Nome.Name = "Cmb_Nome"
        Me.Cmb_Nome.Size = New System.Drawing.Size(464, 21)
        Me.Cmb_Nome.TabIndex = 5
        '
        'cmbTipDoc
        '
        Me.cmbTipDoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipDoc.FormattingEnabled = True
        Me.cmbTipDoc.Location = New System.Drawing.Point(92, 24)
        Me.cmbTipDoc.Name = "cmbTipDoc"
        Me.cmbTipDoc.Size = New System.Drawing.Size(68, 21)
        Me.cmbTipDoc.TabIndex = 1
        '
        'MskDocumento
        '
        Me.MskDocumento.Location = New System.Drawing.Point(92, 48)
        Me.MskDocumento.Name = "MskDocumento"
        Me.MskDocumento.Size = New System.Drawing.Size(158, 20)
        Me.MskDocumento.TabIndex = 2
        Me.MskDocumento.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(6, 55)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(65, 13)
        Me.Label40.TabIndex = 3
        Me.Label40.Text = "Documento:"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(7, 27)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(71, 13)
        Me.Label41.TabIndex = 3
        Me.Label41.Text = "Tipo Docum.:"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(7, 134)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(38, 13)
        Me.Label42.TabIndex = 3
        Me.Label42.Text = "Nome:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Txt_CodAti)
        Me.GroupBox3.Controls.Add(Me.txtVlrAlq)
        Me.GroupBox3.Controls.Add(Me.cmbDescAtividade)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox3.Location = New System.Drawing.Point(10, 416)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(568, 41)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Informe o subitem da lista de Serviço (Atividade)"
        '
        'Txt_CodAti
        '
        Me.Txt_CodAti.Location = New System.Drawing.Point(14, 15)
        Me.Txt_CodAti.MaxLength = 4
        Me.Txt_CodAti.Name = "Txt_CodAti"
        Me.Txt_CodAti.Size = New System.Drawing.Size(59, 20)
        Me.Txt_CodAti.TabIndex = 13
        '
        'txtVlrAlq
        '
        Me.txtVlrAlq.Location = New System.Drawing.Point(188, 15)
        Me.txtVlrAlq.MaxLength = 10
        Me.txtVlrAlq.Multiline = True
        Me.txtVlrAlq.Name = "txtVlrAlq"
        Me.txtVlrAlq.Size = New System.Drawing.Size(54, 20)
        Me.txtVlrAlq.TabIndex = 7
        Me.txtVlrAlq.TabStop = False
        Me.txtVlrAlq.Visible = False
        '
        'cmbDescAtividade
        '
        Me.cmbDescAtividade.DisplayMember = "TbServico.DesSrv"
        Me.cmbDescAtividade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDescAtividade.ForeColor = System.Drawing.Color.Black
        Me.cmbDescAtividade.FormattingEnabled = True
        Me.cmbDescAtividade.Location = New System.Drawing.Point(79, 14)
        Me.cmbDescAtividade.Name = "cmbDescAtividade"
        Me.cmbDescAtividade.Size = New System.Drawing.Size(477, 21)
        Me.cmbDescAtividade.TabIndex = 14
        Me.cmbDescAtividade.ValueMember = "TbServico.CodSrv"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(583, 490)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Serviços"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtValorTot20)
        Me.GroupBox4.Controls.Add(Me.txtValorTot19)
        Me.GroupBox4.Controls.Add(Me.txtValorTot18)
        Me.GroupBox4.Controls.Add(Me.txtValorTot17)
        Me.GroupBox4.Controls.Add(Me.txtValorTot16)
        Me.GroupBox4.Controls.Add(Me.txtValorTot15)
        Me.GroupBox4.Controls.Add(Me.txtValorTot14)
        Me.GroupBox4.Controls.Add(Me.txtValorTot13)
        Me.GroupBox4.Controls.Add(Me.txtValorTot12)
        Me.GroupBox4.Controls.Add(Me.txtValorTot11)
        Me.GroupBox4.Controls.Add(Me.txtValorUnit20)
        Me.GroupBox4.Controls.Add(Me.txtValorUnit19)
        Me.GroupBox4.Controls.Add(Me.txtValorUnit18)
        Me.GroupBox4.Controls.Add(Me.txtValorUnit17)
        Me.GroupBox4.Controls.Add(Me.txtValorUnit16)
        Me.GroupBox4.Controls.Add(Me.txtValorUnit15)
        Me.GroupBox4.Controls.Add(Me.txtValorUnit14)
        Me.GroupBox4.Controls.Add(Me.txtValorUnit13)
        Me.GroupBox4.Controls.Add(Me.txtValorUnit12)
        Me.GroupBox4.Controls.Add(Me.txtValorUnit11)
        Me.GroupBox4.Controls.Add(Me.txtQde20)
        Me.GroupBox4.Controls.Add(Me.txtQde19)
        Me.GroupBox4.Controls.Add(Me.txtQde18)
        Me.GroupBox4.Controls.Add(Me.txtQde17)
        Me.GroupBox4.Controls.Add(Me.txtQde16)
        Me.GroupBox4.Controls.Add(Me.txtQde15)
        Me.GroupBox4.Controls.Add(Me.txtQde14)
        Me.GroupBox4.Controls.Add(Me.txtQde13)
        Me.GroupBox4.Controls.Add(Me.txtQde12)
        Me.GroupBox4.Controls.Add(Me.txtQde11)
        Me.GroupBox4.Controls.Add(Me.txtQde10)
        Me.GroupBox4.Controls.Add(Me.txtServico20)
        Me.GroupBox4.Controls.Add(Me.txtServico19)
        Me.GroupBox4.Controls.Add(Me.txtServico18)
        Me.GroupBox4.Controls.Add(Me.txtServico17)
        Me.GroupBox4.Controls.Add(Me.txtServico16)
        Me.GroupBox4.Controls.Add(Me.txtServico15)
        Me.GroupBox4.Controls.Add(Me.txtServico14)
        Me.GroupBox4.Controls.Add(Me.txtServico13)
        Me.GroupBox4.Controls.Add(Me.txtServico12)
        Me.GroupBox4.Controls.Add(Me.txtServico11)
        Me.GroupBox4.Controls.Add(Me.txtValorTot10)
        Me.GroupBox4.Controls.Add(Me.txtValorTot09)
        Me.GroupBox4.Controls.Add(Me.txtValorTot08)
        Me.GroupBox4.Controls.Add(Me.txtValorTot07)
        Me.GroupBox4.Controls.Add(Me.txtValorTot06)
        Me.GroupBox4.Controls.Add(Me.txtValorTot05)
        Me.GroupBox4.Controls.Add(Me.txtValorTot04)
        Me.GroupBox4.Controls.Add(Me.txtValorTot03)
        Me.GroupBox4.Controls.Add(Me.txtValorTot02)
        Me.GroupBox4.Controls.Add(Me.txtQde09)
        Me.GroupBox4.Controls.Add(Me.txtQde08)
        Me.GroupBox4.Controls.Add(Me.txtQde07)
        Me.GroupBox4.Controls.Add(Me.txtQde06)
        Me.GroupBox4.Controls.Add(Me.txtQde05)
        Me.GroupBox4.Controls.Add(Me.txtQde04)
        Me.GroupBox4.Controls.Add(Me.txtQde03)
        Me.GroupBox4.Controls.Add(Me.txtQde02)
        Me.GroupBox4.Controls.Add(Me.txtQde01)
        Me.GroupBox4.Controls.Add(Me.txtValorTot01)
        Me.GroupBox4.Controls.Add(Label18)
        Me.GroupBox4.Controls.Add(Label17)
        Me.GroupBox4.Controls.Add(Label16)
        Me.GroupBox4.Controls.Add(Label25)
        Me.GroupBox4.Controls.Add(Me.txtValorUnit10)
        Me.GroupBox4.Controls.Add(Me.txtValorUnit09)
        Me.GroupBox4.Controls.Add(Me.txtValorUnit08)
        Me.GroupBox4.Controls.Add(Me.txtValorUnit07)
        Me.GroupBox4.Controls.Add(Me.txtValorUnit06)
        Me.GroupBox4.Controls.Add(Me.txtValorUnit05)
        Me.GroupBox4.Controls.Add(Me.txtValorUnit04)
        Me.GroupBox4.Controls.Add(Me.txtValorUnit03)
        Me.GroupBox4.Controls.Add(Me.txtValorUnit02)
        Me.GroupBox4.Controls.Add(Me.txtValorUnit01)
        Me.GroupBox4.Controls.Add(Me.txtServico10)
        Me.GroupBox4.Controls.Add(Me.txtServico09)
        Me.GroupBox4.Controls.Add(Me.txtServico08)
        Me.GroupBox4.Controls.Add(Me.txtServico07)
        Me.GroupBox4.Controls.Add(Me.txtServico06)
        Me.GroupBox4.Controls.Add(Me.txtServico05)
        Me.GroupBox4.Controls.Add(Me.txtServico04)
        Me.GroupBox4.Controls.Add(Me.txtServico03)
        Me.GroupBox4.Controls.Add(Me.txtServico02)
        Me.GroupBox4.Controls.Add(Me.txtServico01)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox4.Location = New System.Drawing.Point(7, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(568, 473)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Serviços"
        '
        'txtValorTot20
        '
        Me.txtValorTot20.Enabled = False
        Me.txtValorTot20.Location = New System.Drawing.Point(492, 450)
        Me.txtValorTot20.MaxLength = 10
        Me.txtValorTot20.Name = "txtValorTot20"
        Me.txtValorTot20.Size = New System.Drawing.Size(63, 20)
        Me.txtValorTot20.TabIndex = 203
        Me.txtValorTot20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorTot19
        '
        Me.txtValorTot19.Enabled = False
        Me.txtValorTot19.Location = New System.Drawing.Point(492, 428)
        Me.txtValorTot19.MaxLength = 10
        Me.txtValorTot19.Name = "txtValorTot19"
        Me.txtValorTot19.Size = New System.Drawing.Size(63, 20)
        Me.txtValorTot19.TabIndex = 193
        Me.txtValorTot19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorTot18
        '
        Me.txtValorTot18.Enabled = False
        Me.txtValorTot18.Location = New System.Drawing.Point(492, 406)
        Me.txtValorTot18.MaxLength = 10
        Me.txtValorTot18.Name = "txtValorTot18"
        Me.txtValorTot18.Size = New System.Drawing.Size(63, 20)
        Me.txtValorTot18.TabIndex = 183
        Me.txtValorTot18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorTot17
        '
        Me.txtValorTot17.Enabled = False
        Me.txtValorTot17.Location = New System.Drawing.Point(492, 384)
        Me.txtValorTot17.MaxLength = 10
        Me.txtValorTot17.Name = "txtValorTot17"
        Me.txtValorTot17.Size = New System.Drawing.Size(63, 20)
        Me.txtValorTot17.TabIndex = 173
        Me.txtValorTot17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorTot16
        '
        Me.txtValorTot16.Enabled = False
        Me.txtValorTot16.Location = New System.Drawing.Point(492, 362)
        Me.txtValorTot16.MaxLength = 10
        Me.txtValorTot16.Name = "txtValorTot16"
        Me.txtValorTot16.Size = New System.Drawing.Size(63, 20)
        Me.txtValorTot16.TabIndex = 163
        Me.txtValorTot16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorTot15
        '
        Me.txtValorTot15.Enabled = False
        Me.txtValorTot15.Location = New System.Drawing.Point(492, 340)
        Me.txtValorTot15.MaxLength = 10
        Me.txtValorTot15.Name = "txtValorTot15"
        Me.txtValorTot15.Size = New System.Drawing.Size(63, 20)
        Me.txtValorTot15.TabIndex = 153
        Me.txtValorTot15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorTot14
        '
        Me.txtValorTot14.Enabled = False
        Me.txtValorTot14.Location = New System.Drawing.Point(492, 318)
        Me.txtValorTot14.MaxLength = 10
        Me.txtValorTot14.Name = "txtValorTot14"
        Me.txtValorTot14.Size = New System.Drawing.Size(63, 20)
        Me.txtValorTot14.TabIndex = 143
        Me.txtValorTot14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorTot13
        '
        Me.txtValorTot13.Enabled = False
        Me.txtValorTot13.Location = New System.Drawing.Point(492, 296)
        Me.txtValorTot13.MaxLength = 10
        Me.txtValorTot13.Name = "txtValorTot13"
        Me.txtValorTot13.Size = New System.Drawing.Size(63, 20)
        Me.txtValorTot13.TabIndex = 133
        Me.txtValorTot13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorTot12
        '
        Me.txtValorTot12.Enabled = False
        Me.txtValorTot12.Location = New System.Drawing.Point(492, 274)
        Me.txtValorTot12.MaxLength = 10
        Me.txtValorTot12.Name = "txtValorTot12"
        Me.txtValorTot12.Size = New System.Drawing.Size(63, 20)
        Me.txtValorTot12.TabIndex = 123
        Me.txtValorTot12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorTot11
        '
        Me.txtValorTot11.Enabled = False
        Me.txtValorTot11.Location = New System.Drawing.Point(492, 252)
        Me.txtValorTot11.MaxLength = 10
        Me.txtValorTot11.Name = "txtValorTot11"
        Me.txtValorTot11.Size = New System.Drawing.Size(63, 20)
        Me.txtValorTot11.TabIndex = 113
        Me.txtValorTot11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorUnit20
        '
        Me.txtValorUnit20.Location = New System.Drawing.Point(422, 450)
        Me.txtValorUnit20.MaxLength = 20
        Me.txtValorUnit20.Name = "txtValorUnit20"
        Me.txtValorUnit20.Size = New System.Drawing.Size(64, 20)
        Me.txtValorUnit20.TabIndex = 202
        Me.txtValorUnit20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorUnit19
        '
        Me.txtValorUnit19.Location = New System.Drawing.Point(422, 428)
        Me.txtValorUnit19.MaxLength = 20
        Me.txtValorUnit19.Name = "txtValorUnit19"
        Me.txtValorUnit19.Size = New System.Drawing.Size(64, 20)
        Me.txtValorUnit19.TabIndex = 192
        Me.txtValorUnit19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorUnit18
        '
        Me.txtValorUnit18.Location = New System.Drawing.Point(422, 406)
        Me.txtValorUnit18.MaxLength = 20
        Me.txtValorUnit18.Name = "txtValorUnit18"
        Me.txtValorUnit18.Size = New System.Drawing.Size(64, 20)
        Me.txtValorUnit18.TabIndex = 182
        Me.txtValorUnit18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorUnit17
        '
        Me.txtValorUnit17.Location = New System.Drawing.Point(422, 384)
        Me.txtValorUnit17.MaxLength = 20
        Me.txtValorUnit17.Name = "txtValorUnit17"
        Me.txtValorUnit17.Size = New System.Drawing.Size(64, 20)
        Me.txtValorUnit17.TabIndex = 172
        Me.txtValorUnit17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorUnit16
        '
        Me.txtValorUnit16.Location = New System.Drawing.Point(422, 362)
        Me.txtValorUnit16.MaxLength = 20
        Me.txtValorUnit16.Name = "txtValorUnit16"
        Me.txtValorUnit16.Size = New System.Drawing.Size(64, 20)
        Me.txtValorUnit16.TabIndex = 162
        Me.txtValorUnit16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorUnit15
        '
        Me.txtValorUnit15.Location = New System.Drawing.Point(422, 340)
        Me.txtValorUnit15.MaxLength = 20
        Me.txtValorUnit15.Name = "txtValorUnit15"
        Me.txtValorUnit15.Size = New System.Drawing.Size(64, 20)
        Me.txtValorUnit15.TabIndex = 152
        Me.txtValorUnit15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorUnit14
        '
        Me.txtValorUnit14.Location = New System.Drawing.Point(422, 318)
        Me.txtValorUnit14.MaxLength = 20
        Me.txtValorUnit14.Name = "txtValorUnit14"
        Me.txtValorUnit14.Size = New System.Drawing.Size(64, 20)
        Me.txtValorUnit14.TabIndex = 142
        Me.txtValorUnit14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorUnit13
        '
        Me.txtValorUnit13.Location = New System.Drawing.Point(422, 296)
        Me.txtValorUnit13.MaxLength = 20
        Me.txtValorUnit13.Name = "txtValorUnit13"
        Me.txtValorUnit13.Size = New System.Drawing.Size(64, 20)
        Me.txtValorUnit13.TabIndex = 132
        Me.txtValorUnit13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorUnit12
        '
        Me.txtValorUnit12.Location = New System.Drawing.Point(422, 274)
        Me.txtValorUnit12.MaxLength = 20
        Me.txtValorUnit12.Name = "txtValorUnit12"
        Me.txtValorUnit12.Size = New System.Drawing.Size(64, 20)
        Me.txtValorUnit12.TabIndex = 122
        Me.txtValorUnit12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorUnit11
        '
        Me.txtValorUnit11.Location = New System.Drawing.Point(422, 252)
        Me.txtValorUnit11.MaxLength = 20
        Me.txtValorUnit11.Name = "txtValorUnit11"
        Me.txtValorUnit11.Size = New System.Drawing.Size(64, 20)
        Me.txtValorUnit11.TabIndex = 112
        Me.txtValorUnit11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQde20
        '
        Me.txtQde20.Location = New System.Drawing.Point(365, 450)
        Me.txtQde20.MaxLength = 7
        Me.txtQde20.Name = "txtQde20"
        Me.txtQde20.Size = New System.Drawing.Size(51, 20)
        Me.txtQde20.TabIndex = 201
        Me.txtQde20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQde19
        '
        Me.txtQde19.Location = New System.Drawing.Point(365, 428)
        Me.txtQde19.MaxLength = 7
        Me.txtQde19.Name = "txtQde19"
        Me.txtQde19.Size = New System.Drawing.Size(51, 20)
        Me.txtQde19.TabIndex = 191
        Me.txtQde19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQde18
        '
        Me.txtQde18.Location = New System.Drawing.Point(365, 406)
        Me.txtQde18.MaxLength = 7
        Me.txtQde18.Name = "txtQde18"
        Me.txtQde18.Size = New System.Drawing.Size(51, 20)
        Me.txtQde18.TabIndex = 181
        Me.txtQde18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQde17
        '
        Me.txtQde17.Location = New System.Drawing.Point(365, 384)
        Me.txtQde17.MaxLength = 7
        Me.txtQde17.Name = "txtQde17"
        Me.txtQde17.Size = New System.Drawing.Size(51, 20)
        Me.txtQde17.TabIndex = 171
        Me.txtQde17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQde16
        '
        Me.txtQde16.Location = New System.Drawing.Point(365, 362)
        Me.txtQde16.MaxLength = 7
        Me.txtQde16.Name = "txtQde16"
        Me.txtQde16.Size = New System.Drawing.Size(51, 20)
        Me.txtQde16.TabIndex = 161
        Me.txtQde16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQde15
        '
        Me.txtQde15.Location = New System.Drawing.Point(365, 340)
        Me.txtQde15.MaxLength = 7
        Me.txtQde15.Name = "txtQde15"
        Me.txtQde15.Size = New System.Drawing.Size(51, 20)
        Me.txtQde15.TabIndex = 151
        Me.txtQde15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQde14
        '
        Me.txtQde14.Location = New System.Drawing.Point(365, 318)
        Me.txtQde14.MaxLength = 7
        Me.txtQde14.Name = "txtQde14"
        Me.txtQde14.Size = New System.Drawing.Size(51, 20)
        Me.txtQde14.TabIndex = 141
        Me.txtQde14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQde13
        '
        Me.txtQde13.Location = New System.Drawing.Point(365, 296)
        Me.txtQde13.MaxLength = 7
        Me.txtQde13.Name = "txtQde13"
        Me.txtQde13.Size = New System.Drawing.Size(51, 20)
        Me.txtQde13.TabIndex = 131
        Me.txtQde13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQde12
        '
        Me.txtQde12.Location = New System.Drawing.Point(365, 274)
        Me.txtQde12.MaxLength = 7
        Me.txtQde12.Name = "txtQde12"
        Me.txtQde12.Size = New System.Drawing.Size(51, 20)
        Me.txtQde12.TabIndex = 121
        Me.txtQde12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQde11
        '
        Me.txtQde11.Location = New System.Drawing.Point(365, 252)
        Me.txtQde11.MaxLength = 7
        Me.txtQde11.Name = "txtQde11"
        Me.txtQde11.Size = New System.Drawing.Size(51, 20)
        Me.txtQde11.TabIndex = 111
        Me.txtQde11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQde10
        '
        Me.txtQde10.Location = New System.Drawing.Point(365, 230)
        Me.txtQde10.MaxLength = 7
        Me.txtQde10.Name = "txtQde10"
        Me.txtQde10.Size = New System.Drawing.Size(51, 20)
        Me.txtQde10.TabIndex = 101
        Me.txtQde10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtServico20
        '
        Me.txtServico20.Location = New System.Drawing.Point(6, 450)
        Me.txtServico20.MaxLength = 100
        Me.txtServico20.Name = "txtServico20"
        Me.txtServico20.Size = New System.Drawing.Size(352, 20)
        Me.txtServico20.TabIndex = 200
        '
        'txtServico19
        '
        Me.txtServico19.Location = New System.Drawing.Point(6, 428)
        Me.txtServico19.MaxLength = 100
        Me.txtServico19.Name = "txtServico19"
        Me.txtServico19.Size = New System.Drawing.Size(352, 20)
        Me.txtServico19.TabIndex = 190
        '
        'txtServico18
        '
        Me.txtServico18.Location = New System.Drawing.Point(6, 406)
        Me.txtServico18.MaxLength = 100
        Me.txtServico18.Name = "txtServico18"
        Me.txtServico18.Size = New System.Drawing.Size(352, 20)
        Me.txtServico18.TabIndex = 180
        '
        'txtServico17
        '
        Me.txtServico17.Location = New System.Drawing.Point(6, 384)
        Me.txtServico17.MaxLength = 100
        Me.txtServico17.Name = "txtServico17"
        Me.txtServico17.Size = New System.Drawing.Size(352, 20)
        Me.txtServico17.TabIndex = 170
        '
        'txtServico16
        '
        Me.txtServico16.Location = New System.Drawing.Point(6, 362)
        Me.txtServico16.MaxLength = 100
        Me.txtServico16.Name = "txtServico16"
        Me.txtServico16.Size = New System.Drawing.Size(352, 20)
        Me.txtServico16.TabIndex = 160
        '
        'txtServico15
        '
        Me.txtServico15.Location = New System.Drawing.Point(6, 340)
        Me.txtServico15.MaxLength = 100
        Me.txtServico15.Name = "txtServico15"
        Me.txtServico15.Size = New System.Drawing.Size(352, 20)
        Me.txtServico15.TabIndex = 150
        '
        'txtServico14
        '
        Me.txtServico14.Location = New System.Drawing.Point(6, 318)
        Me.txtServico14.MaxLength = 100
        Me.txtServico14.Name = "txtServico14"
        Me.txtServico14.Size = New System.Drawing.Size(352, 20)
        Me.txtServico14.TabIndex = 140
        '
        'txtServico13
        '
        Me.txtServico13.Location = New System.Drawing.Point(6, 296)
        Me.txtServico13.MaxLength = 100
        Me.txtServico13.Name = "txtServico13"
        Me.txtServico13.Size = New System.Drawing.Size(352, 20)
        Me.txtServico13.TabIndex = 130
        '
        'txtServico12
        '
        Me.txtServico12.Location = New System.Drawing.Point(6, 274)
        Me.txtServico12.MaxLength = 100
        Me.txtServico12.Name = "txtServico12"
        Me.txtServico12.Size = New System.Drawing.Size(352, 20)
        Me.txtServico12.TabIndex = 120
        '
        'txtServico11
        '
        Me.txtServico11.Location = New System.Drawing.Point(6, 252)
        Me.txtServico11.MaxLength = 100
        Me.txtServico11.Name = "txtServico11"
        Me.txtServico11.Size = New System.Drawing.Size(352, 20)
        Me.txtServico11.TabIndex = 110
        '
        'txtValorTot10
        '
        Me.txtValorTot10.Enabled = False
        Me.txtValorTot10.Location = New System.Drawing.Point(492, 230)
        Me.txtValorTot10.MaxLength = 10
        Me.txtValorTot10.Name = "txtValorTot10"
        Me.txtValorTot10.Size = New System.Drawing.Size(63, 20)
        Me.txtValorTot10.TabIndex = 103
        Me.txtValorTot10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorTot09
        '
        Me.txtValorTot09.Enabled = False
        Me.txtValorTot09.Location = New System.Drawing.Point(492, 208)
        Me.txtValorTot09.MaxLength = 10
        Me.txtValorTot09.Name = "txtValorTot09"
        Me.txtValorTot09.Size = New System.Drawing.Size(63, 20)
        Me.txtValorTot09.TabIndex = 93
        Me.txtValorTot09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorTot08
        '
        Me.txtValorTot08.Enabled = False
        Me.txtValorTot08.Location = New System.Drawing.Point(492, 186)
        Me.txtValorTot08.MaxLength = 10
        Me.txtValorTot08.Name = "txtValorTot08"
        Me.txtValorTot08.Size = New System.Drawing.Size(63, 20)
        Me.txtValorTot08.TabIndex = 83
        Me.txtValorTot08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorTot07
        '
        Me.txtValorTot07.Enabled = False
        Me.txtValorTot07.Location = New System.Drawing.Point(492, 164)
        Me.txtValorTot07.MaxLength = 10
        Me.txtValorTot07.Name = "txtValorTot07"
        Me.txtValorTot07.Size = New System.Drawing.Size(63, 20)
        Me.txtValorTot07.TabIndex = 73
        Me.txtValorTot07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorTot06
        '
        Me.txtValorTot06.Enabled = False
        Me.txtValorTot06.Location = New System.Drawing.Point(492, 142)
        Me.txtValorTot06.MaxLength = 10
        Me.txtValorTot06.Name = "txtValorTot06"
        Me.txtValorTot06.Size = New System.Drawing.Size(63, 20)
        Me.txtValorTot06.TabIndex = 63
        Me.txtValorTot06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorTot05
        '
        Me.txtValorTot05.Enabled = False
        Me.txtValorTot05.Location = New System.Drawing.Point(492, 120)
        Me.txtValorTot05.MaxLength = 10
        Me.txtValorTot05.Name = "txtValorTot05"
        Me.txtValorTot05.Size = New System.Drawing.Size(63, 20)
        Me.txtValorTot05.TabIndex = 53
        Me.txtValorTot05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorTot04
        '
        Me.txtValorTot04.Enabled = False
        Me.txtValorTot04.Location = New System.Drawing.Point(492, 98)
        Me.txtValorTot04.MaxLength = 10
        Me.txtValorTot04.Name = "txtValorTot04"
        Me.txtValorTot04.Size = New System.Drawing.Size(63, 20)
        Me.txtValorTot04.TabIndex = 43
        Me.txtValorTot04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorTot03
        '
        Me.txtValorTot03.Enabled = False
        Me.txtValorTot03.Location = New System.Drawing.Point(492, 76)
        Me.txtValorTot03.MaxLength = 10
        Me.txtValorTot03.Name = "txtValorTot03"
        Me.txtValorTot03.Size = New System.Drawing.Size(63, 20)
        Me.txtValorTot03.TabIndex = 33
        Me.txtValorTot03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorTot02
        '
        Me.txtValorTot02.Enabled = False
        Me.txtValorTot02.Location = New System.Drawing.Point(492, 54)
        Me.txtValorTot02.MaxLength = 10
        Me.txtValorTot02.Name = "txtValorTot02"
        Me.txtValorTot02.Size = New System.Drawing.Size(63, 20)
        Me.txtValorTot02.TabIndex = 23
        Me.txtValorTot02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQde09
        '
        Me.txtQde09.Location = New System.Drawing.Point(365, 208)
        Me.txtQde09.MaxLength = 7
        Me.txtQde09.Name = "txtQde09"
        Me.txtQde09.Size = New System.Drawing.Size(51, 20)
        Me.txtQde09.TabIndex = 91
        Me.txtQde09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQde08
        '
        Me.txtQde08.Location = New System.Drawing.Point(365, 186)
        Me.txtQde08.MaxLength = 7
        Me.txtQde08.Name = "txtQde08"
        Me.txtQde08.Size = New System.Drawing.Size(51, 20)
        Me.txtQde08.TabIndex = 81
        Me.txtQde08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQde07
        '
        Me.txtQde07.Location = New System.Drawing.Point(365, 164)
        Me.txtQde07.MaxLength = 7
        Me.txtQde07.Name = "txtQde07"
        Me.txtQde07.Size = New System.Drawing.Size(51, 20)
        Me.txtQde07.TabIndex = 71
        Me.txtQde07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQde06
        '
        Me.txtQde06.Location = New System.Drawing.Point(365, 142)
        Me.txtQde06.MaxLength = 7
        Me.txtQde06.Name = "txtQde06"
        Me.txtQde06.Size = New System.Drawing.Size(51, 20)
        Me.txtQde06.TabIndex = 61
        Me.txtQde06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQde05
        '
        Me.txtQde05.Location = New System.Drawing.Point(365, 120)
        Me.txtQde05.MaxLength = 7
        Me.txtQde05.Name = "txtQde05"
        Me.txtQde05.Size = New System.Drawing.Size(51, 20)
        Me.txtQde05.TabIndex = 51
        Me.txtQde05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQde04
        '
        Me.txtQde04.Location = New System.Drawing.Point(365, 98)
        Me.txtQde04.MaxLength = 7
        Me.txtQde04.Name = "txtQde04"
        Me.txtQde04.Size = New System.Drawing.Size(51, 20)
        Me.txtQde04.TabIndex = 41
        Me.txtQde04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQde03
        '
        Me.txtQde03.Location = New System.Drawing.Point(365, 76)
        Me.txtQde03.MaxLength = 7
        Me.txtQde03.Name = "txtQde03"
        Me.txtQde03.Size = New System.Drawing.Size(51, 20)
        Me.txtQde03.TabIndex = 31
        Me.txtQde03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQde02
        '
        Me.txtQde02.Location = New System.Drawing.Point(365, 54)
        Me.txtQde02.MaxLength = 7
        Me.txtQde02.Name = "txtQde02"
        Me.txtQde02.Size = New System.Drawing.Size(51, 20)
        Me.txtQde02.TabIndex = 21
        Me.txtQde02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQde01
        '
        Me.txtQde01.Location = New System.Drawing.Point(365, 32)
        Me.txtQde01.MaxLength = 7
        Me.txtQde01.Name = "txtQde01"
        Me.txtQde01.Size = New System.Drawing.Size(51, 20)
        Me.txtQde01.TabIndex = 11
        Me.txtQde01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorTot01
        '
        Me.txtValorTot01.Enabled = False
        Me.txtValorTot01.Location = New System.Drawing.Point(492, 32)
        Me.txtValorTot01.MaxLength = 10
        Me.txtValorTot01.Name = "txtValorTot01"
        Me.txtValorTot01.Size = New System.Drawing.Size(63, 20)
        Me.txtValorTot01.TabIndex = 13
        Me.txtValorTot01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorUnit10
        '
        Me.txtValorUnit10.Location = New System.Drawing.Point(422, 230)
        Me.txtValorUnit10.MaxLength = 20
        Me.txtValorUnit10.Name = "txtValorUnit10"
        Me.txtValorUnit10.Size = New System.Drawing.Size(64, 20)
        Me.txtValorUnit10.TabIndex = 102
        Me.txtValorUnit10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorUnit09
        '
        Me.txtValorUnit09.Location = New System.Drawing.Point(422, 208)
        Me.txtValorUnit09.MaxLength = 20
        Me.txtValorUnit09.Name = "txtValorUnit09"
        Me.txtValorUnit09.Size = New System.Drawing.Size(64, 20)
        Me.txtValorUnit09.TabIndex = 92
        Me.txtValorUnit09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorUnit08
        '
        Me.txtValorUnit08.Location = New System.Drawing.Point(422, 186)
        Me.txtValorUnit08.MaxLength = 20
        Me.txtValorUnit08.Name = "txtValorUnit08"
        Me.txtValorUnit08.Size = New System.Drawing.Size(64, 20)
        Me.txtValorUnit08.TabIndex = 82
        Me.txtValorUnit08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorUnit07
        '
        Me.txtValorUnit07.Location = New System.Drawing.Point(422, 164)
        Me.txtValorUnit07.MaxLength = 20
        Me.txtValorUnit07.Name = "txtValorUnit07"
        Me.txtValorUnit07.Size = New System.Drawing.Size(64, 20)
        Me.txtValorUnit07.TabIndex = 72
        Me.txtValorUnit07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorUnit06
        '
        Me.txtValorUnit06.Location = New System.Drawing.Point(422, 142)
        Me.txtValorUnit06.MaxLength = 20
        Me.txtValorUnit06.Name = "txtValorUnit06"
        Me.txtValorUnit06.Size = New System.Drawing.Size(64, 20)
        Me.txtValorUnit06.TabIndex = 62
        Me.txtValorUnit06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorUnit05
        '
        Me.txtValorUnit05.Location = New System.Drawing.Point(422, 120)
        Me.txtValorUnit05.MaxLength = 20
        Me.txtValorUnit05.Name = "txtValorUnit05"
        Me.txtValorUnit05.Size = New System.Drawing.Size(64, 20)
        Me.txtValorUnit05.TabIndex = 52
        Me.txtValorUnit05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorUnit04
        '
        Me.txtValorUnit04.Location = New System.Drawing.Point(422, 98)
        Me.txtValorUnit04.MaxLength = 20
        Me.txtValorUnit04.Name = "txtValorUnit04"
        Me.txtValorUnit04.Size = New System.Drawing.Size(64, 20)
        Me.txtValorUnit04.TabIndex = 42
        Me.txtValorUnit04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorUnit03
        '
        Me.txtValorUnit03.Location = New System.Drawing.Point(422, 76)
        Me.txtValorUnit03.MaxLength = 20
        Me.txtValorUnit03.Name = "txtValorUnit03"
        Me.txtValorUnit03.Size = New System.Drawing.Size(64, 20)
        Me.txtValorUnit03.TabIndex = 32
        Me.txtValorUnit03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorUnit02
        '
        Me.txtValorUnit02.Location = New System.Drawing.Point(422, 54)
        Me.txtValorUnit02.MaxLength = 20
        Me.txtValorUnit02.Name = "txtValorUnit02"
        Me.txtValorUnit02.Size = New System.Drawing.Size(64, 20)
        Me.txtValorUnit02.TabIndex = 22
        Me.txtValorUnit02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValorUnit01
        '
        Me.txtValorUnit01.Location = New System.Drawing.Point(422, 32)
        Me.txtValorUnit01.MaxLength = 10
        Me.txtValorUnit01.Name = "txtValorUnit01"
        Me.txtValorUnit01.Size = New System.Drawing.Size(64, 20)
        Me.txtValorUnit01.TabIndex = 12
        Me.txtValorUnit01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtServico10
        '
        Me.txtServico10.Location = New System.Drawing.Point(6, 230)
        Me.txtServico10.MaxLength = 100
        Me.txtServico10.Name = "txtServico10"
        Me.txtServico10.Size = New System.Drawing.Size(352, 20)
        Me.txtServico10.TabIndex = 100
        '
        'txtServico09
        '
        Me.txtServico09.Location = New System.Drawing.Point(6, 208)
        Me.txtServico09.MaxLength = 100
        Me.txtServico09.Name = "txtServico09"
        Me.txtServico09.Size = New System.Drawing.Size(352, 20)
        Me.txtServico09.TabIndex = 90
        '
        'txtServico08
        '
        Me.txtServico08.Location = New System.Drawing.Point(6, 186)
        Me.txtServico08.MaxLength = 100
        Me.txtServico08.Name = "txtServico08"
        Me.txtServico08.Size = New System.Drawing.Size(352, 20)
        Me.txtServico08.TabIndex = 80
        '
        'txtServico07
        '
        Me.txtServico07.Location = New System.Drawing.Point(6, 164)
        Me.txtServico07.MaxLength = 100
        Me.txtServico07.Name = "txtServico07"
        Me.txtServico07.Size = New System.Drawing.Size(352, 20)
        Me.txtServico07.TabIndex = 70
        '
        'txtServico06
        '
        Me.txtServico06.Location = New System.Drawing.Point(6, 142)
        Me.txtServico06.MaxLength = 100
        Me.txtServico06.Name = "txtServico06"
        Me.txtServico06.Size = New System.Drawing.Size(352, 20)
        Me.txtServico06.TabIndex = 60
        '
        'txtServico05
        '
        Me.txtServico05.Location = New System.Drawing.Point(6, 120)
        Me.txtServico05.MaxLength = 100
        Me.txtServico05.Name = "txtServico05"
        Me.txtServico05.Size = New System.Drawing.Size(352, 20)
        Me.txtServico05.TabIndex = 50
        '
        'txtServico04
        '
        Me.txtServico04.Location = New System.Drawing.Point(6, 98)
        Me.txtServico04.MaxLength = 100
        Me.txtServico04.Name = "txtServico04"
        Me.txtServico04.Size = New System.Drawing.Size(352, 20)
        Me.txtServico04.TabIndex = 40
        '
        'txtServico03
        '
        Me.txtServico03.Location = New System.Drawing.Point(6, 76)
        Me.txtServico03.MaxLength = 100
        Me.txtServico03.Name = "txtServico03"
        Me.txtServico03.Size = New System.Drawing.Size(352, 20)
        Me.txtServico03.TabIndex = 30
        '
        'txtServico02
        '
        Me.txtServico02.Location = New System.Drawing.Point(6, 54)
        Me.txtServico02.MaxLength = 100
        Me.txtServico02.Name = "txtServico02"
        Me.txtServico02.Size = New System.Drawing.Size(352, 20)
        Me.txtServico02.TabIndex = 20
        '
        'txtServico01
        '
        Me.txtServico01.Location = New System.Drawing.Point(6, 32)
        Me.txtServico01.MaxLength = 100
        Me.txtServico01.Name = "txtServico01"
        Me.txtServico01.Size = New System.Drawing.Size(352, 20)
        Me.txtServico01.TabIndex = 10
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(583, 490)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Text = "Totais"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Label30)
        Me.GroupBox9.Controls.Add(Label29)
        Me.GroupBox9.Controls.Add(Me.txtDesOtrRtn)
        Me.GroupBox9.Controls.Add(Me.txtVlrOtrRtn)
        Me.GroupBox9.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox9.Location = New System.Drawing.Point(6, 266)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(569, 70)
        Me.GroupBox9.TabIndex = 500
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "&Outras Retenções"
        '
        'txtDesOtrRtn
        '
        Me.txtDesOtrRtn.Location = New System.Drawing.Point(116, 45)
        Me.txtDesOtrRtn.MaxLength = 50
        Me.txtDesOtrRtn.Name = "txtDesOtrRtn"
        Me.txtDesOtrRtn.Size = New System.Drawing.Size(439, 20)
        Me.txtDesOtrRtn.TabIndex = 520
        '
        'txtVlrOtrRtn
        '
        Me.txtVlrOtrRtn.Location = New System.Drawing.Point(116, 15)
        Me.txtVlrOtrRtn.MaxLength = 13
        Me.txtVlrOtrRtn.Name = "txtVlrOtrRtn"
        Me.txtVlrOtrRtn.Size = New System.Drawing.Size(118, 20)
        Me.txtVlrOtrRtn.TabIndex = 510
        Me.txtVlrOtrRtn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txtBCRet)
        Me.GroupBox7.Controls.Add(Me.txtVlrCSLL)
        Me.GroupBox7.Controls.Add(Me.txtVlrIR)
        Me.GroupBox7.Controls.Add(Me.txtVlrINSS)
        Me.GroupBox7.Controls.Add(Me.txtVlrCOFINS)
        Me.GroupBox7.Controls.Add(Me.txtVlrPIS)
        Me.GroupBox7.Controls.Add(Label24)
        Me.GroupBox7.Controls.Add(Label23)
        Me.GroupBox7.Controls.Add(Label22)
        Me.GroupBox7.Controls.Add(Label21)
        Me.GroupBox7.Controls.Add(Label20)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox7.Location = New System.Drawing.Point(6, 158)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(569, 102)
        Me.GroupBox7.TabIndex = 400
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "&Retenções Federais"
        '
        'txtBCRet
        '
        Me.txtBCRet.Enabled = False
        Me.txtBCRet.Location = New System.Drawing.Point(437, 76)
        Me.txtBCRet.MaxLength = 20
        Me.txtBCRet.Name = "txtBCRet"
        Me.txtBCRet.Size = New System.Drawing.Size(118, 20)
        Me.txtBCRet.TabIndex = 80
        Me.txtBCRet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtBCRet.Visible = False
        '
        'txtVlrCSLL
        '
        Me.txtVlrCSLL.Location = New System.Drawing.Point(437, 19)
        Me.txtVlrCSLL.MaxLength = 13
        Me.txtVlrCSLL.Name = "txtVlrCSLL"
        Me.txtVlrCSLL.Size = New System.Drawing.Size(118, 20)
        Me.txtVlrCSLL.TabIndex = 440
        Me.txtVlrCSLL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVlrIR
        '
        Me.txtVlrIR.Location = New System.Drawing.Point(116, 71)
        Me.txtVlrIR.MaxLength = 16
        Me.txtVlrIR.Name = "txtVlrIR"
        Me.txtVlrIR.Size = New System.Drawing.Size(118, 20)
        Me.txtVlrIR.TabIndex = 430
        Me.txtVlrIR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVlrINSS
        '
        Me.txtVlrINSS.Location = New System.Drawing.Point(437, 45)
        Me.txtVlrINSS.MaxLength = 13
        Me.txtVlrINSS.Name = "txtVlrINSS"
        Me.txtVlrINSS.Size = New System.Drawing.Size(118, 20)
        Me.txtVlrINSS.TabIndex = 450
        Me.txtVlrINSS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVlrCOFINS
        '
        Me.txtVlrCOFINS.Location = New System.Drawing.Point(116, 45)
        Me.txtVlrCOFINS.MaxLength = 13
        Me.txtVlrCOFINS.Name = "txtVlrCOFINS"
        Me.txtVlrCOFINS.Size = New System.Drawing.Size(118, 20)
        Me.txtVlrCOFINS.TabIndex = 420
        Me.txtVlrCOFINS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVlrPIS
        '
        Me.txtVlrPIS.Location = New System.Drawing.Point(116, 19)
        Me.txtVlrPIS.MaxLength = 13
        Me.txtVlrPIS.Name = "txtVlrPIS"
        Me.txtVlrPIS.Size = New System.Drawing.Size(118, 20)
        Me.txtVlrPIS.TabIndex = 410
        Me.txtVlrPIS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.BtnImprimir)
        Me.GroupBox8.Controls.Add(Me.txtObs)
        Me.GroupBox8.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox8.Location = New System.Drawing.Point(6, 342)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(569, 142)
        Me.GroupBox8.TabIndex = 600
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "O&bservações"
        '
        'BtnImprimir
        '
        Me.BtnImprimir.ForeColor = System.Drawing.Color.Black
        Me.BtnImprimir.Image = My.Resources.Resources.Imprimir
        Me.BtnImprimir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnImprimir.Location = New System.Drawing.Point(13, 85)
        Me.BtnImprimir.Name = "BtnImprimir"
        Me.BtnImprimir.Size = New System.Drawing.Size(104, 53)
        Me.BtnImprimir.TabIndex = 620
        Me.BtnImprimir.Text = "Salvar e Imprimir"
        Me.BtnImprimir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnImprimir.UseVisualStyleBackColor = True
        '
        'txtObs
        '
        Me.txtObs.Location = New System.Drawing.Point(13, 19)
        Me.txtObs.MaxLength = 500
        Me.txtObs.Multiline = True
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Size = New System.Drawing.Size(542, 60)
        Me.txtObs.TabIndex = 610
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.txtRetencoes)
        Me.GroupBox6.Controls.Add(lblRetencoes)
        Me.GroupBox6.Controls.Add(Label32)
        Me.GroupBox6.Controls.Add(Me.cmbTipRec)
        Me.GroupBox6.Controls.Add(Me.txtAlqINSS)
        Me.GroupBox6.Controls.Add(Me.txtAlqCSLL)
        Me.GroupBox6.Controls.Add(Me.txtAlqIR)
        Me.GroupBox6.Controls.Add(Me.txtAlqCOFINS)
        Me.GroupBox6.Controls.Add(Me.txtAlqPIS)
        Me.GroupBox6.Controls.Add(Label19)
        Me.GroupBox6.Controls.Add(Me.Msk_Emissao)
        Me.GroupBox6.Controls.Add(Label28)
        Me.GroupBox6.Controls.Add(Me.CmbAliquota)
        Me.GroupBox6.Controls.Add(Label27)
        Me.GroupBox6.Controls.Add(Me.TxtTotServico)
        Me.GroupBox6.Controls.Add(Label26)
        Me.GroupBox6.Controls.Add(Label15)
        Me.GroupBox6.Controls.Add(Me.txtDesconto)
        Me.GroupBox6.Controls.Add(Me.CmbRetido)
        Me.GroupBox6.Controls.Add(Me.txtVlrIssqn)
        Me.GroupBox6.Controls.Add(Me.txtDeducao)
        Me.GroupBox6.Controls.Add(Me.txtBaseCalc)
        Me.GroupBox6.Controls.Add(Me.txtVlrLqd)
        Me.GroupBox6.Controls.Add(Label36)
        Me.GroupBox6.Controls.Add(Label35)
        Me.GroupBox6.Controls.Add(Label37)
        Me.GroupBox6.Controls.Add(Label34)
        Me.GroupBox6.Controls.Add(Label33)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox6.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(569, 146)
        Me.GroupBox6.TabIndex = 300
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "&Dados Complementares"
        '
        'cmbTipRec
        '
        Me.cmbTipRec.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipRec.FormattingEnabled = True
        Me.cmbTipRec.Items.AddRange(New Object() {"A Recolher", "Retido na Fonte", "Outro Município"})
        Me.cmbTipRec.Location = New System.Drawing.Point(437, 40)
        Me.cmbTipRec.Name = "cmbTipRec"
        Me.cmbTipRec.Size = New System.Drawing.Size(118, 21)
        Me.cmbTipRec.TabIndex = 370
        '
        'txtAlqINSS
        '
        Me.txtAlqINSS.Location = New System.Drawing.Point(287, 89)
        Me.txtAlqINSS.MaxLength = 7
        Me.txtAlqINSS.Name = "txtAlqINSS"
        Me.txtAlqINSS.Size = New System.Drawing.Size(34, 20)
        Me.txtAlqINSS.TabIndex = 74
        Me.txtAlqINSS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAlqINSS.Visible = False
        '
        'txtAlqCSLL
        '
        Me.txtAlqCSLL.Location = New System.Drawing.Point(243, 89)
        Me.txtAlqCSLL.MaxLength = 7
        Me.txtAlqCSLL.Name = "txtAlqCSLL"
        Me.txtAlqCSLL.Size = New System.Drawing.Size(32, 20)
        Me.txtAlqCSLL.TabIndex = 73
        Me.txtAlqCSLL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAlqCSLL.Visible = False
        '
        'txtAlqIR
        '
        Me.txtAlqIR.Location = New System.Drawing.Point(287, 63)
        Me.txtAlqIR.MaxLength = 7
        Me.txtAlqIR.Name = "txtAlqIR"
        Me.txtAlqIR.Size = New System.Drawing.Size(34, 20)
        Me.txtAlqIR.TabIndex = 72
        Me.txtAlqIR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAlqIR.Visible = False
        '
        'txtAlqCOFINS
        '
        Me.txtAlqCOFINS.Location = New System.Drawing.Point(243, 63)
        Me.txtAlqCOFINS.MaxLength = 7
        Me.txtAlqCOFINS.Name = "txtAlqCOFINS"
        Me.txtAlqCOFINS.Size = New System.Drawing.Size(32, 20)
        Me.txtAlqCOFINS.TabIndex = 71
        Me.txtAlqCOFINS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAlqCOFINS.Visible = False
        '
        'txtAlqPIS
        '
        Me.txtAlqPIS.Location = New System.Drawing.Point(261, 37)
        Me.txtAlqPIS.MaxLength = 7
        Me.txtAlqPIS.Name = "txtAlqPIS"
        Me.txtAlqPIS.Size = New System.Drawing.Size(37, 20)
        Me.txtAlqPIS.TabIndex = 70
        Me.txtAlqPIS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAlqPIS.Visible = False
        '
        'Msk_Emissao
        '
        Me.Msk_Emissao.Location = New System.Drawing.Point(437, 65)
        Me.Msk_Emissao.Mask = "00/00/0000"
        Me.Msk_Emissao.Name = "Msk_Emissao"
        Me.Msk_Emissao.Size = New System.Drawing.Size(118, 20)
        Me.Msk_Emissao.TabIndex = 380
        Me.Msk_Emissao.ValidatingType = GetType(Date)
        '
        'CmbAliquota
        '
        Me.CmbAliquota.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CmbAliquota.FormattingEnabled = True
        Me.CmbAliquota.Location = New System.Drawing.Point(116, 92)
        Me.CmbAliquota.MaxLength = 5
        Me.CmbAliquota.Name = "CmbAliquota"
        Me.CmbAliquota.Size = New System.Drawing.Size(118, 21)
        Me.CmbAliquota.TabIndex = 340
        '
        'TxtTotServico
        '
        Me.TxtTotServico.Enabled = False
        Me.TxtTotServico.Location = New System.Drawing.Point(116, 16)
        Me.TxtTotServico.Name = "TxtTotServico"
        Me.TxtTotServico.Size = New System.Drawing.Size(118, 20)
        Me.TxtTotServico.TabIndex = 310
        Me.TxtTotServico.Text = "0,00"
        Me.TxtTotServico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDesconto
        '
        Me.txtDesconto.Location = New System.Drawing.Point(261, 70)
        Me.txtDesconto.Name = "txtDesconto"
        Me.txtDesconto.Size = New System.Drawing.Size(37, 20)
        Me.txtDesconto.TabIndex = 330
        Me.txtDesconto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDesconto.Visible = False
        '
        'CmbRetido
        '
        Me.CmbRetido.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbRetido.FormattingEnabled = True
        Me.CmbRetido.Location = New System.Drawing.Point(437, 15)
        Me.CmbRetido.Name = "CmbRetido"
        Me.CmbRetido.Size = New System.Drawing.Size(118, 21)
        Me.CmbRetido.TabIndex = 360
        '
        'txtVlrIssqn
        '
        Me.txtVlrIssqn.Enabled = False
        Me.txtVlrIssqn.Location = New System.Drawing.Point(116, 120)
        Me.txtVlrIssqn.MaxLength = 20
        Me.txtVlrIssqn.Name = "txtVlrIssqn"
        Me.txtVlrIssqn.ReadOnly = True
        Me.txtVlrIssqn.Size = New System.Drawing.Size(118, 20)
        Me.txtVlrIssqn.TabIndex = 350
        Me.txtVlrIssqn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDeducao
        '
        Me.txtDeducao.Location = New System.Drawing.Point(116, 41)
        Me.txtDeducao.MaxLength = 20
        Me.txtDeducao.Name = "txtDeducao"
        Me.txtDeducao.Size = New System.Drawing.Size(118, 20)
        Me.txtDeducao.TabIndex = 320
        Me.txtDeducao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBaseCalc
        '
        Me.txtBaseCalc.Enabled = False
        Me.txtBaseCalc.Location = New System.Drawing.Point(116, 67)
        Me.txtBaseCalc.MaxLength = 20
        Me.txtBaseCalc.Name = "txtBaseCalc"
        Me.txtBaseCalc.Size = New System.Drawing.Size(118, 20)
        Me.txtBaseCalc.TabIndex = 330
        Me.txtBaseCalc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVlrLqd
        '
        Me.txtVlrLqd.Enabled = False
        Me.txtVlrLqd.Location = New System.Drawing.Point(437, 120)
        Me.txtVlrLqd.MaxLength = 20
        Me.txtVlrLqd.Name = "txtVlrLqd"
        Me.txtVlrLqd.Size = New System.Drawing.Size(118, 20)
        Me.txtVlrLqd.TabIndex = 400
        Me.txtVlrLqd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(15, 14)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(44, 13)
        Me.Label38.TabIndex = 4
        Me.Label38.Text = "Nº Rps:"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.LblMotivo)
        Me.GroupBox5.Controls.Add(Me.Txt_Motivo)
        Me.GroupBox5.Controls.Add(Me.Cmd_Cancelar)
        Me.GroupBox5.Controls.Add(Me.Msk_NumRps)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Location = New System.Drawing.Point(0, -3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(591, 37)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        '
        'LblMotivo
        '
        Me.LblMotivo.AutoSize = True
        Me.LblMotivo.Location = New System.Drawing.Point(268, 14)
        Me.LblMotivo.Name = "LblMotivo"
        Me.LblMotivo.Size = New System.Drawing.Size(113, 13)
        Me.LblMotivo.TabIndex = 7
        Me.LblMotivo.Text = "Motivo Cancelamento:"
        Me.LblMotivo.Visible = False
        '
        'Txt_Motivo
        '
        Me.Txt_Motivo.Location = New System.Drawing.Point(383, 11)
        Me.Txt_Motivo.MaxLength = 250
        Me.Txt_Motivo.Name = "Txt_Motivo"
        Me.Txt_Motivo.Size = New System.Drawing.Size(201, 20)
        Me.Txt_Motivo.TabIndex = 6
        Me.Txt_Motivo.Visible = False
        '
        'Cmd_Cancelar
        '
        Me.Cmd_Cancelar.Location = New System.Drawing.Point(170, 9)
        Me.Cmd_Cancelar.Name = "Cmd_Cancelar"
        Me.Cmd_Cancelar.Size = New System.Drawing.Size(86, 23)
        Me.Cmd_Cancelar.TabIndex = 5
        Me.Cmd_Cancelar.Text = "Cancelar RPS"
        Me.Cmd_Cancelar.UseVisualStyleBackColor = True
        Me.Cmd_Cancelar.Visible = False
        '
        'Msk_NumRps
        '
        Me.Msk_NumRps.Location = New System.Drawing.Point(65, 11)
        Me.Msk_NumRps.Mask = "00000000"
        Me.Msk_NumRps.Name = "Msk_NumRps"
        Me.Msk_NumRps.Size = New System.Drawing.Size(99, 20)
        Me.Msk_NumRps.TabIndex = 0
        Me.Msk_NumRps.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'lblRetencoes
        '
        lblRetencoes.AutoSize = True
        lblRetencoes.ForeColor = System.Drawing.Color.Black
        lblRetencoes.Location = New System.Drawing.Point(330, 95)
        lblRetencoes.Name = "lblRetencoes"
        lblRetencoes.Size = New System.Drawing.Size(89, 13)
        lblRetencoes.TabIndex = 391
        lblRetencoes.Text = "Total Retenções:"
        '
        'txtRetencoes
        '
        Me.txtRetencoes.Enabled = False
        Me.txtRetencoes.Location = New System.Drawing.Point(437, 92)
        Me.txtRetencoes.MaxLength = 20
        Me.txtRetencoes.Name = "txtRetencoes"
        Me.txtRetencoes.Size = New System.Drawing.Size(118, 20)
        Me.txtRetencoes.TabIndex = 390
        Me.txtRetencoes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmEmissaoRPS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(591, 565)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.tbcEmsRps)
        Me.Controls.Add(Me.MenuArquivo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEmissaoRPS"
        Me.Text = "Movimento da RPS"
        Me.MenuArquivo.ResumeLayout(False)
        Me.MenuArquivo.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tbcEmsRps.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
