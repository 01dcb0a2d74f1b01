' Brings the database schema up to date at startup, warns about inconsistent records, and lets the
' user choose between general mode and single-team mode before the score menu opens. OnLoad runs
' the steps in a fixed order: missing columns are added first, then missing tables are created,
' then tables are altered and Table_Verify reports problems, and only then are the team list and
' tournament name loaded. Each column and table step reads the current schema through a
' LoginService and changes something only when an item is absent, while a few Modify calls run on
' every load. The chosen mode and team are written to AppSettings and saved to its XML file before
' ScoreMenu is shown modally. Ctrl+S launches a settings editor, and cmd01 compacts the database
' when no lock file is present.
Imports NC.Fx.Windows.Forms
Imports System.Windows.Forms.VisualStyles

Partial Public Class Login
    ''' <summary>
    ''' Form-wide service for calls made outside Using blocks: table creation, the Modify calls that
    ''' run on every load, and the team and tournament queries. The check methods instead open a
    ''' short-lived LoginService for each call and dispose of it straight away.
    ''' </summary>
    Dim Service As New LoginService

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)
        ' lbl01 is the progress label that cmd01_Click shows while compacting, so it starts
        ' hidden.
        Me.lbl01.Visible = False
        Me.Text = NCCommonLib.AppSettings.Instance.CompanyNMJP
        Me.rbt01.Text = Me.MessageProvider("I8000").Text
        Me.rbt02.Text = Me.MessageProvider("I8001").Text

        ' The team combo stays disabled until rbt02 is clicked (see rbt02_Click).
        Me.cmb01.Enabled = False

        ' These column steps run outside the Try below. Their own Try blocks have only an empty
        ' Finally, so an exception in any of them ends OnLoad here, and the team list and
        ' tournament name are never loaded.
        Check_Sokuho_Column_Add()           'Ｊ．１．２．０  速報処理分追加
        Check_TKiroku_Column_Add()          'Ｊ．１．２．０  記録処理分追加
        Check_Senshu_Column_Add()           'Ｊ．１．２．０  選手 FirstName/LastName 追加
        Check_Senshu_SEISEKI_Column_Add()   'Ｊ．２．０．０  選手成績出場試合追加
        Check_Tn_Column_Add()               'ＣＳＶ出力対応 登録区分一覧情報に英語表記を追加
        Check_Team_Column_Add()             'ＣＳＶ出力対応 チーム名英語表記を追加
        Check_kaijo_Column_Add()            'ＣＳＶ出力対応 会場名英語表記を追加
        Check_sinpan_Column_Add()           'ＣＳＶ出力対応 審判記録員英語表記を追加
        ' Runs before Modify_Sensyu_Seiseki_Rireki, so on a database without the history table the
        ' table is created first and then altered in the same start.
        create_Sensyu_Seiseki_Rireki()      'Ｊ．２．０．０  選手成績履歴作成

        create_real_table()
        Modify_Table_Taikaimei()            'Ｊ．２．０．０  大会名カラム を追加
        Modify_Table_KaijyoMei()
        ' Runs after all steps except Modify_Sensyu_Seiseki_Rireki, and before the form is
        ' visible, so any warning box appears before the login screen.
        Table_Verify()
        Modify_Sensyu_Seiseki_Rireki()      'Ｊ．２．０．０  選手成績履歴に会場コード　追加
        Try


            Dim cmbTable As DataTable = Service.FillAll_Team
            ' When there are no teams, team mode is hidden and only rbt01 is left. The Catch does
            ' the same after showing E0067 if either query throws.
            If cmbTable IsNot Nothing AndAlso cmbTable.Rows.Count <> 0 Then
                With Me.cmb01
                    .DisplayMember = "チーム名"
                    .ValueMember = "チーム番号"
                    .DataSource = cmbTable
                    ' Setting DataSource selects the first row automatically. Resetting the index
                    ' to -1 leaves no team chosen, which btn01_Click detects and reports with
                    ' E0068.
                    .SelectedIndex = -1
                End With
            Else
                Me.rbt02.Visible = False
                Me.cmb01.Visible = False
            End If

            Dim Taikaimeidt As New DataTable

            Taikaimeidt = Service.GetTaikaiData
            If Not Taikaimeidt Is Nothing _
            AndAlso Taikaimeidt.Rows.Count > 0 Then
                ' Only the first row is read. For example, if two rows come back, the second
                ' tournament name is never shown.
                Me.txt01.Value = Taikaimeidt.Rows(0).Item("大会名").ToString
            Else
                Me.txt01.Value = String.Empty

            End If

        Catch ex As Exception
            Me.MessageProvider("E0067").Show()
            Me.rbt02.Visible = False
            Me.cmb01.Visible = False
        End Try
        Me.Focus()
    End Sub


    Private Sub btn01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn01.Click
        ' An empty Value on both radio buttons counts as no mode chosen.
        If Me.rbt01.Value = "" And Me.rbt02.Value = "" Then
            Me.MessageProvider("E0104").Show()          '大会区分が未入力です。
            Exit Sub
        End If

        ' General mode resets the team fields so that an earlier team choice does not stay in the
        ' saved settings. txtMode mirrors the saved mode on the form.
        If Me.rbt01.Value = "0" Then
            With NCCommonLib.AppSettings.Instance
                .ProcessMode = "0"
                .MyTeam = "0"
                .MyTeamNM = ""
                .GameStyle = "0"
                NCCommonLib.AppSettings.SaveToXmlFile()
                Me.txtMode.Text = "0"
            End With
        End If


        If Me.rbt02.Value = "1" Then
            ' Team mode cannot continue without a team. The -1 index set in OnLoad is what makes
            ' this check work.
            If Me.cmb01.SelectedIndex = -1 Then
                Me.MessageProvider("E0068").Show()
                Exit Sub
            End If
            With NCCommonLib.AppSettings.Instance

                .ProcessMode = "1"
                ' SelectedValue comes from the チーム番号 column and the text from チーム名, as bound in
                ' OnLoad.
                .MyTeam = cmb01.SelectedValue.ToString
                .MyTeamNM = cmb01.Text
                .GameStyle = "0"

                NCCommonLib.AppSettings.SaveToXmlFile()
                Me.txtMode.Text = "1"
            End With
        End If

        ' The form is hidden, not closed, while ScoreMenu runs modally. When ScoreMenu returns,
        ' the application is ended instead of returning to this form.
        Me.Hide()
        My.Forms.ScoreMenu.ShowDialog()

        Application.Exit()
        Me.Dispose()
        Me.Close()

    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' Passes the form's Type as the sender, together with the click arguments, to
        ' ToolStripMenuItem_Click.
        ToolStripMenuItem_Click(Me.GetType, e)
    End Sub

    Private Sub Login_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' The shared key helper gets btn01 and btnClose in two of its button slots and Nothing in
        ' all the others.
        NCCommonLib.NCCommon.functionKey_ButtonClick(e, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                                                     Nothing, Nothing, Me.btn01, Nothing, Nothing, Me.btnClose)

        ' Only Control combinations are examined. Ctrl+T, Ctrl+U and Ctrl+V are matched but do
        ' nothing, so only Ctrl+S has an effect.
        If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
            Select Case e.KeyCode
                Case Keys.T
                Case Keys.U
                Case Keys.V
                Case Keys.S
                    Try
                        Dim ins As System.Diagnostics.Process
                        ' Started from the program's folder; WaitForExit blocks this form
                        ' until the editor closes.
                        ins = System.Diagnostics.Process.Start(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "NCCommonEdit.exe"))
                        ins.WaitForExit()
                        ins.Dispose()
                        '配置情報再読込
                        NCCommonLib.AppSettings.LoadFromXmlFile()
                        ' Reloading picks up whatever the editor saved, and saving again writes
                        ' those reloaded settings straight back to the XML file.
                        NCCommonLib.AppSettings.SaveToXmlFile()
                    Catch ex As Exception
                        ' A failure to start or wait for the editor skips the reload. It is
                        ' reported through E0000 with btn01's caption and the exception text.
                        Me.MessageProvider("E0000", Me.btn01.Text, vbCrLf & ex.Message).Show()
                    End Try
            End Select

        End If
    End Sub

    Private Sub rbt01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbt01.Click
        If Me.rbt01.Checked Then
            ' Only the combo's Enabled state changes; its current selection is kept.
            Me.cmb01.Enabled = False
        End If
    End Sub

    Private Sub rbt02_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbt02.Click
        If Me.rbt02.Checked Then
            Me.cmb01.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Reads the table's columns once into Row_Chk. Then, for each of eleven column names, it calls
    ''' the matching Modify method only when DataColumnCollection.Item returns Nothing for that
    ''' name. The integer results are stored but never checked.
    ''' </summary>
    Private Sub Check_Sokuho_Column_Add()       'Ｊ．１．２．０ 速報処理分カラム 追加
        Dim Row_Chk As DataTable
        Dim int_kou_kentei_Tokki, int_kou_kentei_Shissaku, int_kou_kentei_Anda, int_kou_kentei_Kati, int_kou_kentei_Make, int_kou_kentei_Wake, int_kou_kentei_KekkaKBN, int_kou_kentei_KekkaKekka As Integer


        ' The schema is read once. Columns added below are not re-read, so every check tests this
        ' first snapshot.
        Using CheckService As New LoginService
            Row_Chk = CheckService.Check_Column_Sokuho
        End Using


        'カラム「先安打」　がないときのみカラムを追加する
        Try
            ' With no Catch, an exception here, including one from a Nothing Row_Chk, leaves the
            ' method and skips the remaining checks. The next start checks again for whatever is
            ' still missing.
            If Row_Chk.Columns.Item("先安打") Is Nothing Then
                Using Modifytable As New LoginService
                    int_kou_kentei_Anda = Modifytable.Modify_Sokuho_Senko_Anda_SU()     '先攻、先安打
                End Using
            End If

        Finally

        End Try


        'カラム「先失策」　がないときのみカラムを追加する
        Try
            If Row_Chk.Columns.Item("先失策") Is Nothing Then
                Using Modifytable As New LoginService
                    int_kou_kentei_Shissaku = Modifytable.Modify_Sokuho_Senko_Shissaku_SU()     '先攻、先２失策、３失策
                End Using
            End If
        Finally

        End Try

        'カラム「後安打」　がないときのみカラムを追加する
        Try
            If Row_Chk.Columns.Item("後安打") Is Nothing Then
                Using Modifytable As New LoginService
                    int_kou_kentei_Anda = Modifytable.Modify_Sokuho_Koukou_Anda_SU()     '後攻、後安打
                End Using
            End If

        Finally

        End Try

        'カラム「後失策」　がないときのみカラムを追加する
        Try
            If Row_Chk.Columns.Item("後失策") Is Nothing Then
                Using Modifytable As New LoginService
                    int_kou_kentei_Shissaku = Modifytable.Modify_Sokuho_Koukou_Shissaku_SU()     '後攻、後２失策、３失策
                End Using
            End If
        Finally

        End Try

        'カラム「先勝数」　がないときのみカラムを追加する
        Try
            If Row_Chk.Columns.Item("先勝数") Is Nothing Then
                Using Modifytable As New LoginService
                    int_kou_kentei_Kati = Modifytable.Modify_Sokuho_Senko_Kachi_su()     '先攻、先勝数
                End Using
            End If
        Finally

        End Try

        'カラム「先敗数」　がないときのみカラムを追加する
        Try
            If Row_Chk.Columns.Item("先敗数") Is Nothing Then
                Using Modifytable As New LoginService
                    int_kou_kentei_Make = Modifytable.Modify_Sokuho_Senko_Make_su()     '先攻、先敗数
                End Using
            End If
        Finally

        End Try

        'カラム「先分数」　がないときのみカラムを追加する
        Try
            If Row_Chk.Columns.Item("先分数") Is Nothing Then
                Using Modifytable As New LoginService
                    int_kou_kentei_Wake = Modifytable.Modify_Sokuho_Senko_Wake_su()     '先攻、先分数
                End Using
            End If
        Finally

        End Try


        'カラム「後勝数」　がないときのみカラムを追加する
        Try
            If Row_Chk.Columns.Item("後勝数") Is Nothing Then
                Using Modifytable As New LoginService
                    int_kou_kentei_Kati = Modifytable.Modify_Sokuho_Koukou_Kachi_su()     '後攻、後勝数
                End Using
            End If
        Finally

        End Try

        'カラム「後敗数」　がないときのみカラムを追加する
        Try
            If Row_Chk.Columns.Item("後敗数") Is Nothing Then
                Using Modifytable As New LoginService
                    int_kou_kentei_Make = Modifytable.Modify_Sokuho_Koukou_Make_su()     '後攻、後敗数
                End Using
            End If
        Finally

        End Try

        'カラム「後分数」　がないときのみカラムを追加する
        Try
            If Row_Chk.Columns.Item("後分数") Is Nothing Then
                Using Modifytable As New LoginService
                    int_kou_kentei_Wake = Modifytable.Modify_Sokuho_Koukou_Wake_su()     '後攻、後分数
                End Using
            End If
        Finally

        End Try

        'カラム「特記事項」　がないときのみカラムを追加する
        Try
            If Row_Chk.Columns.Item("特記事項") Is Nothing Then
                Using Modifytable As New LoginService
                    int_kou_kentei_Tokki = Modifytable.Modify_Sokuho_Koukou_Tokki()     '後攻、特記事項
                End Using
            End If
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Applies the 記録１/記録２ check first to the table read by Check_Column_T_KIROKU_KONKAI and then
    ''' to the one read by Check_Column_T_KIROKU_SHIN. After that it runs three Modify calls with no
    ''' check at all.
    ''' </summary>
    Private Sub Check_TKiroku_Column_Add()
        Dim tableCheck As DataTable
        Dim int_Kiroku_Col1 As Integer
        Dim int_Kiroku_Col2 As Integer

        'Ｊ．１．２．０　開発対応依頼（記録強化）
        Using CheckServicea As New LoginService
            tableCheck = CheckServicea.Check_Column_T_KIROKU_KONKAI
        End Using


        'カラム「記録１」　がないときのみカラムを追加する
        Try
            If tableCheck.Columns.Item("記録１") Is Nothing Then
                Using Modifytable As New LoginService
                    int_Kiroku_Col1 = Modifytable.Modify_T_Kiroku_Konkai_Add_Column1()       '記録１カラムの追加
                End Using
            End If
        Finally

        End Try

        'カラム「記録２」　がないときのみカラムを追加する
        Try
            If tableCheck.Columns.Item("記録２") Is Nothing Then
                Using Modifytable As New LoginService
                    int_Kiroku_Col2 = Modifytable.Modify_T_Kiroku_Konkai_Add_Column2()       '記録２カラムの追加
                End Using
            End If
        Finally

        End Try
        'Ｔ記録（進出）
        Using CheckServicea As New LoginService
            ' tableCheck is reused here. It now holds the second table's columns, so the checks
            ' below test that table and not the first one.
            tableCheck = CheckServicea.Check_Column_T_KIROKU_SHIN
        End Using


        'カラム「記録１」　がないときのみカラムを追加する
        Try
            If tableCheck.Columns.Item("記録１") Is Nothing Then
                Using Modifytable As New LoginService
                    int_Kiroku_Col1 = Modifytable.Modify_T_Kiroku_Shin_Add_Column1()       '記録１カラムの追加
                End Using
            End If
        Finally

        End Try

        'カラム「記録２」　がないときのみカラムを追加する
        Try
            If tableCheck.Columns.Item("記録２") Is Nothing Then
                Using Modifytable As New LoginService
                    int_Kiroku_Col2 = Modifytable.Modify_T_Kiroku_Shin_Add_Column2()       '記録２カラムの追加
                End Using
            End If
        Finally

        End Try

        'テーブルＴ記録・データの設定
        Dim int_field As Integer
        Dim int_rec_t_k_s As Integer
        Dim int_rec_t_mei As Integer

        ' This call and the two below run on every load whether or not a column was just added, so
        ' an already upgraded database reaches them on each start.
        Try
            Using Modifytable As New LoginService
                int_field = Modifytable.Modify_Table_Tkiroku_konkai()              'テーブルＴ記録・大会
            End Using
        Finally

        End Try

        Try
            Using Modifytable As New LoginService
                int_rec_t_k_s = Modifytable.Modify_Table_Tkiroku_shin()              'テーブルＴ記録・進出
            End Using
        Finally

        End Try

        Try
            Using Modifytable As New LoginService
                ' This is LoginService.Modify_Table_Taikaimei. It is a different method from the
                ' form's own Modify_Table_Taikaimei, which OnLoad calls separately later.
                int_rec_t_mei = Modifytable.Modify_Table_Taikaimei()               'テーブル大会名

            End Using
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Adds FirstName and LastName to the table read by Check_Column_Senshu, each only when
    ''' missing, from one schema snapshot.
    ''' </summary>
    Private Sub Check_Senshu_Column_Add()

        Dim Table_Senshu As DataTable
        Dim int_Senshu_Col1 As Integer
        Dim int_Senshu_Col2 As Integer

        'Ｊ．１．２．０　開発対応依頼（記録強化）
        Using CheckServicea As New LoginService
            Table_Senshu = CheckServicea.Check_Column_Senshu
        End Using

        'カラム「FirstName」　の追加
        Try
            If Table_Senshu.Columns.Item("FirstName") Is Nothing Then
                Using Modifytable As New LoginService
                    int_Senshu_Col1 = Modifytable.Modify_Senshu_Add_Column1()       'FirstNameカラムの追加
                End Using
            End If
        Finally

        End Try

        'カラム「LastName」　の追加
        Try
            If Table_Senshu.Columns.Item("LastName") Is Nothing Then
                Using Modifytable As New LoginService
                    int_Senshu_Col2 = Modifytable.Modify_Senshu_Add_Column2()       'LastNameカラムの追加
                End Using
            End If
        Finally

        End Try

    End Sub

    Private Sub Check_Senshu_SEISEKI_Column_Add()
        Dim Row_Chk As DataTable
        Dim int_seiseki_shiai As Integer


        Using CheckService As New LoginService
            Row_Chk = CheckService.Check_Column_Senshu_SEISEKI
        End Using


        'カラム「出場試合」　がないときのみカラムを追加する
        Try
            If Row_Chk.Columns.Item("出場試合") Is Nothing Then
                Using Modifytable As New LoginService
                    ' The update uses the same service instance right after the column is added,
                    ' and only then. So it runs once, in the start that creates the column, not on
                    ' every load.
                    int_seiseki_shiai = Modifytable.Modify_Senshu_SEISEKI_Add_Column1()      '出場試合　カラムを追加
                    Modifytable.Update_Senshu_SEISEKI_01()
                End Using
            End If

        Finally

        End Try

    End Sub

    Private Sub Check_Tn_Column_Add()
        Dim int_ck_Column As Integer
        Dim Table_Tn As DataTable

        Using NCheckService As New LoginService
            Table_Tn = NCheckService.Check_Column_Tn
        End Using


        'テーブル情報（登録区分一覧）の「英語表記」がないときのみカラムを追加する
        Try
            If Table_Tn.Columns.Item("英語表記") Is Nothing Then
                Using Modifytable As New LoginService
                    int_ck_Column = Modifytable.Modify_Tn_Add_Column1()       '英語表記カラムを追加
                    ' Like the 出場試合 update, this insert runs only in the start that adds 英語表記.
                    Modifytable.Modify_Table_INS_Tn()
                End Using
            End If
        Finally

        End Try

        Try
            ' Runs on every load through the form-wide Service. Any exception from it leaves the
            ' method through the empty Finally.
            Service.Modify_Table_Tn()
        Finally

        End Try
    End Sub

    Private Sub Check_Team_Column_Add()
        Dim int_ck_Column As Integer
        Dim Table_Team As DataTable

        Using NCheckService As New LoginService
            Table_Team = NCheckService.Check_Column_Team
        End Using

        'テーブル情報（チームデータ）の「チーム名英語表記」がないときのみカラムを追加する
        Try
            ' Single column check. An exception from a Nothing Table_Team or from the Modify call
            ' is not caught here.
            If Table_Team.Columns.Item("チーム名英語表記") Is Nothing Then
                Using Modifytable As New LoginService
                    int_ck_Column = Modifytable.Modify_Team_Add_Column1()       'チーム名英語表記カラムを追加
                End Using
            End If
        Finally

        End Try
    End Sub

    Private Sub Check_kaijo_Column_Add()
        Dim Table_Kaijo As DataTable
        Dim int_kaijo_mei_eng As Integer

        Using NCheckService As New LoginService
            Table_Kaijo = NCheckService.Check_Column_kaijo
        End Using

        'テーブル情報（会場名）の「会場名英語表記」がないときのみカラムを追加する
        Try
            ' Same single-column pattern for the table read by Check_Column_kaijo.
            If Table_Kaijo.Columns.Item("会場名英語表記") Is Nothing Then
                Using Modifytable As New LoginService
                    int_kaijo_mei_eng = Modifytable.Modify_kaijo_Add_Column1()       '会場名英語表記カラムを追加
                End Using
            End If
        Finally

        End Try
    End Sub

    Private Sub Check_sinpan_Column_Add()
        Dim Table_sinpan As DataTable
        Dim int_sinpan_mei_eng As Integer

        Using NCheckService As New LoginService
            Table_sinpan = NCheckService.Check_Column_sinpan
        End Using

        'テーブル情報の「審判記録員英語表記」がないときのみカラムを追加する
        Try
            ' Same single-column pattern for the table read by Check_Column_sinpan.
            If Table_sinpan.Columns.Item("審判記録員英語表記") Is Nothing Then
                Using Modifytable As New LoginService
                    int_sinpan_mei_eng = Modifytable.Modify_sinpan_Add_Column1()       '審判記録員英語表記カラムを追加
                End Using
            End If
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' A Nothing result from the check is taken to mean the table does not exist, and the table is
    ''' then created. Creation errors are swallowed, but an exception from the check itself is
    ''' raised outside the Try.
    ''' </summary>
    Private Sub create_shiai_sakujyo_jyoho()
        Dim oData As DataTable

        Using GetService As New LoginService
            oData = GetService.Check_Table_Shiai_Sakujyo_Jyoho()
        End Using


        Try
            If oData Is Nothing Then
                Service.Create_Table_Shiai_Sakujyo_Jyoho()
            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same existence test as create_shiai_sakujyo_jyoho. Creation goes through the form-wide
    ''' Service, and creation errors are ignored.
    ''' </summary>
    Private Sub create_Sensyu_Seiseki_Rireki()
        Dim oData As DataTable

        Using GetService As New LoginService
            oData = GetService.Check_Table_Sensyu_Seiseki_Rireki()
        End Using


        Try
            If oData Is Nothing Then
                Service.Create_Table_Sensyu_Seiseki_Rireki()
            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Checks four tables by name and creates each one that is missing. Each has its own Try, so a
    ''' failure with one table does not stop the next check.
    ''' </summary>
    Private Sub create_real_table()
        Dim oData As DataTable

        Using GetService As New LoginService
            oData = GetService.Check_Table_real("リアルタイム成績種別")
        End Using


        Try
            If oData Is Nothing Then
                Service.Create_Table_realShubetsu()
                ' Only リアルタイム成績種別 is seeded after it is created. The other three tables are
                ' created empty.
                Service.Modify_Table_INS_RealShubetsu()
            End If
        Catch ex As Exception

        End Try
        oData = Nothing
        Using GetService As New LoginService
            oData = GetService.Check_Table_real("リアルタイム結果")
        End Using


        Try
            If oData Is Nothing Then
                Service.Create_Table_realKekka()
            End If
        Catch ex As Exception

        End Try

        Using GetService As New LoginService
            oData = GetService.Check_Table_real("リアルタイム打者")
        End Using


        Try
            If oData Is Nothing Then
                Service.Create_Table_realDasha()
            End If


        Catch ex As Exception

        End Try

        Using GetService As New LoginService
            oData = GetService.Check_Table_real("リアルタイム投手")
        End Using


        Try
            If oData Is Nothing Then
                Service.Create_Table_realToshu()
            End If


        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' All three alterations require the history table to exist. They share one Try, so a failure
    ''' in the first skips the second and third, and the error is discarded.
    ''' </summary>
    Private Sub Modify_Sensyu_Seiseki_Rireki()
        Dim oData As DataTable

        Using GetService As New LoginService
            oData = GetService.Check_Table_Sensyu_Seiseki_Rireki()
        End Using
        Try
            If Not oData Is Nothing Then
                Service.Modify_Table_Sensyu_Seiseki()
            End If
            If Not oData Is Nothing Then
                Service.Modify_Table_Sensyu_Seiseki_Rireki_01()
            End If
            If Not oData Is Nothing Then
                Service.Modify_Table_Sensyu_Seiseki_Rireki_02()
            End If


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Reads the table's schema once and adds each missing column. The first five added columns are
    ''' followed at once by a paired Update, on the same start, so those Updates run only when their
    ''' column is new.
    ''' </summary>
    Private Sub Modify_Table_Taikaimei() 'Ｊ．２．０．０  テーブル　大会名と会場名を更新
        Dim oData As DataTable


        Using GetService As New LoginService
            oData = GetService.Check_Table_Taikaimei()
        End Using
        Try
            ' For example, on a database with no 規定打席基準値子数 column, _01 adds it and
            ' Update_Taikaimei_kiteiKijyun_01 follows. On the next start the column is found and
            ' both calls are skipped.
            If Not oData Is Nothing _
                AndAlso oData.Columns.Item("規定打席基準値子数") Is Nothing Then
                Service.Modify_Table_Taikaimei_01()
                Service.Update_Taikaimei_kiteiKijyun_01()
            End If

            If Not oData Is Nothing _
                AndAlso oData.Columns.Item("規定打席基準値母数") Is Nothing Then
                Service.Modify_Table_Taikaimei_02()
                Service.Update_Taikaimei_kiteiKijyun_02()
            End If


            If Not oData Is Nothing _
                AndAlso oData.Columns.Item("規定投球回数基準値子数") Is Nothing Then
                Service.Modify_Table_Taikaimei_03()
                Service.Update_Taikaimei_kiteiKijyun_03()
            End If

            If Not oData Is Nothing _
                AndAlso oData.Columns.Item("規定投球回数基準値母数") Is Nothing Then
                Service.Modify_Table_Taikaimei_04()
                Service.Update_Taikaimei_kiteiKijyun_04()
            End If

            If Not oData Is Nothing _
                AndAlso oData.Columns.Item("規定打席基準値") Is Nothing Then
                Service.Modify_Table_Taikaimei_05()
                Service.Update_Taikaimei_kiteiKijyun_05()
            End If

            If Not oData Is Nothing _
                AndAlso oData.Columns.Item("会場所在地") Is Nothing Then
                ' From 会場所在地 onward, columns are only added, with no follow-up update.
                Service.Modify_Table_Taikaimei_06()
            End If

            If Not oData Is Nothing _
                AndAlso oData.Columns.Item("連絡先区分１") Is Nothing Then
                Service.Modify_Table_Taikaimei_07()
            End If

            If Not oData Is Nothing _
                AndAlso oData.Columns.Item("連絡先１") Is Nothing Then
                Service.Modify_Table_Taikaimei_08()
            End If

            If Not oData Is Nothing _
                AndAlso oData.Columns.Item("連絡先区分２") Is Nothing Then
                Service.Modify_Table_Taikaimei_09()
            End If

            If Not oData Is Nothing _
                AndAlso oData.Columns.Item("連絡先２") Is Nothing Then
                Service.Modify_Table_Taikaimei_10()
            End If

            If Not oData Is Nothing _
                AndAlso oData.Columns.Item("大会年度") Is Nothing Then
                Service.Modify_Table_Taikaimei_11()
            End If

            If Not oData Is Nothing _
                AndAlso oData.Columns.Item("副記録長4") Is Nothing Then
                Service.Modify_Table_Taikaimei_12()
            End If

            'ＣＳＶ出力対応
            If Not oData Is Nothing _
                AndAlso oData.Columns.Item("大会名英語表記") Is Nothing Then
                Service.Modify_Table_Taikaimei_13()
            End If

            If Not oData Is Nothing _
                AndAlso oData.Columns.Item("会場所在地英語表記") Is Nothing Then
                Service.Modify_Table_Taikaimei_14()
            End If

            ' Runs on every load, even when oData is Nothing. Because it shares the Try, an
            ' exception in any earlier step skips it for that start.
            Service.Modify_Table_Taikaimei_Kaijyo()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' All three updates run on every load. A failure in one skips the rest and is silently
    ''' ignored.
    ''' </summary>
    Private Sub Modify_Table_KaijyoMei() 'Ｊ．１．２．０  テーブル　大会名と会場名を更新
        Try
            Service.Modify_Table_ShiaiJyohou_Kaijyo()
            Service.Modify_Table_Kaijyomei()
            Service.Modify_Table_TDajyunHyo()

        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Runs four consistency queries and builds one message section per query in strMessage. Each
    ''' section is either a heading plus one entry per row, or empty. Any non-empty sections are
    ''' joined into a single warning box; nothing is blocked or changed.
    ''' </summary>
    Private Sub Table_Verify()

        Dim GameInfoTable, PiDTable, Nullname_Table, BangouTable As New DataTable
        Dim strAlert As String = String.Empty
        ' An upper bound of 3 gives four slots, one for each check. They are joined in index order
        ' for the warning.
        Dim strMessage(3) As String

        Using infoService As New LoginService
            GameInfoTable = infoService.get_requiredItem_GameInfo
            Dim ctr3 As Integer
            Try
                ctr3 = 0
                If Not GameInfoTable Is Nothing AndAlso GameInfoTable.Rows.Count <> 0 Then
                    For ctr1 As Integer = 0 To GameInfoTable.Rows.Count - 1
                        ' Game numbers are packed four to a line. Rows 1 to 4 take ctr3 from 1 to
                        ' 4 on the first line. At row 5, ctr3 reaches 5, so a line break is added
                        ' and ctr3 restarts at 1 for that entry.
                        ctr3 = ctr3 + 1
                        If ctr3 >= 5 Then
                            strMessage(0) = strMessage(0) & vbCrLf
                            ctr3 = 1
                        End If
                        strMessage(0) = strMessage(0) & "試合番号 = " & GameInfoTable.Rows(ctr1).Item("試合番号").ToString _
                        & "　　"
                    Next
                    ' The heading is put in front only after the loop, so it appears once, above
                    ' the whole list.
                    strMessage(0) = "※試合日、球場名、開始時間、終了時間が未入力の試合情報が存在します。" _
                    & vbCrLf & "記録の集計値が不正になりますので、試合情報の訂正を行ってください。" _
                    & vbCrLf & vbCrLf & strMessage(0)
                Else

                    strMessage(0) = String.Empty

                End If

            Catch ex As Exception
                ' If anything fails partway, the partial list is dropped and this check reports
                ' nothing.
                strMessage(0) = String.Empty

            End Try
        End Using
        ' Every path inside the Try sets the slot to a string. This Length test depends on that,
        ' and the added line break separates sections in the combined warning.
        If strMessage(0).Length <> 0 Then
            strMessage(0) = strMessage(0) & vbCrLf
        End If

        Using player As New LoginService

            Dim intCtr3 As Integer
            Dim strBO As String

            strBO = String.Empty
            PiDTable = player.get_requiredItem_PlayerResult
            Try

                If Not PiDTable Is Nothing AndAlso PiDTable.Rows.Count <> 0 Then

                    For intCtr3 = 0 To PiDTable.Rows.Count - 1
                        ' 区分 "1" is labelled 打者, any other non-empty value 投手, and an empty value
                        ' gets no label. strBO is reset for each row, so a label never carries
                        ' over from the previous row.
                        If Not String.IsNullOrEmpty(PiDTable.Rows(intCtr3).Item("区分").ToString) = True Then
                            Dim strBOkbn As String = PiDTable.Rows(intCtr3).Item("区分").ToString
                            Select Case strBOkbn
                                Case "1"
                                    strBO = "打者"

                                Case Else
                                    strBO = "投手"

                            End Select

                        Else
                            strBO = String.Empty

                        End If


                        strMessage(1) = strMessage(1) & "試合番号 = " & PiDTable.Rows(intCtr3).Item("試合番号").ToString _
                        & "  " & strBO & "  チーム番号 = " & PiDTable.Rows(intCtr3).Item("チーム番号").ToString _
                        & " チーム名 = " & PiDTable.Rows(intCtr3).Item("チーム名").ToString _
                        & " 背番号 = " & PiDTable.Rows(intCtr3).Item("背番号").ToString _
                        & vbCrLf
                    Next

                    strMessage(1) = "※チーム番号または、背番号が未入力の選手成績が存在します。" _
                    & vbCrLf & "記録の集計値が不正になりますので、記録情報の訂正を行ってください。" _
                    & vbCrLf & vbCrLf & strMessage(1)
                Else

                    strMessage(1) = String.Empty

                End If


            Catch ex As Exception
                strMessage(1) = String.Empty


            End Try
        End Using
        If strMessage(1).Length <> 0 Then
            strMessage(1) = strMessage(1) & vbCrLf
        End If

        Using player As New LoginService

            ' Duplicate players are listed by team and number with the player name. This query has
            ' no 区分, so there is no batter or pitcher label.
            BangouTable = player.get_duplication_player

            Try
                If Not BangouTable Is Nothing AndAlso BangouTable.Rows.Count <> 0 Then
                    Dim intCtr3 As Integer
                    For intCtr3 = 0 To BangouTable.Rows.Count - 1
                        strMessage(2) = strMessage(2) & "チーム番号 = " & BangouTable.Rows(intCtr3).Item("チーム番号").ToString _
                        & "  チーム名 = " & BangouTable.Rows(intCtr3).Item("チーム名").ToString _
                        & "  背番号 = " & BangouTable.Rows(intCtr3).Item("背番号").ToString _
                        & "  " & BangouTable.Rows(intCtr3).Item("選手名").ToString _
                        & vbCrLf
                    Next
                    strMessage(2) = "※重複登録されている選手が存在します。" _
                    & vbCrLf & "記録の集計値が不正になりますので、選手情報の訂正を行ってください。" _
                    & vbCrLf & vbCrLf & strMessage(2)
                Else

                    strMessage(2) = String.Empty

                End If

            Catch ex As Exception
                strMessage(2) = String.Empty

            End Try
            If strMessage(2).Length <> 0 Then
                strMessage(2) = strMessage(2) & vbCrLf
            End If
        End Using

        Using player As New LoginService

            Dim strBO As String

            ' Lists record rows whose 背番号 has no matching player, using the same 区分 labelling as
            ' the player-result check.
            Nullname_Table = player.get_blank_playerName()
            Try

                strBO = String.Empty
                If Not Nullname_Table Is Nothing AndAlso Nullname_Table.Rows.Count <> 0 Then
                    Dim intCtr3 As Integer
                    For intCtr3 = 0 To Nullname_Table.Rows.Count - 1

                        If Not String.IsNullOrEmpty(Nullname_Table.Rows(intCtr3).Item("区分").ToString) = True Then
                            Dim strBOkbn As String = Nullname_Table.Rows(intCtr3).Item("区分").ToString
                            Select Case strBOkbn
                                Case "1"
                                    strBO = "打者"

                                Case Else
                                    strBO = "投手"

                            End Select

                        Else
                            strBO = String.Empty

                        End If


                        strMessage(3) = strMessage(3) & "試合番号 = " & Nullname_Table.Rows(intCtr3).Item("試合番号").ToString _
                        & "  " & strBO & "  チーム番号 = " & Nullname_Table.Rows(intCtr3).Item("チーム番号").ToString _
                        & "  チーム名 = " & Nullname_Table.Rows(intCtr3).Item("チーム名").ToString _
                        & "  背番号 = " & Nullname_Table.Rows(intCtr3).Item("背番号").ToString _
                        & vbCrLf
                    Next

                    strMessage(3) = "※記録に入力されている背番号の選手が、選手情報に登録されていません。" _
                    & vbCrLf & "記録の集計値が不正になりますので、記録の訂正または、選手情報の訂正を行ってください。" _
                    & vbCrLf & vbCrLf & strMessage(3)
                Else

                    strMessage(3) = String.Empty

                End If

            Catch ex As Exception
                strMessage(3) = String.Empty


            End Try
        End Using
        If strMessage(3).Length <> 0 Then
            strMessage(3) = strMessage(3) & vbCrLf
        End If

        ' The box appears only when at least one check found rows. It is only a warning: OnLoad
        ' continues and the team list is loaded afterwards.
        If strMessage(0).Length <> 0 Or _
            strMessage(1).Length <> 0 Or _
            strMessage(2).Length <> 0 Or _
            strMessage(3).Length <> 0 Then
            strAlert = strMessage(0) & strMessage(1) & strMessage(2) & strMessage(3)
            MessageBox.Show(strAlert, "警告", MessageBoxButtons.OK, _
            MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)

        End If


    End Sub


    ''' <summary>
    ''' Compacts the database only when no lock file is present. Otherwise the click does nothing
    ''' and shows no message.
    ''' </summary>
    Private Sub cmd01_Click(sender As System.Object, e As System.EventArgs) Handles cmd01.Click

        ' Jet/Access keeps a .ldb lock file beside the .mdb while the database is open; the
        ' DB folder is the one beside the program.
        If IO.File.Exists(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DB", "Zcx.ldb")) = False Then
            ' Nothing is touched unless the user confirms with OK.
            If MessageBox.Show("データベースの最適化を行います。よろしいですか?", "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.OK Then
                Me.lbl01.Visible = True
                ' Compaction runs on the UI thread. DoEvents lets the label repaint before the
                ' blocking call starts, and again after it is hidden.
                Application.DoEvents()
                Try
                    'ロックファイルが存在しないことを確認
                    If IO.File.Exists(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DB", "Zcx.ldb")) Then
                        ' Leaving the Try skips the compaction and the success message without any
                        ' notice. Finally still hides the label.
                        Exit Try
                    End If
                    NCCommonLib.NCCommon.CompactDatabase(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DB", "Zcx.mdb"), "")
                    MessageBox.Show("データベースの最適化が終了しました", "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Catch ex As Exception
                    MessageBox.Show("データベースの最適化中にエラーが発生しました" & vbCrLf & ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' Exit Sub still runs Finally, so the label is hidden here and then hidden
                    ' again there.
                    Me.lbl01.Visible = False
                    Application.DoEvents()
                    Exit Sub
                Finally
                    Me.lbl01.Visible = False
                    Application.DoEvents()
                End Try

            End If
        End If
    End Sub

End Class
