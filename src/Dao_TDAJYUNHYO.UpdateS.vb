' Writes one row of the Ｔ打順表 table from three DataTables. UpdateS reads row 0 of gameInfoDt and
' fixed row indexes of senpatsuSDt and hikaeSDt, and passes each value through NullHenkan. It
' collects the results as typed parameters in an FxParameterList, then builds one UPDATE statement
' whose placeholders carry the same names in the same order. Both are handed to the inherited
' DoUpdate. No state is kept between calls, and the only required order is that the parameters and
' the SQL text are both complete before DoUpdate runs.
Imports NC.Fx.Data

Partial Public Class Dao_TDAJYUNHYO
    Inherits FxDao

    ''' <summary>
    ''' Builds and runs a single UPDATE; the target row is chosen only by the 試合番号 and 日付 values
    ''' from gameInfoDt. The preconditions are enforced only by exceptions: gameInfoDt needs at
    ''' least 1 row, senpatsuSDt at least 10 and hikaeSDt at least 20, or DataRowCollection throws
    ''' IndexOutOfRangeException at the first missing index. Rows past those counts are ignored.
    ''' Each named column must exist, or Item throws ArgumentException before any SQL runs, so a
    ''' partial failure never reaches the database.
    ''' </summary>
    Friend Function UpdateS(ByVal senpatsuSDt As DataTable, _
                           ByVal hikaeSDt As DataTable, _
                           ByVal senpatsuKDt As DataTable, _
                           ByVal hikaeKDt As DataTable, _
                           ByVal gameInfoDt As DataTable) As Integer


        'パラメータ設定
        Dim params As New FxParameterList()
        ' Only gameInfoDt.Rows(0) is read, so a table holding several rows contributes just its
        ' first one. Every value is turned into text with ToString first. A DBNull cell becomes an
        ' empty string, so NullHenkan receives the same input for a database null as for an empty
        ' text.
        With params
            .Add("球場名", DbType.String, NullHenkan(gameInfoDt.Rows(0).Item("球場名").ToString))
            .Add("球審", DbType.String, NullHenkan(gameInfoDt.Rows(0).Item("球審").ToString))
            .Add("球審仮名", DbType.String, NullHenkan(gameInfoDt.Rows(0).Item("球審カナ").ToString))
            .Add("一塁", DbType.String, NullHenkan(gameInfoDt.Rows(0).Item("一塁").ToString))
            .Add("一塁仮名", DbType.String, NullHenkan(gameInfoDt.Rows(0).Item("一塁カナ").ToString))
            .Add("二塁", DbType.String, NullHenkan(gameInfoDt.Rows(0).Item("二塁").ToString))
            .Add("二塁仮名", DbType.String, NullHenkan(gameInfoDt.Rows(0).Item("二塁カナ").ToString))
            .Add("三塁", DbType.String, NullHenkan(gameInfoDt.Rows(0).Item("三塁").ToString))
            .Add("三塁仮名", DbType.String, NullHenkan(gameInfoDt.Rows(0).Item("三塁カナ").ToString))
            .Add("記録", DbType.String, NullHenkan(gameInfoDt.Rows(0).Item("記録").ToString))
            .Add("記録仮名", DbType.String, NullHenkan(gameInfoDt.Rows(0).Item("記録カナ").ToString))
            ' The source column name and the parameter name differ on these two lines, so a rename
            ' must keep each pairing as written; the SQL text refers only to the parameter name.
            .Add("放送員", DbType.String, NullHenkan(gameInfoDt.Rows(0).Item("天候").ToString))           '天候→放送員
            .Add("放送員仮名", DbType.String, NullHenkan(gameInfoDt.Rows(0).Item("天候カナ").ToString))   '天候仮名→放送員仮名
            .Add("副審１", DbType.String, NullHenkan(gameInfoDt.Rows(0).Item("副審１").ToString))         '副審1
            .Add("副審１仮名", DbType.String, NullHenkan(gameInfoDt.Rows(0).Item("副審１カナ").ToString)) '副審1仮名
            .Add("副審２", DbType.String, NullHenkan(gameInfoDt.Rows(0).Item("副審２").ToString))         '副審2
            .Add("副審２仮名", DbType.String, NullHenkan(gameInfoDt.Rows(0).Item("副審２カナ").ToString)) '副審2仮名
            ' This is declared as DbType.Int16 even though its value is produced by ToString, so
            ' the bound value is typed as a 16-bit integer and the チーム番号 text must represent one.
            .Add("先攻チーム番号", DbType.Int16, NullHenkan(gameInfoDt.Rows(0).Item("チーム番号").ToString))

            ' Slots 1 to 10 of each 先 group come from senpatsuSDt rows 0 to 9, and slots 11 to 30
            ' come from hikaeSDt rows 0 to 19. For example, 先氏名１５ reads hikaeSDt.Rows(4), because
            ' 15 − 11 = 4. The row order of both tables therefore decides which database column
            ' each entry lands in.
            .Add("先氏名１", DbType.String, NullHenkan(senpatsuSDt.Rows(0).Item("氏名１").ToString))
            .Add("先氏名２", DbType.String, NullHenkan(senpatsuSDt.Rows(1).Item("氏名１").ToString))
            .Add("先氏名３", DbType.String, NullHenkan(senpatsuSDt.Rows(2).Item("氏名１").ToString))
            .Add("先氏名４", DbType.String, NullHenkan(senpatsuSDt.Rows(3).Item("氏名１").ToString))
            .Add("先氏名５", DbType.String, NullHenkan(senpatsuSDt.Rows(4).Item("氏名１").ToString))
            .Add("先氏名６", DbType.String, NullHenkan(senpatsuSDt.Rows(5).Item("氏名１").ToString))
            .Add("先氏名７", DbType.String, NullHenkan(senpatsuSDt.Rows(6).Item("氏名１").ToString))
            .Add("先氏名８", DbType.String, NullHenkan(senpatsuSDt.Rows(7).Item("氏名１").ToString))
            .Add("先氏名９", DbType.String, NullHenkan(senpatsuSDt.Rows(8).Item("氏名１").ToString))
            .Add("先氏名１０", DbType.String, NullHenkan(senpatsuSDt.Rows(9).Item("氏名１").ToString))
            ' From slot 11 the source switches to hikaeSDt, with row index = slot − 11; for
            ' example, slot 11 reads row 0 and slot 30 reads row 19.
            .Add("先氏名１１", DbType.String, NullHenkan(hikaeSDt.Rows(0).Item("氏名１").ToString))
            .Add("先氏名１２", DbType.String, NullHenkan(hikaeSDt.Rows(1).Item("氏名１").ToString))
            .Add("先氏名１３", DbType.String, NullHenkan(hikaeSDt.Rows(2).Item("氏名１").ToString))
            .Add("先氏名１４", DbType.String, NullHenkan(hikaeSDt.Rows(3).Item("氏名１").ToString))
            .Add("先氏名１５", DbType.String, NullHenkan(hikaeSDt.Rows(4).Item("氏名１").ToString))
            .Add("先氏名１６", DbType.String, NullHenkan(hikaeSDt.Rows(5).Item("氏名１").ToString))
            .Add("先氏名１７", DbType.String, NullHenkan(hikaeSDt.Rows(6).Item("氏名１").ToString))
            .Add("先氏名１８", DbType.String, NullHenkan(hikaeSDt.Rows(7).Item("氏名１").ToString))
            .Add("先氏名１９", DbType.String, NullHenkan(hikaeSDt.Rows(8).Item("氏名１").ToString))
            .Add("先氏名２０", DbType.String, NullHenkan(hikaeSDt.Rows(9).Item("氏名１").ToString))
            .Add("先氏名２１", DbType.String, NullHenkan(hikaeSDt.Rows(10).Item("氏名１").ToString))
            .Add("先氏名２２", DbType.String, NullHenkan(hikaeSDt.Rows(11).Item("氏名１").ToString))
            .Add("先氏名２３", DbType.String, NullHenkan(hikaeSDt.Rows(12).Item("氏名１").ToString))
            .Add("先氏名２４", DbType.String, NullHenkan(hikaeSDt.Rows(13).Item("氏名１").ToString))
            .Add("先氏名２５", DbType.String, NullHenkan(hikaeSDt.Rows(14).Item("氏名１").ToString))
            .Add("先氏名２６", DbType.String, NullHenkan(hikaeSDt.Rows(15).Item("氏名１").ToString))
            .Add("先氏名２７", DbType.String, NullHenkan(hikaeSDt.Rows(16).Item("氏名１").ToString))
            .Add("先氏名２８", DbType.String, NullHenkan(hikaeSDt.Rows(17).Item("氏名１").ToString))
            .Add("先氏名２９", DbType.String, NullHenkan(hikaeSDt.Rows(18).Item("氏名１").ToString))
            ' Row 19 is the highest index read from hikaeSDt, which is where the 20-row minimum
            ' comes from.
            .Add("先氏名３０", DbType.String, NullHenkan(hikaeSDt.Rows(19).Item("氏名１").ToString))

            ' This block uses the same 30-slot layout as the 先氏名 block but reads column 背番号１.
            ' Every value is bound as DbType.String rather than as a number.
            .Add("先背番号１", DbType.String, NullHenkan(senpatsuSDt.Rows(0).Item("背番号１").ToString))
            .Add("先背番号２", DbType.String, NullHenkan(senpatsuSDt.Rows(1).Item("背番号１").ToString))
            .Add("先背番号３", DbType.String, NullHenkan(senpatsuSDt.Rows(2).Item("背番号１").ToString))
            .Add("先背番号４", DbType.String, NullHenkan(senpatsuSDt.Rows(3).Item("背番号１").ToString))
            .Add("先背番号５", DbType.String, NullHenkan(senpatsuSDt.Rows(4).Item("背番号１").ToString))
            .Add("先背番号６", DbType.String, NullHenkan(senpatsuSDt.Rows(5).Item("背番号１").ToString))
            .Add("先背番号７", DbType.String, NullHenkan(senpatsuSDt.Rows(6).Item("背番号１").ToString))
            .Add("先背番号８", DbType.String, NullHenkan(senpatsuSDt.Rows(7).Item("背番号１").ToString))
            .Add("先背番号９", DbType.String, NullHenkan(senpatsuSDt.Rows(8).Item("背番号１").ToString))
            .Add("先背番号１０", DbType.String, NullHenkan(senpatsuSDt.Rows(9).Item("背番号１").ToString))
            .Add("先背番号１１", DbType.String, NullHenkan(hikaeSDt.Rows(0).Item("背番号１").ToString))
            .Add("先背番号１２", DbType.String, NullHenkan(hikaeSDt.Rows(1).Item("背番号１").ToString))
            .Add("先背番号１３", DbType.String, NullHenkan(hikaeSDt.Rows(2).Item("背番号１").ToString))
            .Add("先背番号１４", DbType.String, NullHenkan(hikaeSDt.Rows(3).Item("背番号１").ToString))
            .Add("先背番号１５", DbType.String, NullHenkan(hikaeSDt.Rows(4).Item("背番号１").ToString))
            .Add("先背番号１６", DbType.String, NullHenkan(hikaeSDt.Rows(5).Item("背番号１").ToString))
            .Add("先背番号１７", DbType.String, NullHenkan(hikaeSDt.Rows(6).Item("背番号１").ToString))
            .Add("先背番号１８", DbType.String, NullHenkan(hikaeSDt.Rows(7).Item("背番号１").ToString))
            .Add("先背番号１９", DbType.String, NullHenkan(hikaeSDt.Rows(8).Item("背番号１").ToString))
            .Add("先背番号２０", DbType.String, NullHenkan(hikaeSDt.Rows(9).Item("背番号１").ToString))
            .Add("先背番号２１", DbType.String, NullHenkan(hikaeSDt.Rows(10).Item("背番号１").ToString))
            .Add("先背番号２２", DbType.String, NullHenkan(hikaeSDt.Rows(11).Item("背番号１").ToString))
            .Add("先背番号２３", DbType.String, NullHenkan(hikaeSDt.Rows(12).Item("背番号１").ToString))
            .Add("先背番号２４", DbType.String, NullHenkan(hikaeSDt.Rows(13).Item("背番号１").ToString))
            .Add("先背番号２５", DbType.String, NullHenkan(hikaeSDt.Rows(14).Item("背番号１").ToString))
            .Add("先背番号２６", DbType.String, NullHenkan(hikaeSDt.Rows(15).Item("背番号１").ToString))
            .Add("先背番号２７", DbType.String, NullHenkan(hikaeSDt.Rows(16).Item("背番号１").ToString))
            .Add("先背番号２８", DbType.String, NullHenkan(hikaeSDt.Rows(17).Item("背番号１").ToString))
            .Add("先背番号２９", DbType.String, NullHenkan(hikaeSDt.Rows(18).Item("背番号１").ToString))
            .Add("先背番号３０", DbType.String, NullHenkan(hikaeSDt.Rows(19).Item("背番号１").ToString))

            ' Only ten 先位置 slots exist, and all of them come from senpatsuSDt. No 位置１ column is
            ' read from hikaeSDt, so hikaeSDt only needs 氏名１, 背番号１ and 仮名１.
            .Add("先位置１", DbType.String, NullHenkan(senpatsuSDt.Rows(0).Item("位置１").ToString))
            .Add("先位置２", DbType.String, NullHenkan(senpatsuSDt.Rows(1).Item("位置１").ToString))
            .Add("先位置３", DbType.String, NullHenkan(senpatsuSDt.Rows(2).Item("位置１").ToString))
            .Add("先位置４", DbType.String, NullHenkan(senpatsuSDt.Rows(3).Item("位置１").ToString))
            .Add("先位置５", DbType.String, NullHenkan(senpatsuSDt.Rows(4).Item("位置１").ToString))
            .Add("先位置６", DbType.String, NullHenkan(senpatsuSDt.Rows(5).Item("位置１").ToString))
            .Add("先位置７", DbType.String, NullHenkan(senpatsuSDt.Rows(6).Item("位置１").ToString))
            .Add("先位置８", DbType.String, NullHenkan(senpatsuSDt.Rows(7).Item("位置１").ToString))
            .Add("先位置９", DbType.String, NullHenkan(senpatsuSDt.Rows(8).Item("位置１").ToString))
            .Add("先位置１０", DbType.String, NullHenkan(senpatsuSDt.Rows(9).Item("位置１").ToString))
            ' 先仮名 returns to the full 30-slot layout: slots 1 to 10 come from senpatsuSDt rows 0
            ' to 9, and slots 11 to 30 come from hikaeSDt rows 0 to 19.
            .Add("先仮名１", DbType.String, NullHenkan(senpatsuSDt.Rows(0).Item("仮名１").ToString))
            .Add("先仮名２", DbType.String, NullHenkan(senpatsuSDt.Rows(1).Item("仮名１").ToString))
            .Add("先仮名３", DbType.String, NullHenkan(senpatsuSDt.Rows(2).Item("仮名１").ToString))
            .Add("先仮名４", DbType.String, NullHenkan(senpatsuSDt.Rows(3).Item("仮名１").ToString))
            .Add("先仮名５", DbType.String, NullHenkan(senpatsuSDt.Rows(4).Item("仮名１").ToString))
            .Add("先仮名６", DbType.String, NullHenkan(senpatsuSDt.Rows(5).Item("仮名１").ToString))
            .Add("先仮名７", DbType.String, NullHenkan(senpatsuSDt.Rows(6).Item("仮名１").ToString))
            .Add("先仮名８", DbType.String, NullHenkan(senpatsuSDt.Rows(7).Item("仮名１").ToString))
            .Add("先仮名９", DbType.String, NullHenkan(senpatsuSDt.Rows(8).Item("仮名１").ToString))
            .Add("先仮名１０", DbType.String, NullHenkan(senpatsuSDt.Rows(9).Item("仮名１").ToString))
            .Add("先仮名１１", DbType.String, NullHenkan(hikaeSDt.Rows(0).Item("仮名１").ToString))
            .Add("先仮名１２", DbType.String, NullHenkan(hikaeSDt.Rows(1).Item("仮名１").ToString))
            .Add("先仮名１３", DbType.String, NullHenkan(hikaeSDt.Rows(2).Item("仮名１").ToString))
            .Add("先仮名１４", DbType.String, NullHenkan(hikaeSDt.Rows(3).Item("仮名１").ToString))
            .Add("先仮名１５", DbType.String, NullHenkan(hikaeSDt.Rows(4).Item("仮名１").ToString))
            .Add("先仮名１６", DbType.String, NullHenkan(hikaeSDt.Rows(5).Item("仮名１").ToString))
            .Add("先仮名１７", DbType.String, NullHenkan(hikaeSDt.Rows(6).Item("仮名１").ToString))
            .Add("先仮名１８", DbType.String, NullHenkan(hikaeSDt.Rows(7).Item("仮名１").ToString))
            .Add("先仮名１９", DbType.String, NullHenkan(hikaeSDt.Rows(8).Item("仮名１").ToString))
            .Add("先仮名２０", DbType.String, NullHenkan(hikaeSDt.Rows(9).Item("仮名１").ToString))
            .Add("先仮名２１", DbType.String, NullHenkan(hikaeSDt.Rows(10).Item("仮名１").ToString))
            .Add("先仮名２２", DbType.String, NullHenkan(hikaeSDt.Rows(11).Item("仮名１").ToString))
            .Add("先仮名２３", DbType.String, NullHenkan(hikaeSDt.Rows(12).Item("仮名１").ToString))
            .Add("先仮名２４", DbType.String, NullHenkan(hikaeSDt.Rows(13).Item("仮名１").ToString))
            .Add("先仮名２５", DbType.String, NullHenkan(hikaeSDt.Rows(14).Item("仮名１").ToString))
            .Add("先仮名２６", DbType.String, NullHenkan(hikaeSDt.Rows(15).Item("仮名１").ToString))
            .Add("先仮名２７", DbType.String, NullHenkan(hikaeSDt.Rows(16).Item("仮名１").ToString))
            .Add("先仮名２８", DbType.String, NullHenkan(hikaeSDt.Rows(17).Item("仮名１").ToString))
            .Add("先仮名２９", DbType.String, NullHenkan(hikaeSDt.Rows(18).Item("仮名１").ToString))
            .Add("先仮名３０", DbType.String, NullHenkan(hikaeSDt.Rows(19).Item("仮名１").ToString))

            ' The two key parameters are added last, matching the order of their placeholders in
            ' the WHERE clause. The list therefore lines up with the SQL by position as well as by
            ' name, and new columns should be inserted at the same relative place in both.
            .Add("試合番号", DbType.Int16, NullHenkan(gameInfoDt.Rows(0).Item("試合番号").ToString))
            ' 日付 is read from the 試合日 column and formatted by ToString under the current thread
            ' culture before being bound as DbType.Date, so the date text depends on that culture.
            ' If this date and 試合番号 match no existing row, the UPDATE changes nothing.
            .Add("日付", DbType.Date, NullHenkan(gameInfoDt.Rows(0).Item("試合日").ToString))
        End With

        'SQL組立
        Dim sql As New Text.StringBuilder
        ' The SET list names the same parameters in the same sequence as the params block. Every
        ' placeholder needs an identically spelled parameter, including full-width digits such as
        ' １ and ３０, or the names will not match.
        With sql
            ' The colon-prefixed placeholders send every value as a named bind variable instead of
            ' pasting it into the text, so a quote inside a name cannot alter the statement's
            ' structure.
            .AppendLine("UPDATE Ｔ打順表 SET")
            .AppendLine("    球場名         = :球場名")
            .AppendLine(",   球審           = :球審")
            .AppendLine(",   球審仮名       = :球審仮名")
            .AppendLine(",   一塁           = :一塁")
            .AppendLine(",   一塁仮名       = :一塁仮名")
            .AppendLine(",   二塁           = :二塁")
            .AppendLine(",   二塁仮名       = :二塁仮名")
            .AppendLine(",   三塁           = :三塁")
            .AppendLine(",   三塁仮名       = :三塁仮名")
            .AppendLine(",   記録           = :記録")
            .AppendLine(",   記録仮名       = :記録仮名")
            .AppendLine(",   放送員         = :放送員")
            .AppendLine(",   放送員仮名     = :放送員仮名")
            .AppendLine(",   副審１         = :副審１")
            .AppendLine(",   副審１仮名     = :副審１仮名")
            .AppendLine(",   副審２         = :副審２")
            .AppendLine(",   副審２仮名     = :副審２仮名")
            ' 先攻チーム番号 is the only numeric column in the SET list; every other SET column is bound
            ' as a string.
            .AppendLine(",   先攻チーム番号 = :先攻チーム番号")
            .AppendLine(",   先氏名１       = :先氏名１")
            .AppendLine(",   先氏名２       = :先氏名２")
            .AppendLine(",   先氏名３       = :先氏名３")
            .AppendLine(",   先氏名４       = :先氏名４")
            .AppendLine(",   先氏名５       = :先氏名５")
            .AppendLine(",   先氏名６       = :先氏名６")
            .AppendLine(",   先氏名７       = :先氏名７")
            .AppendLine(",   先氏名８       = :先氏名８")
            .AppendLine(",   先氏名９       = :先氏名９")
            .AppendLine(",   先氏名１０     = :先氏名１０")
            .AppendLine(",   先氏名１１     = :先氏名１１")
            .AppendLine(",   先氏名１２     = :先氏名１２")
            .AppendLine(",   先氏名１３     = :先氏名１３")
            .AppendLine(",   先氏名１４     = :先氏名１４")
            .AppendLine(",   先氏名１５     = :先氏名１５")
            .AppendLine(",   先氏名１６     = :先氏名１６")
            .AppendLine(",   先氏名１７     = :先氏名１７")
            .AppendLine(",   先氏名１８     = :先氏名１８")
            .AppendLine(",   先氏名１９     = :先氏名１９")
            .AppendLine(",   先氏名２０     = :先氏名２０")
            .AppendLine(",   先氏名２１     = :先氏名２１")
            .AppendLine(",   先氏名２２     = :先氏名２２")
            .AppendLine(",   先氏名２３     = :先氏名２３")
            .AppendLine(",   先氏名２４     = :先氏名２４")
            .AppendLine(",   先氏名２５     = :先氏名２５")
            .AppendLine(",   先氏名２６     = :先氏名２６")
            .AppendLine(",   先氏名２７     = :先氏名２７")
            .AppendLine(",   先氏名２８     = :先氏名２８")
            .AppendLine(",   先氏名２９     = :先氏名２９")
            .AppendLine(",   先氏名３０     = :先氏名３０")
            ' The 先背番号 block uses slots 1 to 30, the same numbering and sources as the 先氏名 block
            ' above.
            .AppendLine(",   先背番号１     = :先背番号１")
            .AppendLine(",   先背番号２     = :先背番号２")
            .AppendLine(",   先背番号３     = :先背番号３")
            .AppendLine(",   先背番号４     = :先背番号４")
            .AppendLine(",   先背番号５     = :先背番号５")
            .AppendLine(",   先背番号６     = :先背番号６")
            .AppendLine(",   先背番号７     = :先背番号７")
            .AppendLine(",   先背番号８     = :先背番号８")
            .AppendLine(",   先背番号９     = :先背番号９")
            .AppendLine(",   先背番号１０   = :先背番号１０")
            .AppendLine(",   先背番号１１   = :先背番号１１")
            .AppendLine(",   先背番号１２   = :先背番号１２")
            .AppendLine(",   先背番号１３   = :先背番号１３")
            .AppendLine(",   先背番号１４   = :先背番号１４")
            .AppendLine(",   先背番号１５   = :先背番号１５")
            .AppendLine(",   先背番号１６   = :先背番号１６")
            .AppendLine(",   先背番号１７   = :先背番号１７")
            .AppendLine(",   先背番号１８   = :先背番号１８")
            .AppendLine(",   先背番号１９   = :先背番号１９")
            .AppendLine(",   先背番号２０   = :先背番号２０")
            .AppendLine(",   先背番号２１   = :先背番号２１")
            .AppendLine(",   先背番号２２   = :先背番号２２")
            .AppendLine(",   先背番号２３   = :先背番号２３")
            .AppendLine(",   先背番号２４   = :先背番号２４")
            .AppendLine(",   先背番号２５   = :先背番号２５")
            .AppendLine(",   先背番号２６   = :先背番号２６")
            .AppendLine(",   先背番号２７   = :先背番号２７")
            .AppendLine(",   先背番号２８   = :先背番号２８")
            .AppendLine(",   先背番号２９   = :先背番号２９")
            .AppendLine(",   先背番号３０   = :先背番号３０")
            ' The SET list has only ten 先位置 columns, which matches the ten position parameters
            ' added from senpatsuSDt.
            .AppendLine(",   先位置１       = :先位置１")
            .AppendLine(",   先位置２       = :先位置２")
            .AppendLine(",   先位置３       = :先位置３")
            .AppendLine(",   先位置４       = :先位置４")
            .AppendLine(",   先位置５       = :先位置５")
            .AppendLine(",   先位置６       = :先位置６")
            .AppendLine(",   先位置７       = :先位置７")
            .AppendLine(",   先位置８       = :先位置８")
            .AppendLine(",   先位置９       = :先位置９")
            .AppendLine(",   先位置１０     = :先位置１０")
            .AppendLine(",   先仮名１       = :先仮名１")
            .AppendLine(",   先仮名２       = :先仮名２")
            .AppendLine(",   先仮名３       = :先仮名３")
            .AppendLine(",   先仮名４       = :先仮名４")
            .AppendLine(",   先仮名５       = :先仮名５")
            .AppendLine(",   先仮名６       = :先仮名６")
            .AppendLine(",   先仮名７       = :先仮名７")
            .AppendLine(",   先仮名８       = :先仮名８")
            .AppendLine(",   先仮名９       = :先仮名９")
            .AppendLine(",   先仮名１０     = :先仮名１０")
            .AppendLine(",   先仮名１１     = :先仮名１１")
            .AppendLine(",   先仮名１２     = :先仮名１２")
            .AppendLine(",   先仮名１３     = :先仮名１３")
            .AppendLine(",   先仮名１４     = :先仮名１４")
            .AppendLine(",   先仮名１５     = :先仮名１５")
            .AppendLine(",   先仮名１６     = :先仮名１６")
            .AppendLine(",   先仮名１７     = :先仮名１７")
            .AppendLine(",   先仮名１８     = :先仮名１８")
            .AppendLine(",   先仮名１９     = :先仮名１９")
            .AppendLine(",   先仮名２０     = :先仮名２０")
            .AppendLine(",   先仮名２１     = :先仮名２１")
            .AppendLine(",   先仮名２２     = :先仮名２２")
            .AppendLine(",   先仮名２３     = :先仮名２３")
            .AppendLine(",   先仮名２４     = :先仮名２４")
            .AppendLine(",   先仮名２５     = :先仮名２５")
            .AppendLine(",   先仮名２６     = :先仮名２６")
            .AppendLine(",   先仮名２７     = :先仮名２７")
            .AppendLine(",   先仮名２８     = :先仮名２８")
            .AppendLine(",   先仮名２９     = :先仮名２９")
            .AppendLine(",   先仮名３０     = :先仮名３０")
            ' The WHERE clause compares only 試合番号 and 日付, with no version or timestamp column,
            ' which is consistent with the OptimisticLockType.None passed below. Every row sharing
            ' both values receives the same update.
            .AppendLine("WHERE")
            .AppendLine("    試合番号       = :試合番号")
            .AppendLine("AND 日付           = :日付")
        End With

        ' sql.ToString() yields the full statement, with the line breaks added by AppendLine.
        ' DoUpdate receives that text, the parameter list and OptimisticLockType.None, and its
        ' Integer result is returned to the caller unchanged.
        Return DoUpdate(sql.ToString(), params, FxDao.OptimisticLockType.None)
    End Function


End Class
