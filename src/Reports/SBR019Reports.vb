' The project's report classes, generated from its report layouts; here without the layouts.

Public Class SBR019_01Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR019_02Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
