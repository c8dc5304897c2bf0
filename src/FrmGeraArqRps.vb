' Lets the user choose a reference month, year and output folder, then runs rps.Exportar over that
' whole month. Load fills the month list, selects the current month and year, and sets the folder
' to the application directory. SalvarCampos checks the inputs, builds the month's first and last
' dates and the file prefix, calls the export, and then resets month and year to today. When the
' form is deactivated, Fechar runs; it restores the main menu and closes the form.
Imports System.Windows.Forms


Public Class FrmGeraArqRps
    ''' <summary>
    ''' Holds the toolbar state. Load enables some buttons, and Fechar disables all of them and
    ''' shows the main menu again.
    ''' </summary>
    Private MenuGeraArqRps As HabilitaMenu = New HabilitaMenu
    Dim caminho As String

#Region "EVENTOS"
    ''' <summary>
    ''' Any deactivation of this form, such as switching to another window, runs Fechar and so
    ''' closes the form.
    ''' </summary>
    Private Sub FrmGeraArqRps_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Fechar()
    End Sub

    Private Sub FrmGeraArqRps_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MenuGeraArqRps.HabilitarBotoes(True, False, False, True, False)
        CarregaCombos()
        CarregaDados()
        Txt_Caminho.Text = My.Application.Info.DirectoryPath

        ' CarregaDados already passed the path to the dialog, but at that point the text box was
        ' still unfilled, so the dialog gets the path again here.
        FolderBrowserDialog1.SelectedPath = Txt_Caminho.Text
    End Sub

#End Region

    Private Sub CarregaCombos()
        Dim CmbMes As ComboBox = Me.Cmb_Mes

        ' The months are added in calendar order, so SelectedIndex + 1 is the month number that
        ' CarregaDados and SalvarCampos rely on. Items are only ever added, so calling this a
        ' second time would list each month twice.
        With CmbMes
            .Items.Add("Janeiro")
            .Items.Add("Fevereiro")
            .Items.Add("Março")
            .Items.Add("Abril")
            .Items.Add("Maio")
            .Items.Add("Junho")
            .Items.Add("Julho")
            .Items.Add("Agosto")
            .Items.Add("Setembro")
            .Items.Add("Outubro")
            .Items.Add("Novembro")
            .Items.Add("Dezembro")

        End With
        CmbMes = Nothing
    End Sub

    ''' <summary>
    ''' Also serves as the reset after an export and for Limpar or Cancelar. It sets month and year
    ''' back to today but leaves the folder text unchanged.
    ''' </summary>
    Private Sub CarregaDados()

        Dim mes As Integer
        Dim ano As Integer

        mes = Month([Today])
        ano = Year([Today])

        Txt_Ano.Text = ano
        ' For example, a day in March gives month 3, which selects index 2.
        Cmb_Mes.SelectedIndex = mes - 1
        Me.FolderBrowserDialog1.SelectedPath = Me.Txt_Caminho.Text

    End Sub

    Public Sub SalvarCampos()
        Dim rps As New RPS
        Dim dataini, datafim As DateTime
        Dim dt As DataTable
        Dim mes As Integer
        Dim arq As String

        Me.Cursor = Cursors.WaitCursor

        ' The file prefix is the trimmed company code between "RPS_" and "_", and it is passed to
        ' Exportar.
        arq = "RPS_" & Trim(MdiPrincipal.CodCadBic) & "_"

        If Txt_Caminho.Text = "" Then
            Call MsgBox("Caminho para gravação deve ser informado!", MsgBoxStyle.Information, "RPS Eletrônico")
            Me.Cursor = Cursors.Default

            Exit Sub
        End If

        If Not VerificarCampos() Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' Dates are built as day.month.year text. For April 2024 this gives "01.4.2024" as the
        ' start and "30.4.2024" as the end.
        dataini = CDate("01" & "." & Cmb_Mes.SelectedIndex + 1 & "." & Txt_Ano.Text)
        mes = Cmb_Mes.SelectedIndex + 1
        ' Months 1, 3, 5, 7, 8, 10 and 12 end on day 31, months 4, 6, 9 and 11 end on day 30, and
        ' only February reaches the else branch.
        If (mes = 1) Or (mes = 3) Or (mes = 5) Or (mes = 7) Or (mes = 8) Or (mes = 10) Or (mes = 12) Then
            datafim = CDate("31" & "." & Cmb_Mes.SelectedIndex + 1 & "." & Txt_Ano.Text)
        ElseIf (mes = 4) Or (mes = 6) Or (mes = 9) Or (mes = 11) Then
            datafim = CDate("30" & "." & Cmb_Mes.SelectedIndex + 1 & "." & Txt_Ano.Text)
        Else
            ' Leap years get 29 February, e.g. 2024 gives 29.2.2024 and 2023 gives
            ' 28.2.2023.
            If DateTime.IsLeapYear(CInt(Val(Txt_Ano.Text))) Then
                datafim = CDate("29" & "." & Cmb_Mes.SelectedIndex + 1 & "." & Txt_Ano.Text)
            Else
                datafim = CDate("28" & "." & Cmb_Mes.SelectedIndex + 1 & "." & Txt_Ano.Text)
            End If
        End If

        ' The export covers the whole selected month, from its first day to its last.
        dt = rps.Exportar(MdiPrincipal.CodCadBic, dataini, datafim, Txt_Caminho.Text, arq)

        If IsDBNull(dt) Then
            CancelarCampos()
            Exit Sub
        End If

        ' If the result has rows, a success message is shown; if it is empty, the form resets
        ' without a message. In both cases month and year go back to today.
        If dt.Rows.Count > 0 Then
            Call MsgBox("Arquivo de exportação gerado com sucesso!", MsgBoxStyle.Information, "RPS Eletrônico")
            ProgressBar1.Value = 0

            CancelarCampos()
        Else
            CancelarCampos()
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Public Sub CancelarCampos()

        Call CarregaDados()

    End Sub

    Private Function VerificarCampos() As Boolean
        If IsNumeric(Txt_Ano.Text) Then
            ' The text is converted to a number for the comparison, so "1899" fails here. Text
            ' that is not numeric, such as "abc", fails in the else branch with the same message.
            If Txt_Ano.Text < 1900 Then
                Call MsgBox("Informe o exercício de referência maior que 1900!", MsgBoxStyle.Information, "RPS Eletrônico")
                Return False
            End If
        Else
            Call MsgBox("Informe o exercício de referência maior que 1900!", MsgBoxStyle.Information, "RPS Eletrônico")
            Return False
        End If

        ' An index of -1 means no month has been chosen.
        If Cmb_Mes.SelectedIndex <= -1 Then
            Call MsgBox("Mês de referência deve ser informado!", MsgBoxStyle.Information, "RPS Eletrônico")
            Return False
        End If

        Return True
    End Function

    Private Sub Fechar()
        Call MenuGeraArqRps.MostraMenuPrincipal()
        MenuGeraArqRps.HabilitarBotoes(False, False, False, False, False)

        ' Under Mono a closing child raises Deactivate again: Fechar runs once, and closes only a form not already closing.
        RemoveHandler Deactivate, AddressOf FrmGeraArqRps_Deactivate
        If Visible Then Me.Close()
    End Sub

    Private Sub Cmd_Caminho_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_Caminho.Click
        ' The text box takes SelectedPath however the dialog was closed.
        Me.FolderBrowserDialog1.ShowDialog()
        Me.Txt_Caminho.Text = Me.FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub Limpar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Limpar.Click
        Call CancelarCampos()
    End Sub

    Private Sub Sair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sair.Click
        Me.Close()
    End Sub

    Private Sub SalvarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalvarToolStripMenuItem.Click
        Call SalvarCampos()
    End Sub

    Private Sub BtnSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalvar.Click
        Call SalvarCampos()
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        Call CancelarCampos()
    End Sub
End Class
