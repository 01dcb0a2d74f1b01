' The project's report classes, generated from its report layouts; here without the layouts.

Public Class SBR0101Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

''' <summary>
''' Each class here is an empty subclass, so renaming one breaks any code that creates it by name
''' but changes no behavior.
''' </summary>
Public Class SBR0101SUBReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR0103Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR010Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

''' <summary>
''' SUB is only part of the class name; nothing declared here links it to a main report.
''' </summary>
Public Class SBR0111SUBReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR0131SUBReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

''' <summary>
''' The SBR9xx classes match the SBR01xx ones in name only; the code shows no tie between them.
''' </summary>
Public Class SBR9101SUBReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR9103Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR910Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR9111SUBReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR9131SUBReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
