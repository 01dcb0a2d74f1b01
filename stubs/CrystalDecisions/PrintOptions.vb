' Stand-in for the report renderer's print options (a plain stand-in: nothing is sent to a printer).
Namespace CrystalDecisions.CrystalReports.Engine

    Public Class PrintOptions

        Public Property PaperOrientation() As CrystalDecisions.Shared.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Portrait

    End Class

End Namespace
