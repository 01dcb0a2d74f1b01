' Prints or previews the player list for the given teams. PrintReport loads player rows for
' teamCode in the order chosen by mode, quits with a message if none are found, and binds them
' through dsListWork. It then sets the tournament name and order caption and opens a modal
' preview. The tournament name is read from the first master row, and both data helpers create and
' dispose a data-access object on each call.
Imports NC.Fx.Data
Imports NC.Fx.Utilities.Message

Public Class SBR006Service
    Implements IDisposable

    Private _MessageProvider As New MessageProvider

#Region " Methods "
    ''' <summary>
    ''' 印刷処理
    ''' </summary>
    ''' <history>
    ''' 　2010.01.15 選手一覧表並び順対応　通算成績番号追加
    ''' </history>
    Friend Function PrintReport(ByRef teamCode As ArrayList, ByVal mode As String) As Boolean

        Dim cr As CrystalDecisions.CrystalReports.Engine.ReportClass
        cr = New SBR006Report()

        Dim ds As New dsListWork()
        Dim dtSource As DataTable = Nothing
        '帳票用のデータテーブルを生成する
        dtSource = GetSenshuListData(teamCode, mode)
        ' No rows shows the message, disposes the already created report and returns False without
        ' opening a preview.
        If dtSource.Rows.Count = 0 Then
            _MessageProvider("E0042").Show()
            cr.Dispose()
            Return False
        End If
        ' Rows are merged into the typed dsListWork table dtSBR006, and the report is then bound
        ' to the whole dataset.
        ds.dtSBR006.Merge(dtSource)
        cr.SetDataSource(ds)

        '帳票に設定するパラメータをセットする。
        ''大会名
        NCCommonLib.NCCommon.SetFormulaFieldsText(cr, "大会名", GetTaikaimei())

        ''印刷順
        Select Case mode
            ' mode maps to captions as follows: "0" is registration order, "1" uniform number
            ' order, "2" kana name order and "3" career-record number order. Any other value, for
            ' example "4", sets the caption to an empty string.
            Case "0"
                NCCommonLib.NCCommon.SetFormulaFieldsText(cr, "印刷順", "(登録順)")
            Case "1"
                NCCommonLib.NCCommon.SetFormulaFieldsText(cr, "印刷順", "(背番号順)")
            Case "2"
                NCCommonLib.NCCommon.SetFormulaFieldsText(cr, "印刷順", "(カナ名称順)")
            ' 2010.01.15 通算成績番号順追加　カナ名称順以降
            Case "3"
                NCCommonLib.NCCommon.SetFormulaFieldsText(cr, "印刷順", "(通算成績番号順)")
            Case Else
                NCCommonLib.NCCommon.SetFormulaFieldsText(cr, "印刷順", String.Empty)
            ' End Update
        End Select

        '用紙方向設定
        cr.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Portrait
        ''プレビューフォーム表示
        Dim frm As New NCCommonLib.AbsReportPreview()
        With frm
            ._cr = cr
            ' This uses the same four mode values as the caption block, and any other mode gets
            ' the plain title 選手一覧表, so the preview title and PDF name stay in step with the
            ' caption.
            Select Case mode
                Case "0"
                    .Text = "選手一覧表(登録順)"
                    ._pdfFileName = "選手一覧表(登録順)"
                Case "1"
                    .Text = "選手一覧表(背番号順)"
                    ._pdfFileName = "選手一覧表(背番号順)"
                Case "2"
                    .Text = "選手一覧表(カナ名称順)"
                    ._pdfFileName = "選手一覧表(カナ名称順)"
                ' 2010.01.15 通算成績番号順追加　カナ名称順以降
                Case "3"
                    .Text = "選手一覧表(通算成績番号順)"
                    ._pdfFileName = "選手一覧表(通算成績番号順)"
                ' End Update
                Case Else
                    .Text = "選手一覧表"
                    ._pdfFileName = "選手一覧表"
            End Select
            .ShowDialog()
        End With
        ' ShowDialog has returned by now, so the preview form is disposed first and then the
        ' report it was showing.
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
        ' Empty master data gives an empty name; only the first row is read when several exist.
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
    ''' 選手データを取得
    ''' </summary>
    ''' <history>
    ''' 　2009.07.14 選手データ取得処理追加
    ''' </history>
    Friend Function GetSenshuListData(ByRef teamCode As ArrayList, ByVal mode As String) As DataTable

        Dim dt As DataTable
        Using dao As New Dao_SENSHU
            ' teamCode is passed by reference, together with mode, down to
            ' Dao_SENSHU.GetSenshuListData, which decides how both are used.
            dt = dao.GetSenshuListData(teamCode, mode)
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
