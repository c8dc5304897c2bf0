' Stand-in for the Crystal Reports engine (a Windows-only renderer that can't be had here):
' a report only keeps the data it is given, so that the viewer can show it.
Namespace CrystalDecisions.ReportSource
    ''' <summary>What a viewer reads from a report: its name and its rows.</summary>
    Public Interface IReportSource
        ReadOnly Property Name As String
        ReadOnly Property Data As DataTable
    End Interface
End Namespace

Namespace CrystalDecisions.CrystalReports.Engine
    Public Class ReportDocument
        Implements CrystalDecisions.ReportSource.IReportSource, IDisposable

        Private _data As DataTable

        Public Sub SetDataSource(ByVal dataTable As DataTable)
            _data = dataTable
        End Sub

        Public ReadOnly Property Name As String Implements CrystalDecisions.ReportSource.IReportSource.Name
            Get
                Return Me.GetType().Name
            End Get
        End Property

        Public ReadOnly Property Data As DataTable Implements CrystalDecisions.ReportSource.IReportSource.Data
            Get
                Return _data
            End Get
        End Property

        ''' <summary>Lets go of the data, as the engine lets go of a closed report.</summary>
        Public Sub Close()
            _data = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class
End Namespace
