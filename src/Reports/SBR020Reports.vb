' The project's report classes, generated from its report layouts; here without the layouts.

Public Class SBR020Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR020_01SUBReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR020_02SUBReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR020_03SUBReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR020_04SUBReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
