Imports System.IO
Imports System.IO.Compression

''' <summary>Comunicação: the RPS file exported for the city and the AIDF file imported from it.</summary>
Public Class ComunicacaoTests
    Inherits TesteNaJanelaPrincipal

    ''' <summary>Gera Arquivo de RPS for the month, saved from the main window's Salvar button; returns the messages shown.</summary>
    Private Function Exportar(ByVal ano As String, ByVal mes As Integer) As List(Of String)
        ' Menu clicks the item; the export form is then reached through its default instance to
        ' fill it.
        Menu("GerarArquivoDeRPS")
        Dim frm = Formularios.FrmGeraArqRps
        frm.Txt_Caminho.Text = pasta
        frm.Txt_Ano.Text = ano
        ' The combo's index is zero-based, so month 3 selects index 2.
        frm.Cmb_Mes.SelectedIndex = mes - 1
        Return Salvar(mdi)
    End Function

    Private Function Linhas(ByVal arquivo As String) As String()
        ' The export is gzip-compressed text. Lines are split on either line ending, and empty
        ' entries are dropped.
        Using leitor As New StreamReader(New GZipStream(File.OpenRead(Path.Combine(pasta, arquivo)), CompressionMode.Decompress))
            Return leitor.ReadToEnd().Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function

    Private Function Arquivos() As String()
        Return Directory.GetFiles(pasta).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f).ToArray()
    End Function

    <Fact>
    Sub GerarArquivo_GzipComOsRpsDoMes()
        CriarRps(1, #3/10/2024#)
        CriarRps(2, #3/20/2024#, #3/21/2024#)
        CriarRps(3, #3/25/2024#)
        CriarRps(4, #4/5/2024#)
        ' RPS 3 gets a city return, which counts it as transmitted. RPS 4 lies in April. Only RPS
        ' 1 and 2 of March are expected in the file.
        Transmitir(3, #3/26/2024#)
        Assert.Equal({"Arquivo de exportação gerado com sucesso!"}, Exportar("2024", 3))
        Assert.Equal({"RPS_123456_202403_01.RPS"}, Arquivos())
        Dim l = Linhas("RPS_123456_202403_01.RPS")
        ' Each exported RPS gives an RPS2 line and an RPS3 (item) line. The cancelled RPS 2 adds
        ' an RPS4 line, and RPS9 closes the file.
        Assert.Equal({"RPS1", "RPS2", "RPS3", "RPS2", "RPS3", "RPS4", "RPS9"}, l.Select(Function(x) x.Substring(0, 4)))
        ' The header holds sequence 000001, the inscription 123456 and blank padding before the
        ' final "1".
        Assert.Equal("RPS1000001123456         1", l(0))
        ' The line holds sequence 000002 and then RPS number 1 in ten digits, followed later by
        ' the customer's name.
        Assert.StartsWith("RPS20000020000000001" & "4" & "CLIENTE 1 ", l(1))
        Assert.StartsWith("RPS300000301SERVICO ", l(2))
        ' The item line ends with the item's quantity and unit value from CriarRps (2 and 50,25),
        ' zero-padded with two implied decimals: 000000200 and 0000000000005025.
        Assert.EndsWith("000000200" & "0000000000005025", l(2))
        Assert.StartsWith("RPS20000040000000002", l(3))
        ' The cancellation line carries the date 20240321 and the motive "ERRO" given to RPS 2.
        Assert.StartsWith("RPS400000620240321ERRO ", l(5))
        Assert.Equal("RPS9000007000002", l(6))
    End Sub

    <Fact>
    Sub GerarArquivo_QuinhentosRpsPorArquivo()
        CriarRps(1, #3/10/2024#, quantidade:=501)
        Assert.Equal({"Arquivo de exportação gerado com sucesso!"}, Exportar("2024", 3))
        Assert.Equal({"RPS_123456_202403_01.RPS", "RPS_123456_202403_02.RPS"}, Arquivos())
        Assert.Equal("RPS9001002000500", Linhas("RPS_123456_202403_01.RPS").Last())
        Dim segundo = Linhas("RPS_123456_202403_02.RPS")
        Assert.StartsWith("RPS20000020000000501", segundo(1))
        ' The second file numbers its lines from 1 again: header, RPS 501, its item and a trailer
        ' counting 1.
        Assert.Equal("RPS9000004000001", segundo(3))
    End Sub

    <Fact>
    Sub GerarArquivo_AnoInvalidoOuSemMovimento_NaoGera()
        CriarRps(1, #3/10/2024#)
        ' The year is checked first, so 1899 is refused before any search for RPS.
        Assert.Equal({"Informe o exercício de referência maior que 1900!"}, Exportar("1899", 3))
        Assert.Equal({"Não existe movimento no período informado!"}, Exportar("2024", 2))
        Assert.Equal({"Não existe movimento no período informado!"}, Exportar("2100", 2))
        Assert.Empty(Arquivos())
    End Sub

    ''' <summary>An AIDF file of the inscription: header, one AIDF1 line per number (number and code), trailer with their count.</summary>
    Private Function Importar(ByVal inscricao As String, ByVal ParamArray numeros() As String) As List(Of String)
        ' The header is "AIDF0", its line number 000001 and the inscription padded to 15
        ' characters.
        Dim linhas As New List(Of String) From {"AIDF0000001" & inscricao.PadRight(15)}
        For Each n In numeros
            ' The line number is taken from the count before the line is added, so the numbers
            ' continue 000002, 000003 and so on.
            linhas.Add("AIDF1" & Format(linhas.Count + 1, "000000") & n)
        Next
        ' The trailer counts only the number lines, not the header.
        linhas.Add("AIDF9" & Format(linhas.Count + 1, "000000") & Format(numeros.Length, "000000"))
        Dim arquivo = Path.Combine(pasta, "AIDF0.aidf")
        File.WriteAllLines(arquivo, linhas)
        Menu("NFEOffLine")
        Dim frm = Formularios.FrmImpArqRpsArz
        ' The file dialog opened by Cmd_Caminho_Click is answered with the written file.
        EscolherArquivo(frm.OpenFileDialog1, arquivo, Sub() Chamar(frm, "Cmd_Caminho_Click"))
        Return ComMensagens(Sub() Chamar(frm, "BtnImportar_Click"))
    End Function

    Private Function Log() As String()
        ' The import log is read from the grid's DataTable, one text per line in the form number,
        ' code and message.
        Return CType(Formularios.FrmImpArqRpsArz.dgvLog.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("NumRPS") & " " & r("CodVer") & " " & r("MsgLog"))).ToArray()
    End Function

    Private Function Autorizados() As String()
        Return Consultar("SELECT NumRPS, CodVer, FlgSit FROM TbRpsArz ORDER BY NumRPS").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0) & " " & r(1) & " " & r(2))).ToArray()
    End Function

    <Fact>
    Sub ImportarAidf_GravaOsNumerosLivres()
        Assert.Equal({"Arquivo processado com sucesso."}, Importar("123456", "0000000010ABCDEFGH10", "0000000011ABCDEFGH11"))
        Assert.Equal({"10 ABCDEFGH10 0", "11 ABCDEFGH11 0"}, Autorizados())
        Assert.Equal({"10 ABCDEFGH10 Importado Com Sucesso!", "11 ABCDEFGH11 Importado Com Sucesso!"}, Log())
    End Sub

    <Fact>
    Sub ImportarAidf_NumeroOuCodigoJaExistente()
        ' Number 10 already exists with flag 1, and that row must be left as it was.
        Executar("INSERT INTO TbRpsArz (CodCadBic, NumRPS, CodVer, FlgSit) VALUES ('123456', 10, 'ABCDEFGH10', 1)")
        ' An entry is refused when its number or its code already exists, in the table or earlier
        ' in the same file. The second 12 is refused for its number, and 13 for reusing 12's code.
        Importar("123456", "0000000010ZZZZZZZZZZ", "0000000011ABCDEFGH10", "0000000012ABCDEFGH12", "0000000012YYYYYYYYYY", "0000000013ABCDEFGH12")
        Assert.Equal({"10 ABCDEFGH10 1", "12 ABCDEFGH12 0"}, Autorizados())
        Assert.Equal({"10 ZZZZZZZZZZ Registro Já Existente!", "11 ABCDEFGH10 Código Verificação Já Existe!", "12 ABCDEFGH12 Importado Com Sucesso!",
                      "12 YYYYYYYYYY Registro Já Existente!", "13 ABCDEFGH12 Código Verificação Já Existe!"}, Log())
    End Sub

    <Fact>
    Sub ImportarAidf_ArquivoInvalido_NaoGrava()
        Assert.Equal({"Inscrição do arquivo selecionado diverge da inscrição do Login."}, Importar("654321", "0000000010ABCDEFGH10"))
        ' The checks stop the whole file. A wrong inscription, or a number lower than the line
        ' before, saves nothing.
        Assert.Equal({"Linha 3: Número do RPS do registro da linha anterior não pode ser maior que atual."}, Importar("123456", "0000000011ABCDEFGH11", "0000000010ABCDEFGH10"))
        Assert.Empty(Autorizados())
    End Sub
End Class
