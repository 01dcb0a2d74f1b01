Imports System.Data.SqlTypes
Imports System.Text

''' <summary>
''' Reads and rewrites the Ｔ記録今回 table through the FxDao helpers DoFill, DoDelete and DoInsert.
''' Every read returns 記録表示 under the alias 記録. Both Insert overloads take it back from a 記録 column
''' or parameter.
''' </summary>
Public Class Dao_TKIROKU_KONKAI
    Inherits NC.Fx.Data.FxDao

#Region " コンストラクタ "

    ''' <summary>
    ''' The three constructors only forward their argument to FxDao and add no state of their own.
    ''' </summary>
    Public Sub New()
        ' The parameterless form passes nothing on, so the connection is whatever FxDao's own
        ' parameterless constructor picks. No member of this class reads a connection setting
        ' itself.
        MyBase.New()
    End Sub
    ''' <summary>
    ''' This is the only constructor shown that takes a caller's FxTransaction. Code that wants
    ''' Delete and the later Insert calls to run under one transaction it controls must build the
    ''' DAO this way.
    ''' </summary>
    Public Sub New(ByVal transaction As NC.Fx.Data.FxTransaction)
        MyBase.New(transaction)
    End Sub
    ''' <summary>
    ''' The name goes to FxDao unchanged. Nothing here checks it, so an empty or unknown name only
    ''' shows up when FxDao uses it.
    ''' </summary>
    Public Sub New(ByVal connectionDefinitionName As String)
        MyBase.New(connectionDefinitionName)
    End Sub

#End Region

#Region " 登録されている人数の取得 "

    ''' <summary>
    ''' PlayerCnt reads the 選手 table, not Ｔ記録今回, and takes no filter. A caller gets the count from
    ''' the single cell of the first row. It must use the column name MENBER_COUNT exactly as
    ''' spelled.
    ''' </summary>
    Friend Function PlayerCnt() As DataTable
        Dim sql As New System.Text.StringBuilder

        With sql
            ' COUNT(*) always yields exactly one row, holding 0 when 選手 is empty. The returned
            ' table therefore has one row with the column MENBER_COUNT.
            .AppendLine(" SELECT COUNT(*) AS MENBER_COUNT FROM 選手 ")
        End With

        ' DoFill gets the SQL text alone because the statement has no placeholders. The DataTable
        ' it returns goes back to the caller unchanged.
        Return Me.DoFill(sql.ToString())
    End Function

#End Region

#Region " 全件取得 "

    ''' <summary>
    ''' Ｔ記録今回から全件取得します。
    ''' </summary>
    Friend Function FillAllItemSort() As DataTable
        ' Returns the 13 display columns, filtered by the blank-record rule below. FillAll returns
        ' every row with four more columns: 記録番号, 記録率, 時間 and 大会名.
        Dim sql As New System.Text.StringBuilder

        ' Each fragment is added with AppendLine, so a line break separates it from the next one.
        ' That break is what keeps keywords apart. With Append, "Ｔ記録今回" followed by "WHERE" would
        ' run together as "Ｔ記録今回WHERE" and break the statement.
        With sql
            .AppendLine("SELECT")
            .AppendLine("    区分")
            .AppendLine(",   項目ＩＤ")
            .AppendLine(",   項目")
            ' These 13 columns are exactly the 13 names that Insert(DataRow) reads, 記録 included,
            ' so a row from this table can be passed to that overload as it stands. None of the
            ' Fill reads returns チーム名, so a table from them needs that column added before it can
            ' go to Insert(DataTable).
            .AppendLine(",   記録表示 AS 記録")
            .AppendLine(",   試合番号")
            .AppendLine(",   チーム名１")
            .AppendLine(",   チーム名２")
            .AppendLine(",   先合計")
            .AppendLine(",   後合計")
            .AppendLine(",   イニング")
            .AppendLine(",   年度")
            .AppendLine(",   記録１")
            .AppendLine(",   記録２")
            .AppendLine("FROM")
            .AppendLine("    Ｔ記録今回")
            ' When 記録表示 is NULL, the LEN test yields NULL rather than true. The ISNULL test is
            ' then the one that makes the OR true and drops the row. A blank string is caught by
            ' the LEN test instead.
            .AppendLine("WHERE")
            ' Keeps a row when its item ID is 200 or 201, or when 記録表示 holds non-blank text. The
            ' NOT over the three-way AND is that test turned round. For example, an item 105 row
            ' whose 記録表示 is NULL or only spaces is dropped. An item 200 row with an empty 記録表示 is
            ' still returned.
            .AppendLine("    NOT(項目ＩＤ <> 200 AND 項目ＩＤ <> 201 AND (LEN(TRIM(記録表示))=0 OR ISNULL(TRIM(記録表示))))")

            ' Within each 区分 and item, the row with the highest 試合番号 comes first.
            .AppendLine("ORDER BY")
            ' Rows that share 区分, 項目ＩＤ and 試合番号 have no set order among themselves. A caller that
            ' needs a stable order must not rely on it for such ties.
            .AppendLine("    区分")
            .AppendLine(",   項目ＩＤ")
            .AppendLine(",   試合番号 DESC")

        End With

        ' The filtered, sorted table is returned exactly as DoFill builds it.
        Return Me.DoFill(sql.ToString())
    End Function

    ''' <summary>
    ''' Ｔ記録今回から全件取得します。
    ''' </summary>
    Friend Function FillAll() As DataTable
        ' Unlike FillAllItemSort, no row is filtered out, so items with a blank or NULL 記録表示 are
        ' included.
        Dim sql As New System.Text.StringBuilder

        ' The column order differs from FillAllItemSort. 区分 is the first column there but the
        ' second here, after 記録番号. Callers should look columns up by name, not by position, when
        ' they switch between the two reads.
        With sql
            .AppendLine("SELECT")
            ' Neither Insert overload supplies 記録番号, so whatever value it holds comes from the
            ' table itself and not from this class.
            .AppendLine("    記録番号")
            .AppendLine(",   区分")
            .AppendLine(",   項目")
            .AppendLine(",   項目ＩＤ")
            .AppendLine(",   記録表示 AS 記録")
            .AppendLine(",   記録率")
            .AppendLine(",   試合番号")
            .AppendLine(",   時間")
            .AppendLine(",   年度")
            .AppendLine(",   チーム名１")
            .AppendLine(",   チーム名２")
            .AppendLine(",   先合計")
            .AppendLine(",   後合計")
            .AppendLine(",   大会名")
            .AppendLine(",   イニング")
            .AppendLine(",   記録１")
            .AppendLine(",   記録２")
            .AppendLine("FROM")
            .AppendLine("    Ｔ記録今回")
            .AppendLine("ORDER BY")
            .AppendLine("    区分")
            .AppendLine(",   項目ＩＤ")
            .AppendLine(",   試合番号 DESC")

        End With

        ' No parameters are bound, so the whole table comes back in the order set above.
        Return Me.DoFill(sql.ToString())
    End Function

#End Region

#Region " 区分で指定し取得 "

    ''' <summary>
    ''' Ｔ記録今回から区分で指定し取得します。
    ''' </summary>
    Friend Function FillByKbn(ByVal kbn As Integer) As DataTable
        ' kbn is sent as Int16, so only values from -32768 to 32767 can be passed. The parameter
        ' name matches the :区分 placeholder in the WHERE clause.
        Dim params As New NC.Fx.Data.FxParameterList
        ' The parameter list is built before the SQL text. That order does not matter, because
        ' both reach DoFill together in the final call.
        With params
            .Add("区分", DbType.Int16, kbn)
        End With

        ' The column list and sort are the same as in FillAll. The only difference is the WHERE
        ' clause on 区分.
        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine("SELECT")
            .AppendLine("    記録番号")
            .AppendLine(",   区分")
            .AppendLine(",   項目")
            .AppendLine(",   項目ＩＤ")
            .AppendLine(",   記録表示 AS 記録")
            .AppendLine(",   記録率")
            .AppendLine(",   試合番号")
            .AppendLine(",   時間")
            .AppendLine(",   年度")
            .AppendLine(",   チーム名１")
            .AppendLine(",   チーム名２")
            .AppendLine(",   先合計")
            .AppendLine(",   後合計")
            .AppendLine(",   大会名")
            .AppendLine(",   イニング")
            .AppendLine(",   記録１")
            .AppendLine(",   記録２")
            .AppendLine("FROM")
            .AppendLine("    Ｔ記録今回")
            .AppendLine("WHERE")
            ' The value is bound through the :区分 placeholder and never pasted into the text. The
            ' statement text therefore stays the same for every kbn.
            .AppendLine("    区分 = :区分")
            .AppendLine("ORDER BY")
            ' With 区分 fixed by the WHERE clause, this first sort key has no effect. Rows come out
            ' by 項目ＩＤ, then newest 試合番号 first.
            .AppendLine("    区分")
            .AppendLine(",   項目ＩＤ")
            .AppendLine(",   試合番号 DESC")

        End With

        ' This is the DoFill overload that takes a parameter list. Without params, the :区分
        ' placeholder would have no value.
        Return Me.DoFill(sql.ToString(), params)
    End Function

    ''' <summary>
    ''' Ｔ記録今回から項目で指定し取得します。
    ''' </summary>
    Friend Function FillByItemID(ByVal ItemID As Integer) As DataTable
        ' ItemID is sent as Int16, so only values from -32768 to 32767 can be passed. The
        ' parameter name matches the :項目ＩＤ placeholder.
        Dim params As New NC.Fx.Data.FxParameterList
        With params
            ' The name given here is the name the :項目ＩＤ placeholder refers to. Renaming one
            ' without the other leaves the placeholder unbound.
            .Add("項目ＩＤ", DbType.Int16, ItemID)
        End With

        ' This read returns 16 columns: it drops 記録番号, which FillAll and FillByKbn include.
        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine("SELECT")
            ' 区分 comes back as text here, while every other read in this class returns it as
            ' stored. Callers that compare it must use a string.
            .AppendLine("    CSTR(区分) AS 区分")
            ' The remaining columns match FillByKbn in name and order.
            .AppendLine(",   項目")
            .AppendLine(",   項目ＩＤ")
            .AppendLine(",   記録表示 AS 記録")
            .AppendLine(",   記録率")
            .AppendLine(",   試合番号")
            .AppendLine(",   時間")
            .AppendLine(",   年度")
            .AppendLine(",   チーム名１")
            .AppendLine(",   チーム名２")
            .AppendLine(",   先合計")
            .AppendLine(",   後合計")
            .AppendLine(",   大会名")
            .AppendLine(",   イニング")
            .AppendLine(",   記録１")
            .AppendLine(",   記録２")
            .AppendLine("FROM")
            .AppendLine("    Ｔ記録今回")
            .AppendLine("WHERE")
            ' Only rows whose 項目ＩＤ equals the bound ItemID come back, from every 区分.
            .AppendLine("    項目ＩＤ = :項目ＩＤ")
            .AppendLine("ORDER BY")
            ' Every row here shares one 項目ＩＤ, so the order is in effect 区分 and then 試合番号
            ' descending.
            .AppendLine("    区分")
            ' This key cannot change the order, since the WHERE clause already fixes 項目ＩＤ.
            .AppendLine(",   項目ＩＤ")
            .AppendLine(",   試合番号 DESC")

        End With

        ' The params list carrying 項目ＩＤ is passed with the text, the same way FillByKbn passes its
        ' list.
        Return Me.DoFill(sql.ToString(), params)
    End Function

#End Region

    ''' <summary>
    ''' Ｔ記録今回から項目IDと区分毎に最新の試合１件取得します。
    ''' </summary>
    Friend Function FillByKbnTop1() As DataTable
        ' No parameters are used. Every 区分 and item ID this read covers is written into the SQL
        ' text itself.
        Dim sql As New System.Text.StringBuilder

        With sql
            ' The outer list names 13 columns in the same order as FillAllItemSort. Callers get
            ' the same table shape from both reads, even though each branch selects every column.
            .AppendLine("SELECT")
            .AppendLine("    区分")
            .AppendLine(",   項目ＩＤ")
            .AppendLine(",   項目")
            ' The 記録 alias is applied only at the outer level. Inside the branches the column
            ' keeps its stored name, 記録表示.
            .AppendLine(",   記録表示 AS 記録")
            .AppendLine(",   試合番号")
            .AppendLine(",   チーム名１")
            .AppendLine(",   チーム名２")
            .AppendLine(",   先合計")
            .AppendLine(",   後合計")
            .AppendLine(",   イニング")
            .AppendLine(",   年度")
            .AppendLine(",   記録１")
            .AppendLine(",   記録２")
            .AppendLine("FROM")
            ' Each branch takes the row with the highest 試合番号 for one fixed (区分, 項目ID) pair. Its
            ' own ORDER BY is what makes TOP 1 pick the newest game rather than any row. A pair
            ' with no rows adds nothing to the result. The listed pairs number 49: 区分 1 items 100
            ' to 110 (11), 区分 2 items 200 to 207 (8), and 区分 3 items 300 to 329 (30). An item
            ' outside this list never appears here, so a new item needs its own branch.
            .AppendLine("    (SELECT TOP 1")
            ' Every branch selects * from the same table, so all branches have the same column
            ' list. UNION ALL needs that to join them.
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 1")
            .AppendLine("     AND 項目ID = 100")
            .AppendLine("     ORDER BY")
            ' Example: rows for 区分 1 and item 100 with 試合番号 3, 7 and 5 yield one row, the one with
            ' 試合番号 7.
            .AppendLine("         試合番号 DESC")
            ' The blank lines only space out the SQL text and add nothing to the statement.
            .AppendLine("")
            ' UNION ALL joins the branch results without removing duplicates. Each branch filters
            ' on a different (区分, 項目ID) pair, so no two branches can return the same row.
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 1")
            .AppendLine("     AND 項目ID = 101")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 1")
            .AppendLine("     AND 項目ID = 102")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 1")
            .AppendLine("     AND 項目ID = 103")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 1")
            .AppendLine("     AND 項目ID = 104")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 1")
            .AppendLine("     AND 項目ID = 105")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 1")
            .AppendLine("     AND 項目ID = 106")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 1")
            .AppendLine("     AND 項目ID = 107")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 1")
            .AppendLine("     AND 項目ID = 108")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 1")
            .AppendLine("     AND 項目ID = 109")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 1")
            ' This is the last 区分 1 branch, item 110. A new 区分 1 item would need a branch of the
            ' same shape, followed by UNION ALL.
            .AppendLine("     AND 項目ID = 110")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            ' The 区分 2 branches start here. Items 200 and 201 are the same ones that
            ' FillAllItemSort keeps even when 記録表示 is blank.
            .AppendLine("         区分   = 2")
            ' Like the 区分 1 branches, this one keeps the row even when its 記録表示 is blank, because
            ' no branch tests 記録表示.
            .AppendLine("     AND 項目ID = 200")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 2")
            .AppendLine("     AND 項目ID = 201")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 2")
            .AppendLine("     AND 項目ID = 202")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 2")
            .AppendLine("     AND 項目ID = 203")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 2")
            .AppendLine("     AND 項目ID = 204")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 2")
            .AppendLine("     AND 項目ID = 205")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 2")
            .AppendLine("     AND 項目ID = 206")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 2")
            ' This is the last 区分 2 branch, item 207. The next branch moves to 区分 3.
            .AppendLine("     AND 項目ID = 207")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            ' The 区分 3 branches start here and run over item IDs 300 to 329 in steps of one.
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 300")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 301")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 302")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 303")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 304")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 305")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 306")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 307")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 308")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 309")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            ' This is a 区分 3 branch like the others. Only the item ID changes from one branch to
            ' the next.
            .AppendLine("     AND 項目ID = 310")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 311")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 312")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 313")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 314")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 315")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 316")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 317")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 318")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 319")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 320")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 321")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 322")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 323")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 324")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 325")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 326")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 327")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            .AppendLine("     AND 項目ID = 328")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            .AppendLine("")
            .AppendLine("     UNION ALL")
            .AppendLine("")
            .AppendLine("     SELECT TOP 1")
            .AppendLine("         *")
            .AppendLine("     FROM")
            .AppendLine("         Ｔ記録今回")
            .AppendLine("     WHERE")
            .AppendLine("         区分   = 3")
            ' This is the last branch, item 329. It carries no UNION ALL after it because the
            ' derived table closes on the next line.
            .AppendLine("     AND 項目ID = 329")
            .AppendLine("     ORDER BY")
            .AppendLine("         試合番号 DESC")
            ' Everything from the opening parenthesis to here is one derived table. A new branch
            ' goes before this line, joined to the one above it by UNION ALL.
            .AppendLine("    )")
            ' The outer sort runs by 区分 and then 項目ＩＤ, so rows come back in item order whatever
            ' order the branches are listed in. 年度 and 試合番号 are ascending here, unlike the
            ' descending 試合番号 used by the other reads in this class.
            .AppendLine("ORDER BY")
            .AppendLine("    区分")
            .AppendLine(",   項目ＩＤ")
            ' When two result rows share 区分 and 項目ＩＤ, 年度 and then 試合番号 decide which comes first.
            .AppendLine(",   年度")
            .AppendLine(",   試合番号")
        End With

        ' The union is sorted by the database and returned as DoFill builds it.
        Return Me.DoFill(sql.ToString())
    End Function

    ''' <summary>
    ''' Ｔ記録今回削除
    ''' </summary>
    Friend Function Delete() As Integer

        ' Delete takes no argument, so it offers no way to clear only part of the table.
        Dim sql As New System.Text.StringBuilder
        With sql
            ' There is no WHERE clause, so every row of Ｔ記録今回 is removed. A refill through Insert
            ' has to supply all rows again. The return value is whatever DoDelete reports.
            .AppendLine("DELETE")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    Ｔ記録今回")
        End With

        ' Whatever count or status DoDelete gives back goes to the caller unchanged.
        Return Me.DoDelete(sql.ToString())
    End Function

    ''' <summary>
    ''' Ｔ記録今回挿入
    ''' </summary>
    Friend Function Insert(ByVal dt As DataTable) As Integer

        ' This removes チーム名 from the caller's own DataTable, so the caller no longer has that
        ' column after the call. The table must have the column, because
        ' DataColumnCollection.Remove throws ArgumentException when the name is absent. Passing
        ' the same table a second time therefore fails.
        dt.Columns.Remove("チーム名")

        ' Columns and placeholders are listed in the same order. :記録 writes 記録表示, which matches
        ' the 記録 alias that the Fill queries return. 記録番号, 記録率, 時間 and 大会名 are never written by
        ' this statement.
        Dim sql As New System.Text.StringBuilder
        With sql
            ' The statement names 13 columns and has 13 placeholders in matching order.
            .AppendLine("INSERT INTO Ｔ記録今回(")
            .AppendLine("    区分")
            .AppendLine(",   項目ＩＤ")
            .AppendLine(",   項目")
            ' Placeholder :記録 fills this column, so the data given to DoInsert uses the name 記録,
            ' not 記録表示.
            .AppendLine(",   記録表示")
            .AppendLine(",   試合番号")
            .AppendLine(",   チーム名１")
            .AppendLine(",   チーム名２")
            .AppendLine(",   先合計")
            .AppendLine(",   後合計")
            .AppendLine(",   イニング")
            .AppendLine(",   記録１")
            .AppendLine(",   記録２")
            .AppendLine(",   年度")
            .AppendLine(")VALUES(")
            ' These placeholder names are the same 13 names that the DataRow overload uses for its
            ' parameters.
            .AppendLine("    :区分")
            .AppendLine(",   :項目ＩＤ")
            .AppendLine(",   :項目")
            .AppendLine(",   :記録")
            .AppendLine(",   :試合番号")
            .AppendLine(",   :チーム名１")
            .AppendLine(",   :チーム名２")
            .AppendLine(",   :先合計")
            .AppendLine(",   :後合計")
            .AppendLine(",   :イニング")
            .AppendLine(",   :記録１")
            .AppendLine(",   :記録２")
            .AppendLine(",   :年度")
            .AppendLine(")")
        End With

        ' Unlike the DataRow overload, this passes the whole DataTable to DoInsert in one call.
        ' Whatever DoInsert returns goes to the caller unchanged.
        Return Me.DoInsert(sql.ToString(), dt)
    End Function

    ''' <summary>
    ''' The DataRow overload reads values from dr and never changes it. Extra columns in dr, such as
    ''' 記録番号 or チーム名, are ignored, because only the 13 named columns are read.
    ''' </summary>
    Friend Function Insert(ByVal dr As DataRow) As Integer

        ' Every value goes through ToString and then NullHenkan, so a DBNull cell and an empty
        ' string both become NULL. Each column read here must exist in dr, or the DataRow indexer
        ' throws ArgumentException. 区分, 項目ＩＤ, 試合番号 and 先合計 are sent as Int16, so their text must
        ' be a whole number from -32768 to 32767.
        Dim params As New NC.Fx.Data.FxParameterList
        With params
            ' Example: a 区分 cell holding 2 becomes the text "2" and is sent with DbType.Int16. A
            ' DBNull cell becomes "" through ToString, and NullHenkan turns that into
            ' DBNull.Value.
            .Add("区分", DbType.Int16, NullHenkan(dr("区分").ToString))
            .Add("項目ＩＤ", DbType.Int16, NullHenkan(dr("項目ＩＤ").ToString))
            .Add("項目", DbType.String, NullHenkan(dr("項目").ToString))
            ' The value is read from a column named 記録, the alias that the Fill reads give to
            ' 記録表示.
            .Add("記録", DbType.String, NullHenkan(dr("記録").ToString))
            .Add("試合番号", DbType.Int16, NullHenkan(dr("試合番号").ToString()))
            .Add("チーム名１", DbType.String, NullHenkan(dr("チーム名１").ToString))
            .Add("チーム名２", DbType.String, NullHenkan(dr("チーム名２").ToString))
            .Add("先合計", DbType.Int16, NullHenkan(dr("先合計").ToString()))
            ' 後合計 is sent as String while 先合計 is sent as Int16. The Int16 range therefore applies
            ' only to 先合計 at this step.
            .Add("後合計", DbType.String, NullHenkan(dr("後合計").ToString))
            .Add("イニング", DbType.String, NullHenkan(dr("イニング").ToString))
            .Add("年度", DbType.String, NullHenkan(dr("年度").ToString))
            ' ToString() and ToString are the same call in Visual Basic. The parentheses change
            ' nothing here.
            .Add("記録１", DbType.String, NullHenkan(dr("記録１").ToString()))
            .Add("記録２", DbType.String, NullHenkan(dr("記録２").ToString()))
        End With

        ' The placeholders are listed in the same order as the parameters added above. Keep the
        ' two lists in step when adding or moving a column. This overload puts 年度 before 記録１,
        ' while the DataTable overload puts it last.
        Dim sql As New System.Text.StringBuilder
        With sql
            ' The column list matches the placeholders below one for one, each column filled by
            ' the placeholder in the same position.
            .AppendLine("INSERT INTO Ｔ記録今回(")
            .AppendLine("    区分")
            .AppendLine(",   項目ＩＤ")
            .AppendLine(",   項目")
            .AppendLine(",   記録表示")
            .AppendLine(",   試合番号")
            .AppendLine(",   チーム名１")
            .AppendLine(",   チーム名２")
            .AppendLine(",   先合計")
            .AppendLine(",   後合計")
            .AppendLine(",   イニング")
            .AppendLine(",   年度")
            .AppendLine(",   記録１")
            .AppendLine(",   記録２")
            .AppendLine(")VALUES(")
            ' The placeholder names match the names given to params.Add above.
            .AppendLine("    :区分")
            .AppendLine(",   :項目ＩＤ")
            .AppendLine(",   :項目")
            .AppendLine(",   :記録")
            .AppendLine(",   :試合番号")
            .AppendLine(",   :チーム名１")
            .AppendLine(",   :チーム名２")
            .AppendLine(",   :先合計")
            .AppendLine(",   :後合計")
            .AppendLine(",   :イニング")
            .AppendLine(",   :年度")
            .AppendLine(",   :記録１")
            .AppendLine(",   :記録２")
            .AppendLine(")")
        End With
        ' One call inserts the single row built from dr. Loading many rows this way takes one call
        ' per row, and the value each call returns is DoInsert's.
        Return Me.DoInsert(sql.ToString(), params)
    End Function

    ''' <summary>
    ''' Turns Nothing or "" into DBNull.Value, so the column is stored as NULL. Any other text is
    ''' returned unchanged and untrimmed, including text of spaces only. Example: "" gives
    ''' DBNull.Value, while " " stays " ". Such a row would still be dropped by FillAllItemSort,
    ''' which trims before testing.
    ''' </summary>
    Private Function NullHenkan(ByVal itemValue As String) As Object
        ' String.IsNullOrEmpty catches both Nothing and "". Values from the DataRow overload are
        ' never Nothing, because ToString on a DBNull cell gives "".
        If String.IsNullOrEmpty(itemValue) Then
            Return DBNull.Value
        End If
        ' The text is returned boxed as Object. The DbType passed to params.Add, not this
        ' function, tells the parameter what type the text stands for.
        Return itemValue
    End Function
End Class
