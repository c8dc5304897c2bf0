''' <summary>
''' Collects a start and end date, validates them, and prints one of several lists of electronic
''' service receipts (RPS) for that period. Buttons, menu items or Enter run ImprimirRel. It checks
''' both dates with VerificarCampos and VerificaData, then Imprimir passes CodigoRelatorio and the
''' period to Rps.Emitir and shows the resulting table in a Crystal report on the shared
''' FrmRelatorio. ImprimirRel then sets that window's title. CodigoRelatorio must be set before
''' printing, because it picks the query, the report class and the title. Losing activation runs
''' Fechar, which restores the main menu and closes the form.
''' </summary>
Public Class FrmRelacaoRPS
    ''' <summary>
    ''' Public so the opener can set it. The value 2 gives the RPS list, and any other value uses
    ''' the return-style report layout.
    ''' </summary>
    Public CodigoRelatorio As Integer
    Dim MenuRelacRPS As New HabilitaMenu
   
    ''' <summary>
    ''' Leaves both masks empty, so a print attempt right afterwards is stopped by VerificaData.
    ''' </summary>
    Public Sub CancelarCampos()
        Msk_PerIni.Text = ""
        Msk_PerFin.Text = ""


    End Sub
    ''' <summary>
    ''' Checks the start date, then the end date, stopping at the first failure and selecting that
    ''' field's text. Only then does it compare the two dates, so the CDate calls see valid text.
    ''' </summary>
    Private Function VerificarCampos() As Boolean

        If VerificaData(Msk_PerIni) = False Then
            Msk_PerIni.SelectAll()
            Return False
        End If


        If VerificaData(Msk_PerFin) = False Then
            Msk_PerFin.SelectAll()
            Return False
        End If

        ' The end text is converted to a date for the comparison. Equal dates pass, so a
        ' single-day period is allowed.
        If CDate(Msk_PerIni.Text) > Msk_PerFin.Text Then
            MsgBox("Período Inicial deve ser menor que o Período Final!", MsgBoxStyle.Information, "RPS Eletrônico")
            Msk_PerFin.Focus()
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' Title mapping: 2 gives the RPS list, 4 gives the issued NFE list, and any other value gives
    ''' the transmitted RPS list.
    ''' </summary>
    Public Sub ImprimirRel()
        If Not VerificarCampos() Then Exit Sub
        Imprimir()
        If CodigoRelatorio = 2 Then
            FrmRelatorio.Text = "Relação de RPS - RPS Eletrônico"
        Else
            If CodigoRelatorio = 4 Then
                FrmRelatorio.Text = "Relação de NFE Emitida - RPS Eletrônico"
            Else
                FrmRelatorio.Text = "Relação de RPS Transmitido - RPS Eletrônico"
            End If
        End If
        
    End Sub
    ''' <summary>
    ''' Every exit shown here resets the wait cursor set below.
    ''' </summary>
    Private Sub Imprimir()

        Dim Rps As New RPS
        Dim DtsRPS As DataTable
        Dim RelRelacao As RelRelacaoRps
        Dim RelRel As RelRelacaoRetornoRPS

        Me.Cursor = Cursors.WaitCursor


        ' The only branch is Case Else, so every CodigoRelatorio value takes this path.
        Select Case CodigoRelatorio
            Case Else
                ' Compares with the text the mask shows when no digits were typed.
                If Msk_PerIni.Text = "  /  /" Then
                    MsgBox("Período Inicial deve ser informado!", MsgBoxStyle.Information, "RPS Eletrônico")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If

                If Msk_PerFin.Text = "  /  /" Then
                    MsgBox("Período Final deve ser informado!", MsgBoxStyle.Information, "RPS Eletrônico")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If


                DtsRPS = Rps.Emitir(CodigoRelatorio, MdiPrincipal.CodCadBic, CStr(0), 0, CDate(Msk_PerIni.Text), CDate(Msk_PerFin.Text), 0)

                If DtsRPS.Rows.Count = 0 Then
                    MsgBox("Não existem dados para o período informado!", MsgBoxStyle.Information, "RPS Eletrônico")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If

       
                'Relatório relação de rps
                FrmRelatorio.LiberarRelatorio()
                ' Only code 2 uses RelRelacaoRps. Codes 4 and all others share
                ' RelRelacaoRetornoRPS and differ only by the title that ImprimirRel sets.
                If CodigoRelatorio = 2 Then
                    RelRelacao = New RelRelacaoRps
                    RelRelacao.SetDataSource(DtsRPS)
                    FrmRelatorio.CrystalReportViewer1.ReportSource = RelRelacao
                    FrmRelatorio.Show()
                Else
                    RelRel = New RelRelacaoRetornoRPS
                    RelRel.SetDataSource(DtsRPS)
                    FrmRelatorio.CrystalReportViewer1.ReportSource = RelRel
                    FrmRelatorio.Show()
                End If

   
                Me.Cursor = Cursors.Default

        End Select


    End Sub
   
    ''' <summary>
    ''' Showing FrmRelatorio moves activation away from this form, so printing also closes it
    ''' through Fechar.
    ''' </summary>
    Private Sub FrmRelacaoRPS_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        Fechar()
    End Sub

    Private Sub FrmRelacaoRPS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Turns on the second and fourth of the shared menu's five toggles while this form is
        ' open. Fechar turns all five off.
        MenuRelacRPS.HabilitarBotoes(False, True, False, True, False)

        ' Defaults the period to the last month. For example, on 31/03 DateAdd clamps to the end
        ' of February, giving 28/02 or 29/02 to 31/03.
        Msk_PerIni.Text = Format(DateAdd(DateInterval.Month, -1, Now.Date), "dd/MM/yyyy")
        Msk_PerFin.Text = Format(Now.Date, "dd/MM/yyyy")

    End Sub
    ''' <summary>
    ''' Undoes what Load set on the shared menu before closing.
    ''' </summary>
    Private Sub Fechar()

        MenuRelacRPS.MostraMenuPrincipal()
        MenuRelacRPS.HabilitarBotoes(False, False, False, False, False)
        ' Under Mono a closing child raises Deactivate again: Fechar runs once, and closes only a form not already closing.
        RemoveHandler Deactivate, AddressOf FrmRelacaoRPS_Deactivate
        If Visible Then Me.Close()
    End Sub

    ''' <summary>
    ''' Selecting all lets new typing replace the whole date instead of inserting into the mask.
    ''' </summary>
    Private Sub Msk_PerIni_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Msk_PerIni.GotFocus
        Msk_PerIni.SelectAll()

    End Sub

    Private Sub Msk_PerFin_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Msk_PerFin.GotFocus
        Msk_PerFin.SelectAll()
    End Sub

    Private Sub Msk_PerIni_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Msk_PerIni.TextChanged
        ' Once every required digit of the start date is typed, focus jumps to the end date.
        If Msk_PerIni.MaskCompleted Then

            Msk_PerFin.Focus()

        End If

    End Sub
    ''' <summary>
    ''' Returns True without checking when the box is disabled or hidden. Otherwise three outcomes
    ''' give False: text that is not a date is reported and reset to the blank mask, a blank mask is
    ''' reported and left as is, and a date before 01/01/1753 is reported and reset.
    ''' </summary>
    Public Function VerificaData(ByVal Obj As System.Windows.Forms.MaskedTextBox) As Boolean
        Dim Ok As Boolean
        Ok = True
        If Obj.Enabled And Obj.Visible Then
            If Not Trim(Obj.Text) = "__/__/____" And Not IsDate(Obj.Text) Then
                If Trim(Obj.Text) <> "" Then
                    MsgBox("Data " & Trim(Obj.Text) & " Inválida!", MsgBoxStyle.Information)
                Else
                    MsgBox("Data Inválida!", MsgBoxStyle.Information)
                End If
                Ok = False
                Obj.Text = "__/__/____"
            ElseIf Trim(Obj.Text) = "__/__/____" Then
                If Trim(Obj.Text) <> "" Then
                    MsgBox(Trim(Obj.Text) & " em branco!", MsgBoxStyle.Information)
                Else
                    MsgBox("Data em branco!", MsgBoxStyle.Information)
                End If
                Ok = False

            ElseIf CDate(Obj.Text) < "01/01/1753" Then
                If Trim(Obj.Text) <> "" Then
                    MsgBox("Data " & Trim(Obj.Text) & " Inválida!", MsgBoxStyle.Information)
                Else
                    MsgBox("Período Inválido!", MsgBoxStyle.Information)
                End If
                Obj.Text = "__/__/____"
                Ok = False

            End If
        End If
        Return Ok
    End Function

    Private Sub CancelarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelarToolStripMenuItem.Click
        CancelarCampos()
    End Sub

   
    Private Sub ImprimirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirToolStripMenuItem.Click
        ImprimirRel()
    End Sub

    Private Sub SairToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        CancelarCampos()
    End Sub

    Private Sub BtnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnImprimir.Click
        ImprimirRel()
    End Sub

   
    Private Sub FrmRelacaoRPS_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Validated

    End Sub

    Private Sub Msk_PerIni_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Msk_PerIni.KeyDown
        ' Key code 13 is Enter, so pressing Enter in either date box runs the full
        ' validate-and-print path.
        If e.KeyValue = 13 Then
            ImprimirRel()

        End If

    End Sub

    Private Sub Msk_PerFin_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Msk_PerFin.KeyDown
        If e.KeyValue = 13 Then
            ImprimirRel()

        End If

    End Sub

  
End Class
