''' <summary>
''' Lets the user pick one file and compress it through a ZipUtil instance into a file at the same
''' path with the extension ".RPS". Picking the file fills both the text box and the target name,
''' and either the button or the Salvar menu item then runs SalvarCampos. Losing focus closes the
''' form and restores the main menu through HabilitaMenu.
''' </summary>
Public Class FrmCompactaArquivo

#Region "Declarações"
    Private MenuCompactaArquivo As HabilitaMenu = New HabilitaMenu

    ''' <summary>
    ''' Set only in Cmd_Caminho_Click; SalvarCampos passes it to CompressFile as the target path.
    ''' </summary>
    Private newFileName As String

    Private m_zipUtil As ZipUtil
#End Region

#Region "Eventos do form"
    ''' <summary>
    ''' The form closes whenever it loses focus, for example when the user switches to another
    ''' window.
    ''' </summary>
    Private Sub FrmCompactaArquivo_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Call Fechar()
    End Sub
    Private Sub FrmCompactaArquivo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        MenuCompactaArquivo.HabilitarBotoes(True, False, False, False, False)
    End Sub
#End Region

#Region "Procedimentos e Funções"
    Private Sub Fechar()
        MenuCompactaArquivo.MostraMenuPrincipal()
        MenuCompactaArquivo.HabilitarBotoes(False, False, False, False, False)
        ' Under Mono a closing child raises Deactivate again: Fechar runs once, and closes only a form not already closing.
        RemoveHandler Deactivate, AddressOf FrmCompactaArquivo_Deactivate
        If Visible Then Me.Close()
    End Sub
#End Region
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        m_zipUtil = New ZipUtil
        ' Clearing both names means neither dialog opens with a preset file.
        Me.OpenFileDialog1.FileName = ""
        Me.SaveFileDialog1.FileName = ""
    End Sub
    Private Sub Cmd_Caminho_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cmd_Caminho.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Txt_Caminho.Text = Me.OpenFileDialog1.FileName
            ' The package goes beside the chosen file: "C:\dados\lote01.txt" gives "C:\dados\lote01.RPS".
            newFileName = System.IO.Path.ChangeExtension(Txt_Caminho.Text, ".RPS")
            SaveFileDialog1.FileName = newFileName
        End If
    End Sub

    Private Sub BtnCompactar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnCompactar.Click
        SalvarCampos()
    End Sub
    Private Sub SairToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()
    End Sub
    Private Sub SalvarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SalvarToolStripMenuItem.Click
        SalvarCampos()
    End Sub
    Sub SalvarCampos()
        ' An empty path shows a warning and does not attempt compression.
        If Txt_Caminho.Text.Length > 0 Then
            Try
                Me.m_zipUtil.CompressFile(Txt_Caminho.Text, newFileName)
                MessageBox.Show("Sucesso na compactação do arquivo!", "Compactação", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The path is cleared only on success, so after an error it stays in place for
                ' another try.
                Txt_Caminho.Text = ""
            Catch ex As Exception
                ' Chr(13) + Chr(10) puts the exception message on its own line below the generic
                ' error text.
                MessageBox.Show("Houve um erro na compactação do arquivo!" + Chr(13) + Chr(10) + ex.Message, "Compactação", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            MessageBox.Show("Informe um arquivo!", "Compactação", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub
End Class
