' Validates the RPS entry form before it is saved and stops at the first rule that fails. The
' order is: the RPS number field, then the customer and activity fields on the first tab, then the
' twenty service lines on the second tab. A failure after the first check shows a message box,
' sets the shared form flag FlgCan to True, and usually switches to the tab that holds the field.
' A passing run changes nothing on the form. TemValorNaoNumerico runs inside the chain before any
' quantity or unit value is converted, so the later CDec calls in the range and consistency checks
' only receive text that converts to Decimal.
Imports System.Environment
Imports FirebirdSql.Data.FirebirdClient

Partial Public Class frmEmissaoRPS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reports at most one problem per call because all checks form a single If/ElseIf chain, so
    ''' the order of the branches decides which message the user sees first. FlgCan is only ever set
    ''' to True in this method, never to False, so after a passing run it keeps whatever value it
    ''' had before the call.
    ''' </summary>
    Private Sub VerificaCampos()

        If Msk_NumRps.Enabled = False Then
            ' A disabled RPS number field is taken as the mark of an RPS that already exists. This
            ' is the only failing branch that leaves FlgCan unchanged. Instead it re-enables the
            ' number field and then runs the three reset routines in this order.
            MsgBox("Não foi possível salvar. RPS já existente!", MsgBoxStyle.Information, "RPS Eletrônico")
            Msk_NumRps.Enabled = True

            Call DesabilitaCancelamento()

            Call CancelarCampos()

            Call LoginMovRPS()

        ElseIf MskDocumento.Text = "" And btn_Informar_Doc.Tag = "naoinformar" Then
            ' The document is required only while the button's Tag holds the string naoinformar;
            ' with any other Tag an empty document passes. Unlike the checks after it, this branch
            ' moves focus without switching tabs.
            MsgBox("Documento deve ser informado!", MsgBoxStyle.Information, "RPS Eletrônico")
            MskDocumento.Focus()
            FlgCan = True

        ElseIf Cmb_Nome.Text = "" Then
            ' These first-tab checks compare the raw text with an empty string and do not trim it.
            ' Text made only of spaces therefore counts as filled in for Cmb_Nome, txtCidade,
            ' txtEndereco, txtBairro, Txt_CodAti and cmbDescAtividade.
            MsgBox("Nome deve ser informado!", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(0)
            FlgCan = True

        ElseIf txtCidade.Text = "" Then
            MsgBox("Cidade deve ser informada!", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(0)
            FlgCan = True

        ElseIf cmbEstado.SelectedIndex = 0 Then
            ' Index 0 of cmbEstado counts as no state chosen, so the first entry of the list is
            ' never accepted.
            MsgBox("Estado deve ser informado!", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(0)
            FlgCan = True

        ElseIf txtEndereco.Text = "" Then
            MsgBox("Endereço deve ser informado!", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(0)
            FlgCan = True

        ElseIf txtBairro.Text = "" Then
            MsgBox("Bairro deve ser informado!", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(0)
            FlgCan = True

        ElseIf mskCep.Text = "" Then
            ' The CEP goes through three tests in order: exactly empty, then a trimmed length
            ' other than 8, then not numeric. For example, 1234567 fails on length, ABCDEFGH
            ' passes the length test and fails as non-numeric, and 01310100 passes all three.
            MsgBox("CEP deve ser informado!", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(0)
            mskCep.Focus()
            FlgCan = True

        ElseIf mskCep.Text.Trim <> String.Empty And Len(mskCep.Text.Trim) <> 8 Then
            ' The Trim <> String.Empty part keeps this test and the next one from firing on text
            ' that trims to nothing.
            MsgBox("O CEP deve ter 8 dígitos.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(0)
            mskCep.Focus()
            FlgCan = True

        ElseIf mskCep.Text.Trim <> String.Empty And Not IsNumeric(mskCep.Text.Trim) Then
            MsgBox("É necessário informar somente Números para o CEP.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(0)
            mskCep.Focus()
            FlgCan = True

        ElseIf txtEmlTmd.Text.Trim <> String.Empty AndAlso ClsApoio.ConsisteEmail(txtEmlTmd.Text.Trim) = False Then
            ' AndAlso keeps ClsApoio.ConsisteEmail from being called on an empty e-mail, so the
            ' e-mail is optional. Only a non-empty address that the helper returns False for stops
            ' the save.
            MsgBox("Informe um E-mail válido.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(0)
            txtEmlTmd.Focus()
            FlgCan = True

        ElseIf mskTlfTmd.Text.Trim <> String.Empty And Len(mskTlfTmd.Text.Trim) <> 10 Then
            ' The telephone is optional. When present, its trimmed text must have exactly 10
            ' characters and be numeric. For example, 1133334444 passes and 33334444 fails here on
            ' length, while (11)333344 has 10 characters and is stopped by the next branch
            ' instead.
            MsgBox("O Telefone deve ter 10 dígitos, sendo os 2 primeiros do DDD.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(0)
            mskTlfTmd.Focus()
            FlgCan = True

        ElseIf mskTlfTmd.Text.Trim <> String.Empty And Not IsNumeric(mskTlfTmd.Text.Trim) Then
            MsgBox("É necessário informar somente Números para o Telefone.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(0)
            mskTlfTmd.Focus()
            FlgCan = True

        ElseIf Txt_CodAti.Text = "" Then
            MsgBox("Código da Atividade deve ser informado!", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(0)
            FlgCan = True

        ElseIf cmbDescAtividade.Text = "" Then
            MsgBox("Atividade deve ser informada!", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(0)
            FlgCan = True

        ElseIf txtServico01.Text.Trim = "" And txtServico02.Text.Trim = "" And txtServico03.Text.Trim = "" _
        And txtServico04.Text.Trim = "" And txtServico05.Text.Trim = "" And txtServico06.Text.Trim = "" _
        And txtServico07.Text.Trim = "" And txtServico08.Text.Trim = "" And txtServico09.Text.Trim = "" _
        And txtServico10.Text.Trim = "" And txtServico11.Text.Trim = "" And txtServico12.Text.Trim = "" _
        And txtServico13.Text.Trim = "" And txtServico14.Text.Trim = "" And txtServico15.Text.Trim = "" _
        And txtServico16.Text.Trim = "" And txtServico17.Text.Trim = "" And txtServico18.Text.Trim = "" _
        And txtServico19.Text.Trim = "" And txtServico20.Text.Trim = "" Then
            ' The service descriptions are first checked as a group: the save stops only if all
            ' twenty are blank after trimming. One filled line is enough at this point, and each
            ' line's consistency is checked further down.
            MsgBox("Ao menos um serviço deve ser informado!", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf txtValorUnit01.Text = "" And txtValorUnit02.Text = "" And txtValorUnit03.Text = "" And txtValorUnit04.Text = "" _
        And txtValorUnit05.Text = "" And txtValorUnit06.Text = "" And txtValorUnit07.Text = "" And txtValorUnit08.Text = "" _
        And txtValorUnit09.Text = "" And txtValorUnit10.Text = "" And txtValorUnit11.Text = "" And txtValorUnit12.Text = "" _
        And txtValorUnit13.Text = "" And txtValorUnit14.Text = "" And txtValorUnit15.Text = "" And txtValorUnit16.Text = "" _
        And txtValorUnit17.Text = "" And txtValorUnit18.Text = "" And txtValorUnit19.Text = "" And txtValorUnit20.Text = "" Then
            ' Unit values are compared without trimming, so a value made only of spaces counts as
            ' filled here. TemValorNaoNumerico then reports it, because spaces do not convert to
            ' Decimal.
            MsgBox("Valor do serviço deve ser informado!", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf TemValorNaoNumerico(txtQde01, txtQde02, txtQde03, txtQde04, txtQde05, txtQde06, txtQde07, txtQde08, txtQde09, txtQde10, _
        txtQde11, txtQde12, txtQde13, txtQde14, txtQde15, txtQde16, txtQde17, txtQde18, txtQde19, txtQde20, _
        txtValorUnit01, txtValorUnit02, txtValorUnit03, txtValorUnit04, txtValorUnit05, txtValorUnit06, txtValorUnit07, _
        txtValorUnit08, txtValorUnit09, txtValorUnit10, txtValorUnit11, txtValorUnit12, txtValorUnit13, txtValorUnit14, _
        txtValorUnit15, txtValorUnit16, txtValorUnit17, txtValorUnit18, txtValorUnit19, txtValorUnit20) Then
            ' All forty quantity and unit-value boxes are checked before any of them reaches a
            ' CDec call below. Without this branch, text such as 12a would make CDec throw inside
            ' a range check and leave VerificaCampos with an exception instead of a message.
            MsgBox("Quantidade e Valor Unitário devem conter somente números!", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf CDec(IIf(txtQde01.Text = "", 0, txtQde01.Text)) > 9999999.99 Then
            ' Blank quantity text counts as 0. Any other text goes through CDec, which parses with
            ' the current culture. Text that is not a number was already reported by the branch
            ' before, with a message. The limit allows seven integer digits and
            ' two decimals: 9999999.99 passes, and 10000000 is reported. Items are checked from 01
            ' to 20, so the lowest-numbered offending item is the one named.
            MsgBox("Quantidade não deve exceder 9.999.999,99 no item 01.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf CDec(IIf(txtQde02.Text = "", 0, txtQde02.Text)) > 9999999.99 Then
            MsgBox("Quantidade não deve exceder 9.999.999,99 no item 02.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf CDec(IIf(txtQde03.Text = "", 0, txtQde03.Text)) > 9999999.99 Then
            MsgBox("Quantidade não deve exceder 9.999.999,99 no item 03.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf CDec(IIf(txtQde04.Text = "", 0, txtQde04.Text)) > 9999999.99 Then
            MsgBox("Quantidade não deve exceder 9.999.999,99 no item 04.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf CDec(IIf(txtQde05.Text = "", 0, txtQde05.Text)) > 9999999.99 Then
            MsgBox("Quantidade não deve exceder 9.999.999,99 no item 05.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf CDec(IIf(txtQde06.Text = "", 0, txtQde06.Text)) > 9999999.99 Then
            MsgBox("Quantidade não deve exceder 9.999.999,99 no item 06.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf CDec(IIf(txtQde07.Text = "", 0, txtQde07.Text)) > 9999999.99 Then
            MsgBox("Quantidade não deve exceder 9.999.999,99 no item 07.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf CDec(IIf(txtQde08.Text = "", 0, txtQde08.Text)) > 9999999.99 Then
            MsgBox("Quantidade não deve exceder 9.999.999,99 no item 08.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf CDec(IIf(txtQde09.Text = "", 0, txtQde09.Text)) > 9999999.99 Then
            MsgBox("Quantidade não deve exceder 9.999.999,99 no item 09.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf CDec(IIf(txtQde10.Text = "", 0, txtQde10.Text)) > 9999999.99 Then
            MsgBox("Quantidade não deve exceder 9.999.999,99 no item 10.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf CDec(IIf(txtQde11.Text = "", 0, txtQde11.Text)) > 9999999.99 Then
            MsgBox("Quantidade não deve exceder 9.999.999,99 no item 11.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf CDec(IIf(txtQde12.Text = "", 0, txtQde12.Text)) > 9999999.99 Then
            MsgBox("Quantidade não deve exceder 9.999.999,99 no item 12.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf CDec(IIf(txtQde13.Text = "", 0, txtQde13.Text)) > 9999999.99 Then
            MsgBox("Quantidade não deve exceder 9.999.999,99 no item 13.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf CDec(IIf(txtQde14.Text = "", 0, txtQde14.Text)) > 9999999.99 Then
            MsgBox("Quantidade não deve exceder 9.999.999,99 no item 14.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf CDec(IIf(txtQde15.Text = "", 0, txtQde15.Text)) > 9999999.99 Then
            MsgBox("Quantidade não deve exceder 9.999.999,99 no item 15.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf CDec(IIf(txtQde16.Text = "", 0, txtQde16.Text)) > 9999999.99 Then
            MsgBox("Quantidade não deve exceder 9.999.999,99 no item 16.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf CDec(IIf(txtQde17.Text = "", 0, txtQde17.Text)) > 9999999.99 Then
            MsgBox("Quantidade não deve exceder 9.999.999,99 no item 17.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf CDec(IIf(txtQde18.Text = "", 0, txtQde18.Text)) > 9999999.99 Then
            MsgBox("Quantidade não deve exceder 9.999.999,99 no item 18.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf CDec(IIf(txtQde19.Text = "", 0, txtQde19.Text)) > 9999999.99 Then
            MsgBox("Quantidade não deve exceder 9.999.999,99 no item 19.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf CDec(IIf(txtQde20.Text = "", 0, txtQde20.Text)) > 9999999.99 Then
            ' This is the last range check. Only quantities are limited in this method; unit
            ' values are not compared with any upper bound.
            MsgBox("Quantidade não deve exceder 9.999.999,99 no item 20.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf (CDec(IIf(txtValorUnit01.Text = "", 0, txtValorUnit01.Text)) > 0 And CDec(IIf(txtQde01.Text = "", 0, txtQde01.Text)) = 0) _
        Or (CDec(IIf(txtQde01.Text = "", 0, txtQde01.Text)) > 0 And txtServico01.Text.Trim = "") Then
            ' An item is inconsistent when it has a positive unit value with a zero or blank
            ' quantity, or a positive quantity with a description that is blank after trimming.
            ' For example, quantity 2 with unit value 0 and a description passes. Unit value 10
            ' with a blank quantity fails on the first half, and quantity 1 with no description
            ' fails on the second half.
            MsgBox("Discriminação / Quantidade / Valor Unitário inconsistentes no item 01.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf (CDec(IIf(txtValorUnit02.Text = "", 0, txtValorUnit02.Text)) > 0 And CDec(IIf(txtQde02.Text = "", 0, txtQde02.Text)) = 0) _
        Or (CDec(IIf(txtQde02.Text = "", 0, txtQde02.Text)) > 0 And txtServico02.Text.Trim = "") Then
            ' Or and And evaluate every operand, so each CDec here runs even when the result is
            ' already decided. This depends on TemValorNaoNumerico having already accepted all of
            ' these texts.
            MsgBox("Discriminação / Quantidade / Valor Unitário inconsistentes no item 02.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf (CDec(IIf(txtValorUnit03.Text = "", 0, txtValorUnit03.Text)) > 0 And CDec(IIf(txtQde03.Text = "", 0, txtQde03.Text)) = 0) _
        Or (CDec(IIf(txtQde03.Text = "", 0, txtQde03.Text)) > 0 And txtServico03.Text.Trim = "") Then
            ' Items are checked independently, so a fully blank item between filled ones passes.
            ' For example, items 01 and 05 filled with item 03 left empty raises no message here.
            ' A description with blank quantity and blank value also passes, since neither half of
            ' the test is true.
            MsgBox("Discriminação / Quantidade / Valor Unitário inconsistentes no item 03.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf (CDec(IIf(txtValorUnit04.Text = "", 0, txtValorUnit04.Text)) > 0 And CDec(IIf(txtQde04.Text = "", 0, txtQde04.Text)) = 0) _
        Or (CDec(IIf(txtQde04.Text = "", 0, txtQde04.Text)) > 0 And txtServico04.Text.Trim = "") Then
            MsgBox("Discriminação / Quantidade / Valor Unitário inconsistentes no item 04.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf (CDec(IIf(txtValorUnit05.Text = "", 0, txtValorUnit05.Text)) > 0 And CDec(IIf(txtQde05.Text = "", 0, txtQde05.Text)) = 0) _
        Or (CDec(IIf(txtQde05.Text = "", 0, txtQde05.Text)) > 0 And txtServico05.Text.Trim = "") Then
            MsgBox("Discriminação / Quantidade / Valor Unitário inconsistentes no item 05.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf (CDec(IIf(txtValorUnit06.Text = "", 0, txtValorUnit06.Text)) > 0 And CDec(IIf(txtQde06.Text = "", 0, txtQde06.Text)) = 0) _
        Or (CDec(IIf(txtQde06.Text = "", 0, txtQde06.Text)) > 0 And txtServico06.Text.Trim = "") Then
            MsgBox("Discriminação / Quantidade / Valor Unitário inconsistentes no item 06.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf (CDec(IIf(txtValorUnit07.Text = "", 0, txtValorUnit07.Text)) > 0 And CDec(IIf(txtQde07.Text = "", 0, txtQde07.Text)) = 0) _
        Or (CDec(IIf(txtQde07.Text = "", 0, txtQde07.Text)) > 0 And txtServico07.Text.Trim = "") Then
            MsgBox("Discriminação / Quantidade / Valor Unitário inconsistentes no item 07.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf (CDec(IIf(txtValorUnit08.Text = "", 0, txtValorUnit08.Text)) > 0 And CDec(IIf(txtQde08.Text = "", 0, txtQde08.Text)) = 0) _
        Or (CDec(IIf(txtQde08.Text = "", 0, txtQde08.Text)) > 0 And txtServico08.Text.Trim = "") Then
            MsgBox("Discriminação / Quantidade / Valor Unitário inconsistentes no item 08.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf (CDec(IIf(txtValorUnit09.Text = "", 0, txtValorUnit09.Text)) > 0 And CDec(IIf(txtQde09.Text = "", 0, txtQde09.Text)) = 0) _
        Or (CDec(IIf(txtQde09.Text = "", 0, txtQde09.Text)) > 0 And txtServico09.Text.Trim = "") Then
            MsgBox("Discriminação / Quantidade / Valor Unitário inconsistentes no item 09.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf (CDec(IIf(txtValorUnit10.Text = "", 0, txtValorUnit10.Text)) > 0 And CDec(IIf(txtQde10.Text = "", 0, txtQde10.Text)) = 0) _
        Or (CDec(IIf(txtQde10.Text = "", 0, txtQde10.Text)) > 0 And txtServico10.Text.Trim = "") Then
            MsgBox("Discriminação / Quantidade / Valor Unitário inconsistentes no item 10.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf (CDec(IIf(txtValorUnit11.Text = "", 0, txtValorUnit11.Text)) > 0 And CDec(IIf(txtQde11.Text = "", 0, txtQde11.Text)) = 0) _
        Or (CDec(IIf(txtQde11.Text = "", 0, txtQde11.Text)) > 0 And txtServico11.Text.Trim = "") Then
            MsgBox("Discriminação / Quantidade / Valor Unitário inconsistentes no item 11.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf (CDec(IIf(txtValorUnit12.Text = "", 0, txtValorUnit12.Text)) > 0 And CDec(IIf(txtQde12.Text = "", 0, txtQde12.Text)) = 0) _
        Or (CDec(IIf(txtQde12.Text = "", 0, txtQde12.Text)) > 0 And txtServico12.Text.Trim = "") Then
            MsgBox("Discriminação / Quantidade / Valor Unitário inconsistentes no item 12.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf (CDec(IIf(txtValorUnit13.Text = "", 0, txtValorUnit13.Text)) > 0 And CDec(IIf(txtQde13.Text = "", 0, txtQde13.Text)) = 0) _
        Or (CDec(IIf(txtQde13.Text = "", 0, txtQde13.Text)) > 0 And txtServico13.Text.Trim = "") Then
            MsgBox("Discriminação / Quantidade / Valor Unitário inconsistentes no item 13.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf (CDec(IIf(txtValorUnit14.Text = "", 0, txtValorUnit14.Text)) > 0 And CDec(IIf(txtQde14.Text = "", 0, txtQde14.Text)) = 0) _
        Or (CDec(IIf(txtQde14.Text = "", 0, txtQde14.Text)) > 0 And txtServico14.Text.Trim = "") Then
            MsgBox("Discriminação / Quantidade / Valor Unitário inconsistentes no item 14.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf (CDec(IIf(txtValorUnit15.Text = "", 0, txtValorUnit15.Text)) > 0 And CDec(IIf(txtQde15.Text = "", 0, txtQde15.Text)) = 0) _
        Or (CDec(IIf(txtQde15.Text = "", 0, txtQde15.Text)) > 0 And txtServico15.Text.Trim = "") Then
            MsgBox("Discriminação / Quantidade / Valor Unitário inconsistentes no item 15.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf (CDec(IIf(txtValorUnit16.Text = "", 0, txtValorUnit16.Text)) > 0 And CDec(IIf(txtQde16.Text = "", 0, txtQde16.Text)) = 0) _
        Or (CDec(IIf(txtQde16.Text = "", 0, txtQde16.Text)) > 0 And txtServico16.Text.Trim = "") Then
            MsgBox("Discriminação / Quantidade / Valor Unitário inconsistentes no item 16.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf (CDec(IIf(txtValorUnit17.Text = "", 0, txtValorUnit17.Text)) > 0 And CDec(IIf(txtQde17.Text = "", 0, txtQde17.Text)) = 0) _
        Or (CDec(IIf(txtQde17.Text = "", 0, txtQde17.Text)) > 0 And txtServico17.Text.Trim = "") Then
            MsgBox("Discriminação / Quantidade / Valor Unitário inconsistentes no item 17.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf (CDec(IIf(txtValorUnit18.Text = "", 0, txtValorUnit18.Text)) > 0 And CDec(IIf(txtQde18.Text = "", 0, txtQde18.Text)) = 0) _
        Or (CDec(IIf(txtQde18.Text = "", 0, txtQde18.Text)) > 0 And txtServico18.Text.Trim = "") Then
            MsgBox("Discriminação / Quantidade / Valor Unitário inconsistentes no item 18.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf (CDec(IIf(txtValorUnit19.Text = "", 0, txtValorUnit19.Text)) > 0 And CDec(IIf(txtQde19.Text = "", 0, txtQde19.Text)) = 0) _
        Or (CDec(IIf(txtQde19.Text = "", 0, txtQde19.Text)) > 0 And txtServico19.Text.Trim = "") Then
            MsgBox("Discriminação / Quantidade / Valor Unitário inconsistentes no item 19.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        ElseIf (CDec(IIf(txtValorUnit20.Text = "", 0, txtValorUnit20.Text)) > 0 And CDec(IIf(txtQde20.Text = "", 0, txtQde20.Text)) = 0) _
        Or (CDec(IIf(txtQde20.Text = "", 0, txtQde20.Text)) > 0 And txtServico20.Text.Trim = "") Then
            ' Item 20 is the last consistency check, so a form that gets past this point has
            ' passed every rule in the chain.
            MsgBox("Discriminação / Quantidade / Valor Unitário inconsistentes no item 20.", MsgBoxStyle.Information, "RPS Eletrônico")
            tbcEmsRps.SelectTab(1)
            FlgCan = True

        Else
            ' Reached only when every check passes. The method returns without touching FlgCan,
            ' focus or the selected tab.
            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Returns True as soon as one box's text is non-empty and the conversion with CDec fails with
    ''' InvalidCastException or OverflowException. A thirty-digit number, for instance, is too large
    ''' for Decimal. Exception types other than these two are not caught and reach the caller. With
    ''' no boxes, or with every box blank or convertible, it returns False.
    ''' </summary>
    Private Function TemValorNaoNumerico(ByVal ParamArray caixas() As Control) As Boolean
        ' Boxes are scanned in argument order: quantities 01 to 20, then unit values 01 to 20. The
        ' result does not say which box failed, so the message shown by VerificaCampos names no
        ' item.
        For Each caixa As Control In caixas
            ' This is an exact comparison with the empty string, so a box holding only spaces is
            ' still converted and is reported.
            If caixa.Text <> "" Then
                Try
                    ' The converted value is discarded; only whether the conversion throws matters
                    ' here.
                    Dim valor As Decimal = CDec(caixa.Text)
                Catch ex As InvalidCastException
                    Return True
                Catch ex As OverflowException
                    Return True
                End Try
            End If
        Next
        Return False
    End Function

End Class
