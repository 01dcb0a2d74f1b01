''' <summary>
''' Edit form for a single record: on load it fetches a one-row table from _Service, fills two text
''' boxes, a title combo with a fixed list, a reporter combo and two more text boxes. If nothing
''' comes back it shows E0065 and closes. Saving validates the two required text boxes, re-fetches
''' the row, overwrites six columns from the controls and updates through the shared Transaction.
''' After a commit it rebuilds the reporter combo so the saved name stays selected.
''' </summary>
Public Class SBE007

    Private Transaction As New NC.Fx.Data.FxTransaction
    Private _Service As New SBE007Service

#Region "Form Events"

    Public Sub New()
        InitializeComponent()

    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)
        Me._helpPos = "記録2号編集.htm"

        Me.Text = "記録2号編集"
        '必須項目の背景色設定
        txt01.BackColor = Color.FromName(NCCommonLib.AppSettings.Instance.RequiredFieldBackColor)
        txt02.BackColor = Color.FromName(NCCommonLib.AppSettings.Instance.RequiredFieldBackColor)


        ' tmp_dt is passed ByRef so InitialCheck can replace it with the service result, and
        ' setKiroku2Gou runs only when at least one row came back.
        Dim tmp_dt As New DataTable
        If InitialCheck(tmp_dt) Then
            setKiroku2Gou(tmp_dt)

        End If
    End Sub

#End Region

#Region "Private Method"
    ''' <summary>
    ''' A null or empty result shows E0065, closes the form and returns False so OnLoad skips
    ''' filling controls; later code reads only row 0.
    ''' </summary>
    Private Function InitialCheck(ByRef dt As DataTable) As Boolean

        ''年月日があるか
        dt = _Service.GetTaikaimei()
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            Me.MessageProvider("E0065").Show()
            Me.Close()
            Return False
        End If

        txt01.Focus()

        Return True


    End Function

    ''' <summary>
    ''' Copies row 0 of dt into the controls; both combos are given their own DataTables rather than
    ''' being bound to dt.
    ''' </summary>
    Private Sub setKiroku2Gou(ByVal dt As DataTable)

        Dim tmp_dt1 As New DataTable

        txt01.Text = dt.Rows(0).Item("年月日").ToString
        txt02.Text = dt.Rows(0).Item("委員会名").ToString

        setkatagaki(tmp_dt1)

        With cmb01
            .DisplayMember = "肩書"
            .ValueMember = "肩書"
            .DataSource = tmp_dt1
            .SelectedIndex = 0
        End With

        ' Selects the stored title by text, e.g. 記録主任 stops at i = 2; an empty or unlisted title
        ' leaves index 0 (記録長) selected.
        For i As Integer = 0 To tmp_dt1.Rows.Count - 1
            If tmp_dt1.Rows(i).Item("肩書").ToString = dt.Rows(0).Item("肩書").ToString Then
                cmb01.SelectedIndex = i
                Exit For
            End If
        Next


        ' The stored reporter is seeded as the first row so that a name absent from the service
        ' list still appears in the combo.
        Dim tmp_dt3 As New DataTable
        '報告者（CMB）にセット
        tmp_dt3.Columns.Add("報告者", GetType(String))
        Dim r As DataRow
        r = tmp_dt3.NewRow
        r.Item("報告者") = dt.Rows(0).Item("報告者").ToString
        tmp_dt3.Rows.Add(r)

        Dim h_dt As DataTable
        h_dt = _Service.GetHoukokusya
        Dim selectedIndex As Integer = 0
        Dim ch_fg As String = String.Empty
        ' ch_fg ends as "E" only when no service row matches the stored name; a match clears it,
        ' records its index and stops the loop.
        If Not h_dt Is Nothing AndAlso h_dt.Rows.Count <> 0 Then
            '  INDEX作成
            For i As Integer = 0 To h_dt.Rows.Count - 1
                If h_dt.Rows(i).Item("報告者").ToString <> tmp_dt3.Rows(0).Item("報告者").ToString Then
                    ch_fg = "E"
                Else
                    ch_fg = String.Empty
                    selectedIndex = i
                    Exit For
                End If
            Next

            ' With no match the service rows are appended after the stored name, e.g. stored A
            ' with list B, C gives A, B, C with A selected; with a match the seed is dropped, e.g.
            ' stored C gives B, C with index 1.
            If ch_fg <> String.Empty Then
                tmp_dt3.Merge(h_dt)
                selectedIndex = 0
            Else
                tmp_dt3.Clear()
                tmp_dt3.Merge(h_dt)
            End If

            With cmb02
                .DisplayMember = "報告者"
                .ValueMember = "報告者"
                .DataSource = tmp_dt3
                .SelectedIndex = selectedIndex
            End With
        Else
            With cmb02
                .DisplayMember = "報告者"
                .ValueMember = "報告者"
                .DataSource = tmp_dt3
                .SelectedIndex = 0
            End With
        End If

        txt04.Text = dt.Rows(0).Item("感想").ToString
        txt05.Text = dt.Rows(0).Item("印象").ToString


    End Sub

    ''' <summary>
    ''' Fills the caller's table with one column, 肩書, and four fixed titles in display order;
    ''' setKiroku2Gou relies on that column name and order.
    ''' </summary>
    Private Sub setkatagaki(ByRef dt As DataTable)


        dt.Columns.Add("肩書", GetType(String))
        Dim r As DataRow
        r = dt.NewRow
        r.Item("肩書") = "記録長"
        dt.Rows.Add(r)
        r = dt.NewRow
        r.Item("肩書") = "副記録長"
        dt.Rows.Add(r)
        r = dt.NewRow
        r.Item("肩書") = "記録主任"
        dt.Rows.Add(r)
        r = dt.NewRow
        r.Item("肩書") = "記録"
        dt.Rows.Add(r)

    End Sub
    ''' <summary>
    ''' Same list building as in setKiroku2Gou, but seeded from cmb02.Value so the current choice is
    ''' kept after a save even if the service list lacks it.
    ''' </summary>
    Private Sub set_houkokusya_cmb()

        Dim tmp_dt3 As New DataTable

        '報告者（CMB）にセット
        tmp_dt3.Columns.Add("報告者", GetType(String))
        Dim r As DataRow
        r = tmp_dt3.NewRow
        r.Item("報告者") = cmb02.Value
        tmp_dt3.Rows.Add(r)

        Dim h_dt As DataTable
        h_dt = _Service.GetHoukokusya
        Dim selectedIndex As Integer = 0
        Dim ch_fg As String = String.Empty
        If Not h_dt Is Nothing AndAlso h_dt.Rows.Count <> 0 Then
            '  INDEX作成
            For i As Integer = 0 To h_dt.Rows.Count - 1
                If h_dt.Rows(i).Item("報告者").ToString <> tmp_dt3.Rows(0).Item("報告者").ToString Then
                    ch_fg = "E"
                Else
                    ch_fg = String.Empty
                    selectedIndex = i
                    Exit For
                End If
            Next

            If ch_fg <> String.Empty Then
                tmp_dt3.Merge(h_dt)
                selectedIndex = 0
            Else
                tmp_dt3.Clear()
                tmp_dt3.Merge(h_dt)
            End If

            With cmb02
                .DisplayMember = "報告者"
                .ValueMember = "報告者"
                .DataSource = tmp_dt3
                .SelectedIndex = selectedIndex
            End With
        Else
            With cmb02
                .DisplayMember = "報告者"
                .ValueMember = "報告者"
                .DataSource = tmp_dt3
                .SelectedIndex = 0
            End With
        End If

        txt01.Focus()

    End Sub


#End Region

#Region "Events"

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click


    End Sub

    ''' <summary>
    ''' Text rather than SelectedValue is written for both combos, so whatever is shown or typed is
    ''' saved.
    ''' </summary>
    Private Sub btnModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModify.Click

        If Not bodycheck() Then
            Exit Sub
        End If

        Dim dt As DataTable
        ''年月日があるか
        dt = _Service.GetTaikaimei()

        ' Writes into row 0 of a freshly fetched table, the same row the form was loaded from.
        dt.Rows(0).Item("年月日") = txt01.Text
        dt.Rows(0).Item("委員会名") = txt02.Text
        dt.Rows(0).Item("肩書") = cmb01.Text
        dt.Rows(0).Item("報告者") = cmb02.Text
        dt.Rows(0).Item("感想") = txt04.Text
        dt.Rows(0).Item("印象") = txt05.Text

        If Not Me.Transaction Is Nothing Then Me.Transaction.BeginTransaction()

        Try
            Using service As New SBE007Service

                service.Update(dt, Transaction)
            End Using

            ' The commit, the I0001 message and the reporter rebuild happen only when Update
            ' returns without throwing; any exception shows E9011 with its message and rolls back.
            Me.Transaction.Commit()
            Me.MessageProvider("I0001").Show()
            set_houkokusya_cmb()

            Exit Sub

        Catch ex As Exception
            Me.MessageProvider("E9011", ex.Message).Show()
            If Not Me.Transaction Is Nothing Then Me.Transaction.Rollback()
        End Try

    End Sub

    ''' <summary>
    ''' Checks txt01 before txt02; the first empty one gets the E0035 message, an error mark and
    ''' focus, and checking stops there, while each field that passes has its mark cleared.
    ''' </summary>
    Private Function bodycheck() As Boolean

        If txt01.Text = String.Empty Then
            Me.MessageProvider("E0035").Show()
            txt01.SetError(Me.MessageProvider("E0035"))
            txt01.Focus()
            Return False
        Else
            txt01.ClearError()
        End If

        If txt02.Text = String.Empty Then
            Me.MessageProvider("E0035").Show()
            txt02.SetError(Me.MessageProvider("E0035"))
            txt02.Focus()
            Return False
        Else
            txt02.ClearError()
        End If

        Return True

    End Function

    ''' <summary>
    ''' Closes through the shared menu handler, passing the form's type as sender.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ToolStripMenuItem_Click(Me.GetType, e)
    End Sub

#End Region

    ''' <summary>
    ''' Hands key presses to the common helper, with btnClose as its only button argument.
    ''' </summary>
    Private Sub SBE007_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        NCCommonLib.NCCommon.functionKey_ButtonClick(e, , , , , , , , , , , , btnClose)
    End Sub
End Class
