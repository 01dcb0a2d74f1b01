' Updates rows of Ｔ打順表_SUB and deletes rows from T打順表 and T打順表_SUB, always matching rows on the
' pair 試合番号 and 日付. Each method fills an FxParameterList with named values and builds SQL text in
' a StringBuilder whose :name placeholders use those same names. It then hands both to the
' inherited DoUpdate or DoDelete and returns that call's Integer. UpdateSubK rewrites all thirty
' slots of three column groups in one statement. UpdateSubOneplayer rewrites the 打方 and 通算成績番号 of
' a single slot, chosen by each row's KBN and INDEX; its DataTable overload runs the DataRow
' overload once per row and adds up the results. No state is kept between calls, so the row or key
' passed in is the only input.
Imports System.Text
Imports NC.Fx.Data
Imports NCCommonLib
Imports NC.Fx

Partial Public Class Dao_TDAJYUNHYO
    Inherits FxDao

#Region "T打順表_SUB"

    '*******************************************************
    '   T打順表_SUB UPDATE処理
    '*******************************************************
    Friend Function UpdateSubK(ByVal dr As DataRow) As Integer

        ' Collects 92 named values: thirty 後ＩＤ as Int64, thirty 後打方 and thirty 後通算成績番号 as String,
        ' then the two key columns. Every cell is read by column name, so the DataRow must carry
        ' all 92 columns or the indexer throws before any SQL is built. Each cell is turned to
        ' text and passed through NullHenkan; a DBNull cell reaches NullHenkan as an empty string,
        ' so NullHenkan's result decides what the database receives for it.
        Dim prm As New FxParameterList
        With prm

            '後ＩＤ１
            .Add("後ＩＤ１", DbType.Int64, NullHenkan(dr("後ＩＤ１").ToString))
            '後ＩＤ２
            .Add("後ＩＤ２", DbType.Int64, NullHenkan(dr("後ＩＤ２").ToString))
            '後ＩＤ３
            .Add("後ＩＤ３", DbType.Int64, NullHenkan(dr("後ＩＤ３").ToString))
            '後ＩＤ４
            .Add("後ＩＤ４", DbType.Int64, NullHenkan(dr("後ＩＤ４").ToString))
            '後ＩＤ５
            .Add("後ＩＤ５", DbType.Int64, NullHenkan(dr("後ＩＤ５").ToString))
            '後ＩＤ６
            .Add("後ＩＤ６", DbType.Int64, NullHenkan(dr("後ＩＤ６").ToString))
            '後ＩＤ７
            .Add("後ＩＤ７", DbType.Int64, NullHenkan(dr("後ＩＤ７").ToString))
            '後ＩＤ８
            .Add("後ＩＤ８", DbType.Int64, NullHenkan(dr("後ＩＤ８").ToString))
            '後ＩＤ９
            .Add("後ＩＤ９", DbType.Int64, NullHenkan(dr("後ＩＤ９").ToString))
            '後ＩＤ１０
            .Add("後ＩＤ１０", DbType.Int64, NullHenkan(dr("後ＩＤ１０").ToString))
            '後ＩＤ１１
            .Add("後ＩＤ１１", DbType.Int64, NullHenkan(dr("後ＩＤ１１").ToString))
            '後ＩＤ１２
            .Add("後ＩＤ１２", DbType.Int64, NullHenkan(dr("後ＩＤ１２").ToString))
            '後ＩＤ１３
            .Add("後ＩＤ１３", DbType.Int64, NullHenkan(dr("後ＩＤ１３").ToString))
            '後ＩＤ１４
            .Add("後ＩＤ１４", DbType.Int64, NullHenkan(dr("後ＩＤ１４").ToString))
            '後ＩＤ１５
            .Add("後ＩＤ１５", DbType.Int64, NullHenkan(dr("後ＩＤ１５").ToString))
            '後ＩＤ１６
            .Add("後ＩＤ１６", DbType.Int64, NullHenkan(dr("後ＩＤ１６").ToString))
            '後ＩＤ１７
            .Add("後ＩＤ１７", DbType.Int64, NullHenkan(dr("後ＩＤ１７").ToString))
            '後ＩＤ１８
            .Add("後ＩＤ１８", DbType.Int64, NullHenkan(dr("後ＩＤ１８").ToString))
            '後ＩＤ１９
            .Add("後ＩＤ１９", DbType.Int64, NullHenkan(dr("後ＩＤ１９").ToString))
            '後ＩＤ２０
            .Add("後ＩＤ２０", DbType.Int64, NullHenkan(dr("後ＩＤ２０").ToString))
            '後ＩＤ２１
            .Add("後ＩＤ２１", DbType.Int64, NullHenkan(dr("後ＩＤ２１").ToString))
            '後ＩＤ２２
            .Add("後ＩＤ２２", DbType.Int64, NullHenkan(dr("後ＩＤ２２").ToString))
            '後ＩＤ２３
            .Add("後ＩＤ２３", DbType.Int64, NullHenkan(dr("後ＩＤ２３").ToString))
            '後ＩＤ２４
            .Add("後ＩＤ２４", DbType.Int64, NullHenkan(dr("後ＩＤ２４").ToString))
            '後ＩＤ２５
            .Add("後ＩＤ２５", DbType.Int64, NullHenkan(dr("後ＩＤ２５").ToString))
            '後ＩＤ２６
            .Add("後ＩＤ２６", DbType.Int64, NullHenkan(dr("後ＩＤ２６").ToString))
            '後ＩＤ２７
            .Add("後ＩＤ２７", DbType.Int64, NullHenkan(dr("後ＩＤ２７").ToString))
            '後ＩＤ２８
            .Add("後ＩＤ２８", DbType.Int64, NullHenkan(dr("後ＩＤ２８").ToString))
            '後ＩＤ２９
            .Add("後ＩＤ２９", DbType.Int64, NullHenkan(dr("後ＩＤ２９").ToString))
            '後ＩＤ３０
            .Add("後ＩＤ３０", DbType.Int64, NullHenkan(dr("後ＩＤ３０").ToString))

            '後打方１
            .Add("後打方１", DbType.String, NullHenkan(dr("後打方１").ToString))
            '後打方２
            .Add("後打方２", DbType.String, NullHenkan(dr("後打方２").ToString))
            '後打方３
            .Add("後打方３", DbType.String, NullHenkan(dr("後打方３").ToString))
            '後打方４
            .Add("後打方４", DbType.String, NullHenkan(dr("後打方４").ToString))
            '後打方５
            .Add("後打方５", DbType.String, NullHenkan(dr("後打方５").ToString))
            '後打方６
            .Add("後打方６", DbType.String, NullHenkan(dr("後打方６").ToString))
            '後打方７
            .Add("後打方７", DbType.String, NullHenkan(dr("後打方７").ToString))
            '後打方８
            .Add("後打方８", DbType.String, NullHenkan(dr("後打方８").ToString))
            '後打方９
            .Add("後打方９", DbType.String, NullHenkan(dr("後打方９").ToString))
            '後打方１０
            .Add("後打方１０", DbType.String, NullHenkan(dr("後打方１０").ToString))
            '後打方１１
            .Add("後打方１１", DbType.String, NullHenkan(dr("後打方１１").ToString))
            '後打方１２
            .Add("後打方１２", DbType.String, NullHenkan(dr("後打方１２").ToString))
            '後打方１３
            .Add("後打方１３", DbType.String, NullHenkan(dr("後打方１３").ToString))
            '後打方１４
            .Add("後打方１４", DbType.String, NullHenkan(dr("後打方１４").ToString))
            '後打方１５
            .Add("後打方１５", DbType.String, NullHenkan(dr("後打方１５").ToString))
            '後打方１６
            .Add("後打方１６", DbType.String, NullHenkan(dr("後打方１６").ToString))
            '後打方１７
            .Add("後打方１７", DbType.String, NullHenkan(dr("後打方１７").ToString))
            '後打方１８
            .Add("後打方１８", DbType.String, NullHenkan(dr("後打方１８").ToString))
            '後打方１９
            .Add("後打方１９", DbType.String, NullHenkan(dr("後打方１９").ToString))
            '後打方２０
            .Add("後打方２０", DbType.String, NullHenkan(dr("後打方２０").ToString))
            '後打方２１
            .Add("後打方２１", DbType.String, NullHenkan(dr("後打方２１").ToString))
            '後打方２２
            .Add("後打方２２", DbType.String, NullHenkan(dr("後打方２２").ToString))
            '後打方２３
            .Add("後打方２３", DbType.String, NullHenkan(dr("後打方２３").ToString))
            '後打方２４
            .Add("後打方２４", DbType.String, NullHenkan(dr("後打方２４").ToString))
            '後打方２５
            .Add("後打方２５", DbType.String, NullHenkan(dr("後打方２５").ToString))
            '後打方２６
            .Add("後打方２６", DbType.String, NullHenkan(dr("後打方２６").ToString))
            '後打方２７
            .Add("後打方２７", DbType.String, NullHenkan(dr("後打方２７").ToString))
            '後打方２８
            .Add("後打方２８", DbType.String, NullHenkan(dr("後打方２８").ToString))
            '後打方２９
            .Add("後打方２９", DbType.String, NullHenkan(dr("後打方２９").ToString))
            '後打方３０
            .Add("後打方３０", DbType.String, NullHenkan(dr("後打方３０").ToString))

            '後通算成績番号１
            .Add("後通算成績番号１", DbType.String, NullHenkan(dr("後通算成績番号１").ToString))
            '後通算成績番号２
            .Add("後通算成績番号２", DbType.String, NullHenkan(dr("後通算成績番号２").ToString))
            '後通算成績番号３
            .Add("後通算成績番号３", DbType.String, NullHenkan(dr("後通算成績番号３").ToString))
            '後通算成績番号４
            .Add("後通算成績番号４", DbType.String, NullHenkan(dr("後通算成績番号４").ToString))
            '後通算成績番号５
            .Add("後通算成績番号５", DbType.String, NullHenkan(dr("後通算成績番号５").ToString))
            '後通算成績番号６
            .Add("後通算成績番号６", DbType.String, NullHenkan(dr("後通算成績番号６").ToString))
            '後通算成績番号７
            .Add("後通算成績番号７", DbType.String, NullHenkan(dr("後通算成績番号７").ToString))
            '後通算成績番号８
            .Add("後通算成績番号８", DbType.String, NullHenkan(dr("後通算成績番号８").ToString))
            '後通算成績番号９
            .Add("後通算成績番号９", DbType.String, NullHenkan(dr("後通算成績番号９").ToString))
            '後通算成績番号１０
            .Add("後通算成績番号１０", DbType.String, NullHenkan(dr("後通算成績番号１０").ToString))
            '後通算成績番号１１
            .Add("後通算成績番号１１", DbType.String, NullHenkan(dr("後通算成績番号１１").ToString))
            '後通算成績番号１２
            .Add("後通算成績番号１２", DbType.String, NullHenkan(dr("後通算成績番号１２").ToString))
            '後通算成績番号１３
            .Add("後通算成績番号１３", DbType.String, NullHenkan(dr("後通算成績番号１３").ToString))
            '後通算成績番号１４
            .Add("後通算成績番号１４", DbType.String, NullHenkan(dr("後通算成績番号１４").ToString))
            '後通算成績番号１５
            .Add("後通算成績番号１５", DbType.String, NullHenkan(dr("後通算成績番号１５").ToString))
            '後通算成績番号１６
            .Add("後通算成績番号１６", DbType.String, NullHenkan(dr("後通算成績番号１６").ToString))
            '後通算成績番号１７
            .Add("後通算成績番号１７", DbType.String, NullHenkan(dr("後通算成績番号１７").ToString))
            '後通算成績番号１８
            .Add("後通算成績番号１８", DbType.String, NullHenkan(dr("後通算成績番号１８").ToString))
            '後通算成績番号１９
            .Add("後通算成績番号１９", DbType.String, NullHenkan(dr("後通算成績番号１９").ToString))
            '後通算成績番号２０
            .Add("後通算成績番号２０", DbType.String, NullHenkan(dr("後通算成績番号２０").ToString))
            '後通算成績番号２１
            .Add("後通算成績番号２１", DbType.String, NullHenkan(dr("後通算成績番号２１").ToString))
            '後通算成績番号２２
            .Add("後通算成績番号２２", DbType.String, NullHenkan(dr("後通算成績番号２２").ToString))
            '後通算成績番号２３
            .Add("後通算成績番号２３", DbType.String, NullHenkan(dr("後通算成績番号２３").ToString))
            '後通算成績番号２４
            .Add("後通算成績番号２４", DbType.String, NullHenkan(dr("後通算成績番号２４").ToString))
            '後通算成績番号２５
            .Add("後通算成績番号２５", DbType.String, NullHenkan(dr("後通算成績番号２５").ToString))
            '後通算成績番号２６
            .Add("後通算成績番号２６", DbType.String, NullHenkan(dr("後通算成績番号２６").ToString))
            '後通算成績番号２７
            .Add("後通算成績番号２７", DbType.String, NullHenkan(dr("後通算成績番号２７").ToString))
            '後通算成績番号２８
            .Add("後通算成績番号２８", DbType.String, NullHenkan(dr("後通算成績番号２８").ToString))
            '後通算成績番号２９
            .Add("後通算成績番号２９", DbType.String, NullHenkan(dr("後通算成績番号２９").ToString))
            '後通算成績番号３０
            .Add("後通算成績番号３０", DbType.String, NullHenkan(dr("後通算成績番号３０").ToString))

            '試合番号
            .Add("試合番号", DbType.Int16, NullHenkan(dr("試合番号").ToString))
            '日付
            .Add("日付", DbType.Date, NullHenkan(dr("日付").ToString))
        End With

        ' Each SET line pairs a column with the placeholder of the same name in prm, so a column
        ' added or removed here must be added or removed in the parameter block above as well.
        Dim sql As New StringBuilder
        With sql
            .AppendLine("UPDATE Ｔ打順表_SUB SET")
            .AppendLine("    後ＩＤ１           = :後ＩＤ１")
            .AppendLine(",   後ＩＤ２           = :後ＩＤ２")
            .AppendLine(",   後ＩＤ３           = :後ＩＤ３")
            .AppendLine(",   後ＩＤ４           = :後ＩＤ４")
            .AppendLine(",   後ＩＤ５           = :後ＩＤ５")
            .AppendLine(",   後ＩＤ６           = :後ＩＤ６")
            .AppendLine(",   後ＩＤ７           = :後ＩＤ７")
            .AppendLine(",   後ＩＤ８           = :後ＩＤ８")
            .AppendLine(",   後ＩＤ９           = :後ＩＤ９")
            .AppendLine(",   後ＩＤ１０         = :後ＩＤ１０")
            .AppendLine(",   後ＩＤ１１         = :後ＩＤ１１")
            .AppendLine(",   後ＩＤ１２         = :後ＩＤ１２")
            .AppendLine(",   後ＩＤ１３         = :後ＩＤ１３")
            .AppendLine(",   後ＩＤ１４         = :後ＩＤ１４")
            .AppendLine(",   後ＩＤ１５         = :後ＩＤ１５")
            .AppendLine(",   後ＩＤ１６         = :後ＩＤ１６")
            .AppendLine(",   後ＩＤ１７         = :後ＩＤ１７")
            .AppendLine(",   後ＩＤ１８         = :後ＩＤ１８")
            .AppendLine(",   後ＩＤ１９         = :後ＩＤ１９")
            .AppendLine(",   後ＩＤ２０         = :後ＩＤ２０")
            .AppendLine(",   後ＩＤ２１         = :後ＩＤ２１")
            .AppendLine(",   後ＩＤ２２         = :後ＩＤ２２")
            .AppendLine(",   後ＩＤ２３         = :後ＩＤ２３")
            .AppendLine(",   後ＩＤ２４         = :後ＩＤ２４")
            .AppendLine(",   後ＩＤ２５         = :後ＩＤ２５")
            .AppendLine(",   後ＩＤ２６         = :後ＩＤ２６")
            .AppendLine(",   後ＩＤ２７         = :後ＩＤ２７")
            .AppendLine(",   後ＩＤ２８         = :後ＩＤ２８")
            .AppendLine(",   後ＩＤ２９         = :後ＩＤ２９")
            .AppendLine(",   後ＩＤ３０         = :後ＩＤ３０")
            .AppendLine(",   後打方１           = :後打方１")
            .AppendLine(",   後打方２           = :後打方２")
            .AppendLine(",   後打方３           = :後打方３")
            .AppendLine(",   後打方４           = :後打方４")
            .AppendLine(",   後打方５           = :後打方５")
            .AppendLine(",   後打方６           = :後打方６")
            .AppendLine(",   後打方７           = :後打方７")
            .AppendLine(",   後打方８           = :後打方８")
            .AppendLine(",   後打方９           = :後打方９")
            .AppendLine(",   後打方１０         = :後打方１０")
            .AppendLine(",   後打方１１         = :後打方１１")
            .AppendLine(",   後打方１２         = :後打方１２")
            .AppendLine(",   後打方１３         = :後打方１３")
            .AppendLine(",   後打方１４         = :後打方１４")
            .AppendLine(",   後打方１５         = :後打方１５")
            .AppendLine(",   後打方１６         = :後打方１６")
            .AppendLine(",   後打方１７         = :後打方１７")
            .AppendLine(",   後打方１８         = :後打方１８")
            .AppendLine(",   後打方１９         = :後打方１９")
            .AppendLine(",   後打方２０         = :後打方２０")
            .AppendLine(",   後打方２１         = :後打方２１")
            .AppendLine(",   後打方２２         = :後打方２２")
            .AppendLine(",   後打方２３         = :後打方２３")
            .AppendLine(",   後打方２４         = :後打方２４")
            .AppendLine(",   後打方２５         = :後打方２５")
            .AppendLine(",   後打方２６         = :後打方２６")
            .AppendLine(",   後打方２７         = :後打方２７")
            .AppendLine(",   後打方２８         = :後打方２８")
            .AppendLine(",   後打方２９         = :後打方２９")
            .AppendLine(",   後打方３０         = :後打方３０")
            .AppendLine(",   後通算成績番号１   = :後通算成績番号１")
            .AppendLine(",   後通算成績番号２   = :後通算成績番号２")
            .AppendLine(",   後通算成績番号３   = :後通算成績番号３")
            .AppendLine(",   後通算成績番号４   = :後通算成績番号４")
            .AppendLine(",   後通算成績番号５   = :後通算成績番号５")
            .AppendLine(",   後通算成績番号６   = :後通算成績番号６")
            .AppendLine(",   後通算成績番号７   = :後通算成績番号７")
            .AppendLine(",   後通算成績番号８   = :後通算成績番号８")
            .AppendLine(",   後通算成績番号９   = :後通算成績番号９")
            .AppendLine(",   後通算成績番号１０ = :後通算成績番号１０")
            .AppendLine(",   後通算成績番号１１ = :後通算成績番号１１")
            .AppendLine(",   後通算成績番号１２ = :後通算成績番号１２")
            .AppendLine(",   後通算成績番号１３ = :後通算成績番号１３")
            .AppendLine(",   後通算成績番号１４ = :後通算成績番号１４")
            .AppendLine(",   後通算成績番号１５ = :後通算成績番号１５")
            .AppendLine(",   後通算成績番号１６ = :後通算成績番号１６")
            .AppendLine(",   後通算成績番号１７ = :後通算成績番号１７")
            .AppendLine(",   後通算成績番号１８ = :後通算成績番号１８")
            .AppendLine(",   後通算成績番号１９ = :後通算成績番号１９")
            .AppendLine(",   後通算成績番号２０ = :後通算成績番号２０")
            .AppendLine(",   後通算成績番号２１ = :後通算成績番号２１")
            .AppendLine(",   後通算成績番号２２ = :後通算成績番号２２")
            .AppendLine(",   後通算成績番号２３ = :後通算成績番号２３")
            .AppendLine(",   後通算成績番号２４ = :後通算成績番号２４")
            .AppendLine(",   後通算成績番号２５ = :後通算成績番号２５")
            .AppendLine(",   後通算成績番号２６ = :後通算成績番号２６")
            .AppendLine(",   後通算成績番号２７ = :後通算成績番号２７")
            .AppendLine(",   後通算成績番号２８ = :後通算成績番号２８")
            .AppendLine(",   後通算成績番号２９ = :後通算成績番号２９")
            .AppendLine(",   後通算成績番号３０ = :後通算成績番号３０")
            ' The WHERE clause uses both 試合番号 and 日付, so every row sharing that pair is
            ' overwritten, and a pair with no row changes nothing. The key values come from the
            ' same DataRow as the new data.
            .AppendLine("WHERE")
            .AppendLine("    試合番号           = :試合番号")
            ' :日付 is bound to a DbType.Date parameter built from the row's 日付 text, so that text
            ' must be something the data layer can convert to a date.
            .AppendLine("AND 日付               = :日付")
        End With

        ' The statement text and its parameter list go to DoUpdate together, and DoUpdate's
        ' Integer is returned unchanged.
        Return Me.DoUpdate(sql.ToString, prm)
    End Function

    '*******************************************************
    '   T打順表_SUB UPDATE処理
    '*******************************************************
    Friend Function UpdateSubOneplayer(ByVal dt As DataTable) As Integer
        ' Running total of the Integer each per-row call returns; it stays 0 for a table with no
        ' rows, because the loop body then never runs.
        Dim intCnt As Integer = 0
        ' Rows are sent one at a time in table order, each as its own UPDATE. A later row with the
        ' same 試合番号, 日付, KBN and INDEX as an earlier one overwrites it. An exception in any row
        ' stops the loop after the earlier rows have already been passed to DoUpdate.
        For intIdx As Integer = 0 To dt.Rows.Count - 1
            ' Overload resolution picks the DataRow version because dt.Rows(intIdx) is a DataRow,
            ' so this call does not recurse into the DataTable version.
            intCnt += UpdateSubOneplayer(dt.Rows(intIdx))
        Next
        ' The sum of every row's result; for example, three rows returning 1, 1 and 0 give 2.
        Return intCnt
    End Function

    '*******************************************************
    '   T打順表_SUB UPDATE処理
    '*******************************************************
    Friend Function UpdateSubOneplayer(ByVal dr As DataRow) As Integer

        ' The target column is named at run time from three parts: the row's KBN text, then 打方 or
        ' 通算成績番号, then its INDEX text. With KBN 後 and INDEX ３, the value is read from the row's
        ' 後打方３ cell and written to the table's 後打方３ column. An INDEX of half-width 3 would instead
        ' name 後打方3, which is not one of the columns UpdateSubK writes. The row must hold KBN,
        ' INDEX, both composed columns and both keys, or the indexer throws before any SQL runs.
        Dim prm As New FxParameterList
        ' The placeholders stay fixed as :打方 and :通算成績番号 whichever slot is chosen; only the column
        ' names in the SQL text change.
        With prm

            '後打方(oneplayer)
            .Add("打方", DbType.String, NullHenkan(dr(dr("KBN").ToString & "打方" & dr("INDEX").ToString).ToString))
            '後通算成績番号(oneplayer)
            .Add("通算成績番号", DbType.String, NullHenkan(dr(dr("KBN").ToString & "通算成績番号" & dr("INDEX").ToString).ToString))

            '試合番号
            .Add("試合番号", DbType.Int16, NullHenkan(dr("試合番号").ToString))
            '日付
            .Add("日付", DbType.Date, NullHenkan(dr("日付").ToString))
        End With

        Dim sql As New StringBuilder
        With sql
            .AppendLine("UPDATE Ｔ打順表_SUB SET")
            ' KBN and INDEX are written into the statement text rather than passed as parameters,
            ' so together they must form the name of an existing column of Ｔ打順表_SUB for the UPDATE
            ' to run.
            .AppendLine("    " & dr("KBN").ToString & "打方" & dr("INDEX").ToString & "          = :打方")
            ' Built from the same KBN and INDEX as the line above, so the 打方 and 通算成績番号 of one
            ' slot always change together and no other column of the row is touched.
            .AppendLine(",   " & dr("KBN").ToString & "通算成績番号" & dr("INDEX").ToString & "  = :通算成績番号")
            .AppendLine("WHERE")
            ' Uses the same key pair as UpdateSubK, so each call changes every row with that 試合番号
            ' and 日付.
            .AppendLine("    試合番号 = :試合番号")
            .AppendLine("AND 日付     = :日付")
        End With

        ' Returns DoUpdate's Integer for this one statement; the DataTable overload adds these
        ' values up.
        Return Me.DoUpdate(sql.ToString, prm)
    End Function


    '*******************************************************
    '   T打順表 DELETE処理
    '*******************************************************
    Friend Function Delete(ByVal gameNo As Integer, ByVal gameDay As String) As Integer

        ' Unlike the update methods, the key comes straight from the arguments without going
        ' through NullHenkan. gameNo is an Integer but is sent as Int16, so it has to lie within
        ' -32768 to 32767. gameDay is a String sent as a Date, so it must be text the data layer
        ' can convert to a date.
        Dim prm As New FxParameterList
        With prm


            '試合番号
            .Add("試合番号", DbType.Int16, gameNo)
            '日付
            .Add("日付", DbType.Date, gameDay)
        End With

        ' Removes every T打順表 row with the given 試合番号 and 日付. It does not touch T打順表_SUB; DeleteSub
        ' clears that table using the same key.
        Dim sql As New StringBuilder
        With sql
            .AppendLine("DELETE")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    T打順表")
            .AppendLine("WHERE")
            .AppendLine("    試合番号 = :試合番号")
            .AppendLine("AND 日付     = :日付")
        End With

        ' DoDelete's Integer is returned unchanged; a key that matches no rows deletes nothing.
        Return Me.DoDelete(sql.ToString, prm)
    End Function

    '*******************************************************
    '   T打順表_SUB DELETE処理
    '*******************************************************
    Friend Function DeleteSub(ByVal gameNo As Integer, ByVal gameDay As String) As Integer

        ' Handles the key the same way as Delete: gameNo must fit in Int16 and gameDay must
        ' convert to a date.
        Dim prm As New FxParameterList
        With prm


            '試合番号
            .Add("試合番号", DbType.Int16, gameNo)
            '日付
            .Add("日付", DbType.Date, gameDay)
        End With

        ' The same statement as in Delete, aimed at T打順表_SUB. Calling either delete leaves the
        ' other table's rows for that key in place.
        Dim sql As New StringBuilder
        With sql
            .AppendLine("DELETE")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    T打順表_SUB")
            .AppendLine("WHERE")
            .AppendLine("    試合番号 = :試合番号")
            .AppendLine("AND 日付     = :日付")
        End With

        ' Returns DoDelete's Integer for the T打順表_SUB statement.
        Return Me.DoDelete(sql.ToString, prm)
    End Function

#End Region

End Class
