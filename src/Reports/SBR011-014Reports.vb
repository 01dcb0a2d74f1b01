' The project's report classes, generated from its report layouts; here without the layouts.

Public Class SBR011Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR012Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR013Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR014Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
