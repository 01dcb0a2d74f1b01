' The project's report classes, generated from its report layouts; here without the layouts.

Public Class SBR016Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR016_01SUBReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR016_02SUBReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR016_03SUBReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
