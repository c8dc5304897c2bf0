Imports FirebirdSql.Data.FirebirdClient

Public Class FrmCadLogin
    Dim cn As New FbConnection

    ''' <summary>
    ''' Checks the required fields in screen order and stops at the first empty or invalid one,
    ''' focusing it so the user can correct it; only when every check passes is the record saved and
    ''' the login form restored.
    ''' </summary>
    Private Sub CmdSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSalvar.Click
        Dim objCont As New Contribuinte
        Dim strCodCadBic, strCnpj, strCodAtiPrc As String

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

        If txtCidade.Text = "" Then
            MsgBox("Cidade deve ser informada!", MsgBoxStyle.Information, "RPS Eletrônico")
            txtCidade.Focus()
            Exit Sub
        End If

        ' Index 0 is the "-" placeholder added by CarregaCombos, so anything below 1 means no
        ' state has been picked.
        If cmbEstado.SelectedIndex < 1 Then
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

        ' The length is taken after trimming, so a partly filled mask fails this check.
        If Len(mskCep.Text.Trim) <> 8 Then
            MsgBox("CEP deve ser informado com 8 números!", MsgBoxStyle.Information, "RPS Eletrônico")
            mskCep.Focus()
            Exit Sub
        End If

        If TxtSenha.Text = "" Then
            MsgBox("Senha deve ser informada!", MsgBoxStyle.Information, "RPS Eletrônico")
            TxtSenha.Focus()
            Exit Sub
        End If

        If TxtConfSenha.Text = "" Then
            MsgBox("Favor confirmar senha!", MsgBoxStyle.Information, "RPS Eletrônico")
            TxtConfSenha.Focus()
            Exit Sub
        End If

        ' On a mismatch both boxes are emptied, so the user must type the password twice again.
        If TxtSenha.Text <> TxtConfSenha.Text Then
            MsgBox("Senha diverge da confirmação!", MsgBoxStyle.Information, "RPS Eletrônico")
            TxtSenha.Text = ""
            TxtConfSenha.Text = ""
            Exit Sub
        End If

        ' Only digits are kept from the activity code; if nothing numeric remains, Nothing is
        ' passed to Alterar instead of the string.
        strCodAtiPrc = FormataSomenteNumerosDeZero_a_Nove(Txt_CodAti.Text)
        ' The CNPJ and registration code are read from the login form here, before HabilitaCampos
        ' clears those same fields on the login form.
        strCnpj = FrmLogin.MskCnpj.Text
        strCodCadBic = FrmLogin.TxtCodCadBic.Text

        objCont.Alterar(strCodCadBic, txtIncEstadual.Text, txtRazaoSocial.Text, strCnpj, txtCidade.Text, cmbEstado.Text, txtEndereco.Text, txtBairro.Text, mskCep.Text, txtEmail.Text, TxtSenha.Text, IIf(IsNumeric(strCodAtiPrc), strCodAtiPrc, Nothing))
        ' The order matters: save first, then reset the login form's fields, then rebuild its
        ' company list, and only then re-enable it and close.
        HabilitaCampos()

        CarregarLista()

        FrmLogin.LstWEmpresas.Visible = True
        FrmLogin.Enabled = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' Runs on both exit paths, saving and leaving, so the login form's search fields are always
    ''' left blank once this form is gone.
    ''' </summary>
    Private Sub FrmCadLogin_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        LimpaCampos()
    End Sub


    Private Sub FrmCadLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CarregaCombos()
        ' The activity list must be bound before BuscarContribuinte runs, so that its
        ' SelectedValue can find a matching item.
        CarregaAtividade()
        BuscarContribuinte()
        ' The login form stays disabled while this form is open; CmdSalvar and CmdSair are the two
        ' places that enable it again.
        FrmLogin.Enabled = False
    End Sub

    Private Sub CmdSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSair.Click
        FrmLogin.Enabled = True
        FrmLogin.LstWEmpresas.Visible = True
        FrmLogin.LblDoc.Visible = True
        FrmLogin.LblIns.Visible = True
        FrmLogin.LblRaz.Visible = True
        Me.Close()
    End Sub
    Private Sub CarregaCombos()
        With cmbEstado
            .Items.Add("-")
            .Items.Add("AC")
            .Items.Add("AL")
            .Items.Add("AM")
            .Items.Add("AP")
            .Items.Add("BA")
            .Items.Add("CE")
            .Items.Add("DF")
            .Items.Add("ES")
            .Items.Add("GO")
            .Items.Add("MA")
            .Items.Add("MG")
            .Items.Add("MS")
            .Items.Add("MT")
            .Items.Add("PA")
            .Items.Add("PB")
            .Items.Add("PE")
            .Items.Add("PI")
            .Items.Add("PR")
            .Items.Add("RJ")
            .Items.Add("RN")
            .Items.Add("RO")
            .Items.Add("RR")
            .Items.Add("RS")
            .Items.Add("SC")
            .Items.Add("SE")
            .Items.Add("SP")
            .Items.Add("TO")
            .SelectedIndex = 0
        End With
    End Sub

    ''' <summary>
    ''' Rebuilds the login form's company list from Contribuinte.CarregarLista, one line per row:
    ''' the code from column 0 in a punctuated layout, column 1 padded to 15 characters, and the
    ''' name from column 2.
    ''' </summary>
    Private Sub CarregarLista()
        Dim objLogin As New Contribuinte
        Dim dtLista As DataTable
        Dim i As Integer
        Dim strTamString As String
        Dim StrNome As String
        Dim strCodCadBic As String

        dtLista = objLogin.CarregarLista


        ' With no rows, the login password box is disabled and the existing list is left as it is.
        If dtLista.Rows.Count = 0 Then
            FrmLogin.TxtSenha.Enabled = False
            Exit Sub
        Else
            FrmLogin.LstWEmpresas.Clear()
            TxtSenha.Enabled = True
        End If

        ' The login document field is set to the first row's code.
        FrmLogin.MskDocumento.Text = dtLista.Rows(0)(0).ToString

        For i = 0 To dtLista.Rows.Count - 1

            strCodCadBic = dtLista.Rows(i)(0).ToString
            strTamString = ReplicarC(dtLista.Rows(i)(1).ToString, 15)
            StrNome = dtLista.Rows(i)(2).ToString

            ' The 14-character code is cut into 2-3-3-4-2 pieces, so "12345678000199" becomes
            ' "12.345.678/0001-99".
            FrmLogin.LstWEmpresas.Items.Add(Mid(strCodCadBic, 1, 2) & "." & _
                                  Mid(strCodCadBic, 3, 3) & "." & Mid(strCodCadBic, 6, 3) & "/" & Mid(strCodCadBic, 9, 4) & "-" & _
                                 Mid(strCodCadBic, 13, 2) & "  " & strTamString & "  " & StrNome)
        Next

    End Sub

    ''' <summary>
    ''' Fills the form from the first row returned for the login form's registration code, reading
    ''' mostly by column position; if nothing is found, the fields stay empty.
    ''' </summary>
    Private Sub BuscarContribuinte()
        Dim objCont As New Contribuinte
        Dim dtCont As DataTable

        dtCont = objCont.Buscar(FrmLogin.TxtCodCadBic.Text)

        If dtCont.Rows.Count > 0 Then
            txtIncEstadual.Text = dtCont.Rows(0)(1).ToString
            txtRazaoSocial.Text = dtCont.Rows(0)(2).ToString
            txtCidade.Text = dtCont.Rows(0)(5).ToString
            cmbEstado.Text = dtCont.Rows(0)(6).ToString
            txtEndereco.Text = dtCont.Rows(0)(7).ToString
            txtBairro.Text = dtCont.Rows(0)(8).ToString
            ' Zero-pads the stored CEP to 8 digits, e.g. 1310100 becomes "01310100", so it passes
            ' the 8-character check on save.
            mskCep.Text = Format(dtCont.Rows(0)(9), "00000000")
            txtEmail.Text = dtCont.Rows(0)(10).ToString
            Txt_CodAti.Text = If(IsDBNull(dtCont.Rows(0)("CodAtiPrc")), "", FormataAtividade(dtCont.Rows(0)("CodAtiPrc")))
            ' Setting SelectedValue fires SelectedIndexChanged, which rewrites Txt_CodAti from the
            ' combo's value.
            cmbDescAtividade.SelectedValue = dtCont.Rows(0)("CodAtiPrc")
            ' The stored password goes into both boxes, so the confirmation check passes unless
            ' the user edits one of them.
            TxtSenha.Text = dtCont.Rows(0)(11).ToString
            TxtConfSenha.Text = dtCont.Rows(0)(11).ToString

        End If
    End Sub

    Private Sub LimpaCampos()
        FrmLogin.TxtCodCadBic.Text = ""
        FrmLogin.MskCnpj.Text = ""
        FrmLogin.TxtCmp1.Text = ""
        FrmLogin.TxtCmp2.Text = ""
        FrmLogin.TxtCmp3.Text = ""
    End Sub

    Private Sub HabilitaCampos()
        FrmLogin.LblDoc.Visible = True
        FrmLogin.LblIns.Visible = True
        FrmLogin.LblRaz.Visible = True
        FrmLogin.TxtSenha.Enabled = True

        FrmLogin.TxtCodCadBic.Text = ""
        FrmLogin.MskCnpj.Text = ""
        FrmLogin.TxtCmp1.Text = ""
        FrmLogin.TxtCmp2.Text = ""
        FrmLogin.TxtCmp3.Text = ""
    End Sub

    ''' <summary>
    ''' Pads with spaces or truncates to exactly NumR characters: ("ABC", 15) gives "ABC" followed
    ''' by 12 spaces, and a 20-character string keeps its first 15. The inner Mid caps the length at
    ''' NumR, so Space never gets a negative count.
    ''' </summary>
    Private Function ReplicarC(ByVal StringR As String, ByVal NumR As Integer) As String
        ReplicarC = Mid(StringR & Space(NumR - Len(Mid(StringR, 1, NumR))), 1, NumR)
    End Function

    Private Sub CarregaAtividade()
        Dim dtCAtividade As DataTable
        Dim objRps As New RPS
        dtCAtividade = objRps.CarregaAti

        ' ValueMember and DisplayMember are set before DataSource, so the binding picks up both
        ' columns when the data is attached.
        With cmbDescAtividade
            .ValueMember = "CodAti"
            .DisplayMember = "DesAti"
            .DataSource = dtCAtividade
        End With
    End Sub

    ''' <summary>
    ''' Keeps the code box in step with the chosen description; clearing the selection also clears
    ''' the code.
    ''' </summary>
    Private Sub cmbDescAtividade_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDescAtividade.SelectedIndexChanged
        If cmbDescAtividade.SelectedIndex > -1 Then
            Txt_CodAti.Text = FormataAtividade(cmbDescAtividade.SelectedValue)
        Else
            Txt_CodAti.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Looks up the typed code, keeping only its digits; an empty or non-numeric entry gives Val 0.
    ''' A match selects that activity in the combo, which in turn rewrites the code box in formatted
    ''' form.
    ''' </summary>
    Private Sub Txt_CodAti_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_CodAti.Validated
        Dim objRps As New RPS
        Dim intTmp As Integer
        Dim dtCAtividade As DataTable

        intTmp = Val(FormataSomenteNumerosDeZero_a_Nove(Txt_CodAti.Text))
        dtCAtividade = objRps.BuscarAti(intTmp, "")
        If dtCAtividade.Rows.Count > 0 Then
            cmbDescAtividade.SelectedValue = dtCAtividade.Rows(0)("CodAti")
        Else
            ' When no activity matches, the selection is cleared, and the SelectedIndexChanged
            ' handler then empties the code box.
            cmbDescAtividade.SelectedIndex = -1
        End If
    End Sub
End Class
