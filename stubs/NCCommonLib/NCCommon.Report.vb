' Stand-in for the in-house library's report helper: sets the text a report's formula field prints.
Namespace NCCommonLib

    Partial Public NotInheritable Class NCCommon

        ''' <summary>
        ''' Sets the text that the formula field <paramref name="fieldName"/> of the report prints.
        ''' </summary>
        Public Shared Sub SetFormulaFieldsText(ByVal rpt As CrystalDecisions.CrystalReports.Engine.ReportClass, ByVal fieldName As String, ByVal text As String)
            rpt.FormulaFields(fieldName) = text
        End Sub

    End Class

End Namespace
