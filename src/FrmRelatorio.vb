Public Class FrmRelatorio

End Class
