''' <summary>
''' Main MDI window: on load it copies session data from the login form, and it opens each child
''' form inside itself at the top-left corner with that child's own File menu hidden. The shared
''' Save, Clear and Print toolbar buttons are passed to whichever child is active, matched by the
''' child's Name. After every child is opened, the HabilitaMenu helper is asked to show the main
''' menu. Two report items query RPS.Emitir and show the rows in the report viewer form. Logging off
''' sets a flag before closing, so the close handler leaves the login form open.
''' </summary>
Public Class MdiPrincipal
    ''' <summary>
    ''' Menu and toolbar helper: all five buttons are disabled on load, and MostraMenuPrincipal is
    ''' called after each child form opens.
    ''' </summary>
    Private Menu As New HabilitaMenu
    ''' <summary>
    ''' True only between the logoff click and FormClosed, where it is reset to False; it tells
    ''' FormClosed not to close the login form.
    ''' </summary>
    Private FlgLogf As Boolean
    ''' <summary>
    ''' Session values copied from the login form in Load; Documento and CodCadBic are cleared on
    ''' logoff, and CodCadBic is the key Imprimir passes to RPS.Emitir.
    ''' </summary>
    Public Documento, CodCadBic, UsuarioAtivo As String

    Private Sub EmpresaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmpresaToolStripMenuItem.Click
        ' Setting MdiParent before Show makes the form open inside this window; the position is
        ' set after Show. Each menu handler below follows this same pattern, using the form's
        ' default instance, so a repeat click reuses the same form.
        frmCadEmpresa.MdiParent = Me
        frmCadEmpresa.Show()
        frmCadEmpresa.Left = 0
        frmCadEmpresa.Top = 0
        frmCadEmpresa.MenuArquivo.Visible = False

        Menu.MostraMenuPrincipal()
    End Sub

    Private Sub EmitirRPSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmitirRPSToolStripMenuItem.Click
        frmEmissaoRPS.MdiParent = Me
        frmEmissaoRPS.Show()
        frmEmissaoRPS.Left = 0
        frmEmissaoRPS.Top = 0
        frmEmissaoRPS.MenuArquivo.Visible = False

        Menu.MostraMenuPrincipal()
    End Sub

    Private Sub MdiPrincipal_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' A normal close also closes the login form; after logoff the login form stays open for
        ' the next session.
        If FlgLogf = False Then
            FrmLogin.Close()
        End If
        FlgLogf = False
        ' The flag is cleared again so a later instance starts with the normal close behaviour.
        Me.Dispose()
    End Sub

    Private Sub MdiPrincipal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The version label of the login form is appended to this window's caption.
        Me.Text = Me.Text & " " & FrmLogin.lblVersao.Text
        Me.Documento = FrmLogin.MskDocumento.Text
        CodCadBic = FrmLogin.TxtInsMun.Text
        UsuarioAtivo = FrmLogin.cmbCodUsr.Text
        Dim II As Integer
        If FrmLogin.LstWEmpresas.SelectedItems.Count > 0 Then
            ' II is still 0 here, so this reads the first selected index; the ToString result is
            ' converted back to Integer on assignment.
            II = FrmLogin.LstWEmpresas.SelectedIndices(II).ToString
            ' Mid takes up to 100 characters from position 38 (1-based); a 50-character item
            ' yields characters 38 to 50, which is 13 characters.
            Lbl_TlS_Empresa.Text = Mid(FrmLogin.LstWEmpresas.Items.Item(II).Text, 38, 100) & " - " & UsuarioAtivo
        Else
            ' With nothing selected, the first list item is used, trimmed.
            Lbl_TlS_Empresa.Text = Mid(FrmLogin.LstWEmpresas.Items.Item(0).Text, 38, 100).Trim & " - " & UsuarioAtivo
        End If
        ' All five flags are False, so every button starts disabled until a child form is opened.
        Menu.HabilitarBotoes(False, False, False, False, False)
        Me.Visible = True
    End Sub

    Private Sub TomadorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TomadorToolStripMenuItem.Click
        frmCadTmd.MdiParent = Me
        frmCadTmd.Show()
        frmCadTmd.Left = 0
        frmCadTmd.Top = 0
        frmCadTmd.MenuArquivo.Visible = False

        Menu.MostraMenuPrincipal()
    End Sub

    Private Sub EfetuarLogofToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EfetuarLogofToolStripMenuItem.Click
        ' The flag must be set before Close so FormClosed skips closing the login form.
        FlgLogf = True
        Documento = ""
        Me.CodCadBic = ""
        FrmLogin.Show()
        ' The login form's load handler is called directly so its initialization runs again on the
        ' form just shown.
        FrmLogin.FrmLogin_Load(FrmLogin, e)
        Me.Close()
    End Sub

    Private Sub TlsSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TlsSalvar.Click
        ' A ToolStripItem's ToString returns its Text, so only a button captioned exactly "Salvar"
        ' does anything here.
        Select Case sender.ToString
            Case "Salvar"
                ' Dispatch is by the active child's Name; children not listed, such as
                ' FrmRelacaoRPS or FrmImpRetRps, are ignored.
                Select Case ActiveMdiChild.Name
                    Case "frmCadEmpresa"
                        frmCadEmpresa.SalvarCampos()
                    Case "frmCadTmd"
                        frmCadTmd.SalvarCampos()
                    Case "frmEmissaoRPS"
                        frmEmissaoRPS.SalvarCampos()
                    Case "FrmGeraArqRps"
                        FrmGeraArqRps.SalvarCampos()
                    Case "FrmCadUsuario"
                        FrmCadUsuario.SalvarCampos()
                    Case "FrmCompactaArquivo"
                        FrmCompactaArquivo.SalvarCampos()
                    Case "FrmCopiaSeguranca"
                        FrmCopiaSeguranca.SalvarCampos()
                    Case "FrmConfiguracao"
                        FrmConfiguracao.SalvarCampos()

                End Select
        End Select
    End Sub

    Private Sub TlsCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TlsCancela.Click
        Select Case sender.ToString
            Case "Limpar"
                ' This list differs from the save list: it includes FrmRelacaoRPS and omits
                ' FrmCompactaArquivo.
                Select Case ActiveMdiChild.Name
                    Case "frmCadEmpresa"
                        frmCadEmpresa.CancelarCampos()
                    Case "frmCadTmd"
                        frmCadTmd.CancelarCampos()
                    Case "frmEmissaoRPS"
                        frmEmissaoRPS.CancelarCampos()
                    Case "FrmRelacaoRPS"
                        FrmRelacaoRPS.CancelarCampos()
                    Case "FrmGeraArqRps"
                        FrmGeraArqRps.CancelarCampos()
                    Case "FrmCadUsuario"
                        FrmCadUsuario.CancelarCampos()
                    Case "FrmCopiaSeguranca"
                        FrmCopiaSeguranca.CancelarCampos()
                    Case "FrmConfiguracao"
                        FrmConfiguracao.CancelarCampos()

                End Select
        End Select
    End Sub


    Private Sub TlsImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TlsImprimir.Click
        Select Case sender.ToString
            Case "Imprimir"
                ' Only these two children respond to Print.
                Select Case ActiveMdiChild.Name
                    Case "frmEmissaoRPS"
                        frmEmissaoRPS.ImprimirRel()
                    Case "FrmRelacaoRPS"
                        FrmRelacaoRPS.ImprimirRel()

                End Select
        End Select
    End Sub

    Private Sub GerarArquivoDeRPSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GerarArquivoDeRPSToolStripMenuItem.Click
        FrmGeraArqRps.MdiParent = Me
        FrmGeraArqRps.Show()
        FrmGeraArqRps.Left = 0
        FrmGeraArqRps.Top = 0
        FrmGeraArqRps.MenuArquivo.Visible = False

        Menu.MostraMenuPrincipal()
    End Sub

    Private Sub RelaçãoDeRPSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RelaçãoDeRPSToolStripMenuItem.Click
        FrmRelacaoRPS.MdiParent = Me
        FrmRelacaoRPS.Show()
        FrmRelacaoRPS.Left = 0
        FrmRelacaoRPS.Top = 0
        FrmRelacaoRPS.MenuArquivo.Visible = False
        ' Both relation menus share this default instance and set Text and CodigoRelatorio after
        ' Show, so choosing the other item changes the form that is already open (code 2 here, 5
        ' for transmitted).
        FrmRelacaoRPS.Text = "Relação de RPS"
        FrmRelacaoRPS.CodigoRelatorio = 2

        Menu.MostraMenuPrincipal()

    End Sub

    Private Sub NFEOffLineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NFEOffLineToolStripMenuItem.Click
        FrmImpArqRpsArz.MdiParent = Me
        FrmImpArqRpsArz.Show()
        FrmImpArqRpsArz.Left = 0
        FrmImpArqRpsArz.Top = 0
        FrmImpArqRpsArz.MenuArquivo.Visible = False

        Menu.MostraMenuPrincipal()
    End Sub

    Private Sub RetornoRPSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RetornoRPSToolStripMenuItem.Click
        FrmImpRetRps.MdiParent = Me
        FrmImpRetRps.Show()
        FrmImpRetRps.Left = 0
        FrmImpRetRps.Top = 0
        FrmImpRetRps.MenuArquivo.Visible = False

        Menu.MostraMenuPrincipal()
    End Sub

    Private Sub RelaçãoDeRetornoDeRPSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RelaçãoDeRetornoDeRPSToolStripMenuItem.Click
        FrmRelacaoRPS.MdiParent = Me
        FrmRelacaoRPS.Show()
        FrmRelacaoRPS.Left = 0
        FrmRelacaoRPS.Top = 0
        FrmRelacaoRPS.MenuArquivo.Visible = False
        FrmRelacaoRPS.Text = "Relação de RPS Transmitido"
        FrmRelacaoRPS.CodigoRelatorio = 5

        Menu.MostraMenuPrincipal()

    End Sub

    Private Sub RelaçãoDeAIDFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RelaçãoDeAIDFToolStripMenuItem.Click
        ' Type 6 selects the AIDF report layout in Imprimir.
        Imprimir(6)
    End Sub

    ''' <summary>
    ''' Runs report TipRel for the current CodCadBic and shows it in FrmRelatorio, using the wait
    ''' cursor while it works.
    ''' </summary>
    Private Sub Imprimir(ByVal TipRel As Integer)
        Dim objRPS As New RPS
        Dim dt As DataTable


        Me.Cursor = Cursors.WaitCursor

        ' Only the report type and CodCadBic vary; the other arguments are passed as 0 and
        ' Date.MinValue.
        dt = objRPS.Emitir(TipRel, Me.CodCadBic, 0, 0, Date.MinValue, Date.MinValue, 0)

        ' With no rows, the cursor is restored before exiting, because the restore at the end is
        ' skipped.
        If dt.Rows.Count = 0 Then
            MsgBox("Não existem dados!", MsgBoxStyle.Information, "RPS Eletrônico")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        ' The viewer's previous report is released before a new one is assigned.
        FrmRelatorio.LiberarRelatorio()
        ' 6 gives the AIDF layout; any other value, such as 8 from the menu, gives the
        ' not-transmitted layout.
        If TipRel = 6 Then
            Dim rpt As New RelRelacaoAIDF
            rpt.SetDataSource(dt)
            FrmRelatorio.Text = "Relação de AIDF - RPS Eletrônico"
            FrmRelatorio.CrystalReportViewer1.ReportSource = rpt
        Else
            Dim rpt As New RelRelacaoRpsSemRetorno
            rpt.SetDataSource(dt)
            FrmRelatorio.Text = "Relação de RPS Não Transmitido"
            FrmRelatorio.CrystalReportViewer1.ReportSource = rpt
        End If

        FrmRelatorio.Show()
        Me.Cursor = Cursors.Default

    End Sub
    Private Sub UsuarioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsuarioToolStripMenuItem.Click
        FrmCadUsuario.MdiParent = Me
        FrmCadUsuario.Show()
        FrmCadUsuario.Left = 0
        FrmCadUsuario.Top = 0
        FrmCadUsuario.MenuArquivo.Visible = False

        Menu.MostraMenuPrincipal()
    End Sub

    Private Sub CompactarArquivoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompactarArquivoToolStripMenuItem.Click
        FrmCompactaArquivo.MdiParent = Me
        FrmCompactaArquivo.Show()
        FrmCompactaArquivo.Left = 0
        FrmCompactaArquivo.Top = 0
        FrmCompactaArquivo.MenuArquivo.Visible = False

        Menu.MostraMenuPrincipal()
    End Sub

    Private Sub CópiaDeSegurançaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CópiaDeSegurançaToolStripMenuItem.Click
        FrmCopiaSeguranca.MdiParent = Me
        FrmCopiaSeguranca.Show()
        FrmCopiaSeguranca.Left = 0
        FrmCopiaSeguranca.Top = 0
        FrmCopiaSeguranca.MenuArquivo.Visible = False

        Menu.MostraMenuPrincipal()
    End Sub

    Private Sub RelaçãoDeRPSNãoTransmitidoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RelaçãoDeRPSNãoTransmitidoToolStripMenuItem.Click
        ' 8 takes the non-AIDF branch of Imprimir.
        Imprimir(8)
    End Sub

    Private Sub ConfiguraçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfiguraçãoToolStripMenuItem.Click
        ' Same child-opening pattern as the other menu items.
        FrmConfiguracao.MdiParent = Me
        FrmConfiguracao.Show()
        FrmConfiguracao.Left = 0
        FrmConfiguracao.Top = 0
        FrmConfiguracao.MenuArquivo.Visible = False

        Menu.MostraMenuPrincipal()
    End Sub

End Class
