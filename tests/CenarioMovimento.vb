Imports System.Reflection

''' <summary>Rows and files the report, export, import and utility tests start from.</summary>
Friend Module CenarioMovimento
    ''' <summary>RPS numero onwards (quantidade of them) of company 123456, each with one item (2 x 50,25), as the emission screen stores them; cancelled when given a date.</summary>
    Friend Sub CriarRps(ByVal numero As Integer, ByVal emissao As Date, Optional ByVal cancelamento As Object = Nothing, Optional ByVal quantidade As Integer = 1)
        Executar("EXECUTE BLOCK (n INTEGER = @p0, ate INTEGER = @p1, d DATE = @p2, c DATE = @p3) AS BEGIN WHILE (n <= ate) DO BEGIN " &
                 "INSERT INTO TBMOVRPS (CodCadBic, NumDocTmd, NumNotRps, DatEmsRps, CodAti, VlrDed, FlgCan, DesMotCan, DatCan, IssRet, NomTmd, TipDocTmd, InsMunTmd, InsEstTmd, " &
                 "NomCidTmd, CodEstTmd, DesEndTmd, NomBaiTmd, CepTmd, TlfTmd, EmlTmd, PerAlq, VlrDsc, DatLan, CodUsrIsr, Vrs, Obs, VlrPIS, VlrCOFINS, VlrINSS, VlrIR, VlrCSLL, VlrOtrRtn, DesOtrRtn) " &
                 "VALUES ('123456', '12345678909', :n, :d, 101, 0, IIF(:c IS NULL, 0, 1), IIF(:c IS NULL, '', 'ERRO'), :c, 0, 'CLIENTE ' || :n, 1, '', '', 'CIDADE', 'SP', 'RUA B, 2', 'BAIRRO', " &
                 "12345000, '1133334444', 'c@d.com', 2, 0, CURRENT_DATE, 'Admin', '4', '', 0, 0, 0, 0, 0, 0, ''); " &
                 "INSERT INTO TBMOVRPSITE (CodCadBic, NumNotRps, NumIte, DesSvc, QdeSvc, VlrUnt) VALUES ('123456', :n, 1, 'SERVICO', 2, 50.25); n = n + 1; END END",
                 numero, numero + quantidade - 1, emissao, If(cancelamento, DBNull.Value))
    End Sub

    ''' <summary>The city's return of RPS numero (note 77), so that it counts as transmitted.</summary>
    Friend Sub Transmitir(ByVal numero As Integer, ByVal data As Date)
        Executar("INSERT INTO TbRetRps (CodCadBic, NumRps, NumNot, CodVer, DatTrs) VALUES ('123456', @p0, 77, 'ABCDEFGHIJ', @p1)", numero, data)
    End Sub

    Friend Function PastaTemporaria() As String
        Dim pasta = IO.Path.Combine(IO.Path.GetTempPath(), "rps_testes_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(pasta)
        Return pasta
    End Function

    ''' <summary>Runs an action while the given file dialog, once it opens, is answered with the file, as a user types it and presses Open.</summary>
    Friend Sub EscolherArquivo(ByVal dialogo As FileDialog, ByVal arquivo As String, ByVal acao As Action)
        ' Opened in the file's folder: the folder Mono's dialog remembers from an earlier run may be gone.
        dialogo.InitialDirectory = IO.Path.GetDirectoryName(arquivo)
        Dim interno = Function(nome As String)
                          Dim t = dialogo.GetType()
                          Do While t.GetField(nome, BindingFlags.Instance Or BindingFlags.NonPublic) Is Nothing
                              t = t.BaseType
                          Loop
                          Return t.GetField(nome, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dialogo)
                      End Function
        Dim relogio As New Timer With {.Interval = 50}
        AddHandler relogio.Tick, Sub()
                                     If CType(interno("form"), Form).Visible Then
                                         CType(interno("fileNameComboBox"), ComboBox).Text = arquivo
                                         CType(interno("openSaveButton"), Button).PerformClick()
                                     End If
                                 End Sub
        relogio.Start()
        Try
            acao()
        Finally
            relogio.Dispose()
        End Try
    End Sub
End Module

''' <summary>Tests that start at the main window of company 123456 (Admin logged in), with activity 101 and a temporary folder of their own.</summary>
Public MustInherit Class TesteNaJanelaPrincipal
    Implements IDisposable

    Protected ReadOnly mdi As MdiPrincipal
    Protected ReadOnly pasta As String = PastaTemporaria()

    Protected Sub New()
        FecharFormularios()
        LimparBanco()
        CriarEmpresa("123456", "11222333000181", "EMPRESA UM", "senha1")
        Executar("INSERT INTO TBATI (CodAti, AlqAti, DesAti) VALUES (101, 2, 'ATIVIDADE')")
        mdi = Entrar("Admin", "senha1")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FecharFormularios()
        IO.Directory.Delete(pasta, True)
    End Sub

    ''' <summary>Clicks a menu item of the main window; returns the messages shown.</summary>
    Protected Function Menu(ByVal item As String) As List(Of String)
        Return ComMensagens(Sub() Chamar(mdi, item & "ToolStripMenuItem_Click"))
    End Function
End Class
