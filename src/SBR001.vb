' Builds the print menu form. On load it fetches tournament settings once through SBR001Service,
' shows the stored match count, qualifying at-bats and qualifying pitching innings, and copies
' them into editable boxes. Editing the match count recalculates the other two boxes from the kept
' row. The SBR003 and SBR015 buttons query the settings again and open their modal dialogs only
' when all three values are present and non-zero, while the SBR004 and SBR005 buttons print
' directly through their services with fixed order arguments.
Imports System.Windows.Forms
Imports NCCommonLib
Imports NC.Fx.Utilities
Imports NC.Fx.Windows.Forms

Public Class SBR001

    ''' <summary>
    ''' Tournament settings table loaded in OnLoad and read again by txnShiai_Verified; it stays
    ''' Nothing until OnLoad has run.
    ''' </summary>
    Private _TaikaimeiData As DataTable = Nothing

    Public Sub New()
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    ''' <summary>
    ''' 初期表示処理を行います。
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        ' The base OnLoad runs first, before any control text is set.
        MyBase.OnLoad(e)

        'ヘルプ用ＰＯＳ
        _helpPos = AppSettings.Instance.HelpPOS_SBR001

        Me.Text = "印刷画面"

        ''大会名称取得
        Using service As New SBR001Service
            ' The service is disposed when the Using block ends, but the returned table is kept in
            ' the field for the Verified handler.
            _TaikaimeiData = service.GetTaikaimeiData()
        End Using

        '表示データ設定
        If _TaikaimeiData.Rows.Count > 0 Then

            With _TaikaimeiData.Rows(0)
                ' The labels show the stored values for reference, and the text boxes below start
                ' from the same values so the user can change them.
                lblShiai.Text = .Item("試合数").ToString
                lblDaseki.Text = .Item("規定打席").ToString
                lblTokyu.Text = .Item("規定投球ｲﾆﾝｸﾞ").ToString

                'デフォルト値
                txnShiai.Text = .Item("試合数").ToString
                ' The boxes copy the label text rather than re-reading the row, so the two always
                ' match on first display.
                txnDaseki.Text = lblDaseki.Text
                txnTokyu.Text = lblTokyu.Text
            End With
        Else
            'デフォルト値
            txnShiai.Text = "0"
        End If


        ' Mode "1" turns off only the SBR003 button; every other button stays enabled.
        If Me.txtMode.Text = "1" Then

            btnSBR003.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' 打席数・投球イニング設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txnShiai_Verified(ByVal sender As Object, ByVal e As System.EventArgs) Handles txnShiai.Verified

        ' Text that does not parse falls back to 0, which makes both derived values 0.
        Dim sWkShiai As Decimal = StringUtil.ParseDecimal(txnShiai.Value, 0)

        ' Reads the first tournament row kept from OnLoad. With no row loaded, the non-league
        ' rule applies.
        If _TaikaimeiData.Rows.Count > 0 AndAlso _TaikaimeiData.Rows(0).Item("日本リーグ").ToString.Equals("１") Then
            ' League row (flag equal to full-width "１"): for 10 matches, at-bats = Floor(10*21/10)
            ' = 21 and innings = Floor(10*7/3) = Floor(23.33) = 23.
            txnDaseki.Value = Math.Floor(sWkShiai * 21 / 10).ToString
            txnTokyu.Value = Math.Floor(sWkShiai * 7 / 3).ToString
        Else
            ' Other tournaments use 2.4 at-bats per match, so 10 matches gives 24; the innings
            ' formula is the same in both branches.
            txnDaseki.Value = Math.Floor(sWkShiai * 24 / 10).ToString
            txnTokyu.Value = Math.Floor(sWkShiai * 7 / 3).ToString
        End If

    End Sub

    ''' <summary>
    ''' キャンセルボタンクリック時の処理。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Passes the form's own type instead of the sender to the shared menu handler, the same
        ' call btnClose_Click makes.
        Me.ToolStripMenuItem_Click(Me.GetType, e)
    End Sub

    ''' <summary>
    ''' SBR002ボタンクリック時の処理です。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSBR002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSBR002.Click

        ' The wait cursor covers the whole modal dialog and is put back only after the dialog
        ' closes and is disposed.
        Me.Cursor = Cursors.WaitCursor

        Using form As New SBR002
            form.ShowDialog(Me)
        End Using

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' SBR003ボタンクリック時の処理です。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSBR003_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSBR003.Click

        Dim wkDt As New DataTable

        ''大会名称取得
        Using service As New SBR001Service
            ' Queries the service again instead of reusing the table loaded in OnLoad, so the
            ' check below uses the current stored settings.
            wkDt = service.GetTaikaimeiData()
        End Using

        If wkDt Is Nothing Or wkDt.Rows.Count = 0 Then
            Me.MessageProvider("E0111", "大会結果報告書").Show()
            Exit Sub
        End If

        '一応、次の条件で必須チェックする意味でデータが入っているかを確認
        '　試合数、規定打席、規定投球ｲﾆﾝｸﾞ
        If wkDt IsNot Nothing AndAlso wkDt.Rows.Count <> 0 Then
            ' All three stored values must be non-empty; otherwise the same E0111 message is shown
            ' with the report title.
            If Not String.IsNullOrEmpty(wkDt.Rows(0).Item("試合数").ToString) _
                AndAlso Not String.IsNullOrEmpty(wkDt.Rows(0).Item("規定打席").ToString) _
                AndAlso Not String.IsNullOrEmpty(wkDt.Rows(0).Item("規定投球ｲﾆﾝｸﾞ").ToString) Then
            Else
                Me.MessageProvider("E0111", "大会結果報告書").Show()
                Exit Sub
            End If

            ' Only the exact text "0" is rejected here, as a string comparison and not a numeric
            ' one.
            If wkDt.Rows(0).Item("試合数").ToString = "0" OrElse _
                wkDt.Rows(0).Item("規定打席").ToString = "0" OrElse _
                wkDt.Rows(0).Item("規定投球ｲﾆﾝｸﾞ").ToString = "0" Then
                Me.MessageProvider("E0111", "大会結果報告書").Show()
                Exit Sub
            End If

        End If


        Me.Cursor = Cursors.WaitCursor

        Using form As New SBR003
            ' The dialog gets the value from the editable innings box, not the stored one just
            ' checked; non-numeric text is passed as 0.
            form.KiteiTokyuInning = StringUtil.ParseInteger(txnTokyu.Value, 0)
            form.ShowDialog(Me)
        End Using

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' SBR004ボタンクリック時の処理です。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSBR004_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSBR004.Click

        Me.Cursor = Cursors.WaitCursor

        Using service As New SBR004Service
            ' Prints straight away with no dialog and no settings check.
            service.PrintReport("0") 'チーム番号順
        End Using

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' SBR004ボタンクリック時の処理です。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSBR004_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSBR004_02.Click

        Me.Cursor = Cursors.WaitCursor

        Using service As New SBR004Service
            service.PrintReport("1") '登録順
        End Using

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' SBR005ボタンクリック時の処理です。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSBR005_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSBR005.Click

        Me.Cursor = Cursors.WaitCursor

        Using service As New SBR005Service

            'チームの順序なし	'チーム名称順
            service.PrintReport("0", "0")

        End Using

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' SBR005_02ボタンクリック時の処理です。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSBR005_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSBR005_02.Click

        Me.Cursor = Cursors.WaitCursor

        Using service As New SBR005Service

            'チームの順序なし	'チーム名称順
            service.PrintReport("1", "0")

        End Using

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' SBR015ボタンクリック時の処理です。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSBR015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSBR015.Click

        Dim wkDt As New DataTable

        ''大会名称取得
        Using service As New SBR001Service
            ' Runs the same checks as the SBR003 button, but uses this report's title in the
            ' message, and the dialog is opened without an innings value.
            wkDt = service.GetTaikaimeiData()
        End Using

        If wkDt Is Nothing Or wkDt.Rows.Count = 0 Then
            Me.MessageProvider("E0111", "打撃・守備・投手記録印刷").Show()
            Exit Sub
        End If

        '一応、次の条件で必須チェックする意味でデータが入っているかを確認
        '　試合数、規定打席、規定投球ｲﾆﾝｸﾞ
        If wkDt IsNot Nothing AndAlso wkDt.Rows.Count <> 0 Then
            If Not String.IsNullOrEmpty(wkDt.Rows(0).Item("試合数").ToString) _
                AndAlso Not String.IsNullOrEmpty(wkDt.Rows(0).Item("規定打席").ToString) _
                AndAlso Not String.IsNullOrEmpty(wkDt.Rows(0).Item("規定投球ｲﾆﾝｸﾞ").ToString) Then
            Else
                Me.MessageProvider("E0111", "打撃・守備・投手記録印刷").Show()
                Exit Sub
            End If

            If wkDt.Rows(0).Item("試合数").ToString = "0" OrElse _
                wkDt.Rows(0).Item("規定打席").ToString = "0" OrElse _
                wkDt.Rows(0).Item("規定投球ｲﾆﾝｸﾞ").ToString = "0" Then
                Me.MessageProvider("E0111", "打撃・守備・投手記録印刷").Show()
                Exit Sub
            End If

        End If


        Me.Cursor = Cursors.WaitCursor

        Using form As New SBR015

            form.ShowDialog(Me)

        End Using

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' 終了ボタンクリック時の処理です。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.ToolStripMenuItem_Click(Me.GetType, e)

    End Sub

    ''' <summary>
    ''' ファンクションキー処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub SBR001_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Only the last button slot is filled, so the only function key that acts on this form
        ' triggers btnClose.
        functionKey_ButtonClick(e, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, btnClose)

    End Sub

    Private Sub FxButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FxButton1.Click

    End Sub
End Class
