' Prints or previews the team list report. PrintReport fetches team rows in the order chosen by
' mode, stops with a message if there are none, and binds them to the report through a dsListWork
' dataset. It then sets the tournament name and order caption and shows a modal preview form.
' GetTaikaimei supplies the tournament name from the first master row, and both data helpers open
' and dispose their own data-access objects on each call.
Imports NC.Fx.Data
Imports NC.Fx.Utilities.Message

Public Class SBR004Service
    Implements IDisposable

    Private _MessageProvider As New MessageProvider

#Region " Methods "
    ''' <summary>
    ''' 印刷処理
    ''' </summary>
    ''' <history>
    ''' 　2009.07.14 印刷処理/プレビュー処理
    ''' </history>
    Friend Function PrintReport(ByVal mode As String) As Boolean

        Dim cr As CrystalDecisions.CrystalReports.Engine.ReportClass
        cr = New SBR004Report()

        Dim ds As New dsListWork()
        Dim dtSource As DataTable = Nothing
        '帳票用のデータテーブルを生成する
        dtSource = GetTeamListData(mode)
        ' With no rows the message is shown and the report created above is disposed before
        ' returning False, so nothing is previewed.
        If dtSource.Rows.Count = 0 Then
            _MessageProvider("E0042").Show()
            cr.Dispose()
            Return False
        End If

        ds.dtSBR004.Merge(dtSource)
        cr.SetDataSource(ds)

        '帳票に設定するパラメータをセットする。
        ''大会名
        NCCommonLib.NCCommon.SetFormulaFieldsText(cr, "大会名", GetTaikaimei())

        ''印刷順
        If mode = "0" Then
            ' Only mode "0" means team number order; every other value, such as "1", gets the
            ' registration-order caption.
            NCCommonLib.NCCommon.SetFormulaFieldsText(cr, "印刷順", "(チーム番号順)")
        Else
            NCCommonLib.NCCommon.SetFormulaFieldsText(cr, "印刷順", "(登録順)")
        End If

        '用紙方向設定
        cr.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Portrait
        ''プレビューフォーム表示
        Dim frm As New NCCommonLib.AbsReportPreview()
        With frm
            ._cr = cr
            ' This is the same test as the caption above, so the window title and PDF name always
            ' match the printed order caption.
            If mode = "0" Then
                .Text = "チーム一覧表(チーム番号順)"
                ._pdfFileName = "チーム一覧表(チーム番号順)"
            Else
                .Text = "チーム一覧表(登録順)"
                ._pdfFileName = "チーム一覧表(登録順)"
            End If
            ' ShowDialog blocks until the preview is closed, so the form, and then the report it
            ' holds, are disposed only after the user is done.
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
        ' An empty master table yields an empty name; with several rows only the first row's 大会名
        ' is used.
        If dt.Rows.Count = 0 Then Return String.Empty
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
    ''' チームデータを取得
    ''' </summary>
    ''' <history>
    ''' 　2009.07.14 チームデータ取得処理追加
    ''' </history>
    Friend Function GetTeamListData(ByVal mode As String) As DataTable

        Dim dt As DataTable
        Using dao As New Dao_TEAM
            dt = dao.GetTeamListData(mode)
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
