Imports CrystalDecisions.CrystalReports.Engine

''' <summary>Movimentação › Emitir RPS: issue, look up, change, cancel and print an RPS.</summary>
Public Class EmissaoRpsTests
    Implements IDisposable

    ''' <summary>
    ''' Each test starts from this data: activity 702 taxed at 5% and 1401 at 2.5%, federal rates
    ''' PIS 0.65, COFINS 3, IR 1.5, CSLL 1 and INSS 0, and receipt numbers 100 to 102. Only 100 has
    ''' FlgSit 1, so 101 is the lowest free number.
    ''' </summary>
    Public Sub New()
        FecharFormularios()
        LimparBanco()
        CriarEmpresa("123456", "11222333000181", "EMPRESA UM", "senha1")
        Executar("INSERT INTO TBATI (CodAti, AlqAti, DesAti) VALUES (702, 5, 'CONSTRUCAO')")
        Executar("INSERT INTO TBATI (CodAti, AlqAti, DesAti) VALUES (1401, 2.5, 'MANUTENCAO')")
        Executar("INSERT INTO TbCfg (CodCadBic, AlqPIS, AlqCOFINS, AlqIR, AlqCSLL, AlqINSS, FrmTbc) VALUES ('123456', 0.65, 3, 1.5, 1, 0, 0)")
        For Each n In {100, 101, 102}
            Executar("INSERT INTO TbRpsArz (CodCadBic, NumRPS, CodVer, FlgSit) VALUES ('123456', @p0, 'ABC', @p1)", n, If(n = 100, 1, 0))
        Next
    End Sub

    ''' <summary>
    ''' Closes the forms again after the test, as the constructor does before it.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        FecharFormularios()
    End Sub

    ''' <summary>
    ''' Signs in as Admin with the company's password and clicks the Emitir RPS menu item. It
    ''' discards the messages that click shows and returns the form held by Formularios.
    ''' </summary>
    Private Function AbrirEmissao() As frmEmissaoRPS
        Dim mdi = Entrar("Admin", "senha1")
        ComMensagens(Sub() Chamar(mdi, "EmitirRPSToolStripMenuItem_Click"))
        Return Formularios.frmEmissaoRPS
    End Function

    ''' <summary>
    ''' The search includes child containers. If no control carries the name, indexing the empty
    ''' result throws, so a misspelt name fails the test at once.
    ''' </summary>
    Private Function Cmp(ByVal f As frmEmissaoRPS, ByVal nome As String) As Control
        Return f.Controls.Find(nome, True)(0)
    End Function

    ''' <summary>Types a CNPJ customer, the activity by its code and service lines 01 and 03, leaving each field as a user does.</summary>
    Private Sub Preencher(ByVal f As frmEmissaoRPS, Optional ByVal atividade As String = "1401")
        f.cmbTipDoc.SelectedIndex = 1
        f.MskDocumento.Text = "06990590000123"
        f.Cmb_Nome.Text = "CLIENTE X"
        f.txtEndereco.Text = "RUA B, 2"
        f.txtCidade.Text = "SANTOS"
        f.cmbEstado.Text = "SP"
        f.txtBairro.Text = "PRAIA"
        f.mskCep.Text = "01310100"
        f.Txt_CodAti.Text = atividade
        ' Runs the handler a user triggers by leaving the field, so the form looks the typed code
        ' up as it would for a user.
        Chamar(f, "Txt_CodAti_Validated")
        For Each linha In {({"01", "Pintura", "2", "150"}), ({"03", "Reparo", "1", "100"})}
            Cmp(f, "txtServico" & linha(0)).Text = linha(1)
            Cmp(f, "txtQde" & linha(0)).Text = linha(2)
            Chamar(f, "txtQde" & linha(0) & "_LostFocus")
            Cmp(f, "txtValorUnit" & linha(0)).Text = linha(3)
            Chamar(f, "txtValorUnit" & linha(0) & "_LostFocus")
        Next
    End Sub

    ''' <summary>
    ''' The Select is lazy, so the texts are read when the result is enumerated, that is when
    ''' Assert.Equal compares it, not when Textos is called.
    ''' </summary>
    Private Function Textos(ByVal f As frmEmissaoRPS, ByVal ParamArray nomes() As String) As IEnumerable(Of String)
        Return nomes.Select(Function(c) Cmp(f, c).Text)
    End Function

    ''' <summary>
    ''' Clicking the print button is what saves the receipt. The messages it showed are returned.
    ''' </summary>
    Private Function Emitir(ByVal f As frmEmissaoRPS) As List(Of String)
        Return ComMensagens(Sub() Chamar(f, "BtnImprimir_Click"))
    End Function

    ''' <summary>
    ''' Focus goes to the number field first and then away to the tab control, so the lookup runs on
    ''' leaving the field, as it does for a user.
    ''' </summary>
    Private Function Buscar(ByVal f As frmEmissaoRPS, ByVal numero As String) As List(Of String)
        f.Msk_NumRps.Focus()
        f.Msk_NumRps.Text = numero
        Return ComMensagens(Sub() f.tbcEmsRps.Focus())
    End Function

    ''' <summary>Issues RPS 101 from the screen and looks it up again.</summary>
    Private Function EmitidaECarregada() As frmEmissaoRPS
        ' With the setup's numbers, issuing takes 101, so the lookup of 101 loads the receipt just
        ' saved.
        Dim f = AbrirEmissao()
        Preencher(f)
        Emitir(f)
        Buscar(f, "101")
        Return f
    End Function

    Private Function Relatorio() As DataRow
        ' Reads the first data row of the report the viewer shows. The cast fails if another
        ' report type is loaded.
        Return CType(Formularios.FrmRelatorio.CrystalReportViewer1.ReportSource, RelMovRPSVersao4).Data.Rows(0)
    End Function

    <Fact>
    Sub Emitir_GravaComMenorNumeroLivreEImprime()
        Dim f = AbrirEmissao()
        Preencher(f)
        Emitir(f)
        ' Single() also proves that exactly one receipt was written.
        Dim r = Consultar("SELECT NumNotRps, CodAti, PerAlq, VlrPIS, VlrCOFINS, VlrIR, VlrCSLL, NumDocTmd, NomTmd FROM TBMOVRPS").Rows.Cast(Of DataRow).Single()
        ' Worked values: the total is 300 + 100 = 400 and the rate is 2.5 from activity 1401. PIS
        ' is 0.65% = 2.60, COFINS 3% = 12, IR 1.5% = 6 and CSLL 1% = 4.
        Assert.Equal({101D, 1401D, 2.5D, 2.6D, 12D, 6D, 4D}, {0, 1, 2, 3, 4, 5, 6}.Select(Function(i) CDec(r(i))))
        Assert.Equal({"06990590000123", "CLIENTE X"}, {r(7), r(8)})
        Assert.Equal({"1 Pintura 2 150", "3 Reparo 1 100"}, Consultar("SELECT NumIte, DesSvc, QdeSvc, VlrUnt FROM TBMOVRPSITE ORDER BY NumIte").Rows.Cast(Of DataRow).Select(Function(i) String.Join(" ", i.ItemArray.Select(Function(x) CStr(x)))))
        ' The used number 100 stays flagged and 101 is flagged now too, while 102 stays free.
        Assert.Equal({100, 101}, Consultar("SELECT NumRPS FROM TbRpsArz WHERE FlgSit = 1 ORDER BY NumRPS").Rows.Cast(Of DataRow).Select(Function(i) CInt(i(0))))
        ' Issuing also stores the customer in TBTMD.
        Assert.Equal("CLIENTE X", Consultar("SELECT NomTmd FROM TBTMD WHERE NumDocTmd = '06990590000123'").Rows(0)(0))
        Assert.Equal({"101", "Reparo"}, {Relatorio()("NumNotRps").ToString, Relatorio()("DesSvc03")})
        ' After issuing, the form is emptied for the next receipt.
        Assert.Equal("", f.Cmb_Nome.Text)
    End Sub

    <Fact>
    Sub Emitir_TomadorComCepIniciadoEmZero_MostraOitoDigitosEGravaSemRedigitar()
        ' CepTmd holds the postal code as a number, so its leading zero is lost: 01310100 is
        ' stored as 1310100.
        Executar("INSERT INTO TBTMD (CodCadBic, NumDocTmd, NomTmd, TipDocTmd, DesEndTmd, NomCidTmd, CodEstTmd, NomBaiTmd, CepTmd) " &
                 "VALUES ('123456', '06990590000123', 'CLIENTE X', 1, 'RUA B, 2', 'SANTOS', 'SP', 'PRAIA', 1310100)")
        Dim f = AbrirEmissao()
        Preencher(f)
        ' Clearing the field and then leaving the document field makes the form reload the stored
        ' customer, postal code included.
        f.mskCep.Text = ""
        Chamar(f, "MskDocumento_LostFocus")
        Assert.Equal("01310100", f.mskCep.Text)
        ' The customer already exists, so the message is the one for an updated record.
        Assert.Equal({"Registro alterado com sucesso!"}, Emitir(f))
        ' The padded text is saved back as the same number.
        Assert.Equal(1310100, Consultar("SELECT CepTmd FROM TBMOVRPS").Rows(0)(0))
    End Sub

    <Fact>
    Sub Emitir_SemNomeSemAtividadeOuSemNumeroLivre_NaoGrava()
        Dim f = AbrirEmissao()
        Preencher(f)
        f.Cmb_Nome.Text = ""
        ' Each failed attempt shows one message. Preencher refills the form before the next
        ' attempt, so only one field is wrong at a time.
        Assert.Equal({"Nome deve ser informado!"}, Emitir(f))
        Preencher(f)
        ' 9999 is not in TBATI, so the activity lookup finds nothing.
        f.Txt_CodAti.Text = "9999"
        Chamar(f, "Txt_CodAti_Validated")
        Assert.Equal({"Código da Atividade deve ser informado!"}, Emitir(f))
        ' Flagging every number leaves none free for the receipt.
        Executar("UPDATE TbRpsArz SET FlgSit = 1")
        Preencher(f)
        Assert.Equal({"Não foi possível gravar o RPS, verifique suas AIDFs!"}, Emitir(f))
        ' Freeing all numbers again makes 100 the lowest free one, which is why the final receipt
        ' gets 100.
        Executar("UPDATE TbRpsArz SET FlgSit = 0")
        Preencher(f)
        ' A lone comma is not a number.
        f.txtQde03.Text = ","
        Assert.Equal({"Quantidade e Valor Unitário devem conter somente números!"}, Emitir(f))
        Assert.Empty(Consultar("SELECT 1 FROM TBMOVRPS").Rows)
        ' A line the database refuses leaves no receipt behind and keeps the typed input; the number stays usable.
        Preencher(f)
        f.txtServico03.Text = "Piso ≥ 10 m"
        ' Only the count is checked: one message, whatever its text.
        Assert.Single(Emitir(f))
        Assert.Empty(Consultar("SELECT 1 FROM TBMOVRPS").Rows)
        Assert.Equal("CLIENTE X", f.Cmb_Nome.Text)
        f.txtServico03.Text = "Piso de 10 m"
        Emitir(f)
        Assert.Equal(100, Consultar("SELECT NumNotRps FROM TBMOVRPS").Rows(0)(0))
    End Sub

    <Fact>
    Sub Buscar_TrazTodosOsCamposComoGravados()
        Dim f = AbrirEmissao()
        ' Activity 702 is used here, so the rate reloaded below is 5% rather than Preencher's
        ' 2.5%.
        Preencher(f, "702")
        f.cmbTipRec.SelectedIndex = 1
        f.CmbRetido.SelectedValue = "3"
        ' Each value goes through its LostFocus handler, so the totals are recalculated as they
        ' are after typing.
        For Each nome In {"txtDeducao", "txtVlrINSS", "txtVlrOtrRtn"}
            Cmp(f, nome).Text = "10,00"
            Chamar(f, nome & "_LostFocus")
        Next
        f.txtDesOtrRtn.Text = "TAXA"
        f.txtObs.Text = "Obs um"
        Dim campos = {"cmbTipDoc", "MskDocumento", "Cmb_Nome", "txtEndereco", "txtCidade", "cmbEstado", "txtBairro", "mskCep", "Txt_CodAti", "cmbDescAtividade",
                      "txtServico01", "txtQde01", "txtValorUnit01", "txtValorTot01", "txtServico02", "txtServico03", "txtQde03", "txtValorUnit03", "txtValorTot03",
                      "TxtTotServico", "txtDeducao", "txtBaseCalc", "txtVlrIssqn", "cmbTipRec", "CmbRetido", "txtVlrPIS", "txtVlrCOFINS", "txtVlrINSS",
                      "txtVlrIR", "txtVlrCSLL", "txtRetencoes", "txtVlrOtrRtn", "txtDesOtrRtn", "txtVlrLqd", "txtObs", "Msk_Emissao"}
        ' Snapshots each listed field as name=text, so a mismatch after the lookup names the field
        ' that changed.
        Dim antes = campos.Select(Function(c) c & "=" & Cmp(f, c).Text).ToList()
        Emitir(f)
        ' Issuing empties the form. The lookup must then restore each snapshotted field and show
        ' no message.
        Assert.Empty(Buscar(f, "101"))
        Assert.Equal(antes, campos.Select(Function(c) c & "=" & Cmp(f, c).Text))
        Assert.Equal("5,00", f.CmbAliquota.Text)
        ' A loaded receipt keeps its number and service lines locked. Only the observation stays
        ' editable, and cancelling is offered.
        Assert.Equal({False, False, True, True}, {f.Msk_NumRps.Enabled, f.txtServico01.Enabled, f.txtObs.Enabled, f.Cmd_Cancelar.Visible})
    End Sub

    <Fact>
    Sub AlterarObservacao_GravaSoAObservacao()
        Dim f = EmitidaECarregada()
        f.txtObs.Text = "Obs alterada"
        Assert.Contains("RPS alterada com sucesso!", Emitir(f))
        ' Grouping by Obs with its count yields one row with the new observation and count 1. So
        ' the change updated the stored receipt and added none.
        Assert.Equal("Obs alterada 1", String.Join(" ", Consultar("SELECT Obs, Count(*) FROM TBMOVRPS GROUP BY Obs").Rows(0).ItemArray))
        ' After saving, the number field is usable again and the value Campo reads under operacao
        ' is empty.
        Assert.Equal({True, ""}, {f.Msk_NumRps.Enabled, Campo(f, "operacao")})
    End Sub

    <Fact>
    Sub Cancelar_ExigeMotivoEGravaCancelamento()
        Dim f = EmitidaECarregada()
        ' The first click, made with no reason typed, is refused.
        Assert.Equal({"Motivo do Cancelamento deve ser informado!"}, ComMensagens(Sub() Chamar(f, "Cmd_Cancelar_Click")))
        f.Txt_Motivo.Text = "Valor errado"
        ' The message shows the number padded to nine digits.
        Assert.Equal({"RPS 000000101 foi cancelada!"}, ComMensagens(Sub() Chamar(f, "Cmd_Cancelar_Click")))
        ' FlgCan 1 marks the cancellation, which is stored with its reason.
        Assert.Equal("1 Valor errado", String.Join(" ", Consultar("SELECT FlgCan, DesMotCan FROM TBMOVRPS").Rows(0).ItemArray))
        Buscar(f, "101")
        ' Looking the receipt up again brings back the stored reason.
        Assert.Equal("Valor errado", f.Txt_Motivo.Text)
    End Sub

    <Fact>
    Sub ImprimirPelaBarra_MostraARpsCarregada()
        Dim f = EmitidaECarregada()
        ' The viewer opened by issuing is disposed, so the visibility check below passes only if
        ' the toolbar button opens the report again.
        Formularios.FrmRelatorio.Dispose()
        Dim mdi = Formularios.MdiPrincipal
        ' The handler is invoked with the toolbar button as sender and empty event args.
        ComMensagens(Sub() Chamar(mdi, "TlsImprimir_Click", mdi.TlsImprimir, EventArgs.Empty))
        Assert.True(Formularios.FrmRelatorio.Visible)
        Assert.Equal({"101", "CLIENTE X"}, {Relatorio()("NumNotRps").ToString, Relatorio()("NomTmd")})
    End Sub

    <Fact>
    Sub Buscar_InexistenteLimpaERetornadaNaoAlteraNemCancela()
        Dim f = AbrirEmissao()
        Preencher(f)
        Emitir(f)
        f.Cmb_Nome.Text = "X"
        ' 555 was never issued. The lookup reports this and clears the form, including the name
        ' typed just before.
        Assert.Equal({"RPS não encontrada!"}, Buscar(f, "555"))
        Assert.Equal({"", ""}, {f.Cmb_Nome.Text, f.Msk_NumRps.Text})
        ' A row in TbRetRps marks 101 as returned by the city.
        Executar("INSERT INTO TbRetRps (CodCadBic, NumRps) VALUES ('123456', 101)")
        Assert.Equal({"RPS já retornada pela prefeitura: não pode ser alterada nem cancelada."}, Buscar(f, "101"))
        ' A returned receipt can be viewed, but it can't be cancelled, printed again or changed.
        Assert.Equal({False, False, False}, {f.Cmd_Cancelar.Enabled, f.BtnImprimir.Enabled, f.txtObs.Enabled})
        ' Clearing the form re-enables the print button for a new receipt.
        Chamar(f, "Limpar_Click")
        Assert.True(f.BtnImprimir.Enabled)
    End Sub

    <Fact>
    Sub SemConfiguracao_RegimeNormalEAtividadeDaEmpresa()
        ' There is no configuration row and the company's main activity is 702. The form falls
        ' back to the Normal regime and to that activity, shown as 07.02.
        Executar("DELETE FROM TbCfg")
        Executar("UPDATE TBCRB SET CodAtiPrc = 702")
        Dim f = AbrirEmissao()
        Assert.Equal({"Normal", "07.02"}, {f.CmbRetido.Text, f.Txt_CodAti.Text})
    End Sub

    <Fact>
    Sub Valores_TotaisIssRetencoesLiquidoEDeducao()
        Dim f = AbrirEmissao()
        Preencher(f)
        Chamar(f, "txtVlrOtrRtn_LostFocus")
        ' Worked values: 2 × 150 = 300 and 1 × 100 = 100 give a total and base of 400, and ISS at
        ' 2.5% = 10. PIS is 2.60, COFINS 12, IR 6 and CSLL 4, so the net is 400 − 24.60 = 375.40.
        Assert.Equal({"300,00", "100,00", "400,00", "400,00", "10,00", "2,60", "12,00", "6,00", "4,00", "375,40"},
                     Textos(f, "txtValorTot01", "txtValorTot03", "TxtTotServico", "txtBaseCalc", "txtVlrIssqn", "txtVlrPIS", "txtVlrCOFINS", "txtVlrIR", "txtVlrCSLL", "txtVlrLqd"))
        f.cmbTipRec.SelectedIndex = 1
        ' Receipt type index 1 adds the 10,00 of ISS to the withholdings, making 24.60 + 10 =
        ' 34.60, and the net drops to 365.40.
        Assert.Equal({"10,00", "34,60", "365,40"}, Textos(f, "txtVlrIssqn", "txtRetencoes", "txtVlrLqd"))
        f.cmbTipRec.SelectedIndex = 3
        ' Index 3 sets the ISS to zero, and the net goes back to 375.40.
        Assert.Equal({"0,00", "375,40"}, Textos(f, "txtVlrIssqn", "txtVlrLqd"))
        f.cmbTipRec.SelectedIndex = 0
        f.Txt_CodAti.Text = "702"
        Chamar(f, "Txt_CodAti_Validated")
        f.txtDeducao.Text = "300,00"
        ' Activity 702 is selected first. The deduction limit is 60% of 400 = 240, so 300 is
        ' refused.
        Assert.Equal({"O Valor da Dedução não pode ser superior a 60% do Valor Total dos Serviços."}, ComMensagens(Sub() Chamar(f, "txtDeducao_LostFocus")))
        f.txtDeducao.Text = "200,00"
        Chamar(f, "txtDeducao_LostFocus")
        ' 200 is accepted: the base becomes 400 − 200 = 200, and ISS at 702's 5% rate is 10,00.
        Assert.Equal({"200,00", "10,00"}, Textos(f, "txtBaseCalc", "txtVlrIssqn"))
        ' A quantity that is no number leaves its line without a total; with no line left, no withholding is left.
        For Each linha In {"01", "04", "17", "03"}
            Cmp(f, "txtValorUnit" & linha).Text = "10,00"
            Cmp(f, "txtQde" & linha).Text = ","
            ComMensagens(Sub() Chamar(f, "txtQde" & linha & "_LostFocus"))
            Assert.Equal("", Cmp(f, "txtValorTot" & linha).Text)
        Next
        Assert.Equal({"0,00", "0,00"}, Textos(f, "txtVlrPIS", "txtVlrCOFINS"))
        f.txtDesconto.Text = "10,00"
        f.CancelarCampos()
        Assert.Equal("0,00", f.txtDesconto.Text)
    End Sub
End Class
