' The program's own reports, drawn by the Crystal Reports stand-in (stubs/CrystalDecisions).
Public Class RelRelacaoRps
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

''' <summary>
''' Like the class above, it declares no members, so everything a caller uses comes from
''' ReportClass.
''' </summary>
Public Class RelRelacaoRetornoRPS
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class RelRelacaoAIDF
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class RelRelacaoRpsSemRetorno
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

''' <summary>
''' This class and the next are empty as well; only their distinct types tell them apart.
''' </summary>
Public Class RelMovRPSVersao3
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class RelMovRPSVersao4
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

