' Lets the user pick a file and saves it as the logo of the company whose registration number is
' on the open frmCadEmpresa form, then refreshes that form and closes.
Imports System.IO

Public Class frmCadLogoEmpresa

    Private Sub Cmd_Caminho_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_Caminho.Click

        OpenFileDialog1.ShowDialog()
        Txt_Caminho.Text = OpenFileDialog1.FileName

    End Sub

    Private Sub btnIncluirLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIncluirLogo.Click
        Dim cont As New Contribuinte

        Dim fi As IO.FileInfo = Nothing
        ' A blank path leaves fi as Nothing, which the next check reports as a missing file.
        If Trim(Txt_Caminho.Text) <> "" Then fi = New IO.FileInfo(Txt_Caminho.Text)

        If fi IsNot Nothing AndAlso fi.Exists = True Then

            ' The check ignores case, so "LOGO.JPG" passes but ".jpeg" does not.
            If UCase(fi.Extension) = UCase(".jpg") Then

                cont.IncluirLogomarca(CType(Application.OpenForms("frmCadEmpresa"), frmCadEmpresa).txtInscricao.Text, Txt_Caminho.Text)
                MsgBox("Logomarca da Empresa incluída com sucesso.")

            Else

                MsgBox("Somente arquivos com extensão ""jpg"" podem ser incluídos.")

            End If

        Else

            MsgBox("Caminho do arquivo informado não existe.")

        End If

        ' This runs whether or not the logo was saved.
        If IsNumeric(frmCadEmpresa.txtInscricao.Text) = True Then

            frmCadEmpresa.BuscarContribuinte()

        End If

        Me.Close()
    End Sub
End Class
