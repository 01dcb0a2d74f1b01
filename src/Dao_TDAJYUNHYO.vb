Imports NC.Fx.Data

Partial Public Class Dao_TDAJYUNHYO
    Inherits FxDao

#Region "コンストラクタ"
    ''' <summary>
    ''' デフォルトコンストラクタ
    ''' </summary>
    Public Sub New()
        ' Only the base constructor runs here; this class adds no setup of its own, so connection
        ' handling comes entirely from FxDao.
        MyBase.New()
    End Sub
    ''' <summary>
    ''' トランザクション指定コンストラクタ
    ''' </summary>
    ''' <param name="transaction">対象トランザクション</param>
    Public Sub New(ByVal transaction As FxTransaction)
        ' The transaction is handed to FxDao unchanged, and this constructor keeps no reference of
        ' its own to it.
        MyBase.New(transaction)
    End Sub

    ''' <summary>
    ''' 指定された接続定義を使用するコンストラクタ
    ''' </summary>
    Public Sub New(ByVal connectionDefinitionName As String)
        ' The connection definition name goes straight to FxDao; this class does not read or check
        ' it.
        MyBase.New(connectionDefinitionName)
    End Sub
#End Region   

    ''' <summary>
    '''  打順表を全件取得する。
    ''' </summary>
    Friend Function FillAll() As DataTable
        ' The SQL is built as text, one clause per AppendLine, and no parameter list is made
        ' because the query has no filter.
        Dim sqlText As New System.Text.StringBuilder
        With sqlText
            ' DISTINCTROW is Access SQL and compares whole source records, not only the listed
            ' columns.
            .AppendLine("SELECT DISTINCTROW")
            ' Selecting * ties the returned DataTable's columns to whatever columns the table has,
            ' so callers that read columns by name depend on the table schema.
            .AppendLine("    *")
            .AppendLine("FROM")
            ' The table name uses a full-width Ｔ, and the text must match the database name
            ' exactly.
            .AppendLine("    Ｔ打順表")
            ' Rows are sorted by game number only, so rows that share a game number across dates
            ' come in no set order among themselves.
            .AppendLine("ORDER BY")
            .AppendLine("    試合番号")
        End With
        ' DoFill is called with the SQL text alone, unlike FillByGameNoAndGameDayS, which also
        ' passes a parameter list.
        Return DoFill(sqlText.ToString())
    End Function

    ''' <summary>
    '''  打順表を全件取得する。
    ''' </summary>
    Friend Function FillAllSub() As DataTable
        ' This has the same shape as FillAll but reads Ｔ打順表_SUB, the table that
        ' FillByGameNoAndGameDayS joins to for its ID, batting-side and career-number columns.
        Dim sqlText As New System.Text.StringBuilder
        With sqlText
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    *")
            .AppendLine("FROM")
            ' Only the table name differs from FillAll, so both methods return every column of
            ' their table in game-number order.
            .AppendLine("    Ｔ打順表_SUB")
            .AppendLine("ORDER BY")
            ' As in FillAll, only the game number orders the rows; the date does not take part in
            ' the sort.
            .AppendLine("    試合番号")
        End With
        ' The result holds the SUB table's own column names, such as 先ＩＤ１, with none of the
        ' aliasing done in FillByGameNoAndGameDayS.
        Return DoFill(sqlText.ToString())
    End Function

    ''' <summary>
    ''' 先攻チームの打順表を試合番号をキーとして取得する
    ''' </summary>
    Friend Function FillByGameNoAndGameDayS(ByVal gameNo As Integer, ByVal gameday As String) As DataTable
        ' The parameter list is filled before the SQL is built; the names added here are what the
        ' placeholders in the WHERE clause refer to.
        Dim param As New FxParameterList()
        With param
            ' Declared as Int16 although gameNo is an Integer, so game numbers must lie within
            ' -32768 to 32767 to match this declaration.
            .Add("gameNo", DbType.Int16, gameNo)
            ' The date is passed as a string parameter, and the method does no parsing or
            ' formatting of gameday before binding it.
            .Add("gameday", DbType.String, gameday)
        End With

        ' Every column is named and aliased explicitly rather than selected with *, so the
        ' result's column names stay fixed even though two tables with 先-prefixed columns are
        ' joined.
        Dim sql As New System.Text.StringBuilder()
        With sql
            .AppendLine("SELECT DISTINCTROW")
            ' Game number and date are read from Ｔ打順表; the join makes them equal to the Ｔ打順表_SUB
            ' values in every returned row.
            .AppendLine("    Ｔ打順表.試合番号")
            .AppendLine(",   Ｔ打順表.日付")
            ' Ballpark name comes only from the main table.
            .AppendLine(",   Ｔ打順表.球場名")
            ' Umpire, scorer and announcer columns carry no team prefix because they belong to the
            ' game, not to either team.
            .AppendLine(",   Ｔ打順表.球審")
            ' Each official column is followed by its 仮名 column, so the officials come in name and
            ' reading pairs.
            .AppendLine(",   Ｔ打順表.球審仮名")
            .AppendLine(",   Ｔ打順表.一塁")
            .AppendLine(",   Ｔ打順表.一塁仮名")
            .AppendLine(",   Ｔ打順表.二塁")
            .AppendLine(",   Ｔ打順表.二塁仮名")
            .AppendLine(",   Ｔ打順表.三塁")
            .AppendLine(",   Ｔ打順表.三塁仮名")
            .AppendLine(",   Ｔ打順表.記録")
            .AppendLine(",   Ｔ打順表.記録仮名")
            .AppendLine(",   Ｔ打順表.放送員")
            .AppendLine(",   Ｔ打順表.放送員仮名")
            ' The two 副審 slots also come in name and reading pairs, which gives sixteen official
            ' columns in all, from 球審 through 副審２仮名.
            .AppendLine(",   Ｔ打順表.副審１")
            .AppendLine(",   Ｔ打順表.副審１仮名")
            .AppendLine(",   Ｔ打順表.副審２")
            .AppendLine(",   Ｔ打順表.副審２仮名")
            ' The aliases drop the 先 prefix, so callers read plain names such as チーム番号 and 氏名１
            ' rather than the leading-off column names.
            .AppendLine(",   Ｔ打順表.先攻チーム番号 AS チーム番号")
            ' Each slot list uses the same numeric suffix, so a caller can read slot n across 氏名,
            ' 背番号, 仮名, ＩＤ, 打方 and 通算成績番号 with one index; for example, 先氏名４ comes back as 氏名４.
            .AppendLine(",   Ｔ打順表.先氏名１ AS 氏名１")
            .AppendLine(",   Ｔ打順表.先氏名２ AS 氏名２")
            .AppendLine(",   Ｔ打順表.先氏名３ AS 氏名３")
            .AppendLine(",   Ｔ打順表.先氏名４ AS 氏名４")
            .AppendLine(",   Ｔ打順表.先氏名５ AS 氏名５")
            .AppendLine(",   Ｔ打順表.先氏名６ AS 氏名６")
            .AppendLine(",   Ｔ打順表.先氏名７ AS 氏名７")
            .AppendLine(",   Ｔ打順表.先氏名８ AS 氏名８")
            .AppendLine(",   Ｔ打順表.先氏名９ AS 氏名９")
            .AppendLine(",   Ｔ打順表.先氏名１０ AS 氏名１０")
            .AppendLine(",   Ｔ打順表.先氏名１１ AS 氏名１１")
            .AppendLine(",   Ｔ打順表.先氏名１２ AS 氏名１２")
            .AppendLine(",   Ｔ打順表.先氏名１３ AS 氏名１３")
            .AppendLine(",   Ｔ打順表.先氏名１４ AS 氏名１４")
            .AppendLine(",   Ｔ打順表.先氏名１５ AS 氏名１５")
            .AppendLine(",   Ｔ打順表.先氏名１６ AS 氏名１６")
            .AppendLine(",   Ｔ打順表.先氏名１７ AS 氏名１７")
            .AppendLine(",   Ｔ打順表.先氏名１８ AS 氏名１８")
            .AppendLine(",   Ｔ打順表.先氏名１９ AS 氏名１９")
            .AppendLine(",   Ｔ打順表.先氏名２０ AS 氏名２０")
            .AppendLine(",   Ｔ打順表.先氏名２１ AS 氏名２１")
            .AppendLine(",   Ｔ打順表.先氏名２２ AS 氏名２２")
            .AppendLine(",   Ｔ打順表.先氏名２３ AS 氏名２３")
            .AppendLine(",   Ｔ打順表.先氏名２４ AS 氏名２４")
            .AppendLine(",   Ｔ打順表.先氏名２５ AS 氏名２５")
            .AppendLine(",   Ｔ打順表.先氏名２６ AS 氏名２６")
            .AppendLine(",   Ｔ打順表.先氏名２７ AS 氏名２７")
            .AppendLine(",   Ｔ打順表.先氏名２８ AS 氏名２８")
            .AppendLine(",   Ｔ打順表.先氏名２９ AS 氏名２９")
            .AppendLine(",   Ｔ打順表.先氏名３０ AS 氏名３０")
            ' Uniform numbers follow the same thirty-slot pattern as names, with the 先 prefix
            ' dropped in the alias.
            .AppendLine(",   Ｔ打順表.先背番号１ AS 背番号１")
            .AppendLine(",   Ｔ打順表.先背番号２ AS 背番号２")
            .AppendLine(",   Ｔ打順表.先背番号３ AS 背番号３")
            .AppendLine(",   Ｔ打順表.先背番号４ AS 背番号４")
            .AppendLine(",   Ｔ打順表.先背番号５ AS 背番号５")
            .AppendLine(",   Ｔ打順表.先背番号６ AS 背番号６")
            .AppendLine(",   Ｔ打順表.先背番号７ AS 背番号７")
            .AppendLine(",   Ｔ打順表.先背番号８ AS 背番号８")
            .AppendLine(",   Ｔ打順表.先背番号９ AS 背番号９")
            .AppendLine(",   Ｔ打順表.先背番号１０ AS 背番号１０")
            .AppendLine(",   Ｔ打順表.先背番号１１ AS 背番号１１")
            .AppendLine(",   Ｔ打順表.先背番号１２ AS 背番号１２")
            .AppendLine(",   Ｔ打順表.先背番号１３ AS 背番号１３")
            .AppendLine(",   Ｔ打順表.先背番号１４ AS 背番号１４")
            .AppendLine(",   Ｔ打順表.先背番号１５ AS 背番号１５")
            .AppendLine(",   Ｔ打順表.先背番号１６ AS 背番号１６")
            .AppendLine(",   Ｔ打順表.先背番号１７ AS 背番号１７")
            .AppendLine(",   Ｔ打順表.先背番号１８ AS 背番号１８")
            .AppendLine(",   Ｔ打順表.先背番号１９ AS 背番号１９")
            .AppendLine(",   Ｔ打順表.先背番号２０ AS 背番号２０")
            .AppendLine(",   Ｔ打順表.先背番号２１ AS 背番号２１")
            .AppendLine(",   Ｔ打順表.先背番号２２ AS 背番号２２")
            .AppendLine(",   Ｔ打順表.先背番号２３ AS 背番号２３")
            .AppendLine(",   Ｔ打順表.先背番号２４ AS 背番号２４")
            .AppendLine(",   Ｔ打順表.先背番号２５ AS 背番号２５")
            .AppendLine(",   Ｔ打順表.先背番号２６ AS 背番号２６")
            .AppendLine(",   Ｔ打順表.先背番号２７ AS 背番号２７")
            .AppendLine(",   Ｔ打順表.先背番号２８ AS 背番号２８")
            .AppendLine(",   Ｔ打順表.先背番号２９ AS 背番号２９")
            ' 背番号３０ is the last uniform-number slot; there is no 背番号 column past thirty.
            .AppendLine(",   Ｔ打順表.先背番号３０ AS 背番号３０")
            ' Positions stop at ten slots, while names, numbers, readings, IDs, batting sides and
            ' career numbers go to thirty.
            .AppendLine(",   Ｔ打順表.先位置１ AS 位置１")
            .AppendLine(",   Ｔ打順表.先位置２ AS 位置２")
            .AppendLine(",   Ｔ打順表.先位置３ AS 位置３")
            .AppendLine(",   Ｔ打順表.先位置４ AS 位置４")
            .AppendLine(",   Ｔ打順表.先位置５ AS 位置５")
            .AppendLine(",   Ｔ打順表.先位置６ AS 位置６")
            .AppendLine(",   Ｔ打順表.先位置７ AS 位置７")
            .AppendLine(",   Ｔ打順表.先位置８ AS 位置８")
            .AppendLine(",   Ｔ打順表.先位置９ AS 位置９")
            ' 位置１０ is the last position column, so slots 11 to 30 have a name, number and reading
            ' but no 位置 column in the result.
            .AppendLine(",   Ｔ打順表.先位置１０ AS 位置１０")
            ' The reading columns come from Ｔ打順表 like the names, and they are aliased in the same
            ' way.
            .AppendLine(",   Ｔ打順表.先仮名１ AS 仮名１")
            .AppendLine(",   Ｔ打順表.先仮名２ AS 仮名２")
            .AppendLine(",   Ｔ打順表.先仮名３ AS 仮名３")
            .AppendLine(",   Ｔ打順表.先仮名４ AS 仮名４")
            .AppendLine(",   Ｔ打順表.先仮名５ AS 仮名５")
            .AppendLine(",   Ｔ打順表.先仮名６ AS 仮名６")
            .AppendLine(",   Ｔ打順表.先仮名７ AS 仮名７")
            .AppendLine(",   Ｔ打順表.先仮名８ AS 仮名８")
            .AppendLine(",   Ｔ打順表.先仮名９ AS 仮名９")
            .AppendLine(",   Ｔ打順表.先仮名１０ AS 仮名１０")
            .AppendLine(",   Ｔ打順表.先仮名１１ AS 仮名１１")
            .AppendLine(",   Ｔ打順表.先仮名１２ AS 仮名１２")
            .AppendLine(",   Ｔ打順表.先仮名１３ AS 仮名１３")
            .AppendLine(",   Ｔ打順表.先仮名１４ AS 仮名１４")
            .AppendLine(",   Ｔ打順表.先仮名１５ AS 仮名１５")
            .AppendLine(",   Ｔ打順表.先仮名１６ AS 仮名１６")
            .AppendLine(",   Ｔ打順表.先仮名１７ AS 仮名１７")
            .AppendLine(",   Ｔ打順表.先仮名１８ AS 仮名１８")
            .AppendLine(",   Ｔ打順表.先仮名１９ AS 仮名１９")
            .AppendLine(",   Ｔ打順表.先仮名２０ AS 仮名２０")
            .AppendLine(",   Ｔ打順表.先仮名２１ AS 仮名２１")
            .AppendLine(",   Ｔ打順表.先仮名２２ AS 仮名２２")
            .AppendLine(",   Ｔ打順表.先仮名２３ AS 仮名２３")
            .AppendLine(",   Ｔ打順表.先仮名２４ AS 仮名２４")
            .AppendLine(",   Ｔ打順表.先仮名２５ AS 仮名２５")
            .AppendLine(",   Ｔ打順表.先仮名２６ AS 仮名２６")
            .AppendLine(",   Ｔ打順表.先仮名２７ AS 仮名２７")
            .AppendLine(",   Ｔ打順表.先仮名２８ AS 仮名２８")
            .AppendLine(",   Ｔ打順表.先仮名２９ AS 仮名２９")
            ' This closes the main-table columns: 19 game columns, the team number, and 100 slot
            ' columns.
            .AppendLine(",   Ｔ打順表.先仮名３０ AS 仮名３０")

            ' IDs, batting sides and career-record numbers come from Ｔ打順表_SUB, not from the main
            ' table.
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ１ AS ＩＤ１")
            ' These SUB columns get the same plain aliases as the main-table ones, so a caller
            ' can't tell from a column's name which table it came from.
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ２ AS ＩＤ２")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ３ AS ＩＤ３")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ４ AS ＩＤ４")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ５ AS ＩＤ５")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ６ AS ＩＤ６")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ７ AS ＩＤ７")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ８ AS ＩＤ８")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ９ AS ＩＤ９")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ１０ AS ＩＤ１０")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ１１ AS ＩＤ１１")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ１２ AS ＩＤ１２")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ１３ AS ＩＤ１３")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ１４ AS ＩＤ１４")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ１５ AS ＩＤ１５")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ１６ AS ＩＤ１６")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ１７ AS ＩＤ１７")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ１８ AS ＩＤ１８")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ１９ AS ＩＤ１９")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ２０ AS ＩＤ２０")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ２１ AS ＩＤ２１")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ２２ AS ＩＤ２２")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ２３ AS ＩＤ２３")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ２４ AS ＩＤ２４")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ２５ AS ＩＤ２５")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ２６ AS ＩＤ２６")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ２７ AS ＩＤ２７")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ２８ AS ＩＤ２８")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ２９ AS ＩＤ２９")
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ３０ AS ＩＤ３０")

            ' Batting-side slots run from 1 to 30, matching the name slots.
            .AppendLine(",   Ｔ打順表_SUB.先打方１ AS 打方１")
            .AppendLine(",   Ｔ打順表_SUB.先打方２ AS 打方２")
            .AppendLine(",   Ｔ打順表_SUB.先打方３ AS 打方３")
            .AppendLine(",   Ｔ打順表_SUB.先打方４ AS 打方４")
            .AppendLine(",   Ｔ打順表_SUB.先打方５ AS 打方５")
            .AppendLine(",   Ｔ打順表_SUB.先打方６ AS 打方６")
            .AppendLine(",   Ｔ打順表_SUB.先打方７ AS 打方７")
            .AppendLine(",   Ｔ打順表_SUB.先打方８ AS 打方８")
            .AppendLine(",   Ｔ打順表_SUB.先打方９ AS 打方９")
            .AppendLine(",   Ｔ打順表_SUB.先打方１０ AS 打方１０")
            .AppendLine(",   Ｔ打順表_SUB.先打方１１ AS 打方１１")
            .AppendLine(",   Ｔ打順表_SUB.先打方１２ AS 打方１２")
            .AppendLine(",   Ｔ打順表_SUB.先打方１３ AS 打方１３")
            .AppendLine(",   Ｔ打順表_SUB.先打方１４ AS 打方１４")
            .AppendLine(",   Ｔ打順表_SUB.先打方１５ AS 打方１５")
            .AppendLine(",   Ｔ打順表_SUB.先打方１６ AS 打方１６")
            .AppendLine(",   Ｔ打順表_SUB.先打方１７ AS 打方１７")
            .AppendLine(",   Ｔ打順表_SUB.先打方１８ AS 打方１８")
            .AppendLine(",   Ｔ打順表_SUB.先打方１９ AS 打方１９")
            .AppendLine(",   Ｔ打順表_SUB.先打方２０ AS 打方２０")
            .AppendLine(",   Ｔ打順表_SUB.先打方２１ AS 打方２１")
            .AppendLine(",   Ｔ打順表_SUB.先打方２２ AS 打方２２")
            .AppendLine(",   Ｔ打順表_SUB.先打方２３ AS 打方２３")
            .AppendLine(",   Ｔ打順表_SUB.先打方２４ AS 打方２４")
            .AppendLine(",   Ｔ打順表_SUB.先打方２５ AS 打方２５")
            .AppendLine(",   Ｔ打順表_SUB.先打方２６ AS 打方２６")
            .AppendLine(",   Ｔ打順表_SUB.先打方２７ AS 打方２７")
            .AppendLine(",   Ｔ打順表_SUB.先打方２８ AS 打方２８")
            .AppendLine(",   Ｔ打順表_SUB.先打方２９ AS 打方２９")
            .AppendLine(",   Ｔ打順表_SUB.先打方３０ AS 打方３０")

            ' Career-record numbers also run 1 to 30 and come from the SUB table.
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号１ AS 通算成績番号１")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号２ AS 通算成績番号２")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号３ AS 通算成績番号３")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号４ AS 通算成績番号４")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号５ AS 通算成績番号５")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号６ AS 通算成績番号６")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号７ AS 通算成績番号７")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号８ AS 通算成績番号８")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号９ AS 通算成績番号９")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号１０ AS 通算成績番号１０")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号１１ AS 通算成績番号１１")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号１２ AS 通算成績番号１２")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号１３ AS 通算成績番号１３")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号１４ AS 通算成績番号１４")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号１５ AS 通算成績番号１５")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号１６ AS 通算成績番号１６")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号１７ AS 通算成績番号１７")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号１８ AS 通算成績番号１８")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号１９ AS 通算成績番号１９")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号２０ AS 通算成績番号２０")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号２１ AS 通算成績番号２１")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号２２ AS 通算成績番号２２")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号２３ AS 通算成績番号２３")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号２４ AS 通算成績番号２４")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号２５ AS 通算成績番号２５")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号２６ AS 通算成績番号２６")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号２７ AS 通算成績番号２７")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号２８ AS 通算成績番号２８")
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号２９ AS 通算成績番号２９")
            ' This is the last select column; every column line begins with a comma, so a new
            ' column is added as another ", " line before FROM, and FROM is never preceded by a
            ' trailing comma.
            .AppendLine(",   Ｔ打順表_SUB.先通算成績番号３０ AS 通算成績番号３０")

            ' Counting the 90 SUB columns, the result has 210 columns in total.
            .AppendLine("FROM")
            ' Ｔ打順表 is the left side of the join; the WHERE clause below filters on its columns.
            .AppendLine("    Ｔ打順表")
            ' An INNER JOIN returns no row for a game that has a Ｔ打順表 record but no Ｔ打順表_SUB
            ' record with the same game number and date.
            .AppendLine("INNER JOIN")
            .AppendLine("    Ｔ打順表_SUB")
            .AppendLine("ON")
            ' Both keys are needed in the join; matching on game number alone would pair a lineup
            ' with the sub record of a same-numbered game on another date.
            .AppendLine("    Ｔ打順表.試合番号 = Ｔ打順表_SUB.試合番号")
            ' The date condition lives in the join, not only in WHERE, so each main-table row
            ' pairs only with SUB rows for the same game on the same date.
            .AppendLine("AND Ｔ打順表.日付 = Ｔ打順表_SUB.日付")


            .AppendLine("WHERE")
            ' The values are bound through the parameter list and are never added to the SQL text,
            ' so gameNo and gameday do not change the statement's shape.
            .AppendLine("    Ｔ打順表.試合番号 = :gameNo")
            ' Filtering on Ｔ打順表's keys is enough; the join has already made the Ｔ打順表_SUB keys
            ' equal. For example, gameNo 3 and a given date return only rows where both tables
            ' hold game 3 on that date.
            .AppendLine("AND Ｔ打順表.日付     = :gameDay")
        End With


        ' Unlike FillAll and FillAllSub, this call passes param with the SQL, and the rows come
        ' back with no ORDER BY because the WHERE clause pins both keys.
        Return DoFill(sql.ToString(), param)
    End Function

End Class
