' The project's report classes, generated from its report layouts; here without the layouts.

Public Class SBR004Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

''' <summary>
''' Like SBR004Report, this declares no members, so all report behavior, such as SetDataSource and
''' exporting, is inherited from ReportClass.
''' </summary>
Public Class SBR005Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR006Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR007Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR008Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR009Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

''' <summary>
''' SBR907Report follows the same pattern even though its number lies outside the 004 to 009 range
''' in the file name.
''' </summary>
Public Class SBR907Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
