Public Class FrmImpRetRps
    Inherits Form
    Friend MenuArquivo As New MenuStrip
End Class
