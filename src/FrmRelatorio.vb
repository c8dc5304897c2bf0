Public Class FrmRelatorio

    ''' <summary>
    ''' Closes and disposes the report being shown, so the engine lets go of it before another is
    ''' shown or when the window closes.
    ''' </summary>
    Public Sub LiberarRelatorio()
        Dim anterior = TryCast(CrystalReportViewer1.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If anterior IsNot Nothing Then
            CrystalReportViewer1.ReportSource = Nothing
            anterior.Close()
            anterior.Dispose()
        End If
    End Sub

    Private Sub FrmRelatorio_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        LiberarRelatorio()
    End Sub
End Class
