' The ScoreMenu form sets itself up on load and opens each child screen as a modal dialog from a
' button. On load in mode "1", most buttons take their enabled state from AppSettings flags, and
' three buttons follow btn1001. The btn01 handler and RefreshSummary run the same reload. It fills
' the summary labels from SBV001Service, then the regulation labels and inputs from SBR001Service,
' and finally disables the print button in mode "1". Each dialog is created in a Using block, so
' it is disposed once ShowDialog returns.
Imports NCCommonLib

Partial Public Class ScoreMenu
    Inherits NCCommonLib.AbsInputForm

    'パス
    Public Property originalTemp_Path As String
    Public Property originalTmp_Path As String

    ''' <summary>
    ''' The base load runs first. After that the help position, toolbar text, title version, button
    ''' states and split panel are set.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        _helpPos = AppSettings.Instance.HelpPOS_ScoreMenu

        ' The toolbar button text comes from message key "I0000", not from the designer.
        tsb01.Text = Me.MessageProvider("I0000").Text

        Dim myAsm As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        ' バージョンの取得 
        Dim myVer As System.Version = myAsm.GetName().Version
        Me.Text = Me.Text & " " & "Ver " & myVer.ToString
        ' Only mode "1" changes button enablement. In any other mode the buttons keep their
        ' designer state.
        If txtMode.Text = "1" Then
            ' The setting is converted with ToString before Boolean.Parse, so it works whether the
            ' setting is a Boolean or the text "True"/"False". Any other text throws
            ' FormatException and stops the load.
            btn01.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_Taikaimei_Enabled.ToString)
            btn02.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_Kaijyo_Enabled.ToString)
            btn03.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_SinpanKirokuin_Enabled.ToString)
            btn04.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_Team_PlayerEnabled.ToString)
            btn06.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_Todoufuken_Enabled.ToString)
            btn14.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_nkaisen_nshiai_Enabled.ToString)
            btn07.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_Kiroku_Enabled.ToString)
            btn10.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_DataBackup_Enabled.ToString)
            btn11.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_DataInitialize_Enabled.ToString)
            btn1001.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_TotalRecord_Enabled.ToString)
            btn1004.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_NewRecord_Enabled.ToString)
            ' btn1003, btn1006 and btn1007 have no setting of their own. They are enabled exactly
            ' when btn1001 is.
            If btn1001.Enabled Then
                btn1003.Enabled = True
                btn1006.Enabled = True
                btn1007.Enabled = True
            Else
                btn1003.Enabled = False
                btn1006.Enabled = False
                btn1007.Enabled = False
            End If

            btnSBR003.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_Print_Enabled.ToString)
            btnSBR015.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_Jyokyo_Enabled.ToString)

        End If
        GetNodes("HOME")

        ' This inverts whatever collapsed state Panel1 had from the designer. A panel designed as
        ' collapsed is shown, and a shown one is hidden.
        If SplitContainer1.Panel1Collapsed Then
            SplitContainer1.Panel1Collapsed = False
        Else
            SplitContainer1.Panel1Collapsed = True
        End If

    End Sub

    ''' <summary>
    ''' This opens SBE0201 modally, and the caller waits until it closes.
    ''' </summary>
    Private Sub btn20_Click(sender As Object, e As EventArgs)

        Using form As New SBE0201()
            form.ShowDialog(Me)
        End Using

    End Sub


    ''' <summary>
    ''' Opens SBE001 and then reloads the summary and regulation values, the same way RefreshSummary
    ''' does.
    ''' </summary>
    Private Sub btn01_Click(sender As Object, e As EventArgs) Handles btn01.Click

        Dim dt As DataTable
        Using form As New SBE001()
            form.ShowDialog(Me)
        End Using
        ' The summary is read only after the dialog closes, so changes made in SBE001 appear in
        ' the labels.
        Using service As New SBV001Service()
            dt = service.GetTourokujyo()
        End Using
        ' If the service returns Nothing or an empty table, all nine summary labels are blanked
        ' instead of keeping stale values.
        If dt IsNot Nothing AndAlso dt.Rows.Count <> 0 Then
            '' 大会名 
            lblTaikaimei.Text = dt.Rows(0).Item("大会名").ToString
            '' 規定試合数
            lblkiteisiaisu.Text = dt.Rows(0).Item("規定試合数").ToString
            '' 規定打席数
            lblkiteidasekisu.Text = dt.Rows(0).Item("規定打席").ToString
            '' 規定投球ｲﾆﾝｸﾞ数
            lblkiteiininng.Text = dt.Rows(0).Item("規定投球ｲﾆﾝｸﾞ").ToString
            '' 会場数
            lblkaijyosu.Text = dt.Rows(0).Item("会場数").ToString
            '' 審判記録員数
            lblshinpansu.Text = dt.Rows(0).Item("審判記録員数").ToString
            'チーム数総数
            lblteamsu.Text = dt.Rows(0).Item("チーム数").ToString

            '選手数総数
            lblsensyusu.Text = dt.Rows(0).Item("選手数").ToString
            '試合数総数
            lblshiaisu.Text = dt.Rows(0).Item("試合数").ToString
        Else
            '' 大会名 
            lblTaikaimei.Text = ""
            '' 規定試合数
            lblkiteisiaisu.Text = ""
            '' 規定打席数
            lblkiteidasekisu.Text = ""
            '' 規定投球ｲﾆﾝｸﾞ数
            lblkiteiininng.Text = ""
            '' 会場数
            lblkaijyosu.Text = ""
            '' 審判記録員数
            lblshinpansu.Text = ""
            'チーム数総数
            lblteamsu.Text = ""

            '選手数総数
            lblsensyusu.Text = ""
            '試合数総数
            lblshiaisu.Text = ""
        End If

        '大会初期情報を取得する
        Using service As New SBR001Service()
            ' _TaikaimeiData is replaced on every reload, so later code sees only the latest
            ' tournament row.
            _TaikaimeiData = service.GetTaikaimeiData()
        End Using


        Dim row As DataRow
        If _TaikaimeiData.Rows.Count > 0 Then
            row = _TaikaimeiData.Rows(0)
            ' The label and its input are updated only when the stored value differs from the
            ' label. For example, if lblShiai is "6" and the row holds "6", txnShiai is left as
            ' the user typed it, even if that is "7".
            If lblShiai.Text <> row.Item("試合数").ToString Then

                lblShiai.Text = row.Item("試合数").ToString
                txnShiai.Text = row.Item("試合数").ToString

            End If
            If lblDaseki.Text <> row.Item("規定打席").ToString Then

                lblDaseki.Text = row.Item("規定打席").ToString
                txnDaseki.Text = lblDaseki.Text

            End If
            If lblTokyu.Text <> row.Item("規定投球ｲﾆﾝｸﾞ").ToString Then

                lblTokyu.Text = row.Item("規定投球ｲﾆﾝｸﾞ").ToString
                txnTokyu.Text = lblTokyu.Text

            End If
            row = Nothing
        Else
            ' With no tournament row the labels show "XXX". txnShiai is reset to "0" while the
            ' other two inputs are cleared.
            lblShiai.Text = "XXX"
            lblDaseki.Text = "XXX"
            lblTokyu.Text = "XXX"

            txnShiai.Text = "0"
            txnDaseki.Text = ""
            txnTokyu.Text = ""
        End If

        ' In mode "1" the print button is disabled after every reload, overriding the value read
        ' from settings on load.
        If txtMode.Text = "1" Then
            btnSBR003.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Opens SBE002 modally. The summary is not refreshed afterwards.
    ''' </summary>
    Private Sub btn02_Click(sender As Object, e As EventArgs) Handles btn02.Click

        Using form As New SBE002()
            form.ShowDialog(Me)
        End Using

    End Sub

    ''' <summary>
    ''' Opens SBE003 modally. The summary is not refreshed afterwards.
    ''' </summary>
    Private Sub btn03_Click(sender As Object, e As EventArgs) Handles btn03.Click

        Using form As New SBE003()
            form.ShowDialog(Me)
        End Using

    End Sub

    ''' <summary>
    ''' Opens SBE004 modally and waits for it to close.
    ''' </summary>
    Private Sub btn04_Click(sender As Object, e As EventArgs) Handles btn04.Click
        '自社チームメニューへ
        Using form As New SBE004()
            form.ShowDialog(Me)
        End Using

    End Sub


    ''' <summary>
    ''' Opens SBV001 modally.
    ''' </summary>
    Private Sub btn05_Click(sender As Object, e As EventArgs)
        '自社選手別成績
        Using form As New SBV001()
            form.ShowDialog(Me)
        End Using

    End Sub


    ''' <summary>
    ''' Opens SBE008 modally and waits for it to close.
    ''' </summary>
    Private Sub btn06_Click(sender As Object, e As EventArgs) Handles btn06.Click
        '道府県->競技場->試合設定へ
        Using form As New SBE008()
            form.ShowDialog(Me)
        End Using

    End Sub


    ''' <summary>
    ''' Opens SBE009 modally and waits for it to close.
    ''' </summary>
    Private Sub btn14_Click(sender As Object, e As EventArgs) Handles btn14.Click
        'コート設定入力メニューへ
        Using form As New SBE009()
            form.ShowDialog(Me)
        End Using

    End Sub

    ''' <summary>
    ''' Opens SBE006 modally. The summary is not refreshed afterwards.
    ''' </summary>
    Private Sub btn07_Click(sender As Object, e As EventArgs) Handles btn07.Click

        '得点入力メニューへ
        Using form As New SBE006()
            form.ShowDialog(Me)
        End Using


    End Sub


    ''' <summary>
    ''' Opens SBR016 modally.
    ''' </summary>
    Private Sub btn08_Click(sender As Object, e As EventArgs)
        '大会記録

        Using form As New SBR016()
            form.ShowDialog(Me)
        End Using

    End Sub

    ''' <summary>
    ''' Opens SBR001 modally.
    ''' </summary>
    Private Sub btn09_Click(sender As Object, e As EventArgs)

        '  スコアメニュー処理
        Using form As New SBR001
            form.ShowDialog(Me)
        End Using

    End Sub


    ''' <summary>
    ''' Opens SBB007 modally and then calls RefreshSummary, so the labels show what the database
    ''' holds after the dialog.
    ''' </summary>
    Private Sub btn10_Click(sender As Object, e As EventArgs) Handles btn10.Click

        'バックアップを行う
        Using form As New SBB007
            form.ShowDialog(Me)
        End Using
        RefreshSummary()

    End Sub

    ''' <summary>
    ''' Opens SBB008 modally. Unlike btn10, it does not call RefreshSummary, so the labels keep
    ''' their earlier values.
    ''' </summary>
    Private Sub btn11_Click(sender As Object, e As EventArgs) Handles btn11.Click
        'データの保存／読込
        Using form As New SBB008()
            form.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Refreshes the HOME summary and the regulation numbers from the database.
    ''' </summary>
    Private Sub RefreshSummary()
        Dim dt As DataTable
        ' The service is disposed as soon as the table is read, before any label is touched.
        Using service As New SBV001Service()
            dt = service.GetTourokujyo()
        End Using
        ' Only the first row is read. Any further rows in the table are ignored.
        If dt IsNot Nothing AndAlso dt.Rows.Count <> 0 Then
            '' 大会名 
            lblTaikaimei.Text = dt.Rows(0).Item("大会名").ToString
            '' 規定試合数
            lblkiteisiaisu.Text = dt.Rows(0).Item("規定試合数").ToString
            '' 規定打席数
            lblkiteidasekisu.Text = dt.Rows(0).Item("規定打席").ToString
            '' 規定投球ｲﾆﾝｸﾞ数
            lblkiteiininng.Text = dt.Rows(0).Item("規定投球ｲﾆﾝｸﾞ").ToString
            '' 会場数
            lblkaijyosu.Text = dt.Rows(0).Item("会場数").ToString
            '' 審判記録員数
            lblshinpansu.Text = dt.Rows(0).Item("審判記録員数").ToString
            'チーム数総数
            lblteamsu.Text = dt.Rows(0).Item("チーム数").ToString

            '選手数総数
            lblsensyusu.Text = dt.Rows(0).Item("選手数").ToString
            '試合数総数
            lblshiaisu.Text = dt.Rows(0).Item("試合数").ToString
        Else
            '' 大会名 
            lblTaikaimei.Text = ""
            '' 規定試合数
            lblkiteisiaisu.Text = ""
            '' 規定打席数
            lblkiteidasekisu.Text = ""
            '' 規定投球ｲﾆﾝｸﾞ数
            lblkiteiininng.Text = ""
            '' 会場数
            lblkaijyosu.Text = ""
            '' 審判記録員数
            lblshinpansu.Text = ""
            'チーム数総数
            lblteamsu.Text = ""

            '選手数総数
            lblsensyusu.Text = ""
            '試合数総数
            lblshiaisu.Text = ""
        End If

        '大会初期情報を取得する
        Using service As New SBR001Service()
            _TaikaimeiData = service.GetTaikaimeiData()
        End Using


        Dim row As DataRow
        ' Rows(0) is the only row used. Each of the three values is compared and updated on its
        ' own, so changing one leaves the others' inputs alone.
        If _TaikaimeiData.Rows.Count > 0 Then
            row = _TaikaimeiData.Rows(0)
            If lblShiai.Text <> row.Item("試合数").ToString Then

                lblShiai.Text = row.Item("試合数").ToString
                txnShiai.Text = row.Item("試合数").ToString

            End If
            If lblDaseki.Text <> row.Item("規定打席").ToString Then

                lblDaseki.Text = row.Item("規定打席").ToString
                txnDaseki.Text = lblDaseki.Text

            End If
            If lblTokyu.Text <> row.Item("規定投球ｲﾆﾝｸﾞ").ToString Then

                lblTokyu.Text = row.Item("規定投球ｲﾆﾝｸﾞ").ToString
                txnTokyu.Text = lblTokyu.Text

            End If
            row = Nothing
        Else
            ' These fallback values match the btn01 path, so the screen looks the same whichever
            ' caller ran the reload.
            lblShiai.Text = "XXX"
            lblDaseki.Text = "XXX"
            lblTokyu.Text = "XXX"

            txnShiai.Text = "0"
            txnDaseki.Text = ""
            txnTokyu.Text = ""
        End If

        ' The print button is disabled again here, so any earlier re-enabling in mode "1" does not
        ' survive a refresh.
        If txtMode.Text = "1" Then
            btnSBR003.Enabled = False
        End If

    End Sub

End Class
