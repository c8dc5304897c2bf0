''' <summary>
''' Drives the login window against a database holding company 123456, whose password is senha1, an
''' active user maria and an inactive user jose. The constructor clears the database and closes the
''' forms before each test, and Dispose closes them again. Each test then opens the login or signs
''' in through the form's own handlers. It checks which companies and users are listed, who is let
''' in, and which messages appear. Several tests first set the version number in TBVRS, to see
''' whether opening the login upgrades the database, leaves it alone or refuses it.
''' </summary>
Public Class LoginTests
    Implements IDisposable

    Public Sub New()
        FecharFormularios()
        LimparBanco()
        CriarEmpresa("123456", "11222333000181", "EMPRESA UM", "senha1")
        Executar("INSERT INTO TbUsr (CodCadBic, CodUsr, NomUsr, PwdUsr, SitUsr) VALUES ('123456', 'maria', 'Maria', 'pw', 'A')")
        Executar("INSERT INTO TbUsr (CodCadBic, CodUsr, NomUsr, PwdUsr, SitUsr) VALUES ('123456', 'jose', 'José', 'pw', 'I')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FecharFormularios()
    End Sub

    <Fact>
    Sub Inicio_ListaEmpresasEUsuariosAtivos()
        CriarEmpresa("654321", "06990590000123", "EMPRESA DOIS", "x")
        Dim login = AbrirLogin()
        Assert.Equal(2, login.LstWEmpresas.Items.Count)
        ' The company's CNPJ is listed with its punctuation, while the document field holds the
        ' bare digits.
        Assert.StartsWith("11.222.333/0001-81", login.LstWEmpresas.Items(0).Text)
        ' Only active users are offered: jose, whose SitUsr is I, is left out, and Admin comes
        ' first.
        Assert.Equal({"Admin", "maria"}, login.cmbCodUsr.Items.Cast(Of String)())
        Assert.Equal("11222333000181", login.MskDocumento.Text)
    End Sub

    <Fact>
    Sub Inicio_SemEmpresa_MostraALogin()
        LimparBanco()
        Dim login = AbrirLogin()
        Assert.True(login.Visible)
        Assert.Empty(login.LstWEmpresas.Items)
        ' With no company registered, nothing is listed and the password field stays disabled.
        Assert.False(login.TxtSenha.Enabled)
    End Sub

    <Fact>
    Sub EscolherEmpresa_TrocaDocumentoEUsuarios()
        CriarEmpresa("654321", "06990590000123", "EMPRESA DOIS", "x")
        Executar("INSERT INTO TbUsr (CodCadBic, CodUsr, NomUsr, PwdUsr, SitUsr) VALUES ('654321', 'ana', 'Ana', 'pw', 'A')")
        Dim login = AbrirLogin()
        ' Selecting the second company switches the document, the municipal registration and the
        ' user list to that company.
        login.LstWEmpresas.Items(1).Selected = True
        Assert.Equal("06990590000123", login.MskDocumento.Text)
        Assert.Equal("654321", login.TxtInsMun.Text)
        Assert.Equal({"Admin", "ana"}, login.cmbCodUsr.Items.Cast(Of String)())
    End Sub

    <Fact>
    Sub EntrarComoAdmin_AbreJanelaPrincipalDaEmpresa()
        Dim mdi = Entrar("Admin", "senha1")
        Assert.True(mdi.Visible)
        Assert.Equal("123456", mdi.CodCadBic)
        Assert.Contains("EMPRESA UM - Admin", mdi.Lbl_TlS_Empresa.Text)
        Assert.False(Formularios.FrmLogin.Visible)
    End Sub

    <Fact>
    Sub EntrarComoUsuario_AbreJanelaPrincipal()
        Dim mdi = Entrar("maria", "pw")
        Assert.True(mdi.Visible)
        Assert.Contains("EMPRESA UM - maria", mdi.Lbl_TlS_Empresa.Text)
    End Sub

    <Fact>
    Sub SenhaErrada_Recusada()
        Dim login = AbrirLogin()
        login.TxtSenha.Text = "errada"
        Dim mensagens = ComMensagens(Sub() Chamar(login, "CmdEntrar_Click"))
        Assert.Equal({"Senha inválida!"}, mensagens)
        Assert.True(login.Visible)
        ' A refused password is cleared, and the login window stays open.
        Assert.Equal("", login.TxtSenha.Text)
    End Sub

    <Fact>
    Sub Logoff_VoltaALoginEEntraDeNovo()
        Dim mdi = Entrar("Admin", "senha1")
        ComMensagens(Sub() Chamar(mdi, "EfetuarLogofToolStripMenuItem_Click"))
        Dim login = Formularios.FrmLogin
        Assert.True(login.Visible)
        Assert.False(mdi.Visible)
        ' After logoff the login lists the company again, and the same password signs in.
        Assert.Equal(1, login.LstWEmpresas.Items.Count)
        login.TxtSenha.Text = "senha1"
        ComMensagens(Sub() Chamar(login, "CmdEntrar_Click"))
        Assert.True(Formularios.MdiPrincipal.Visible)
        Assert.Equal("123456", Formularios.MdiPrincipal.CodCadBic)
    End Sub

    <Fact>
    Sub CodigoDeAcessoErrado_Recusado()
        LimparBanco()
        Dim login = AbrirLogin()
        ' With the database cleared, the access-code fields are filled with zeros. Validation
        ' refuses them and the registration form is not shown.
        login.TxtCodCadBic.Text = "123456"
        login.MskCnpj.Text = "11222333000181"
        login.TxtCmp1.Text = "0000"
        login.TxtCmp2.Text = "0000"
        login.TxtCmp3.Text = "0000"
        Dim mensagens = ComMensagens(Sub() Chamar(login, "CmdValidar_Click"))
        Assert.Equal({"Código de acesso inválido!"}, mensagens)
        Assert.False(Formularios.FrmCadLogin.Visible)
    End Sub

    <Fact>
    Sub BancoVersao10_AtualizadoNoInicio()
        ' Dropping TipRec and setting version 10 puts the database one step back. Opening the
        ' login must re-add the column and raise the version to 11.
        Executar("ALTER TABLE TBMOVRPS DROP TipRec")
        Executar("UPDATE TBVRS SET NroVrs = 10")
        Dim copia = IO.Path.Combine(IO.Path.GetDirectoryName(ArquivoBanco), "DBRPS_versao10.BKP")
        ' The backup is deleted first, so its existence afterwards proves the upgrade wrote it
        ' next to the database file.
        IO.File.Delete(copia)
        Dim login = AbrirLogin()
        Assert.Equal(11, CInt(Consultar("SELECT NroVrs FROM TBVRS").Rows(0)(0)))
        ' Firebird stores unquoted names in upper case, so the column is looked up as TIPREC.
        Assert.Equal(1, Consultar("SELECT 1 FROM RDB$RELATION_FIELDS WHERE RDB$RELATION_NAME = 'TBMOVRPS' AND RDB$FIELD_NAME = 'TIPREC'").Rows.Count)
        Assert.True(IO.File.Exists(copia))
        ' After an upgrade the Continuar button is shown, and clicking it lists the company.
        Assert.True(login.btnContinuar.Visible)
        Chamar(login, "btnContinuar_Click")
        Assert.Equal(1, login.LstWEmpresas.Items.Count)
    End Sub

    <Fact>
    Sub BancoDeVersaoSemPasso_NaoTravaOInicio()
        ' Version 9 has no upgrade step, so the login opens without Continuar and leaves the
        ' version as it is.
        Executar("UPDATE TBVRS SET NroVrs = 9")
        Dim login = AbrirLogin()
        Assert.False(login.btnContinuar.Visible)
        Assert.Equal(9, CInt(Consultar("SELECT NroVrs FROM TBVRS").Rows(0)(0)))
    End Sub

    <Fact>
    Sub BancoMaisNovo_Recusado()
        ' Version 12 is newer than the program. Showing the login yields a single message naming
        ' 1.12, and the window stays hidden.
        Executar("UPDATE TBVRS SET NroVrs = 12")
        Dim login = Formularios.FrmLogin
        Dim mensagens = ComMensagens(Sub() login.Show())
        Assert.Single(mensagens)
        Assert.Contains("versão mais recente: 1.12.", mensagens(0))
        Assert.False(login.Visible)
    End Sub
End Class
