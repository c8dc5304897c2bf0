Imports System.IO
Imports System.IO.Compression

''' <summary>Utilitários: compressing a chosen file and the database backup.</summary>
Public Class UtilitariosTests
    Inherits TesteNaJanelaPrincipal

    <Fact>
    Sub CompactarArquivo_GzipAoLadoDoArquivoEscolhido()
        Dim original = Path.Combine(pasta, "lote01.txt")
        File.WriteAllText(original, "RPS1 conteúdo" & vbCrLf & New String("x"c, 5000))
        Menu("CompactarArquivo")
        Dim frm = Formularios.FrmCompactaArquivo
        EscolherArquivo(frm.OpenFileDialog1, original, Sub() Chamar(frm, "Cmd_Caminho_Click"))
        Assert.Equal({"Sucesso na compactação do arquivo!"}, ComMensagens(Sub() Chamar(frm, "BtnCompactar_Click")))
        ' The compressed file is expected beside the original with the extension changed to .RPS.
        ' Decompressing it must give back the original bytes.
        Using gz As New GZipStream(File.OpenRead(Path.Combine(pasta, "lote01.RPS")), CompressionMode.Decompress), copia As New MemoryStream
            gz.CopyTo(copia)
            Assert.Equal(File.ReadAllBytes(original), copia.ToArray())
        End Using
    End Sub

    <Fact>
    Sub CopiaDeSeguranca_CopiaOBanco()
        Menu("CópiaDeSegurança")
        ' A folder that does not exist makes the backup fail with an error message.
        Formularios.FrmCopiaSeguranca.Txt_Caminho.Text = Path.Combine(pasta, "falta")
        Assert.StartsWith("Erro ao fazer cópia de segurança.", Salvar(mdi).Single())
        Formularios.FrmCopiaSeguranca.Txt_Caminho.Text = pasta
        ' The server rewrites pages of an open database at any moment: shut it, so that file and copy can be compared.
        FirebirdSql.Data.FirebirdClient.FbConnection.ClearAllPools()
        Dim servidor As New FirebirdSql.Data.Services.FbConfiguration(Conexao().ConnectionString)
        servidor.DatabaseShutdown(FirebirdSql.Data.Services.FbShutdownMode.Forced, 0)
        Try
            Dim mensagens = Salvar(mdi)
            Dim copia = Directory.GetFiles(pasta).Single()
            ' The copy, the only file in the folder, is named RPS_ followed by fourteen digits and
            ' .BKP.
            Assert.Matches("^RPS_\d{14}\.BKP$", Path.GetFileName(copia))
            Assert.Equal({"Cópia de Segurança salva em " & pasta & "\" & Path.GetFileName(copia)}, mensagens)
            Assert.Equal(File.ReadAllBytes(ArquivoBanco), File.ReadAllBytes(copia))
        Finally
            ' The database is brought back online in Finally, so later tests can connect even if
            ' an assert fails.
            servidor.DatabaseOnline()
        End Try
    End Sub
End Class
