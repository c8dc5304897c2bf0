' Loads the data behind the RPS issuing form and prints an issued RPS. It fills the combo boxes,
' the issuer's details and tax rates, and the service taker's fields from DataTables returned by
' the Tomador, Configuracao, Contribuinte and RPS classes. Combo setup must run before the
' loaders, because BuscarDadosConfiguracao and CarregaContribuinte select items by SelectedValue
' in combos that CarregaCombos binds. Tomador rows are read by column position, with column 3
' being the cmbTipDoc index and column 12 the phone number.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class frmEmissaoRPS
    Inherits System.Windows.Forms.Form

    Sub Imprimir()
        ' The wait cursor is reset on both the empty-result exit and the normal end.
        Me.Cursor = Cursors.WaitCursor
        ' Nothing is printed until an RPS number has been set, so a zero or negative viNumRPS just
        ' restores the cursor.
        If viNumRPS > 0 Then
            Dim viModelo As Integer = 1
            ' Model 1 is requested, with both date arguments set to today, for the current
            ' registration, taker document and RPS number.
            Dim ResRPS As DataTable = RPS.Emitir(viModelo, MdiPrincipal.CodCadBic, MskDocumento.Text, viNumRPS, Date.Today, Date.Today, 0)
            If ResRPS.Rows.Count = 0 Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            ' The VRS column of the first row picks the report layout: for example, 3 uses
            ' RelMovRPSVersao3, while 4 or higher uses RelMovRPSVersao4.
            Dim Versao As Integer = ResRPS.Rows(0)("VRS")
            ' The viewer's previous report is released before a new report source is assigned to
            ' the shared FrmRelatorio.
            FrmRelatorio.LiberarRelatorio()
            If Versao < 4 Then
                Dim rpt As New RelMovRPSVersao3
                rpt.SetDataSource(ResRPS)
                FrmRelatorio.CrystalReportViewer1.ReportSource = rpt
                FrmRelatorio.Show()
            Else
                Dim rpt As New RelMovRPSVersao4
                rpt.SetDataSource(ResRPS)
                FrmRelatorio.CrystalReportViewer1.ReportSource = rpt
                FrmRelatorio.Show()
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub BuscarDadosTomador()
        Dim oTmd As New Tomador
        ' The SelectedIndex of cmbTipDoc is passed as the document type, so 0 means CPF and 1
        ' means CNPJ, following the order set in CarregaCombos.
        Dim dt As DataTable = oTmd.Buscar(MdiPrincipal.CodCadBic, cmbTipDoc.SelectedIndex, MskDocumento.Text)
        If dt.Rows.Count = 0 Then Exit Sub
        ' Each returned row overwrites the same controls, so when there are several rows the
        ' values of the last one remain on screen.
        For i As Integer = 0 To dt.Rows.Count - 1
            MskDocumento.Text = dt.Rows(i)(1).ToString
            Cmb_Nome.Text = dt.Rows(i)(2).ToString
            ' Column 3 holds the document-type index as text and is converted implicitly to an
            ' integer for SelectedIndex.
            cmbTipDoc.SelectedIndex = dt.Rows(i)(3).ToString
            txtEndereco.Text = dt.Rows(i)(4).ToString
            txtCidade.Text = dt.Rows(i)(5).ToString
            cmbEstado.Text = dt.Rows(i)(6).ToString
            txtBairro.Text = dt.Rows(i)(7).ToString
            ' The CEP is padded to eight digits, so 1310100 becomes "01310100".
            mskCep.Text = Format(dt.Rows(i)(8), "00000000")
            mskTlfTmd.Text = dt.Rows(i)(12).ToString
            txtEmlTmd.Text = dt.Rows(i)(9).ToString
            txtInsMun.Text = dt.Rows(i)(10).ToString
            txtInsEst.Text = dt.Rows(i)(11).ToString

        Next
    End Sub
    Private Sub CarregarComboTomador()
        Dim oTmd As New Tomador
        Dim dtTmd As DataTable = oTmd.ListarTmd(MdiPrincipal.CodCadBic, Cmb_Nome.Text)
        If dtTmd.Rows.Count = 0 Then Exit Sub
        ' A blank entry goes first, and SelectedIndex 0 is set on every pass, so the blank item
        ' stays selected after the names are added.
        Cmb_Nome.Items.Add("")
        For i As Integer = 0 To dtTmd.Rows.Count - 1
            With Cmb_Nome
                .Items.Add(dtTmd.Rows(i)(2).ToString)
                .SelectedIndex = 0
            End With
        Next
    End Sub
    Private Sub BuscarDadosConfiguracao()
        Dim oConfig As New Configuracao
        ' Settings are looked up by the municipal registration entered on the login form.
        Dim dtConfig As DataTable = oConfig.Buscar(FrmLogin.TxtInsMun.Text)
        If dtConfig.Rows.Count = 0 Then
            ' With no settings row, every rate shows 0 and the tax regime falls back to code "0",
            ' which is "Normal".
            txtAlqPIS.Text = 0
            txtAlqCOFINS.Text = 0
            txtAlqIR.Text = 0
            txtAlqCSLL.Text = 0
            txtAlqINSS.Text = 0
            'Tipo Tributação
            CmbRetido.SelectedValue = "0"
        Else
            ' Rates are shown with four decimals, so a stored 0.65 is displayed as "0.6500".
            txtAlqPIS.Text = Format(CDec(dtConfig.Rows(0)("AlqPIS").ToString), "#0.0000")
            txtAlqCOFINS.Text = Format(CDec(dtConfig.Rows(0)("AlqCOFINS").ToString), "#0.0000")
            txtAlqIR.Text = Format(CDec(dtConfig.Rows(0)("AlqIR").ToString), "#0.0000")
            txtAlqCSLL.Text = Format(CDec(dtConfig.Rows(0)("AlqCSLL").ToString), "#0.0000")
            txtAlqINSS.Text = Format(CDec(dtConfig.Rows(0)("AlqINSS").ToString), "#0.0000")
            'Tipo Tributação
            CmbRetido.SelectedValue = dtConfig.Rows(0)("FrmTbc").ToString
        End If
    End Sub
    Private Sub CarregaContribuinte()
        Dim cont As New Contribuinte
        Dim dt As DataTable = cont.Buscar(FrmLogin.TxtInsMun.Text)
        If dt.Rows.Count = 0 Then Exit Sub
        Dim doc As String, mesdoc As String
        For i As Integer = 0 To dt.Rows.Count - 1
            Lbl_InsEst.Text = dt.Rows(i)(1).ToString
            Lbl_RzaSoc.Text = dt.Rows(i)(2).ToString
            ' A 14-character document gets the CNPJ mask, so "12345678000195" becomes
            ' "12.345.678/0001-95".
            If Len(dt.Rows(i)(4).ToString) = 14 Then
                doc = dt.Rows(i)(4).ToString
                Lbl_Documento.Text = Mid(doc, 1, 2) & "." & Mid(doc, 3, 3) & "." & Mid(doc, 6, 3) & "/" & Mid(doc, 9, 4) & "-" & Mid(doc, 13, 2)
            Else
                mesdoc = dt.Rows(i)(4).ToString
                ' Any other length gets the CPF mask, so "12345678901" becomes "123.456.789-01".
                Lbl_Documento.Text = Mid(mesdoc, 1, 3) & "." & Mid(mesdoc, 4, 3) & "." & Mid(mesdoc, 7, 3) & "-" & Mid(mesdoc, 10, 2)
            End If
            Lbl_Cidade.Text = dt.Rows(i)(5).ToString
            Lbl_Estado.Text = dt.Rows(i)(6).ToString
            Lbl_Endereco.Text = dt.Rows(i)(7).ToString
            Lbl_Bairro.Text = dt.Rows(i)(8).ToString
            Dim mesCep As String = Format(dt.Rows(i)(9), "00000000")
            ' The CEP is padded to eight digits and then split 2-3-3, so 1310100 becomes
            ' "01.310-100".
            Lbl_CEP.Text = Mid(mesCep, 1, 2) & "." & Mid(mesCep, 3, 3) & "-" & Mid(mesCep, 6, 3)
            Lbl_Email.Text = dt.Rows(i)(10).ToString
            ' With a null activity code the selection is cleared, and viAtividadeContribuinte
            ' keeps its previous value.
            If Not IsDBNull(dt.Rows(i)("CodAtiPrc")) Then
                cmbDescAtividade.SelectedValue = dt.Rows(i)("CodAtiPrc")
                viAtividadeContribuinte = CInt(dt.Rows(i)("CodAtiPrc").ToString)
            Else
                cmbDescAtividade.SelectedIndex = -1
            End If
        Next
    End Sub
    Private Sub CarregaCombos()
        ' These two tables are built and bound here so that the later loaders can select their
        ' values.
        MontarComboFormaTributacao()
        MontarComboTipoRecolhimento()
        With cmbTipDoc
            ' The order of these items fixes the index meaning used elsewhere: 0 is CPF and 1 is
            ' CNPJ.
            .Items.Add("CPF")
            .Items.Add("CNPJ")
            .SelectedIndex = 0
        End With
        With cmbEstado
            ' "-" is a placeholder at index 0, followed by the 27 state codes.
            .Items.Add("-")
            .Items.Add("AC")
            .Items.Add("AL")
            .Items.Add("AM")
            .Items.Add("AP")
            .Items.Add("BA")
            .Items.Add("CE")
            .Items.Add("DF")
            .Items.Add("ES")
            .Items.Add("GO")
            .Items.Add("MA")
            .Items.Add("MG")
            .Items.Add("MS")
            .Items.Add("MT")
            .Items.Add("PA")
            .Items.Add("PB")
            .Items.Add("PE")
            .Items.Add("PI")
            .Items.Add("PR")
            .Items.Add("RJ")
            .Items.Add("RN")
            .Items.Add("RO")
            .Items.Add("RR")
            .Items.Add("RS")
            .Items.Add("SC")
            .Items.Add("SE")
            .Items.Add("SP")
            .Items.Add("TO")
            .SelectedIndex = 0
        End With
    End Sub
    Private Sub MontarComboTipoRecolhimento()
        Dim dtTbForTri As New DataTable("TbTipoRecolhimento")
        ' The columns have no explicit type, so each Codigo is stored as a string such as "1".
        Dim dcForTriCod As New DataColumn("Codigo")
        dtTbForTri.Columns.Add(dcForTriCod)
        Dim dcForTriDesc As New DataColumn("Descricao")
        dtTbForTri.Columns.Add(dcForTriDesc)
        '0 - A Recolher
        Dim drForTri As DataRow = dtTbForTri.NewRow
        drForTri("Codigo") = 0
        drForTri("Descricao") = "A Recolher"
        dtTbForTri.Rows.Add(drForTri)
        ''1 - Retido na Fonte
        drForTri = dtTbForTri.NewRow
        drForTri("Codigo") = 1
        drForTri("Descricao") = "Retido na Fonte"
        dtTbForTri.Rows.Add(drForTri)
        ''2 - Outro Municipio
        drForTri = dtTbForTri.NewRow
        drForTri("Codigo") = 2
        drForTri("Descricao") = "Outro Município"
        dtTbForTri.Rows.Add(drForTri)
        ''3 - Regime de Caixa
        drForTri = dtTbForTri.NewRow
        drForTri("Codigo") = 3
        drForTri("Descricao") = "Regime de Caixa"
        dtTbForTri.Rows.Add(drForTri)
        With cmbTipRec
            ' The combo is bound through the DataTable, with the description displayed and the
            ' code returned as SelectedValue.
            .DataSource = dtTbForTri
            .DisplayMember = "Descricao"
            .ValueMember = "Codigo"
            .SelectedIndex = 0
        End With
    End Sub
    Private Sub MontarComboFormaTributacao()
        Dim dtTbForTri As New DataTable("TbFormaTributacao")
        Dim dcForTriCod As New DataColumn("Codigo")
        dtTbForTri.Columns.Add(dcForTriCod)
        Dim dcForTriDesc As New DataColumn("Descricao")
        dtTbForTri.Columns.Add(dcForTriDesc)
        '0 - Tributação Normal
        Dim drForTri As DataRow = dtTbForTri.NewRow
        ' The codes are not contiguous, so a selection has to go through SelectedValue; the list
        ' index does not equal the code.
        drForTri("Codigo") = 0
        drForTri("Descricao") = "Normal"
        dtTbForTri.Rows.Add(drForTri)
        '3 - Isento
        drForTri = dtTbForTri.NewRow
        drForTri("Codigo") = 3
        drForTri("Descricao") = "Isento"
        dtTbForTri.Rows.Add(drForTri)
        '4 - Imune
        drForTri = dtTbForTri.NewRow
        drForTri("Codigo") = 4
        drForTri("Descricao") = "Imune"
        dtTbForTri.Rows.Add(drForTri)

        '7 - Não Incidência
        drForTri = dtTbForTri.NewRow
        drForTri("Codigo") = 7
        drForTri("Descricao") = "Não Incidência"
        dtTbForTri.Rows.Add(drForTri)

        '8 - Estimado
        drForTri = dtTbForTri.NewRow
        drForTri("Codigo") = 8
        drForTri("Descricao") = "Estimado"
        dtTbForTri.Rows.Add(drForTri)
        '9 - Autônomo Fixo
        drForTri = dtTbForTri.NewRow
        drForTri("Codigo") = 9
        drForTri("Descricao") = "Autônomo Fixo"
        dtTbForTri.Rows.Add(drForTri)
        ''11 - Simples Nacional
        drForTri = dtTbForTri.NewRow
        drForTri("Codigo") = 11
        drForTri("Descricao") = "Simples Nacional"
        dtTbForTri.Rows.Add(drForTri)
        ''12 - M.E.I.
        drForTri = dtTbForTri.NewRow
        drForTri("Codigo") = 12
        drForTri("Descricao") = "M.E.I."
        dtTbForTri.Rows.Add(drForTri)

        ' CmbRetido is the tax-regime combo, and BuscarDadosConfiguracao sets it from FrmTbc.
        With CmbRetido
            .DataSource = dtTbForTri
            .DisplayMember = "Descricao"
            .ValueMember = "Codigo"
            .SelectedIndex = 0
        End With

    End Sub
    Private Sub CarregarTmd(ByVal NomeTmd As String)
        Dim oTmd As New Tomador
        ' The taker is looked up by name within the current registration, and only the first
        ' matching row is used.
        Dim dt As DataTable = oTmd.CarregarTmd(MdiPrincipal.CodCadBic, NomeTmd)
        If dt.Rows.Count > 0 Then
            ' The document type is set before the document text, using the same column layout as
            ' BuscarDadosTomador.
            cmbTipDoc.SelectedIndex = dt.Rows(0)(3).ToString
            MskDocumento.Text = dt.Rows(0)(1).ToString
            Cmb_Nome.Text = dt.Rows(0)(2).ToString
            txtEndereco.Text = dt.Rows(0)(4).ToString
            txtCidade.Text = dt.Rows(0)(5).ToString
            cmbEstado.Text = dt.Rows(0)(6).ToString
            txtBairro.Text = dt.Rows(0)(7).ToString
            mskCep.Text = Format(dt.Rows(0)(8), "00000000")
            txtEmlTmd.Text = dt.Rows(0)(9).ToString
            txtInsMun.Text = dt.Rows(0)(10).ToString
            txtInsEst.Text = dt.Rows(0)(11).ToString
            mskTlfTmd.Text = dt.Rows(0)(12).ToString
        Else
            ' When no taker is found, every field is cleared and the document type goes back to
            ' CPF.
            cmbTipDoc.SelectedIndex = 0
            MskDocumento.Text = ""
            Cmb_Nome.Text = ""
            txtEndereco.Text = ""
            txtCidade.Text = ""
            cmbEstado.Text = ""
            txtBairro.Text = ""
            mskCep.Text = ""
            mskTlfTmd.Text = ""
            txtEmlTmd.Text = ""
            txtInsMun.Text = ""
            txtInsEst.Text = ""
        End If
    End Sub
End Class
