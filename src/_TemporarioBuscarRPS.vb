Partial Public Class frmEmissaoRPS
    Private Sub BuscarRPS()
    End Sub
End Class
