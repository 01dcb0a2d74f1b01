' Prints or previews the list of umpires, scorers and announcers. PrintReport fetches the rows in
' the order given by mode and stops with a message when none come back. It can narrow the rows to
' one 区分 value chosen by iHani, then binds them through dsListWork, sets the tournament name and
' order captions, and shows a modal preview. The tournament name comes from the first master row,
' and each data helper uses its own short-lived data-access object.
Imports NC.Fx.Data
Imports NC.Fx.Utilities.Message

Public Class SBR005Service
    Implements IDisposable

    Private _MessageProvider As New MessageProvider

#Region " Methods "
    ''' <summary>
    ''' 印刷処理
    ''' </summary>
    ''' <history>
    ''' 　2010.01.16 審判員一覧表印刷の審判員選択対応 印刷範囲指定処理を追加（iHani）
    ''' </history>
    Friend Function PrintReport(ByVal mode As String, Optional iHani As String = "0") As Boolean

        Dim cr As CrystalDecisions.CrystalReports.Engine.ReportClass
        cr = New SBR005Report()

        Dim ds As New dsListWork()
        Dim dtSource As DataTable = Nothing
        '帳票用のデータテーブルを生成する
        dtSource = GetShinpanKirokuinListData(mode)
        If dtSource.Rows.Count = 0 Then
            _MessageProvider("E0042").Show()
            cr.Dispose()
            Return False
        End If

        ' 2010.01.16
        ' 印刷範囲指定処理を追加
        If iHani = "0" Then
        ElseIf iHani = "1" Then         '審判員
            '表示条件設定
            Dim dvData As DataView = dtSource.DefaultView
            ' iHani "0", and any value other than "1" to "3", keeps every row. "1", "2" and "3"
            ' keep only rows whose 区分 column equals 審判員, 記録員 or 放送員. The filter is set on the
            ' table's DefaultView, and ToTable copies just the visible rows into a new table that
            ' replaces dtSource, so later steps see only the narrowed rows.
            dvData.RowFilter = " 区分 = '審判員' "
            '絞込みしたものをデータテーブルにコピー
            dtSource = dvData.ToTable()
        ElseIf iHani = "2" Then         '記録員
            '表示条件設定
            Dim dvData As DataView = dtSource.DefaultView
            ' Same narrowing as above, keeping only rows whose 区分 is 記録員.
            dvData.RowFilter = " 区分 = '記録員' "
            '絞込みしたものをデータテーブルにコピー
            dtSource = dvData.ToTable()
        ElseIf iHani = "3" Then         '放送員
            '表示条件設定
            Dim dvData As DataView = dtSource.DefaultView
            ' Same narrowing again, keeping only rows whose 区分 is 放送員.
            dvData.RowFilter = " 区分 = '放送員' "
            '絞込みしたものをデータテーブルにコピー
            dtSource = dvData.ToTable()
        End If
        ' End Update

        ds.dtSBR005.Merge(dtSource)
        ' The report is bound to the whole dsListWork dataset, whose dtSBR005 table now holds the
        ' rows merged just above.
        cr.SetDataSource(ds)

        '帳票に設定するパラメータをセットする。
        ''大会名
        NCCommonLib.NCCommon.SetFormulaFieldsText(cr, "大会名", GetTaikaimei())

        ''印刷順
        Select Case mode
            ' mode "0" captions registration order and "1" kana-name order; any other value sets
            ' no 印刷順 formula here.
            Case "0"
                NCCommonLib.NCCommon.SetFormulaFieldsText(cr, "印刷順", "(登録順)")
            Case "1"
                NCCommonLib.NCCommon.SetFormulaFieldsText(cr, "印刷順", "(カナ名称順)")
        End Select

        '用紙方向設定
        cr.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Portrait
        ''プレビューフォーム表示
        Dim frm As New NCCommonLib.AbsReportPreview()
        With frm
            ._cr = cr
            ' This Select tests the same values as the caption one, so the title and PDF name
            ' follow the same order. For other modes neither is assigned here.
            Select Case mode
                Case "0"
                    .Text = "審判・記録・放送員一覧表(登録順)"
                    ._pdfFileName = "審判・記録・放送員一覧表(登録順)"
                Case "1"
                    .Text = "審判・記録・放送員一覧表(カナ名称順)"
                    ._pdfFileName = "審判・記録・放送員一覧表(カナ名称順)"
            End Select
            ' The dialog is modal, so the form and then the report are disposed only once the user
            ' closes the preview.
            .ShowDialog()
        End With
        frm.Dispose()
        cr.Dispose()

        Return True
    End Function

    ''' <summary>
    ''' 大会名マスタデータを返す
    ''' </summary>
    ''' <history>
    ''' 　2009.07.14 大会名処理
    ''' </history>
    Private Function GetTaikaimei() As String

        Dim dt As DataTable = Nothing
        dt = GetTaikaimeiData()
        If dt.Rows.Count = 0 Then Return String.Empty
        ' An empty master table gives an empty name; when several rows exist only the first row's
        ' 大会名 is read.
        Return dt.Rows(0)("大会名").ToString
    End Function
    ''' <summary>
    ''' 大会名マスタデータを返す
    ''' </summary>
    ''' <history>
    ''' 　2009.07.14 大会名処理追加
    ''' </history>
    Friend Function GetTaikaimeiData() As DataTable

        Dim dt As DataTable
        Using dao As New Dao_TAIKAIMEI
            dt = dao.FillAll()
        End Using
        Return dt

    End Function
    ''' <summary>
    ''' 審判員，記録員一覧データを取得
    ''' </summary>
    ''' <history>
    ''' 　2009.08.26 審判員，記録員一覧データ取得処理追加
    ''' </history>
    Friend Function GetShinpanKirokuinListData(ByVal mode As String) As DataTable

        Dim dt As DataTable
        Using dao As New Dao_SHINPAN_KIROKUIN
            dt = dao.GetShinpanKirokuinListData(mode)
        End Using
        Return dt

    End Function

#End Region

#Region " IDisposable Support "
    ' 重複する呼び出しを検出するには
    Private disposedValue As Boolean = False        ' IDisposable


    ' このコードは、破棄可能なパターンを正しく実装するために Visual Basic によって追加されました。
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Me.disposedValue = False Then
            If disposing Then
                ' 他の状態を解放します (マネージ オブジェクト)。
            End If

            ' 共有のアンマネージ リソースを解放します。
        End If
        Me.disposedValue = True
    End Sub

#Region " IDisposable Support "
    ' Visual Basic によって追加されたコードは、破棄可能なパターンを正しく
    ' 実装を利用できるようにするものです。
    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ
        ' コードを上のメソッド Dispose(ByVal disposing As Boolean) に記述します。
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region
#End Region
End Class
