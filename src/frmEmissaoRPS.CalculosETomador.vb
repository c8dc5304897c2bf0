' Computes the invoice values on the emission form from twenty line-total boxes: the gross total,
' the ISS calculation base, the federal retention base and the net value after discount,
' retentions and retained ISSQN. EfetuaCalculos runs the steps in order, and each step reads text
' boxes that an earlier step wrote, so the text boxes act as shared state. On load the form fills
' its combos and reference data and shows how many RPSs are authorized. The tomador document box
' switches between CPF and CNPJ masks, checks the document when it is validated, looks up the
' tomador when it loses focus, and SalvarDadosTmd writes the tomador fields back through
' Tomador.Alterar.
Imports System.Security
Imports System.Security.Cryptography
Imports Rps_Eletronico.Classes
Imports FirebirdSql.Data.FirebirdClient

Partial Public Class frmEmissaoRPS
    Inherits System.Windows.Forms.Form

    Private Sub frmEmissaoRPS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The discount starts empty, so SomarVlrLqd and CalBaseCalc skip the discount until the
        ' user types one.
        txtDesconto.Text = ""
        LoginMovRPS()
    End Sub
    ''' <summary>
    ''' Sums every non-blank line total; CDbl throws on text that is not blank but not numeric.
    ''' Example: totals 100 and 50 with discount 20 give 130, and a CSLL of 1,50 then gives 128,50.
    ''' </summary>
    Private Function SomarVlrLqd() As String
        Dim vdValorLqd As Double
        If txtValorTot01.Text <> "" Then vdValorLqd += CDbl(txtValorTot01.Text)
        If txtValorTot02.Text <> "" Then vdValorLqd += CDbl(txtValorTot02.Text)
        If txtValorTot03.Text <> "" Then vdValorLqd += CDbl(txtValorTot03.Text)
        If txtValorTot04.Text <> "" Then vdValorLqd += CDbl(txtValorTot04.Text)
        If txtValorTot05.Text <> "" Then vdValorLqd += CDbl(txtValorTot05.Text)
        If txtValorTot06.Text <> "" Then vdValorLqd += CDbl(txtValorTot06.Text)
        If txtValorTot07.Text <> "" Then vdValorLqd += CDbl(txtValorTot07.Text)
        If txtValorTot08.Text <> "" Then vdValorLqd += CDbl(txtValorTot08.Text)
        If txtValorTot09.Text <> "" Then vdValorLqd += CDbl(txtValorTot09.Text)
        If txtValorTot10.Text <> "" Then vdValorLqd += CDbl(txtValorTot10.Text)
        If txtValorTot11.Text <> "" Then vdValorLqd += CDbl(txtValorTot11.Text)
        If txtValorTot12.Text <> "" Then vdValorLqd += CDbl(txtValorTot12.Text)
        If txtValorTot13.Text <> "" Then vdValorLqd += CDbl(txtValorTot13.Text)
        If txtValorTot14.Text <> "" Then vdValorLqd += CDbl(txtValorTot14.Text)
        If txtValorTot15.Text <> "" Then vdValorLqd += CDbl(txtValorTot15.Text)
        If txtValorTot16.Text <> "" Then vdValorLqd += CDbl(txtValorTot16.Text)
        If txtValorTot17.Text <> "" Then vdValorLqd += CDbl(txtValorTot17.Text)
        If txtValorTot18.Text <> "" Then vdValorLqd += CDbl(txtValorTot18.Text)
        If txtValorTot19.Text <> "" Then vdValorLqd += CDbl(txtValorTot19.Text)
        If txtValorTot20.Text <> "" Then vdValorLqd += CDbl(txtValorTot20.Text)

        'Verificando se foi digitado valor no cpoDesconto
        If txtDesconto.Text <> "" Then
            If CDbl(txtDesconto.Text) <> 0 Then
                ' A discount larger than the gross sum is rejected: the box is reset and the sum
                ' stays undiscounted for this call.
                If CDbl(txtDesconto.Text) <= vdValorLqd Then
                    vdValorLqd = vdValorLqd - CDbl(txtDesconto.Text)
                Else
                    MsgBox("Valor do desconto não pode ser maior que o total dos serviços!", 64, "RPS Eletrônico")
                    txtDesconto.Text = "0,00"
                    txtDesconto.Focus()
                End If
            End If
        End If
        'Verifica preenchimento das outras retenções.
        If IsNumeric(txtVlrCSLL.Text) Then vdValorLqd = CDbl(FormatNumber(vdValorLqd - CDbl(txtVlrCSLL.Text), 2))
        ' Like CSLL above, each retention is subtracted only when its box is numeric, and the
        ' running value is rounded to two decimals after every step.
        If IsNumeric(txtVlrPIS.Text) Then vdValorLqd = CDbl(FormatNumber(vdValorLqd - CDbl(txtVlrPIS.Text), 2))
        If IsNumeric(txtVlrCOFINS.Text) Then vdValorLqd = CDbl(FormatNumber(vdValorLqd - CDbl(txtVlrCOFINS.Text), 2))
        If IsNumeric(txtVlrINSS.Text) Then vdValorLqd = CDbl(FormatNumber(vdValorLqd - CDbl(txtVlrINSS.Text), 2))
        If IsNumeric(txtVlrIR.Text) Then vdValorLqd = CDbl(FormatNumber(vdValorLqd - CDbl(txtVlrIR.Text), 2))
        If IsNumeric(txtVlrOtrRtn.Text) Then vdValorLqd = CDbl(FormatNumber(vdValorLqd - CDbl(txtVlrOtrRtn.Text), 2))
        'Verificando se exite retenção
        If cmbTipRec.SelectedIndex > 0 Then
            ' The first combo entry is skipped, and only value 1 deducts ISSQN; txtVlrIssqn must
            ' then hold a number or CDbl throws.
            If cmbTipRec.SelectedValue = 1 Then 'Retido
                vdValorLqd = CDbl(FormatNumber(vdValorLqd - CDbl(txtVlrIssqn.Text), 2))
            End If
        End If
        SomarVlrLqd = FormatNumber(vdValorLqd, 2)
    End Function

    ''' <summary>
    ''' Gives the same gross sum that SomarVlrLqd starts from, with no deductions; with no declared
    ''' return type it returns an Object holding the formatted string, which callers convert back
    ''' implicitly.
    ''' </summary>
    Private Function SomarTotServicos()
        Dim viTotServicos As Double
        If txtValorTot01.Text <> "" Then viTotServicos += CDbl(txtValorTot01.Text)
        If txtValorTot02.Text <> "" Then viTotServicos += CDbl(txtValorTot02.Text)
        If txtValorTot03.Text <> "" Then viTotServicos += CDbl(txtValorTot03.Text)
        If txtValorTot04.Text <> "" Then viTotServicos += CDbl(txtValorTot04.Text)
        If txtValorTot05.Text <> "" Then viTotServicos += CDbl(txtValorTot05.Text)
        If txtValorTot06.Text <> "" Then viTotServicos += CDbl(txtValorTot06.Text)
        If txtValorTot07.Text <> "" Then viTotServicos += CDbl(txtValorTot07.Text)
        If txtValorTot08.Text <> "" Then viTotServicos += CDbl(txtValorTot08.Text)
        If txtValorTot09.Text <> "" Then viTotServicos += CDbl(txtValorTot09.Text)
        If txtValorTot10.Text <> "" Then viTotServicos += CDbl(txtValorTot10.Text)
        If txtValorTot11.Text <> "" Then viTotServicos += CDbl(txtValorTot11.Text)
        If txtValorTot12.Text <> "" Then viTotServicos += CDbl(txtValorTot12.Text)
        If txtValorTot13.Text <> "" Then viTotServicos += CDbl(txtValorTot13.Text)
        If txtValorTot14.Text <> "" Then viTotServicos += CDbl(txtValorTot14.Text)
        If txtValorTot15.Text <> "" Then viTotServicos += CDbl(txtValorTot15.Text)
        If txtValorTot16.Text <> "" Then viTotServicos += CDbl(txtValorTot16.Text)
        If txtValorTot17.Text <> "" Then viTotServicos += CDbl(txtValorTot17.Text)
        If txtValorTot18.Text <> "" Then viTotServicos += CDbl(txtValorTot18.Text)
        If txtValorTot19.Text <> "" Then viTotServicos += CDbl(txtValorTot19.Text)
        If txtValorTot20.Text <> "" Then viTotServicos += CDbl(txtValorTot20.Text)

        Return FormatNumber(viTotServicos, 2)
    End Function

    Private Sub CalculaRetencoesFederais()
        ' Every rate field must hold a number, because CDec throws on blank text. A base of zero
        ' or less sets all five amounts to zero.
        If CDec(txtBCRet.Text) > 0 Then
            ' Example: base 1000 and rate 0,65 give 6,5, formatted with two decimals. A zero rate
            ' leaves that amount's current value unchanged instead of clearing it, and "#.00"
            ' drops the leading zero for amounts under one.
            If CDec(txtAlqPIS.Text) <> 0 Then txtVlrPIS.Text = Format(CDec(txtBCRet.Text) * CDec(txtAlqPIS.Text) / 100.0, "#.00")
            If CDec(txtAlqCOFINS.Text) <> 0 Then txtVlrCOFINS.Text = Format(CDec(txtBCRet.Text) * CDec(txtAlqCOFINS.Text) / 100.0, "#.00")
            If CDec(txtAlqIR.Text) <> 0 Then txtVlrIR.Text = Format(CDec(txtBCRet.Text) * CDec(txtAlqIR.Text) / 100.0, "#.00")
            If CDec(txtAlqCSLL.Text) <> 0 Then txtVlrCSLL.Text = Format(CDec(txtBCRet.Text) * CDec(txtAlqCSLL.Text) / 100.0, "#.00")
            If CDec(txtAlqINSS.Text) <> 0 Then txtVlrINSS.Text = Format(CDec(txtBCRet.Text) * CDec(txtAlqINSS.Text) / 100.0, "#.00")
        Else
            txtVlrPIS.Text = "0,00"
            txtVlrCOFINS.Text = "0,00"
            txtVlrIR.Text = "0,00"
            txtVlrCSLL.Text = "0,00"
            txtVlrINSS.Text = "0,00"
        End If
    End Sub

    ''' <summary>
    ''' Builds the net value from TxtTotServico by implicit string-to-number subtraction. Unlike
    ''' SomarVlrLqd, it does not check the discount against the total and does not subtract retained
    ''' ISSQN.
    ''' </summary>
    Sub CalculaTotNota()
        If IsNumeric(TxtTotServico.Text) Then
            txtVlrLqd.Text = FormatNumber(TxtTotServico.Text, 2)

            If IsNumeric(txtDesconto.Text) Then txtVlrLqd.Text = FormatNumber(txtVlrLqd.Text - txtDesconto.Text, 2)
            If IsNumeric(txtVlrCSLL.Text) Then txtVlrLqd.Text = FormatNumber(txtVlrLqd.Text - txtVlrCSLL.Text, 2)
            If IsNumeric(txtVlrPIS.Text) Then txtVlrLqd.Text = FormatNumber(txtVlrLqd.Text - txtVlrPIS.Text, 2)
            If IsNumeric(txtVlrCOFINS.Text) Then txtVlrLqd.Text = FormatNumber(txtVlrLqd.Text - txtVlrCOFINS.Text, 2)
            If IsNumeric(txtVlrINSS.Text) Then txtVlrLqd.Text = FormatNumber(txtVlrLqd.Text - txtVlrINSS.Text, 2)
            If IsNumeric(txtVlrIR.Text) Then txtVlrLqd.Text = FormatNumber(txtVlrLqd.Text - txtVlrIR.Text, 2)
            If IsNumeric(txtVlrOtrRtn.Text) Then txtVlrLqd.Text = FormatNumber(txtVlrLqd.Text - txtVlrOtrRtn.Text, 2)
        End If
    End Sub
    ''' <summary>
    ''' The base is the gross total, minus the deduction only when both the net and deduction boxes
    ''' are filled, minus the discount. Example: gross 500, deduction 100, discount 50 give 350.
    ''' </summary>
    Private Function CalBaseCalc()
        Dim vdBaseCalculo As Double
        vdBaseCalculo = SomarTotServicos() 'Mudação feita, antes dava erro no cálculo quando possuía deduções
        If txtVlrLqd.Text <> "" And txtDeducao.Text <> "" Then vdBaseCalculo = SomarTotServicos() - CDbl(txtDeducao.Text)
        If txtDesconto.Text <> "" Then vdBaseCalculo = vdBaseCalculo - txtDesconto.Text
        Return FormatNumber(vdBaseCalculo, 2)
    End Function
    ''' <summary>
    ''' Returns the net value minus the discount, or 0 when the discount is blank or zero; no field
    ''' is changed.
    ''' </summary>
    Private Function VerificarDesconto() As Double
        Dim vdValorLqd, vdRetDesc As Double
        If txtDesconto.Text <> "" Then
            If CDbl(txtDesconto.Text) <> 0 Then
                vdValorLqd = CDbl(txtVlrLqd.Text) - CDbl(txtDesconto.Text)
                vdRetDesc = CDbl(FormatNumber(vdValorLqd, 2))
            End If
        End If
        Return vdRetDesc
    End Function

    ''' <summary>
    ''' Runs only with a deduction entered. The base is recomputed first and the net value last, so
    ''' the net sees the ISSQN and retention totals computed from the new base.
    ''' </summary>
    Private Sub VerificarDeducao()
        If txtDeducao.Text <> "" Then
            txtBaseCalc.Text = CalBaseCalc()
            ValidarPorcentagemDeducao()
            CalculaValorISSQN()
            CalculaTotalRetencoes()
            txtVlrLqd.Text = SomarVlrLqd()
        End If
    End Sub

    ''' <summary>
    ''' Loads the reference data, sets today's date as the issue date and shows the authorized RPS
    ''' count.
    ''' </summary>
    Private Sub LoginMovRPS()
        ' Carrega módulo de emissão
        Menu.HabilitarBotoes(False, True, False, True, True)
        CarregaAtividade()
        CarregaCombos()
        CarregaContribuinte()
        CarregarComboTomador()
        BuscarDadosConfiguracao()
        Msk_Emissao.Text = Format(Today.Date, "dd/MM/yyyy")
        viQdeRpsArz = Me.RPS.ConsultarQuantidadeRpsArz(FrmLogin.TxtInsMun.Text)
        ' Example: 10 authorized RPSs show the label in red; 11 or more leave its color unchanged.
        If viQdeRpsArz < 11 Then Lbl_QdeRPSArz.ForeColor = Color.Red
        Lbl_QdeRPSArz.Text = "Quantidade de RPSs autorizadas:" & viQdeRpsArz
    End Sub
    ''' <summary>
    ''' The net value is computed twice so that the second pass includes the new ISSQN. The federal
    ''' amounts are recalculated last, so the net values computed earlier in this call still use the
    ''' previous PIS, COFINS, IR, CSLL and INSS values.
    ''' </summary>
    Private Sub EfetuaCalculos()
        CalculaTotalRetencoes()
        txtVlrLqd.Text = SomarVlrLqd()
        TxtTotServico.Text = SomarTotServicos()
        txtBaseCalc.Text = CalBaseCalc()
        CalculaValorISSQN()
        txtVlrLqd.Text = SomarVlrLqd()
        VerificarDeducao()
        VerificarDesconto()
        ' The federal base is the gross total minus the discount, or minus 0 when the discount is
        ' blank or not numeric. Example: 1000 with discount 100 gives 900.
        txtBCRet.Text = TxtTotServico.Text - CDbl(IIf(txtDesconto.Text <> "" AndAlso IsNumeric(txtDesconto.Text), txtDesconto.Text, 0))
        CalculaRetencoesFederais()
    End Sub

    Private Sub cmbTipDoc_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTipDoc.SelectedIndexChanged
        ' Index 0 uses the 11-digit CPF mask; any other index uses the 14-digit CNPJ mask.
        If cmbTipDoc.SelectedIndex = 0 Then 'CPF
            MskDocumento.Mask = "###,###,###-##"
        Else
            MskDocumento.Mask = "##,###,###/####-##"
        End If
        ' Under Mono a new Mask resets TextMaskFormat; Text must stay the bare digits.
        MskDocumento.TextMaskFormat = MaskFormat.ExcludePromptAndLiterals

    End Sub
    Private Sub MskDocumento_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MskDocumento.LostFocus
        ' A filled document triggers the tomador lookup and skips the focus move; an empty one
        ' sends focus to btn_Informar_Doc.
        If MskDocumento.Text.Trim <> "" Then BuscarDadosTomador() : Exit Sub
        btn_Informar_Doc.Focus()
    End Sub

    Private Sub MskDocumento_Validating1(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MskDocumento.Validating
        Dim vorValDoc As New Documento

        ' Because the mask excludes literals, Text holds only the digits. A blank document passes,
        ' and a combo index other than 0 or 1 is not checked. Setting e.Cancel keeps focus in the
        ' box.
        If MskDocumento.Text = "" Then
        ElseIf cmbTipDoc.SelectedIndex = 0 And Not vorValDoc.CHECKCPF(MskDocumento.Text) Then
            MsgBox("CPF Invalido!", 64, "Rps Eletrônico")
            e.Cancel = True
        ElseIf cmbTipDoc.SelectedIndex = 1 And Not vorValDoc.CheckCNPJ(MskDocumento.Text) Then
            MsgBox("CNPJ Invalido!", 64, "Rps Eletrônico")
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' The tomador is keyed by MdiPrincipal.CodCadBic and the document digits, with the combo index
    ''' passed as the document type.
    ''' </summary>
    Private Sub SalvarDadosTmd()
        Dim vorAltTmd As New Tomador
        vorAltTmd.Alterar(MdiPrincipal.CodCadBic, MskDocumento.Text, mskCep.Text, mskTlfTmd.Text, Cmb_Nome.Text, txtBairro.Text, cmbEstado.Text, cmbTipDoc.SelectedIndex, txtCidade.Text, txtEndereco.Text, txtEmlTmd.Text, txtInsMun.Text, txtInsEst.Text)
    End Sub


End Class
