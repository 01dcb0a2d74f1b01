' Builds and runs one query that returns the English-language batting-order sheet for a single
' game. Each row holds the game header from 試合情報 and both team names. It also holds up to thirty
' lineup slots per side, each with a uniform number and the player's LastName and FirstName looked
' up in 選手, plus ten position fields per side. The officials' English names come from 審判記録員. The
' SQL is Jet/Access style, with parenthesised joins, & concatenation and FORMAT, and is handed as
' text with one named parameter to the inherited DoFill. Nothing is kept between calls; each call
' rebuilds the statement and its parameter list.
Option Explicit On

Imports System.Data.OleDb
Imports NC.Fx.Collections
Imports NC.Fx.Data

Partial Public Class Dao_TDAJYUNHYO
    Inherits FxDao

    ''' <summary>
    ''' Returns the DataTable that DoFill fills for the given game. All columns hang off 試合情報
    ''' inner-joined to T打順表. A game with no lineup row, or a lineup row with no matching 試合情報 row,
    ''' therefore gives an empty table rather than an error. Several T打順表 rows sharing one 試合番号
    ''' would each produce their own result row.
    ''' </summary>
    Friend Function GetDajyunData_ENGLISH(ByVal gameNo As Integer) As DataTable
        ' 打順表
        Dim paramList As New FxParameterList
        With paramList
            ' The game number is declared as a 16-bit integer even though the argument is an
            ' Integer, so game numbers are expected to stay within -32768 to 32767. This entry
            ' pairs with the :gameNo placeholder in the WHERE clause at the end of the statement.
            .Add("gameNo", DbType.Int16, gameNo)
        End With

        ' AppendLine ends every fragment with a line break, so adjacent fragments never run
        ' together. The order of the SELECT list fixes the column order of the returned DataTable.
        Dim sb As New System.Text.StringBuilder

        With sb
            .AppendLine("SELECT")
            ' The tournament name is a scalar subquery with no filter, so the 大会名 table is
            ' expected to hold exactly one row. With no row the column is null, and the same name
            ' repeats on every result row.
            .AppendLine("    (SELECT 大会名.大会名 FROM 大会名) AS 大会名")
            .AppendLine(",   試合情報.試合番号")
            .AppendLine(",   '第' & 試合情報.第　日 & '日目' AS 第n節大会")
            ' FORMAT turns the game date into text in year-month-day order with the Japanese unit
            ' characters. The column therefore reaches the DataTable as a string, not a date, and
            ' sorts or compares as text from here on.
            .AppendLine(",   FORMAT(試合情報.試合日,'YYYY年MM月DD日') AS 試合日")
            ' The round number and ground name are copied under the aliases 第n試合 and 会場. The
            ' aliases, not the source names, become the DataTable's column names, so renaming an
            ' alias changes what callers see.
            .AppendLine(",   試合情報.第　回戦 AS 第n試合")
            .AppendLine(",   試合情報.球場名 AS 会場")
            ' The team numbers are read from T打順表, while the team names are joined through the
            ' numbers stored in 試合情報. A name therefore matches its number only when both tables
            ' agree on which teams played.
            .AppendLine(",   T打順表.先攻チーム番号")
            .AppendLine(",   先攻チーム.チーム名 AS 先攻チーム名")
            .AppendLine(",   T打順表.後攻チーム番号")
            .AppendLine(",   後攻チーム.チーム名 AS 後攻チーム名")
            ' Each batting-first slot looks up the player by uniform number within the team number
            ' stored in the lineup row itself. The subquery must find at most one player per team
            ' and uniform number. An empty slot or an unregistered number leaves the name null.
            ' Slot n here, 先背番号n below and 先仮名n further down all use the same uniform number.
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号１ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS    先氏名１ ")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号２ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS    先氏名２ ")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号３ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS    先氏名３ ")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号４ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS    先氏名４ ")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号５ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS    先氏名５ ")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号６ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS    先氏名６ ")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号７ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS    先氏名７ ")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号８ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS    先氏名８ ")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号９ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS    先氏名９ ")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号１０ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先氏名１０")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号１１ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先氏名１１")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号１２ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先氏名１２")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号１３ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先氏名１３")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号１４ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先氏名１４")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号１５ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先氏名１５")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号１６ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先氏名１６")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号１７ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先氏名１７")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号１８ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先氏名１８")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号１９ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先氏名１９")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号２０ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先氏名２０")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号２１ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先氏名２１")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号２２ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先氏名２２")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号２３ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先氏名２３")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号２４ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先氏名２４")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号２５ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先氏名２５")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号２６ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先氏名２６")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号２７ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先氏名２７")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号２８ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先氏名２８")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号２９ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先氏名２９")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号３０ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先氏名３０")

            ' The raw uniform numbers for all thirty slots are returned as well. A slot whose
            ' number has no entry in 選手 still shows its number while its name columns stay null.
            .AppendLine(",   Ｔ打順表.先背番号１")
            .AppendLine(",   Ｔ打順表.先背番号２")
            .AppendLine(",   Ｔ打順表.先背番号３")
            .AppendLine(",   Ｔ打順表.先背番号４")
            .AppendLine(",   Ｔ打順表.先背番号５")
            .AppendLine(",   Ｔ打順表.先背番号６")
            .AppendLine(",   Ｔ打順表.先背番号７")
            .AppendLine(",   Ｔ打順表.先背番号８")
            .AppendLine(",   Ｔ打順表.先背番号９")
            .AppendLine(",   Ｔ打順表.先背番号１０")
            .AppendLine(",   Ｔ打順表.先背番号１１")
            .AppendLine(",   Ｔ打順表.先背番号１２")
            .AppendLine(",   Ｔ打順表.先背番号１３")
            .AppendLine(",   Ｔ打順表.先背番号１４")
            .AppendLine(",   Ｔ打順表.先背番号１５")
            .AppendLine(",   Ｔ打順表.先背番号１６")
            .AppendLine(",   Ｔ打順表.先背番号１７")
            .AppendLine(",   Ｔ打順表.先背番号１８")
            .AppendLine(",   Ｔ打順表.先背番号１９")
            .AppendLine(",   Ｔ打順表.先背番号２０")
            .AppendLine(",   Ｔ打順表.先背番号２１")
            .AppendLine(",   Ｔ打順表.先背番号２２")
            .AppendLine(",   Ｔ打順表.先背番号２３")
            .AppendLine(",   Ｔ打順表.先背番号２４")
            .AppendLine(",   Ｔ打順表.先背番号２５")
            .AppendLine(",   Ｔ打順表.先背番号２６")
            .AppendLine(",   Ｔ打順表.先背番号２７")
            .AppendLine(",   Ｔ打順表.先背番号２８")
            .AppendLine(",   Ｔ打順表.先背番号２９")
            .AppendLine(",   Ｔ打順表.先背番号３０")

            ' Only ten position fields exist per side, against thirty uniform-number slots. They
            ' are returned exactly as stored, with no lookup.
            .AppendLine(",   Ｔ打順表.先位置１")
            .AppendLine(",   Ｔ打順表.先位置２")
            .AppendLine(",   Ｔ打順表.先位置３")
            .AppendLine(",   Ｔ打順表.先位置４")
            .AppendLine(",   Ｔ打順表.先位置５")
            .AppendLine(",   Ｔ打順表.先位置６")
            .AppendLine(",   Ｔ打順表.先位置７")
            .AppendLine(",   Ｔ打順表.先位置８")
            .AppendLine(",   Ｔ打順表.先位置９")
            .AppendLine(",   Ｔ打順表.先位置１０")

            ' FirstName uses the same lookup as the LastName block above. In this English sheet
            ' the columns named 仮名 therefore carry first names and those named 氏名 carry last
            ' names.
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号１ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS    先仮名１ ")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号２ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS    先仮名２ ")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号３ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS    先仮名３ ")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号４ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS    先仮名４ ")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号５ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS    先仮名５ ")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号６ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS    先仮名６ ")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号７ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS    先仮名７ ")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号８ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS    先仮名８ ")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号９ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS    先仮名９ ")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号１０ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先仮名１０")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号１１ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先仮名１１")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号１２ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先仮名１２")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号１３ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先仮名１３")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号１４ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先仮名１４")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号１５ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先仮名１５")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号１６ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先仮名１６")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号１７ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先仮名１７")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号１８ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先仮名１８")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号１９ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先仮名１９")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号２０ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先仮名２０")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号２１ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先仮名２１")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号２２ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先仮名２２")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号２３ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先仮名２３")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号２４ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先仮名２４")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号２５ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先仮名２５")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号２６ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先仮名２６")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号２７ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先仮名２７")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号２８ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先仮名２８")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号２９ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先仮名２９")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.先背番号３０ and 選手.チーム番号 = Ｔ打順表.先攻チーム番号) AS  先仮名３０")

            ' The batting-second side picks its team differently from the batting-first side. It
            ' matches on 後攻チーム.チーム番号, the team row joined through 試合情報, not on T打順表.後攻チーム番号. When
            ' that LEFT JOIN finds no team row, every 後氏名 and 後仮名 column is null even if the slots
            ' are filled.
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号１ and 選手.チーム番号 = 後攻チーム.チーム番号) AS    後氏名１ ")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号２ and 選手.チーム番号 = 後攻チーム.チーム番号) AS    後氏名２ ")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号３ and 選手.チーム番号 = 後攻チーム.チーム番号) AS    後氏名３ ")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号４ and 選手.チーム番号 = 後攻チーム.チーム番号) AS    後氏名４ ")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号５ and 選手.チーム番号 = 後攻チーム.チーム番号) AS    後氏名５ ")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号６ and 選手.チーム番号 = 後攻チーム.チーム番号) AS    後氏名６ ")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号７ and 選手.チーム番号 = 後攻チーム.チーム番号) AS    後氏名７ ")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号８ and 選手.チーム番号 = 後攻チーム.チーム番号) AS    後氏名８ ")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号９ and 選手.チーム番号 = 後攻チーム.チーム番号) AS    後氏名９ ")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号１０ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後氏名１０")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号１１ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後氏名１１")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号１２ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後氏名１２")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号１３ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後氏名１３")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号１４ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後氏名１４")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号１５ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後氏名１５")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号１６ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後氏名１６")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号１７ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後氏名１７")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号１８ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後氏名１８")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号１９ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後氏名１９")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号２０ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後氏名２０")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号２１ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後氏名２１")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号２２ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後氏名２２")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号２３ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後氏名２３")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号２４ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後氏名２４")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号２５ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後氏名２５")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号２６ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後氏名２６")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号２７ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後氏名２７")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号２８ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後氏名２８")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号２９ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後氏名２９")
            .AppendLine(",   (SELECT 選手.LastName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号３０ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後氏名３０")

            ' Raw uniform numbers for the batting-second side in slot order, mirroring the
            ' batting-first block, so unmatched players still show their numbers.
            .AppendLine(",   Ｔ打順表.後背番号１")
            .AppendLine(",   Ｔ打順表.後背番号２")
            .AppendLine(",   Ｔ打順表.後背番号３")
            .AppendLine(",   Ｔ打順表.後背番号４")
            .AppendLine(",   Ｔ打順表.後背番号５")
            .AppendLine(",   Ｔ打順表.後背番号６")
            .AppendLine(",   Ｔ打順表.後背番号７")
            .AppendLine(",   Ｔ打順表.後背番号８")
            .AppendLine(",   Ｔ打順表.後背番号９")
            .AppendLine(",   Ｔ打順表.後背番号１０")
            .AppendLine(",   Ｔ打順表.後背番号１１")
            .AppendLine(",   Ｔ打順表.後背番号１２")
            .AppendLine(",   Ｔ打順表.後背番号１３")
            .AppendLine(",   Ｔ打順表.後背番号１４")
            .AppendLine(",   Ｔ打順表.後背番号１５")
            .AppendLine(",   Ｔ打順表.後背番号１６")
            .AppendLine(",   Ｔ打順表.後背番号１７")
            .AppendLine(",   Ｔ打順表.後背番号１８")
            .AppendLine(",   Ｔ打順表.後背番号１９")
            .AppendLine(",   Ｔ打順表.後背番号２０")
            .AppendLine(",   Ｔ打順表.後背番号２１")
            .AppendLine(",   Ｔ打順表.後背番号２２")
            .AppendLine(",   Ｔ打順表.後背番号２３")
            .AppendLine(",   Ｔ打順表.後背番号２４")
            .AppendLine(",   Ｔ打順表.後背番号２５")
            .AppendLine(",   Ｔ打順表.後背番号２６")
            .AppendLine(",   Ｔ打順表.後背番号２７")
            .AppendLine(",   Ｔ打順表.後背番号２８")
            .AppendLine(",   Ｔ打順表.後背番号２９")
            .AppendLine(",   Ｔ打順表.後背番号３０")

            ' Ten position fields for the batting-second side, returned as stored without any
            ' lookup.
            .AppendLine(",   Ｔ打順表.後位置１")
            .AppendLine(",   Ｔ打順表.後位置２")
            .AppendLine(",   Ｔ打順表.後位置３")
            .AppendLine(",   Ｔ打順表.後位置４")
            .AppendLine(",   Ｔ打順表.後位置５")
            .AppendLine(",   Ｔ打順表.後位置６")
            .AppendLine(",   Ｔ打順表.後位置７")
            .AppendLine(",   Ｔ打順表.後位置８")
            .AppendLine(",   Ｔ打順表.後位置９")
            .AppendLine(",   Ｔ打順表.後位置１０")

            ' FirstName counterparts of the 後氏名 columns, keyed on the same joined team row, so
            ' they go null in the same cases.
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号１ and 選手.チーム番号 = 後攻チーム.チーム番号) AS    後仮名１ ")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号２ and 選手.チーム番号 = 後攻チーム.チーム番号) AS    後仮名２ ")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号３ and 選手.チーム番号 = 後攻チーム.チーム番号) AS    後仮名３ ")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号４ and 選手.チーム番号 = 後攻チーム.チーム番号) AS    後仮名４ ")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号５ and 選手.チーム番号 = 後攻チーム.チーム番号) AS    後仮名５ ")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号６ and 選手.チーム番号 = 後攻チーム.チーム番号) AS    後仮名６ ")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号７ and 選手.チーム番号 = 後攻チーム.チーム番号) AS    後仮名７ ")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号８ and 選手.チーム番号 = 後攻チーム.チーム番号) AS    後仮名８ ")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号９ and 選手.チーム番号 = 後攻チーム.チーム番号) AS    後仮名９ ")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号１０ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後仮名１０")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号１１ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後仮名１１")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号１２ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後仮名１２")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号１３ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後仮名１３")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号１４ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後仮名１４")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号１５ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後仮名１５")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号１６ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後仮名１６")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号１７ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後仮名１７")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号１８ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後仮名１８")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号１９ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後仮名１９")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号２０ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後仮名２０")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号２１ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後仮名２１")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号２２ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後仮名２２")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号２３ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後仮名２３")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号２４ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後仮名２４")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号２５ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後仮名２５")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号２６ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後仮名２６")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号２７ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後仮名２７")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号２８ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後仮名２８")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号２９ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後仮名２９")
            .AppendLine(",   (SELECT 選手.FirstName FROM 選手 WHERE 選手.背番号 = Ｔ打順表.後背番号３０ and 選手.チーム番号 = 後攻チーム.チーム番号) AS  後仮名３０")

            ' Officials are stored in T打順表 by name and translated here to their English form from
            ' 審判記録員. 区分 separates the roles: 1 for the plate umpire, the three base umpires and
            ' both 副審 slots, 2 for the scorer, and 3 for the announcer. DISTINCT collapses
            ' duplicate registrations that share the same English text. Two different English
            ' texts for one name and category would give the subquery more than one row.
            .AppendLine(",   (SELECT DISTINCT 審判記録員英語表記 FROM 審判記録員 WHERE 審判記録員.審判・記録員名 = Ｔ打順表.球審 and 区分 = 1 ) AS 球審")
            ' Every reading column for an official is a constant empty string; this query looks up
            ' no reading for any official.
            .AppendLine(",   ''                     AS 球審仮名")
            .AppendLine(",   (SELECT DISTINCT 審判記録員英語表記 FROM 審判記録員 WHERE 審判記録員.審判・記録員名 = Ｔ打順表.一塁 and 区分 = 1 )  AS 一塁塁審")
            .AppendLine(",   ''                     AS 一塁塁審仮名")
            .AppendLine(",   (SELECT DISTINCT 審判記録員英語表記 FROM 審判記録員 WHERE 審判記録員.審判・記録員名 = Ｔ打順表.二塁 and 区分 = 1 )  AS 二塁塁審")
            .AppendLine(",   ''                     AS 二塁塁審仮名")
            .AppendLine(",   (SELECT DISTINCT 審判記録員英語表記 FROM 審判記録員 WHERE 審判記録員.審判・記録員名 = Ｔ打順表.三塁 and 区分 = 1 )  AS 三塁塁審")
            .AppendLine(",   ''                     AS 三塁塁審仮名")
            .AppendLine(",   (SELECT DISTINCT 審判記録員英語表記 FROM 審判記録員 WHERE 審判記録員.審判・記録員名 = Ｔ打順表.副審１ and 区分 = 1 )  AS 副審１")
            .AppendLine(",   ''                     AS 副審１仮名")
            .AppendLine(",   (SELECT DISTINCT 審判記録員英語表記 FROM 審判記録員 WHERE 審判記録員.審判・記録員名 = Ｔ打順表.副審２ and 区分 = 1 )  AS 副審２")
            .AppendLine(",   ''                     AS 副審２仮名")
            ' The scorer is looked up with 区分 2. A person registered under the same name only with
            ' 区分 1 gives a null here.
            .AppendLine(",   (SELECT DISTINCT 審判記録員英語表記 FROM 審判記録員 WHERE 審判記録員.審判・記録員名 = Ｔ打順表.記録   and 区分 = 2 )  AS 公式記録員")
            .AppendLine(",   ''                     AS 公式記録員仮名")
            ' The announcer uses 区分 3. The empty-string column after it closes the select list, so
            ' any new column must go before FROM with a leading comma, like the others.
            .AppendLine(",   (SELECT DISTINCT 審判記録員英語表記 FROM 審判記録員 WHERE 審判記録員.審判・記録員名 = Ｔ打順表.放送員 and 区分 = 3 )  AS 放送員")
            .AppendLine(",   ''                   AS  放送員仮名")

            .AppendLine("FROM")
            ' Jet/Access wants each extra join to wrap the earlier ones in parentheses. The two
            ' opening parentheses close after the T打順表 join and after the 先攻チーム join; adding
            ' another join needs one more.
            .AppendLine("    ((試合情報")
            .AppendLine("INNER JOIN")
            .AppendLine("    T打順表")
            .AppendLine("ON")
            .AppendLine("    試合情報.試合番号 = T打順表.試合番号)")
            ' Both team joins are LEFT JOINs, so the game row survives a team number with no チーム
            ' row; that team's name is then null.
            .AppendLine("LEFT JOIN")
            .AppendLine("    チーム AS 先攻チーム")
            .AppendLine("ON  試合情報.先攻チーム番号 = 先攻チーム.チーム番号)")

            .AppendLine("LEFT JOIN")
            .AppendLine("    チーム AS 後攻チーム")
            .AppendLine("ON  試合情報.後攻チーム番号 = 後攻チーム.チーム番号")

            ' The filter is on T打順表's game number; because of the inner join on 試合番号 this selects
            ' the same rows as filtering on 試合情報.
            .AppendLine("WHERE")
            .AppendLine("    T打順表.試合番号 = :gameNo")

        End With
        ' DoFill, inherited from FxDao, receives the finished SQL text and the parameter list, and
        ' the table it produces is returned unchanged.
        Return DoFill(sb.ToString, paramList)
    End Function

End Class
