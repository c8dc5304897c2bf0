Public Class FrmCadUsuario
    Private MenuCadUsr As New HabilitaMenu
    Dim vbFlag As Boolean = False

    Private Sub FrmCadUsuario_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Me.Fechar()
    End Sub


    Private Sub Fechar()
        'Fecha a tela liberando os botões do Menu de opções:
        'Método criado e disponível no módulo "HabilitaMenu"
        MenuCadUsr.MostraMenuPrincipal()
        MenuCadUsr.HabilitarBotoes(False, False, False, False, False)
        ' Under Mono a closing child raises Deactivate again: Fechar runs once, and closes only a form not already closing.
        RemoveHandler Deactivate, AddressOf FrmCadUsuario_Deactivate
        If Visible Then Me.Close()
    End Sub

    Private Sub FrmCadUsuario_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Ao abrir a página:

        'Esconde o menu principal e habilita os botões da tela
        'Parâmetros do comando: Incluir, Salvar, Voltar, Primeiro, Próximo
        'Método criado e disponível no módulo "HabilitaMenu"
        MenuCadUsr.HabilitarBotoes(True, False, False, True, False)
        If MdiPrincipal.UsuarioAtivo <> "Admin" Then
            cmbCodUsr.Text = MdiPrincipal.UsuarioAtivo
            cmbCodUsr_LostFocus(sender, e)
            txtNomUsr.Enabled = False
            rbAtivo.Enabled = False
            rbInativo.Enabled = False
            cmbCodUsr.Enabled = False
        End If
    End Sub


    Public Sub CancelarCampos()
        If MdiPrincipal.UsuarioAtivo <> "Admin" Then
            txtPwdUsr.Text = ""
            txtPwdUsrConfirmacao.Text = ""
        Else

            'Função chamada para cancelar as modificações da tela e limpar, o que significa:
            'Cancelar adição ou modificação do registro.

            'Inicializa campos da tela
            cmbCodUsr.Items.Clear()
            cmbCodUsr.SelectedIndex = -1
            cmbCodUsr.Text = ""
            txtNomUsr.Text = ""
            txtPwdUsr.Text = ""
            txtPwdUsrConfirmacao.Text = ""
            rbAtivo.Checked = False
            rbInativo.Checked = False
            vbFlag = False
            cmbCodUsr.Focus()
        End If
    End Sub


    Public Sub SalvarCampos()
        'Função chamada para gravar as modificações da tela
        'Declaração de variáveis
        Dim oUsuario As New Usuario

        'Consistência dos dados informados
        'IMPORTANTE: OS NOMES DOS CONTROLES DA TELA SÃO USADOS COMO 
        'MENSAGENS DE ALERTA E ORIENTAÇÃO DE PREENCHIMENTO DOS DADOS
        If Not ConsistirDados() Then Exit Sub

        'Atualizar Tabela de Usuários
        oUsuario.Atualizar(MdiPrincipal.CodCadBic, _
                           cmbCodUsr.Text, _
                           txtNomUsr.Text, _
                           txtPwdUsr.Text, _
                           CStr(IIf(rbAtivo.Checked, "A", "I")))
        If Not MdiPrincipal.UsuarioAtivo = "Admin" Then
            Me.Close()
        End If

        'Cancela campos
        Me.CancelarCampos()

    End Sub


    Private Function ConsistirDados() As Boolean
        'Função chamada para consistir se os dados informados em tela podem ser gravados na tabela.
        'Chamada no Click de Salvar em tela ou de uma subrotina de salvamento dos dados.
        '(Nunca chamada no Click de tela)

        If txtNomUsr.Text.Trim = "" Then
            MsgBox("Informe o nome!", MsgBoxStyle.Information, "RPS Eletrônico")
            Return False
        End If
        If cmbCodUsr.Text.Trim = "" Then
            MsgBox("Informe o usuário!", MsgBoxStyle.Information, "RPS Eletrônico")
            Return False
        End If
        If cmbCodUsr.Text.Trim.ToUpper = "ADMIN" Then
            MsgBox("Nome do Usuário principal não pode ser usado!", MsgBoxStyle.Information, "RPS Eletrônico")
            Return False
        End If

        If Len(txtPwdUsr.Text.Trim) <= 5 Then
            MsgBox("Informe no mínimo 6 caracteres para a senha!", MsgBoxStyle.Information, "RPS Eletrônico")
            Return False
        End If

        If txtPwdUsr.Text <> txtPwdUsrConfirmacao.Text Then
            MsgBox("Senha diverge da confirmação!", MsgBoxStyle.Information, "RPS Eletrônico")
            Return False
        End If

        If Not rbAtivo.Checked And Not rbInativo.Checked Then
            MsgBox("Informe a situação!", MsgBoxStyle.Information, "RPS Eletrônico")
            Return False
        End If

        Return True
    End Function


    Private Sub BtnCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        Me.CancelarCampos()
    End Sub


    Private Sub BtnSalvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSalvar.Click
        Me.SalvarCampos()
    End Sub

    Private Sub cmbCodUsr_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCodUsr.DropDown
        Dim oUsuario As New Usuario
        Dim dtUsuario As DataTable

        dtUsuario = oUsuario.Listar(MdiPrincipal.CodCadBic, "Todos")
        If dtUsuario.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim vlCodAtual As String = cmbCodUsr.Text
        cmbCodUsr.Items.Clear()
        For item As Integer = 0 To dtUsuario.Rows.Count - 1
            cmbCodUsr.Items.Add(dtUsuario.Rows(item)("CodUsr").ToString.Trim)
        Next

        cmbCodUsr.Text = vlCodAtual
    End Sub

    Private Sub BuscarDadosUsuario(ByVal pCodUsr As String)
        Dim oUsuario As New Usuario
        Dim dtUsuario As DataTable

        dtUsuario = oUsuario.Buscar(MdiPrincipal.CodCadBic, pCodUsr)
        If dtUsuario.Rows.Count = 0 Then
            txtNomUsr.Text = ""
            txtPwdUsr.Text = ""
            txtPwdUsrConfirmacao.Text = ""
            rbAtivo.Checked = False
            rbInativo.Checked = False
            Exit Sub
        End If

        txtNomUsr.Text = dtUsuario.Rows(0)("NomUsr").ToString

        If MdiPrincipal.UsuarioAtivo = "Admin" Then
            txtPwdUsr.Text = dtUsuario.Rows(0)("PwdUsr").ToString
            txtPwdUsrConfirmacao.Text = dtUsuario.Rows(0)("PwdUsr").ToString
        Else
            txtPwdUsr.Text = ""
            txtPwdUsrConfirmacao.Text = ""
        End If
        If dtUsuario.Rows(0)("SitUsr").ToString = "A" Then
            rbAtivo.Checked = True
        Else
            rbInativo.Checked = True
        End If

    End Sub

    Private Sub cmbCodUsr_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCodUsr.LostFocus

        If Not vbFlag And Not cmbCodUsr.Text.Trim = "" Then
            BuscarDadosUsuario(cmbCodUsr.Text.Trim)
        End If
        vbFlag = False
    End Sub

    Private Sub cmbCodUsr_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCodUsr.SelectionChangeCommitted
        Dim vlIndex, vlItem, VLText
        vlIndex = cmbCodUsr.SelectedIndex
        vlItem = cmbCodUsr.SelectedItem
        VLText = cmbCodUsr.SelectedText

        If cmbCodUsr.SelectedIndex <= -1 Then Exit Sub

        BuscarDadosUsuario(CStr(cmbCodUsr.SelectedItem))
        vbFlag = True
    End Sub

    Private Sub Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Salvar.Click
        Me.SalvarCampos()
    End Sub

    Private Sub Limpar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Limpar.Click
        Me.CancelarCampos()
    End Sub

    Private Sub Sair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sair.Click
        Me.Close()
    End Sub
End Class
