Option Strict Off
Option Explicit On

Imports System.IO

Public Class FrmCopiaSeguranca
    Private MenuCopiaSeguranca As New HabilitaMenu
    Dim dir As String
    Dim dirBancoDados As String


    Private Sub Cmd_Caminho_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_Caminho.Click
        FolderBrowserDialog1.ShowDialog()
        ' The dialog result is not checked; on cancel SelectedPath keeps its seeded value, so the
        ' text stays as it was.
        Txt_Caminho.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        CancelarCampos()
    End Sub


    Private Sub FrmCopiaSeguranca_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Fechar()
    End Sub

    Private Sub FrmCopiaSeguranca_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        MenuCopiaSeguranca.HabilitarBotoes(True, False, False, True, False)
        Txt_Caminho.Text = My.Application.Info.DirectoryPath

        ' Seeds the dialog so browsing starts at the folder shown.
        FolderBrowserDialog1.SelectedPath = Txt_Caminho.Text

        ' Pega o diretório pai do que está o RPS eletrônico
        dir = Directory.GetParent(My.Application.Info.DirectoryPath).ToString
        ' Pega o diretório onde está o banco de dados
        dirBancoDados = Directory.GetParent(dir).ToString
    End Sub

    ''' <summary>
    ''' Fecha o formulário de cópia de segurança
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Fechar()
        MenuCopiaSeguranca.MostraMenuPrincipal()
        ' All False, undoing the buttons enabled in Load.
        MenuCopiaSeguranca.HabilitarBotoes(False, False, False, False, False)
        ' Under Mono a closing child raises Deactivate again: Fechar runs once, and closes only a form not already closing.
        RemoveHandler Deactivate, AddressOf FrmCopiaSeguranca_Deactivate
        If Visible Then Me.Close()
    End Sub

    Public Sub CancelarCampos()
        Txt_Caminho.Text = My.Application.Info.DirectoryPath

        FolderBrowserDialog1.SelectedPath = Txt_Caminho.Text

    End Sub

    Private Sub Limpar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Limpar.Click
        CancelarCampos()
    End Sub

    Private Sub Sair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sair.Click
        Me.Close()
    End Sub

    Private Sub SalvarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalvarToolStripMenuItem.Click
        SalvarCampos()
    End Sub

    Private Sub BtnSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalvar.Click
        SalvarCampos()
    End Sub

    Public Sub SalvarCampos()
        Try
            ' O cursor do mouse muda para aparecer o relógio
            Me.Cursor = Cursors.WaitCursor

            ' Second-resolution timestamp, so two saves within the same second produce the same
            ' file name.
            Dim NomeArquivo As String = "RPS_" & Format(Date.Now, "yyyyMMddHHmmss") & ".BKP"
            If Txt_Caminho.Text = "" Then
                MsgBox("Caminho para gravação deve ser informado!", MsgBoxStyle.Information, "RPS Eletrônico")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            ' Efetua a cópia de segurança do banco de dados
            FileCopy(dirBancoDados & "\DBRPS.FDB", Txt_Caminho.Text & "\" & NomeArquivo)
            MsgBox("Cópia de Segurança salva em " & Txt_Caminho.Text & "\" & NomeArquivo, MsgBoxStyle.Information, "Cópia de Segurança")

        Catch ex As Exception
            ' Any copy failure is reported, and the form stays open.
            MsgBox("Erro ao fazer cópia de segurança." & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Atenção")
        Finally
            ' O cursor do mouse volta ao normal
            Me.Cursor = Cursors.Default

        End Try
    End Sub
End Class
