''' <summary>
''' Edits five rate fields and a taxation mode for the record keyed by MdiPrincipal.CodCadBic. On
''' load it binds the mode list first, then fills the controls from Configuracao.Buscar. Leaving a
''' field tidies its text, and saving checks the fields before passing them to
''' Configuracao.Atualizar and closing. Deactivation closes the form through Fechar, which also
''' restores the main menu, so unsaved edits are dropped.
''' </summary>
Public Class FrmConfiguracao

    Private MenuConfiguracao As New HabilitaMenu
    Dim vbFlag As Boolean = False
    ''' <summary>
    ''' Used only by the LostFocus handlers to filter the typed rate text.
    ''' </summary>
    Private RPS As New RPS

    Private Sub FrmConfiguracao_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Fechar()
    End Sub

    ''' <summary>
    ''' Restores the main menu and turns off all five menu buttons before closing, so the shared
    ''' menu state is reset however the form is left.
    ''' </summary>
    Private Sub Fechar()
        MenuConfiguracao.MostraMenuPrincipal()
        MenuConfiguracao.HabilitarBotoes(False, False, False, False, False)
        ' Under Mono a closing child raises Deactivate again: Fechar runs once, and closes only a form not already closing.
        RemoveHandler Deactivate, AddressOf FrmConfiguracao_Deactivate
        If Visible Then Me.Close()
    End Sub

    ''' <summary>
    ''' The codes are not contiguous (0, 3, 4, 7, 8, 9, 11, 12), so a mode must be selected by
    ''' value, never by index. Columns created without a type hold strings, so the codes are stored
    ''' as "0", "3" and so on.
    ''' </summary>
    Private Sub MontarComboFormaTributacao()
        Dim tb As New DataTable("TbFormaTributacao")
        Dim Column As DataColumn

        Column = New DataColumn("Codigo")
        tb.Columns.Add(Column)

        Column = New DataColumn("Descricao")
        tb.Columns.Add(Column)

        Dim Row As DataRow
        Row = tb.NewRow
        Row("Codigo") = 0
        Row("Descricao") = "Normal"
        tb.Rows.Add(Row)
        Row = tb.NewRow
        Row("Codigo") = 3
        Row("Descricao") = "Isento"
        tb.Rows.Add(Row)
        Row = tb.NewRow
        Row("Codigo") = 4
        Row("Descricao") = "Imune"
        tb.Rows.Add(Row)
        Row = tb.NewRow
        Row("Codigo") = 7
        Row("Descricao") = "Não Incidência"
        tb.Rows.Add(Row)
        Row = tb.NewRow
        Row("Codigo") = 8
        Row("Descricao") = "Estimado"
        tb.Rows.Add(Row)
        Row = tb.NewRow
        Row("Codigo") = 9
        Row("Descricao") = "Autônomo Fixo"
        tb.Rows.Add(Row)
        Row = tb.NewRow
        Row("Codigo") = 11
        Row("Descricao") = "Simples Nacional"
        tb.Rows.Add(Row)
        Row = tb.NewRow
        Row("Codigo") = 12
        Row("Descricao") = "M.E.I."
        tb.Rows.Add(Row)

        With cmbFrmTbc
            .DataSource = tb
            .DisplayMember = "Descricao"
            .ValueMember = "Codigo"
            ' Defaults to "Normal" (code 0), which stays selected when no saved record exists.
            .SelectedIndex = 0
        End With
    End Sub

    Private Sub FrmConfiguracao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        MontarComboFormaTributacao()
        ' Must run after the combo is bound, because BuscarDados selects the saved mode by value.
        BuscarDados()
    End Sub

    Public Sub CancelarCampos()

    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CancelarCampos()
    End Sub

    ''' <summary>
    ''' The button and the Salvar menu item both save through SalvarCampos.
    ''' </summary>
    Private Sub BtnSalvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSalvar.Click
        SalvarCampos()
    End Sub

    Private Sub Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Salvar.Click
        SalvarCampos()
    End Sub

    Private Sub Limpar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Limpar.Click
        CancelarCampos()
    End Sub

    Private Sub Sair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sair.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs the text through the RPS filter, then reformats it to four decimals if it is numeric,
    ''' using the current culture. With a comma decimal culture, "1,5" becomes "1,5000". Empty or
    ''' still non-numeric text is left for SalvarCampos to reject.
    ''' </summary>
    Private Sub txtAlqPIS_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAlqPIS.LostFocus
        txtAlqPIS.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtAlqPIS.Text)
        If IsNumeric(txtAlqPIS.Text) Then
            txtAlqPIS.Text = Format(CDec(txtAlqPIS.Text), "#0.0000")
        End If
    End Sub

    Private Sub txtAlqCOFINS_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAlqCOFINS.LostFocus
        txtAlqCOFINS.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtAlqCOFINS.Text)
        If IsNumeric(txtAlqCOFINS.Text) Then
            txtAlqCOFINS.Text = Format(CDec(txtAlqCOFINS.Text), "#0.0000")
        End If
    End Sub

    Private Sub txtAlqIR_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAlqIR.LostFocus
        txtAlqIR.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtAlqIR.Text)
        If IsNumeric(txtAlqIR.Text) Then
            txtAlqIR.Text = Format(CDec(txtAlqIR.Text), "#0.0000")
        End If
    End Sub

    Private Sub txtAlqCSLL_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAlqCSLL.LostFocus
        txtAlqCSLL.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtAlqCSLL.Text)
        If IsNumeric(txtAlqCSLL.Text) Then
            txtAlqCSLL.Text = Format(CDec(txtAlqCSLL.Text), "#0.0000")
        End If
    End Sub

    Private Sub txtAlqINSS_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAlqINSS.LostFocus
        txtAlqINSS.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtAlqINSS.Text)
        If IsNumeric(txtAlqINSS.Text) Then
            txtAlqINSS.Text = Format(CDec(txtAlqINSS.Text), "#0.0000")
        End If
    End Sub

    ''' <summary>
    ''' Only the first returned row is read. With no row, the fields stay blank and the mode stays
    ''' at "Normal".
    ''' </summary>
    Private Sub BuscarDados()

        Dim objConfiguracao As New Configuracao

        Dim dt As DataTable = objConfiguracao.Buscar(MdiPrincipal.CodCadBic)

        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        txtAlqPIS.Text = Format(CDec(dt.Rows(0)("AlqPIS").ToString), "#0.0000")
        txtAlqCOFINS.Text = Format(CDec(dt.Rows(0)("AlqCOFINS").ToString), "#0.0000")
        txtAlqIR.Text = Format(CDec(dt.Rows(0)("AlqIR").ToString), "#0.0000")
        txtAlqCSLL.Text = Format(CDec(dt.Rows(0)("AlqCSLL").ToString), "#0.0000")
        txtAlqINSS.Text = Format(CDec(dt.Rows(0)("AlqINSS").ToString), "#0.0000")

        ' Passes the code as a string so it matches the string Codigo column of the bound table.
        cmbFrmTbc.SelectedValue = dt.Rows(0)("FrmTbc").ToString

    End Sub

    ''' <summary>
    ''' Only the INSS value is range-checked, and a blank counts as 0. For example, "150" fails and
    ''' "100" passes.
    ''' </summary>
    Private Function ConsistirDados() As Boolean

        If CDbl(CDec(IIf(txtAlqINSS.Text = "", 0, txtAlqINSS.Text))) > 100 Then
            MsgBox("Alíquota não deve exceder 100%.", MsgBoxStyle.Information, "RPS Eletrônico")
            Return False
        Else
            Return True
        End If
    End Function

    Public Sub SalvarCampos()

        Dim objConfiguracao As New Configuracao

        ' Blank fields are allowed and are saved as 0. The first non-numeric field gets focus, and
        ' the save stops there.
        For Each txt As TextBox In New TextBox() {txtAlqPIS, txtAlqCOFINS, txtAlqIR, txtAlqCSLL, txtAlqINSS}
            If txt.Text <> "" AndAlso Not IsNumeric(txt.Text) Then
                MsgBox("Alíquota inválida.", MsgBoxStyle.Information, "RPS Eletrônico")
                txt.Focus()
                Exit Sub
            End If
        Next

        ' Runs after the numeric check, so the CDec calls here and below never see non-numeric
        ' text.
        If ConsistirDados() = False Then Exit Sub

        ' A blank becomes 0. PIS is passed as a Double and the other rates as Decimal, and the
        ' mode's string value is turned into an integer code.
        objConfiguracao.Atualizar(MdiPrincipal.CodCadBic, _
                                  CDbl(CDec(IIf(txtAlqPIS.Text = "", 0, txtAlqPIS.Text))), _
                                  CDec(IIf(txtAlqCOFINS.Text = "", 0, txtAlqCOFINS.Text)), _
                                  CDec(IIf(txtAlqIR.Text = "", 0, txtAlqIR.Text)), _
                                  CDec(IIf(txtAlqCSLL.Text = "", 0, txtAlqCSLL.Text)), _
                                  CDec(IIf(txtAlqINSS.Text = "", 0, txtAlqINSS.Text)), _
                                  CInt(cmbFrmTbc.SelectedValue))
        ' Reached only after both checks pass, so a rejected save leaves the form open with its
        ' edits.
        Me.Close()
    End Sub


End Class
