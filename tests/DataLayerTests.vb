' The Jet rules the data layer keeps on SQLite, each seen through the program's own Dao that relies on
' it, on a fresh data file made from the shipped schema.
Public Class DataLayerTests
    Implements IDisposable

    Private ReadOnly _db As New TestDatabase()

    Public Sub Dispose() Implements IDisposable.Dispose
        _db.Dispose()
    End Sub

    ' TOP 1 ... ORDER BY 試合番号 DESC keeps every row tied with the newest game (Jet's TOP), in each
    ' UNION ALL branch, with 項目ID found as the column 項目ＩＤ and the result carrying 記録.
    <Fact>
    Public Sub FillByKbnTop1_KeepsRowsTiedAtTheNewestGame()
        _db.Execute("INSERT INTO Ｔ記録今回 (区分, 項目ＩＤ, 記録表示, 試合番号) VALUES " &
                    "(1, 100, 'a', 5), (1, 100, 'b', 5), (1, 100, 'c', 3), (2, 200, 'd', 4)")

        Dim dt As DataTable
        Using dao As New Dao_TKIROKU_KONKAI()
            dt = DirectCast(TestDatabase.CallFriend(dao, "FillByKbnTop1"), DataTable)
        End Using

        Dim records = dt.Select("項目ＩＤ = 100", "記録").Select(Function(r) r("記録").ToString()).ToArray()
        Assert.Equal(New String() {"a", "b"}, records)
        Assert.Single(dt.Select("項目ＩＤ = 200"))
        Assert.Equal(3, dt.Rows.Count)
    End Sub

    ' 防御率 = 自責点 / (回数 + ｎ/3) * 7: '/' divides as reals, IsNull(...)=Yes holds for Null (Jet's True
    ' is -1), and the double-quoted "　" is a text value.
    <Fact>
    Public Sub ExcelTransfer_Pitcher_ComputesEraAsJetDoes()
        _db.Execute("INSERT INTO 選手成績 (区分, チーム番号, 試合番号, 背番号, 打点, 補殺, 刺殺) VALUES " &
                    "(2, 1, 1, '1', 2, 5, 1), (2, 1, 2, '1', 2, 3, NULL), (2, 1, 3, '1', 1, 0, NULL)")

        Dim dt As DataTable
        Using dao As New Dao_Export()
            dt = DirectCast(TestDatabase.CallFriend(dao, "ExcelTransfer_Pitcher"), DataTable)
        End Using

        Assert.Equal(2.625, CDbl(dt.Rows(0)("防御率")), 6)
        Assert.Equal(14.0 / 3.0, CDbl(dt.Rows(1)("防御率")), 6)
        Assert.Equal("　", dt.Rows(2)("防御率").ToString())
    End Sub

    ' '&' joins with Null as empty text, '+' adds numbers, '/' gives the batting average as a real.
    <Fact>
    Public Sub ExcelTransfer_Batter_JoinsPositionsAndDividesAsJetDoes()
        _db.Execute("INSERT INTO 選手成績 (区分, チーム番号, 試合番号, 背番号, 位置１, 位置２, 位置３, 打数, 安打, 四球, 死球) VALUES " &
                    "(1, 1, 1, '1', '投', NULL, '一', 9, 3, 1, 2)")

        Dim dt As DataTable
        Using dao As New Dao_Export()
            dt = DirectCast(TestDatabase.CallFriend(dao, "ExcelTransfer_Batter"), DataTable)
        End Using

        Dim row As DataRow = dt.Rows(0)
        Assert.Equal("投一", row("位置"))
        Assert.Equal(6, CInt(row("出塁")))
        Assert.Equal(1.0 / 3.0, CDbl(row("打撃率")), 6)
    End Sub

    ' DELETE * FROM T打順表 (half-width T) removes the row of Ｔ打順表, the date text bound as DbType.Date
    ' matching the date stored by the program in its one form.
    <Fact>
    Public Sub DeleteBattingOrder_FindsTableByOtherWidthAndDateText()
        _db.Execute("INSERT INTO Ｔ打順表 (試合番号, 日付) VALUES (7, '2015-07-11 00:00:00'), (7, '2015-07-12 00:00:00')")

        Dim deleted As Integer
        Using dao As New Dao_TDAJYUNHYO()
            deleted = CInt(TestDatabase.CallFriend(dao, "Delete", 7, "2015/07/11"))
        End Using

        Assert.Equal(1, deleted)
        Assert.Equal(New DateTime(2015, 7, 12), _db.Scalar("SELECT 日付 FROM Ｔ打順表"))
    End Sub

    ' 試合日 written as text "2015/07/11" and later matched with a DateTime value: Jet keeps one Date value,
    ' so the flag update finds the row.
    <Fact>
    Public Sub UpdateTotalRecordOutputFlg_MatchesDateWrittenAsText()
        Dim rows As New DataTable()
        Using probe As New Dao_DBModify()
            rows = DirectCast(TestDatabase.CallFriend(probe, "Check_Column_Senshu_SEISEKI"), DataTable)
        End Using
        Dim source As New DataTable()
        For Each col As DataColumn In rows.Columns
            source.Columns.Add(col.ColumnName, GetType(String))
        Next
        Dim dr As DataRow = source.NewRow()
        dr("試合番号") = "1"
        dr("チーム番号") = "2"
        dr("区分") = "1"
        dr("背番号") = "10"
        dr("試合日") = "2015/07/11"
        source.Rows.Add(dr)
        Using dao As New Dao_SENSHU_SEISEKI()
            TestDatabase.CallFriend(dao, "Insert", dr)
        End Using

        Dim keys As New DataTable()
        keys.Columns.Add("試合番号", GetType(Integer))
        keys.Columns.Add("試合日", GetType(DateTime))
        keys.Columns.Add("チーム番号", GetType(Integer))
        keys.Columns.Add("区分", GetType(Integer))
        keys.Columns.Add("背番号", GetType(String))
        keys.Rows.Add(1, New DateTime(2015, 7, 11), 2, 1, "10")
        Dim updated As Integer
        Using dao As New Dao_SENSHU_SEISEKI()
            updated = CInt(TestDatabase.CallFriend(dao, "UpdateTotalRecordOutputFlg", keys))
        End Using

        Assert.Equal(1, updated)
        Assert.Equal("1", _db.Scalar("SELECT 通算成績取込み済 FROM 選手成績"))
    End Sub

    ' A Dao made with a transaction writes inside it: Rollback undoes the write; Rollback with no
    ' Begin does nothing.
    <Fact>
    Public Sub Transaction_RollbackUndoesTheDaosWrites()
        _db.Execute("INSERT INTO 会場 (会場番号, 会場名) VALUES (1, '球場')")
        Dim tran As New FxTransaction()
        tran.Rollback()
        tran.BeginTransaction()
        Using dao As New Dao_KAIJYO(tran)
            TestDatabase.CallFriend(dao, "DeleteAll")
        End Using
        tran.Rollback()
        Assert.Equal(1L, _db.Scalar("SELECT COUNT(*) FROM 会場"))
    End Sub

    ' UPDATE a INNER JOIN b ON ... SET a.x = b.y (no Dao issues one yet) updates the joined rows only.
    <Fact>
    Public Sub UpdateWithInnerJoin_SetsFromTheJoinedTable()
        _db.Execute("INSERT INTO チーム (チーム番号, チーム名) VALUES (1, '赤'), (2, '青');" &
                    "INSERT INTO 選手 (チーム番号, 背番号) VALUES (1, '1'), (2, '2'), (3, '3')")
        Using dao As New SqlDao()
            Assert.Equal(2, dao.Update("UPDATE 選手 INNER JOIN チーム ON 選手.チーム番号 = チーム.チーム番号 SET 選手.仮名 = チーム.チーム名 WHERE チーム.チーム番号 > 0"))
        End Using
        Assert.Equal("赤,青,", _db.Scalar("SELECT group_concat(ifnull(仮名, ''), ',') FROM (SELECT 仮名 FROM 選手 ORDER BY 背番号)"))
    End Sub

    ' Login's upgrade steps (column checks and additions, table creation, ALTER COLUMN, backfills,
    ' Table_Verify) run on the shipped schema at every start without an error and leave it as it was.
    <Fact>
    Public Sub LoginUpgradeSteps_RunCleanlyOnEveryStart()
        Dim before As Object = _db.Scalar("SELECT group_concat(sql, ';') FROM sqlite_master")
        Dim steps As String() = {"Check_Sokuho_Column_Add", "Check_TKiroku_Column_Add", "Check_Senshu_Column_Add",
            "Check_Senshu_SEISEKI_Column_Add", "Check_Tn_Column_Add", "Check_Team_Column_Add", "Check_kaijo_Column_Add",
            "Check_sinpan_Column_Add", "create_Sensyu_Seiseki_Rireki", "create_real_table", "Modify_Table_Taikaimei",
            "Modify_Table_KaijyoMei", "Table_Verify", "Modify_Sensyu_Seiseki_Rireki"}
        NC.Fx.Utilities.Message.FxMessage.ShownMessages.Clear()
        Using login As New Login()
            For run As Integer = 1 To 2
                For Each name As String In steps
                    TestDatabase.CallFriend(login, name)
                Next
            Next
        End Using
        Assert.Empty(NC.Fx.Utilities.Message.FxMessage.ShownMessages)
        Assert.Equal(before, _db.Scalar("SELECT group_concat(sql, ';') FROM sqlite_master"))
        Assert.Equal(125L, _db.Scalar("SELECT COUNT(*) FROM リアルタイム成績種別"))
    End Sub

    ' 記録６号 (SBR014) merges its query into the typed dsListWork.dtSBR014: 区分/チーム番号 (Jet Integer
    ' columns) and CINT(SUM(...)) come as Int16, SUM(...) as Double, with rows and without alike.
    <Fact>
    Public Sub Kiroku6gouMergesIntoTheReportsTypedTable_EmptyOrNot()
        For Each rows As Boolean In {False, True}
            If rows Then
                _db.Execute("INSERT INTO チーム (チーム番号, チーム名) VALUES (1, '赤');" &
                            "INSERT INTO 選手成績 (区分, チーム番号, 試合番号, 背番号, 打席数, 打数, 安打) VALUES (1, 1, 1, '7', 4, 3, 2), (1, 1, 2, '7', 4, 4, 1)")
            End If
            Dim dt As DataTable
            Using dao As New Dao_report()
                dt = DirectCast(TestDatabase.CallFriend(dao, "GetKiroku6gou_2", 0), DataTable)
            End Using
            Dim ds As New SoftBallScore.dsListWork()
            ds.dtSBR014.Merge(dt)
            Assert.Equal(If(rows, 1, 0), ds.dtSBR014.Rows.Count)
            If rows Then Assert.Equal(8S, ds.dtSBR014.Rows(0)("打席数計"))
            Assert.Equal(GetType(Short), dt.Columns("打席数計").DataType)
            Assert.Equal(GetType(Double), dt.Columns("試合数計").DataType)
        Next
    End Sub

    ' 新記録の抽出 (SBR017) merges the results of many queries into one table: 項目ＩＤ written as a number
    ' (100), directly or through a sub-query without a name, is a Long in both, and an empty result is
    ' typed like a full one.
    <Fact>
    Public Sub NewRecordResultsMergeWhetherEmptyOrNot()
        _db.Execute("INSERT INTO チーム (チーム番号, チーム名) VALUES (1, '赤'), (2, '青');" &
                    "INSERT INTO 試合情報 (試合番号, 先攻チーム番号, 後攻チーム番号, 試合時間, 先７, 第　回戦) VALUES (1, 1, 2, '1899-12-30 01:30:00', '1', '１回戦')")
        Dim result As DataTable
        Using dao As New Dao_NewRecord()
            result = DirectCast(TestDatabase.CallFriend(dao, "Record_This_Time_2Team_Saitan_Shiai_Jikan"), DataTable)
            result.Merge(DirectCast(TestDatabase.CallFriend(dao, "Record_This_Time_2Team_Saita_Anda"), DataTable))
        End Using
        Assert.Equal(1, result.Rows.Count)
        Assert.Equal(GetType(Integer), result.Columns("項目ＩＤ").DataType)
        Assert.Equal(100, result.Rows(0)("項目ＩＤ"))
        Assert.Equal("1:30", result.Rows(0)("記録"))
    End Sub

    ' ORDER BY 区分 names both the alias of the kind's label and the table's column: Jet sorts by the
    ' column (審判員 1, 記録員 2, 放送員 3), not by the label's text.
    <Fact>
    Public Sub OfficialsAreOrderedByTheKindsCodeNotItsLabel()
        _db.Execute("INSERT INTO 審判記録員 (区分, 審判・記録員名, 表示順) VALUES (3, '高橋', 1), (2, '佐藤', 1), (1, '鈴木', 1)")

        Dim dt As DataTable
        Using dao As New Dao_SHINPAN_KIROKUIN()
            dt = dao.FillByKbnCd("0")
        End Using

        Assert.Equal({"鈴木", "佐藤", "高橋"}, dt.Rows.Cast(Of DataRow)().Select(Function(r) r("審判・記録員名").ToString()).ToArray())
        Assert.Equal({"審判員", "記録員", "放送員"}, dt.Rows.Cast(Of DataRow)().Select(Function(r) r("区分").ToString()).ToArray())
    End Sub

    ' SBE001's save: the game info is written in the form's transaction, then Update_Sokuho writes
    ' through a Dao made without one while that transaction is still open; both are kept.
    <Fact>
    Public Sub DaoWithoutTransactionWritesWhileTheFormsTransactionIsOpen()
        _db.Execute("INSERT INTO 試合情報 (試合番号, 試合タイブレーカー) VALUES (1, 8);" &
                    "INSERT INTO 速報 (チーム番号, 先勝数) VALUES (1, 3)")

        Dim tran As New FxTransaction()
        tran.BeginTransaction()
        Using service As New SBE001Service()
            service.updateGameInfo(7, tran)
            service.Update_Sokuho()
        End Using
        tran.Commit()

        Assert.Equal(7L, _db.Scalar("SELECT 試合タイブレーカー FROM 試合情報"))
        Assert.Equal(0L, _db.Scalar("SELECT 先勝数 FROM 速報"))
    End Sub

    ' Jet converts what it stores: 試合日 written as the text literal "2024/05/01" (選手成績's Insert for a
    ' game) is a date a DateTime key finds, and SBR017's sums (Double) land in the text columns 記録１/記録２
    ' in the general number form ("2", not "2.0").
    <Fact>
    Public Sub ValuesAreStoredInTheColumnsType()
        Dim lines As New DataTable()
        lines.Columns.Add("背番号", GetType(String))
        lines.Rows.Add("10")
        Dim keys As New DataTable()
        keys.Columns.Add("試合番号", GetType(Integer))
        keys.Columns.Add("試合日", GetType(DateTime))
        keys.Columns.Add("チーム番号", GetType(Integer))
        keys.Columns.Add("区分", GetType(Integer))
        keys.Columns.Add("背番号", GetType(String))
        keys.Rows.Add(1, New DateTime(2024, 5, 1), 2, 2, "10")
        Dim sums As New DataTable()
        sums.Columns.Add("チーム名", GetType(String))
        sums.Columns.Add("記録１", GetType(Double))
        sums.Columns.Add("記録２", GetType(Double))
        sums.Rows.Add("赤", 2.0, 2.5)

        Using dao As New Dao_SENSHU_SEISEKI()
            dao.Insert(1, 2, 2, "2024/05/01", "大会", lines)
            Assert.Equal(1, dao.UpdateTotalRecordOutputFlg(keys))
        End Using
        Using dao As New Dao_TKIROKU_KONKAI()
            dao.Insert(sums)
        End Using

        Assert.Equal("2|2.5", _db.Scalar("SELECT 記録１ || '|' || 記録２ FROM Ｔ記録今回"))
    End Sub

    Private Class SqlDao
        Inherits FxDao
        Public Function Update(sql As String) As Integer
            Return DoUpdate(sql)
        End Function
    End Class

End Class
