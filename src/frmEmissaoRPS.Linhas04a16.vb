#Region "ANOTAÇÕES"
#End Region

#Region "IMPORTAÇÕES"
Imports System
Imports System.Net.Mail
Imports FirebirdSql.Data.FirebirdClient
#End Region

Partial Public Class frmEmissaoRPS
    Inherits System.Windows.Forms.Form

#Region "Declaração de Variaveis"
#End Region

#Region "DocTabPage"

#Region "Utilitarios"

#Region "TextBox"
#Region "QDE"
    Private Sub txtQde04_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQde04.LostFocus
        ' The filter runs first so that IsNumeric and CDec below see only digits and commas. If
        ' what remains is not numeric, it stays in the field as filtered and is not formatted.
        txtQde04.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtQde04.Text)
        ' CDec and Format follow the current culture, so the comma the filter keeps is read as the
        ' decimal separator only under a culture that uses one, such as pt-BR. The IsNumeric check
        ' means CDec only runs on text that converts. Formatting rounds to two places before the
        ' total is taken, so "2,346" becomes "2,35" and the line total uses 2,35, not 2,346.
        If (IsNumeric(txtQde04.Text) = True) Then txtQde04.Text = Format(CDec(txtQde04.Text), "#0.00")
        ' The total is rebuilt from both fields of the line, so it comes out the same whichever
        ' field was edited last. It is blank while either field is blank or not numeric. The product is rounded
        ' to two places: 3,00 × 12,50 gives "37,50", and 1,25 × 0,33 = 0,4125 gives "0,41".
        If IsNumeric(txtValorUnit04.Text) And IsNumeric(txtQde04.Text) Then txtValorTot04.Text = Format(CDec(txtValorUnit04.Text) * CDec(txtQde04.Text), "#0.00") Else txtValorTot04.Text = ""
        ' This must come after the line total is written, so the receipt totals read the new value
        ' rather than the previous one. It also runs when the line total has just been cleared.
        EfetuaCalculos()
    End Sub
    ''' <summary>
    ''' This mirrors the quantity handler: it filters and formats the unit price, then recomputes
    ''' the same line total.
    ''' </summary>
    Private Sub txtValorUnit04_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValorUnit04.LostFocus
        ' If the filtered text comes out empty, IsNumeric rejects it in both checks below, so the
        ' box is not formatted and the line total is cleared.
        txtValorUnit04.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtValorUnit04.Text)
        ' The "#0.00" pattern has no thousands grouping and always keeps one integer digit, so
        ' under a comma-decimal culture "1500" becomes "1500,00" and ",5" becomes "0,50".
        If (IsNumeric(txtValorUnit04.Text) = True) Then txtValorUnit04.Text = Format(CDec(txtValorUnit04.Text), "#0.00")
        ' This is the same expression as in the quantity handler, kept identical so that editing
        ' either field produces the same total.
        If IsNumeric(txtValorUnit04.Text) And IsNumeric(txtQde04.Text) Then txtValorTot04.Text = Format(CDec(txtValorUnit04.Text) * CDec(txtQde04.Text), "#0.00") Else txtValorTot04.Text = ""
        ' LostFocus fires on every exit from the box, so the receipt figures are recomputed even
        ' when the text was not changed.
        EfetuaCalculos()
    End Sub

    Private Sub txtQde05_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQde05.LostFocus
        txtQde05.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtQde05.Text)
        If (IsNumeric(txtQde05.Text) = True) Then txtQde05.Text = Format(CDec(txtQde05.Text), "#0.00")
        ' The quantity is saved as this rounded text, so a typed 2,346 is stored as 2,35, which
        ' matches the total shown for the line.
        If IsNumeric(txtValorUnit05.Text) And IsNumeric(txtQde05.Text) Then txtValorTot05.Text = Format(CDec(txtValorUnit05.Text) * CDec(txtQde05.Text), "#0.00") Else txtValorTot05.Text = ""
        EfetuaCalculos()
    End Sub
    Private Sub txtValorUnit05_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValorUnit05.LostFocus
        txtValorUnit05.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtValorUnit05.Text)
        If (IsNumeric(txtValorUnit05.Text) = True) Then txtValorUnit05.Text = Format(CDec(txtValorUnit05.Text), "#0.00")
        If IsNumeric(txtValorUnit05.Text) And IsNumeric(txtQde05.Text) Then txtValorTot05.Text = Format(CDec(txtValorUnit05.Text) * CDec(txtQde05.Text), "#0.00") Else txtValorTot05.Text = ""
        EfetuaCalculos()
    End Sub

    ''' <summary>
    ''' Setting Text from code does not raise LostFocus, so a value put into this box
    ''' programmatically is neither reformatted nor totalled until the user enters and leaves the
    ''' box.
    ''' </summary>
    Private Sub txtQde06_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQde06.LostFocus
        txtQde06.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtQde06.Text)
        If (IsNumeric(txtQde06.Text) = True) Then txtQde06.Text = Format(CDec(txtQde06.Text), "#0.00")
        ' And evaluates both IsNumeric calls. Neither has side effects, and CDec runs only when
        ' both are true, so a blank partner box never reaches the conversion.
        If IsNumeric(txtValorUnit06.Text) And IsNumeric(txtQde06.Text) Then txtValorTot06.Text = Format(CDec(txtValorUnit06.Text) * CDec(txtQde06.Text), "#0.00") Else txtValorTot06.Text = ""
        EfetuaCalculos()
    End Sub
    Private Sub txtValorUnit06_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValorUnit06.LostFocus
        txtValorUnit06.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtValorUnit06.Text)
        If (IsNumeric(txtValorUnit06.Text) = True) Then txtValorUnit06.Text = Format(CDec(txtValorUnit06.Text), "#0.00")
        If IsNumeric(txtValorUnit06.Text) And IsNumeric(txtQde06.Text) Then txtValorTot06.Text = Format(CDec(txtValorUnit06.Text) * CDec(txtQde06.Text), "#0.00") Else txtValorTot06.Text = ""
        EfetuaCalculos()
    End Sub

    Private Sub txtQde07_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQde07.LostFocus
        txtQde07.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtQde07.Text)
        If (IsNumeric(txtQde07.Text) = True) Then txtQde07.Text = Format(CDec(txtQde07.Text), "#0.00")
        If IsNumeric(txtValorUnit07.Text) And IsNumeric(txtQde07.Text) Then txtValorTot07.Text = Format(CDec(txtValorUnit07.Text) * CDec(txtQde07.Text), "#0.00") Else txtValorTot07.Text = ""
        EfetuaCalculos()
    End Sub
    Private Sub txtValorUnit07_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValorUnit07.LostFocus
        txtValorUnit07.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtValorUnit07.Text)
        If (IsNumeric(txtValorUnit07.Text) = True) Then txtValorUnit07.Text = Format(CDec(txtValorUnit07.Text), "#0.00")
        If IsNumeric(txtValorUnit07.Text) And IsNumeric(txtQde07.Text) Then txtValorTot07.Text = Format(CDec(txtValorUnit07.Text) * CDec(txtQde07.Text), "#0.00") Else txtValorTot07.Text = ""
        EfetuaCalculos()
    End Sub

    Private Sub txtQde08_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQde08.LostFocus
        txtQde08.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtQde08.Text)
        If (IsNumeric(txtQde08.Text) = True) Then txtQde08.Text = Format(CDec(txtQde08.Text), "#0.00")
        If IsNumeric(txtValorUnit08.Text) And IsNumeric(txtQde08.Text) Then txtValorTot08.Text = Format(CDec(txtValorUnit08.Text) * CDec(txtQde08.Text), "#0.00") Else txtValorTot08.Text = ""
        EfetuaCalculos()
    End Sub
    Private Sub txtValorUnit08_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValorUnit08.LostFocus
        txtValorUnit08.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtValorUnit08.Text)
        If (IsNumeric(txtValorUnit08.Text) = True) Then txtValorUnit08.Text = Format(CDec(txtValorUnit08.Text), "#0.00")
        If IsNumeric(txtValorUnit08.Text) And IsNumeric(txtQde08.Text) Then txtValorTot08.Text = Format(CDec(txtValorUnit08.Text) * CDec(txtQde08.Text), "#0.00") Else txtValorTot08.Text = ""
        EfetuaCalculos()
    End Sub

    Private Sub txtQde09_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQde09.LostFocus
        txtQde09.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtQde09.Text)
        If (IsNumeric(txtQde09.Text) = True) Then txtQde09.Text = Format(CDec(txtQde09.Text), "#0.00")
        If IsNumeric(txtValorUnit09.Text) And IsNumeric(txtQde09.Text) Then txtValorTot09.Text = Format(CDec(txtValorUnit09.Text) * CDec(txtQde09.Text), "#0.00") Else txtValorTot09.Text = ""
        EfetuaCalculos()
    End Sub
    Private Sub txtValorUnit09_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValorUnit09.LostFocus
        txtValorUnit09.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtValorUnit09.Text)
        If (IsNumeric(txtValorUnit09.Text) = True) Then txtValorUnit09.Text = Format(CDec(txtValorUnit09.Text), "#0.00")
        If IsNumeric(txtValorUnit09.Text) And IsNumeric(txtQde09.Text) Then txtValorTot09.Text = Format(CDec(txtValorUnit09.Text) * CDec(txtQde09.Text), "#0.00") Else txtValorTot09.Text = ""
        EfetuaCalculos()
    End Sub

    Private Sub txtQde10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQde10.LostFocus
        txtQde10.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtQde10.Text)
        If (IsNumeric(txtQde10.Text) = True) Then txtQde10.Text = Format(CDec(txtQde10.Text), "#0.00")
        If IsNumeric(txtValorUnit10.Text) And IsNumeric(txtQde10.Text) Then txtValorTot10.Text = Format(CDec(txtValorUnit10.Text) * CDec(txtQde10.Text), "#0.00") Else txtValorTot10.Text = ""
        EfetuaCalculos()
    End Sub
    Private Sub txtValorUnit10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValorUnit10.LostFocus
        txtValorUnit10.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtValorUnit10.Text)
        If (IsNumeric(txtValorUnit10.Text) = True) Then txtValorUnit10.Text = Format(CDec(txtValorUnit10.Text), "#0.00")
        If IsNumeric(txtValorUnit10.Text) And IsNumeric(txtQde10.Text) Then txtValorTot10.Text = Format(CDec(txtValorUnit10.Text) * CDec(txtQde10.Text), "#0.00") Else txtValorTot10.Text = ""
        EfetuaCalculos()
    End Sub

    Private Sub txtQde11_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQde11.LostFocus
        txtQde11.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtQde11.Text)
        If (IsNumeric(txtQde11.Text) = True) Then txtQde11.Text = Format(CDec(txtQde11.Text), "#0.00")
        If IsNumeric(txtValorUnit11.Text) And IsNumeric(txtQde11.Text) Then txtValorTot11.Text = Format(CDec(txtValorUnit11.Text) * CDec(txtQde11.Text), "#0.00") Else txtValorTot11.Text = ""
        EfetuaCalculos()
    End Sub
    Private Sub txtValorUnit11_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValorUnit11.LostFocus
        txtValorUnit11.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtValorUnit11.Text)
        If (IsNumeric(txtValorUnit11.Text) = True) Then txtValorUnit11.Text = Format(CDec(txtValorUnit11.Text), "#0.00")
        If IsNumeric(txtValorUnit11.Text) And IsNumeric(txtQde11.Text) Then txtValorTot11.Text = Format(CDec(txtValorUnit11.Text) * CDec(txtQde11.Text), "#0.00") Else txtValorTot11.Text = ""
        EfetuaCalculos()
    End Sub

    Private Sub txtQde12_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQde12.LostFocus
        txtQde12.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtQde12.Text)
        If (IsNumeric(txtQde12.Text) = True) Then txtQde12.Text = Format(CDec(txtQde12.Text), "#0.00")
        If IsNumeric(txtValorUnit12.Text) And IsNumeric(txtQde12.Text) Then txtValorTot12.Text = Format(CDec(txtValorUnit12.Text) * CDec(txtQde12.Text), "#0.00") Else txtValorTot12.Text = ""
        EfetuaCalculos()
    End Sub
    Private Sub txtValorUnit12_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValorUnit12.LostFocus
        txtValorUnit12.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtValorUnit12.Text)
        If (IsNumeric(txtValorUnit12.Text) = True) Then txtValorUnit12.Text = Format(CDec(txtValorUnit12.Text), "#0.00")
        If IsNumeric(txtValorUnit12.Text) And IsNumeric(txtQde12.Text) Then txtValorTot12.Text = Format(CDec(txtValorUnit12.Text) * CDec(txtQde12.Text), "#0.00") Else txtValorTot12.Text = ""
        EfetuaCalculos()
    End Sub

    Private Sub txtQde13_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQde13.LostFocus
        txtQde13.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtQde13.Text)
        If (IsNumeric(txtQde13.Text) = True) Then txtQde13.Text = Format(CDec(txtQde13.Text), "#0.00")
        If IsNumeric(txtValorUnit13.Text) And IsNumeric(txtQde13.Text) Then txtValorTot13.Text = Format(CDec(txtValorUnit13.Text) * CDec(txtQde13.Text), "#0.00") Else txtValorTot13.Text = ""
        EfetuaCalculos()
    End Sub
    Private Sub txtValorUnit13_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValorUnit13.LostFocus
        txtValorUnit13.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtValorUnit13.Text)
        If (IsNumeric(txtValorUnit13.Text) = True) Then txtValorUnit13.Text = Format(CDec(txtValorUnit13.Text), "#0.00")
        If IsNumeric(txtValorUnit13.Text) And IsNumeric(txtQde13.Text) Then txtValorTot13.Text = Format(CDec(txtValorUnit13.Text) * CDec(txtQde13.Text), "#0.00") Else txtValorTot13.Text = ""
        EfetuaCalculos()
    End Sub

    Private Sub txtQde14_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQde14.LostFocus
        txtQde14.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtQde14.Text)
        If (IsNumeric(txtQde14.Text) = True) Then txtQde14.Text = Format(CDec(txtQde14.Text), "#0.00")
        If IsNumeric(txtValorUnit14.Text) And IsNumeric(txtQde14.Text) Then txtValorTot14.Text = Format(CDec(txtValorUnit14.Text) * CDec(txtQde14.Text), "#0.00") Else txtValorTot14.Text = ""
        EfetuaCalculos()
    End Sub
    Private Sub txtValorUnit14_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValorUnit14.LostFocus
        txtValorUnit14.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtValorUnit14.Text)
        If (IsNumeric(txtValorUnit14.Text) = True) Then txtValorUnit14.Text = Format(CDec(txtValorUnit14.Text), "#0.00")
        If IsNumeric(txtValorUnit14.Text) And IsNumeric(txtQde14.Text) Then txtValorTot14.Text = Format(CDec(txtValorUnit14.Text) * CDec(txtQde14.Text), "#0.00") Else txtValorTot14.Text = ""
        EfetuaCalculos()
    End Sub

    Private Sub txtQde15_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQde15.LostFocus
        txtQde15.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtQde15.Text)
        If (IsNumeric(txtQde15.Text) = True) Then txtQde15.Text = Format(CDec(txtQde15.Text), "#0.00")
        If IsNumeric(txtValorUnit15.Text) And IsNumeric(txtQde15.Text) Then txtValorTot15.Text = Format(CDec(txtValorUnit15.Text) * CDec(txtQde15.Text), "#0.00") Else txtValorTot15.Text = ""
        EfetuaCalculos()
    End Sub
    Private Sub txtValorUnit15_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValorUnit15.LostFocus
        txtValorUnit15.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtValorUnit15.Text)
        If (IsNumeric(txtValorUnit15.Text) = True) Then txtValorUnit15.Text = Format(CDec(txtValorUnit15.Text), "#0.00")
        If IsNumeric(txtValorUnit15.Text) And IsNumeric(txtQde15.Text) Then txtValorTot15.Text = Format(CDec(txtValorUnit15.Text) * CDec(txtQde15.Text), "#0.00") Else txtValorTot15.Text = ""
        EfetuaCalculos()
    End Sub

    Private Sub txtQde16_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQde16.LostFocus
        txtQde16.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtQde16.Text)
        If (IsNumeric(txtQde16.Text) = True) Then txtQde16.Text = Format(CDec(txtQde16.Text), "#0.00")
        If IsNumeric(txtValorUnit16.Text) And IsNumeric(txtQde16.Text) Then txtValorTot16.Text = Format(CDec(txtValorUnit16.Text) * CDec(txtQde16.Text), "#0.00") Else txtValorTot16.Text = ""
        EfetuaCalculos()
    End Sub
    Private Sub txtValorUnit16_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValorUnit16.LostFocus
        txtValorUnit16.Text = RPS.SomenteNumerosDeZero_a_Nove_e_Virgula(txtValorUnit16.Text)
        If (IsNumeric(txtValorUnit16.Text) = True) Then txtValorUnit16.Text = Format(CDec(txtValorUnit16.Text), "#0.00")
        If IsNumeric(txtValorUnit16.Text) And IsNumeric(txtQde16.Text) Then txtValorTot16.Text = Format(CDec(txtValorUnit16.Text) * CDec(txtQde16.Text), "#0.00") Else txtValorTot16.Text = ""
        ' EfetuaCalculos takes no arguments, so it can only work from what is on the form; that is
        ' why the line total is written before this call in every handler.
        EfetuaCalculos()
    End Sub
#End Region

#End Region

#End Region

#End Region

#Region "Metodos"

#End Region


End Class
