''' <summary>Comunicação › Importação › Retorno Transmissão: the city's return file marks issued RPS as transmitted.</summary>
Public Class RetornoRpsTests
    Implements IDisposable

    ''' <summary>
    ''' A single fixed temporary path, rewritten by each import and deleted in Dispose.
    ''' </summary>
    Private ReadOnly arquivo As String = IO.Path.Combine(IO.Path.GetTempPath(), "retorno_rps_teste.txt")

    Public Sub New()
        FecharFormularios()
        LimparBanco()
        CriarEmpresa("123456", "11222333000181", "EMPRESA UM", "senha1")
        ' RPS 1 and 2 issued by this company; 9 only by another one.
        For Each numero In {1, 2, 9}
            ' RPS 9 belongs to company 654321, so the import must treat it as not issued by the
            ' signed-in company.
            Executar("INSERT INTO TBMOVRPS (CodCadBic, NumNotRps, DatEmsRps) VALUES (@p0, @p1, CURRENT_DATE)", If(numero = 9, "654321", "123456"), numero)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FecharFormularios()
        IO.File.Delete(arquivo)
    End Sub

    ''' <summary>A RET1 line's data: RPS number, note number, verification code, date.</summary>
    Private Shared Function Rps(ByVal numero As Integer, ByVal nota As Integer, ByVal codVer As String, Optional ByVal data As String = "20240510") As String
        ' The fields are fixed-width: RPS and note numbers are padded to ten digits, the code is
        ' taken as given and the date is yyyyMMdd. For RPS 1, note 510 and code ABCDEFGHIJ the
        ' result is 00000000010000000510ABCDEFGHIJ20240510.
        Return numero.ToString("0000000000") & nota.ToString("0000000000") & codVer & data
    End Function

    ''' <summary>Writes a return file (header, RET1 lines, trailer), imports it with the form's button and returns the messages.</summary>
    Private Function Importar(ByVal inscricao As String, ByVal ParamArray linhas() As String) As List(Of String)
        Dim texto As New List(Of String) From {"RET0000001" & inscricao.PadRight(15)}
        For Each linha In linhas
            ' Sequence numbers count every line written so far plus one, so the first RET1 line
            ' gets 000002.
            texto.Add("RET1" & (texto.Count + 1).ToString("000000") & linha)
        Next
        ' The trailer carries its own sequence and the count of RET1 lines. For two lines it reads
        ' RET9000004000002.
        texto.Add("RET9" & (texto.Count + 1).ToString("000000") & linhas.Length.ToString("000000"))
        IO.File.WriteAllLines(arquivo, texto)
        Return Clicar(arquivo)
    End Function

    ''' <summary>Opens the form from the main menu (once), fills the path and clicks Importar.</summary>
    Private Function Clicar(ByVal caminho As String) As List(Of String)
        Dim form = Formularios.FrmImpRetRps
        ' The form is opened, by signing in and using the menu, only when it is not already
        ' showing, so a second import in the same test reuses it.
        If Not form.Visible Then ComMensagens(Sub() Chamar(Entrar("Admin", "senha1"), "RetornoRPSToolStripMenuItem_Click"))
        form.txtCaminho.Text = caminho
        Return ComMensagens(Sub() Chamar(form, "BtnImportar_Click"))
    End Function

    Private Function Log() As String()
        ' Each log row is rendered as its first cell followed by its message.
        Return Formularios.FrmImpRetRps.dgvLog.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value) & " " & CStr(r.Cells("MsgLog").Value)).ToArray()
    End Function

    Private Function Retornos() As String()
        Return Consultar("SELECT CodCadBic, NumRps, NumNot, CodVer, DatTrs FROM TbRetRps ORDER BY NumRps").Rows.Cast(Of DataRow)() _
            .Select(Function(r) String.Format("{0} {1} {2} {3} {4:yyyy-MM-dd}", CStr(r(0)).Trim, r(1), r(2), r(3), r(4))).ToArray()
    End Function

    <Fact>
    Sub Importar_GravaOsEmitidosERegistraODesconhecido()
        ' 9 is in the file but was not issued by this company, so it is logged and not stored.
        Dim mensagens = Importar("123456", Rps(1, 510, "ABCDEFGHIJ"), Rps(2, 520, "KLMNOPQRST", "20240511"), Rps(9, 530, "UVWXYZ0123"))
        Assert.Equal({"Arquivo processado com sucesso."}, mensagens)
        Assert.Equal({"123456 1 510 ABCDEFGHIJ 2024-05-10", "123456 2 520 KLMNOPQRST 2024-05-11"}, Retornos())
        Assert.Equal({"1 Importado Com Sucesso!", "2 Importado Com Sucesso!", "9 RPS Não Emitido!"}, Log())
        Assert.True(Formularios.FrmImpRetRps.PnlResultado.Visible)
    End Sub

    <Fact>
    Sub ImportarDeNovo_AtualizaSemDuplicar()
        Importar("123456", Rps(1, 510, "ABCDEFGHIJ"), Rps(2, 520, "KLMNOPQRST"))
        Dim mensagens = Importar("123456", Rps(1, 511, "ZZZZZZZZZZ", "20240601"), Rps(2, 520, "KLMNOPQRST"))
        Assert.Equal({"Arquivo processado com sucesso."}, mensagens)
        ' The second import overwrites RPS 1 with note 511, its new code and its new date, while
        ' RPS 2 still has a single row.
        Assert.Equal({"123456 1 511 ZZZZZZZZZZ 2024-06-01", "123456 2 520 KLMNOPQRST 2024-05-10"}, Retornos())
        Assert.Equal({"1 Registro Atualizado!", "2 Registro Atualizado!"}, Log())
    End Sub

    <Fact>
    Sub RpsRepetidoNoArquivo_GravadoUmaVez()
        Importar("123456", Rps(1, 510, "ABCDEFGHIJ"), Rps(1, 511, "ZZZZZZZZZZ"))
        ' The first occurrence of RPS 1 wins, and the second is only logged.
        Assert.Equal({"123456 1 510 ABCDEFGHIJ 2024-05-10"}, Retornos())
        Assert.Equal({"1 Importado Com Sucesso!", "1 Registro Repetido no Arquivo!"}, Log())
    End Sub

    <Fact>
    Sub ArquivoRecusado_MostraOMotivoENadaGrava()
        Assert.Equal({"Inscrição do arquivo selecionado diverge da inscrição do Login."}, Importar("654321", Rps(9, 530, "UVWXYZ0123")))
        Assert.Equal({"Linha 3: Data Inválida."}, Importar("123456", Rps(1, 510, "ABCDEFGHIJ"), Rps(2, 520, "KLMNOPQRST", "20241340")))
        Assert.Empty(Retornos())
        ' A refused file stores nothing, and the results panel stays hidden.
        Assert.False(Formularios.FrmImpRetRps.PnlResultado.Visible)
    End Sub

    <Fact>
    Sub SemArquivo_Recusado()
        Assert.Equal({"Informe o Arquivo a ser importado!"}, Clicar(""))
        ' Nothing has written the file before this call, so its path does not exist yet.
        Assert.Equal({"Arquivo a ser importado não existe."}, Clicar(arquivo))
    End Sub
End Class
