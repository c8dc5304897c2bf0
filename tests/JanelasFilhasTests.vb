''' <summary>Every child window of the main window closes back to the main menu, however it is closed.</summary>
Public Class JanelasFilhasTests
    Implements IDisposable

    Public Sub New()
        FecharFormularios()
        LimparBanco()
        CriarEmpresa("123456", "11222333000181", "EMPRESA UM", "senha1")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FecharFormularios()
    End Sub

    <Fact>
    Sub FecharPeloXPelaTrocaOuPeloCodigo_VoltaAoMenu()
        Dim mdi = Entrar("Admin", "senha1")
        Dim erros As New List(Of Exception)
        ' Exceptions thrown on the UI thread while DoEvents runs the message loop reach
        ' Application.ThreadException rather than the test. They are collected here and must be
        ' empty at the end.
        Dim registrar As Threading.ThreadExceptionEventHandler = Sub(s, e) erros.Add(e.Exception)
        AddHandler Application.ThreadException, registrar
        Try
            ' Each menu item is opened and closed three times, once for each way of closing it.
            For Each item In {"Empresa", "Tomador", "Usuario", "Configuração", "EmitirRPS", "RelaçãoDeRPS", "GerarArquivoDeRPS",
                              "NFEOffLine", "RetornoRPS", "CompactarArquivo", "CópiaDeSegurança"}
                For Each modo In {"X", "Deactivate", "Fechar"}
                    Dim filho = Abrir(mdi, item)
                    ' While a child is open the Cadastro menu is hidden. Closing must show it
                    ' again and leave no MDI child behind.
                    Assert.False(mdi.CadastroToolStripMenuItem.Visible)
                    ComMensagens(Sub()
                                     Select Case modo
                                         Case "X" : filho.Close()
                                         Case "Deactivate" : Chamar(filho, filho.Name & "_Deactivate")
                                         Case Else : Chamar(filho, "Fechar")
                                     End Select
                                     ' Processes pending window messages, so that closes which
                                     ' were posted rather than run at once have finished before
                                     ' the asserts.
                                     Application.DoEvents()
                                 End Sub)
                    Assert.True(filho.IsDisposed, item & " " & modo)
                    Assert.True(mdi.CadastroToolStripMenuItem.Visible, item & " " & modo)
                    Assert.Empty(mdi.MdiChildren)
                Next
            Next
        Finally
            ' The handler is removed in Finally so that it does not outlive this test, even when
            ' an assert fails.
            RemoveHandler Application.ThreadException, registrar
        End Try
        Assert.Empty(erros)
    End Sub
End Class
