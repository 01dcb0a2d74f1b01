' UpdateK rewrites rows of the Ｔ打順表 table that are keyed by game number and date, using DataTables
' supplied by the caller. It first collects every value into an FxParameterList. Game-level names
' come from the first row of gameInfoDt, ten player slots come from senpatsuKDt and twenty more
' come from hikaeKDt. It then builds a single parameterised UPDATE whose placeholders carry the
' same names, and hands both to the inherited DoUpdate. Only the officials' columns, 後攻チーム番号 and
' the 後-prefixed player columns appear in the SET list, so every other column of the matched rows
' keeps its stored value.
Imports System.Text

Partial Public Class Dao_TDAJYUNHYO
    Inherits NC.Fx.Data.FxDao

    ''' <summary>
    ''' Updateを行います(ODBC版追加）
    ''' </summary>
    Friend Function UpdateK(ByVal senpatsuSDt As DataTable, ByVal hikaeSDt As DataTable, ByVal senpatsuKDt As DataTable, ByVal hikaeKDt As DataTable, ByVal gameInfoDt As DataTable) As Integer
        ' Every value is read by a fixed row index, so the caller must supply at least one row in
        ' gameInfoDt, ten in senpatsuKDt and twenty in hikaeKDt. A shorter table makes the Rows(n)
        ' indexer throw before any SQL is sent, and a missing column name makes the column indexer
        ' throw. Rows beyond those counts are never read.
        Dim prm As New NC.Fx.Data.FxParameterList
        With prm
            ' Each cell is turned into text with ToString and then passed through NullHenkan
            ' before binding, so the parameter receives whatever NullHenkan returns rather than
            ' the raw cell. The same pattern applies to every Add below, including the Int16 and
            ' Date parameters.
            .Add("球場名", DbType.String, NullHenkan(gameInfoDt.Rows(0)("球場名").ToString()))
            .Add("球審", DbType.String, NullHenkan(gameInfoDt.Rows(0)("球審").ToString()))
            .Add("球審仮名", DbType.String, NullHenkan(gameInfoDt.Rows(0)("球審カナ").ToString()))
            .Add("一塁", DbType.String, NullHenkan(gameInfoDt.Rows(0)("一塁").ToString()))
            .Add("一塁仮名", DbType.String, NullHenkan(gameInfoDt.Rows(0)("一塁カナ").ToString()))
            .Add("二塁", DbType.String, NullHenkan(gameInfoDt.Rows(0)("二塁").ToString()))
            .Add("二塁仮名", DbType.String, NullHenkan(gameInfoDt.Rows(0)("二塁カナ").ToString()))
            .Add("三塁", DbType.String, NullHenkan(gameInfoDt.Rows(0)("三塁").ToString()))
            .Add("三塁仮名", DbType.String, NullHenkan(gameInfoDt.Rows(0)("三塁カナ").ToString()))
            .Add("記録", DbType.String, NullHenkan(gameInfoDt.Rows(0)("記録").ToString()))
            .Add("記録仮名", DbType.String, NullHenkan(gameInfoDt.Rows(0)("記録カナ").ToString()))
            .Add("放送員", DbType.String, NullHenkan(gameInfoDt.Rows(0)("天候").ToString()))
            .Add("放送員仮名", DbType.String, NullHenkan(gameInfoDt.Rows(0)("天候カナ").ToString()))
            .Add("副審１", DbType.String, NullHenkan(gameInfoDt.Rows(0)("副審１").ToString()))
            .Add("副審１仮名", DbType.String, NullHenkan(gameInfoDt.Rows(0)("副審１カナ").ToString()))
            .Add("副審２", DbType.String, NullHenkan(gameInfoDt.Rows(0)("副審２").ToString()))
            .Add("副審２仮名", DbType.String, NullHenkan(gameInfoDt.Rows(0)("副審２カナ").ToString()))

            ' The team number is taken from the first starter row only and bound as Int16, so the
            ' text NullHenkan yields must be representable as a 16-bit integer. チーム番号 in the other
            ' starter rows is never read.
            .Add("後攻チーム番号", DbType.Int16, NullHenkan(senpatsuKDt.Rows(0)("チーム番号").ToString()))

            ' Slots 1 to 10 map one-to-one onto senpatsuKDt rows 0 to 9, so the row order of that
            ' table decides which column each starter lands in. Reordering the table reorders the
            ' stored names.
            .Add("後氏名１", DbType.String, NullHenkan(senpatsuKDt.Rows(0)("氏名１").ToString()))
            .Add("後氏名２", DbType.String, NullHenkan(senpatsuKDt.Rows(1)("氏名１").ToString()))
            .Add("後氏名３", DbType.String, NullHenkan(senpatsuKDt.Rows(2)("氏名１").ToString()))
            .Add("後氏名４", DbType.String, NullHenkan(senpatsuKDt.Rows(3)("氏名１").ToString()))
            .Add("後氏名５", DbType.String, NullHenkan(senpatsuKDt.Rows(4)("氏名１").ToString()))
            .Add("後氏名６", DbType.String, NullHenkan(senpatsuKDt.Rows(5)("氏名１").ToString()))
            .Add("後氏名７", DbType.String, NullHenkan(senpatsuKDt.Rows(6)("氏名１").ToString()))
            .Add("後氏名８", DbType.String, NullHenkan(senpatsuKDt.Rows(7)("氏名１").ToString()))
            .Add("後氏名９", DbType.String, NullHenkan(senpatsuKDt.Rows(8)("氏名１").ToString()))
            .Add("後氏名１０", DbType.String, NullHenkan(senpatsuKDt.Rows(9)("氏名１").ToString()))

            ' Slots 11 to 30 come from hikaeKDt, with row k landing in slot k + 11; for example,
            ' hikaeKDt.Rows(4) fills 後氏名１５. The same offset is used for 背番号 and 仮名 below, so a
            ' reserve's name, number and reading share one slot number.
            .Add("後氏名１１", DbType.String, NullHenkan(hikaeKDt.Rows(0)("氏名１").ToString()))
            .Add("後氏名１２", DbType.String, NullHenkan(hikaeKDt.Rows(1)("氏名１").ToString()))
            .Add("後氏名１３", DbType.String, NullHenkan(hikaeKDt.Rows(2)("氏名１").ToString()))
            .Add("後氏名１４", DbType.String, NullHenkan(hikaeKDt.Rows(3)("氏名１").ToString()))
            .Add("後氏名１５", DbType.String, NullHenkan(hikaeKDt.Rows(4)("氏名１").ToString()))
            .Add("後氏名１６", DbType.String, NullHenkan(hikaeKDt.Rows(5)("氏名１").ToString()))
            .Add("後氏名１７", DbType.String, NullHenkan(hikaeKDt.Rows(6)("氏名１").ToString()))
            .Add("後氏名１８", DbType.String, NullHenkan(hikaeKDt.Rows(7)("氏名１").ToString()))
            .Add("後氏名１９", DbType.String, NullHenkan(hikaeKDt.Rows(8)("氏名１").ToString()))
            .Add("後氏名２０", DbType.String, NullHenkan(hikaeKDt.Rows(9)("氏名１").ToString()))
            .Add("後氏名２１", DbType.String, NullHenkan(hikaeKDt.Rows(10)("氏名１").ToString()))
            .Add("後氏名２２", DbType.String, NullHenkan(hikaeKDt.Rows(11)("氏名１").ToString()))
            .Add("後氏名２３", DbType.String, NullHenkan(hikaeKDt.Rows(12)("氏名１").ToString()))
            .Add("後氏名２４", DbType.String, NullHenkan(hikaeKDt.Rows(13)("氏名１").ToString()))
            .Add("後氏名２５", DbType.String, NullHenkan(hikaeKDt.Rows(14)("氏名１").ToString()))
            .Add("後氏名２６", DbType.String, NullHenkan(hikaeKDt.Rows(15)("氏名１").ToString()))
            .Add("後氏名２７", DbType.String, NullHenkan(hikaeKDt.Rows(16)("氏名１").ToString()))
            .Add("後氏名２８", DbType.String, NullHenkan(hikaeKDt.Rows(17)("氏名１").ToString()))
            .Add("後氏名２９", DbType.String, NullHenkan(hikaeKDt.Rows(18)("氏名１").ToString()))
            .Add("後氏名３０", DbType.String, NullHenkan(hikaeKDt.Rows(19)("氏名１").ToString()))
            ' Uniform numbers are bound as strings rather than integers, so each column stores the
            ' text NullHenkan returns for the cell. Starter rows 0 to 9 again fill slots 1 to 10.
            .Add("後背番号１", DbType.String, NullHenkan(senpatsuKDt.Rows(0)("背番号１").ToString()))
            .Add("後背番号２", DbType.String, NullHenkan(senpatsuKDt.Rows(1)("背番号１").ToString()))
            .Add("後背番号３", DbType.String, NullHenkan(senpatsuKDt.Rows(2)("背番号１").ToString()))
            .Add("後背番号４", DbType.String, NullHenkan(senpatsuKDt.Rows(3)("背番号１").ToString()))
            .Add("後背番号５", DbType.String, NullHenkan(senpatsuKDt.Rows(4)("背番号１").ToString()))
            .Add("後背番号６", DbType.String, NullHenkan(senpatsuKDt.Rows(5)("背番号１").ToString()))
            .Add("後背番号７", DbType.String, NullHenkan(senpatsuKDt.Rows(6)("背番号１").ToString()))
            .Add("後背番号８", DbType.String, NullHenkan(senpatsuKDt.Rows(7)("背番号１").ToString()))
            .Add("後背番号９", DbType.String, NullHenkan(senpatsuKDt.Rows(8)("背番号１").ToString()))
            .Add("後背番号１０", DbType.String, NullHenkan(senpatsuKDt.Rows(9)("背番号１").ToString()))

            ' The reserve uniform numbers follow the same k + 11 offset as the reserve names; for
            ' example, hikaeKDt.Rows(19) fills 後背番号３０.
            .Add("後背番号１１", DbType.String, NullHenkan(hikaeKDt.Rows(0)("背番号１").ToString()))
            .Add("後背番号１２", DbType.String, NullHenkan(hikaeKDt.Rows(1)("背番号１").ToString()))
            .Add("後背番号１３", DbType.String, NullHenkan(hikaeKDt.Rows(2)("背番号１").ToString()))
            .Add("後背番号１４", DbType.String, NullHenkan(hikaeKDt.Rows(3)("背番号１").ToString()))
            .Add("後背番号１５", DbType.String, NullHenkan(hikaeKDt.Rows(4)("背番号１").ToString()))
            .Add("後背番号１６", DbType.String, NullHenkan(hikaeKDt.Rows(5)("背番号１").ToString()))
            .Add("後背番号１７", DbType.String, NullHenkan(hikaeKDt.Rows(6)("背番号１").ToString()))
            .Add("後背番号１８", DbType.String, NullHenkan(hikaeKDt.Rows(7)("背番号１").ToString()))
            .Add("後背番号１９", DbType.String, NullHenkan(hikaeKDt.Rows(8)("背番号１").ToString()))
            .Add("後背番号２０", DbType.String, NullHenkan(hikaeKDt.Rows(9)("背番号１").ToString()))
            .Add("後背番号２１", DbType.String, NullHenkan(hikaeKDt.Rows(10)("背番号１").ToString()))
            .Add("後背番号２２", DbType.String, NullHenkan(hikaeKDt.Rows(11)("背番号１").ToString()))
            .Add("後背番号２３", DbType.String, NullHenkan(hikaeKDt.Rows(12)("背番号１").ToString()))
            .Add("後背番号２４", DbType.String, NullHenkan(hikaeKDt.Rows(13)("背番号１").ToString()))
            .Add("後背番号２５", DbType.String, NullHenkan(hikaeKDt.Rows(14)("背番号１").ToString()))
            .Add("後背番号２６", DbType.String, NullHenkan(hikaeKDt.Rows(15)("背番号１").ToString()))
            .Add("後背番号２７", DbType.String, NullHenkan(hikaeKDt.Rows(16)("背番号１").ToString()))
            .Add("後背番号２８", DbType.String, NullHenkan(hikaeKDt.Rows(17)("背番号１").ToString()))
            .Add("後背番号２９", DbType.String, NullHenkan(hikaeKDt.Rows(18)("背番号１").ToString()))
            .Add("後背番号３０", DbType.String, NullHenkan(hikaeKDt.Rows(19)("背番号１").ToString()))
            ' Positions exist only for slots 1 to 10 and are read from the starters alone. No 後位置
            ' parameter is built for the reserve rows, and the SET list has no matching columns
            ' for them either.
            .Add("後位置１", DbType.String, NullHenkan(senpatsuKDt.Rows(0)("位置１").ToString()))
            .Add("後位置２", DbType.String, NullHenkan(senpatsuKDt.Rows(1)("位置１").ToString()))
            .Add("後位置３", DbType.String, NullHenkan(senpatsuKDt.Rows(2)("位置１").ToString()))
            .Add("後位置４", DbType.String, NullHenkan(senpatsuKDt.Rows(3)("位置１").ToString()))
            .Add("後位置５", DbType.String, NullHenkan(senpatsuKDt.Rows(4)("位置１").ToString()))
            .Add("後位置６", DbType.String, NullHenkan(senpatsuKDt.Rows(5)("位置１").ToString()))
            .Add("後位置７", DbType.String, NullHenkan(senpatsuKDt.Rows(6)("位置１").ToString()))
            .Add("後位置８", DbType.String, NullHenkan(senpatsuKDt.Rows(7)("位置１").ToString()))
            .Add("後位置９", DbType.String, NullHenkan(senpatsuKDt.Rows(8)("位置１").ToString()))
            .Add("後位置１０", DbType.String, NullHenkan(senpatsuKDt.Rows(9)("位置１").ToString()))

            ' Readings for slots 1 to 10 come from the starters' 仮名１ column, in the same row order
            ' as the names above.
            .Add("後仮名１", DbType.String, NullHenkan(senpatsuKDt.Rows(0)("仮名１").ToString()))
            .Add("後仮名２", DbType.String, NullHenkan(senpatsuKDt.Rows(1)("仮名１").ToString()))
            .Add("後仮名３", DbType.String, NullHenkan(senpatsuKDt.Rows(2)("仮名１").ToString()))
            .Add("後仮名４", DbType.String, NullHenkan(senpatsuKDt.Rows(3)("仮名１").ToString()))
            .Add("後仮名５", DbType.String, NullHenkan(senpatsuKDt.Rows(4)("仮名１").ToString()))
            .Add("後仮名６", DbType.String, NullHenkan(senpatsuKDt.Rows(5)("仮名１").ToString()))
            .Add("後仮名７", DbType.String, NullHenkan(senpatsuKDt.Rows(6)("仮名１").ToString()))
            .Add("後仮名８", DbType.String, NullHenkan(senpatsuKDt.Rows(7)("仮名１").ToString()))
            .Add("後仮名９", DbType.String, NullHenkan(senpatsuKDt.Rows(8)("仮名１").ToString()))
            .Add("後仮名１０", DbType.String, NullHenkan(senpatsuKDt.Rows(9)("仮名１").ToString()))

            ' Reserve readings complete the player block at slot 30, again with row k of hikaeKDt
            ' placed in slot k + 11.
            .Add("後仮名１１", DbType.String, NullHenkan(hikaeKDt.Rows(0)("仮名１").ToString()))
            .Add("後仮名１２", DbType.String, NullHenkan(hikaeKDt.Rows(1)("仮名１").ToString()))
            .Add("後仮名１３", DbType.String, NullHenkan(hikaeKDt.Rows(2)("仮名１").ToString()))
            .Add("後仮名１４", DbType.String, NullHenkan(hikaeKDt.Rows(3)("仮名１").ToString()))
            .Add("後仮名１５", DbType.String, NullHenkan(hikaeKDt.Rows(4)("仮名１").ToString()))
            .Add("後仮名１６", DbType.String, NullHenkan(hikaeKDt.Rows(5)("仮名１").ToString()))
            .Add("後仮名１７", DbType.String, NullHenkan(hikaeKDt.Rows(6)("仮名１").ToString()))
            .Add("後仮名１８", DbType.String, NullHenkan(hikaeKDt.Rows(7)("仮名１").ToString()))
            .Add("後仮名１９", DbType.String, NullHenkan(hikaeKDt.Rows(8)("仮名１").ToString()))
            .Add("後仮名２０", DbType.String, NullHenkan(hikaeKDt.Rows(9)("仮名１").ToString()))
            .Add("後仮名２１", DbType.String, NullHenkan(hikaeKDt.Rows(10)("仮名１").ToString()))
            .Add("後仮名２２", DbType.String, NullHenkan(hikaeKDt.Rows(11)("仮名１").ToString()))
            .Add("後仮名２３", DbType.String, NullHenkan(hikaeKDt.Rows(12)("仮名１").ToString()))
            .Add("後仮名２４", DbType.String, NullHenkan(hikaeKDt.Rows(13)("仮名１").ToString()))
            .Add("後仮名２５", DbType.String, NullHenkan(hikaeKDt.Rows(14)("仮名１").ToString()))
            .Add("後仮名２６", DbType.String, NullHenkan(hikaeKDt.Rows(15)("仮名１").ToString()))
            .Add("後仮名２７", DbType.String, NullHenkan(hikaeKDt.Rows(16)("仮名１").ToString()))
            .Add("後仮名２８", DbType.String, NullHenkan(hikaeKDt.Rows(17)("仮名１").ToString()))
            .Add("後仮名２９", DbType.String, NullHenkan(hikaeKDt.Rows(18)("仮名１").ToString()))
            .Add("後仮名３０", DbType.String, NullHenkan(hikaeKDt.Rows(19)("仮名１").ToString()))
            ' The two key values are added last, after all SET values, matching the order in which
            ' their placeholders appear in the WHERE clause. 試合番号 is bound as Int16.
            .Add("試合番号", DbType.Int16, NullHenkan(gameInfoDt.Rows(0)("試合番号").ToString()))
            ' The 試合日 cell goes through the same ToString and NullHenkan path as every other
            ' value, so the Date parameter is given text rather than a DateTime object.
            .Add("日付", DbType.Date, NullHenkan(gameInfoDt.Rows(0)("試合日").ToString()))
        End With

        ' The statement is assembled one fragment per line. AppendLine supplies the line breaks
        ' that separate the tokens, so no fragment needs a trailing space.
        Dim strSQL As New StringBuilder
        ' The table name is written with a full-width Ｔ and must keep that exact spelling.
        strSQL.AppendLine("UPDATE Ｔ打順表 SET")
        '2017/04/17 仮名追加　START↓

        strSQL.AppendLine("    球場名         = :球場名")
        ' The SET list uses leading commas, so only the first assignment, 球場名, has none. If that
        ' first line is removed or moved, the comma must be dropped from whichever line becomes
        ' first, or the statement will not parse.
        strSQL.AppendLine(",   球審           = :球審")
        strSQL.AppendLine(",   球審仮名       = :球審仮名")
        strSQL.AppendLine(",   一塁           = :一塁")
        strSQL.AppendLine(",   一塁仮名       = :一塁仮名")
        strSQL.AppendLine(",   二塁           = :二塁")
        strSQL.AppendLine(",   二塁仮名       = :二塁仮名")
        strSQL.AppendLine(",   三塁           = :三塁")
        strSQL.AppendLine(",   三塁仮名       = :三塁仮名")
        strSQL.AppendLine(",   記録           = :記録")
        strSQL.AppendLine(",   記録仮名       = :記録仮名")
        strSQL.AppendLine(",   放送員         = :放送員")
        strSQL.AppendLine(",   放送員仮名     = :放送員仮名")
        strSQL.AppendLine(",   副審１         = :副審１")
        strSQL.AppendLine(",   副審１仮名     = :副審１仮名")
        strSQL.AppendLine(",   副審２         = :副審２")
        strSQL.AppendLine(",   副審２仮名     = :副審２仮名")
        '2017/04/17 仮名追加　END↑
        strSQL.AppendLine(",   後攻チーム番号 = :後攻チーム番号")

        ' Each placeholder here must match a name given to prm.Add above character for character,
        ' including the full-width digits. The order of assignments also follows the order of the
        ' Add calls, so a new column is best inserted at the same position in both lists.
        strSQL.AppendLine(",   後氏名１       = :後氏名１")
        strSQL.AppendLine(",   後氏名２       = :後氏名２")
        strSQL.AppendLine(",   後氏名３       = :後氏名３")
        strSQL.AppendLine(",   後氏名４       = :後氏名４")
        strSQL.AppendLine(",   後氏名５       = :後氏名５")
        strSQL.AppendLine(",   後氏名６       = :後氏名６")
        strSQL.AppendLine(",   後氏名７       = :後氏名７")
        strSQL.AppendLine(",   後氏名８       = :後氏名８")
        strSQL.AppendLine(",   後氏名９       = :後氏名９")
        strSQL.AppendLine(",   後氏名１０     = :後氏名１０")

        ' Reserve slots 11 to 30 continue the same column family, so one row holds all thirty
        ' players of the side.
        strSQL.AppendLine(",   後氏名１１     = :後氏名１１")
        strSQL.AppendLine(",   後氏名１２     = :後氏名１２")
        strSQL.AppendLine(",   後氏名１３     = :後氏名１３")
        strSQL.AppendLine(",   後氏名１４     = :後氏名１４")
        strSQL.AppendLine(",   後氏名１５     = :後氏名１５")
        strSQL.AppendLine(",   後氏名１６     = :後氏名１６")
        strSQL.AppendLine(",   後氏名１７     = :後氏名１７")
        strSQL.AppendLine(",   後氏名１８     = :後氏名１８")
        strSQL.AppendLine(",   後氏名１９     = :後氏名１９")
        strSQL.AppendLine(",   後氏名２０     = :後氏名２０")
        strSQL.AppendLine(",   後氏名２１     = :後氏名２１")
        strSQL.AppendLine(",   後氏名２２     = :後氏名２２")
        strSQL.AppendLine(",   後氏名２３     = :後氏名２３")
        strSQL.AppendLine(",   後氏名２４     = :後氏名２４")
        strSQL.AppendLine(",   後氏名２５     = :後氏名２５")
        strSQL.AppendLine(",   後氏名２６     = :後氏名２６")
        strSQL.AppendLine(",   後氏名２７     = :後氏名２７")
        strSQL.AppendLine(",   後氏名２８     = :後氏名２８")
        strSQL.AppendLine(",   後氏名２９     = :後氏名２９")
        strSQL.AppendLine(",   後氏名３０     = :後氏名３０")
        ' Uniform-number assignments cover all thirty slots, in the same order as their
        ' parameters.
        strSQL.AppendLine(",   後背番号１     = :後背番号１")
        strSQL.AppendLine(",   後背番号２     = :後背番号２")
        strSQL.AppendLine(",   後背番号３     = :後背番号３")
        strSQL.AppendLine(",   後背番号４     = :後背番号４")
        strSQL.AppendLine(",   後背番号５     = :後背番号５")
        strSQL.AppendLine(",   後背番号６     = :後背番号６")
        strSQL.AppendLine(",   後背番号７     = :後背番号７")
        strSQL.AppendLine(",   後背番号８     = :後背番号８")
        strSQL.AppendLine(",   後背番号９     = :後背番号９")
        strSQL.AppendLine(",   後背番号１０   = :後背番号１０")

        strSQL.AppendLine(",   後背番号１１   = :後背番号１１")
        strSQL.AppendLine(",   後背番号１２   = :後背番号１２")
        strSQL.AppendLine(",   後背番号１３   = :後背番号１３")
        strSQL.AppendLine(",   後背番号１４   = :後背番号１４")
        strSQL.AppendLine(",   後背番号１５   = :後背番号１５")
        strSQL.AppendLine(",   後背番号１６   = :後背番号１６")
        strSQL.AppendLine(",   後背番号１７   = :後背番号１７")
        strSQL.AppendLine(",   後背番号１８   = :後背番号１８")
        strSQL.AppendLine(",   後背番号１９   = :後背番号１９")
        strSQL.AppendLine(",   後背番号２０   = :後背番号２０")
        strSQL.AppendLine(",   後背番号２１   = :後背番号２１")
        strSQL.AppendLine(",   後背番号２２   = :後背番号２２")
        strSQL.AppendLine(",   後背番号２３   = :後背番号２３")
        strSQL.AppendLine(",   後背番号２４   = :後背番号２４")
        strSQL.AppendLine(",   後背番号２５   = :後背番号２５")
        strSQL.AppendLine(",   後背番号２６   = :後背番号２６")
        strSQL.AppendLine(",   後背番号２７   = :後背番号２７")
        strSQL.AppendLine(",   後背番号２８   = :後背番号２８")
        strSQL.AppendLine(",   後背番号２９   = :後背番号２９")
        strSQL.AppendLine(",   後背番号３０   = :後背番号３０")
        ' Only ten position columns are set, matching the ten starter parameters.
        strSQL.AppendLine(",   後位置１       = :後位置１")
        strSQL.AppendLine(",   後位置２       = :後位置２")
        strSQL.AppendLine(",   後位置３       = :後位置３")
        strSQL.AppendLine(",   後位置４       = :後位置４")
        strSQL.AppendLine(",   後位置５       = :後位置５")
        strSQL.AppendLine(",   後位置６       = :後位置６")
        strSQL.AppendLine(",   後位置７       = :後位置７")
        strSQL.AppendLine(",   後位置８       = :後位置８")
        strSQL.AppendLine(",   後位置９       = :後位置９")
        strSQL.AppendLine(",   後位置１０     = :後位置１０")
        ' All thirty reading columns are assigned in one run here, while their parameters were
        ' added in two groups of ten and twenty; the names still line up slot for slot.
        strSQL.AppendLine(",   後仮名１       = :後仮名１")               '2017/04/04 追加
        strSQL.AppendLine(",   後仮名２       = :後仮名２")               '2017/04/04 追加
        strSQL.AppendLine(",   後仮名３       = :後仮名３")               '2017/04/04 追加
        strSQL.AppendLine(",   後仮名４       = :後仮名４")               '2017/04/04 追加
        strSQL.AppendLine(",   後仮名５       = :後仮名５")               '2017/04/04 追加
        strSQL.AppendLine(",   後仮名６       = :後仮名６")               '2017/04/04 追加
        strSQL.AppendLine(",   後仮名７       = :後仮名７")               '2017/04/04 追加
        strSQL.AppendLine(",   後仮名８       = :後仮名８")               '2017/04/04 追加
        strSQL.AppendLine(",   後仮名９       = :後仮名９")               '2017/04/04 追加
        strSQL.AppendLine(",   後仮名１０     = :後仮名１０")             '2017/04/04 追加
        strSQL.AppendLine(",   後仮名１１     = :後仮名１１")             '2017/04/04 追加
        strSQL.AppendLine(",   後仮名１２     = :後仮名１２")             '2017/04/04 追加
        strSQL.AppendLine(",   後仮名１３     = :後仮名１３")             '2017/04/04 追加
        strSQL.AppendLine(",   後仮名１４     = :後仮名１４")             '2017/04/04 追加
        strSQL.AppendLine(",   後仮名１５     = :後仮名１５")             '2017/04/04 追加
        strSQL.AppendLine(",   後仮名１６     = :後仮名１６")             '2017/04/04 追加
        strSQL.AppendLine(",   後仮名１７     = :後仮名１７")             '2017/04/04 追加
        strSQL.AppendLine(",   後仮名１８     = :後仮名１８")             '2017/04/04 追加
        strSQL.AppendLine(",   後仮名１９     = :後仮名１９")             '2017/04/04 追加
        strSQL.AppendLine(",   後仮名２０     = :後仮名２０")             '2017/04/04 追加
        strSQL.AppendLine(",   後仮名２１     = :後仮名２１")             '2017/04/04 追加
        strSQL.AppendLine(",   後仮名２２     = :後仮名２２")             '2017/04/04 追加
        strSQL.AppendLine(",   後仮名２３     = :後仮名２３")             '2017/04/04 追加
        strSQL.AppendLine(",   後仮名２４     = :後仮名２４")             '2017/04/04 追加
        strSQL.AppendLine(",   後仮名２５     = :後仮名２５")             '2017/04/04 追加
        strSQL.AppendLine(",   後仮名２６     = :後仮名２６")             '2017/04/04 追加
        strSQL.AppendLine(",   後仮名２７     = :後仮名２７")             '2017/04/04 追加
        strSQL.AppendLine(",   後仮名２８     = :後仮名２８")             '2017/04/04 追加
        strSQL.AppendLine(",   後仮名２９     = :後仮名２９")             '2017/04/04 追加
        strSQL.AppendLine(",   後仮名３０     = :後仮名３０")             '2017/04/04 追加
        ' The WHERE clause selects by game number and date together. Every row sharing both values
        ' is overwritten with the same values, and if no row matches, nothing is changed.
        strSQL.AppendLine("WHERE")
        strSQL.AppendLine("    試合番号       = :試合番号")
        strSQL.AppendLine("AND 日付           = :日付")

        ' DoUpdate is inherited from FxDao and receives the finished SQL text and the parameter
        ' list. UpdateK returns its Integer result unchanged and does not check it.
        Return DoUpdate(strSQL.ToString, prm)

    End Function

End Class
