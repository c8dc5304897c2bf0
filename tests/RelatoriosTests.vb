Imports CrystalDecisions.CrystalReports.Engine

''' <summary>Relatórios: the report lists, shown in FrmRelatorio.</summary>
Public Class RelatoriosTests
    Inherits TesteNaJanelaPrincipal

    ''' <summary>
    ''' Three receipts are created: 1 and 2 in March 2024 and 3 in April, so a March period selects
    ''' 1 and 2.
    ''' </summary>
    Public Sub New()
        CriarRps(1, #3/10/2024#)
        CriarRps(2, #3/20/2024#)
        CriarRps(3, #4/5/2024#)
    End Sub

    ''' <summary>The report the viewer shows, once the job that opened it showed no message.</summary>
    Private Function Relatorio(Of T As ReportClass)(ByVal mensagens As List(Of String), ByVal titulo As String) As T
        Assert.Empty(mensagens)
        Assert.True(Formularios.FrmRelatorio.Visible)
        Assert.Equal(titulo, Formularios.FrmRelatorio.Text)
        ' Assert.IsType returns the source already cast to T, and it fails if the viewer holds
        ' another report type.
        Return Assert.IsType(Of T)(Formularios.FrmRelatorio.CrystalReportViewer1.ReportSource)
    End Function

    Private Function Numeros(ByVal rel As ReportClass, ByVal coluna As String) As Integer()
        ' The numbers come back in row order, so the asserts also check the report's ordering.
        Return rel.Data.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r(coluna))).ToArray()
    End Function

    ''' <summary>Opens FrmRelacaoRPS from the menu item and prints the period; returns the messages shown.</summary>
    Private Function Periodo(ByVal item As String, ByVal inicio As String, ByVal fim As String) As List(Of String)
        Menu(item)
        Dim frm = Formularios.FrmRelacaoRPS
        ' Dates are typed day first, as dd/MM/yyyy.
        frm.Msk_PerIni.Text = inicio
        frm.Msk_PerFin.Text = fim
        Return ComMensagens(Sub() Chamar(frm, "BtnImprimir_Click"))
    End Function

    <Fact>
    Sub RelacaoDeRps_MostraOsRpsDoPeriodo()
        Dim rel = Relatorio(Of RelRelacaoRps)(Periodo("RelaçãoDeRPS", "01/03/2024", "31/03/2024"), "Relação de RPS - RPS Eletrônico")
        Assert.Equal({1, 2}, Numeros(rel, "NumNotRps"))
        Assert.Equal(100.5D, CDec(rel.Data.Rows(0)("TotSvc")))
    End Sub

    <Fact>
    Sub RelacaoDeRps_VerificaAsDatas()
        ' There are three refusals: a start after the end, 31 February, and a January period with
        ' no receipts. None of them opens the viewer.
        Assert.Equal({"Período Inicial deve ser menor que o Período Final!"}, Periodo("RelaçãoDeRPS", "31/03/2024", "01/03/2024"))
        Assert.Equal({"Data 31/02/2024 Inválida!"}, Periodo("RelaçãoDeRPS", "31/02/2024", "01/03/2024"))
        Assert.Equal({"Não existem dados para o período informado!"}, Periodo("RelaçãoDeRPS", "01/01/2024", "31/01/2024"))
        Assert.False(Formularios.FrmRelatorio.Visible)
    End Sub

    <Fact>
    Sub RelacaoDeRpsTransmitido_SoOsQueTemRetorno()
        ' Only receipt 2 is marked as transmitted, so it alone has a return.
        Transmitir(2, #3/21/2024#)
        Dim rel = Relatorio(Of RelRelacaoRetornoRPS)(Periodo("RelaçãoDeRetornoDeRPS", "01/03/2024", "30/04/2024"), "Relação de RPS Transmitido - RPS Eletrônico")
        Assert.Equal({2}, Numeros(rel, "NumNotRps"))
        Assert.Equal({77}, Numeros(rel, "NumNot"))
    End Sub

    <Fact>
    Sub RelacaoDeRpsNaoEmitidos_NumerosAindaLivres()
        ' With no receipt numbers in TbRpsArz, the report has nothing to list.
        Assert.Equal({"Não existem dados!"}, Menu("RelaçãoDeAIDF"))
        Assert.False(Formularios.FrmRelatorio.Visible)
        For Each n In {3, 4, 5}
            ' Number 3 is flagged as used while 4 and 5 are free, and only the free ones are
            ' listed.
            Executar("INSERT INTO TbRpsArz (CodCadBic, NumRPS, CodVer, FlgSit) VALUES ('123456', @p0, @p1, @p2)", n, "CODIGO000" & n, If(n = 3, 1, 0))
        Next
        Assert.Equal({4, 5}, Numeros(Relatorio(Of RelRelacaoAIDF)(Menu("RelaçãoDeAIDF"), "Relação de AIDF - RPS Eletrônico"), "NumRps"))
    End Sub

    <Fact>
    Sub RelacaoDeRpsNaoTransmitido_SemRetorno()
        Transmitir(2, #3/21/2024#)
        Dim rel = Relatorio(Of RelRelacaoRpsSemRetorno)(Menu("RelaçãoDeRPSNãoTransmitido"), "Relação de RPS Não Transmitido")
        ' Receipt 2 was transmitted, which leaves 1 and 3.
        Assert.Equal({1, 3}, Numeros(rel, "NumNotRps"))
    End Sub
End Class
