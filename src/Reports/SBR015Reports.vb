' The project's report classes, generated from its report layouts; here without the layouts.

Public Class SBR015_01Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

''' <summary>
''' Nothing declared here links this class to SBR015_01Report; the SUB suffix is part of the name
''' only.
''' </summary>
Public Class SBR015_01SUBReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR015_02Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR015_02SUBReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

''' <summary>
''' Not every number has a SUB class: 03, 06, 07 and 08 appear only as main report classes in this
''' file.
''' </summary>
Public Class SBR015_03Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR015_04Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR015_04SUBReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR015_05Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

''' <summary>
''' Instances of these classes hold no state of their own beyond what ReportClass holds.
''' </summary>
Public Class SBR015_05SUBReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR015_06Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR015_07Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR015_08Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

''' <summary>
''' The SBR915 set repeats the SBR015 numbering, with SUB classes for the same numbers 01, 02, 04
''' and 05.
''' </summary>
Public Class SBR915_01Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR915_01SUBReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR915_02Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR915_02SUBReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR915_03Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR915_04Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR915_04SUBReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR915_05Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR915_05SUBReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

''' <summary>
''' Since no constructor is declared, a new instance runs only the ReportClass constructor.
''' </summary>
Public Class SBR915_06Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class SBR915_07Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

''' <summary>
''' These classes are Public and not NotInheritable, so each can be subclassed elsewhere.
''' </summary>
Public Class SBR915_08Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
