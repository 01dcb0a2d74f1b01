' Fills the lookup combos from service queries, then loads the stored tournament record into the
' form, or uses defaults from settings when there is none, and enables only modify or only add to
' match. OnLoad must bind every combo before SetTaikaimei runs, because SetTaikaimei reads each
' combo's DataSource table to select the stored names. Each Verifing handler checks Shift_JIS byte
' length and, for numeric fields, the value range. On failure it reports MessageProvider code
' E0019, E0052 or E0008 through SetError and sets Cancel. The baseline _oldTxt03 captured at the
' end of loading is passed to calc_KiteiDaseki by the txt04 and txt05 handlers.
Partial Public Class SBE001
    Inherits NCCommonLib.AbsInputForm

#Region "Windows フォーム デザイナで生成されたコード "

#End Region

    ''' <summary>
    ''' Marks txt01, txt03, txt04, txt05, txt08, txt09, txt11 and txt12 as required by giving them
    ''' the background color named by RequiredFieldBackColor; InitializeComponent must run first so
    ''' these controls exist.
    ''' </summary>
    Public Sub New()

        InitializeComponent()
        ' デフォルト値を設定
        Me.txt01.BackColor = System.Drawing.Color.FromName(NCCommonLib.AppSettings.Instance.RequiredFieldBackColor)
        Me.txt03.BackColor = System.Drawing.Color.FromName(NCCommonLib.AppSettings.Instance.RequiredFieldBackColor)
        Me.txt04.BackColor = System.Drawing.Color.FromName(NCCommonLib.AppSettings.Instance.RequiredFieldBackColor)
        Me.txt05.BackColor = System.Drawing.Color.FromName(NCCommonLib.AppSettings.Instance.RequiredFieldBackColor)
        Me.txt08.BackColor = System.Drawing.Color.FromName(NCCommonLib.AppSettings.Instance.RequiredFieldBackColor)
        Me.txt09.BackColor = System.Drawing.Color.FromName(NCCommonLib.AppSettings.Instance.RequiredFieldBackColor)
        Me.txt11.BackColor = System.Drawing.Color.FromName(NCCommonLib.AppSettings.Instance.RequiredFieldBackColor)
        Me.txt12.BackColor = System.Drawing.Color.FromName(NCCommonLib.AppSettings.Instance.RequiredFieldBackColor)

    End Sub

    Public Transaction As New NC.Fx.Data.FxTransaction()


    ''' <summary>
    ''' Base loading runs first, then every combo is bound, and SetTaikaimei comes last because it
    ''' searches the combos' bound tables for the stored names.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)

        MyBase.OnLoad(e)

        Me._helpPos = NCCommonLib.AppSettings.Instance.HelpPOS_SBE001

        'タイトル表示
        Me.Text = "大会名・規定数の登録"

        'DataSource設定===============================================

        '試合数・未実施区分=============================================
        Dim dtTbl As New DataTable
        ' The VALUE column holds full-width digit strings, so code comparing cmb01's SelectedValue
        ' must use these full-width characters rather than half-width "0" or "1".
        dtTbl.Columns.Add("VALUE")
        dtTbl.Columns.Add("TEXT")

        With dtTbl.Rows
            .Add(New Object() {"０", "トーナメント戦"})
            .Add(New Object() {"１", "リーグ戦"})
        End With

        With Me.cmb01
            .DisplayMember = "TEXT"
            .ValueMember = "VALUE"
            .DataSource = dtTbl
            ' Index -1 leaves the combo with no selection until stored data, if any, is applied.
            .SelectedIndex = -1
        End With

        '会場データセット
        Dim dtKaijyo As DataTable
        ' The Using block disposes the service as soon as the list has been fetched.
        Using dao As New SBE001Service
            dtKaijyo = dao.GetKaijyoList()
        End Using

        With Me.cmb02
            .DisplayMember = "会場名"
            ' Display and value use the same column, so SelectedValue is the venue name itself.
            .ValueMember = "会場名"
            .DataSource = dtKaijyo
            .SelectedIndex = -1
        End With

        '都道府県データセット
        Dim dtTodoufuken As New DataTable
        Using dao As New SBE004Service
            dtTodoufuken = dao.GetTodofukenList()
        End Using

        With Me.cmb20
            .DisplayMember = "都道府県"
            .ValueMember = "都道府県"
            .DataSource = dtTodoufuken
            .SelectedIndex = -1
        End With

        '役員データセット
        Dim dtYakuin As DataTable
        Using dao As New SBE001Service
            dtYakuin = dao.GetYakuinList("2")
        End Using
        ' The blank row at index 0 gives the user an empty choice. It is inserted before the
        ' copies are made, so every official combo gets it; for example, five names become six
        ' items with index 0 empty.
        dtYakuin.Rows.InsertAt(dtYakuin.NewRow, 0)

        With Me.cmb03
            .DisplayMember = "審判・記録員名"
            .ValueMember = "審判・記録員名"
            .DataSource = dtYakuin
            .SelectedIndex = -1
        End With

        With Me.cmb04
            ' Each combo gets its own copy because combos bound to the same DataTable share one
            ' CurrencyManager in the form's BindingContext, and picking a name in one would then
            ' move all of them; only cmb03 keeps the original table.
            Dim dtKamiki_1 As DataTable = dtYakuin.Copy()
            .DisplayMember = "審判・記録員名"
            .ValueMember = "審判・記録員名"
            .DataSource = dtKamiki_1
            .SelectedIndex = -1
        End With

        With Me.cmb05
            Dim dtKamiki_2 As DataTable = dtYakuin.Copy()
            .DisplayMember = "審判・記録員名"
            .ValueMember = "審判・記録員名"
            .DataSource = dtKamiki_2
            .SelectedIndex = -1
        End With

        With Me.cmb06
            Dim dtKamiki_3 As DataTable = dtYakuin.Copy()
            .DisplayMember = "審判・記録員名"
            .ValueMember = "審判・記録員名"
            .DataSource = dtKamiki_3
            .SelectedIndex = -1
        End With

        With Me.cmb07
            Dim dtKamiki_4 As DataTable = dtYakuin.Copy()
            .DisplayMember = "審判・記録員名"
            .ValueMember = "審判・記録員名"
            .DataSource = dtKamiki_4
            .SelectedIndex = -1
        End With

        With Me.cmb21
            Dim dtRenrakusaki_1 As DataTable = dtYakuin.Copy()
            .DisplayMember = "審判・記録員名"
            .ValueMember = "審判・記録員名"
            .DataSource = dtRenrakusaki_1
            .SelectedIndex = -1
        End With

        With Me.cmb22
            Dim dtRenrakusaki_2 As DataTable = dtYakuin.Copy()
            .DisplayMember = "審判・記録員名"
            .ValueMember = "審判・記録員名"
            .DataSource = dtRenrakusaki_2
            .SelectedIndex = -1
        End With
        ' This must stay after all bindings above, since SetTaikaimei casts each combo's
        ' DataSource to DataTable.
        Call SetTaikaimei()
    End Sub

    ''' <summary>
    ''' Applies the stored tournament record to the form, or defaults for a new one, then records
    ''' baseline values used later by the txt04 and txt05 handlers.
    ''' </summary>
    Private Sub SetTaikaimei()
        Dim dtData As New DataTable
        Using dao As New SBE001Service
            dtData = dao.GetTaikaiNmAndKiteisu()
        End Using

        ' Only the first row of the result is used; a Nothing or empty result takes the default
        ' branch.
        If Not dtData Is Nothing AndAlso dtData.Rows.Count > 0 Then

            ' Hands the fetched table to the mapping registered under Taikaimei before the combos
            ' are set one by one below.
            Me.MappingProvider("Taikaimei").Import(dtData)

            Dim dtTaikaiMeiTbl As DataTable = DirectCast(Me.cmb02.DataSource, DataTable)

            ' Text is assigned first, then the loop selects the first row whose name equals the
            ' stored value exactly. For example, a stored venue matching row 3 sets SelectedIndex
            ' to 3; when nothing matches, SelectedIndex is left as the Text assignment left it.
            Me.cmb02.Text = dtData.Rows(0).Item("会場").ToString
            For i = 0 To dtTaikaiMeiTbl.Rows.Count - 1
                If dtTaikaiMeiTbl.Rows(i).Item("会場名").ToString = dtData.Rows(0).Item("会場").ToString Then
                    Me.cmb02.SelectedIndex = i
                    Exit For
                End If
            Next

            ' The same variable is reused for each official combo. The blank row's name converts
            ' to an empty string, so an empty or null stored value selects index 0.
            dtTaikaiMeiTbl = DirectCast(Me.cmb03.DataSource, DataTable)

            Me.cmb03.Text = dtData.Rows(0).Item("記録長").ToString
            For i = 0 To dtTaikaiMeiTbl.Rows.Count - 1
                If dtTaikaiMeiTbl.Rows(i).Item("審判・記録員名").ToString = dtData.Rows(0).Item("記録長").ToString Then
                    Me.cmb03.SelectedIndex = i
                    Exit For
                End If
            Next

            dtTaikaiMeiTbl = DirectCast(Me.cmb04.DataSource, DataTable)

            Me.cmb04.Text = dtData.Rows(0).Item("副記録長").ToString
            For i = 0 To dtTaikaiMeiTbl.Rows.Count - 1
                If dtTaikaiMeiTbl.Rows(i).Item("審判・記録員名").ToString = dtData.Rows(0).Item("副記録長").ToString Then
                    Me.cmb04.SelectedIndex = i
                    Exit For
                End If
            Next

            dtTaikaiMeiTbl = DirectCast(Me.cmb05.DataSource, DataTable)

            Me.cmb05.Text = dtData.Rows(0).Item("副記録長2").ToString

            For i = 0 To dtTaikaiMeiTbl.Rows.Count - 1
                If dtTaikaiMeiTbl.Rows(i).Item("審判・記録員名").ToString = dtData.Rows(0).Item("副記録長2").ToString Then
                    Me.cmb05.SelectedIndex = i
                    Exit For
                End If
            Next

            dtTaikaiMeiTbl = DirectCast(Me.cmb06.DataSource, DataTable)

            Me.cmb06.Text = dtData.Rows(0).Item("副記録長3").ToString

            For i = 0 To dtTaikaiMeiTbl.Rows.Count - 1
                If dtTaikaiMeiTbl.Rows(i).Item("審判・記録員名").ToString = dtData.Rows(0).Item("副記録長3").ToString Then
                    Me.cmb06.SelectedIndex = i
                    Exit For
                End If
            Next

            dtTaikaiMeiTbl = DirectCast(Me.cmb07.DataSource, DataTable)

            Me.cmb07.Text = dtData.Rows(0).Item("副記録長4").ToString

            For i = 0 To dtTaikaiMeiTbl.Rows.Count - 1
                If dtTaikaiMeiTbl.Rows(i).Item("審判・記録員名").ToString = dtData.Rows(0).Item("副記録長4").ToString Then
                    Me.cmb07.SelectedIndex = i
                    Exit For
                End If
            Next

            dtTaikaiMeiTbl = DirectCast(Me.cmb21.DataSource, DataTable)

            Me.cmb21.Text = dtData.Rows(0).Item("連絡先区分１").ToString

            For i = 0 To dtTaikaiMeiTbl.Rows.Count - 1
                If dtTaikaiMeiTbl.Rows(i).Item("審判・記録員名").ToString = dtData.Rows(0).Item("連絡先区分１").ToString Then
                    Me.cmb21.SelectedIndex = i
                    Exit For
                End If
            Next

            dtTaikaiMeiTbl = DirectCast(Me.cmb22.DataSource, DataTable)

            Me.cmb22.Text = dtData.Rows(0).Item("連絡先区分２").ToString

            For i = 0 To dtTaikaiMeiTbl.Rows.Count - 1
                If dtTaikaiMeiTbl.Rows(i).Item("審判・記録員名").ToString = dtData.Rows(0).Item("連絡先区分２").ToString Then
                    Me.cmb22.SelectedIndex = i
                    Exit For
                End If
            Next

            ' A record already exists, so adding is disabled and only modify remains; the Else
            ' branch does the opposite.
            Me.btnAdd.Enabled = False

        Else

            ' New record: the numeric quota fields start from the standard values held in
            ' settings.
            Me.txt09.Text = NCCommonLib.AppSettings.Instance.Batting_Standard_Value
            Me.txt11.Text = NCCommonLib.AppSettings.Instance.Pitched_Standard_Value_01
            Me.txt12.Text = NCCommonLib.AppSettings.Instance.Pitched_Standard_Value_02
            Me.btnModify.Enabled = False
        End If

        ' Baselines are taken after either branch, so they hold the loaded values or the defaults;
        ' _oldTxt03 is what the txt04 and txt05 handlers pass to calc_KiteiDaseki.
        _oldTxt03 = Me.txt03.Text
        _oldTxt09 = Me.txt09.Text
        _oldTxt11 = Me.txt11.Text
        _oldTxt12 = Me.txt12.Text

        ' Runs in both branches, so a missing or zero txt08 becomes 8 whether the record was
        ' loaded or not.
        If String.IsNullOrEmpty(Me.txt08.Value) OrElse Me.txt08.Value = "0" Then
            Me.txt08.Value = "8"
        End If

    End Sub

    '試合情報１==================================================================

    ''' <summary>
    ''' 大会正式名称(開催地)入力時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txt01_Verifing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txt01.Verifing
        ' 大会正式名入力Byte数チェック
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Me.txt01.Value) > 100 Then
            ' Shift_JIS counts half-width characters as 1 byte and full-width as 2, so 100 bytes
            ' allows 50 kanji; 40 kanji plus 10 digits is 90 bytes and passes. The limit is passed
            ' to message E0019 as its parameter.
            Me.txt01.SetError(Me.MessageProvider("E0019", New String() {"100"}))
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' 副リーグ ※追加1入力時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txt011_Verifing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txt011.Verifing
        ' 大会正式名入力Byte数チェック
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Me.txt011.Value) > 100 Then
            ' Same 100-byte limit and message as txt01.
            txt011.SetError(Me.MessageProvider("E0019", New String() {"100"}))
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' 大会正式名称(個人名)入力時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txt02_Verifing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txt02.Verifing

        ' 大会正式名入力Byte数チェック
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Me.txt02.Value) > 100 Then
            ' Same 100-byte limit as txt01; only the length is checked.
            Me.txt02.SetError(Me.MessageProvider("E0019", New String() {"100"}))
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' 規定打席数入力時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txt03_Verifing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txt03.Verifing

        ' Byte数チェック
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Me.txt03.Value) > 3 Then
            ' Three bytes means at most three half-width digits. The range check below still runs,
            ' so a single entry can trigger both SetError calls.
            Me.txt03.SetError(Me.MessageProvider("E0019", New String() {"3"}))
            e.Cancel = True
        End If

        ' 数値範囲チェック
        Dim iTxt03 As Integer
        ' A failed TryParse, for example empty text, letters or "2.5", is reported the same way as
        ' a value below 1; "0" fails and "12" passes.
        If Not Integer.TryParse(Me.txt03.Value, iTxt03) OrElse iTxt03 < 1 Then
            Me.txt03.SetError(Me.MessageProvider("E0052", New String() {"1以上"}))
            e.Cancel = True
        End If

    End Sub


    ''' <summary>
    ''' チーム数入力時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txt04_Verifing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txt04.Verifing
        ' Length limit of three bytes, the same as txt03.
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Me.txt04.Value) > 3 Then
            txt04.SetError(Me.MessageProvider("E0019", New String() {"3"}))
            e.Cancel = True
        End If


        Dim iTxt04 As Integer
        ' When txt04 is not an integer of at least 1, calc_KiteiDaseki runs with txt03 and its
        ' baseline before txt04 is tested again. Only a second failure sets the error and Cancel.
        If Not Integer.TryParse(Me.txt04.Value, iTxt04) OrElse iTxt04 < 1 Then
            calc_KiteiDaseki(Me.txt03, _oldTxt03)
            If Not Integer.TryParse(Me.txt04.Value, iTxt04) OrElse iTxt04 < 1 Then
                txt04.SetError(Me.MessageProvider("E0052", New String() {"1以上"}))
                e.Cancel = True
            End If
        End If

        ' Focus moves to txt09 after every validation of txt04, including when Cancel has been
        ' set.
        Me.txt09.Focus()
    End Sub

    ''' <summary>
    ''' 規定打席数入力時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txt09_Verifing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txt09.Verifing

        ' Byte数チェック
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Me.txt09.Value) > 3 Then
            ' Three bytes allows values such as "999" or "3.5".
            Me.txt09.SetError(Me.MessageProvider("E0019", New String() {"3"}))
            e.Cancel = True
        End If

        ' 数値範囲チェック
        Try
            ' Unlike the integer checks, fractional values are accepted, so "3.1" passes and "0.5"
            ' fails. Empty or non-numeric text makes Double.Parse throw, and the Catch reports it
            ' with the same E0052 message. Parsing follows the current culture's number format.
            If Double.Parse(Me.txt09.Value) < 1 Then

                Me.txt09.SetError(Me.MessageProvider("E0052", New String() {"1以上"}))
                e.Cancel = True
            End If
        Catch ex As Exception
            Me.txt09.SetError(Me.MessageProvider("E0052", New String() {"1以上"}))
            e.Cancel = True
        End Try
    End Sub

    ''' <summary>
    ''' 打数入力時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txt05_Verifing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txt05.Verifing

        ' Byte数チェック
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Me.txt05.Value) > 3 Then
            ' txt05 itself receives only this byte-length check.
            Me.txt05.SetError(Me.MessageProvider("E0019", New String() {"3"}))
            e.Cancel = True
        End If

        Dim iTxt04 As Integer
        ' The follow-up reads txt04, not txt05. When txt04 is not a positive integer,
        ' calc_KiteiDaseki runs with txt03 and its baseline, and no error is set here.
        If Not Integer.TryParse(Me.txt04.Value, iTxt04) OrElse iTxt04 < 1 Then
            calc_KiteiDaseki(Me.txt03, _oldTxt03)
        End If
        ' Focus moves to txt12 whatever the outcome of the checks above.
        Me.txt12.Focus()
    End Sub

    ''' <summary>
    ''' 審判 ※追加1入力時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txt11_Verifing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txt11.Verifing

        ' Byte数チェック
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Me.txt11.Value) > 2 Then
            ' Two bytes limits the field to two half-width characters, so with the integer check
            ' below the accepted range is 1 to 99.
            Me.txt11.SetError(Me.MessageProvider("E0019", New String() {"2"}))
            e.Cancel = True
        End If
        Dim iTxt11 As Integer
        ' Empty or non-integer text fails TryParse and is reported as out of range, as is "0".
        If Not Integer.TryParse(Me.txt11.Value, iTxt11) OrElse iTxt11 < 1 Then
            Me.txt11.SetError(Me.MessageProvider("E0052", New String() {"1以上"}))
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' 審判 ※追加2入力時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txt12_Verifing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txt12.Verifing

        ' Three bytes, as for the other numeric quota fields.
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Me.txt12.Value) > 3 Then
            Me.txt12.SetError(Me.MessageProvider("E0019", New String() {"3"}))
            e.Cancel = True
        End If

        ' 数値範囲チェック
        If NCCommonLib.NCCommon.IsNumeric(Me.txt12.Value) Then
            ' Double.Parse runs only after IsNumeric accepts the text. Zero is allowed here,
            ' unlike in the other numeric fields, so "0" passes and "-1" fails with the "0以上"
            ' message.
            If Double.Parse(Me.txt12.Value) < 0 Then
                Me.txt12.SetError(Me.MessageProvider("E0052", New String() {"0以上"}))
                e.Cancel = True
            End If
        Else
            ' Non-numeric text gets E0008, which takes no parameters.
            Me.txt12.SetError(Me.MessageProvider("E0008", New String() {}))
            e.Cancel = True
        End If


    End Sub

    '試合情報２==================================================================



    '試合情報３==================================================================


    ''' <summary>
    ''' 会場入力時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmb02_Verifing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmb02.Verifing

        ' Byte数チェック
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Me.cmb02.Text) > 60 Then
            ' The combo's Text is checked rather than its selected value, so a typed venue not in
            ' the list is measured too; 60 bytes allows 30 full-width characters.
            Me.cmb02.SetError(Me.MessageProvider("E0019", New String() {"60"}))
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' メモ入力時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txt06_Verifing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txt06.Verifing

        ' Byte数チェック
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Me.txt06.Value) > 48 Then
            ' 48 bytes allows 24 full-width characters or 48 half-width ones.
            Me.txt06.SetError(Me.MessageProvider("E0019", New String() {"48"}))
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' 記録長入力時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmb03_Verifing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmb03.Verifing

        ' Byte数チェック
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Me.cmb03.Text) > 20 Then
            ' Official names are limited to 20 bytes, which is 10 full-width characters. The check
            ' uses Text, so it also covers names typed rather than picked; the same limit applies
            ' to cmb04 to cmb07, cmb21 and cmb22.
            Me.cmb03.SetError(Me.MessageProvider("E0019", New String() {"20"}))
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' 副記録長１入力時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmb04_Verifing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmb04.Verifing

        ' Byte数チェック
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Me.cmb04.Text) > 20 Then
            ' Same 20-byte limit on the combo's Text as cmb03.
            Me.cmb04.SetError(Me.MessageProvider("E0019", New String() {"20"}))
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' 副記録長２入力時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmb05_Verifing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmb05.Verifing

        ' Byte数チェック
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Me.cmb05.Text) > 20 Then
            ' Same 20-byte limit as cmb03.
            Me.cmb05.SetError(Me.MessageProvider("E0019", New String() {"20"}))
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' 副記録長３入力時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmb06_Verifing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmb06.Verifing

        ' Byte数チェック
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Me.cmb06.Text) > 20 Then
            ' Same 20-byte limit as cmb03.
            Me.cmb06.SetError(Me.MessageProvider("E0019", New String() {"20"}))
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' 副記録長４入力時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmb07_Verifing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmb07.Verifing

        ' Byte数チェック
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Me.cmb07.Text) > 20 Then
            ' Same 20-byte limit as cmb03.
            Me.cmb07.SetError(Me.MessageProvider("E0019", New String() {"20"}))
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' 連絡先区分１入力時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmb21_Verifing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmb21.Verifing

        ' Byte数チェック
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Me.cmb21.Text) > 20 Then
            ' Same 20-byte limit as the official combos.
            Me.cmb21.SetError(Me.MessageProvider("E0019", New String() {"20"}))
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' 連絡先区分２入力時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmb22_Verifing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmb22.Verifing

        ' Byte数チェック
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Me.cmb22.Text) > 20 Then
            ' Same 20-byte limit as cmb21.
            Me.cmb22.SetError(Me.MessageProvider("E0019", New String() {"20"}))
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' 緯度＆経度を入力
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txt07_Verifing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txt07.Verifing

        ' Byte数チェック
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(Me.txt07.Value) > 36 Then
            ' Only the length is checked, up to 36 bytes; the content's format is not validated
            ' here.
            Me.txt07.SetError(Me.MessageProvider("E0019", New String() {"36"}))
            e.Cancel = True
        End If

    End Sub

End Class
