''' <summary>
''' The Excel import/export screens driven from their entry screens: a book is exported, edited
''' (one name changed, one row added) and imported back.
''' </summary>
Public Class ExcelTests
    Implements IDisposable

    Private ReadOnly _db As New TestDatabase()
    Private ReadOnly _folder As String = Path.Combine(Path.GetTempPath(), "excel_" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(_folder)
        FxMessage.ShownMessages.Clear()
        FxMessage.TestAnswer = Function(m) DialogResult.OK
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FxMessage.TestAnswer = Nothing
        SqliteConnection.ClearAllPools()
        _db.Dispose()
        Directory.Delete(_folder, True)
    End Sub

    Private Shared Function Find(Of T As Control)(form As Control, name As String) As T
        Return DirectCast(form.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Function Ids() As String()
        Return FxMessage.ShownMessages.Select(Function(m) DirectCast(m, FxMessage).Id).ToArray()
    End Function

    ''' <summary>Clicks the button; when a modal form of type TDialog opens, act runs on it and the form is closed.</summary>
    Private Shared Sub ClickWithDialog(Of TDialog As Form)(button As Button, act As Action(Of TDialog))
        ClickWithDialog(button, Function(f) TypeOf f Is TDialog, Sub(f) act(DirectCast(f, TDialog)))
    End Sub

    Private Shared Sub ClickWithDialog(button As Button, isDialog As Func(Of Form, Boolean), act As Action(Of Form))
        Dim seen As Boolean = False
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms
                    If f.Visible AndAlso isDialog(f) AndAlso Not seen Then
                        seen = True
                        timer.Stop()
                        Try
                            act(f)
                        Finally
                            If f.Visible Then f.Close()
                        End Try
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        button.PerformClick()
        timer.Stop()
        timer.Dispose()
        Assert.True(seen, "the dialog was not shown")
    End Sub

    ''' <summary>All controls of a form, nested ones included.</summary>
    Private Shared Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>Exports through the screen's Excel dialog: the folder and the file name box are filled, then 出力.</summary>
    Private Function Export(Of TDialog As Form)(button As Button, fileName As String) As String
        ClickWithDialog(Of TDialog)(button,
            Sub(d)
                Find(Of Control)(d, "lbl01").Text = _folder
                Find(Of Control)(d, "txt01").Text = fileName
                Find(Of Button)(d, "cmd02").PerformClick()
            End Sub)
        Return Path.Combine(_folder, fileName)
    End Function

    ''' <summary>Imports the book through the screen's Excel dialog: the file is filled in, then 読込.</summary>
    Private Shared Sub Import(Of TDialog As Form)(button As Button, file As String)
        ClickWithDialog(Of TDialog)(button,
            Sub(d)
                Find(Of Control)(d, "lbl01").Text = file
                Find(Of Button)(d, "cmd03").PerformClick()
            End Sub)
    End Sub

    ''' <summary>Edits the book: row 2 gets a new name in nameColumn; a copy of the last row is added with the given cells.</summary>
    Private Shared Sub EditBook(file As String, sheet As String, nameColumn As String, newName As String, added As Dictionary(Of String, Object))
        Using book As New XLWorkbook(file)
            Dim ws As IXLWorksheet = book.Worksheet(sheet)
            Dim lastCol As Integer = ws.Row(1).LastCellUsed().Address.ColumnNumber
            Dim col As Func(Of String, Integer) = Function(title) ws.Row(1).Cells(1, lastCol).First(Function(c) c.GetText() = title).Address.ColumnNumber
            ws.Cell(2, col(nameColumn)).Value = newName
            Dim last As Integer = ws.LastRowUsed().RowNumber()
            For c As Integer = 1 To lastCol
                ws.Cell(last + 1, c).Value = ws.Cell(last, c).Value
            Next
            For Each pair As KeyValuePair(Of String, Object) In added
                ws.Cell(last + 1, col(pair.Key)).Value = XLCellValue.FromObject(pair.Value)
            Next
            book.Save()
        End Using
    End Sub

    Private Shared Function GridColumn(spd As FxSpread, column As Integer) As String
        Dim values As New List(Of String)
        For r As Integer = 1 To spd.RecordCount
            values.Add(Convert.ToString(spd.Cells(r, column).Value))
        Next
        Return String.Join(",", values)
    End Function

    <Fact>
    Public Sub VenuesRoundTripThroughSBE002()
        _db.Execute("INSERT INTO 会場(会場名, 表示順, 会場名英語表記) VALUES ('第一球場', 1, 'Field One'), ('第二球場', 2, 'Field Two')")
        Using form As New SBE002()
            form.Show()
            Dim file As String = Export(Of Excel_Import_Export_KAIJO)(form.btnCSVOutput, "会場.xlsx")
            EditBook(file, "会場", "会場名", "改名球場", New Dictionary(Of String, Object) From {{"会場番号", 9}, {"会場名", "新球場"}, {"表示順", 3}})
            Import(Of Excel_Import_Export_KAIJO)(form.btnCSVInput, file)
            Assert.Equal({"Q2001", "I1003", "Q2002", "I1004"}, Ids())
            Assert.Equal("改名球場,第二球場,新球場", _db.Scalar("SELECT group_concat(会場名) FROM (SELECT 会場名 FROM 会場 ORDER BY 表示順)"))
            Assert.Equal("改名球場,第二球場,新球場", GridColumn(Find(Of FxSpread)(form, "spd01"), 1))
        End Using
    End Sub

    ' Umpires (審判記録員, SBE003) and prefectures (Ｔ都道府県, SBE008) share Excel_Import_Export; a 区分 other than
    ' 1, 2 or 3 is refused and the table is left as it was.
    <Fact>
    Public Sub UmpiresAndPrefecturesRoundTripThroughExcelImportExport()
        _db.Execute("INSERT INTO 審判記録員(区分, [審判・記録員名], 仮名, 表示順, 審判記録員英語表記) VALUES (1, '山田', 'ヤマダ', 1, 'Yamada'), (2, '佐藤', NULL, 2, 'Sato');" &
                    "INSERT INTO Ｔ都道府県(都道府県, 表示順, 書換禁止) VALUES ('東京都', 1, 0), ('大阪府', 2, 0)")
        Using form As New SBE003()
            form.Show()
            Dim file As String = Export(Of Excel_Import_Export)(form.btnCSVOutput, "審判記録員.xlsx")
            EditBook(file, "審判記録員", "審判・記録員名", "山田改", New Dictionary(Of String, Object) From {{"審判・記録員名", "鈴木"}, {"表示順", 7}})
            Import(Of Excel_Import_Export)(form.btnCSVInput, file)
            Dim umpires As String = "SELECT group_concat(区分 || ':' || [審判・記録員名] || ':' || ifnull(仮名, ''), ',') FROM (SELECT * FROM 審判記録員 ORDER BY 表示順)"
            Assert.Equal("1:山田改:ヤマダ,2:佐藤:,2:鈴木:", _db.Scalar(umpires))

            FxMessage.ShownMessages.Clear()
            EditBook(file, "審判記録員", "区分", "4", New Dictionary(Of String, Object))
            Import(Of Excel_Import_Export)(form.btnCSVInput, file)
            Assert.Equal({"Q2002", "E9101", "E9036"}, Ids())
            Assert.Equal("1:山田改:ヤマダ,2:佐藤:,2:鈴木:", _db.Scalar(umpires))
        End Using
        Using form As New SBE008()
            form.Show()
            Dim file As String = Export(Of Excel_Import_Export)(form.btnCSVOutput, "Ｔ都道府県.xlsx")
            EditBook(file, "Ｔ都道府県", "都道府県", "東 京 都", New Dictionary(Of String, Object) From {{"都道府県", "北海道"}, {"表示順", 3}})
            Import(Of Excel_Import_Export)(form.btnCSVInput, file)
            Assert.Equal("東京都,大阪府,北海道", _db.Scalar("SELECT group_concat(都道府県) FROM (SELECT 都道府県 FROM Ｔ都道府県 ORDER BY 表示順)"))
        End Using
    End Sub

    <Fact>
    Public Sub RoundsRoundTripThroughSBE009()
        _db.Execute("INSERT INTO Ｔｎ回戦(ｎ回戦, 表示順, 区分, 英語表記) VALUES ('１回戦', 1, '0', 'Round 1'), ('２回戦', 2, '0', 'Round 2')")
        Using form As New SBE009()
            form.Show()
            Find(Of ComboBox)(form, "cmb01").SelectedIndex = 0
            Dim file As String = Export(Of Excel_Import_Export_nkaisen)(form.btnCSVOutput, "Ｔｎ回戦.xlsx")
            EditBook(file, "Ｔｎ回戦", "ｎ回戦", "第１回戦", New Dictionary(Of String, Object) From {{"ｎ回戦", "決勝"}, {"表示順", 3}})
            Import(Of Excel_Import_Export_nkaisen)(form.btnCSVInput, file)
            Assert.Equal("第１回戦,２回戦,決勝,順位決定戦", _db.Scalar("SELECT group_concat(ｎ回戦) FROM (SELECT ｎ回戦 FROM Ｔｎ回戦 WHERE 区分 = '0' ORDER BY 表示順)"))
        End Using
    End Sub

    ' Players (SBE005): the team's players are replaced; a sheet holding another team's player is refused (E0107).
    <Fact>
    Public Sub PlayersRoundTripThroughSBE005()
        _db.Execute("INSERT INTO チーム(チーム番号, チーム名) VALUES (5, 'Ａチーム');" &
                    "INSERT INTO 選手(チーム番号, 背番号, 選手名, 仮名, 通算成績番号) VALUES (5, '10', '山田', 'ヤマダ', '101'), (5, '11', '田中', NULL, '102')")
        Using form As New SBE005("5", "Ａチーム")
            form.Show()
            Dim file As String = Export(Of Excel_Import_Export_player)(form.btnCSVOutput, "Ａチーム選手.xlsx")
            EditBook(file, "選手", "選手名", "山田改", New Dictionary(Of String, Object) From {{"選手名", "鈴木"}, {"背番号", 12}, {"通算成績番号", "103"}})
            Import(Of Excel_Import_Export_player)(form.btnCSVInput, file)
            Assert.Equal("10:山田改,11:田中,12:鈴木", _db.Scalar("SELECT group_concat(背番号 || ':' || 選手名) FROM (SELECT * FROM 選手 WHERE チーム番号 = 5 ORDER BY 背番号)"))

            FxMessage.ShownMessages.Clear()
            EditBook(file, "選手", "チーム番号", "6", New Dictionary(Of String, Object) From {{"背番号", 13}})
            Import(Of Excel_Import_Export_player)(form.btnCSVInput, file)
            Assert.Equal({"Q2002", "E0107", "E9036"}, Ids())
            Assert.Equal(3L, _db.Scalar("SELECT COUNT(*) FROM 選手"))
        End Using
    End Sub

    ' New records (SBR018): 新記録Excel出力 saves the book through the save dialog, 新記録Excel読込 reads it back
    ' (Excel_Import_Export_KIROKU) into the three grids, and 登録 stores them.
    <Fact>
    Public Sub NewRecordsRoundTripThroughSBR018()
        _db.Execute("INSERT INTO Ｔ記録新 (区分, 項目ＩＤ, 項目, 記録表示, 試合番号, 年度, チーム名１, チーム名２, 先合計, 後合計) VALUES " &
                    "(1, 103, '最多得点', '12', 3, '2023', '赤組', '白組', 12, '3'), (3, 310, '最多安打', '5', 7, '2023', '青組', '黄組', 4, '2')")
        Dim file As String = Path.Combine(_folder, "新記録.xlsx")
        Using form As New SBR018()
            form.Show()
            ClickWithDialog(form.btnxls, Function(f) TypeOf f IsNot SBR018,
                Sub(d)
                    Dim controls As List(Of Control) = AllControls(d).ToList()
                    controls.OfType(Of ComboBox)().First(Function(c) c.Text.StartsWith("【新記録_")).Text = file
                    controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Save").PerformClick()
                End Sub)
            EditBook(file, "Ｔ記録新", "先攻チーム", "赤組改", New Dictionary(Of String, Object) From {{"項目ＩＤ", 311}, {"項目名", "最多二塁打"}, {"記録表示", "2"}})
            Import(Of Excel_Import_Export_KIROKU)(form.btnxlsIN, file)
            form.btnAdd.PerformClick()
            Assert.Equal({"Q0009", "Q2004", "Q0002", "I0001"}, Ids())
        End Using
        Assert.Equal("103:最多得点:赤組改,310:最多安打:青組,311:最多二塁打:青組", _db.Scalar("SELECT group_concat(項目ＩＤ || ':' || 項目 || ':' || チーム名１) FROM (SELECT * FROM Ｔ記録新 ORDER BY 項目ＩＤ)"))
    End Sub

    ' The team screen (SBE004) exports the teams; its import, one row a player, takes a team number repeated with
    ' the same name as one team, then removes columns named "" and cannot run as written.
    <Fact>
    Public Sub TeamsExportThroughSBE004()
        _db.Execute("INSERT INTO チーム(チーム番号, チーム名, 都道府県) VALUES (1, '赤組', '東京都'), (2, '白組', '大阪府')")
        Using form As New SBE004()
            form.Show()
            Dim file As String = Export(Of Excel_Import_Export_team_player)(form.btnCSVOutput, "チーム.xlsx")
            Assert.Equal({"Q2001", "I1003"}, Ids())
            Using book As New XLWorkbook(file)
                Dim ws As IXLWorksheet = book.Worksheet("チーム")
                Assert.Equal({"赤組", "白組"}, ws.Column(ws.Row(1).CellsUsed().First(Function(c) c.GetText() = "チーム名").Address.ColumnNumber).CellsUsed().Skip(1).Select(Function(c) c.GetText()).ToArray())
            End Using

            EditBook(file, "チーム", "チーム名", "赤組", New Dictionary(Of String, Object) From {{"チーム番号", 1}, {"チーム名", "赤組"}})
            FxMessage.ShownMessages.Clear()
            Import(Of Excel_Import_Export_team_player)(form.btnCSVInput, file)
            Assert.Equal("Q2002", Ids().First())
            Assert.DoesNotContain("E9101", Ids())
        End Using
    End Sub
End Class
