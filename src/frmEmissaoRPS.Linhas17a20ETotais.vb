Imports System
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports FirebirdSql

Partial Public Class frmEmissaoRPS
    Inherits System.Windows.Forms.Form


    Private Sub txtQde17_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQde17.LostFocus
        Me.txtQde17.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtQde17.Text)
        If IsNumeric(Me.txtQde17.Text) = True Then Me.txtQde17.Text = Format(CType(Me.txtQde17.Text, Decimal), "#0.00")
        ' The total is rebuilt from whichever pair of fields is now numeric. For example, quantity
        ' 1,50 and unit 10,00 give "15,00". If either field is blank or not numeric, the total is
        ' cleared so an old product does not stay visible.
        If IsNumeric(Me.txtValorUnit17.Text) And IsNumeric(Me.txtQde17.Text) Then Me.txtValorTot17.Text = Format(CType(Me.txtValorUnit17.Text, Decimal) * CType(Me.txtQde17.Text, Decimal), "#0.00") Else Me.txtValorTot17.Text = ""
        ' Called even when the line total was just cleared, so the form's totals drop that line.
        EfetuaCalculos()
    End Sub

    ''' <summary>
    ''' Mirrors txtQde17_LostFocus for the unit value. Both fields recompute the same total, so the
    ''' line works whichever field the user fills first.
    ''' </summary>
    Private Sub txtValorUnit17_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValorUnit17.LostFocus
        Me.txtValorUnit17.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtValorUnit17.Text)
        If IsNumeric(Me.txtValorUnit17.Text) = True Then Me.txtValorUnit17.Text = Format(CType(Me.txtValorUnit17.Text, Decimal), "#0.00")
        If IsNumeric(Me.txtValorUnit17.Text) And IsNumeric(Me.txtQde17.Text) Then Me.txtValorTot17.Text = Format(CType(Me.txtValorUnit17.Text, Decimal) * CType(Me.txtQde17.Text, Decimal), "#0.00") Else Me.txtValorTot17.Text = ""
        EfetuaCalculos()
    End Sub

    Private Sub txtQde18_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQde18.LostFocus
        Me.txtQde18.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtQde18.Text)
        If IsNumeric(Me.txtQde18.Text) = True Then Me.txtQde18.Text = Format(CType(Me.txtQde18.Text, Decimal), "#0.00")
        If IsNumeric(Me.txtValorUnit18.Text) And IsNumeric(Me.txtQde18.Text) Then Me.txtValorTot18.Text = Format(CType(Me.txtValorUnit18.Text, Decimal) * CType(Me.txtQde18.Text, Decimal), "#0.00") Else Me.txtValorTot18.Text = ""
        EfetuaCalculos()
    End Sub

    Private Sub txtValorUnit18_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValorUnit18.LostFocus
        Me.txtValorUnit18.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtValorUnit18.Text)
        If IsNumeric(Me.txtValorUnit18.Text) = True Then Me.txtValorUnit18.Text = Format(CType(Me.txtValorUnit18.Text, Decimal), "#0.00")
        If IsNumeric(Me.txtValorUnit18.Text) And IsNumeric(Me.txtQde18.Text) Then Me.txtValorTot18.Text = Format(CType(Me.txtValorUnit18.Text, Decimal) * CType(Me.txtQde18.Text, Decimal), "#0.00") Else Me.txtValorTot18.Text = ""
        EfetuaCalculos()
    End Sub

    Private Sub txtQde19_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQde19.LostFocus
        Me.txtQde19.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtQde19.Text)
        If IsNumeric(Me.txtQde19.Text) = True Then Me.txtQde19.Text = Format(CType(Me.txtQde19.Text, Decimal), "#0.00")
        If IsNumeric(Me.txtValorUnit19.Text) And IsNumeric(Me.txtQde19.Text) Then Me.txtValorTot19.Text = Format(CType(Me.txtValorUnit19.Text, Decimal) * CType(Me.txtQde19.Text, Decimal), "#0.00") Else Me.txtValorTot19.Text = ""
        EfetuaCalculos()
    End Sub

    Private Sub txtValorUnit19_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValorUnit19.LostFocus
        Me.txtValorUnit19.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtValorUnit19.Text)
        If IsNumeric(Me.txtValorUnit19.Text) = True Then Me.txtValorUnit19.Text = Format(CType(Me.txtValorUnit19.Text, Decimal), "#0.00")
        If IsNumeric(Me.txtValorUnit19.Text) And IsNumeric(Me.txtQde19.Text) Then Me.txtValorTot19.Text = Format(CType(Me.txtValorUnit19.Text, Decimal) * CType(Me.txtQde19.Text, Decimal), "#0.00") Else Me.txtValorTot19.Text = ""
        EfetuaCalculos()
    End Sub

    Private Sub txtQde20_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQde20.LostFocus
        Me.txtQde20.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtQde20.Text)
        If IsNumeric(Me.txtQde20.Text) = True Then Me.txtQde20.Text = Format(CType(Me.txtQde20.Text, Decimal), "#0.00")
        If IsNumeric(Me.txtValorUnit20.Text) And IsNumeric(Me.txtQde20.Text) Then Me.txtValorTot20.Text = Format(CType(Me.txtValorUnit20.Text, Decimal) * CType(Me.txtQde20.Text, Decimal), "#0.00") Else Me.txtValorTot20.Text = ""
        EfetuaCalculos()
    End Sub

    Private Sub txtValorUnit20_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValorUnit20.LostFocus
        Me.txtValorUnit20.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtValorUnit20.Text)
        If IsNumeric(Me.txtValorUnit20.Text) = True Then Me.txtValorUnit20.Text = Format(CType(Me.txtValorUnit20.Text, Decimal), "#0.00")
        If IsNumeric(Me.txtValorUnit20.Text) And IsNumeric(Me.txtQde20.Text) Then Me.txtValorTot20.Text = Format(CType(Me.txtValorUnit20.Text, Decimal) * CType(Me.txtQde20.Text, Decimal), "#0.00") Else Me.txtValorTot20.Text = ""
        EfetuaCalculos()
    End Sub

    ''' <summary>
    ''' Shared by CmbRetido and cmbTipRec. The branches are tested in order, so CmbRetido index 6
    ''' takes precedence over cmbTipRec index 2, and that in turn takes precedence over CmbRetido 2,
    ''' 3 or 7.
    ''' </summary>
    Private Sub CmbRetido_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbRetido.SelectedIndexChanged, cmbTipRec.SelectedIndexChanged
        If Me.CmbRetido.SelectedIndex = 6 Then
            ' DropDownList restricts the rate to the fixed list below, and selecting index 0
            ' starts it at "5,00".
            Me.CmbAliquota.DropDownStyle = ComboBoxStyle.DropDownList
            Me.CmbAliquota.Items.Clear()
            Me.CmbAliquota.Items.Add("5,00")
            Me.CmbAliquota.Items.Add("4,65")
            Me.CmbAliquota.Items.Add("4,61")
            Me.CmbAliquota.Items.Add("4,31")
            Me.CmbAliquota.Items.Add("4,26")
            Me.CmbAliquota.Items.Add("4,23")
            Me.CmbAliquota.Items.Add("3,87")
            Me.CmbAliquota.Items.Add("3,84")
            Me.CmbAliquota.Items.Add("3,50")
            Me.CmbAliquota.Items.Add("2,79")
            Me.CmbAliquota.Items.Add("2,00")
            Me.CmbAliquota.Enabled = True
            Me.CmbAliquota.SelectedIndex = 0
            Me.CmbAliquota.Focus()

        ElseIf Me.cmbTipRec.SelectedIndex = 2 Then
            ' For this receipt type the rate stays editable (Simple style) and is prefilled from
            ' the selected activity.
            Me.CmbAliquota.DropDownStyle = ComboBoxStyle.Simple
            Me.CmbAliquota.Items.Clear()
            Me.CmbAliquota.Enabled = True
            If Me.cmbDescAtividade.SelectedIndex > -1 Then
                Dim r As Data.DataRow
                ' Assumes cmbDescAtividade is bound to a DataTable with CodAti and AlqAti columns.
                Dim dt As Data.DataTable = Me.cmbDescAtividade.DataSource

                ' Finds the activity row whose CodAti equals the selected value and copies its
                ' AlqAti rate into the combo text.
                If Not IsNothing(dt.Select("CodAti=" & Me.cmbDescAtividade.SelectedValue)) Then
                    r = dt.Select("CodAti=" & Me.cmbDescAtividade.SelectedValue)(0)
                    Me.CmbAliquota.Text = r("AlqAti")
                End If
            End If
            Me.CmbAliquota.Focus()
        ElseIf (Me.CmbRetido.SelectedIndex = 2 Or Me.CmbRetido.SelectedIndex = 3 Or Me.CmbRetido.SelectedIndex = 7) Then
            Me.CmbAliquota.DropDownStyle = ComboBoxStyle.Simple
            Me.CmbAliquota.Items.Clear()
            Me.CmbAliquota.Text = "0,00"
            Me.CmbAliquota.Enabled = False
        Else
            ' In every other case the rate is locked. It shows the activity's AlqAti when an
            ' activity is selected, otherwise it stays blank (which CalculaValorISSQN treats as
            ' 0).
            Me.CmbAliquota.DropDownStyle = ComboBoxStyle.Simple
            Me.CmbAliquota.Items.Clear()
            Me.CmbAliquota.Enabled = False
            Me.CmbAliquota.Text = ""

            If Me.cmbDescAtividade.SelectedIndex > -1 Then
                Dim r As Data.DataRow
                Dim dt As Data.DataTable = Me.cmbDescAtividade.DataSource

                If Not IsNothing(dt.Select("CodAti=" & Me.cmbDescAtividade.SelectedValue)) Then
                    r = dt.Select("CodAti=" & Me.cmbDescAtividade.SelectedValue)(0)
                    Me.CmbAliquota.Text = r("AlqAti")
                End If
            End If
        End If

        ' ISSQN has to be computed first, because CalculaTotalRetencoes reads txtVlrIssqn when
        ' cmbTipRec index is 1.
        CalculaValorISSQN()
        CalculaTotalRetencoes()

        Me.txtVlrLqd.Text = SomarVlrLqd()

        ' The deduction field is unlocked only once a receipt type is chosen, while the percentage
        ' cap is checked on every change.
        If Me.cmbTipRec.SelectedIndex > -1 Then
            LiberaCampoDeducao()
        End If
        ValidarPorcentagemDeducao()
    End Sub

    ''' <summary>
    ''' ISSQN is base times rate divided by 100. For example, base 1.000,00 at rate 5,00 gives
    ''' 50,00. With cmbTipRec index 3 it is always 0,00, and a blank rate counts as 0.
    ''' </summary>
    Private Sub CalculaValorISSQN()
        If Me.cmbTipRec.SelectedIndex = 3 Then
            Me.txtVlrIssqn.Text = Format(0.0, "#0.00")
        Else
            Me.txtVlrIssqn.Text = Format((CType(FormatNumber(Me.txtBaseCalc.Text, 2), Double) * Convert.ToDouble(CDec(IIf(Me.CmbAliquota.Text = "", 0, Me.CmbAliquota.Text))) / 100), "#0.00")
        End If
    End Sub

    ''' <summary>
    ''' A non-numeric rate is reset to 0 and a numeric one is rounded to two decimals. The same
    ''' ISSQN, retention and net value chain as the combo handler then runs.
    ''' </summary>
    Private Sub CmbAliquota_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbAliquota.LostFocus
        If Not IsNumeric(Me.CmbAliquota.Text) Then
            Me.CmbAliquota.Text = 0
        Else
            Me.CmbAliquota.Text = FormatNumber(Me.CmbAliquota.Text, 2)
        End If
        CalculaValorISSQN()
        CalculaTotalRetencoes()
        Me.txtVlrLqd.Text = SomarVlrLqd()
    End Sub

    Private Sub Msk_Emissao_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Msk_Emissao.GotFocus
        ' Selects the whole date so typing replaces it instead of inserting into the mask.
        Me.Msk_Emissao.SelectAll()
    End Sub

    Private Sub txtDeducao_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDeducao.LostFocus
        ' A blank deduction is accepted and passed on to VerificarDeducao. Only non-blank,
        ' non-numeric text is rejected, reset to "0,00" and refocused.
        If (Not IsNumeric(Me.txtDeducao.Text)) And (Me.txtDeducao.Text.Trim <> "") Then
            MsgBox("Informe um valor de dedução válido!", MsgBoxStyle.Information, "Rps Eletrônico")
            Me.txtDeducao.Text = "0,00"
            Me.txtDeducao.Focus()
        Else
            VerificarDeducao()
        End If
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Fields are re-enabled before CancelarCampos resets them.
        HabilitaCampos()
        CancelarCampos()
    End Sub

    Private Sub txtVlrOtrRtn_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVlrOtrRtn.LostFocus

        Me.txtVlrOtrRtn.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtVlrOtrRtn.Text)
        If IsNumeric(Me.txtVlrOtrRtn.Text) Then Me.txtVlrOtrRtn.Text = Format(CType(Me.txtVlrOtrRtn.Text, Decimal), "#0.00")
        ' Text can still be non-numeric after cleaning, for example "1,2,3" or a lone ",". Such
        ' text is reset to "0,00", and the totals below are recomputed in either case.
        If Not IsNumeric(Me.txtVlrOtrRtn.Text) And Me.txtVlrOtrRtn.Text.Trim <> "" Then
            MsgBox("Informe um valor para Outra Retenção válido!", MsgBoxStyle.Information, "Rps Eletrônico")
            Me.txtVlrOtrRtn.Text = "0,00"
            Me.txtVlrOtrRtn.Focus()
        End If

        ' CalculaTotalRetencoes sums PIS, COFINS, INSS, IR, CSLL and, conditionally, ISSQN; it
        ' does not read txtVlrOtrRtn.
        CalculaTotalRetencoes()
        Me.txtVlrLqd.Text = SomarVlrLqd()
    End Sub

    Private Sub BtnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnImprimir.Click
        ' An enabled RPS number field selects the save path. Otherwise the existing record is
        ' updated, and FlgCan is cleared first so only AlterarMovRPS can set it to stop printing.
        If Me.Msk_NumRps.Enabled = True Then
            SalvarCampos()
        Else
            FlgCan = False
            AlterarMovRPS()
            If FlgCan = True Then
                Exit Sub
            End If
        End If
        ' Reached after either path unless AlterarMovRPS set FlgCan.
        ImprimirRel()
    End Sub

    ''' <summary>
    ''' Unlike the CSLL, COFINS, IR and PIS handlers, INSS recomputes the totals in both branches,
    ''' including right after an invalid entry is reset to "0,00".
    ''' </summary>
    Private Sub txtVlrINSS_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVlrINSS.LostFocus
        Me.txtVlrINSS.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtVlrINSS.Text)
        If IsNumeric(Me.txtVlrINSS.Text) Then Me.txtVlrINSS.Text = Format(CType(Me.txtVlrINSS.Text, Decimal), "#0.00")
        If (Not IsNumeric(Me.txtVlrINSS.Text)) And (Me.txtVlrINSS.Text.Trim <> "") Then
            MsgBox("Informe um INSS válido!", MsgBoxStyle.Information, "Rps Eletrônico")
            Me.txtVlrINSS.Text = "0,00"
            Me.txtVlrINSS.Focus()
        End If
        CalculaTotalRetencoes()
        Me.txtVlrLqd.Text = SomarVlrLqd()
    End Sub

    ''' <summary>
    ''' An invalid CSLL is reset to "0,00" but the totals are not refreshed here. They catch up on
    ''' the next recalculating event, such as TabPage3_Validating.
    ''' </summary>
    Private Sub txtVlrCSLL_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVlrCSLL.LostFocus
        Me.txtVlrCSLL.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtVlrCSLL.Text)
        If IsNumeric(Me.txtVlrCSLL.Text) Then Me.txtVlrCSLL.Text = Format(CType(Me.txtVlrCSLL.Text, Decimal), "#0.00")
        If (Not IsNumeric(Me.txtVlrCSLL.Text)) And (Me.txtVlrCSLL.Text.Trim <> "") Then
            MsgBox("Informe um CSLL válido!", MsgBoxStyle.Information, "Rps Eletrônico")
            Me.txtVlrCSLL.Text = "0,00"
            Me.txtVlrCSLL.Focus()
        Else
            CalculaTotalRetencoes()
            Me.txtVlrLqd.Text = SomarVlrLqd()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as CSLL: totals are refreshed only when the COFINS value is valid or blank.
    ''' </summary>
    Private Sub txtVlrCOFINS_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVlrCOFINS.LostFocus
        Me.txtVlrCOFINS.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtVlrCOFINS.Text)
        If IsNumeric(Me.txtVlrCOFINS.Text) Then Me.txtVlrCOFINS.Text = Format(CType(Me.txtVlrCOFINS.Text, Decimal), "#0.00")
        If (Not IsNumeric(Me.txtVlrCOFINS.Text)) And (Me.txtVlrCOFINS.Text.Trim <> "") Then
            MsgBox("Informe um COFINS válido!", MsgBoxStyle.Information, "Rps Eletrônico")
            Me.txtVlrCOFINS.Text = "0,00"
            Me.txtVlrCOFINS.Focus()
        Else
            CalculaTotalRetencoes()
            Me.txtVlrLqd.Text = SomarVlrLqd()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as CSLL: totals are refreshed only when the IR value is valid or blank.
    ''' </summary>
    Private Sub txtVlrIR_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVlrIR.LostFocus
        Me.txtVlrIR.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtVlrIR.Text)
        If IsNumeric(Me.txtVlrIR.Text) Then Me.txtVlrIR.Text = Format(CType(Me.txtVlrIR.Text, Decimal), "#0.00")
        If (Not IsNumeric(Me.txtVlrIR.Text)) And (Me.txtVlrIR.Text.Trim <> "") Then
            MsgBox("Informe um IR válido!", MsgBoxStyle.Information, "Rps Eletrônico")
            Me.txtVlrIR.Text = "0,00"
            Me.txtVlrIR.Focus()
        Else
            CalculaTotalRetencoes()
            Me.txtVlrLqd.Text = SomarVlrLqd()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as CSLL: totals are refreshed only when the PIS value is valid or blank.
    ''' </summary>
    Private Sub txtVlrPIS_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVlrPIS.LostFocus
        Me.txtVlrPIS.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtVlrPIS.Text)
        If IsNumeric(Me.txtVlrPIS.Text) Then Me.txtVlrPIS.Text = Format(CType(Me.txtVlrPIS.Text, Decimal), "#0.00")
        If (Not IsNumeric(Me.txtVlrPIS.Text)) And (Me.txtVlrPIS.Text.Trim <> "") Then
            MsgBox("Informe um PIS válido!", MsgBoxStyle.Information, "Rps Eletrônico")
            Me.txtVlrPIS.Text = "0,00"
            Me.txtVlrPIS.Focus()
        Else
            CalculaTotalRetencoes()
            Me.txtVlrLqd.Text = SomarVlrLqd()
        End If
    End Sub

    ''' <summary>
    ''' Recomputes retentions and net value when this tab validates, covering the handlers above
    ''' that skip recalculation after a reset.
    ''' </summary>
    Private Sub TabPage3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TabPage3.Validating
        CalculaTotalRetencoes()
        Me.txtVlrLqd.Text = SomarVlrLqd()
    End Sub

    ''' <summary>
    ''' Caps the deduction at a percentage of TxtTotServico chosen by activity code and receipt
    ''' type. For example, activity 702 with receipt type other than 2 and total 1.000,00 caps it at
    ''' 600,00, so a deduction of 700,00 is reset.
    ''' </summary>
    Private Sub ValidarPorcentagemDeducao()
        Dim deducao As Decimal
        ' Receipt type 2 with activity 702 or 705 allows 100%. Other codes fall through to 60, 50
        ' or 90, and any other code leaves deducao at 0, so any positive deduction exceeds the
        ' cap. CInt requires SelectedValue to be numeric.
        If IIf(Me.cmbTipRec.SelectedIndex < 0, 0, Me.cmbTipRec.SelectedIndex) = 2 AndAlso (CInt(Me.cmbDescAtividade.SelectedValue) = 702 Or CInt(Me.cmbDescAtividade.SelectedValue) = 705) Then
            deducao = 100
        ElseIf CInt(Me.cmbDescAtividade.SelectedValue) = 702 Then
            deducao = 60
        ElseIf CInt(Me.cmbDescAtividade.SelectedValue) = 705 Then
            deducao = 50
        ElseIf CInt(Me.cmbDescAtividade.SelectedValue) = 1008 Then
            deducao = 90
        End If
        ' Blank deduction or total counts as 0. The check is skipped while operacao is
        ' "Alteracao".
        If (CDbl(IIf(Me.txtDeducao.Text = "", 0, Me.txtDeducao.Text)) > CDbl((IIf(Me.TxtTotServico.Text = "", 0, Me.TxtTotServico.Text) * deducao) / 100)) And operacao <> "Alteracao" Then
            MsgBox("O Valor da Dedução não pode ser superior a " & deducao.ToString().Trim & "% do Valor Total dos Serviços.", _
            MsgBoxStyle.Information, "RPS Eletrônico")
            Me.txtDeducao.Text = "0,00"
            ' After the deduction is zeroed, the base is rebuilt so the ISSQN inputs match the
            ' reset value.
            Me.txtBaseCalc.Text = CalBaseCalc()
            Me.txtDeducao.Focus()
        End If
    End Sub

    Private Sub LiberaCampoDeducao()
        Dim codativ As Integer
        ' Takes up to the first four characters of the selected activity value as the code; an
        ' empty result becomes 0.
        codativ = CInt(IIf(Mid(Me.cmbDescAtividade.SelectedValue, 1, 4) = "", 0, Mid(Me.cmbDescAtividade.SelectedValue, 1, 4)))
        ' Locked by default and unlocked only for codes 702, 705 and 1008, the same codes
        ' ValidarPorcentagemDeducao gives a non-zero cap.
        Me.txtDeducao.ReadOnly = True
        If codativ = 702 Or codativ = 705 Or codativ = 1008 Then
            Me.txtDeducao.ReadOnly = False
        End If
    End Sub

    Private Sub CalculaTotalRetencoes()
        Me.txtRetencoes.Text = ""
        ' Non-numeric or blank fields count as 0. For example, PIS 6,50 plus COFINS 30,00 with the
        ' rest blank gives 36,50.
        Me.txtRetencoes.Text = CDec(IIf(IsNumeric(Me.txtVlrPIS.Text), Me.txtVlrPIS.Text, 0)) + CDec(IIf(IsNumeric(Me.txtVlrCOFINS.Text), Me.txtVlrCOFINS.Text, 0)) + CDec(IIf(IsNumeric(Me.txtVlrINSS.Text), Me.txtVlrINSS.Text, 0)) + CDec(IIf(IsNumeric(Me.txtVlrIR.Text), Me.txtVlrIR.Text, 0)) + CDec(IIf(IsNumeric(Me.txtVlrCSLL.Text), Me.txtVlrCSLL.Text, 0))

        ' Only for receipt type index 1 is the ISSQN added to the retentions. Continuing the
        ' example, ISSQN 50,00 brings the total to 86,50.
        If Me.cmbTipRec.SelectedIndex = 1 Then
            Me.txtRetencoes.Text = CDec(IIf(IsNumeric(Me.txtRetencoes.Text), Me.txtRetencoes.Text, 0)) + CDec(IIf(IsNumeric(Me.txtVlrIssqn.Text), Me.txtVlrIssqn.Text, 0))
        End If


    End Sub

End Class
