' Writes the thirty numbered slot values of one DataRow back to the Ｔ打順表_SUB table. UpdateSubS
' copies each slot column of the row into a named, typed parameter list. It then builds a
' parameterised UPDATE whose SET list names the same ninety columns and whose WHERE clause picks
' rows by 試合番号 and 日付. Both go to the inherited DoUpdate, and its Integer result is returned. The
' parameter names and the SQL placeholders are linked only by matching text, so the two blocks
' must be edited together, and the caller's row must carry all ninety-two columns read here.
Partial Public Class Dao_TDAJYUNHYO
    Inherits NC.FX.Data.FxDao

#Region "更新処理：ＵＰＤＡＴＥ"

    ''' <summary>
    ''' 更新処理 Ｔ打順表_SUB
    ''' </summary>
    Friend Function UpdateSubS(ByVal dr As System.Data.DataRow) As Integer

        ' The list ends up with 92 entries. There are thirty each for the 先ＩＤ, 先打方 and 先通算成績番号
        ' slots, numbered one to thirty, then the two key values that only the WHERE clause uses.
        Dim prmList As New NC.Fx.Data.FxParameterList
        ' Every Add has the same shape: parameter name, declared DbType, then the row value passed
        ' through NullHenkan. A new slot column therefore needs one line here and one matching SET
        ' line below.
        With prmList

            ' Each value takes the same path. dr(name) looks the column up by name, and a missing
            ' column makes the DataRow indexer throw ArgumentException before any SQL is built.
            ' ToString turns the cell into text, and whatever NullHenkan returns becomes the
            ' parameter value. The 先ＩＤ slots are declared as Int64, and their names use full-width
            ' digits (１, not 1), exactly as in the column names and placeholders.
            .Add("先ＩＤ１", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ１").ToString()))
            .Add("先ＩＤ２", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ２").ToString()))
            .Add("先ＩＤ３", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ３").ToString()))
            .Add("先ＩＤ４", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ４").ToString()))
            .Add("先ＩＤ５", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ５").ToString()))
            .Add("先ＩＤ６", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ６").ToString()))
            .Add("先ＩＤ７", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ７").ToString()))
            .Add("先ＩＤ８", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ８").ToString()))
            .Add("先ＩＤ９", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ９").ToString()))
            .Add("先ＩＤ１０", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ１０").ToString()))
            .Add("先ＩＤ１１", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ１１").ToString()))
            .Add("先ＩＤ１２", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ１２").ToString()))
            .Add("先ＩＤ１３", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ１３").ToString()))
            .Add("先ＩＤ１４", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ１４").ToString()))
            .Add("先ＩＤ１５", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ１５").ToString()))
            .Add("先ＩＤ１６", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ１６").ToString()))
            .Add("先ＩＤ１７", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ１７").ToString()))
            .Add("先ＩＤ１８", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ１８").ToString()))
            .Add("先ＩＤ１９", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ１９").ToString()))
            .Add("先ＩＤ２０", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ２０").ToString()))
            .Add("先ＩＤ２１", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ２１").ToString()))
            .Add("先ＩＤ２２", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ２２").ToString()))
            .Add("先ＩＤ２３", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ２３").ToString()))
            .Add("先ＩＤ２４", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ２４").ToString()))
            .Add("先ＩＤ２５", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ２５").ToString()))
            .Add("先ＩＤ２６", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ２６").ToString()))
            .Add("先ＩＤ２７", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ２７").ToString()))
            .Add("先ＩＤ２８", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ２８").ToString()))
            .Add("先ＩＤ２９", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ２９").ToString()))
            .Add("先ＩＤ３０", System.Data.DbType.Int64, NullHenkan(dr("先ＩＤ３０").ToString()))
            ' The 先打方 slots are declared as String. For example, with slot 5 the row's 先打方５ cell
            ' feeds the parameter 先打方５, and the SET line 先打方５ = :先打方５ writes it to column 先打方５ of
            ' the matched rows.
            .Add("先打方１", System.Data.DbType.String, NullHenkan(dr("先打方１").ToString()))
            .Add("先打方２", System.Data.DbType.String, NullHenkan(dr("先打方２").ToString()))
            .Add("先打方３", System.Data.DbType.String, NullHenkan(dr("先打方３").ToString()))
            .Add("先打方４", System.Data.DbType.String, NullHenkan(dr("先打方４").ToString()))
            .Add("先打方５", System.Data.DbType.String, NullHenkan(dr("先打方５").ToString()))
            .Add("先打方６", System.Data.DbType.String, NullHenkan(dr("先打方６").ToString()))
            .Add("先打方７", System.Data.DbType.String, NullHenkan(dr("先打方７").ToString()))
            .Add("先打方８", System.Data.DbType.String, NullHenkan(dr("先打方８").ToString()))
            .Add("先打方９", System.Data.DbType.String, NullHenkan(dr("先打方９").ToString()))
            .Add("先打方１０", System.Data.DbType.String, NullHenkan(dr("先打方１０").ToString()))
            .Add("先打方１１", System.Data.DbType.String, NullHenkan(dr("先打方１１").ToString()))
            .Add("先打方１２", System.Data.DbType.String, NullHenkan(dr("先打方１２").ToString()))
            .Add("先打方１３", System.Data.DbType.String, NullHenkan(dr("先打方１３").ToString()))
            .Add("先打方１４", System.Data.DbType.String, NullHenkan(dr("先打方１４").ToString()))
            .Add("先打方１５", System.Data.DbType.String, NullHenkan(dr("先打方１５").ToString()))
            .Add("先打方１６", System.Data.DbType.String, NullHenkan(dr("先打方１６").ToString()))
            .Add("先打方１７", System.Data.DbType.String, NullHenkan(dr("先打方１７").ToString()))
            .Add("先打方１８", System.Data.DbType.String, NullHenkan(dr("先打方１８").ToString()))
            .Add("先打方１９", System.Data.DbType.String, NullHenkan(dr("先打方１９").ToString()))
            .Add("先打方２０", System.Data.DbType.String, NullHenkan(dr("先打方２０").ToString()))
            .Add("先打方２１", System.Data.DbType.String, NullHenkan(dr("先打方２１").ToString()))
            .Add("先打方２２", System.Data.DbType.String, NullHenkan(dr("先打方２２").ToString()))
            .Add("先打方２３", System.Data.DbType.String, NullHenkan(dr("先打方２３").ToString()))
            .Add("先打方２４", System.Data.DbType.String, NullHenkan(dr("先打方２４").ToString()))
            .Add("先打方２５", System.Data.DbType.String, NullHenkan(dr("先打方２５").ToString()))
            .Add("先打方２６", System.Data.DbType.String, NullHenkan(dr("先打方２６").ToString()))
            .Add("先打方２７", System.Data.DbType.String, NullHenkan(dr("先打方２７").ToString()))
            .Add("先打方２８", System.Data.DbType.String, NullHenkan(dr("先打方２８").ToString()))
            .Add("先打方２９", System.Data.DbType.String, NullHenkan(dr("先打方２９").ToString()))
            .Add("先打方３０", System.Data.DbType.String, NullHenkan(dr("先打方３０").ToString()))
            ' The 先通算成績番号 slots are also declared as String. The DbType given here decides how
            ' each value is declared to the database, so a change to a column's type in the table
            ' has to be mirrored in this argument.
            .Add("先通算成績番号１", System.Data.DbType.String, NullHenkan(dr("先通算成績番号１").ToString()))
            .Add("先通算成績番号２", System.Data.DbType.String, NullHenkan(dr("先通算成績番号２").ToString()))
            .Add("先通算成績番号３", System.Data.DbType.String, NullHenkan(dr("先通算成績番号３").ToString()))
            .Add("先通算成績番号４", System.Data.DbType.String, NullHenkan(dr("先通算成績番号４").ToString()))
            .Add("先通算成績番号５", System.Data.DbType.String, NullHenkan(dr("先通算成績番号５").ToString()))
            .Add("先通算成績番号６", System.Data.DbType.String, NullHenkan(dr("先通算成績番号６").ToString()))
            .Add("先通算成績番号７", System.Data.DbType.String, NullHenkan(dr("先通算成績番号７").ToString()))
            .Add("先通算成績番号８", System.Data.DbType.String, NullHenkan(dr("先通算成績番号８").ToString()))
            .Add("先通算成績番号９", System.Data.DbType.String, NullHenkan(dr("先通算成績番号９").ToString()))
            .Add("先通算成績番号１０", System.Data.DbType.String, NullHenkan(dr("先通算成績番号１０").ToString()))
            .Add("先通算成績番号１１", System.Data.DbType.String, NullHenkan(dr("先通算成績番号１１").ToString()))
            .Add("先通算成績番号１２", System.Data.DbType.String, NullHenkan(dr("先通算成績番号１２").ToString()))
            .Add("先通算成績番号１３", System.Data.DbType.String, NullHenkan(dr("先通算成績番号１３").ToString()))
            .Add("先通算成績番号１４", System.Data.DbType.String, NullHenkan(dr("先通算成績番号１４").ToString()))
            .Add("先通算成績番号１５", System.Data.DbType.String, NullHenkan(dr("先通算成績番号１５").ToString()))
            .Add("先通算成績番号１６", System.Data.DbType.String, NullHenkan(dr("先通算成績番号１６").ToString()))
            .Add("先通算成績番号１７", System.Data.DbType.String, NullHenkan(dr("先通算成績番号１７").ToString()))
            .Add("先通算成績番号１８", System.Data.DbType.String, NullHenkan(dr("先通算成績番号１８").ToString()))
            .Add("先通算成績番号１９", System.Data.DbType.String, NullHenkan(dr("先通算成績番号１９").ToString()))
            .Add("先通算成績番号２０", System.Data.DbType.String, NullHenkan(dr("先通算成績番号２０").ToString()))
            .Add("先通算成績番号２１", System.Data.DbType.String, NullHenkan(dr("先通算成績番号２１").ToString()))
            .Add("先通算成績番号２２", System.Data.DbType.String, NullHenkan(dr("先通算成績番号２２").ToString()))
            .Add("先通算成績番号２３", System.Data.DbType.String, NullHenkan(dr("先通算成績番号２３").ToString()))
            .Add("先通算成績番号２４", System.Data.DbType.String, NullHenkan(dr("先通算成績番号２４").ToString()))
            .Add("先通算成績番号２５", System.Data.DbType.String, NullHenkan(dr("先通算成績番号２５").ToString()))
            .Add("先通算成績番号２６", System.Data.DbType.String, NullHenkan(dr("先通算成績番号２６").ToString()))
            .Add("先通算成績番号２７", System.Data.DbType.String, NullHenkan(dr("先通算成績番号２７").ToString()))
            .Add("先通算成績番号２８", System.Data.DbType.String, NullHenkan(dr("先通算成績番号２８").ToString()))
            .Add("先通算成績番号２９", System.Data.DbType.String, NullHenkan(dr("先通算成績番号２９").ToString()))
            .Add("先通算成績番号３０", System.Data.DbType.String, NullHenkan(dr("先通算成績番号３０").ToString()))
            ' 試合番号 (declared Int16) and 日付 (declared Date) are not in the SET list. They only
            ' choose which rows change, so this method never alters either key, even if the row
            ' holds new values for them.
            .Add("試合番号", System.Data.DbType.Int16, NullHenkan(dr("試合番号").ToString()))
            ' If the 日付 column holds a DateTime, ToString renders it in the current culture's date
            ' format. The text that NullHenkan receives for this key therefore depends on the
            ' culture of the calling thread.
            .Add("日付", System.Data.DbType.Date, NullHenkan(dr("日付").ToString()))

        End With

        ' The statement is assembled piece by piece. AppendLine ends each piece with a newline,
        ' which keeps the column names and keywords separated even though no piece carries a
        ' trailing space.
        Dim strSQL As New System.Text.StringBuilder
        With strSQL
            ' Only the first SET line (先ＩＤ１) lacks the leading comma. Every later line starts with
            ' ",", so adding or removing a slot touches just its own line, unless that slot is the
            ' first.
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
            ' The 先打方 block follows the 先ＩＤ block in the same slot order one to thirty. The order
            ' of SET assignments does not change the result, since each column is assigned from
            ' its own named parameter.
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
            ' The 先通算成績番号 block completes the ninety assignments. The extra spaces only align the
            ' text and have no effect on the statement.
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
            ' Rows are matched on both keys together. If no row has that 試合番号 and 日付 pair, nothing
            ' is changed. If several rows share the pair, each of them receives the same ninety
            ' values.
            .AppendLine("WHERE")
            ' The :name placeholders are bound by name to the entries added above. A placeholder
            ' that has no parameter of exactly the same spelling, including full-width digits,
            ' will not bind.
            .AppendLine("    試合番号           = :試合番号")
            .AppendLine("AND 日付               = :日付")
        End With

        ' DoUpdate receives the finished SQL text and the parameter list, with
        ' OptimisticLockType.None, so no optimistic-lock mode is requested from the base class for
        ' this update. The Integer it returns is passed straight back to the caller unchanged.
        Return MyBase.DoUpdate(strSQL.ToString, prmList, NC.Fx.Data.FxDao.OptimisticLockType.None)

    End Function

#End Region

End Class
