''' <summary>What the registration tests share: the city's activities, and opening and saving a main-menu window.</summary>
Friend Module ApoioCadastro
    ''' <summary>
    ''' Activity codes are stored as plain integers and shown on screen as "00.00" text, so 101 and
    ''' 102 appear as "01.01" and "01.02". The registration tests type those forms and expect
    ''' descriptions or codes back.
    ''' </summary>
    Friend Sub CriarAtividades()
        Executar("INSERT INTO TBATI (CodAti, AlqAti, DesAti) VALUES (101, 2, 'ANALISE DE SISTEMAS')")
        Executar("INSERT INTO TBATI (CodAti, AlqAti, DesAti) VALUES (102, 3, 'PROGRAMACAO')")
    End Sub

    ''' <summary>Opens a window of the main menu as its menu item does and returns it.</summary>
    Friend Function Abrir(ByVal mdi As MdiPrincipal, ByVal item As String) As Form
        ' Chamar runs the menu item's handler by its name, and ComMensagens keeps any message box
        ' from blocking the test. The window just opened is the MDI child that becomes active,
        ' which is why it can be read back here.
        ComMensagens(Sub() Chamar(mdi, item & "ToolStripMenuItem_Click"))
        Return mdi.ActiveMdiChild
    End Function

    ''' <summary>The toolbar's Salvar button.</summary>
    Friend Function Salvar(ByVal mdi As MdiPrincipal) As List(Of String)
        ' The toolbar handler is given its own button as sender, as a real click would. The tests
        ' rely on it saving whichever child window is active and returning the messages that save
        ' shows.
        Return ComMensagens(Sub() Chamar(mdi, "TlsSalvar_Click", mdi.TlsSalvar, EventArgs.Empty))
    End Function
End Module

''' <summary>Registering a company behind the access code (FrmCadLogin).</summary>
Public Class CadastroLoginTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test. Every test therefore starts with no forms open,
    ''' an emptied database and the two activities.
    ''' </summary>
    Public Sub New()
        FecharFormularios()
        LimparBanco()
        CriarAtividades()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FecharFormularios()
    End Sub

    ''' <summary>The registration screen, opened as FrmLogin.CmdValidar_Click opens it once the access code is accepted.</summary>
    Private Function AbrirCadastro() As FrmCadLogin
        Dim login = AbrirLogin()
        ' The code and CNPJ typed into the login form decide which company the registration screen
        ' loads. When a company already exists under them, its data appears as the screen opens.
        login.TxtCodCadBic.Text = "123456"
        login.MskCnpj.Text = "11222333000181"
        Dim cad = Formularios.FrmCadLogin
        ' Show runs the form's loading code, so its messages are caught too.
        ComMensagens(Sub() cad.Show())
        Return cad
    End Function

    Private Sub Preencher(ByVal cad As FrmCadLogin, ByVal atividade As String)
        cad.txtIncEstadual.Text = "ISENTO"
        cad.txtRazaoSocial.Text = "EMPRESA NOVA"
        cad.txtCidade.Text = "SAO PAULO"
        cad.cmbEstado.Text = "SP"
        cad.txtEndereco.Text = "RUA B, 2"
        cad.txtBairro.Text = "CENTRO"
        cad.mskCep.Text = "01310100"
        cad.TxtSenha.Text = "senha9"
        cad.TxtConfSenha.Text = "senha9"
        cad.Txt_CodAti.Text = atividade
        ' The activity's description is filled only by this Validated handler. Without the call,
        ' the description combo would stay empty.
        Chamar(cad, "Txt_CodAti_Validated")
    End Sub

    <Fact>
    Sub CadastrarEmpresa_GravaEApareceNaLista()
        Dim cad = AbrirCadastro()
        Preencher(cad, "01.02")
        Assert.Equal("PROGRAMACAO", cad.cmbDescAtividade.Text)
        Assert.Equal({"Registro salvo com sucesso!"}, ComMensagens(Sub() Chamar(cad, "CmdSalvar_Click")))
        Dim linha = Consultar("SELECT RzaSocialCrb, NumDocCrb, CepCrb, PswCrb, CodAtiPrc FROM TBCRB WHERE CodCadBic = '123456'").Rows(0)
        ' The CEP comes back as 1310100 because the column drops the leading zero of "01310100".
        ' The activity "01.02" is stored as its code 102.
        Assert.Equal({"EMPRESA NOVA", "11222333000181", "1310100", "senha9", "102"}, linha.ItemArray.Select(Function(v) v.ToString))
        ' Saving also refreshes the login's company list, here to the one new company, and enables
        ' the login form again.
        Assert.Equal(1, Formularios.FrmLogin.LstWEmpresas.Items.Count)
        Assert.True(Formularios.FrmLogin.Enabled)
    End Sub

    <Fact>
    Sub CadastrarEmpresaExistente_MostraEAltera()
        CriarEmpresa("123456", "11222333000181", "EMPRESA UM", "senha1")
        ' Giving the company activity 102 lets the test check that opening the screen turns it
        ' back into "01.02" and "PROGRAMACAO".
        Executar("UPDATE TBCRB SET CodAtiPrc = 102")
        Dim cad = AbrirCadastro()
        Assert.Equal("EMPRESA UM", cad.txtRazaoSocial.Text)
        Assert.Equal("01.02", cad.Txt_CodAti.Text)
        Assert.Equal("PROGRAMACAO", cad.cmbDescAtividade.Text)
        cad.txtRazaoSocial.Text = "EMPRESA NOVA"
        Assert.Equal({"Registro alterado com sucesso!"}, ComMensagens(Sub() Chamar(cad, "CmdSalvar_Click")))
        Assert.Equal({"EMPRESA NOVA", "102"}, Consultar("SELECT RzaSocialCrb, CodAtiPrc FROM TBCRB").Rows(0).ItemArray.Select(Function(v) v.ToString))
    End Sub

    <Fact>
    Sub CadastrarEmpresa_SemAtividades_GravaNuloEMostraDeNovo()
        ' With no activities left, an empty activity code must still save, storing NULL rather
        ' than failing.
        Executar("DELETE FROM TBATI")
        Dim cad = AbrirCadastro()
        Preencher(cad, "")
        Assert.Equal({"Registro salvo com sucesso!"}, ComMensagens(Sub() Chamar(cad, "CmdSalvar_Click")))
        Assert.True(IsDBNull(Consultar("SELECT CodAtiPrc FROM TBCRB").Rows(0)(0)))
        ' Reopening the screen proves the saved row loads back, down to the password confirmation
        ' field.
        cad = AbrirCadastro()
        Assert.Equal("EMPRESA NOVA", cad.txtRazaoSocial.Text)
        Assert.Equal("senha9", cad.TxtConfSenha.Text)
    End Sub

    <Fact>
    Sub CadastrarEmpresa_CamposObrigatoriosESenhaDivergente()
        Dim cad = AbrirCadastro()
        ' Only the first failing check is reported. An empty form stops at the state inscription
        ' before any other field.
        Assert.Equal({"Inscrição Estadual deve ser informada!"}, ComMensagens(Sub() Chamar(cad, "CmdSalvar_Click")))
        Preencher(cad, "01.01")
        ' A four-digit CEP is refused; the check wants exactly 8 digits.
        cad.mskCep.Text = "0131"
        Assert.Equal({"CEP deve ser informado com 8 números!"}, ComMensagens(Sub() Chamar(cad, "CmdSalvar_Click")))
        cad.mskCep.Text = "01310100"
        cad.TxtConfSenha.Text = "outra"
        Assert.Equal({"Senha diverge da confirmação!"}, ComMensagens(Sub() Chamar(cad, "CmdSalvar_Click")))
        ' None of the refused saves may leave a row behind.
        Assert.Empty(Consultar("SELECT 1 FROM TBCRB").Rows)
    End Sub
End Class

''' <summary>The company's own registration windows after login: company, logo, customers, users, tax configuration.</summary>
Public Class CadastroTests
    Implements IDisposable

    Public Sub New()
        FecharFormularios()
        LimparBanco()
        CriarAtividades()
        ' Unlike the registration tests, these start with company 123456 already present, so login
        ' as Admin with "senha1" works.
        CriarEmpresa("123456", "11222333000181", "EMPRESA UM", "senha1")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FecharFormularios()
    End Sub

    <Fact>
    Sub EditarEmpresa_GravaEMantemAtividade()
        ' A third activity is added so the activity can be changed to "01.03" later in the test.
        Executar("INSERT INTO TBATI (CodAti, AlqAti, DesAti) VALUES (103, 3, 'SUPORTE')")
        Executar("UPDATE TBCRB SET CodAtiPrc = 102")
        Dim mdi = Entrar("Admin", "senha1")
        Dim emp = CType(Abrir(mdi, "Empresa"), frmCadEmpresa)
        Assert.Equal("PROGRAMACAO", emp.cmbDescAtividade.Text)
        emp.txtRazaoSocial.Text = "EMPRESA UM LTDA"
        ' Saving from the toolbar must keep the activity (102) and the password ("senha1")
        ' untouched while it changes the name.
        Assert.Equal({"Registro alterado com sucesso!"}, Salvar(mdi))
        Dim linha = Consultar("SELECT RzaSocialCrb, CodAtiPrc, PswCrb FROM TBCRB").Rows(0)
        Assert.Equal({"EMPRESA UM LTDA", "102", "senha1"}, linha.ItemArray.Select(Function(v) v.ToString))
        emp.Txt_CodAti.Text = "01.03"
        Chamar(emp, "Txt_CodAti_Validated")
        ' Button1_Click stores the changed activity, so the row then holds 103.
        ComMensagens(Sub() Chamar(emp, "Button1_Click"))
        Assert.Equal(103, Consultar("SELECT CodAtiPrc FROM TBCRB").Rows(0)(0))
    End Sub

    <Fact>
    Sub EditarEmpresa_UsuarioComumSoVe()
        ' A user other than Admin, active ('A') in the same company, may open the company screen
        ' but not edit it.
        Executar("INSERT INTO TbUsr (CodCadBic, CodUsr, NomUsr, PwdUsr, SitUsr) VALUES ('123456', 'maria', 'Maria', 'pw', 'A')")
        Dim mdi = Entrar("maria", "pw")
        Dim emp = CType(Abrir(mdi, "Empresa"), frmCadEmpresa)
        Assert.Equal("EMPRESA UM", emp.txtRazaoSocial.Text)
        Assert.False(emp.GroupBox1.Enabled)
        Assert.False(emp.Button1.Enabled)
        ' SalvarCampos itself also refuses the save, not only the disabled controls.
        Assert.Equal({"Você não tem acesso a este procedimento!"}, ComMensagens(Sub() emp.SalvarCampos()))
    End Sub

    ''' <summary>Runs an action that opens a dialog, and runs noDialogo once the dialog is up.</summary>
    Private Sub ComDialogo(ByVal acao As Action, ByVal noDialogo As Action(Of Form))
        ' A modal dialog blocks acao until the dialog closes, so the 50 ms timer's ticks are what
        ' run while it is up. They search for the first visible modal form.
        Dim relogio As New Timer With {.Interval = 50}
        AddHandler relogio.Tick, Sub()
                                     Dim d = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f.Visible)
                                     ' The timer is stopped before noDialogo runs, so noDialogo
                                     ' runs once even if the dialog stays open during its work.
                                     If d IsNot Nothing Then relogio.Stop() : noDialogo(d)
                                 End Sub
        relogio.Start()
        acao()
        ' If no modal form ever appears, acao simply returns, noDialogo is never called and the
        ' timer is dropped here.
        relogio.Dispose()
    End Sub

    <Fact>
    Sub Logomarca_GravaEMostraNaEmpresa()
        Dim mdi = Entrar("Admin", "senha1")
        Dim emp = CType(Abrir(mdi, "Empresa"), frmCadEmpresa)
        Assert.True(emp.btnIncluirLogo.Visible)
        ' A real 20 by 10 JPEG is written to the temp folder, so the stored bytes can be compared
        ' with the file's size and the shown image with its width.
        Dim arquivo = IO.Path.Combine(IO.Path.GetTempPath(), "logo_cadastro.jpg")
        Using bmp As New Drawing.Bitmap(20, 10)
            bmp.Save(arquivo, Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        Dim mensagens As List(Of String) = Nothing
        ComDialogo(Sub() Chamar(emp, "btnIncluirLogo_Click"),
                   Sub(logo)
                       CType(logo, frmCadLogoEmpresa).Txt_Caminho.Text = arquivo
                       ' The messages are caught inside the dialog's own button click, while the
                       ' dialog is still open.
                       mensagens = ComMensagens(Sub() Chamar(logo, "btnIncluirLogo_Click"))
                   End Sub)
        Assert.Equal({"Logomarca da Empresa incluída com sucesso."}, mensagens)
        ' The image column must hold the file byte for byte, judged here by its length.
        Assert.Equal(New IO.FileInfo(arquivo).Length, CType(Consultar("SELECT IMAGEM FROM TBCRB").Rows(0)(0), Byte()).Length)
        Assert.True(emp.pcbLogomarca.Visible)
        Assert.Equal(20, emp.pcbLogomarca.Image.Width)
        ' Once a logo exists, the company screen shows it and hides the button that adds one.
        Assert.False(emp.btnIncluirLogo.Visible)
    End Sub

    <Fact>
    Sub Tomador_IncluiCpfECnpj_AchaPorDocumentoEPorNome_Altera()
        Dim mdi = Entrar("Admin", "senha1")
        Dim tmd = CType(Abrir(mdi, "Tomador"), frmCadTmd)
        ' Each entry gives the document type index (0 for the CPF, 1 for the CNPJ), the document
        ' and the name.
        For Each doc In {({"0", "52998224725", "JOAO DA SILVA"}), ({"1", "06990590000123", "CLIENTE LTDA"})}
            tmd.cmbTipDoc.SelectedIndex = CInt(doc(0))
            tmd.MskDocumento.Text = doc(1)
            tmd.Cmb_Nome.Text = doc(2)
            tmd.txtCidade.Text = "CAMPINAS"
            tmd.cmbEstado.Text = "SP"
            tmd.txtEndereco.Text = "RUA C, 3"
            Assert.Equal({"Registro salvo com sucesso!"}, ComMensagens(Sub() Chamar(tmd, "BtnSalvar_Click")))
        Next
        ' The rows are ordered by name, so "CLIENTE LTDA" comes before "JOAO DA SILVA" in the
        ' result.
        Assert.Equal({"06990590000123/1", "52998224725/0"}, Consultar("SELECT NumDocTmd || '/' || TipDocTmd FROM TBTMD ORDER BY NomTmd").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString))
        ' The name combo is reloaded after each save, with an empty first item followed by the
        ' names in order.
        Assert.Equal({"", "CLIENTE LTDA", "JOAO DA SILVA"}, tmd.Cmb_Nome.Items.Cast(Of String))
        tmd.cmbTipDoc.SelectedIndex = 1
        tmd.MskDocumento.Text = "06990590000123"
        ' Leaving the document field looks the customer up by type and document and fills in the
        ' name.
        Chamar(tmd, "MskDocumento_LostFocus")
        Assert.Equal("CLIENTE LTDA", tmd.Cmb_Nome.Text)
        tmd.Cmb_Nome.SelectedItem = "JOAO DA SILVA"
        ' Committing a name loads that customer's type, document and city.
        Chamar(tmd, "Cmb_Nome_SelectionChangeCommitted")
        Assert.Equal({"0", "52998224725", "CAMPINAS"}, {tmd.cmbTipDoc.SelectedIndex.ToString, tmd.MskDocumento.Text, tmd.txtCidade.Text})
        tmd.txtCidade.Text = "SOROCABA"
        Assert.Equal({"Registro alterado com sucesso!"}, Salvar(mdi))
        Assert.Equal("SOROCABA", Consultar("SELECT NomCidTmd FROM TBTMD WHERE NumDocTmd = '52998224725'").Rows(0)(0))
        ' After the alteration the form no longer holds a document, so a second save is refused.
        Assert.Equal({"Documento não foi informado!"}, Salvar(mdi))
    End Sub

    Private Sub PreencherUsuario(ByVal cad As FrmCadUsuario, ByVal codigo As String, ByVal senha As String)
        cad.cmbCodUsr.Text = codigo
        cad.txtNomUsr.Text = "Joao"
        cad.txtPwdUsr.Text = senha
        cad.txtPwdUsrConfirmacao.Text = senha
        cad.rbAtivo.Checked = True
    End Sub

    <Fact>
    Sub Usuario_IncluiComCodigoDeOutraEmpresa_EntraETrocaSenha()
        ' The same user code registered under another company (999999) must not block including it
        ' for 123456.
        Executar("INSERT INTO TbUsr (CodCadBic, CodUsr, NomUsr, PwdUsr, SitUsr) VALUES ('999999', 'joao', 'Outro', 'outra1', 'A')")
        Dim mdi = Entrar("Admin", "senha1")
        Dim cad = CType(Abrir(mdi, "Usuario"), FrmCadUsuario)
        PreencherUsuario(cad, "joao", "abc123")
        Assert.Equal({"Registro incluso com sucesso!"}, ComMensagens(Sub() Chamar(cad, "BtnSalvar_Click")))
        ' After an inclusion the form is cleared. Entering the same code again below therefore
        ' turns the next save into an alteration.
        Assert.Equal("", cad.cmbCodUsr.Text)
        PreencherUsuario(cad, "joao", "abc124")
        Assert.Equal({"Registro alterado com sucesso!"}, Salvar(mdi))
        ' Logging off lets the test log in again as the new user with the changed password
        ' "abc124".
        ComMensagens(Sub() Chamar(mdi, "EfetuarLogofToolStripMenuItem_Click"))
        mdi = Entrar("joao", "abc124")
        Assert.Contains("EMPRESA UM - joao", mdi.Lbl_TlS_Empresa.Text)
        cad = CType(Abrir(mdi, "Usuario"), FrmCadUsuario)
        ' A user other than Admin who opens this screen sees only their own record: the code is
        ' locked and the password is not shown.
        Assert.Equal({"joao", "Joao", "", "False"}, {cad.cmbCodUsr.Text, cad.txtNomUsr.Text, cad.txtPwdUsr.Text, cad.cmbCodUsr.Enabled.ToString})
        cad.txtPwdUsr.Text = "nova12"
        cad.txtPwdUsrConfirmacao.Text = "nova12"
        Assert.Equal({"Registro alterado com sucesso!"}, ComMensagens(Sub() Chamar(cad, "BtnSalvar_Click")))
        ' When such a user saves, the window closes.
        Assert.True(cad.IsDisposed)
        ' The ordering by NomUsr descending puts "Outro" before "Joao". The other company's user
        ' keeps "outra1", showing the change touched only company 123456.
        Assert.Equal({"999999 outra1", "123456 nova12"}, Consultar("SELECT TRIM(CodCadBic) || ' ' || PwdUsr FROM TbUsr ORDER BY NomUsr DESC").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString))
    End Sub

    <Fact>
    Sub Usuario_OutroCodigo_NaoFicaComOsDadosDoAnterior()
        Executar("INSERT INTO TbUsr (CodCadBic, CodUsr, NomUsr, PwdUsr, SitUsr) VALUES ('123456', 'ana', 'Ana', 'senha2', 'A')")
        ' The second user is inactive ('I') but must still load when chosen by its code.
        Executar("INSERT INTO TbUsr (CodCadBic, CodUsr, NomUsr, PwdUsr, SitUsr) VALUES ('123456', 'joao', 'Joao', 'senha3', 'I')")
        Dim cad = CType(Abrir(Entrar("Admin", "senha1"), "Usuario"), FrmCadUsuario)
        cad.cmbCodUsr.Text = "joao"
        Chamar(cad, "cmbCodUsr_LostFocus")
        Chamar(cad, "cmbCodUsr_DropDown")
        Assert.Equal({"joao", "Joao"}, {cad.cmbCodUsr.Text, cad.txtNomUsr.Text})
        ' Choosing another entry and then typing an unknown code ("maria") must clear the name and
        ' password left from "joao".
        cad.cmbCodUsr.SelectedIndex = 0
        Chamar(cad, "cmbCodUsr_SelectionChangeCommitted")
        Chamar(cad, "cmbCodUsr_LostFocus")
        cad.cmbCodUsr.Text = "maria"
        Chamar(cad, "cmbCodUsr_LostFocus")
        Assert.Equal({"", ""}, {cad.txtNomUsr.Text, cad.txtPwdUsr.Text})
    End Sub

    <Fact>
    Sub Usuario_Recusados()
        Dim mdi = Entrar("Admin", "senha1")
        Dim cad = CType(Abrir(mdi, "Usuario"), FrmCadUsuario)
        ' "admin" in lowercase is refused as the main user's name, although the main user logs in
        ' as "Admin".
        PreencherUsuario(cad, "admin", "abc123")
        Assert.Equal({"Nome do Usuário principal não pode ser usado!"}, Salvar(mdi))
        ' A password of five characters is refused; six is the minimum.
        PreencherUsuario(cad, "joao", "abc12")
        Assert.Equal({"Informe no mínimo 6 caracteres para a senha!"}, Salvar(mdi))
        ' The password now has six characters but no longer matches the confirmation "abc12".
        cad.txtPwdUsr.Text = "abc123"
        Assert.Equal({"Senha diverge da confirmação!"}, Salvar(mdi))
        Assert.Empty(Consultar("SELECT 1 FROM TbUsr").Rows)
    End Sub

    <Fact>
    Sub Configuracao_GravaAliquotasEMostraDeNovo()
        Dim mdi = Entrar("Admin", "senha1")
        Dim cfg = CType(Abrir(mdi, "Configuração"), FrmConfiguracao)
        cfg.txtAlqPIS.Text = "0,65"
        ' Leaving the field rewrites the rate with four decimals and a decimal comma, so "0,65"
        ' becomes "0,6500".
        Chamar(cfg, "txtAlqPIS_LostFocus")
        Assert.Equal("0,6500", cfg.txtAlqPIS.Text)
        cfg.txtAlqINSS.Text = "100,5"
        ' Anything above 100 is refused, and nothing is saved.
        Assert.Equal({"Alíquota não deve exceder 100%."}, ComMensagens(Sub() Chamar(cfg, "BtnSalvar_Click")))
        cfg.txtAlqINSS.Text = "11"
        ' Index 6 of the combo is stored in FrmTbc as 11 and shown again as "Simples Nacional".
        ' The index and the stored code are not the same number.
        cfg.cmbFrmTbc.SelectedIndex = 6
        Assert.Equal({"Registro incluso com sucesso!"}, ComMensagens(Sub() Chamar(cfg, "BtnSalvar_Click")))
        ' The IR field left empty is stored as 0.
        Assert.Equal({0.65D, 0D, 11D, 11D}, Consultar("SELECT AlqPIS, AlqIR, AlqINSS, FrmTbc FROM TbCfg").Rows(0).ItemArray.Select(Function(v) CDec(v)))
        cfg = CType(Abrir(mdi, "Configuração"), FrmConfiguracao)
        Assert.Equal({"0,6500", "11,0000", "Simples Nacional"}, {cfg.txtAlqPIS.Text, cfg.txtAlqINSS.Text, cfg.cmbFrmTbc.Text})
        cfg.txtAlqIR.Text = "1,5a"
        ' Text that is not a number is refused before the earlier 1,5 would be saved.
        Assert.Equal({"Alíquota inválida."}, Salvar(mdi))
        cfg.txtAlqIR.Text = "1,5"
        Assert.Equal({"Registro alterado com sucesso!"}, Salvar(mdi))
        Assert.Equal(1.5D, Consultar("SELECT AlqIR FROM TbCfg").Rows(0)(0))
    End Sub
End Class
