''' <summary>
''' Imports an AIDF text file of RPS numbers and verification codes, checks each entry against the
''' records already stored and against earlier entries of the same file, and shows one log row per
''' entry, coloured by outcome. Cmd_Caminho_Click picks the file and shows the processing panel.
''' BtnImportar_Click checks the path and validates the file through RPS.ValidarAquivoTxtRpsArz,
''' then calls ImportarAquivoTxtRpsArz, which reads the file, stages new entries in a typed table
''' and commits them through RPS.ImportarRpsArz when it reaches the AIDF9 line. The log table built
''' by CriarDataTableMsgLog and filled by AdicionarLinhaDataTableMsgLog is bound to dgvLog, whose
''' CellFormatting reads the message texts back to colour the rows. The form closes itself,
''' restoring the main menu through the shared HabilitaMenu field, whenever it loses activation.
''' </summary>
Public Class FrmImpArqRpsArz

    '==============================================================================================================================================================================
    '  Implementação p/ Gerar de RPS sequencia de Importação beta
    '==============================================================================================================================================================================

    '---------------------------------------------------------------------------------------------
    '   Menu Chamador
    '---------------------------------------------------------------------------------------------
    Dim MenuGeraArqRps As New HabilitaMenu

    '==============================================================================================================================================================================
    Private Sub FrmImpArqRpsArz_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' Any loss of activation, such as switching to another window, runs Fechar, which restores
        ' the main menu and closes this form.
        Fechar()
    End Sub

    ''' <summary>
    ''' On load the five function buttons of the shared menu are turned off, and both panels stay
    ''' hidden until a file is picked in Cmd_Caminho_Click.
    ''' </summary>
    Private Sub FrmImpArqRpsArz_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '----------------------------------------------------------------------------------------------------
        '   Desabilita todos os botões de funções 
        '----------------------------------------------------------------------------------------------------
        MenuGeraArqRps.HabilitarBotoes(False, False, False, False, False)

        '----------------------------------------------------------------------------------------------------
        '   formulário não visível 
        '----------------------------------------------------------------------------------------------------
        PnlProc.Visible = False
        PnlResultado.Visible = False
    End Sub


    '----------------------------------------------------------------------------------------
    '   Cancelar - Nova Implementação - 04-03-09
    '----------------------------------------------------------------------------------------
    Public Sub CancelarCampos()
        '------------------------------------------------------------------------------------
        '   Inicializa os campos
        '------------------------------------------------------------------------------------
        txtCaminho.Text = ""
        ' Unbinding the grid drops the log table of the last import; the next
        ' ImportarAquivoTxtRpsArz creates and binds a new one. Limpar and BtnCancelar both reset
        ' the form through this method.
        dgvLog.DataSource = Nothing
        dgvLog.Refresh()

        ' With both panels hidden, the user has to pick a file again before the processing panel
        ' reappears.
        PnlProc.Visible = False
        PnlResultado.Visible = False
    End Sub

    '-------------------------------------------------------------------------------------------------
    '   Fechar Formulário
    '--------------------------------------------------------------------------------------------------
    Private Sub Fechar()
        '------------------------------------------------------------------------------------
        '   Habilita Menu
        '------------------------------------------------------------------------------------
        MenuGeraArqRps.MostraMenuPrincipal()

        '------------------------------------------------------------------------------------
        '   Desabilita todos os botões de funções 
        '------------------------------------------------------------------------------------
        MenuGeraArqRps.HabilitarBotoes(False, False, False, False, False)

        '------------------------------------------------------------------------------------
        '   Fecha este Formulário
        '------------------------------------------------------------------------------------
        ' Under Mono a closing child raises Deactivate again: Fechar runs once, and closes only a form not already closing.
        RemoveHandler Deactivate, AddressOf FrmImpArqRpsArz_Deactivate
        If Visible Then Me.Close()
    End Sub


    '----------------------------------------------------------------------------------------------
    '    Botão para seleção do arquivo AIDF
    '----------------------------------------------------------------------------------------------
    Private Sub Cmd_Caminho_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_Caminho.Click

        ' The processing panel is hidden first, so it stays hidden if the dialog is cancelled,
        ' while txtCaminho keeps its previous text.
        PnlProc.Visible = False
        OpenFileDialog1.FileName = ""
        ' The dialog offers only files with the .aidf extension.
        OpenFileDialog1.Filter = "Arquivos AIDF|*.aidf"
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtCaminho.Text = OpenFileDialog1.FileName

            PnlResultado.Visible = False

            ' The processing panel is placed at top 90, the same position BtnImportar_Click later
            ' gives the result panel, so the two panels take turns in one spot.
            PnlProc.Visible = True
            PnlProc.Top = 90
        End If
    End Sub

    Private Sub Limpar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Limpar.Click
        CancelarCampos()
    End Sub

    Private Sub Sair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sair.Click
        Me.Close()
    End Sub

    Private Sub SalvarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalvarToolStripMenuItem.Click

    End Sub

    '-------------------------------------------------------------------------------------------------------------------------------------------------
    '   Adiciona linha data table de de  Mensagem Log
    '-------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub AdicionarLinhaDataTableMsgLog(ByVal dt As DataTable, ByVal NumRPS As Integer, ByVal CodVer As String, ByVal FlagImportaRegistro As Integer)
        ' Maps the flag set in ImportarAquivoTxtRpsArz to a log text. 0 means the entry was
        ' staged, 1 means the number is already stored or repeated in the file, 2 means the
        ' verification code is already stored or repeated, and any other value gives the error
        ' text. The first two texts must match the strings that dgvLog_CellFormatting compares
        ' against.
        Dim MsgLog As String
        If FlagImportaRegistro = 0 Then
            MsgLog = "Importado Com Sucesso!"
        ElseIf FlagImportaRegistro = 1 Then
            MsgLog = "Registro Já Existente!"
        ElseIf FlagImportaRegistro = 2 Then
            MsgLog = "Código Verificação Já Existe!"
        Else
            MsgLog = "Erro, Verifique!"
        End If

        ' The column names must match those created in CriarDataTableMsgLog, since the DataRow
        ' indexer throws for an unknown name.
        Dim RowNew As DataRow = dt.NewRow()

        ' NumRPS goes into a column with no DataType set, which DataColumn treats as String, so
        ' the integer is stored as text.
        RowNew("NumRPS") = NumRPS
        RowNew("CodVer") = CodVer
        RowNew("MsgLog") = MsgLog

        dt.Rows.Add(RowNew)
    End Sub

    '------------------------------------------------------------------------------------------------
    '   Criar DataTable de Msg de Log
    '------------------------------------------------------------------------------------------------
    Private Function CriarDataTableMsgLog() As DataTable
        '-------------------------------------------------------------------------------------------------------
        '   Criar data table com a estrutura
        '-------------------------------------------------------------------------------------------------------
        Dim DtTableMsgLog As New DataTable()

        ' Columns get the default String type and are added in this order. ImportarAquivoTxtRpsArz
        ' relies on that order when it sets widths and headers by index 0, 1 and 2.
        Dim Col As DataColumn = New DataColumn("NumRPS")
        DtTableMsgLog.Columns.Add(Col)

        Col = New DataColumn("CodVer")
        DtTableMsgLog.Columns.Add(Col)

        Col = New DataColumn("MsgLog")
        DtTableMsgLog.Columns.Add(Col)

        Return DtTableMsgLog
    End Function

    '-------------------------------------------------------------------------------------------------------------------------------------------------
    '   Troca Cor dependendo do resultado da importação.
    '-------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub dgvLog_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvLog.CellFormatting

        ' CellFormatting fires for every cell drawn, so the row style is set again for each cell
        ' of the row. Only the two exact texts from AdicionarLinhaDataTableMsgLog get black or
        ' blue. Every other text, including the verification-code and error messages, falls
        ' through to red.
        If dgvLog.Rows(e.RowIndex).Cells("MsgLog").Value = "Importado Com Sucesso!" Then
            dgvLog.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Black

        ElseIf dgvLog.Rows(e.RowIndex).Cells("MsgLog").Value = "Registro Já Existente!" Then
            dgvLog.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Blue

        Else
            dgvLog.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Red
        End If
    End Sub


    '-------------------------------------------------------------------------------------------------------------------------------------------------
    '   Importar Arquivo RPS ARZ.
    '-------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub BtnImportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnImportar.Click
        ' This RPS instance is used only for validation; ImportarAquivoTxtRpsArz creates its own.
        Dim RPS As New RPS
        ' The CodCadBic value held by MdiPrincipal is passed to validation and, in
        ' ImportarAquivoTxtRpsArz, is used to filter stored numbers and to fill the staged rows.
        Dim Inscricao As String = MdiPrincipal.CodCadBic

        '----------------------------------------------------------------------------------------------------------------
        '   Verificar se informou o nome do arquivo.
        '----------------------------------------------------------------------------------------------------------------
        If txtCaminho.Text = "" Then
            MsgBox("Informe o Arquivo a ser importado!", MsgBoxStyle.Information, "RPS Eletrônico")
            txtCaminho.Focus()
            Exit Sub
        End If

        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        '----------------------------------------------------------------------------------------------------------------
        '   Verificar se o arquivo existe.
        '----------------------------------------------------------------------------------------------------------------
        Dim MyFile As New System.IO.FileInfo(txtCaminho.Text)
        Dim MsgErroValidar As String

        If MyFile.Exists Then

            lblMensagemProcessamento.Text = "Validando arquivo, aguarde ... "
            lblMensagemProcessamento.Refresh()

            ' ValidarAquivoTxtRpsArz returns an empty string when the file passes. Any other text
            ' is shown to the user instead of importing.
            MsgErroValidar = RPS.ValidarAquivoTxtRpsArz(txtCaminho.Text, Inscricao)
        Else
            MsgBox("Arquivo a ser importado não existe.", MsgBoxStyle.Information, "RPS Eletrônico")
            txtCaminho.Focus()
            Exit Sub
        End If

        '----------------------------------------------------------------------------------------------------------------
        '   Importar Arquivo.
        '----------------------------------------------------------------------------------------------------------------
        If MsgErroValidar = "" Then
            ' ImportarAquivoTxtRpsArz shows its own error message before rethrowing, so this Catch
            ' only stops the click. That skips the success message and leaves the processing panel
            ' as it was.
            Try
                Call ImportarAquivoTxtRpsArz(txtCaminho.Text, Inscricao)
            Catch
                Exit Sub
            End Try

            ' Reached once the loop ends, either at the AIDF9 line or at the end of the file.
            MsgBox("Arquivo processado com sucesso.", MsgBoxStyle.Information, "RPS Eletrônico")

            ' The processing panel is reset and swapped for the result panel. The result panel is
            ' enlarged to 450, with the grid at 420, to show the log that was bound during the
            ' import.
            PnlProc.Visible = False
            PrgsBarImp.Value = 0
            lblProcessadoTotal.Text = ""

            PnlResultado.Visible = True
            PnlResultado.Top = 90
            PnlResultado.Height = 450
            dgvLog.Height = 420

        Else
            ' On a validation failure the status label is cleared, and the processing panel stays
            ' visible so the user can pick another file.
            lblMensagemProcessamento.Text = ""
            lblMensagemProcessamento.Refresh()
            MsgBox(MsgErroValidar, MsgBoxStyle.Information, "RPS Eletrônico")
        End If

    End Sub

    ''' <summary>
    ''' Reads the file line by line as UTF-8. Each AIDF1 line is checked against stored records and
    ''' against entries staged earlier from the same file, then logged, and staged if new. The AIDF9
    ''' line commits the staged table and ends the loop. Lines with any other prefix are skipped.
    ''' </summary>
    Private Sub ImportarAquivoTxtRpsArz(ByVal Caminho As String, ByVal Inscricao As String)
        Dim RPS As New RPS

        '------------------------------------------------------------------------------------------------
        '   Criar DataTable com a estrutura do RPS, para visualizar resultado.
        '------------------------------------------------------------------------------------------------
        Dim dtTableMsgLog As DataTable = CriarDataTableMsgLog()
        ' This typed staging table holds only entries that passed every check. The DataView over
        ' it lets RowFilter search the staged rows without changing the table itself.
        Dim TbRpsArzImporta As New DataSetRPS.TbRpsArzImportaDataTable
        Dim dvTbRpsArzImporta As New DataView(TbRpsArzImporta)

        '------------------------------------------------------------------------------------------------
        '   Ler arquivo.
        '------------------------------------------------------------------------------------------------
        Dim FileReader As System.IO.StreamReader
        FileReader = New System.IO.StreamReader(Caminho, System.Text.Encoding.UTF8)
        Dim StrOriginal As String

        ' The log table is bound before the loop, so rows added by AdicionarLinhaDataTableMsgLog
        ' reach the grid as they are added. Indexes 0, 1 and 2 follow the column order of
        ' CriarDataTableMsgLog.
        dgvLog.DataSource = dtTableMsgLog

        dgvLog.Columns(0).Width = 80
        dgvLog.Columns(0).HeaderText = "Número"
        dgvLog.Columns(1).Width = 120
        dgvLog.Columns(1).HeaderText = "Código Verificação"
        dgvLog.Columns(2).Width = 250
        dgvLog.Columns(2).HeaderText = "Ocorrência"

        '------------------------------------------------------------------------------------------------------------------
        '   Carrega informação do banco de dados.
        '   Começo arquivo.
        '------------------------------------------------------------------------------------------------------------------
        Try
            lblMensagemProcessamento.Text = "Carregando informações, aguarde ... "
            lblMensagemProcessamento.Refresh()

            ' Stored records are loaded into memory once, then searched for each line through the
            ' DataView's RowFilter instead of being queried line by line.
            Dim dataTableRPS As System.Data.DataTable = (RPS.CarregaRpsArz)
            Dim dataViewRPS As New DataView(dataTableRPS)

            lblMensagemProcessamento.Text = "Analisando informações, aguarde ... "
            lblMensagemProcessamento.Refresh()

            '--------------------------------------------------------------------------------------------------------------
            '   Setar barra de processamento.
            '--------------------------------------------------------------------------------------------------------------
            PrgsBarImp.Maximum = CInt(((FileReader.BaseStream.Length - 36) / 33))
            ' The Maximum set just above is an estimate from the stream length in bytes: a
            ' 366-byte file gives CInt((366 - 36) / 33) = 10 steps. A file under 36 bytes gives a
            ' negative Maximum, which ProgressBar rejects with an exception that lands in the
            ' Catch below.
            PrgsBarImp.ForeColor = Color.Blue
            PrgsBarImp.Value = 0

            '--------------------------------------------------------------------------------------------------------------
            '   Percorrer arquivo.
            '--------------------------------------------------------------------------------------------------------------
            Do While Not FileReader.EndOfStream

                '------------------------------------------------------------------------------------------------------------
                '   Ler linha do arquivo.
                '------------------------------------------------------------------------------------------------------------
                StrOriginal = FileReader.ReadLine

                '------------------------------------------------------------------------------------------------------------
                '   Analisar Header do lote.
                '------------------------------------------------------------------------------------------------------------
                If Mid(StrOriginal, 1, 5) = "AIDF1" Then

                    '--------------------------------------------------------------------------------------------------------
                    '   Exibir valor a ser processado.
                    '--------------------------------------------------------------------------------------------------------
                    lblProcessadoTotal.Text = "Número " & Mid(StrOriginal, 12, 10) & "    Código Verificação " & Mid(StrOriginal, 22, 10)

                    '--------------------------------------------------------------------------------------------------------
                    '   Andar barra de processamento.
                    '--------------------------------------------------------------------------------------------------------
                    If PrgsBarImp.Value + 1 <= PrgsBarImp.Maximum Then
                        ' Each AIDF1 line advances the bar by one but never past Maximum, because
                        ' the estimate can be lower than the real line count and a Value above
                        ' Maximum throws.
                        PrgsBarImp.Value = PrgsBarImp.Value + 1
                    End If

                    ' Explicit Refresh calls repaint the label and the bar while the loop keeps
                    ' the UI thread busy.
                    lblProcessadoTotal.Refresh()
                    PrgsBarImp.Refresh()

                    '--------------------------------------------------------------------------------------------------------
                    '   Verificar se número ou código verificação já existe.
                    '--------------------------------------------------------------------------------------------------------
                    Dim FlagImportaRegistro As Integer = 0
                    ' For a line whose characters 12 to 21 are 0000000123, the filter becomes
                    ' NumRPS = 0000000123 plus a CodCadBic test against Inscricao. The number is
                    ' compared numerically, so leading zeros do not matter. A match means the
                    ' number is already stored for this inscription, and the flag becomes 1.
                    dataViewRPS.RowFilter = "NumRPS = " & Mid(StrOriginal, 12, 10) & " and CodCadBic = '" & Inscricao & "'"

                    If dataViewRPS.Count > 0 Then
                        '----------------------------------------------------------------------------------------------------
                        '   True, pula linha.
                        '----------------------------------------------------------------------------------------------------
                        FlagImportaRegistro = 1
                    Else
                        '----------------------------------------------------------------------------------------------------
                        '   False, verificar se código verificação já existe
                        '----------------------------------------------------------------------------------------------------
                        dataViewRPS.RowFilter = "CodVer = '" & Mid(StrOriginal, 22, 10) & "'"

                        ' Characters 22 to 31 hold the verification code, compared as text. This
                        ' filter has no CodCadBic term, so a code stored under any inscription
                        ' gives flag 2.
                        If dataViewRPS.Count > 0 Then
                            '------------------------------------------------------------------------------------------------
                            '   True, pula linha.
                            '------------------------------------------------------------------------------------------------
                            FlagImportaRegistro = 2
                        End If
                    End If

                    '------------------------------------------------------------------------------------------------------------
                    '   Popular dataView de importação temporário.
                    '------------------------------------------------------------------------------------------------------------
                    If FlagImportaRegistro = 0 Then
                        ' Entries that pass the stored-record checks are also compared with rows
                        ' staged earlier from this same file. Within one file, the first
                        ' occurrence of a number or code is staged and later repeats get flag 1 or
                        ' 2.
                        dvTbRpsArzImporta.RowFilter = "NumRPS = " & Mid(StrOriginal, 12, 10)

                        If dvTbRpsArzImporta.Count > 0 Then
                            FlagImportaRegistro = 1
                        Else
                            dvTbRpsArzImporta.RowFilter = "CodVer = '" & Mid(StrOriginal, 22, 10) & "'"
                            If dvTbRpsArzImporta.Count > 0 Then
                                FlagImportaRegistro = 2
                            Else
                                ' CInt throws on a non-numeric number field. The exception goes to
                                ' the Catch below and aborts the import before anything is
                                ' committed.
                                TbRpsArzImporta.AddTbRpsArzImportaRow(Inscricao, CInt(Mid(StrOriginal, 12, 10)), Mid(StrOriginal, 22, 10))
                            End If
                        End If
                    End If

                    '------------------------------------------------------------------------------------------------------------
                    '   Adicionar Linha no DatTable da mensagem do log do formulário.
                    '------------------------------------------------------------------------------------------------------------
                    AdicionarLinhaDataTableMsgLog(dtTableMsgLog, CInt(Mid(StrOriginal, 12, 10)), Mid(StrOriginal, 22, 10), FlagImportaRegistro)

                    '------------------------------------------------------------------------------------------------------------
                    '   Analisar Trilha do lote.
                    '------------------------------------------------------------------------------------------------------------
                ElseIf Mid(StrOriginal, 1, 5) = "AIDF9" Then

                    '--------------------------------------------------------------------------------------------------------
                    '   Processamento da importação.
                    '--------------------------------------------------------------------------------------------------------
                    lblProcessadoTotal.Text = ""
                    ' Staged rows reach RPS.ImportarRpsArz only at this point. A file with no
                    ' AIDF9 line ends the loop at end of stream without calling it.
                    lblMensagemProcessamento.Text = "Efetivando importação, aguarde ... "
                    lblMensagemProcessamento.Refresh()

                    Call RPS.ImportarRpsArz(TbRpsArzImporta)

                    ' The bar is filled to Maximum regardless of how close the byte-based estimate
                    ' was.
                    PrgsBarImp.Value = PrgsBarImp.Maximum

                    '--------------------------------------------------------------------------------------------------------
                    '   Final da importação.
                    '--------------------------------------------------------------------------------------------------------
                    lblProcessadoTotal.Text = ""
                    ' The Exit Do that follows means no line after the first AIDF9 line is ever
                    ' read.
                    lblMensagemProcessamento.Text = ""

                    '--------------------------------------------------------------------------------------------------------
                    '   Finalizar importação.
                    '--------------------------------------------------------------------------------------------------------
                    Exit Do

                End If

            Loop

        Catch ex As Exception
            ' On any error the labels and the bar are reset and the message is shown. Throw then
            ' passes the original exception to BtnImportar_Click, whose Catch ends the click
            ' without the success message.
            lblMensagemProcessamento.Text = ""
            lblProcessadoTotal.Text = ""
            MsgBox("Erro" & Chr(13) & ex.Message, MsgBoxStyle.Information, "RPS Eletrônico")

            PrgsBarImp.Value = 0
            Throw
        Finally
            ' Closing the reader here releases the file on both the normal path and the error
            ' path.
            FileReader.Close()
        End Try
    End Sub

    '-------------------------------------------------------------------------------------------------
    '   Cancelar
    '-------------------------------------------------------------------------------------------------
    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        ' Clears the form in the same way as Limpar, through CancelarCampos.
        CancelarCampos()
    End Sub
End Class
