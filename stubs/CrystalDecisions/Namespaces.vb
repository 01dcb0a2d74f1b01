' Stand-in for the report renderer (a plain stand-in): namespaces the program imports and takes nothing from.
Namespace CrystalDecisions.CrystalReports
End Namespace

Namespace CrystalDecisions.ReportSource
End Namespace
