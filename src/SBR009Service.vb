''' <summary>
''' Builds a portrait report and shows it in a modal preview dialog. It loads the table from
''' Dao_TAIKAIMEI, merges it into the dtSBR009 table of a dsListWork dataset, and binds that dataset
''' to an SBR009Report. It then sets formula-field text from the first row of the caller's formData.
''' If the loaded table is empty, it shows message E0042 instead and returns False.
''' </summary>
Public Class SBR009Service
    Implements IDisposable

#Region "メンバー変数"

    ''' <summary>
    ''' Used only to show message E0042 when the loaded table has no rows.
    ''' </summary>
    Private _MessageProvider As New NC.Fx.Utilities.Message.MessageProvider

#End Region

#Region "メソッド"

#Region "印刷処理"

    ''' <summary>
    '''  PrintReport
    ''' </summary>
    ''' <param name="formData">formData</param>
    ''' <param name="printcomplete">printcomplete</param>
    ''' <returns>作成成功=true/作成失敗=false</returns>
    ''' 
    Friend Function PrintReport(ByRef formData As DataTable, ByRef printcomplete As Boolean) As Boolean

        ' The report is created before the data check, so the early-return path must dispose it as
        ' well.
        Dim rp As CrystalDecisions.CrystalReports.Engine.ReportClass = New SBR009Report
        Dim rptData As New dsListWork
        Dim rptDataDt As DataTable = Nothing

        '大会名テーブル
        rptDataDt = Me.GetTaikaimeiData

        ' On an empty table, no preview opens, printcomplete becomes False and the function
        ' returns False.
        If rptDataDt.Rows.Count = 0 Then
            'データが取得できない時はエラー　出力せず終了
            _MessageProvider("E0042").Show()
            printcomplete = False
            rp.Dispose()
            Return False
        Else
            ' The rows are merged into the typed table before SetDataSource, so the report binds
            ' to the filled dataset.
            rptData.dtSBR009.Merge(rptDataDt)
        End If

        'Report設定
        rp.SetDataSource(rptData)

        '報告書類設定
        If String.IsNullOrEmpty(formData.Rows(0)("組合せ立ち上がり表").ToString()) Then
            ' formData must have at least one row. For each flag column, any non-empty value sets
            ' the field to "レ". An empty value or DBNull (whose ToString is empty) leaves the
            ' field blank.
            NCCommonLib.NCCommon.SetFormulaFieldsText(rp, "報告書類01", "")
        Else
            NCCommonLib.NCCommon.SetFormulaFieldsText(rp, "報告書類01", "レ")
        End If

        If String.IsNullOrEmpty(formData.Rows(0)("試合結果").ToString()) Then
            NCCommonLib.NCCommon.SetFormulaFieldsText(rp, "報告書類02", "")
        Else
            NCCommonLib.NCCommon.SetFormulaFieldsText(rp, "報告書類02", "レ")
        End If

        If String.IsNullOrEmpty(formData.Rows(0)("投手の記録").ToString()) Then
            NCCommonLib.NCCommon.SetFormulaFieldsText(rp, "報告書類03", "")
        Else
            NCCommonLib.NCCommon.SetFormulaFieldsText(rp, "報告書類03", "レ")
        End If

        If String.IsNullOrEmpty(formData.Rows(0)("打撃守備の記録").ToString()) Then
            NCCommonLib.NCCommon.SetFormulaFieldsText(rp, "報告書類04", "")
        Else
            NCCommonLib.NCCommon.SetFormulaFieldsText(rp, "報告書類04", "レ")
        End If

        If String.IsNullOrEmpty(formData.Rows(0)("スコアカードの写し").ToString()) Then
            NCCommonLib.NCCommon.SetFormulaFieldsText(rp, "報告書類05", "")
        Else
            NCCommonLib.NCCommon.SetFormulaFieldsText(rp, "報告書類05", "レ")
        End If


        If String.IsNullOrEmpty(formData.Rows(0)("スコアカードの写し").ToString()) Then
            NCCommonLib.NCCommon.SetFormulaFieldsText(rp, "報告書類05", "")
        Else
            NCCommonLib.NCCommon.SetFormulaFieldsText(rp, "報告書類05", "レ")
        End If


        'スコア内容設定
        If Not String.IsNullOrEmpty(formData.Rows(0)("決勝および準決勝").ToString()) Then
            ' Only the exact string "0" selects the "(全試合)" label in field 2 and blanks field 1.
            ' Any other value, such as "1", and an empty or DBNull value, all put "(決勝および準決勝)" in
            ' field 1 and blank field 2.
            If formData.Rows(0)("決勝および準決勝").ToString() = "0" Then
                NCCommonLib.NCCommon.SetFormulaFieldsText(rp, "スコア内容1", "")
                NCCommonLib.NCCommon.SetFormulaFieldsText(rp, "スコア内容2", "(全試合)")
            Else
                NCCommonLib.NCCommon.SetFormulaFieldsText(rp, "スコア内容1", "(決勝および準決勝)")
                NCCommonLib.NCCommon.SetFormulaFieldsText(rp, "スコア内容2", "")
            End If
        Else
            NCCommonLib.NCCommon.SetFormulaFieldsText(rp, "スコア内容1", "(決勝および準決勝)")
            NCCommonLib.NCCommon.SetFormulaFieldsText(rp, "スコア内容2", "")
        End If

        '印字向き
        rp.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Portrait

        ' The preview form receives the report, a window title and a PDF file name. printcomplete
        ' is set to True before the modal dialog opens, so it stays True whatever the user does in
        ' the preview.
        Dim dispFrm As New NCCommonLib.AbsReportPreview

        dispFrm.Text = "記録１号"
        dispFrm._cr = rp
        dispFrm._pdfFileName = "記録１号"
        printcomplete = True

        dispFrm.ShowDialog()
        dispFrm.Dispose()
        dispFrm = Nothing

        ' The report is disposed only after ShowDialog returns, because the preview uses it while
        ' it is open.
        rp.Dispose()

        Return True

    End Function

    ''' <summary>
    '''  GetTaikaimeiData(Dao_TAIKAIMEI)
    ''' </summary>
    ''' <returns>DataTable</returns>
    ''' 
    Friend Function GetTaikaimeiData() As DataTable

        ' Using disposes the DAO even though the method returns from inside the block.
        Using dao As New Dao_TAIKAIMEI()

            Return dao.FillAll

        End Using

    End Function

#End Region

#End Region

#Region "Dispose"

    Private disposedValue As Boolean = False        ' 重複する呼び出しを検出するには

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' Nothing is released here. The method only records that it has run, so repeated calls
        ' just set the flag again.
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub

#Region " IDisposable Support "
    ' このコードは、破棄可能なパターンを正しく実装できるように Visual Basic によって追加されました。
    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose(ByVal disposing As Boolean) に記述します。
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

#End Region

End Class
