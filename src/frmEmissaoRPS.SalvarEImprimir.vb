' Saves, prints and resets an RPS entry, then refreshes the count of authorized RPSs. SalvarCampos
' validates, saves the movement, saves taker data only when the Tag is "naoinformar", prints,
' clears fields and reloads the taker combo. FlgCan is reset before validation and before saving,
' and read after each to decide whether to stop. ImprimirRel checks discount and deduction against
' the total before reprinting by number.
Partial Public Class frmEmissaoRPS
    Inherits System.Windows.Forms.Form


    Public Sub SalvarCampos()

        FlgCan = False
        VerificaCampos()

        If FlgCan Then
            Exit Sub

        Else
            FlgCan = False
            SalvarMovRPS()

            If FlgCan Then Exit Sub

            If (btn_Informar_Doc.Tag = "naoinformar") Then SalvarDadosTmd()

            Imprimir()

            CancelarCampos()
            Cmb_Nome.Items.Clear()
            CarregarComboTomador()

            viQdeRpsArz = Me.RPS.ConsultarQuantidadeRpsArz(FrmLogin.TxtInsMun.Text)

            ' Counts of 10 or fewer turn the label red, and nothing here sets the colour back.
            If viQdeRpsArz < 11 Then
                Lbl_QdeRPSArz.ForeColor = System.Drawing.Color.Red

            End If

            Lbl_QdeRPSArz.Text = "Quantidade de RPSs autorizadas:" & viQdeRpsArz

        End If

    End Sub

    Public Sub ImprimirRel()
        Dim viTot As Double
        viTot = SomarTotServicos()

        If ((txtDesconto.Text = "") Or (TxtTotServico.Text = "")) Then
            txtDesconto.Text = "0,00"
        Else
            If (CDbl(txtDesconto.Text) > CDbl(TxtTotServico.Text)) Then
                Me.txtServico01.Focus()
                Exit Sub
            End If
        End If

        If ((txtDeducao.Text = "") Or (TxtTotServico.Text = "")) Then
            txtDeducao.Text = "0,00"
        Else
            ' The deduction may be at most half the total: with a total of 100,00, a deduction of
            ' 50,01 stops here and 50,00 passes.
            If (CDbl(txtDeducao.Text) > (CDbl(TxtTotServico.Text) / 2)) Then
                Me.txtServico01.Focus()
                Exit Sub
            End If
        End If

        If Me.Msk_NumRps.Text = "" Then
            Me.Msk_NumRps.Focus()
        Else
            viNumRPS = CInt(Me.Msk_NumRps.Text)
            Imprimir()
            FrmRelatorio.Text = "Emissão da RPS - RPS Eletrônico"
            tbcEmsRps.SelectTab(0)
        End If

    End Sub

End Class
