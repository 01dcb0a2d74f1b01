' Removes a row from a spread grid by exporting its mapped data to a DataTable, deleting one row
' there, and importing the table back.
Partial Public Class SBR017
    Inherits NCCommonLib.AbsInputForm

#Region "Methods"

#Region "Spread Functions"
    Private Sub RowRemoveButton_Click(ByVal spd As NC.Fx.Windows.Forms.FxSpread.FxSpread, Optional ByVal mappingName As String = "NewRecordGame")

        If spd.Rows.SelectedIndex = -1 Then
            Return
        End If
        spd.AutoRedraw = False

        Dim dt As New DataTable
        dt = spd.MappingProvider(mappingName).ExportDataTable

        ' The table row removed sits one before the selected index: a selected index of 3 removes
        ' table row 2.
        dt.Rows.RemoveAt(spd.Rows.SelectedIndex - 1)
        spd.MappingProvider(mappingName).Import(dt)
        spd.AutoRedraw = True

    End Sub

#End Region

#End Region

End Class
