' Writes batting-order data back to two tables through parameterized UPDATE statements run by the
' inherited DoUpdate. UpdateOneplayer changes the three fields of one player slot in Ｔ打順表. It
' builds both the column names and the DataRow lookups from the row's KBN and INDEX values.
' UpdateSubS overwrites all thirty ID, 打方 and 通算成績番号 slots of Ｔ打順表_SUB in one statement, taking
' slots １ to １０ from one table's rows and １１ to ３０ from another's. Both methods pick target rows
' only by the pair 試合番号 and 日付, and return DoUpdate's integer result unchanged.
Option Strict On
Option Explicit On

Imports NC.Fx.Data
Imports System.Text

Partial Public Class Dao_TDAJYUNHYO
    Inherits FxDao

    'ADD START 20110107
    ''' <summary>
    ''' 更新処理(編集用)
    ''' </summary>
    Friend Function UpdateOneplayer(ByVal dr As DataRow) As Integer

        ' Every value passes through NullHenkan after ToString before it is bound. Each parameter
        ' name added here must match a :name placeholder in the statement built below. The DbType
        ' given here is declared for the database side, independently of the type of the source
        ' DataRow column.
        Dim prmList As New FxParameterList()
        With prmList
            ' The source column name is composed as KBN + field + INDEX, so with KBN "A" and INDEX
            ' "3" the value is read from dr("A氏名3"). dr must therefore carry that composed column
            ' as well as KBN and INDEX themselves; a missing name makes the DataRow indexer throw
            ' ArgumentException before any SQL is built or run.
            .Add("氏名", DbType.String, NullHenkan(dr(dr.Item("KBN").ToString() + "氏名" + dr.Item("INDEX").ToString()).ToString()))
            .Add("背番号", DbType.String, NullHenkan(dr(dr.Item("KBN").ToString() + "背番号" + dr.Item("INDEX").ToString()).ToString()))
            .Add("仮名", DbType.String, NullHenkan(dr(dr.Item("KBN").ToString() + "仮名" + dr.Item("INDEX").ToString()).ToString()))
            ' The key values come from dr's own 試合番号 and 日付 columns, not from the composed slot
            ' columns, and are declared as Int16 and Date.
            .Add("試合番号", DbType.Int16, NullHenkan(dr("試合番号").ToString()))
            .Add("日付", DbType.Date, NullHenkan(dr("日付").ToString()))
        End With

        '更新SQL組み立て
        Dim sql As New StringBuilder()
        ' The same KBN + field + INDEX composition used for the value lookups names the SET
        ' columns, so the statement writes back into exactly the columns the values were read
        ' from. With KBN "A" and INDEX "3" it sets A氏名3, A背番号3 and A仮名3. Only column names are
        ' concatenated into the text; the values travel as parameters.
        With sql
            .AppendLine("UPDATE Ｔ打順表 SET")
            .AppendLine("    " + dr.Item("KBN").ToString() + "氏名" + dr.Item("INDEX").ToString() + "    = :氏名")
            .AppendLine(",   " + dr.Item("KBN").ToString() + "背番号" + dr.Item("INDEX").ToString() + "  = :背番号")
            .AppendLine(",   " + dr.Item("KBN").ToString() + "仮名" + dr.Item("INDEX").ToString() + "    = :仮名")
            ' No other condition narrows the update, so every Ｔ打順表 row sharing this 試合番号 and 日付
            ' receives the three new values.
            .AppendLine("WHERE")
            .AppendLine("    試合番号 = :試合番号")
            .AppendLine("AND 日付     = :日付")
        End With

        ' No version column appears in the WHERE clause and OptimisticLockType.None is passed, so
        ' the match depends only on the two key values; DoUpdate's integer result goes straight
        ' back to the caller.
        Return Me.DoUpdate(sql.ToString(), prmList, FxDao.OptimisticLockType.None)

    End Function
    'ADD 20110120 Sタイブレーク追加

    ''' <summary>
    ''' 更新(Sタイブレーク)
    ''' </summary>
    Friend Function UpdateSubS(ByVal senpatsuSDt As DataTable, ByVal hikaeSDt As DataTable, ByVal senpatsuKDt As DataTable, ByVal hikaeKDt As DataTable, ByVal gameInfoDt As DataTable) As Integer
        'ADD 20110303 No1、2修正 ↓↓↓
        '    20110309 No26修正 ↓↓↓
        Dim prmList As New FxParameterList()
        ' Slots are filled in a fixed layout: senpatsuSDt rows 0 to 9 become slots １ to １０ and
        ' hikaeSDt rows 0 to 19 become slots １１ to ３０. senpatsuSDt needs at least 10 rows and
        ' hikaeSDt at least 20; otherwise the Rows indexer throws IndexOutOfRangeException, and
        ' rows beyond those counts are ignored. Every slot reads the same source columns ＩＤ１, 打方１
        ' and 通算成績番号１, whatever its slot number.
        With prmList
            '先発
            .Add("先ＩＤ１", DbType.Int64, NullHenkan(senpatsuSDt.Rows(0).Item("ＩＤ１").ToString()))
            .Add("先ＩＤ２", DbType.Int64, NullHenkan(senpatsuSDt.Rows(1).Item("ＩＤ１").ToString()))
            .Add("先ＩＤ３", DbType.Int64, NullHenkan(senpatsuSDt.Rows(2).Item("ＩＤ１").ToString()))
            .Add("先ＩＤ４", DbType.Int64, NullHenkan(senpatsuSDt.Rows(3).Item("ＩＤ１").ToString()))
            .Add("先ＩＤ５", DbType.Int64, NullHenkan(senpatsuSDt.Rows(4).Item("ＩＤ１").ToString()))
            .Add("先ＩＤ６", DbType.Int64, NullHenkan(senpatsuSDt.Rows(5).Item("ＩＤ１").ToString()))
            .Add("先ＩＤ７", DbType.Int64, NullHenkan(senpatsuSDt.Rows(6).Item("ＩＤ１").ToString()))
            .Add("先ＩＤ８", DbType.Int64, NullHenkan(senpatsuSDt.Rows(7).Item("ＩＤ１").ToString()))
            .Add("先ＩＤ９", DbType.Int64, NullHenkan(senpatsuSDt.Rows(8).Item("ＩＤ１").ToString()))
            ' Slot １０ is the last one taken from senpatsuSDt; the following slots switch source
            ' table.
            .Add("先ＩＤ１０", DbType.Int64, NullHenkan(senpatsuSDt.Rows(9).Item("ＩＤ１").ToString()))
            '控え
            .Add("先ＩＤ１１", DbType.Int64, NullHenkan(hikaeSDt.Rows(0).Item("ＩＤ１").ToString()))
            ' For hikaeSDt the slot number is the row index plus eleven, so Rows(1) feeds 先ＩＤ１２
            ' here and, further down, 先打方１２ and 先通算成績番号１２.
            .Add("先ＩＤ１２", DbType.Int64, NullHenkan(hikaeSDt.Rows(1).Item("ＩＤ１").ToString()))
            .Add("先ＩＤ１３", DbType.Int64, NullHenkan(hikaeSDt.Rows(2).Item("ＩＤ１").ToString()))
            .Add("先ＩＤ１４", DbType.Int64, NullHenkan(hikaeSDt.Rows(3).Item("ＩＤ１").ToString()))
            .Add("先ＩＤ１５", DbType.Int64, NullHenkan(hikaeSDt.Rows(4).Item("ＩＤ１").ToString()))
            .Add("先ＩＤ１６", DbType.Int64, NullHenkan(hikaeSDt.Rows(5).Item("ＩＤ１").ToString()))
            .Add("先ＩＤ１７", DbType.Int64, NullHenkan(hikaeSDt.Rows(6).Item("ＩＤ１").ToString()))
            .Add("先ＩＤ１８", DbType.Int64, NullHenkan(hikaeSDt.Rows(7).Item("ＩＤ１").ToString()))
            .Add("先ＩＤ１９", DbType.Int64, NullHenkan(hikaeSDt.Rows(8).Item("ＩＤ１").ToString()))
            .Add("先ＩＤ２０", DbType.Int64, NullHenkan(hikaeSDt.Rows(9).Item("ＩＤ１").ToString()))
            .Add("先ＩＤ２１", DbType.Int64, NullHenkan(hikaeSDt.Rows(10).Item("ＩＤ１").ToString()))
            .Add("先ＩＤ２２", DbType.Int64, NullHenkan(hikaeSDt.Rows(11).Item("ＩＤ１").ToString()))
            .Add("先ＩＤ２３", DbType.Int64, NullHenkan(hikaeSDt.Rows(12).Item("ＩＤ１").ToString()))
            .Add("先ＩＤ２４", DbType.Int64, NullHenkan(hikaeSDt.Rows(13).Item("ＩＤ１").ToString()))
            .Add("先ＩＤ２５", DbType.Int64, NullHenkan(hikaeSDt.Rows(14).Item("ＩＤ１").ToString()))
            .Add("先ＩＤ２６", DbType.Int64, NullHenkan(hikaeSDt.Rows(15).Item("ＩＤ１").ToString()))
            .Add("先ＩＤ２７", DbType.Int64, NullHenkan(hikaeSDt.Rows(16).Item("ＩＤ１").ToString()))
            .Add("先ＩＤ２８", DbType.Int64, NullHenkan(hikaeSDt.Rows(17).Item("ＩＤ１").ToString()))
            .Add("先ＩＤ２９", DbType.Int64, NullHenkan(hikaeSDt.Rows(18).Item("ＩＤ１").ToString()))
            ' Slot ３０ reads hikaeSDt.Rows(19), the highest row index this method touches.
            .Add("先ＩＤ３０", DbType.Int64, NullHenkan(hikaeSDt.Rows(19).Item("ＩＤ１").ToString()))
            '打方
            .Add("先打方１", DbType.String, NullHenkan(senpatsuSDt.Rows(0).Item("打方１").ToString()))
            ' 打方 slots use the same row-to-slot split as the IDs, but are bound as String instead
            ' of Int64.
            .Add("先打方２", DbType.String, NullHenkan(senpatsuSDt.Rows(1).Item("打方１").ToString()))
            .Add("先打方３", DbType.String, NullHenkan(senpatsuSDt.Rows(2).Item("打方１").ToString()))
            .Add("先打方４", DbType.String, NullHenkan(senpatsuSDt.Rows(3).Item("打方１").ToString()))
            .Add("先打方５", DbType.String, NullHenkan(senpatsuSDt.Rows(4).Item("打方１").ToString()))
            .Add("先打方６", DbType.String, NullHenkan(senpatsuSDt.Rows(5).Item("打方１").ToString()))
            .Add("先打方７", DbType.String, NullHenkan(senpatsuSDt.Rows(6).Item("打方１").ToString()))
            .Add("先打方８", DbType.String, NullHenkan(senpatsuSDt.Rows(7).Item("打方１").ToString()))
            .Add("先打方９", DbType.String, NullHenkan(senpatsuSDt.Rows(8).Item("打方１").ToString()))
            .Add("先打方１０", DbType.String, NullHenkan(senpatsuSDt.Rows(9).Item("打方１").ToString()))
            ' From 先打方１１ on the source switches to hikaeSDt with the same offset of eleven used
            ' for the IDs.
            .Add("先打方１１", DbType.String, NullHenkan(hikaeSDt.Rows(0).Item("打方１").ToString()))
            .Add("先打方１２", DbType.String, NullHenkan(hikaeSDt.Rows(1).Item("打方１").ToString()))
            .Add("先打方１３", DbType.String, NullHenkan(hikaeSDt.Rows(2).Item("打方１").ToString()))
            .Add("先打方１４", DbType.String, NullHenkan(hikaeSDt.Rows(3).Item("打方１").ToString()))
            .Add("先打方１５", DbType.String, NullHenkan(hikaeSDt.Rows(4).Item("打方１").ToString()))
            .Add("先打方１６", DbType.String, NullHenkan(hikaeSDt.Rows(5).Item("打方１").ToString()))
            .Add("先打方１７", DbType.String, NullHenkan(hikaeSDt.Rows(6).Item("打方１").ToString()))
            .Add("先打方１８", DbType.String, NullHenkan(hikaeSDt.Rows(7).Item("打方１").ToString()))
            .Add("先打方１９", DbType.String, NullHenkan(hikaeSDt.Rows(8).Item("打方１").ToString()))
            .Add("先打方２０", DbType.String, NullHenkan(hikaeSDt.Rows(9).Item("打方１").ToString()))
            .Add("先打方２１", DbType.String, NullHenkan(hikaeSDt.Rows(10).Item("打方１").ToString()))
            .Add("先打方２２", DbType.String, NullHenkan(hikaeSDt.Rows(11).Item("打方１").ToString()))
            .Add("先打方２３", DbType.String, NullHenkan(hikaeSDt.Rows(12).Item("打方１").ToString()))
            .Add("先打方２４", DbType.String, NullHenkan(hikaeSDt.Rows(13).Item("打方１").ToString()))
            .Add("先打方２５", DbType.String, NullHenkan(hikaeSDt.Rows(14).Item("打方１").ToString()))
            .Add("先打方２６", DbType.String, NullHenkan(hikaeSDt.Rows(15).Item("打方１").ToString()))
            .Add("先打方２７", DbType.String, NullHenkan(hikaeSDt.Rows(16).Item("打方１").ToString()))
            .Add("先打方２８", DbType.String, NullHenkan(hikaeSDt.Rows(17).Item("打方１").ToString()))
            .Add("先打方２９", DbType.String, NullHenkan(hikaeSDt.Rows(18).Item("打方１").ToString()))
            .Add("先打方３０", DbType.String, NullHenkan(hikaeSDt.Rows(19).Item("打方１").ToString()))
            '通算成績番号
            .Add("先通算成績番号１", DbType.String, NullHenkan(senpatsuSDt.Rows(0).Item("通算成績番号１").ToString()))
            ' 通算成績番号 slots follow the same split again and are bound as String, not as the Int64
            ' used for the IDs.
            .Add("先通算成績番号２", DbType.String, NullHenkan(senpatsuSDt.Rows(1).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号３", DbType.String, NullHenkan(senpatsuSDt.Rows(2).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号４", DbType.String, NullHenkan(senpatsuSDt.Rows(3).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号５", DbType.String, NullHenkan(senpatsuSDt.Rows(4).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号６", DbType.String, NullHenkan(senpatsuSDt.Rows(5).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号７", DbType.String, NullHenkan(senpatsuSDt.Rows(6).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号８", DbType.String, NullHenkan(senpatsuSDt.Rows(7).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号９", DbType.String, NullHenkan(senpatsuSDt.Rows(8).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号１０", DbType.String, NullHenkan(senpatsuSDt.Rows(9).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号１１", DbType.String, NullHenkan(hikaeSDt.Rows(0).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号１２", DbType.String, NullHenkan(hikaeSDt.Rows(1).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号１３", DbType.String, NullHenkan(hikaeSDt.Rows(2).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号１４", DbType.String, NullHenkan(hikaeSDt.Rows(3).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号１５", DbType.String, NullHenkan(hikaeSDt.Rows(4).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号１６", DbType.String, NullHenkan(hikaeSDt.Rows(5).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号１７", DbType.String, NullHenkan(hikaeSDt.Rows(6).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号１８", DbType.String, NullHenkan(hikaeSDt.Rows(7).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号１９", DbType.String, NullHenkan(hikaeSDt.Rows(8).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号２０", DbType.String, NullHenkan(hikaeSDt.Rows(9).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号２１", DbType.String, NullHenkan(hikaeSDt.Rows(10).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号２２", DbType.String, NullHenkan(hikaeSDt.Rows(11).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号２３", DbType.String, NullHenkan(hikaeSDt.Rows(12).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号２４", DbType.String, NullHenkan(hikaeSDt.Rows(13).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号２５", DbType.String, NullHenkan(hikaeSDt.Rows(14).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号２６", DbType.String, NullHenkan(hikaeSDt.Rows(15).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号２７", DbType.String, NullHenkan(hikaeSDt.Rows(16).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号２８", DbType.String, NullHenkan(hikaeSDt.Rows(17).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号２９", DbType.String, NullHenkan(hikaeSDt.Rows(18).Item("通算成績番号１").ToString()))
            .Add("先通算成績番号３０", DbType.String, NullHenkan(hikaeSDt.Rows(19).Item("通算成績番号１").ToString()))
            ' The key comes from the first row of gameInfoDt only, so an empty gameInfoDt throws
            ' IndexOutOfRangeException. Any further rows are ignored.
            .Add("試合番号", DbType.Int16, NullHenkan(gameInfoDt.Rows(0).Item("試合番号").ToString()))
            ' The date is read from gameInfoDt's 試合日 column but bound to the parameter 日付, which
            ' the WHERE clause compares with the table's 日付 column.
            .Add("日付", DbType.Date, NullHenkan(gameInfoDt.Rows(0).Item("試合日").ToString()))
        End With

        '更新SQL組み立て
        Dim sql As New StringBuilder()
        With sql
            ' The SET list assigns all ninety slot columns, thirty each of ID, 打方 and 通算成績番号, so a
            ' call cannot leave any slot unchanged. To keep a slot's current value the caller has
            ' to supply it again in the matching row.
            .AppendLine("UPDATE Ｔ打順表_SUB SET")
            .AppendLine("    先ＩＤ１           = :先ＩＤ１")
            .AppendLine(",   先ＩＤ２           = :先ＩＤ２")
            .AppendLine(",   先ＩＤ３           = :先ＩＤ３")
            .AppendLine(",   先ＩＤ４           = :先ＩＤ４")
            .AppendLine(",   先ＩＤ５           = :先ＩＤ５")
            .AppendLine(",   先ＩＤ６           = :先ＩＤ６")
            .AppendLine(",   先ＩＤ７           = :先ＩＤ７")
            .AppendLine(",   先ＩＤ８           = :先ＩＤ８")
            .AppendLine(",   先ＩＤ９           = :先ＩＤ９")
            .AppendLine(",   先ＩＤ１０         = :先ＩＤ１０")
            .AppendLine(",   先ＩＤ１１         = :先ＩＤ１１")
            .AppendLine(",   先ＩＤ１２         = :先ＩＤ１２")
            .AppendLine(",   先ＩＤ１３         = :先ＩＤ１３")
            .AppendLine(",   先ＩＤ１４         = :先ＩＤ１４")
            .AppendLine(",   先ＩＤ１５         = :先ＩＤ１５")
            .AppendLine(",   先ＩＤ１６         = :先ＩＤ１６")
            .AppendLine(",   先ＩＤ１７         = :先ＩＤ１７")
            .AppendLine(",   先ＩＤ１８         = :先ＩＤ１８")
            .AppendLine(",   先ＩＤ１９         = :先ＩＤ１９")
            .AppendLine(",   先ＩＤ２０         = :先ＩＤ２０")
            .AppendLine(",   先ＩＤ２１         = :先ＩＤ２１")
            .AppendLine(",   先ＩＤ２２         = :先ＩＤ２２")
            .AppendLine(",   先ＩＤ２３         = :先ＩＤ２３")
            .AppendLine(",   先ＩＤ２４         = :先ＩＤ２４")
            .AppendLine(",   先ＩＤ２５         = :先ＩＤ２５")
            .AppendLine(",   先ＩＤ２６         = :先ＩＤ２６")
            .AppendLine(",   先ＩＤ２７         = :先ＩＤ２７")
            .AppendLine(",   先ＩＤ２８         = :先ＩＤ２８")
            .AppendLine(",   先ＩＤ２９         = :先ＩＤ２９")
            .AppendLine(",   先ＩＤ３０         = :先ＩＤ３０")
            .AppendLine(",   先打方１           = :先打方１")
            .AppendLine(",   先打方２           = :先打方２")
            .AppendLine(",   先打方３           = :先打方３")
            .AppendLine(",   先打方４           = :先打方４")
            .AppendLine(",   先打方５           = :先打方５")
            .AppendLine(",   先打方６           = :先打方６")
            .AppendLine(",   先打方７           = :先打方７")
            .AppendLine(",   先打方８           = :先打方８")
            .AppendLine(",   先打方９           = :先打方９")
            .AppendLine(",   先打方１０         = :先打方１０")
            .AppendLine(",   先打方１１         = :先打方１１")
            .AppendLine(",   先打方１２         = :先打方１２")
            .AppendLine(",   先打方１３         = :先打方１３")
            .AppendLine(",   先打方１４         = :先打方１４")
            .AppendLine(",   先打方１５         = :先打方１５")
            .AppendLine(",   先打方１６         = :先打方１６")
            .AppendLine(",   先打方１７         = :先打方１７")
            .AppendLine(",   先打方１８         = :先打方１８")
            .AppendLine(",   先打方１９         = :先打方１９")
            .AppendLine(",   先打方２０         = :先打方２０")
            .AppendLine(",   先打方２１         = :先打方２１")
            .AppendLine(",   先打方２２         = :先打方２２")
            .AppendLine(",   先打方２３         = :先打方２３")
            .AppendLine(",   先打方２４         = :先打方２４")
            .AppendLine(",   先打方２５         = :先打方２５")
            .AppendLine(",   先打方２６         = :先打方２６")
            .AppendLine(",   先打方２７         = :先打方２７")
            .AppendLine(",   先打方２８         = :先打方２８")
            .AppendLine(",   先打方２９         = :先打方２９")
            .AppendLine(",   先打方３０         = :先打方３０")
            ' The 通算成績番号 columns close the SET list; the last entry carries no trailing comma
            ' because each entry after the first starts with its own comma.
            .AppendLine(",   先通算成績番号１   = :先通算成績番号１")
            .AppendLine(",   先通算成績番号２   = :先通算成績番号２")
            .AppendLine(",   先通算成績番号３   = :先通算成績番号３")
            .AppendLine(",   先通算成績番号４   = :先通算成績番号４")
            .AppendLine(",   先通算成績番号５   = :先通算成績番号５")
            .AppendLine(",   先通算成績番号６   = :先通算成績番号６")
            .AppendLine(",   先通算成績番号７   = :先通算成績番号７")
            .AppendLine(",   先通算成績番号８   = :先通算成績番号８")
            .AppendLine(",   先通算成績番号９   = :先通算成績番号９")
            .AppendLine(",   先通算成績番号１０ = :先通算成績番号１０")
            .AppendLine(",   先通算成績番号１１ = :先通算成績番号１１")
            .AppendLine(",   先通算成績番号１２ = :先通算成績番号１２")
            .AppendLine(",   先通算成績番号１３ = :先通算成績番号１３")
            .AppendLine(",   先通算成績番号１４ = :先通算成績番号１４")
            .AppendLine(",   先通算成績番号１５ = :先通算成績番号１５")
            .AppendLine(",   先通算成績番号１６ = :先通算成績番号１６")
            .AppendLine(",   先通算成績番号１７ = :先通算成績番号１７")
            .AppendLine(",   先通算成績番号１８ = :先通算成績番号１８")
            .AppendLine(",   先通算成績番号１９ = :先通算成績番号１９")
            .AppendLine(",   先通算成績番号２０ = :先通算成績番号２０")
            .AppendLine(",   先通算成績番号２１ = :先通算成績番号２１")
            .AppendLine(",   先通算成績番号２２ = :先通算成績番号２２")
            .AppendLine(",   先通算成績番号２３ = :先通算成績番号２３")
            .AppendLine(",   先通算成績番号２４ = :先通算成績番号２４")
            .AppendLine(",   先通算成績番号２５ = :先通算成績番号２５")
            .AppendLine(",   先通算成績番号２６ = :先通算成績番号２６")
            .AppendLine(",   先通算成績番号２７ = :先通算成績番号２７")
            .AppendLine(",   先通算成績番号２８ = :先通算成績番号２８")
            .AppendLine(",   先通算成績番号２９ = :先通算成績番号２９")
            .AppendLine(",   先通算成績番号３０ = :先通算成績番号３０")
            ' Rows are matched on 試合番号 and 日付 only, so every Ｔ打順表_SUB row with that pair is
            ' overwritten with the same ninety values.
            .AppendLine("WHERE")
            .AppendLine("    試合番号           = :試合番号")
            .AppendLine("AND 日付               = :日付")
        End With

        ' DoUpdate's result is returned as is, with OptimisticLockType.None passed and no version
        ' column in the WHERE clause.
        Return Me.DoUpdate(sql.ToString(), prmList, FxDao.OptimisticLockType.None)
        'MOD 20110309 No26修正 ↑↑↑
        'MOD 20110303 No1、2修正 ↑↑↑

    End Function
    'ADD END 20110107
End Class
