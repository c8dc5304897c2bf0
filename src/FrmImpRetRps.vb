''' <summary>
''' Imports a return file for transmitted RPS receipts and shows what happened to each receipt in
''' the dgvLog grid. The user picks a file with Cmd_Caminho, which shows PnlProc. BtnImportar then
''' checks that the path is filled and the file exists, and asks RPS.ValidarAquivoRetRps to validate
''' the file. Only when that returns an empty string does it call ImportarAquivoRetRps, which parses
''' RET1 lines into a TbRetRpsImporta table and hands the table to RPS.ImportarRetRps when the RET9
''' line arrives. dgvLog_CellFormatting colors each log row by its message text, and losing focus
''' closes the form through Fechar, which shows the main menu again.
''' </summary>
Public Class FrmImpRetRps

    '==============================================================================================================================================================================
    '  Importação do arquivo de retorno da transmissão de RPS
    '==============================================================================================================================================================================

    '---------------------------------------------------------------------------------------------
    '   Menu Chamador
    '---------------------------------------------------------------------------------------------
    Dim MenuImpRetRps As New HabilitaMenu

    '==============================================================================================================================================================================
    Private Sub FrmImpRetRps_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' Any deactivation, such as switching to another window, leads to Fechar and closes this
        ' form, so the form cannot stay open in the background.
        Fechar()
    End Sub

    Private Sub FrmImpRetRps_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MenuImpRetRps.HabilitarBotoes(False, False, False, False, False)
        ' Both panels start hidden. PnlProc appears only after a file is chosen, and PnlResultado
        ' only after an import attempt.
        PnlProc.Visible = False
        PnlResultado.Visible = False
    End Sub

    '----------------------------------------------------------------------------------------
    '   Cancelar
    '----------------------------------------------------------------------------------------
    Public Sub CancelarCampos()
        ' Puts the form back in its state after Load. Clearing txtCaminho means the next
        ' BtnImportar stops at the empty-path check until a new file is chosen.
        txtCaminho.Text = ""
        dgvLog.DataSource = Nothing
        PnlProc.Visible = False
        PnlResultado.Visible = False
    End Sub

    '-------------------------------------------------------------------------------------------------
    '   Fechar Formulário
    '--------------------------------------------------------------------------------------------------
    Private Sub Fechar()
        ' The main menu is shown again before Close runs, so it is back when this form goes away.
        MenuImpRetRps.MostraMenuPrincipal()
        MenuImpRetRps.HabilitarBotoes(False, False, False, False, False)

        ' Under Mono a closing child raises Deactivate again: Fechar runs once, and closes only a form not already closing.
        RemoveHandler Deactivate, AddressOf FrmImpRetRps_Deactivate
        If Visible Then Me.Close()
    End Sub

    '----------------------------------------------------------------------------------------------
    '    Botão para seleção do arquivo de retorno
    '----------------------------------------------------------------------------------------------
    Private Sub Cmd_Caminho_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_Caminho.Click
        ' Hiding the panel first means a cancelled dialog leaves it hidden, even if it was showing
        ' before.
        PnlProc.Visible = False
        ' Clearing FileName stops the dialog from offering the previous selection.
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtCaminho.Text = OpenFileDialog1.FileName
            ' A new selection hides the previous result panel, so the log of an older import is
            ' not shown beside a new path.
            PnlResultado.Visible = False
            PnlProc.Visible = True
            ' PnlProc and PnlResultado are both placed at Top 90, so they take turns in the same
            ' area of the form.
            PnlProc.Top = 90
        End If
    End Sub

    ''' <summary>
    ''' Limpar and BtnCancelar share this handler, and both only reset the fields without closing
    ''' the form.
    ''' </summary>
    Private Sub Limpar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Limpar.Click, BtnCancelar.Click
        CancelarCampos()
    End Sub

    Private Sub Sair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sair.Click
        Me.Close()
    End Sub

    '-------------------------------------------------------------------------------------------------------------------------------------------------
    '   Troca Cor dependendo do resultado da importação.
    '-------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub dgvLog_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvLog.CellFormatting
        ' The color follows the exact MsgLog text that ImportarAquivoRetRps writes: black for a
        ' successful import, blue for an update, and red for anything else, such as an RPS that
        ' was not issued or is repeated in the file. If a message string in the importer changes,
        ' this Select must change with it, or those rows turn red.
        Select Case dgvLog.Rows(e.RowIndex).Cells("MsgLog").Value
            Case "Importado Com Sucesso!"
                dgvLog.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Black
            Case "Registro Atualizado!"
                dgvLog.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Blue
            Case Else
                dgvLog.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Red
        End Select
    End Sub

    '-------------------------------------------------------------------------------------------------------------------------------------------------
    '   Importar Arquivo de Retorno.
    '-------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub BtnImportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnImportar.Click
        Dim RPS As New RPS
        ' Inscricao is passed to both validation and import, so every RPS that is checked and
        ' saved is tied to this one code.
        Dim Inscricao As String = MdiPrincipal.CodCadBic

        ' The checks run from cheapest to costliest: empty path, missing file, then full
        ' validation. Each failure shows a message and leaves the panels as they are.
        If txtCaminho.Text = "" Then
            MsgBox("Informe o Arquivo a ser importado!", MsgBoxStyle.Information, "RPS Eletrônico")
            Exit Sub
        End If
        If Not System.IO.File.Exists(txtCaminho.Text) Then
            MsgBox("Arquivo a ser importado não existe.", MsgBoxStyle.Information, "RPS Eletrônico")
            Exit Sub
        End If

        ' WaitCursor and Refresh are needed for the message to appear, because validation runs on
        ' the UI thread without returning control to the form.
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        lblMensagemProcessamento.Text = "Validando arquivo, aguarde ... "
        lblMensagemProcessamento.Refresh()

        ' The file is validated before any import. A non-empty return is the error text to show,
        ' and in that case ImportarAquivoRetRps is never called.
        Dim MsgErroValidar As String = RPS.ValidarAquivoRetRps(txtCaminho.Text, Inscricao)
        lblMensagemProcessamento.Text = ""
        If MsgErroValidar <> "" Then
            MsgBox(MsgErroValidar, MsgBoxStyle.Information, "RPS Eletrônico")
            Exit Sub
        End If

        ' A False return means an exception was already caught and reported inside
        ' ImportarAquivoRetRps, so no success message is shown. The result panel is shown in both
        ' cases, with whatever log rows were added.
        If ImportarAquivoRetRps(txtCaminho.Text, Inscricao) Then
            MsgBox("Arquivo processado com sucesso.", MsgBoxStyle.Information, "RPS Eletrônico")
        End If

        ' The progress display is reset so the next import starts from zero.
        PnlProc.Visible = False
        PrgsBarImp.Value = 0
        lblProcessadoTotal.Text = ""

        ' The result panel takes PnlProc's place at Top 90 and is made taller to hold the log
        ' grid.
        PnlResultado.Visible = True
        PnlResultado.Top = 90
        PnlResultado.Height = 450
        dgvLog.Height = 420
    End Sub

    ''' <summary>
    ''' Lê o arquivo linha a linha: RET1 de RPS não emitido ou repetido no arquivo só vai ao log; os
    ''' demais entram na fila (atualização se o RPS já tem retorno), gravada ao chegar a linha RET9.
    ''' </summary>
    Private Function ImportarAquivoRetRps(ByVal Caminho As String, ByVal Inscricao As String) As Boolean
        Dim RPS As New RPS
        ' The log table has four untyped columns. Below they are set up by index 0 to 3 in this
        ' order, and the grid formatting reads MsgLog by name.
        Dim dtTableMsgLog As New DataTable()
        dtTableMsgLog.Columns.Add("NumRPS")
        dtTableMsgLog.Columns.Add("NumNot")
        dtTableMsgLog.Columns.Add("CodVer")
        dtTableMsgLog.Columns.Add("MsgLog")
        ' Holds the rows queued for saving. Nothing reaches the database until the RET9 line
        ' passes this table to ImportarRetRps.
        Dim TbRetRpsImporta As New DataSetRPS.TbRetRpsImportaDataTable
        ' The whole file is read at once as UTF-8, giving one string per line.
        Dim Linhas() As String = System.IO.File.ReadAllLines(Caminho, System.Text.Encoding.UTF8)

        ' Binding first creates the four grid columns, so their widths and headers can be set
        ' straight away.
        dgvLog.DataSource = dtTableMsgLog
        dgvLog.Columns(0).Width = 80
        dgvLog.Columns(0).HeaderText = "Número"
        dgvLog.Columns(1).Width = 80
        dgvLog.Columns(1).HeaderText = "Nota"
        dgvLog.Columns(2).Width = 110
        dgvLog.Columns(2).HeaderText = "Código Verificação"
        dgvLog.Columns(3).Width = 180
        dgvLog.Columns(3).HeaderText = "Ocorrência"

        ' The bar counts every line, including lines that are neither RET1 nor RET9, so Maximum
        ' equals the line count and Value never passes it. When RET9 is not the last line, the bar
        ' stops short of full.
        PrgsBarImp.Maximum = Linhas.Length
        PrgsBarImp.Value = 0

        Try
            For Each StrOriginal As String In Linhas
                PrgsBarImp.Value = PrgsBarImp.Value + 1

                ' Fields are read by 1-based position with Mid: 1-4 is the type, 11-20 the RPS
                ' number, 21-30 the note number, 31-40 the code and 41-48 a date as yyyyMMdd. For
                ' example, "0000000123" at position 11 gives NumRps 123.
                If Mid(StrOriginal, 1, 4) = "RET1" Then
                    ' CInt raises on non-numeric text. The Catch then ends the whole import, and
                    ' nothing is saved unless RET9 was already processed.
                    Dim NumRps As Integer = CInt(Mid(StrOriginal, 11, 10))
                    Dim NumNot As Integer = CInt(Mid(StrOriginal, 21, 10))
                    Dim CodVer As String = Mid(StrOriginal, 31, 10)
                    ' This is the default message. Each check below may replace it, and the row is
                    ' logged whichever branch runs.
                    Dim MsgLog As String = "Importado Com Sucesso!"

                    lblProcessadoTotal.Text = "Número " & NumRps & "    Nota " & NumNot
                    lblProcessadoTotal.Refresh()

                    ' The order matters. An RPS that is not among the issued movements is reported
                    ' as such even when it also repeats. The repeat check only looks at rows
                    ' already queued, so the first occurrence is queued and later ones are only
                    ' logged.
                    If Not RPS.ExisteChaveMovRPS(Inscricao, NumRps) Then
                        MsgLog = "RPS Não Emitido!"
                    ElseIf TbRetRpsImporta.Select("NumRps = " & NumRps).Length > 0 Then
                        MsgLog = "Registro Repetido no Arquivo!"
                    Else
                        ' DateSerial takes the year from position 41, the month from 45 and the
                        ' day from 47, each converted from text to a number. The new row enters
                        ' the table in the Added state.
                        Dim Row As DataSetRPS.TbRetRpsImportaRow = TbRetRpsImporta.AddTbRetRpsImportaRow(Inscricao, NumRps, NumNot, CodVer, _
                            DateSerial(Mid(StrOriginal, 41, 4), Mid(StrOriginal, 45, 2), Mid(StrOriginal, 47, 2)))
                        ' Um RPS que já tem retorno vai como linha alterada: ImportarRetRps faz o UPDATE.
                        If RPS.ExisteChaveRetRPS(Inscricao, NumRps) > 0 Then
                            ' AcceptChanges moves the row from Added to Unchanged, and SetModified
                            ' then marks it Modified; SetModified only accepts an Unchanged row.
                            ' Left as Added, the row would be inserted rather than updated.
                            Row.AcceptChanges()
                            Row.SetModified()
                            MsgLog = "Registro Atualizado!"
                        End If
                    End If

                    ' Every RET1 line gets a log row with its parsed values, whether or not it was
                    ' queued.
                    dtTableMsgLog.Rows.Add(NumRps, NumNot, CodVer, MsgLog)

                ElseIf Mid(StrOriginal, 1, 4) = "RET9" Then
                    ' RET9 ends processing, and any lines after it are not read.
                    lblMensagemProcessamento.Text = "Efetivando importação, aguarde ... "
                    lblMensagemProcessamento.Refresh()

                    ' Every queued row is saved in this one call. If the file has no RET9 line,
                    ' the loop ends without reaching it.
                    Call RPS.ImportarRetRps(TbRetRpsImporta)

                    lblMensagemProcessamento.Text = ""
                    Exit For
                End If
            Next
            Return True

        Catch ex As Exception
            ' Any failure, whether from parsing, the existence checks or the save, clears the
            ' status text, shows the message and returns False, so the caller shows no success
            ' message.
            lblMensagemProcessamento.Text = ""
            MsgBox("Erro" & Chr(13) & ex.Message, MsgBoxStyle.Information, "RPS Eletrônico")
            Return False
        End Try
    End Function
End Class
