' Validates and saves receipts (RPS) entered on the emission form. AlterarMovRPS updates an
' existing receipt's observation and reprints it. SalvarMovRPS checks dates, pending transmissions
' and every amount, then passes twenty service lines plus taker and tax data to RPS.IncluirRPS.
' Both methods work through a new RPS object keyed by MdiPrincipal.CodCadBic and share two form
' fields: each validation failure sets FlgCan to True and returns, and the number returned by the
' RPS call is left in viNumRPS. Checks run in a fixed order and stop at the first failure, so the
' user sees one message at a time.
Imports FirebirdSql.Data.FirebirdClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Partial Public Class frmEmissaoRPS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Updates the receipt whose number is in Msk_NumRps, and only txtObs.Text is sent to
    ''' RPS.AlterarRPS. The activity and aliquot checks only gate the call. A zero result is
    ''' reported as failure; any other result prints the receipt through Imprimir. CancelarCampos
    ''' runs after the call whatever the outcome, but not after an early validation exit, so a
    ''' rejected edit keeps the user's input on screen.
    ''' </summary>
    Private Sub AlterarMovRPS()

        Dim Obj As New RPS
        Dim codati As String
        Dim vldAliquota As Decimal


        ' An empty activity description blocks the update and switches back to the first tab.
        If cmbDescAtividade.Text = "" Then
            MsgBox("Atividade deve ser informada!", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(0)
            FlgCan = True
            Exit Sub
        End If

        codati = ClsApoio.FormataSomenteNumerosDeZero_a_Nove(Txt_CodAti.Text)
        If CmbAliquota.Text.Trim = "" Or Not IsNumeric(CmbAliquota.Text) Then
            MsgBox("Informe uma alíquota válida!", MsgBoxStyle.Information, "Rps Eletrônico")
            FlgCan = True
            Exit Sub
        End If

        ' FormatNumber rounds the text to two decimals and the resulting string is converted to
        ' Decimal, so the range check sees the rounded value: 10.004 becomes 10.00 and passes,
        ' while 10.02 fails.
        vldAliquota = FormatNumber(CmbAliquota.Text, 2)

        If vldAliquota < 0 Or vldAliquota > 10 Then
            MsgBox("Informe uma alíquota válida entre 0 e 10 %!", MsgBoxStyle.Information, "Rps Eletrônico")
            FlgCan = True
            Exit Sub
        End If

        ' The receipt number comes from the mask through Val, so non-digit text yields 0 or a
        ' leading-digit prefix rather than an exception.
        viNumRPS = Obj.AlterarRPS(MdiPrincipal.CodCadBic, Val(Msk_NumRps.Text), txtObs.Text)

        If viNumRPS = 0 Then
            MsgBox("Não foi possível alterar o RPS, verifique!", MsgBoxStyle.Critical, "Rps Eletrônico")
        Else
            MsgBox("RPS alterada com sucesso!", MsgBoxStyle.Information, "RPS Eletrônico")
            ' viNumRPS is set to the number typed in the mask before Imprimir runs, so printing
            ' uses the receipt shown on screen, whatever non-zero value AlterarRPS returned.
            viNumRPS = Msk_NumRps.Text
            Imprimir()
            FrmRelatorio.Text = "Emissão da RPS - RPS Eletrônico"
            tbcEmsRps.SelectTab(0)
        End If

        CancelarCampos()

    End Sub

    ''' <summary>
    ''' Creates a new receipt. The emission date must be valid and not in the future. No receipt may
    ''' be left untransmitted beyond the five-day limit, and the date must fall within one calendar
    ''' month and not before the last issued receipt. The aliquot range and non-negative amounts are
    ''' checked next. Only after all of these pass does the method warn about a smaller backlog, map
    ''' the withholding selection and call RPS.IncluirRPS. Unlike AlterarMovRPS, it neither prints
    ''' nor clears the fields.
    ''' </summary>
    Private Sub SalvarMovRPS()

        Dim Obj As New RPS
        Dim codati As String
        Dim ValorServ01, ValorServ02, ValorServ03, ValorServ04, ValorServ05, ValorServ06, ValorServ07, ValorServ08, ValorServ09, ValorServ10, _
            ValorServ11, ValorServ12, ValorServ13, ValorServ14, ValorServ15, ValorServ16, ValorServ17, ValorServ18, ValorServ19, ValorServ20, _
            VlrUnitServ01, VlrUnitServ02, VlrUnitServ03, VlrUnitServ04, VlrUnitServ05, VlrUnitServ06, VlrUnitServ07, VlrUnitServ08, VlrUnitServ09, VlrUnitServ10, _
            VlrUnitServ11, VlrUnitServ12, VlrUnitServ13, VlrUnitServ14, VlrUnitServ15, VlrUnitServ16, VlrUnitServ17, VlrUnitServ18, VlrUnitServ19, VlrUnitServ20, _
            ValorDeducao, ValorAliquo, ValorDesconto, ValorBase, ValorPIS, ValorCOFINS, ValorINSS, ValorIR, ValorCSLL, ValorOutrasRetencoes As Decimal
        Dim CodRetido, VlrRetido As Integer

        ' Every later CDate on Msk_Emissao relies on this check having passed.
        If Not FrmRelacaoRPS.VerificaData(Msk_Emissao) Then
            Msk_Emissao.SelectAll()
            FlgCan = True
            Exit Sub
        End If

        If CDate(Msk_Emissao.Text) > Date.Today Then
            MsgBox("Emissão não pode ser maior que a data de hoje!", MsgBoxStyle.Information, "Rps Eletrônico")
            FlgCan = True
            Exit Sub
        End If

        Dim NumRetorno As Integer
        ' NumRetorno is read once and used twice: above 5 it blocks emission here, while 4 or 5
        ' only triggers the warning near the end, after every other check has passed.
        NumRetorno = Obj.VerificaRetornoRPS(MdiPrincipal.CodCadBic)

        If NumRetorno > 5 Then
            MsgBox("Existem RPS não transmitidas a mais de 5 dias, não será possível a emissão!", MsgBoxStyle.Information, "Rps Eletrônico")
            FlgCan = True
            Exit Sub
        End If

        ' The cutoff is one calendar month back from now, formatted to a date so the time of day
        ' is dropped. On 15 May, 14 April is rejected and 15 April accepted; on 31 March the
        ' cutoff is the last day of February.
        If CDate(Msk_Emissao.Text) < CDate(Format(DateAdd("m", -1, Date.Now), "yyyy-MM-dd")) Then
            MsgBox("Emissão não pode ser menor que 30 dias!", MsgBoxStyle.Information, "Rps Eletrônico")
            FlgCan = True
            Exit Sub
        End If

        ' Keeps emission dates non-decreasing across this CodCadBic's receipts; a date equal to
        ' the last one issued is accepted.
        If CDate(Msk_Emissao.Text) < Obj.VerificaEmissaoUltimaRPS(MdiPrincipal.CodCadBic) Then
            MsgBox("Emissão não pode ser menor que data da última emitida!", MsgBoxStyle.Information, "Rps Eletrônico")
            FlgCan = True
            Exit Sub
        End If

        ' ValorServ01 to ValorServ20 take the quantities from txtQde01 to txtQde20, and
        ' VlrUnitServ takes the unit prices. A blank box becomes 0, and any other text is
        ' converted to Decimal on assignment.
        ValorServ01 = IIf(txtQde01.Text = "", 0, txtQde01.Text)
        ValorServ02 = IIf(txtQde02.Text = "", 0, txtQde02.Text)
        ValorServ03 = IIf(txtQde03.Text = "", 0, txtQde03.Text)
        ValorServ04 = IIf(txtQde04.Text = "", 0, txtQde04.Text)
        ValorServ05 = IIf(txtQde05.Text = "", 0, txtQde05.Text)
        ValorServ06 = IIf(txtQde06.Text = "", 0, txtQde06.Text)
        ValorServ07 = IIf(txtQde07.Text = "", 0, txtQde07.Text)
        ValorServ08 = IIf(txtQde08.Text = "", 0, txtQde08.Text)
        ValorServ09 = IIf(txtQde09.Text = "", 0, txtQde09.Text)
        ValorServ10 = IIf(txtQde10.Text = "", 0, txtQde10.Text)
        ValorServ11 = IIf(txtQde11.Text = "", 0, txtQde11.Text)
        ValorServ12 = IIf(txtQde12.Text = "", 0, txtQde12.Text)
        ValorServ13 = IIf(txtQde13.Text = "", 0, txtQde13.Text)
        ValorServ14 = IIf(txtQde14.Text = "", 0, txtQde14.Text)
        ValorServ15 = IIf(txtQde15.Text = "", 0, txtQde15.Text)
        ValorServ16 = IIf(txtQde16.Text = "", 0, txtQde16.Text)
        ValorServ17 = IIf(txtQde17.Text = "", 0, txtQde17.Text)
        ValorServ18 = IIf(txtQde18.Text = "", 0, txtQde18.Text)
        ValorServ19 = IIf(txtQde19.Text = "", 0, txtQde19.Text)
        ValorServ20 = IIf(txtQde20.Text = "", 0, txtQde20.Text)

        VlrUnitServ01 = IIf(txtValorUnit01.Text = "", 0, txtValorUnit01.Text)
        VlrUnitServ02 = IIf(txtValorUnit02.Text = "", 0, txtValorUnit02.Text)
        VlrUnitServ03 = IIf(txtValorUnit03.Text = "", 0, txtValorUnit03.Text)
        VlrUnitServ04 = IIf(txtValorUnit04.Text = "", 0, txtValorUnit04.Text)
        VlrUnitServ05 = IIf(txtValorUnit05.Text = "", 0, txtValorUnit05.Text)
        VlrUnitServ06 = IIf(txtValorUnit06.Text = "", 0, txtValorUnit06.Text)
        VlrUnitServ07 = IIf(txtValorUnit07.Text = "", 0, txtValorUnit07.Text)
        VlrUnitServ08 = IIf(txtValorUnit08.Text = "", 0, txtValorUnit08.Text)
        VlrUnitServ09 = IIf(txtValorUnit09.Text = "", 0, txtValorUnit09.Text)
        VlrUnitServ10 = IIf(txtValorUnit10.Text = "", 0, txtValorUnit10.Text)
        VlrUnitServ11 = IIf(txtValorUnit11.Text = "", 0, txtValorUnit11.Text)
        VlrUnitServ12 = IIf(txtValorUnit12.Text = "", 0, txtValorUnit12.Text)
        VlrUnitServ13 = IIf(txtValorUnit13.Text = "", 0, txtValorUnit13.Text)
        VlrUnitServ14 = IIf(txtValorUnit14.Text = "", 0, txtValorUnit14.Text)
        VlrUnitServ15 = IIf(txtValorUnit15.Text = "", 0, txtValorUnit15.Text)
        VlrUnitServ16 = IIf(txtValorUnit16.Text = "", 0, txtValorUnit16.Text)
        VlrUnitServ17 = IIf(txtValorUnit17.Text = "", 0, txtValorUnit17.Text)
        VlrUnitServ18 = IIf(txtValorUnit18.Text = "", 0, txtValorUnit18.Text)
        VlrUnitServ19 = IIf(txtValorUnit19.Text = "", 0, txtValorUnit19.Text)
        VlrUnitServ20 = IIf(txtValorUnit20.Text = "", 0, txtValorUnit20.Text)

        ValorDeducao = IIf(txtDeducao.Text = "", 0, txtDeducao.Text)
        ValorDesconto = IIf(txtDesconto.Text = "", 0, txtDesconto.Text)

        codati = ClsApoio.FormataSomenteNumerosDeZero_a_Nove(Txt_CodAti.Text)
        ' The tax amounts and the calculation base are read from their boxes as already shown on
        ' the form; none is recomputed here.
        ValorPIS = IIf(txtVlrPIS.Text = "", 0, txtVlrPIS.Text)
        ValorCOFINS = IIf(txtVlrCOFINS.Text = "", 0, txtVlrCOFINS.Text)
        ValorINSS = IIf(txtVlrINSS.Text = "", 0, txtVlrINSS.Text)
        ValorIR = IIf(txtVlrIR.Text = "", 0, txtVlrIR.Text)
        ValorCSLL = IIf(txtVlrCSLL.Text = "", 0, txtVlrCSLL.Text)
        ValorOutrasRetencoes = IIf(txtVlrOtrRtn.Text = "", 0, txtVlrOtrRtn.Text)
        ValorBase = IIf(txtBaseCalc.Text = "", 0, txtBaseCalc.Text)

        ' Same aliquot rule as AlterarMovRPS: the text must be numeric, and after rounding to two
        ' decimals it must lie between 0 and 10 inclusive.
        If CmbAliquota.Text.Trim = "" Or Not IsNumeric(CmbAliquota.Text) Then
            MsgBox("Informe uma alíquota válida!", MsgBoxStyle.Information, "Rps Eletrônico")
            FlgCan = True
            Exit Sub
        End If

        ValorAliquo = FormatNumber(CmbAliquota.Text, 2)

        If ValorAliquo < 0 Or ValorAliquo > 10 Then
            MsgBox("Informe uma alíquota válida entre 0 e 10 %!", MsgBoxStyle.Information, "Rps Eletrônico")
            FlgCan = True
            Exit Sub
        End If

        If ValorBase < 0 Then
            MsgBox("Base de Cálculo não pode ser um valor negativo!", MsgBoxStyle.Information, "Rps Eletrônico")
            FlgCan = True
            Exit Sub
        End If

        ' The two totals are read directly with CDec, without the blank-as-zero rule used for the
        ' other amounts.
        If CDec(TxtTotServico.Text) < 0 Then
            MsgBox("Total do Serviço não pode ser um valor negativo!", MsgBoxStyle.Information, "Rps Eletrônico")
            FlgCan = True
            Exit Sub
        End If

        If CDec(txtVlrLqd.Text) < 0 Then
            MsgBox("Total da Nota não pode ser um valor negativo!", MsgBoxStyle.Information, "Rps Eletrônico")
            FlgCan = True
            Exit Sub
        End If

        If ValorDesconto < 0 Then
            MsgBox("Desconto não pode ser um valor negativo!", MsgBoxStyle.Information, "Rps Eletrônico")
            FlgCan = True
            Exit Sub
        End If

        If ValorDeducao < 0 Then
            MsgBox("Dedução não pode ser um valor negativo!", MsgBoxStyle.Information, "Rps Eletrônico")
            FlgCan = True
            Exit Sub
        End If

        If ValorPIS < 0 Then
            MsgBox("PIS não pode ser um valor negativo!", MsgBoxStyle.Information, "Rps Eletrônico")
            FlgCan = True
            Exit Sub
        End If


        If ValorCOFINS < 0 Then
            MsgBox("COFINS não pode ser um valor negativo!", MsgBoxStyle.Information, "Rps Eletrônico")
            FlgCan = True
            Exit Sub
        End If


        If ValorINSS < 0 Then
            MsgBox("INSS não pode ser um valor negativo!", MsgBoxStyle.Information, "Rps Eletrônico")
            FlgCan = True
            Exit Sub
        End If


        If ValorIR < 0 Then
            MsgBox("IR não pode ser um valor negativo!", MsgBoxStyle.Information, "Rps Eletrônico")
            FlgCan = True
            Exit Sub
        End If


        If ValorCSLL < 0 Then
            MsgBox("CSLL não pode ser um valor negativo!", MsgBoxStyle.Information, "Rps Eletrônico")
            FlgCan = True
            Exit Sub
        End If

        If ValorOutrasRetencoes < 0 Then
            MsgBox("Outras Retenções não pode ser um valor negativo!", MsgBoxStyle.Information, "Rps Eletrônico")
            FlgCan = True
            Exit Sub
        End If

        ' The value and description of other withholdings must agree. 12.50 with an empty
        ' description fails, and so does 0 with any description; 0 with a blank description, or a
        ' positive value with text, passes.
        If (ValorOutrasRetencoes > 0 And txtDesOtrRtn.Text = "") Or (ValorOutrasRetencoes = 0 And txtDesOtrRtn.Text <> "") Then
            MsgBox("Valor e Descrição de Outras Retenções inconsistentes!", MsgBoxStyle.Information, "Rps Eletrônico")
            FlgCan = True
            Exit Sub
        End If


        ' This check does not block the save: with NumRetorno at 4 or 5 the user is warned and the
        ' save continues.
        If NumRetorno > 3 Then
            MsgBox("Existem RPS não transmitidas a mais de 3 dias, evite o travamento a partir de 5 dias!", MsgBoxStyle.Exclamation, "Rps Eletrônico")
        End If


        ' Maps the receipt type to the pair passed to IncluirRPS. Type 0 sends the CmbRetido
        ' selection as CodRetido with VlrRetido 255. Types 1, 2 and 3 send the fixed codes 1, 5
        ' and 13 with the CmbRetido selection as VlrRetido. Any other value leaves both at 0.
        If cmbTipRec.SelectedValue = 0 Then
            CodRetido = CmbRetido.SelectedValue
            VlrRetido = 255
        ElseIf cmbTipRec.SelectedValue = 1 Then
            CodRetido = 1
            VlrRetido = CmbRetido.SelectedValue
        ElseIf cmbTipRec.SelectedValue = 2 Then
            CodRetido = 5
            VlrRetido = CmbRetido.SelectedValue
        ElseIf cmbTipRec.SelectedValue = 3 Then
            CodRetido = 13
            VlrRetido = CmbRetido.SelectedValue
        End If

        ' The emission date is passed as a yyyy-MM-dd string. The document type is passed as
        ' cmbTipDoc's index, not its value, so reordering that list changes what is stored.
        viNumRPS = Obj.IncluirRPS(MdiPrincipal.CodCadBic, MskDocumento.Text, Format(CDate(Msk_Emissao.Text), "yyyy-MM-dd"), _
                                  codati, txtServico01.Text, txtServico02.Text, txtServico03.Text, txtServico04.Text, txtServico05.Text, _
                                  txtServico06.Text, txtServico07.Text, txtServico08.Text, txtServico09.Text, txtServico10.Text, txtServico11.Text, txtServico12.Text, txtServico13.Text, txtServico14.Text, txtServico15.Text, txtServico16.Text, txtServico17.Text, txtServico18.Text, _
                                  txtServico19.Text, txtServico20.Text, ValorServ01, ValorServ02, ValorServ03, ValorServ04, ValorServ05, ValorServ06, ValorServ07, ValorServ08, _
                                  ValorServ09, ValorServ10, ValorServ11, ValorServ12, ValorServ13, ValorServ14, ValorServ15, ValorServ16, ValorServ17, ValorServ18, _
                                  ValorServ19, ValorServ20, VlrUnitServ01, VlrUnitServ02, VlrUnitServ03, VlrUnitServ04, VlrUnitServ05, VlrUnitServ06, VlrUnitServ07, VlrUnitServ08, _
                                  VlrUnitServ09, VlrUnitServ10, VlrUnitServ11, VlrUnitServ12, VlrUnitServ13, VlrUnitServ14, VlrUnitServ15, VlrUnitServ16, VlrUnitServ17, VlrUnitServ18, _
                                  VlrUnitServ19, VlrUnitServ20, ValorDeducao, Cmb_Nome.Text, cmbTipDoc.SelectedIndex, txtInsMun.Text, _
                                  txtInsEst.Text, txtCidade.Text, cmbEstado.Text, txtEndereco.Text, txtBairro.Text, mskCep.Text, mskTlfTmd.Text, txtEmlTmd.Text, 0, "", Nothing, CodRetido, _
                                  ValorDesconto, ValorAliquo, MdiPrincipal.UsuarioAtivo, txtObs.Text, ValorPIS, ValorCOFINS, ValorINSS, ValorIR, ValorCSLL, ValorOutrasRetencoes, txtDesOtrRtn.Text, VlrRetido)

        ' IncluirRPS signals failure with -1, or with 0 after showing a Firebird error. Any other
        ' value is kept in viNumRPS as the saved receipt's number.
        If viNumRPS = -1 Then
            MsgBox("Não foi possível gravar o RPS, verifique suas AIDFs!", MsgBoxStyle.Critical, "Rps Eletrônico")
            FlgCan = True
            Exit Sub
        End If
        ' A zero result stops with FlgCan set and no message here; any other non-negative result
        ' leaves FlgCan as it was.
        If viNumRPS = 0 Then FlgCan = True

    End Sub

End Class
