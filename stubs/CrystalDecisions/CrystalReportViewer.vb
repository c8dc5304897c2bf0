' Stand-in for the Crystal Reports viewer (a Windows-only renderer that can't be had here):
' it shows the rows and columns of the report it is given in a read-only grid.
Namespace CrystalDecisions.Windows.Forms
    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly _caption As New Label With {.Dock = DockStyle.Top, .Height = 20}
        Private ReadOnly _grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}
        Private _reportSource As Object

        Public Sub New()
            Controls.Add(_grid)
            Controls.Add(_caption)
        End Sub

        Public Property ActiveViewIndex As Integer
        Public Property SelectionFormula As String
        Public Property ViewTimeSelectionFormula As String

        Public Property ReportSource As Object
            Get
                Return _reportSource
            End Get
            Set(ByVal value As Object)
                _reportSource = value
                Dim report = TryCast(value, CrystalDecisions.ReportSource.IReportSource)
                _caption.Text = If(report Is Nothing, "", report.Name)
                _grid.DataSource = If(report Is Nothing, Nothing, report.Data)
            End Set
        End Property
    End Class
End Namespace
