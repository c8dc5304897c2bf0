Partial Public Class frmEmissaoRPS
    Private Sub BuscarRPS()
    End Sub
End Class
Public Class FrmImpRetRps
    Inherits Form
    Friend MenuArquivo As New MenuStrip
End Class
