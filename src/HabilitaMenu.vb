Option Explicit On

Public Class HabilitaMenu
    ''' <summary>
    ''' Each flag sets one toolbar item by its fixed position: Salvar sets index 0, Excluir 1,
    ''' Cancelar 2, Imprimir 4 and Ajuda 5, and index 3 is never touched. The parameter order does
    ''' not match the index order, so callers must pass by meaning, not by position. Fewer than six
    ''' toolbar items makes the indexer throw.
    ''' </summary>
    Public Sub HabilitarBotoes(ByVal Salvar As Boolean, ByVal Imprimir As Boolean, ByVal Excluir As Boolean, ByVal Cancelar As Boolean, ByVal Ajuda As Boolean)
        With MdiPrincipal.TlpMenu.Items
            .Item(0).Enabled = Salvar
            .Item(1).Enabled = Excluir
            .Item(2).Enabled = Cancelar
            .Item(4).Enabled = Imprimir
            .Item(5).Enabled = Ajuda
        End With
    End Sub
    ''' <summary>
    ''' Toggles the main menu as one group, with the Cadastro item's current visibility choosing the
    ''' direction. If Cadastro is visible, all six items are hidden and disabled; otherwise all six
    ''' are shown and enabled. Two calls in a row restore the starting state, and any item out of
    ''' step with Cadastro is forced to match it.
    ''' </summary>
    Public Sub MostraMenuPrincipal()
        If MdiPrincipal.CadastroToolStripMenuItem.Visible = True Then
            With MdiPrincipal
                .CadastroToolStripMenuItem.Visible = False
                .CadastroToolStripMenuItem.Enabled = False
                .MovimentaçãoToolStripMenuItem.Visible = False
                .MovimentaçãoToolStripMenuItem.Enabled = False
                .RelatorioToolStripMenuItem.Visible = False
                .RelatorioToolStripMenuItem.Enabled = False
                .ComunicaçãoToolStripMenuItem.Visible = False
                .ComunicaçãoToolStripMenuItem.Enabled = False
                .UtilitáriosToolStripMenuItem.Visible = False
                .UtilitáriosToolStripMenuItem.Enabled = False
                .LogoffToolStripMenuItem.Visible = False
                .LogoffToolStripMenuItem.Enabled = False
            End With
        Else
            With MdiPrincipal
                .CadastroToolStripMenuItem.Visible = True
                .CadastroToolStripMenuItem.Enabled = True
                .MovimentaçãoToolStripMenuItem.Visible = True
                .MovimentaçãoToolStripMenuItem.Enabled = True
                .RelatorioToolStripMenuItem.Visible = True
                .RelatorioToolStripMenuItem.Enabled = True
                .ComunicaçãoToolStripMenuItem.Visible = True
                .ComunicaçãoToolStripMenuItem.Enabled = True
                .UtilitáriosToolStripMenuItem.Visible = True
                .UtilitáriosToolStripMenuItem.Enabled = True
                .LogoffToolStripMenuItem.Visible = True
                .LogoffToolStripMenuItem.Enabled = True
            End With
        End If
    End Sub
End Class
