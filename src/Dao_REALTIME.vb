' Reads live game scoring data from the database and returns each result as a DataTable. Every
' query method follows the same path: fill an FxParameterList, build the SQL text with a
' StringBuilder, then return the table from the inherited DoFill. The class has no fields of its
' own, so the connection or transaction the queries run on is whatever the chosen base constructor
' set up. The SQL uses engine-specific functions such as DISTINCTROW, Switch, CSTR and CINT. It
' marks parameters with a colon, and each marker's name matches a name added to the parameter
' list. The two lineup queries rename each team's side-prefixed columns to shared names, so
' callers can read either batting side with the same column names.
Partial Public Class Dao_REALTIME
    Inherits NC.Fx.Data.FxDao

#Region " コンストラクタ "
    ''' <summary>
    ''' Each constructor only forwards to the matching FxDao constructor, taking nothing, an
    ''' existing FxTransaction, or a connection definition name.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Passes the caller's FxTransaction to the base, so DoFill calls made through this instance
    ''' run on what the base keeps from it.
    ''' </summary>
    Public Sub New(ByVal transaction As NC.Fx.Data.FxTransaction)
        MyBase.New(transaction)
    End Sub

    ''' <summary>
    ''' Passes a connection definition name to the base, which owns how that name is resolved.
    ''' </summary>
    Public Sub New(ByVal connectionDefinitionName As String)
        MyBase.New(connectionDefinitionName)
    End Sub
#End Region

#Region " データ取得処理 "
    ''' <summary>
    ''' リアルタイム成績種別を取得します
    ''' </summary>
    Friend Function GetRecord(ByVal RTYPE As Integer, ByVal POSI As String) As DataTable
        ' Only POSI goes through the parameter list; RTYPE is written straight into the SQL text
        ' further down.
        Dim ParamList As New NC.Fx.Data.FxParameterList
        With ParamList
            ' POSI is bound as text and converted with CInt inside the SQL, so it needs to hold a
            ' whole number in text form, such as "5".
            .Add("posi", DbType.String, POSI)
        End With

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT")
            .AppendLine("     A.ID")
            .AppendLine("    ,A.内容")
            .AppendLine("FROM")
            .AppendLine("    リアルタイム成績種別 A")
            .AppendLine("WHERE")
            ' Concatenating an Integer writes its decimal digits, so with RTYPE = 2 and POSI = "5"
            ' the filter reads 成績種別 = 2 AND 位置 = CInt(:posi), which matches rows whose 位置 is 5.
            .AppendLine("        A.成績種別 = " & RTYPE)
            .AppendLine("    AND A.位置     = CInt(:posi)")
        End With
        Return Me.DoFill(sql.ToString, ParamList)
    End Function

    ''' <summary>
    ''' 先攻の全打順データを取得します
    ''' </summary>
    Friend Function GetFBatterInfo(ByVal GAMENO As Integer) As DataTable
        ' Returns the first-batting team's lineup for one game: 30 name slots, 30 uniform-number
        ' slots, 10 position slots and 30 ID slots, all in a single row per matching record.
        Dim ParamList As New NC.Fx.Data.FxParameterList
        With ParamList
            ' The game number is bound as a 16-bit integer even though the argument is an Integer,
            ' and :gameNo in the SQL refers to this name.
            .Add("gameNo", DbType.Int16, GAMENO)
        End With

        Dim sql As New System.Text.StringBuilder
        With sql
            ' DISTINCTROW drops rows that repeat the same underlying records, so the join does not
            ' return duplicate lineup rows for one source record.
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    Ｔ打順表.試合番号")
            .AppendLine(",   Ｔ打順表.日付")
            ' Each 先-prefixed column is aliased to a side-neutral name such as チーム番号 or 氏名１, the
            ' same names GetPBatterInfo produces. This lets callers read both teams with one set
            ' of column names.
            .AppendLine(",   Ｔ打順表.先攻チーム番号 AS チーム番号")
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
            .AppendLine(",   Ｔ打順表.先背番号３０ AS 背番号３０")
            .AppendLine(",   Ｔ打順表.先位置１ AS 位置１")
            .AppendLine(",   Ｔ打順表.先位置２ AS 位置２")
            .AppendLine(",   Ｔ打順表.先位置３ AS 位置３")
            .AppendLine(",   Ｔ打順表.先位置４ AS 位置４")
            .AppendLine(",   Ｔ打順表.先位置５ AS 位置５")
            .AppendLine(",   Ｔ打順表.先位置６ AS 位置６")
            .AppendLine(",   Ｔ打順表.先位置７ AS 位置７")
            .AppendLine(",   Ｔ打順表.先位置８ AS 位置８")
            .AppendLine(",   Ｔ打順表.先位置９ AS 位置９")
            .AppendLine(",   Ｔ打順表.先位置１０ AS 位置１０")
            ' The ID columns come from Ｔ打順表_SUB instead of Ｔ打順表. They are aliased to ＩＤ１ through
            ' ＩＤ３０ so they line up with the name and number slots of the same index.
            .AppendLine(",   Ｔ打順表_SUB.先ＩＤ１ AS ＩＤ１")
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
            .AppendLine("FROM")
            .AppendLine("    Ｔ打順表")
            ' With an INNER JOIN, a game is returned only when both tables have a row with the
            ' same 試合番号 and 日付. If the SUB row is missing, the result has no rows.
            .AppendLine("INNER JOIN")
            .AppendLine("    Ｔ打順表_SUB")
            .AppendLine("ON")
            .AppendLine("    Ｔ打順表.試合番号 = Ｔ打順表_SUB.試合番号")
            .AppendLine("AND Ｔ打順表.日付 = Ｔ打順表_SUB.日付")
            .AppendLine("WHERE")
            ' The filter checks the game number only, not the date. If Ｔ打順表 holds the same 試合番号
            ' under several dates, each date that finds a SUB partner adds its own row.
            .AppendLine("    Ｔ打順表.試合番号 = :gameNo")
        End With

        Return Me.DoFill(sql.ToString, ParamList)
    End Function

    ''' <summary>
    ''' 後攻の全打順データを取得します
    ''' </summary>
    Friend Function GetPBatterInfo(ByVal GAMENO As Integer) As DataTable
        ' Mirrors GetFBatterInfo for the second-batting team, using the 後-prefixed columns and the
        ' same aliases. It omits 日付 and also returns the 仮名 columns, which the first-batting query
        ' does not.
        Dim ParamList As New NC.Fx.Data.FxParameterList
        With ParamList
            .Add("gameNo", DbType.Int16, GAMENO)
        End With

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    Ｔ打順表.試合番号")
            ' Aliasing 後攻チーム番号 to チーム番号 gives callers the same team-number column name as the
            ' first-batting query.
            .AppendLine(",   Ｔ打順表.後攻チーム番号 AS チーム番号")
            .AppendLine(",   Ｔ打順表.後氏名１ AS 氏名１")
            .AppendLine(",   Ｔ打順表.後氏名２ AS 氏名２")
            .AppendLine(",   Ｔ打順表.後氏名３ AS 氏名３")
            .AppendLine(",   Ｔ打順表.後氏名４ AS 氏名４")
            .AppendLine(",   Ｔ打順表.後氏名５ AS 氏名５")
            .AppendLine(",   Ｔ打順表.後氏名６ AS 氏名６")
            .AppendLine(",   Ｔ打順表.後氏名７ AS 氏名７")
            .AppendLine(",   Ｔ打順表.後氏名８ AS 氏名８")
            .AppendLine(",   Ｔ打順表.後氏名９ AS 氏名９")
            .AppendLine(",   Ｔ打順表.後氏名１０ AS 氏名１０")
            .AppendLine(",   Ｔ打順表.後氏名１１ AS 氏名１１")
            .AppendLine(",   Ｔ打順表.後氏名１２ AS 氏名１２")
            .AppendLine(",   Ｔ打順表.後氏名１３ AS 氏名１３")
            .AppendLine(",   Ｔ打順表.後氏名１４ AS 氏名１４")
            .AppendLine(",   Ｔ打順表.後氏名１５ AS 氏名１５")
            .AppendLine(",   Ｔ打順表.後氏名１６ AS 氏名１６")
            .AppendLine(",   Ｔ打順表.後氏名１７ AS 氏名１７")
            .AppendLine(",   Ｔ打順表.後氏名１８ AS 氏名１８")
            .AppendLine(",   Ｔ打順表.後氏名１９ AS 氏名１９")
            .AppendLine(",   Ｔ打順表.後氏名２０ AS 氏名２０")
            .AppendLine(",   Ｔ打順表.後氏名２１ AS 氏名２１")
            .AppendLine(",   Ｔ打順表.後氏名２２ AS 氏名２２")
            .AppendLine(",   Ｔ打順表.後氏名２３ AS 氏名２３")
            .AppendLine(",   Ｔ打順表.後氏名２４ AS 氏名２４")
            .AppendLine(",   Ｔ打順表.後氏名２５ AS 氏名２５")
            .AppendLine(",   Ｔ打順表.後氏名２６ AS 氏名２６")
            .AppendLine(",   Ｔ打順表.後氏名２７ AS 氏名２７")
            .AppendLine(",   Ｔ打順表.後氏名２８ AS 氏名２８")
            .AppendLine(",   Ｔ打順表.後氏名２９ AS 氏名２９")
            .AppendLine(",   Ｔ打順表.後氏名３０ AS 氏名３０")
            .AppendLine(",   Ｔ打順表.後背番号１ AS 背番号１")
            .AppendLine(",   Ｔ打順表.後背番号２ AS 背番号２")
            .AppendLine(",   Ｔ打順表.後背番号３ AS 背番号３")
            .AppendLine(",   Ｔ打順表.後背番号４ AS 背番号４")
            .AppendLine(",   Ｔ打順表.後背番号５ AS 背番号５")
            .AppendLine(",   Ｔ打順表.後背番号６ AS 背番号６")
            .AppendLine(",   Ｔ打順表.後背番号７ AS 背番号７")
            .AppendLine(",   Ｔ打順表.後背番号８ AS 背番号８")
            .AppendLine(",   Ｔ打順表.後背番号９ AS 背番号９")
            .AppendLine(",   Ｔ打順表.後背番号１０ AS 背番号１０")
            .AppendLine(",   Ｔ打順表.後背番号１１ AS 背番号１１")
            .AppendLine(",   Ｔ打順表.後背番号１２ AS 背番号１２")
            .AppendLine(",   Ｔ打順表.後背番号１３ AS 背番号１３")
            .AppendLine(",   Ｔ打順表.後背番号１４ AS 背番号１４")
            .AppendLine(",   Ｔ打順表.後背番号１５ AS 背番号１５")
            .AppendLine(",   Ｔ打順表.後背番号１６ AS 背番号１６")
            .AppendLine(",   Ｔ打順表.後背番号１７ AS 背番号１７")
            .AppendLine(",   Ｔ打順表.後背番号１８ AS 背番号１８")
            .AppendLine(",   Ｔ打順表.後背番号１９ AS 背番号１９")
            .AppendLine(",   Ｔ打順表.後背番号２０ AS 背番号２０")
            .AppendLine(",   Ｔ打順表.後背番号２１ AS 背番号２１")
            .AppendLine(",   Ｔ打順表.後背番号２２ AS 背番号２２")
            .AppendLine(",   Ｔ打順表.後背番号２３ AS 背番号２３")
            .AppendLine(",   Ｔ打順表.後背番号２４ AS 背番号２４")
            .AppendLine(",   Ｔ打順表.後背番号２５ AS 背番号２５")
            .AppendLine(",   Ｔ打順表.後背番号２６ AS 背番号２６")
            .AppendLine(",   Ｔ打順表.後背番号２７ AS 背番号２７")
            .AppendLine(",   Ｔ打順表.後背番号２８ AS 背番号２８")
            .AppendLine(",   Ｔ打順表.後背番号２９ AS 背番号２９")
            .AppendLine(",   Ｔ打順表.後背番号３０ AS 背番号３０")
            .AppendLine(",   Ｔ打順表.後位置１ AS 位置１")
            .AppendLine(",   Ｔ打順表.後位置２ AS 位置２")
            .AppendLine(",   Ｔ打順表.後位置３ AS 位置３")
            .AppendLine(",   Ｔ打順表.後位置４ AS 位置４")
            .AppendLine(",   Ｔ打順表.後位置５ AS 位置５")
            .AppendLine(",   Ｔ打順表.後位置６ AS 位置６")
            .AppendLine(",   Ｔ打順表.後位置７ AS 位置７")
            .AppendLine(",   Ｔ打順表.後位置８ AS 位置８")
            .AppendLine(",   Ｔ打順表.後位置９ AS 位置９")
            .AppendLine(",   Ｔ打順表.後位置１０ AS 位置１０")
            ' The 仮名１ through 仮名３０ slots appear only in this query, so code that reads them must
            ' not expect them in GetFBatterInfo's result.
            .AppendLine(",   Ｔ打順表.後仮名１ AS 仮名１")
            .AppendLine(",   Ｔ打順表.後仮名２ AS 仮名２")
            .AppendLine(",   Ｔ打順表.後仮名３ AS 仮名３")
            .AppendLine(",   Ｔ打順表.後仮名４ AS 仮名４")
            .AppendLine(",   Ｔ打順表.後仮名５ AS 仮名５")
            .AppendLine(",   Ｔ打順表.後仮名６ AS 仮名６")
            .AppendLine(",   Ｔ打順表.後仮名７ AS 仮名７")
            .AppendLine(",   Ｔ打順表.後仮名８ AS 仮名８")
            .AppendLine(",   Ｔ打順表.後仮名９ AS 仮名９")
            .AppendLine(",   Ｔ打順表.後仮名１０ AS 仮名１０")
            .AppendLine(",   Ｔ打順表.後仮名１１ AS 仮名１１")
            .AppendLine(",   Ｔ打順表.後仮名１２ AS 仮名１２")
            .AppendLine(",   Ｔ打順表.後仮名１３ AS 仮名１３")
            .AppendLine(",   Ｔ打順表.後仮名１４ AS 仮名１４")
            .AppendLine(",   Ｔ打順表.後仮名１５ AS 仮名１５")
            .AppendLine(",   Ｔ打順表.後仮名１６ AS 仮名１６")
            .AppendLine(",   Ｔ打順表.後仮名１７ AS 仮名１７")
            .AppendLine(",   Ｔ打順表.後仮名１８ AS 仮名１８")
            .AppendLine(",   Ｔ打順表.後仮名１９ AS 仮名１９")
            .AppendLine(",   Ｔ打順表.後仮名２０ AS 仮名２０")
            .AppendLine(",   Ｔ打順表.後仮名２１ AS 仮名２１")
            .AppendLine(",   Ｔ打順表.後仮名２２ AS 仮名２２")
            .AppendLine(",   Ｔ打順表.後仮名２３ AS 仮名２３")
            .AppendLine(",   Ｔ打順表.後仮名２４ AS 仮名２４")
            .AppendLine(",   Ｔ打順表.後仮名２５ AS 仮名２５")
            .AppendLine(",   Ｔ打順表.後仮名２６ AS 仮名２６")
            .AppendLine(",   Ｔ打順表.後仮名２７ AS 仮名２７")
            .AppendLine(",   Ｔ打順表.後仮名２８ AS 仮名２８")
            .AppendLine(",   Ｔ打順表.後仮名２９ AS 仮名２９")
            .AppendLine(",   Ｔ打順表.後仮名３０ AS 仮名３０")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ１ AS ＩＤ１")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ２ AS ＩＤ２")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ３ AS ＩＤ３")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ４ AS ＩＤ４")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ５ AS ＩＤ５")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ６ AS ＩＤ６")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ７ AS ＩＤ７")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ８ AS ＩＤ８")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ９ AS ＩＤ９")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ１０ AS ＩＤ１０")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ１１ AS ＩＤ１１")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ１２ AS ＩＤ１２")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ１３ AS ＩＤ１３")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ１４ AS ＩＤ１４")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ１５ AS ＩＤ１５")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ１６ AS ＩＤ１６")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ１７ AS ＩＤ１７")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ１８ AS ＩＤ１８")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ１９ AS ＩＤ１９")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ２０ AS ＩＤ２０")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ２１ AS ＩＤ２１")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ２２ AS ＩＤ２２")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ２３ AS ＩＤ２３")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ２４ AS ＩＤ２４")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ２５ AS ＩＤ２５")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ２６ AS ＩＤ２６")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ２７ AS ＩＤ２７")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ２８ AS ＩＤ２８")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ２９ AS ＩＤ２９")
            .AppendLine(",   Ｔ打順表_SUB.後ＩＤ３０ AS ＩＤ３０")
            .AppendLine("FROM")
            .AppendLine("    Ｔ打順表")
            ' Same join and date matching as the first-batting query. A game with no matching
            ' Ｔ打順表_SUB row returns no rows here either.
            .AppendLine("INNER JOIN")
            .AppendLine("    Ｔ打順表_SUB")
            .AppendLine("ON")
            .AppendLine("    Ｔ打順表.試合番号 = Ｔ打順表_SUB.試合番号")
            .AppendLine("AND Ｔ打順表.日付 = Ｔ打順表_SUB.日付")
            .AppendLine("WHERE")
            .AppendLine("    Ｔ打順表.試合番号 = :gameNo")
        End With

        Return Me.DoFill(sql.ToString, ParamList)
    End Function
    ''' <summary>
    ''' 打者記録を取得します
    ''' </summary>
    ''' <param name="GAME_NO">現在進行中の試合番号</param>
    Friend Function GetBatterRecord(ByVal GAME_NO As Integer) As DataTable
        ' Returns every batting result recorded so far for one game, for both teams, in play
        ' order.
        Dim ParamList As New NC.Fx.Data.FxParameterList
        With ParamList
            ' This parameter name is 試合番号, matching the :試合番号 marker. It differs from the gameNo
            ' name used by the lineup queries.
            .Add("試合番号", DbType.Int16, GAME_NO)
        End With

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT")
            .AppendLine("     A.試合番号")
            .AppendLine("    ,A.チーム番号")
            .AppendLine("    ,A.ナンバー")
            ' Switch appends ' 表' when 表裏 is 1 and ' 裏' when it is 2, so inning 3 with 表裏 = 2
            ' becomes '3 裏'. For any other 表裏 value Switch yields Null, and the + joins that Null
            ' into the output column. The output alias reuses the name イニング, while ORDER BY still
            ' refers to the source column through A.イニング.
            .AppendLine("    ,A.イニング + Switch(A.表裏 = 1,' 表',A.表裏 = 2,' 裏') AS イニング ")
            .AppendLine("    ,A.表裏")
            .AppendLine("    ,A.打順")
            ' Renamed to 打者背番号 so the batter's uniform number is not confused with 投手背番号 later in
            ' the same row.
            .AppendLine("    ,A.背番号 AS 打者背番号")
            .AppendLine("    ,A.打者名")
            .AppendLine("    ,A.成績種別")
            .AppendLine("    ,A.成績")
            .AppendLine("    ,A.打点")
            .AppendLine("    ,A.投手名")
            .AppendLine("    ,A.投手背番号")
            .AppendLine("    ,A.成績ポジション")
            .AppendLine("FROM")
            .AppendLine("    リアルタイム結果 A")
            .AppendLine("WHERE")
            .AppendLine("    A.試合番号 = :試合番号")
            .AppendLine("ORDER BY")
            ' CINT makes the inning and batting-order sort numeric even if the columns hold text,
            ' so inning 10 sorts after 9. Within one inning, top comes before bottom, and ナンバー
            ' orders several records for the same batting slot.
            .AppendLine("    CINT(A.イニング),A.表裏,CINT(A.打順),A.ナンバー")
        End With

        Return Me.DoFill(sql.ToString, ParamList)
    End Function
    ''' <summary>
    ''' 投手記録を取得します
    ''' </summary>
    ''' <param name="GAME_NO">現在進行中の試合番号</param>
    ''' <param name="TEAM_NO">チーム番号</param>
    Friend Function GetPitcherRecord(ByVal GAME_NO As Integer, ByVal TEAM_NO As Integer) As DataTable
        ' Returns one team's pitchers for one game, one row per pitcher in appearance order.
        Dim ParamList As New NC.Fx.Data.FxParameterList
        With ParamList
            .Add("試合番号", DbType.Int16, GAME_NO)
            ' Both filters are bound as 16-bit integers. Their names match the :試合番号 and :チーム番号
            ' markers below.
            .Add("チーム番号", DbType.Int16, TEAM_NO)
        End With

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT")
            .AppendLine("     A.試合番号")
            .AppendLine("    ,A.登板順")
            .AppendLine("    ,A.チーム番号")
            .AppendLine("    ,A.背番号")
            .AppendLine("    ,A.選手名")
            .AppendLine("    ,A.投球回数")
            ' Turns the stored count into a fraction-style string, so a value of 2 is returned as
            ' '2/3'. The column is text in the result, not a number.
            .AppendLine("    ,CSTR(A.投球n) + '/3' AS 投球n")
            .AppendLine("    ,A.失点")
            .AppendLine("    ,A.自責点")
            .AppendLine("    ,A.不正投球")
            .AppendLine("    ,A.暴投")
            .AppendLine("FROM")
            .AppendLine("    リアルタイム投手 A")
            .AppendLine("WHERE")
            .AppendLine("    A.試合番号 = :試合番号")
            .AppendLine("    AND A.チーム番号 = :チーム番号")
            .AppendLine("ORDER BY")
            ' Sorts by 登板順 as stored, without a CINT cast, unlike the batting-record query.
            .AppendLine("    A.登板順")
        End With

        Return Me.DoFill(sql.ToString, ParamList)
    End Function

    ''' <summary>
    ''' 打順情報を取得します
    ''' </summary>
    Friend Function GetBatterReealTime(ByVal GAME_NO As Integer _
                                      , ByVal TEAM_NO As Integer _
                                      ) As DataTable
        ' Returns one team's batter roster for one game, including the starting flag, four
        ' defensive-position columns, batting order and career average.
        Dim ParamList As New NC.Fx.Data.FxParameterList
        With ParamList
            .Add("試合番号", DbType.Int16, GAME_NO)
            ' Uses the same parameter names as GetPitcherRecord, bound the same way as 16-bit
            ' integers.
            .Add("チーム番号", DbType.Int16, TEAM_NO)
        End With

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT")
            .AppendLine("     A.試合番号")
            .AppendLine("    ,A.チーム番号")
            .AppendLine("    ,A.先攻後攻フラグ")
            .AppendLine("    ,A.背番号")
            .AppendLine("    ,A.守備位置1")
            .AppendLine("    ,A.守備位置2")
            .AppendLine("    ,A.守備位置3")
            .AppendLine("    ,A.守備位置4")
            .AppendLine("    ,A.選手名")
            .AppendLine("    ,A.先発フラグ")
            .AppendLine("    ,A.打順")
            .AppendLine("    ,A.通算打率")
            .AppendLine("FROM")
            .AppendLine("    リアルタイム打者 A")
            .AppendLine("WHERE")
            .AppendLine("    A.試合番号 = :試合番号")
            .AppendLine("    AND A.チーム番号 = :チーム番号")
            .AppendLine("ORDER BY")
            ' Rows are grouped first by 先攻後攻フラグ. The boolean 打順 IS NULL then splits players with
            ' and without a batting order into two blocks. Inside each block, rows are ordered by
            ' 打順 and then 背番号, so players with no batting order are sorted by uniform number
            ' alone.
            .AppendLine("     A.先攻後攻フラグ,A.打順 IS NULL DESC,A.打順 ,A.背番号")
        End With

        Return Me.DoFill(sql.ToString, ParamList)
    End Function

#End Region

End Class
