' The officials list print (SBR005) driven through SBE003's 印刷(F1) button as the program joins it: the
' preview is handed the report with the rows the service read from the database.
Public Class ReportTests
    Implements IDisposable

    ''' <summary>
    ''' This is the path of a SQLite file unique to the test instance, deleted in Dispose after
    ''' pools are cleared.
    ''' </summary>
    Private ReadOnly _dataFile As String

    Public Sub New()
        _dataFile = Path.Combine(Path.GetTempPath(), "report_" & Guid.NewGuid().ToString("N") & ".mdb")
        Using cn As New SqliteConnection("Data Source=" & _dataFile & ";Version=3;")
            cn.Open()
            Using cmd As SqliteCommand = cn.CreateCommand()
                cmd.CommandText = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql"))
                cmd.ExecuteNonQuery()
            End Using
        End Using
        ' The override routes SBE003's service reads and writes to this file.
        FxConnectionFactory.DataFileOverride = _dataFile
        FxMessage.ShownMessages.Clear()
        FxMessage.TestAnswer = Function(m) DialogResult.OK
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        AbsReportPreview.ShowHook = Nothing
        FxMessage.TestAnswer = Nothing
        FxConnectionFactory.DataFileOverride = Nothing
        SqliteConnection.ClearAllPools()
        File.Delete(_dataFile)
    End Sub

    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        Return DirectCast(form.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Sub AddOfficial(form As Form, kind As Integer, name As String, kana As String)
        ' Kinds are 1-based, and the combo index is 0-based, so kind 1 selects index 0.
        Find(Of FxComboBox)(form, "cmb02").SelectedIndex = kind - 1
        Find(Of FxTextBox)(form, "txt01").Value = name
        Find(Of FxTextBox)(form, "txt02").Value = kana
        Find(Of FxButton)(form, "btnAdd").PerformClick()
    End Sub

    <Fact>
    Public Sub OfficialsListPrintHandsTheReportThePeopleInKanaOrderWithinEachKind()
        Dim reportName As String = Nothing
        Dim printOrder As String = Nothing
        Dim rows As String() = Nothing
        AbsReportPreview.ShowHook =
            Sub(p)
                reportName = p._cr.Name
                ' The formula field 印刷順 carries the order caption the report prints.
                printOrder = p._cr.FormulaFields("印刷順")
                rows = p.ShownTables().Single().Rows.Cast(Of DataRow).Select(Function(r) r("審判・記録員名").ToString() & "/" & r("区分").ToString()).ToArray()
            End Sub

        Using f As New SoftBallScore.SBE003()
            f.Show()
            Find(Of FxComboBox)(f, "cmb01").SelectedIndex = 0
            ' The officials are entered out of order, so the expected rows check the sort itself:
            ' kind 1 (審判員) comes first, and within it ｱｵｷ before ｽｽﾞｷ.
            AddOfficial(f, 2, "佐藤", "ｻﾄｳ")
            AddOfficial(f, 1, "鈴木", "ｽｽﾞｷ")
            AddOfficial(f, 1, "青木", "ｱｵｷ")
            Find(Of FxComboBox)(f, "cmbPrintHani").SelectedIndex = 0
            ' Index 1 selects kana order, which the asserted caption "(カナ名称順)" confirms.
            Find(Of FxComboBox)(f, "cmbPrint").SelectedIndex = 1
            Find(Of FxButton)(f, "btnPrint").PerformClick()
        End Using

        Assert.Equal("SBR005Report", reportName)
        Assert.Equal("(カナ名称順)", printOrder)
        Assert.Equal(New String() {"青木/審判員", "鈴木/審判員", "佐藤/記録員"}, rows)
    End Sub

    ' The team list print (SBR004) from SBE004's 印刷 button: the teams of the database, by team number.
    <Fact>
    Public Sub TeamListPrintHandsTheReportTheTeamsByNumber()
        Using cn As New SqliteConnection("Data Source=" & _dataFile & ";Version=3;")
            cn.Open()
            Using cmd As SqliteCommand = cn.CreateCommand()
                ' Team 2 is inserted before team 1, so the expected order checks sorting by
                ' number, not insertion order.
                cmd.CommandText = "INSERT INTO チーム (チーム番号, チーム名, 都道府県) VALUES (2, '白組', '大阪府'), (1, '赤組', '東京都')"
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Dim reportName As String = Nothing
        Dim rows As String() = Nothing
        AbsReportPreview.ShowHook =
            Sub(p)
                reportName = p._cr.Name
                rows = p.ShownTables().Single().Rows.Cast(Of DataRow).Select(Function(r) r("チーム番号").ToString() & "/" & r("チーム名").ToString()).ToArray()
            End Sub

        Using f As New SoftBallScore.SBE004()
            f.Show()
            ' DoEvents runs the messages queued while the form loads before the print is clicked.
            Application.DoEvents()
            Find(Of FxButton)(f, "btnPrint").PerformClick()
        End Using

        Assert.Equal("SBR004Report", reportName)
        Assert.Equal(New String() {"1/赤組", "2/白組"}, rows)
    End Sub

End Class
