''' <summary>
''' A company registration form that loads the taxpayer record for the municipal registration typed
''' at login, shows it for editing and saves it back through Contribuinte.Alterar. On load it fills
''' the state list and the activity list first, then the record, so that the stored state and
''' activity can be matched. Only the user "Admin" gets the edit group, Button1 and menu buttons
''' enabled, and SalvarCampos checks the user again. The activity code box and the activity combo
''' keep each other in step through their events. Losing activation clears the fields, restores the
''' main menu and closes the form.
''' </summary>
Public Class frmCadEmpresa
    ''' <summary>
    ''' Menu helper used by Load and Fechar, which pass the same five flags to HabilitarBotoes each
    ''' time.
    ''' </summary>
    Private MenuCadEmpresa As New HabilitaMenu
    ''' <summary>
    ''' Any loss of activation, such as switching to another MDI child, ends in Fechar and closes
    ''' the form.
    ''' </summary>
    Private Sub frmCadEmpresa_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Fechar()
    End Sub
    Private Sub Fechar()
        ' Fields are cleared before the main menu returns, and all five menu buttons are switched
        ' off.
        CancelarCampos()
        MenuCadEmpresa.MostraMenuPrincipal()
        MenuCadEmpresa.HabilitarBotoes(False, False, False, False, False)
        ' Under Mono a closing child raises Deactivate again: Fechar runs once, and closes only a form not already closing.
        RemoveHandler Deactivate, AddressOf frmCadEmpresa_Deactivate
        If Visible Then Me.Close()
    End Sub
    Private Sub frmCadEmpresa_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Order matters: BuscarContribuinte sets cmbEstado.Text and
        ' cmbDescAtividade.SelectedValue, which only match once these lists are filled.
        CarregaCombos()
        CarregaAtividade()
        BuscarContribuinte()
        ' Non-admins get a read-only view: the group box, Button1 and all five menu buttons are
        ' disabled. Admin gets the first and fifth buttons.
        If MdiPrincipal.UsuarioAtivo <> "Admin" Then
            GroupBox1.Enabled = False
            MenuCadEmpresa.HabilitarBotoes(False, False, False, False, False)
            Button1.Enabled = False
        Else
            MenuCadEmpresa.HabilitarBotoes(True, False, False, False, True)
        End If
    End Sub
    Private Sub CarregaCombos()

        Dim A As ComboBox

        A = cmbEstado
        ' The "-" entry at index 0 is the default, and CancelarCampos returns the combo to it.
        A.Items.Add("-")
        A.Items.Add("AC")
        A.Items.Add("AL")
        A.Items.Add("AM")
        A.Items.Add("AP")
        A.Items.Add("BA")
        A.Items.Add("CE")
        A.Items.Add("DF")
        A.Items.Add("ES")
        A.Items.Add("GO")
        A.Items.Add("MA")
        A.Items.Add("MG")
        A.Items.Add("MS")
        A.Items.Add("MT")
        A.Items.Add("PA")
        A.Items.Add("PB")
        A.Items.Add("PE")
        A.Items.Add("PI")
        A.Items.Add("PR")
        A.Items.Add("RJ")
        A.Items.Add("RN")
        A.Items.Add("RO")
        A.Items.Add("RR")
        A.Items.Add("RS")
        A.Items.Add("SC")
        A.Items.Add("SE")
        A.Items.Add("SP")
        A.Items.Add("TO")
        A.SelectedIndex = 0
        A = Nothing

    End Sub
    Public Sub BuscarContribuinte()
        Dim objContribuinte As New Contribuinte
        Dim tabela As DataTable

        ' The key comes from the login form's text box, so the form always shows the company the
        ' user logged in for.
        txtInscricao.Text = FrmLogin.TxtInsMun.Text
        tabela = objContribuinte.Buscar(txtInscricao.Text)

        ' Columns are read by position from 1 to 11, plus the named columns CodAtiPrc and Imagem.
        If tabela.Rows.Count > 0 Then
            txtIncEstadual.Text = tabela.Rows(0)(1).ToString
            txtRazaoSocial.Text = tabela.Rows(0)(2).ToString
            MskDocumento.Text = tabela.Rows(0)(4).ToString
            txtCidade.Text = tabela.Rows(0)(5).ToString
            cmbEstado.Text = tabela.Rows(0)(6).ToString
            txtEndereco.Text = tabela.Rows(0)(7).ToString
            txtBairro.Text = tabela.Rows(0)(8).ToString
            ' Pads the stored number to eight digits, e.g. 1234567 becomes "01234567", which fits
            ' the eight-character CEP check in SalvarCampos.
            mskCep.Text = Format(tabela.Rows(0)(9), "00000000")
            txtEmail.Text = tabela.Rows(0)(10).ToString
            Txt_CodAti.Text = tabela.Rows(0)("CodAtiPrc").ToString
            ' Setting SelectedValue raises SelectedIndexChanged, which rewrites Txt_CodAti through
            ' FormataAtividade.
            cmbDescAtividade.SelectedValue = tabela.Rows(0)("CodAtiPrc")
            ' Column 11 goes into both password boxes, so saving without touching them passes the
            ' confirmation check.
            txtSenha.Text = tabela.Rows(0)(11).ToString
            txtConfSenha.Text = tabela.Rows(0)(11).ToString
            ' Either the logo picture or the include-logo button is shown, never both. Both open
            ' the same logo dialog.
            If Not (IsDBNull(tabela.Rows(0)("Imagem"))) Then
                btnIncluirLogo.Visible = False
                pcbLogomarca.Visible = True
                Dim converter As New ImageConverter()
                pcbLogomarca.Image = converter.ConvertFrom(tabela.Rows(0)("Imagem"))
            Else
                btnIncluirLogo.Visible = True
                pcbLogomarca.Visible = False
            End If


        Else
            btnIncluirLogo.Visible = True
            pcbLogomarca.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' The password boxes and the logo are left as they are. Setting the activity index to -1 also
    ''' empties Txt_CodAti through its handler.
    ''' </summary>
    Public Sub CancelarCampos()
        txtInscricao.Text = ""
        MskDocumento.Text = ""
        txtIncEstadual.Text = ""
        txtRazaoSocial.Text = ""
        txtCidade.Text = ""
        cmbEstado.SelectedIndex = 0
        txtEndereco.Text = ""
        txtBairro.Text = ""
        mskCep.Text = ""
        txtEmail.Text = ""
        Txt_CodAti.Text = ""
        cmbDescAtividade.SelectedIndex = -1
    End Sub
    Public Sub SalvarCampos()

        ' Both Salvar and Button1 call this, so the permission check runs whichever one is used.
        If MdiPrincipal.UsuarioAtivo <> "Admin" Then

            MsgBox("Você não tem acesso a este procedimento!", MsgBoxStyle.Information, "RPS Eletrônico")
            Exit Sub

        End If
        Dim objContribuinte As New Contribuinte
        Dim codAti As String

        ' The checks run in field order. The first failure shows a message, focuses that field and
        ' returns without saving.
        If txtInscricao.Text = "" Then

            MsgBox("Inscrição deve ser informada!", MsgBoxStyle.Information, "RPS Eletrônico")
            txtInscricao.Focus()
            Exit Sub

        End If
        If txtIncEstadual.Text = "" Then

            MsgBox("Inscrição Estadual deve ser informada!", MsgBoxStyle.Information, "RPS Eletrônico")
            txtIncEstadual.Focus()
            Exit Sub

        End If
        If txtRazaoSocial.Text = "" Then

            MsgBox("Razão Social deve ser informada!", MsgBoxStyle.Information, "RPS Eletrônico")
            txtRazaoSocial.Focus()
            Exit Sub

        End If
        If MskDocumento.Text = "" Then

            MsgBox("Documento deve ser informado!", MsgBoxStyle.Information, "RPS Eletrônico")
            MskDocumento.Focus()
            Exit Sub

        End If

        If txtCidade.Text = "" Then

            MsgBox("Cidade deve ser informada!", MsgBoxStyle.Information, "RPS Eletrônico")
            txtCidade.Focus()
            Exit Sub

        End If

        If cmbEstado.Text = "" Then

            MsgBox("Estado deve ser informado!", MsgBoxStyle.Information, "RPS Eletrônico")
            cmbEstado.Focus()
            Exit Sub

        End If
        If txtEndereco.Text = "" Then

            MsgBox("Endereço deve ser informado!", MsgBoxStyle.Information, "RPS Eletrônico")
            txtEndereco.Focus()
            Exit Sub

        End If
        If txtBairro.Text = "" Then

            MsgBox("Bairro deve ser informado!", MsgBoxStyle.Information, "RPS Eletrônico")
            txtBairro.Focus()
            Exit Sub

        End If
        ' The CEP must be exactly eight characters after trimming: "01234567" passes and "1234"
        ' fails.
        If Len(mskCep.Text.Trim) <> 8 Then

            MsgBox("CEP deve ser informado!", MsgBoxStyle.Information, "RPS Eletrônico")
            mskCep.Focus()
            Exit Sub

        End If
        ' E-mail is optional and is validated only when it is not blank.
        If Not txtEmail.Text.Trim = String.Empty AndAlso Not ClsApoio.ConsisteEmail(txtEmail.Text.Trim) Then
            MsgBox("Informe um E-mail válido.", MsgBoxStyle.Information, "RPS Eletrônico")
            txtEmail.Focus()
            Exit Sub
        End If
        ' On a mismatch only the confirmation box is cleared, and the password is kept.
        If txtSenha.Text <> txtConfSenha.Text Then
            MsgBox("Confirmação de senha inválida!", MsgBoxStyle.Information, "RPS Eletrônico")
            txtConfSenha.Text = ""
            txtConfSenha.Focus()
            Exit Sub
        End If
        codAti = ClsApoio.FormataSomenteNumerosDeZero_a_Nove(Txt_CodAti.Text)
        ' Updates the record keyed by the inscription. No success message is shown here.
        objContribuinte.Alterar(txtInscricao.Text, _
        txtIncEstadual.Text, _
        txtRazaoSocial.Text, _
        MskDocumento.Text, _
        txtCidade.Text, _
        cmbEstado.Text, _
        txtEndereco.Text, _
        txtBairro.Text, _
        mskCep.Text, _
        txtEmail.Text, _
        txtSenha.Text, _
        IIf(IsNumeric(codAti), codAti, Nothing)) ' Se o codAti for numérico passa o valor dele, caso contrário passa null

    End Sub
    Private Sub Salvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Salvar.Click
        SalvarCampos()
    End Sub
    Private Sub Limpar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        CancelarCampos()
    End Sub
    Private Sub Sair_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sair.Click
        Me.Close()
    End Sub
    Private Sub CarregaAtividade()

        Dim tabela As DataTable
        Dim objRps As New RPS

        tabela = objRps.CarregaAti()

        ' ValueMember and DisplayMember are set before DataSource, so the binding uses CodAti and
        ' DesAti from the start.
        With cmbDescAtividade
            .ValueMember = "CodAti"
            .DisplayMember = "DesAti"
            .DataSource = tabela
        End With
    End Sub
    Private Sub cmbDescAtividade_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDescAtividade.SelectedIndexChanged
        ' An index of -1 means nothing is selected, as after CancelarCampos or an unmatched code.
        If cmbDescAtividade.SelectedIndex > -1 Then
            Txt_CodAti.Text = ClsApoio.FormataAtividade(CInt(cmbDescAtividade.SelectedValue))
        Else
            Txt_CodAti.Text = ""
        End If

    End Sub
    Private Sub Txt_CodAti_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_CodAti.Validated
        Dim codAti As String
        Dim cod As Integer
        Dim tabela As DataTable
        Dim objRps As New RPS

        ' A result that is not numeric, such as an empty one, drops the selection.
        codAti = ClsApoio.FormataSomenteNumerosDeZero_a_Nove(Txt_CodAti.Text)
        If Not IsNumeric(codAti) Then
            cmbDescAtividade.SelectedIndex = -1
            Exit Sub
        End If
        ' The integer conversion drops leading zeros: a result of "0107" becomes 107 and is looked
        ' up as "107".
        cod = CInt(codAti)
        tabela = objRps.BuscarAti(CStr(cod), "")

        If tabela.Rows.Count > 0 Then
            ' Selecting the match raises SelectedIndexChanged, which rewrites the typed code in
            ' FormataAtividade's format.
            cmbDescAtividade.SelectedValue = tabela.Rows(0)("CodAti")
        Else
            ' When an entry was selected, clearing it also empties Txt_CodAti through the combo
            ' handler.
            cmbDescAtividade.SelectedIndex = -1
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SalvarCampos()
    End Sub

    Private Sub pcbLogomarca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pcbLogomarca.Click
        ' Opens the logo dialog modally. The picture on this form is not reloaded afterwards.
        frmCadLogoEmpresa.ShowDialog()
    End Sub

    Private Sub btnIncluirLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIncluirLogo.Click
        frmCadLogoEmpresa.ShowDialog()
    End Sub
End Class
