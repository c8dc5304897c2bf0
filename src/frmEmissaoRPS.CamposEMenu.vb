' Drives the entry form for an RPS: it resets, locks and unlocks the fields, loads a saved RPS by
' number, cancels it with a reason, and keeps the item rows, rate and totals recalculated. Typing
' a number and leaving the box runs BuscarRPS, which fills every field, locks them through
' DesabilitaCampos and sets operacao to "Alteracao". Then the caller recalculates the totals and
' shows the cancel controls. CancelarCampos undoes all of this. It clears the fields, re-enables
' them, hides the cancel controls and empties operacao. Each "Informar" button keeps its on/off
' state in its Tag and swaps its field for a fixed placeholder.
Imports FirebirdSql.Data.FirebirdClient

Partial Public Class frmEmissaoRPS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the form to its new-entry state, and every reset path uses it: not-found search,
    ''' successful cancel, Limpar and the Salvar menu item. Money fields get the literal "0,00"
    ''' rather than culture formatting. The three Informar toggles go back to "naoinformar" and are
    ''' re-enabled here, because HabilitaCampos does not touch those buttons.
    ''' </summary>
    Public Sub CancelarCampos()

        Txt_Motivo.Text = ""
        Msk_NumRps.Text = ""
        Cmb_Nome.Text = ""
        txtCidade.Text = ""
        cmbEstado.SelectedIndex = 0
        txtEndereco.Text = ""
        txtBairro.Text = ""
        mskCep.Text = ""
        mskTlfTmd.Text = ""
        txtEmlTmd.Text = ""

        MskDocumento.Text = ""

        ' "naoinformar" in the Tag means the field is typed by hand. The button's click handler
        ' tests this exact string to decide which way to toggle.
        btn_Informar_Doc.Tag = "naoinformar"
        btn_Informar_Doc.Text = "Não Informar"
        btn_Informar_Doc.ForeColor = System.Drawing.Color.Red

        btn_Informar_Doc.Enabled = True
        MskDocumento.Enabled = True

        txtInsMun.Text = ""

        btn_Informar_InsMun.Tag = "naoinformar"
        btn_Informar_InsMun.Text = "Não Informar"
        btn_Informar_InsMun.ForeColor = System.Drawing.Color.Red

        btn_Informar_InsMun.Enabled = True
        txtInsMun.Enabled = True

        txtInsEst.Text = ""

        btn_Informar_InsEst.Tag = "naoinformar"
        btn_Informar_InsEst.Text = "Não Informar"
        btn_Informar_InsEst.ForeColor = System.Drawing.Color.Red

        btn_Informar_InsEst.Enabled = True
        txtInsEst.Enabled = True

        cmbTipDoc.SelectedIndex = 0
        txtServico01.Text = ""
        txtServico02.Text = ""
        txtServico03.Text = ""
        txtServico04.Text = ""
        txtServico05.Text = ""
        txtServico06.Text = ""
        txtServico07.Text = ""
        txtServico08.Text = ""
        txtServico09.Text = ""
        txtServico10.Text = ""
        txtServico11.Text = ""
        txtServico12.Text = ""
        txtServico13.Text = ""
        txtServico14.Text = ""
        txtServico15.Text = ""
        txtServico16.Text = ""
        txtServico17.Text = ""
        txtServico18.Text = ""
        txtServico19.Text = ""
        txtServico20.Text = ""

        txtQde01.Text = ""
        txtQde02.Text = ""
        txtQde03.Text = ""
        txtQde04.Text = ""
        txtQde05.Text = ""
        txtQde06.Text = ""
        txtQde07.Text = ""
        txtQde08.Text = ""
        txtQde09.Text = ""
        txtQde10.Text = ""
        txtQde11.Text = ""
        txtQde12.Text = ""
        txtQde13.Text = ""
        txtQde14.Text = ""
        txtQde15.Text = ""
        txtQde16.Text = ""
        txtQde17.Text = ""
        txtQde18.Text = ""
        txtQde19.Text = ""
        txtQde20.Text = ""

        txtValorUnit01.Text = ""
        txtValorUnit02.Text = ""
        txtValorUnit03.Text = ""
        txtValorUnit04.Text = ""
        txtValorUnit05.Text = ""
        txtValorUnit06.Text = ""
        txtValorUnit07.Text = ""
        txtValorUnit08.Text = ""
        txtValorUnit09.Text = ""
        txtValorUnit10.Text = ""
        txtValorUnit11.Text = ""
        txtValorUnit12.Text = ""
        txtValorUnit13.Text = ""
        txtValorUnit14.Text = ""
        txtValorUnit15.Text = ""
        txtValorUnit16.Text = ""
        txtValorUnit17.Text = ""
        txtValorUnit18.Text = ""
        txtValorUnit19.Text = ""
        txtValorUnit20.Text = ""

        txtValorTot01.Text = ""
        txtValorTot02.Text = ""
        txtValorTot03.Text = ""
        txtValorTot04.Text = ""
        txtValorTot05.Text = ""
        txtValorTot06.Text = ""
        txtValorTot07.Text = ""
        txtValorTot08.Text = ""
        txtValorTot09.Text = ""
        txtValorTot10.Text = ""
        txtValorTot11.Text = ""
        txtValorTot12.Text = ""
        txtValorTot13.Text = ""
        txtValorTot14.Text = ""
        txtValorTot15.Text = ""
        txtValorTot16.Text = ""
        txtValorTot17.Text = ""
        txtValorTot18.Text = ""
        txtValorTot19.Text = ""
        txtValorTot20.Text = ""

        txtDeducao.Text = "0,00"
        txtDesconto.Text = "0,00"
        txtVlrLqd.Text = "0,00"
        txtBaseCalc.Text = "0,00"
        txtInsMun.Text = ""
        txtInsEst.Text = ""
        TxtTotServico.Text = "0,00"

        cmbTipRec.SelectedIndex = 0
        txtVlrPIS.Text = "0,00"
        txtVlrCOFINS.Text = "0,00"
        txtVlrINSS.Text = "0,00"
        txtVlrIR.Text = "0,00"
        txtVlrCSLL.Text = "0,00"
        txtVlrOtrRtn.Text = "0,00"
        txtDesOtrRtn.Text = ""
        txtObs.Text = ""

        ' Unlocks the fields that DesabilitaCampos locked when an RPS was loaded.
        ' DesabilitaCancelamento then hides the cancel button and reason box until another RPS is
        ' found.
        HabilitaCampos()
        DesabilitaCancelamento()

        Msk_NumRps.Enabled = True
        BtnImprimir.Enabled = True
        ' An empty operacao means no RPS is loaded. BuscarRPS sets it to "Alteracao".
        operacao = ""

        ' A nonzero default activity is reselected. Clearing to -1 first makes setting the value a
        ' real index change, so cmbDescAtividade_SelectedIndexChanged runs and reloads the rate
        ' and totals. With 0 the activity combo keeps its current selection.
        If viAtividadeContribuinte <> 0 Then

            cmbDescAtividade.SelectedIndex = -1
            cmbDescAtividade.SelectedValue = viAtividadeContribuinte

        End If

        ' New entries default to today's date in the dd/MM/yyyy form the mask expects.
        Msk_Emissao.Text = Format(Today.Date, "dd/MM/yyyy")

        ' Focus returns to the number box, so leaving it again triggers Msk_NumRps_LostFocus and
        ' the search.
        Msk_NumRps.Focus()
        Msk_NumRps.SelectAll()

        tbcEmsRps.SelectTab(0)

    End Sub

    ''' <summary>
    ''' Locks every typed field while a loaded RPS is shown. The txtValorTot boxes are not touched
    ''' because they are derived. CmbAliquota and the three Informar buttons are locked here, but
    ''' HabilitaCampos does not unlock them. BuscarRPS re-enables txtObs afterwards for an RPS the
    ''' city has not returned.
    ''' </summary>
    Private Sub DesabilitaCampos()

        cmbTipDoc.Enabled = False
        MskDocumento.Enabled = False

        Cmb_Nome.Enabled = False
        txtCidade.Enabled = False
        txtEndereco.Enabled = False
        cmbEstado.Enabled = False
        txtCidade.Enabled = False
        txtBairro.Enabled = False
        mskCep.Enabled = False
        mskTlfTmd.Enabled = False
        txtEmlTmd.Enabled = False

        Txt_CodAti.Enabled = False
        cmbDescAtividade.Enabled = False

        txtServico01.Enabled = False
        txtQde01.Enabled = False
        txtValorUnit01.Enabled = False

        txtServico02.Enabled = False
        txtQde02.Enabled = False
        txtValorUnit02.Enabled = False

        txtServico03.Enabled = False
        txtQde03.Enabled = False
        txtValorUnit03.Enabled = False

        txtServico04.Enabled = False
        txtQde04.Enabled = False
        txtValorUnit04.Enabled = False

        txtServico05.Enabled = False
        txtQde05.Enabled = False
        txtValorUnit05.Enabled = False

        txtServico06.Enabled = False
        txtQde06.Enabled = False
        txtValorUnit06.Enabled = False

        txtServico07.Enabled = False
        txtQde07.Enabled = False
        txtValorUnit07.Enabled = False

        txtServico08.Enabled = False
        txtQde08.Enabled = False
        txtValorUnit08.Enabled = False

        txtServico09.Enabled = False
        txtQde09.Enabled = False
        txtValorUnit09.Enabled = False

        txtServico10.Enabled = False
        txtQde10.Enabled = False
        txtValorUnit10.Enabled = False

        txtServico11.Enabled = False
        txtQde11.Enabled = False
        txtValorUnit11.Enabled = False

        txtServico12.Enabled = False
        txtQde12.Enabled = False
        txtValorUnit12.Enabled = False

        txtServico13.Enabled = False
        txtQde13.Enabled = False
        txtValorUnit13.Enabled = False

        txtServico14.Enabled = False
        txtQde14.Enabled = False
        txtValorUnit14.Enabled = False

        txtServico15.Enabled = False
        txtQde15.Enabled = False
        txtValorUnit15.Enabled = False

        txtServico16.Enabled = False
        txtQde16.Enabled = False
        txtValorUnit16.Enabled = False

        txtServico17.Enabled = False
        txtQde17.Enabled = False
        txtValorUnit17.Enabled = False

        txtServico18.Enabled = False
        txtQde18.Enabled = False
        txtValorUnit18.Enabled = False

        txtServico19.Enabled = False
        txtQde19.Enabled = False
        txtValorUnit19.Enabled = False

        txtServico20.Enabled = False
        txtQde20.Enabled = False
        txtValorUnit20.Enabled = False

        txtDeducao.Enabled = False
        txtBaseCalc.Enabled = False

        CmbRetido.Enabled = False
        txtInsMun.Enabled = False
        txtInsEst.Enabled = False

        txtDesconto.Enabled = False
        cmbTipRec.Enabled = False
        CmbAliquota.Enabled = False
        Msk_Emissao.Enabled = False

        txtVlrPIS.Enabled = False
        txtVlrCOFINS.Enabled = False
        txtVlrINSS.Enabled = False
        txtVlrIR.Enabled = False
        txtVlrCSLL.Enabled = False
        txtVlrOtrRtn.Enabled = False
        txtDesOtrRtn.Enabled = False
        txtObs.Enabled = False

        btn_Informar_Doc.Enabled = False
        btn_Informar_InsMun.Enabled = False
        btn_Informar_InsEst.Enabled = False

    End Sub

    ''' <summary>
    ''' Mirror of DesabilitaCampos for new entry. It leaves CmbAliquota and the Informar buttons as
    ''' they are.
    ''' </summary>
    Private Sub HabilitaCampos()

        cmbTipDoc.Enabled = True
        MskDocumento.Enabled = True

        Cmb_Nome.Enabled = True
        txtCidade.Enabled = True
        txtEndereco.Enabled = True
        cmbEstado.Enabled = True
        txtCidade.Enabled = True
        txtBairro.Enabled = True
        mskCep.Enabled = True
        mskTlfTmd.Enabled = True
        txtEmlTmd.Enabled = True

        Txt_CodAti.Enabled = True
        cmbDescAtividade.Enabled = True

        txtServico01.Enabled = True
        txtQde01.Enabled = True
        txtValorUnit01.Enabled = True

        txtServico02.Enabled = True
        txtQde02.Enabled = True
        txtValorUnit02.Enabled = True

        txtServico03.Enabled = True
        txtQde03.Enabled = True
        txtValorUnit03.Enabled = True

        txtServico04.Enabled = True
        txtQde04.Enabled = True
        txtValorUnit04.Enabled = True

        txtServico05.Enabled = True
        txtQde05.Enabled = True
        txtValorUnit05.Enabled = True

        txtServico06.Enabled = True
        txtQde06.Enabled = True
        txtValorUnit06.Enabled = True

        txtServico07.Enabled = True
        txtQde07.Enabled = True
        txtValorUnit07.Enabled = True

        txtServico08.Enabled = True
        txtQde08.Enabled = True
        txtValorUnit08.Enabled = True

        txtServico09.Enabled = True
        txtQde09.Enabled = True
        txtValorUnit09.Enabled = True

        txtServico10.Enabled = True
        txtQde10.Enabled = True
        txtValorUnit10.Enabled = True

        txtServico11.Enabled = True
        txtQde11.Enabled = True
        txtValorUnit11.Enabled = True

        txtServico12.Enabled = True
        txtQde12.Enabled = True
        txtValorUnit12.Enabled = True

        txtServico13.Enabled = True
        txtQde13.Enabled = True
        txtValorUnit13.Enabled = True

        txtServico14.Enabled = True
        txtQde14.Enabled = True
        txtValorUnit14.Enabled = True

        txtServico15.Enabled = True
        txtQde15.Enabled = True
        txtValorUnit15.Enabled = True

        txtServico16.Enabled = True
        txtQde16.Enabled = True
        txtValorUnit16.Enabled = True

        txtServico17.Enabled = True
        txtQde17.Enabled = True
        txtValorUnit17.Enabled = True

        txtServico18.Enabled = True
        txtQde18.Enabled = True
        txtValorUnit18.Enabled = True

        txtServico19.Enabled = True
        txtQde19.Enabled = True
        txtValorUnit19.Enabled = True

        txtServico20.Enabled = True
        txtQde20.Enabled = True
        txtValorUnit20.Enabled = True

        ' The calculation base stays read-only even in edit mode, as in the activity change
        ' handler, because it is always computed by CalBaseCalc.
        txtBaseCalc.Enabled = False
        txtDeducao.Enabled = True
        CmbRetido.Enabled = True
        cmbTipRec.Enabled = True
        txtInsMun.Enabled = True
        txtInsEst.Enabled = True

        txtDesconto.Enabled = True
        Msk_Emissao.Enabled = True

        txtVlrPIS.Enabled = True
        txtVlrCOFINS.Enabled = True
        txtVlrINSS.Enabled = True
        txtVlrIR.Enabled = True
        txtVlrCSLL.Enabled = True
        txtVlrOtrRtn.Enabled = True
        txtDesOtrRtn.Enabled = True
        txtObs.Enabled = True
    End Sub

    ''' <summary>
    ''' Hides the cancel button and its reason box. They only appear after Msk_NumRps_LostFocus has
    ''' loaded an RPS.
    ''' </summary>
    Private Sub DesabilitaCancelamento()
        Cmd_Cancelar.Visible = False
        LblMotivo.Visible = False
        Txt_Motivo.Visible = False
    End Sub

    ''' <summary>
    ''' Only toggles visibility. Whether Cmd_Cancelar is clickable is decided separately in
    ''' BuscarRPS by the returned flag.
    ''' </summary>
    Private Sub HabilitaCancelamento()
        Cmd_Cancelar.Visible = True
        LblMotivo.Visible = True
        Txt_Motivo.Visible = True
    End Sub

    Private Sub Fechar()
        ' Hands control back to the main menu with its five buttons switched off before this form
        ' closes.
        Menu.MostraMenuPrincipal()
        Menu.HabilitarBotoes(False, False, False, False, False)
        ' Under Mono a closing child raises Deactivate again: Fechar runs once, and closes only a form not already closing.
        RemoveHandler Deactivate, AddressOf frmEmissaoRPS_Deactivate
        If Visible Then Close()
    End Sub

    ''' <summary>
    ''' Leaving the number box searches for that RPS. If it is not found, CancelarCampos empties the
    ''' box, so IsNumeric fails and nothing below runs. If it is found, the number is zero-padded to
    ''' eight digits, for example "123" becomes "00000123".
    ''' </summary>
    Private Sub Msk_NumRps_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Msk_NumRps.LostFocus
        If Not (Msk_NumRps.Text = "") Then
            BuscarRPS()
            If IsNumeric(Msk_NumRps.Text) Then
                Msk_NumRps.Text = Format(CType(Msk_NumRps.Text, Integer), "00000000")
                ' The retentions and the net value are computed first and the base after. The net
                ' value is recomputed once the ISS is recalculated, because that value depends on
                ' it.
                CalculaTotalRetencoes()
                txtVlrLqd.Text = SomarVlrLqd()
                Dim BaseCalc As Double = CDbl(CalBaseCalc())
                txtBaseCalc.Text = FormatNumber(BaseCalc, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                CalculaValorISSQN()
                txtVlrLqd.Text = SomarVlrLqd()
                ' IIf evaluates both branches, and a nonempty discount is converted implicitly to
                ' Double. For example, 12.5 is shown with two decimals in the current culture's
                ' separators.
                Dim valor As Double = IIf(txtDesconto.Text = "", 0, txtDesconto.Text)
                txtDesconto.Text = FormatNumber(valor, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                ' The cancel controls are shown even for a returned RPS. There, BuscarRPS has
                ' already disabled Cmd_Cancelar.
                HabilitaCancelamento()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the company's RPS typed in Msk_NumRps and shows it locked, as an alteration: only the
    ''' observation stays editable. The combos are filled first, because their change handlers
    ''' overwrite the rate, the deduction and the totals. An RPS the city already returned is
    ''' neither changed nor cancelled.
    ''' </summary>
    Private Sub BuscarRPS()
        ' Val turns the masked text into a number, and the lookup is scoped to the company in
        ' MdiPrincipal.CodCadBic. Only the first returned row is used.
        Dim dt As DataTable = RPS.Buscar(MdiPrincipal.CodCadBic, Val(Msk_NumRps.Text))
        If dt.Rows.Count = 0 Then
            MsgBox("RPS não encontrada!", MsgBoxStyle.Information, "RPS Eletrônico")
            ' The full reset also clears Msk_NumRps, which is what stops the caller's
            ' recalculation branch.
            CancelarCampos()
            Exit Sub
        End If
        Dim r As DataRow = dt.Rows(0)
        operacao = "Alteracao"
        ' The activity is set first. Its change handler loads the rate from the activity table and
        ' clears the deduction, and both are overwritten further down with the stored values.
        cmbDescAtividade.SelectedValue = r("CodAti")
        ' The inverse of SalvarMovRPS: with no TipRec, IssRet holds the tax regime.
        cmbTipRec.SelectedIndex = If(IsDBNull(r("TipRec")), 0, Array.IndexOf({0, 1, 5, 13}, CInt(r("IssRet"))))
        ' Example: with TipRec 2 and IssRet 5, cmbTipRec gets index 2, the position of 5 in
        ' {0,1,5,13}, and CmbRetido gets "2". With TipRec null and IssRet 1, cmbTipRec gets index
        ' 0 and CmbRetido gets "1". An IssRet outside the list gives index -1, which clears
        ' cmbTipRec.
        CmbRetido.SelectedValue = If(IsDBNull(r("TipRec")), r("IssRet"), r("TipRec")).ToString
        ' TipDocTmd is used directly as the combo index, so the order of the combo items must
        ' match the stored codes.
        cmbTipDoc.SelectedIndex = r("TipDocTmd")
        MskDocumento.Text = r("NumDocTmd").ToString
        Cmb_Nome.Text = r("NomTmd").ToString
        txtEndereco.Text = r("DesEndTmd").ToString
        txtCidade.Text = r("NomCidTmd").ToString
        cmbEstado.Text = r("CodEstTmd").ToString
        txtBairro.Text = r("NomBaiTmd").ToString
        ' The CEP is zero-padded to the mask's eight digits, for example 1310100 becomes
        ' "01310100".
        mskCep.Text = Format(r("CepTmd"), "00000000")
        mskTlfTmd.Text = r("TlfTmd").ToString
        txtEmlTmd.Text = r("EmlTmd").ToString
        txtInsMun.Text = r("InsMunTmd").ToString
        txtInsEst.Text = r("InsEstTmd").ToString
        ' The items are fetched by the stored note number. Each NumIte becomes a two-digit suffix
        ' that finds its row boxes, for example 7 finds txtServico07. The search includes child
        ' containers. An item number with no matching box (outside 1–20) leaves Find empty, and
        ' the (0) index throws.
        For Each item As DataRow In RPS.BuscarItens(MdiPrincipal.CodCadBic, r("NumNotRps")).Rows
            Dim n As String = Format(item("NumIte"), "00")
            Controls.Find("txtServico" & n, True)(0).Text = item("DesSvc").ToString
            Controls.Find("txtQde" & n, True)(0).Text = Format(item("QdeSvc"), "#0.00")
            Controls.Find("txtValorUnit" & n, True)(0).Text = Format(item("VlrUnt"), "#0.00")
            ' The row total is recomputed as quantity × unit price rather than read back. For
            ' example, 2 × 15.50 gives 31.00.
            Controls.Find("txtValorTot" & n, True)(0).Text = Format(item("QdeSvc") * item("VlrUnt"), "#0.00")
        Next
        ' The service total is summed from the row boxes just filled, so it must come after the
        ' loop.
        TxtTotServico.Text = SomarTotServicos()
        ' The stored rate and deduction replace what the activity change handler set when CodAti
        ' was selected above.
        CmbAliquota.Text = Format(r("PerAlq"), "#0.00")
        txtDeducao.Text = Format(r("VlrDed"), "#0.00")
        txtDesconto.Text = Format(r("VlrDsc"), "#0.00")
        txtVlrPIS.Text = Format(r("VlrPIS"), "#0.00")
        txtVlrCOFINS.Text = Format(r("VlrCOFINS"), "#0.00")
        txtVlrINSS.Text = Format(r("VlrINSS"), "#0.00")
        txtVlrIR.Text = Format(r("VlrIR"), "#0.00")
        txtVlrCSLL.Text = Format(r("VlrCSLL"), "#0.00")
        txtVlrOtrRtn.Text = Format(r("VlrOtrRtn"), "#0.00")
        txtDesOtrRtn.Text = r("DesOtrRtn").ToString
        txtObs.Text = r("Obs").ToString
        Msk_Emissao.Text = Format(r("DatEmsRps"), "dd/MM/yyyy")
        Txt_Motivo.Text = r("DesMotCan").ToString
        ' The ISS of this base first: the caller's retention total adds it when retained.
        txtBaseCalc.Text = CalBaseCalc()
        CalculaValorISSQN()
        ' Everything is locked, including the number box, so leaving it cannot trigger another
        ' search while this RPS is shown.
        DesabilitaCampos()
        Msk_NumRps.Enabled = False
        ' A nonzero NroRpsRetorno marks an RPS already returned by the city. Only then are the
        ' observation, printing and cancelling locked as well.
        Dim retornada As Boolean = r("NroRpsRetorno") <> 0
        txtObs.Enabled = Not retornada
        BtnImprimir.Enabled = Not retornada
        Cmd_Cancelar.Enabled = Not retornada
        If retornada Then MsgBox("RPS já retornada pela prefeitura: não pode ser alterada nem cancelada.", MsgBoxStyle.Information, "RPS Eletrônico")
    End Sub

    ''' <summary>
    ''' Opening the name list wipes the name and all taker fields, so a new pick starts from empty
    ''' fields that CarregarTmd then fills.
    ''' </summary>
    Private Sub Cmb_Nome_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_Nome.DropDown
        Me.Cmb_Nome.Text = ""
        Me.cmbTipDoc.SelectedIndex = 0
        MskDocumento.Text = ""
        txtCidade.Text = ""
        cmbEstado.SelectedIndex = 0
        txtEndereco.Text = ""
        txtBairro.Text = ""
        mskCep.Text = ""
        mskTlfTmd.Text = ""
        txtEmlTmd.Text = ""

    End Sub

    Private Sub Cmb_Nome_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_Nome.LostFocus
        ' The taker is loaded only when a list item is selected. Free text typed into the combo
        ' leaves the fields as typed. A mouse pick loads both here and in
        ' SelectionChangeCommitted.
        If Me.Cmb_Nome.SelectedItem <> "" Then
            CarregarTmd(Me.Cmb_Nome.SelectedItem)
        End If
    End Sub

    Private Sub Cmd_Cancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmd_Cancelar.Click
        Dim conta As Integer
        Dim objrps As New RPS
        ' An empty reason stops the cancellation and returns focus to the reason box.
        If Txt_Motivo.Text = "" Then
            MsgBox("Motivo do Cancelamento deve ser informado!", vbInformation, "RPS Eletrônico")
            Txt_Motivo.Focus()
        Else
            ' Cancels using the company, the taker document, the padded RPS number, today's date
            ' and the active user. The result is compared with 1 below.
            conta = objrps.Cancelar(MdiPrincipal.CodCadBic, MskDocumento.Text, CInt(Msk_NumRps.Text), 1, Txt_Motivo.Text, Date.Today, MdiPrincipal.UsuarioAtivo)

            ' Only a result of exactly 1 resets the form. Any other value leaves the RPS on screen
            ' with no message.
            If conta = 1 Then
                HabilitaCampos()
                CancelarCampos()
            End If
        End If
    End Sub

    Private Sub Salvar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Delegates straight to SalvarCampos.
        SalvarCampos()
    End Sub

    Private Sub Limpar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Limpar.Click
        ' Clears to new-entry state, the same as the Salvar menu item.
        HabilitaCampos()
        CancelarCampos()
    End Sub

    Private Sub Sair_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sair.Click
        Close()
    End Sub

    Private Sub ImprimirToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImprimirToolStripMenuItem.Click
        If Me.Msk_NumRps.Text = "" Then
            MsgBox("Informe o número da RPS!", vbInformation, "RPS Eletrônico")
            Me.Msk_NumRps.Focus()
        Else
            ' The number is passed to Imprimir through viNumRPS, so it must be stored before the
            ' call. An empty box shows a message instead.
            viNumRPS = CInt(Msk_NumRps.Text)
            Imprimir()
        End If


    End Sub

    Private Sub CarregaAtividade()

        Dim objAti As New RPS
        Dim Dva As DataTable

        Dva = objAti.CarregaAti()
        ' ValueMember and DisplayMember are set before DataSource, so the binding uses them from
        ' the start. The table must carry CodAti and DesAti, and the selection handler also reads
        ' AlqAti from it.
        With cmbDescAtividade
            .ValueMember = "CodAti"
            .DisplayMember = "DesAti"
            .DataSource = Dva
        End With

    End Sub

    ''' <summary>
    ''' Runs on every activity change, including programmatic ones from BuscarRPS and
    ''' CancelarCampos. It shows the formatted code, copies the activity's AlqAti from the bound
    ''' table into the rate, re-enables and clears the deduction, and recalculates. With no
    ''' selection (-1) it only clears the code box before EfetuaCalculos.
    ''' </summary>
    Private Sub cmbDescAtividade_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDescAtividade.SelectedIndexChanged

        txtBaseCalc.Enabled = False
        If cmbDescAtividade.SelectedIndex > -1 Then
            Me.Txt_CodAti.Text = FormataAtividade(CInt(cmbDescAtividade.SelectedValue))

            Dim ComboBoxsemDados As DataTable
            Dim objRow As DataRow

            ' The rate comes from the same DataTable bound in CarregaAtividade, found by a Select
            ' on CodAti.
            ComboBoxsemDados = CType(CType(sender, ComboBox).DataSource, DataTable)

            If Not IsNothing((ComboBoxsemDados.Select("CodAti=" & cmbDescAtividade.SelectedValue))) Then
                objRow = ComboBoxsemDados.Select("CodAti=" & cmbDescAtividade.SelectedValue)(0)
                CmbAliquota.Text = objRow.Item("AlqAti")
            End If

            LiberaCampoDeducao()
            ' The deduction is cleared on each activity change. That is why BuscarRPS writes
            ' VlrDed only after selecting the activity.
            txtDeducao.Text = ""
        Else
            Me.Txt_CodAti.Text = ""
        End If
        EfetuaCalculos()

    End Sub

    ''' <summary>
    ''' Syncs the combo from a typed code. An empty box becomes 0, which is passed through
    ''' FormataSomenteNumerosDeZero_a_Nove and CInt and then looked up with BuscarAti. A match
    ''' selects it by value, which runs the selection handler. No match clears the combo.
    ''' </summary>
    Private Sub Txt_CodAti_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_CodAti.Validated
        Dim CDI As Integer
        Dim objRps As New RPS
        Dim CodAti As String

        If IsDBNull(Me.Txt_CodAti.Text) Or Me.Txt_CodAti.Text = "" Then
            CodAti = 0
        Else
            CodAti = Me.Txt_CodAti.Text
        End If

        CDI = CInt(FormataSomenteNumerosDeZero_a_Nove(CodAti))

        Dim DtaSource As DataTable = objRps.BuscarAti(CStr(CDI), "")

        If DtaSource.Rows.Count > 0 Then
            cmbDescAtividade.SelectedValue = DtaSource.Rows(0).Item("CodAti")
        Else
            ' Under Mono a bound combo first falls back to its first item; the second -1 clears it.
            cmbDescAtividade.SelectedIndex = -1
            cmbDescAtividade.SelectedIndex = -1
        End If
        ' The deduction field's state is re-evaluated whether or not the code matched.
        LiberaCampoDeducao()

    End Sub

    ''' <summary>
    ''' Shared by the money boxes through sender. Numeric text is rewritten with two decimals in the
    ''' current culture. Non-numeric text is left untouched for later validation.
    ''' </summary>
    Private Sub CamposValor_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim txt As TextBox = CType(sender, TextBox)
        If IsNumeric(txt.Text) Then
            txt.Text = FormatNumber(txt.Text, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        End If


    End Sub

    ''' <summary>
    ''' Fires only for a pick by the user, not for programmatic changes, so loading an RPS does not
    ''' reload the taker from the list.
    ''' </summary>
    Private Sub Cmb_Nome_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_Nome.SelectionChangeCommitted
        CarregarTmd(Me.Cmb_Nome.SelectedItem)

    End Sub

    Private Sub SalvarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SalvarToolStripMenuItem.Click

        ' Despite the item's name, this only resets the form and saves nothing.
        HabilitaCampos()
        CancelarCampos()

    End Sub

    Private Sub ImprimirToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImprimirToolStripMenuItem1.Click
        ImprimirRel()

    End Sub

    Private Sub FecharToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FecharToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub btn_Informar_Doc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Informar_Doc.Click


        ' Switching to "not informed" forces document type index 0 and an eleven-digit all-zero
        ' document, and locks the box. Clicking again clears it, unlocks it and focuses it for
        ' typing. The Tag stays in step with the label and colour.
        If btn_Informar_Doc.Tag = "naoinformar" Then

            cmbTipDoc.SelectedIndex = 0
            MskDocumento.Text = "00000000000"

            btn_Informar_Doc.Tag = "informar"
            btn_Informar_Doc.Text = "Informar"
            btn_Informar_Doc.ForeColor = System.Drawing.Color.Blue

            MskDocumento.Enabled = False

        Else
            MskDocumento.Text = ""

            btn_Informar_Doc.Tag = "naoinformar"
            btn_Informar_Doc.Text = "Não Informar"
            btn_Informar_Doc.ForeColor = System.Drawing.Color.Red

            MskDocumento.Enabled = True
            MskDocumento.Focus()

        End If

    End Sub

    Private Sub btn_Informar_InsMun_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Informar_InsMun.Click

        ' Same toggle for the municipal registration, with the fixed placeholder "--X--X--" in
        ' place of a typed value.
        If btn_Informar_InsMun.Tag = "naoinformar" Then

            txtInsMun.Text = "--X--X--"

            btn_Informar_InsMun.Tag = "informar"
            btn_Informar_InsMun.Text = "Informar"
            btn_Informar_InsMun.ForeColor = System.Drawing.Color.Blue

            txtInsMun.Enabled = False

        Else
            txtInsMun.Text = ""

            btn_Informar_InsMun.Tag = "naoinformar"
            btn_Informar_InsMun.Text = "Não Informar"
            btn_Informar_InsMun.ForeColor = System.Drawing.Color.Red

            txtInsMun.Enabled = True
            txtInsMun.Focus()

        End If
    End Sub

    Private Sub btn_Informar_InsEst_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Informar_InsEst.Click

        ' Same toggle for the state registration, with the same placeholder text.
        If btn_Informar_InsEst.Tag = "naoinformar" Then

            txtInsEst.Text = "--X--X--"

            btn_Informar_InsEst.Tag = "informar"
            btn_Informar_InsEst.Text = "Informar"
            btn_Informar_InsEst.ForeColor = System.Drawing.Color.Blue

            txtInsEst.Enabled = False

        Else
            txtInsEst.Text = ""

            btn_Informar_InsEst.Tag = "naoinformar"
            btn_Informar_InsEst.Text = "Não Informar"
            btn_Informar_InsEst.ForeColor = System.Drawing.Color.Red

            txtInsEst.Enabled = True
            txtInsEst.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Each item row has a quantity handler and a unit-price handler with identical steps. The text
    ''' is filtered by RPS.SomenteNumerosDeZero_a_Nove_e_Virgula and formatted to two decimals. The
    ''' row total is recomputed in Decimal when both boxes are numeric and blanked otherwise, then
    ''' EfetuaCalculos updates the form totals.
    ''' </summary>
    Private Sub txtQde01_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQde01.LostFocus

        txtQde01.Text = Me.RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(Me.txtQde01.Text)

        If IsNumeric(txtQde01.Text) Then
            txtQde01.Text = Format(CDec(txtQde01.Text), "#0.00")
        End If

        ' Example: quantity "3" and unit "12,5" become "3,00" and "12,50", and the total becomes
        ' "37,50" in a comma-decimal culture.
        If IsNumeric(txtValorUnit01.Text) And IsNumeric(txtQde01.Text) Then
            txtValorTot01.Text = Format(CDec(txtValorUnit01.Text) * CDec(txtQde01.Text), "#0.00")
        Else
            txtValorTot01.Text = ""
        End If
        EfetuaCalculos()
    End Sub

    Private Sub txtValorUnit01_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValorUnit01.LostFocus
        txtValorUnit01.Text = Me.RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(Me.txtValorUnit01.Text)

        If IsNumeric(txtValorUnit01.Text) Then
            txtValorUnit01.Text = Format(CDec(txtValorUnit01.Text), "#0.00")
        End If

        If IsNumeric(txtValorUnit01.Text) And IsNumeric(txtQde01.Text) Then
            txtValorTot01.Text = Format(CDec(txtValorUnit01.Text) * CDec(txtQde01.Text), "#0.00")
        Else
            txtValorTot01.Text = ""
        End If
        EfetuaCalculos()
    End Sub

    ''' <summary>
    ''' Same as row 01, for row 02.
    ''' </summary>
    Private Sub txtQde02_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQde02.LostFocus
        txtQde02.Text = Me.RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(Me.txtQde02.Text)

        If IsNumeric(txtQde02.Text) Then
            txtQde02.Text = Format(CDec(txtQde02.Text), "#0.00")
        End If

        If IsNumeric(txtValorUnit02.Text) And IsNumeric(txtQde02.Text) Then
            txtValorTot02.Text = Format(CDec(txtValorUnit02.Text) * CDec(txtQde02.Text), "#0.00")
        Else
            txtValorTot02.Text = ""
        End If
        EfetuaCalculos()
    End Sub

    Private Sub txtValorUnit02_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValorUnit02.LostFocus
        txtValorUnit02.Text = Me.RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(Me.txtValorUnit02.Text)

        If IsNumeric(txtValorUnit02.Text) Then
            txtValorUnit02.Text = Format(CDec(txtValorUnit02.Text), "#0.00")
        End If

        If IsNumeric(txtValorUnit02.Text) And IsNumeric(txtQde02.Text) Then
            txtValorTot02.Text = Format(CDec(txtValorUnit02.Text) * CDec(txtQde02.Text), "#0.00")
        Else
            txtValorTot02.Text = ""
        End If
        EfetuaCalculos()
    End Sub

    ''' <summary>
    ''' Same as row 01, for row 03.
    ''' </summary>
    Private Sub txtQde03_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQde03.LostFocus
        txtQde03.Text = Me.RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(Me.txtQde03.Text)

        If IsNumeric(txtQde03.Text) Then
            txtQde03.Text = Format(CDec(txtQde03.Text), "#0.00")
        End If

        If IsNumeric(txtValorUnit03.Text) And IsNumeric(txtQde03.Text) Then
            txtValorTot03.Text = Format(CDec(txtValorUnit03.Text) * CDec(txtQde03.Text), "#0.00")
        Else
            txtValorTot03.Text = ""
        End If
        EfetuaCalculos()
    End Sub

    Private Sub txtValorUnit03_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValorUnit03.LostFocus
        txtValorUnit03.Text = Me.RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(Me.txtValorUnit03.Text)

        If IsNumeric(txtValorUnit03.Text) Then
            txtValorUnit03.Text = Format(CDec(txtValorUnit03.Text), "#0.00")
        End If

        If IsNumeric(txtValorUnit03.Text) And IsNumeric(txtQde03.Text) Then
            txtValorTot03.Text = Format(CDec(txtValorUnit03.Text) * CDec(txtQde03.Text), "#0.00")
        Else
            txtValorTot03.Text = ""
        End If
        EfetuaCalculos()
    End Sub

End Class
