Imports System.Data

Public Class frmCadTmd
    Private MenuCadTmd As New HabilitaMenu 'classe para habilitar menu
    Private FlgCancela As Boolean


    ''' <summary>
    ''' Any loss of activation closes the form, so switching to another window discards unsaved
    ''' edits.
    ''' </summary>
    Private Sub frmCadTmd_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Fechar()
    End Sub

    Private Sub Fechar()
        MenuCadTmd.MostraMenuPrincipal()
        MenuCadTmd.HabilitarBotoes(False, False, False, False, False)
        ' Under Mono a closing child raises Deactivate again: Fechar runs once, and closes only a form not already closing.
        RemoveHandler Deactivate, AddressOf frmCadTmd_Deactivate
        If Visible Then Me.Close()

    End Sub

    Private Sub frmCadEmpresa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        MenuCadTmd.HabilitarBotoes(True, False, False, True, True)   'chama sub para habilitar botões do menu

        CarregaCombos()    'carrega combos
        CarregarComboTomador()  'carrega combo cmbNomeTmd
    End Sub

    ''' <summary>
    ''' Opening the type list starts a new entry by clearing every field except the type itself.
    ''' </summary>
    Private Sub cmbTipDoc_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTipDoc.DropDown
        Me.Cmb_Nome.Text = ""
        Me.MskDocumento.Text = ""
        If Me.Cmb_Nome.Items.Count > 0 Then Me.Cmb_Nome.SelectedIndex = 0
        Me.txtCidade.Text = ""
        Me.cmbEstado.SelectedIndex = 0
        Me.txtEndereco.Text = ""
        Me.txtBairro.Text = ""
        Me.mskCep.Text = ""
        Me.mskTlfTmd.Text = ""
        Me.txtEmlTmd.Text = ""
        Me.txtInsMun.Text = ""
        Me.txtInsEst.Text = ""
        Me.txtEmlTmd.Text = ""
    End Sub

    Private Sub cmbTipDoc_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTipDoc.SelectedIndexChanged

        ' Index 0 is CPF (11 digits), index 1 is CNPJ (14 digits). This index is also the document
        ' type that is saved and read back.
        If Me.cmbTipDoc.SelectedIndex = 0 Then  'se for CPF
            Me.MskDocumento.Mask = "###,###,###-##"
        Else
            Me.MskDocumento.Mask = "##,###,###/####-##"
        End If
        ' Under Mono a new Mask resets TextMaskFormat; Text must stay the bare digits.
        Me.MskDocumento.TextMaskFormat = MaskFormat.ExcludePromptAndLiterals

    End Sub

    Private Sub MskDocumento_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MskDocumento.LostFocus
        BuscarTomador() 'chama função para verificar se o tomador está cadastrado
    End Sub

    ''' <summary>
    ''' Also wired to mskCep.Validating, so leaving the CEP field re-checks the document field, not
    ''' the CEP.
    ''' </summary>
    Private Sub MskDocumento_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MskDocumento.Validating, mskCep.Validating
        Dim Documento As New Documento  'classe documento

        ' CancelarCampos sets this flag while it clears the fields and moves focus, so that
        ' clearing does not raise the blank-document message.
        If FlgCancela = True Then Exit Sub

        If Me.MskDocumento.Text = "" Then       'se o campo estiver em branco avisa o usuário

            MsgBox("CPF deve ser informado!", MsgBoxStyle.Information, "Rps Eletrônico")
            Me.cmbTipDoc.Focus()

        ElseIf ((Me.MskDocumento.Text = "   .   .   -") Or (Me.MskDocumento.Text = "  .   .   /    -")) Then 'validação de máscara 
            Exit Sub    'se o campo estiver na máscara sai da função

        ElseIf (Me.cmbTipDoc.SelectedIndex = 0) And Documento.CHECKCPF(Me.MskDocumento.Text) = False Then    'chamada função e consiste CPF

            MsgBox("CPF Invalido!", MsgBoxStyle.Information, "Rps Eletrônico")
            ' Cancelling keeps focus in the field until a valid number is entered.
            e.Cancel = True

        ElseIf (Me.cmbTipDoc.SelectedIndex = 1) And (Documento.CheckCNPJ(Me.MskDocumento.Text) = False) Then  'chamada função e consiste CNPJ

            MsgBox("CNPJ Invalido!", MsgBoxStyle.Information, "Rps Eletrônico")
            e.Cancel = True

        End If

    End Sub

    ''' <summary>
    ''' Call this only once, since it appends items and a second call would duplicate them.
    ''' </summary>
    Private Sub CarregaCombos()

        ' The order CPF then CNPJ must not change, because SelectedIndex is stored as the document
        ' type code.
        With Me.cmbTipDoc
            .Items.Add("CPF")
            .Items.Add("CNPJ")
            .SelectedIndex = 0
        End With

        With Me.cmbEstado
            ' "-" at index 0 is the placeholder, and VerificarCampos rejects index 0.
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

    ''' <summary>
    ''' Checks run in order and stop at the first failure. Phone and e-mail are optional and are
    ''' checked only when filled in.
    ''' </summary>
    Private Function VerificarCampos() As Boolean

        If Me.cmbTipDoc.Text = "" Then

            MsgBox("Tipo de Documento não foi informado!", MsgBoxStyle.Information, "RPS Eletrônico")
            Return False

        ElseIf Me.MskDocumento.Text = "" Then

            MsgBox("Documento não foi informado!", MsgBoxStyle.Information, "RPS Eletrônico")
            Return False

        ElseIf Me.Cmb_Nome.Text = "" Then

            MsgBox("Nome não foi informado!", MsgBoxStyle.Information, "RPS Eletrônico")
            Return False

        ElseIf Me.txtCidade.Text = "" Then

            MsgBox("Cidade não foi informada!", MsgBoxStyle.Information, "RPS Eletrônico")
            Return False

        ElseIf Me.cmbEstado.Text = "" Then

            MsgBox("Estado não foi informado!", MsgBoxStyle.Information, "RPS Eletrônico")
            Return False

        ElseIf Me.cmbEstado.SelectedIndex = 0 Then

            MsgBox("Estado deve ser informado!", MsgBoxStyle.Information, "RPS Eletrônico")
            Return False

        ElseIf Me.txtEndereco.Text = "" Then

            MsgBox("Endereço não foi informado!", MsgBoxStyle.Information, "RPS Eletrônico")
            Return False

        ElseIf Me.mskTlfTmd.Text.Trim <> String.Empty And Me.mskTlfTmd.Text.Trim.Length <> 10 Then
            MsgBox("O Telefone deve ter 10 dígitos, sendo os 2 primeiros do DDD.", MsgBoxStyle.Information, "RPS Eletrônico")
            Return False

        ElseIf Me.mskTlfTmd.Text.Trim <> String.Empty And IsNumeric(Me.mskTlfTmd.Text.Trim) = False Then
            MsgBox("É necessário informar somente Números para o Telefone.", MsgBoxStyle.Information, "RPS Eletrônico")
            Return False

        ElseIf Me.txtEmlTmd.Text.Trim <> String.Empty AndAlso ClsApoio.ConsisteEmail(Me.txtEmlTmd.Text.Trim) = False Then
            MsgBox("Informe um E-mail válido.", MsgBoxStyle.Information, "RPS Eletrônico")
            Return False

        Else

            Return True

        End If

    End Function

    ''' <summary>
    ''' Nothing is saved if any check in VerificarCampos fails.
    ''' </summary>
    Public Sub SalvarCampos()

        Dim cep As Integer

        Dim Tomador As New Tomador  'classe tomador

        If VerificarCampos() = False Then Exit Sub 'chama função para verificar se campos obrigatório foram informados

        ' cep is an Integer, so "00000000" becomes 0. A CEP of 0 is shown as blank when the record
        ' is loaded again.
        If Me.mskCep.Text = "" Then 'se estiver em branco coloca zeros

            cep = "00000000"

        Else

            ' A leading zero in the CEP is lost in the conversion. For example, "01310100" becomes
            ' 1310100, and every screen that shows it pads it back to eight digits.
            cep = mskCep.Text

        End If
        'chama função para realizar alteração
        Tomador.Alterar(MdiPrincipal.CodCadBic, Me.MskDocumento.Text, cep, Me.mskTlfTmd.Text, Me.Cmb_Nome.Text, Me.txtBairro.Text, Me.cmbEstado.Text, _
                        Me.cmbTipDoc.SelectedIndex, Me.txtCidade.Text, Me.txtEndereco.Text, Me.txtEmlTmd.Text, Me.txtInsMun.Text, Me.txtInsEst.Text)

        CancelarCampos()    'chama função para limpar campos
        ' The combo is cleared first because CarregarComboTomador only appends items.
        Cmb_Nome.Items.Clear() 'limpa cmbNomeTmd e carrega novamente após salvar

        CarregarComboTomador() 'chama função para carregar combo cmbNomeTmd
    End Sub

    Public Sub CancelarCampos()

        ' Raised before the clearing and the Focus call so MskDocumento_Validating exits early. It
        ' is lowered again at the end.
        FlgCancela = True
        'verifica se click em cancelar foi acionado e limpa todos campos

        Me.Cmb_Nome.Text = ""
        Me.txtCidade.Text = ""
        Me.cmbEstado.SelectedIndex = 0
        Me.txtEndereco.Text = ""
        Me.txtBairro.Text = ""
        Me.mskCep.Text = ""
        Me.mskTlfTmd.Text = ""
        Me.MskDocumento.Text = ""
        Me.txtEmlTmd.Text = ""
        Me.txtInsMun.Text = ""
        Me.txtInsEst.Text = ""

        Me.cmbTipDoc.SelectedIndex = 0
        Me.cmbTipDoc.Focus()

        FlgCancela = False

    End Sub


    'Função Carrega Nomes de tomadores que já existem na base para cmbNomeTmd
    Private Sub CarregarComboTomador()

        Dim Tomador As New Tomador  'classe tomador
        Dim dTable As DataTable 'datatable Tomador

        'chama função listartmd passando código da empresa parametro
        dTable = Tomador.ListarTmd(MdiPrincipal.CodCadBic, Cmb_Nome.Text)

        'se encontrar nenhum registro na base para o código da empresa sai da função.
        If dTable.Rows.Count = 0 Then Exit Sub

        With Me.Cmb_Nome
            ' The blank item at index 0 lets SelectedIndex = 0 show an empty name.
            ' Cmb_Nome_LostFocus skips loading for it.
            .Items.Add("") 'adiciona em branco para habilitar digitação

            'carrega a datatable com o nome dos tomadores para o combo cmbNomeTmd
            For i = 0 To dTable.Rows.Count - 1
                .Items.Add(dTable.Rows(i)(2).ToString)
                .SelectedIndex = 0
            Next

        End With
    End Sub

    ' Função busca tomador de acordo com o código da empresa e com o número do documento
    Private Sub BuscarTomador()

        Dim Tomador As New Tomador
        Dim dTable As DataTable

        ' Looked up by company code, the document type index and the digits-only document.
        dTable = Tomador.Buscar(MdiPrincipal.CodCadBic, Me.cmbTipDoc.SelectedIndex, Me.MskDocumento.Text)

        'se não encontrar nenhum registro na base sai da rotina
        If dTable.Rows.Count = 0 Then Exit Sub

        Dim tmd As Integer = 0

        'enquanto percorre a datatable, atribui aos campos do form, os valores preenchidos na base
        For tmd = 0 To dTable.Rows.Count - 1

            Me.MskDocumento.Text = dTable.Rows(tmd)(1).ToString
            Me.Cmb_Nome.Text = dTable.Rows(tmd)(2).ToString
            Me.cmbTipDoc.SelectedIndex = dTable.Rows(tmd)(3).ToString
            Me.txtEndereco.Text = dTable.Rows(tmd)(4).ToString
            Me.txtCidade.Text = dTable.Rows(tmd)(5).ToString
            Me.cmbEstado.Text = dTable.Rows(tmd)(6).ToString
            Me.txtBairro.Text = dTable.Rows(tmd)(7).ToString
            ' Column 8 holds the numeric CEP. A value of 0 means none was given.
            If dTable.Rows(tmd)(8).ToString > 0 Then
                Me.mskCep.Text = Format(dTable.Rows(tmd)(8), "00000000")
            Else
                Me.mskCep.Text = ""
            End If
            ' The phone is column 12, out of sequence with the other columns.
            Me.mskTlfTmd.Text = dTable.Rows(tmd)(12).ToString
            Me.txtEmlTmd.Text = dTable.Rows(tmd)(9).ToString
            Me.txtInsMun.Text = dTable.Rows(tmd)(10).ToString
            Me.txtInsEst.Text = dTable.Rows(tmd)(11).ToString

        Next

    End Sub

    'Eventos Menu principal
    Private Sub Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Salvar.Click
        SalvarCampos()
    End Sub

    Private Sub Limpar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Limpar.Click
        CancelarCampos()
    End Sub

    Private Sub Sair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sair.Click
        Me.Close()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    Private Sub BtnSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalvar.Click
        SalvarCampos()
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        CancelarCampos()
    End Sub

    ''' <summary>
    ''' Opening the name list clears every field and resets the type to CPF before a name is picked.
    ''' </summary>
    Private Sub Cmb_Nome_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_Nome.DropDown
        Me.Cmb_Nome.Text = ""
        Me.cmbTipDoc.SelectedIndex = 0
        Me.MskDocumento.Text = ""
        Me.txtCidade.Text = ""
        Me.cmbEstado.SelectedIndex = 0
        Me.txtEndereco.Text = ""
        Me.txtBairro.Text = ""
        Me.mskCep.Text = ""
        Me.mskTlfTmd.Text = ""
        Me.txtEmlTmd.Text = ""
        Me.txtInsMun.Text = ""
        Me.txtInsEst.Text = ""
        Me.txtEmlTmd.Text = ""

    End Sub

    Private Sub Cmb_Nome_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb_Nome.LostFocus
        ' A typed name that is not in the list leaves SelectedItem as Nothing. VB compares that
        ' equal to "", so no lookup runs.
        If (Cmb_Nome.SelectedItem) <> "" Then

            CarregarTmd(Me.Cmb_Nome.SelectedItem)

        End If
    End Sub

    ''' <summary>
    ''' Only the first matching row is used.
    ''' </summary>
    Private Sub CarregarTmd(ByVal NomeTmd As String)
        Dim Tomador As New Tomador
        Dim dTable As DataTable

        dTable = Tomador.CarregarTmd(MdiPrincipal.CodCadBic, NomeTmd)

        If dTable.Rows.Count > 0 Then
            ' The type is set first so that SelectedIndexChanged switches the mask before the
            ' document digits are written.
            Me.cmbTipDoc.SelectedIndex = dTable.Rows(0)(3).ToString
            Me.MskDocumento.Text = dTable.Rows(0)(1).ToString
            Me.Cmb_Nome.Text = dTable.Rows(0)(2).ToString
            Me.txtEndereco.Text = dTable.Rows(0)(4).ToString
            Me.txtCidade.Text = dTable.Rows(0)(5).ToString
            Me.cmbEstado.Text = dTable.Rows(0)(6).ToString
            Me.txtBairro.Text = dTable.Rows(0)(7).ToString
            If dTable.Rows(0)(8).ToString > 0 Then
                Me.mskCep.Text = Format(dTable.Rows(0)(8), "00000000")
            Else
                Me.mskCep.Text = ""
            End If
            Me.mskTlfTmd.Text = dTable.Rows(0)(12).ToString
            Me.txtEmlTmd.Text = dTable.Rows(0)(9).ToString
            Me.txtInsMun.Text = dTable.Rows(0)(10).ToString
            Me.txtInsEst.Text = dTable.Rows(0)(11).ToString
        Else
            Me.cmbTipDoc.SelectedIndex = 0
            Me.MskDocumento.Text = ""
            Me.Cmb_Nome.Text = ""
            Me.txtEndereco.Text = ""
            Me.txtCidade.Text = ""
            Me.cmbEstado.Text = ""
            Me.txtBairro.Text = ""
            Me.mskCep.Text = ""
            Me.mskTlfTmd.Text = ""
            Me.txtEmlTmd.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' This fires only on a user pick, so the record loads at once. LostFocus loads it again
    ''' afterwards.
    ''' </summary>
    Private Sub Cmb_Nome_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_Nome.SelectionChangeCommitted
        CarregarTmd(Me.Cmb_Nome.SelectedItem)
    End Sub
End Class
