' Builds parameterised DELETE and SELECT statements for the three real-time tables リアルタイム結果,
' リアルタイム投手 and リアルタイム打者, and hands them to the inherited DoDelete and DoFill helpers. Deletes come
' in three widths: one row by key, all rows of one game, or a whole table. Fills either find which
' game numbers have data or return a whole table. Every parameter is declared Int16 and its value
' goes through NullHenkan, so an empty or null string reaches the database as DBNull rather than
' as text. Each method builds its own parameter list and SQL, so no call order is needed.
Option Strict Off
Option Explicit On

Imports NC.Fx.Data
Imports System.Text

Partial Public Class Dao_REALTIME
    Inherits FxDao

#Region " 'テーブルへのメソッド定義 "

#Region " 'デリート "

#Region " '削除 "

    ''' <summary>
    ''' リアルタイム投手を削除する
    ''' </summary>
    Friend Function DelPitcherRecord(ByVal RecordDT As Data.DataTable) As Integer

        Dim params As New FxParameterList()
        Dim sb As Text.StringBuilder

        '-------------------------------
        'パラメタのセット
        '-------------------------------
        With params

            ' Only the first row of RecordDT supplies the key, and any further rows are ignored.
            ' An empty table throws when Rows(0) is read. A DBNull cell's ToString is empty, so
            ' NullHenkan turns it back into DBNull.
            .Add("試合番号", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("試合番号").ToString))
            .Add("チーム番号", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("チーム番号").ToString))
            .Add("背番号", DbType.Int16, NullHenkan(RecordDT.Rows(0).Item("背番号").ToString))

        End With

        'SQL本文の作成
        sb = New Text.StringBuilder
        With sb
            ' All three key columns must match, so rows of the same game for other teams or
            ' uniform numbers are kept.
            .AppendLine("DELETE * FROM リアルタイム投手")
            .AppendLine(" WHERE")
            .AppendLine("        試合番号    = :試合番号")
            .AppendLine("    AND チーム番号  = :チーム番号")
            .AppendLine("    AND 背番号      = :背番号")
        End With

        Return DoDelete(sb.ToString, params, OptimisticLockType.None)

    End Function
    ''' <summary>
    ''' リアルタイム結果を削除する
    ''' </summary>
    Friend Function DelBatterRecord(ByVal GAME_NO As Integer, ByVal ROW_NO As String) As Integer

        Dim params As New FxParameterList()
        Dim sb As Text.StringBuilder

        '-------------------------------
        'パラメタのセット
        '-------------------------------
        With params

            .Add("試合番号", DbType.Int16, NullHenkan(GAME_NO.ToString))
            ' ROW_NO arrives as a string. If it is empty, NullHenkan yields DBNull, and ナンバー =
            ' NULL is never true, so nothing is deleted. For example, ROW_NO "" with GAME_NO 5
            ' removes no rows, while "12" removes row 12 of game 5.
            .Add("NO", DbType.Int16, NullHenkan(ROW_NO))

        End With

        'SQL本文の作成
        sb = New Text.StringBuilder
        With sb
            .AppendLine("DELETE * FROM リアルタイム結果")
            .AppendLine(" WHERE")
            .AppendLine("        試合番号    = :試合番号")
            .AppendLine("    AND ナンバー    = :NO")
        End With

        Return DoDelete(sb.ToString, params, OptimisticLockType.None)

    End Function

    Friend Function DelAllBatter(ByVal GAME_NO As Integer) As Integer

        Dim params As New FxParameterList()
        Dim sb As Text.StringBuilder

        '-------------------------------
        'パラメタのセット
        '-------------------------------
        With params
            ' GAME_NO.ToString is never empty, so NullHenkan always passes the digits through for
            ' these game-wide deletes.
            .Add("試合番号", DbType.Int16, NullHenkan(GAME_NO.ToString))
        End With

        'SQL本文の作成
        sb = New Text.StringBuilder
        With sb
            .AppendLine("DELETE * FROM リアルタイム打者")
            .AppendLine(" WHERE")
            .AppendLine("        試合番号    = :試合番号")
        End With

        Return DoDelete(sb.ToString, params, OptimisticLockType.None)

    End Function

    Friend Function DelAllPitcher(ByVal GAME_NO As Integer) As Integer

        Dim params As New FxParameterList()
        Dim sb As Text.StringBuilder

        '-------------------------------
        'パラメタのセット
        '-------------------------------
        With params
            .Add("試合番号", DbType.Int16, NullHenkan(GAME_NO.ToString))
        End With

        'SQL本文の作成
        sb = New Text.StringBuilder
        With sb
            .AppendLine("DELETE * FROM リアルタイム投手")
            .AppendLine(" WHERE")
            .AppendLine("        試合番号    = :試合番号")
        End With

        Return DoDelete(sb.ToString, params, OptimisticLockType.None)

    End Function


    ''' <summary>
    ''' Clears only the リアルタイム結果 rows of the game. The 打者 and 投手 rows of that game need DelAllBatter
    ''' and DelAllPitcher.
    ''' </summary>
    Friend Function DelAllRealTime(ByVal GAME_NO As Integer) As Integer

        Dim params As New FxParameterList()
        Dim sb As Text.StringBuilder

        '-------------------------------
        'パラメタのセット
        '-------------------------------
        With params
            .Add("試合番号", DbType.Int16, NullHenkan(GAME_NO.ToString))
        End With

        'SQL本文の作成
        sb = New Text.StringBuilder
        With sb
            .AppendLine("DELETE * FROM リアルタイム結果")
            .AppendLine(" WHERE")
            .AppendLine("        試合番号    = :試合番号")
        End With

        Return DoDelete(sb.ToString, params, OptimisticLockType.None)

    End Function

    ''' <summary>
    ''' These three methods have no WHERE clause and empty their whole table for every game. That is
    ''' why they use the DoDelete call that takes no parameter list.
    ''' </summary>
    Friend Function DeleteRealKekka() As Integer
        'SQL本文の作成
        Dim sb As New Text.StringBuilder
        With sb
            .AppendLine("DELETE * FROM リアルタイム結果")

        End With
        Return DoDelete(sb.ToString, OptimisticLockType.None)
    End Function
    Friend Function DeleteRealBatter() As Integer
        'SQL本文の作成
        Dim sb As New Text.StringBuilder
        With sb
            .AppendLine("DELETE * FROM リアルタイム打者")

        End With
        Return DoDelete(sb.ToString, OptimisticLockType.None)
    End Function

    Friend Function DeleteRealPitcher() As Integer
        'SQL本文の作成
        Dim sb As New Text.StringBuilder
        With sb
            .AppendLine("DELETE * FROM リアルタイム投手")

        End With
        Return DoDelete(sb.ToString, OptimisticLockType.None)
    End Function

#End Region

#End Region

#Region " 'フィル "

#Region " 'その他 "

    ''' <summary>
    ''' Returns a single 試合番号 column with one row per matching row in each table, because UNION ALL
    ''' keeps duplicates. For example, 3 result rows, 2 pitcher rows and no batter rows for game 7
    ''' give 5 rows. An empty result means the game has no real-time data.
    ''' </summary>
    Friend Function FillAllRealTime(ByVal GAME_NO As Integer) As DataTable

        Dim params As New FxParameterList
        Dim sb As StringBuilder

        With params

            .Add("試合番号", DbType.Int16, NullHenkan(GAME_NO.ToString))

        End With

        sb = New StringBuilder
        With sb
            .AppendLine("SELECT 試合番号 FROM リアルタイム結果")
            .AppendLine(" WHERE")
            .AppendLine("        試合番号    = :試合番号")
            .AppendLine(" UNION ALL ")
            .AppendLine("SELECT 試合番号 FROM リアルタイム投手")
            .AppendLine(" WHERE")
            .AppendLine("        試合番号    = :試合番号")
            .AppendLine(" UNION ALL ")
            .AppendLine("SELECT 試合番号 FROM リアルタイム打者")
            .AppendLine(" WHERE")
            .AppendLine("        試合番号    = :試合番号")
        End With

        Return DoFill(sb.ToString, params)

    End Function

    ''' <summary>
    ''' The inner UNION ALL gathers game numbers from all three tables, and the outer DISTINCT
    ''' collapses them, sorted by the first column. For example, 結果 holding 1,1,2 and 投手 holding 2,3
    ''' yields 1,2,3.
    ''' </summary>
    Friend Function FillAll_Real() As DataTable

        Dim sb As New Text.StringBuilder
        With sb
            .AppendLine("SELECT DISTINCT 試合番号 FROM")
            .AppendLine(" ( ")
            .AppendLine("SELECT 試合番号 FROM リアルタイム結果")
            .AppendLine(" UNION ALL ")
            .AppendLine("SELECT 試合番号 FROM リアルタイム投手")
            .AppendLine(" UNION ALL ")
            .AppendLine("SELECT 試合番号 FROM リアルタイム打者")
            .AppendLine(" ) ")

            .AppendLine("ORDER BY")
            .AppendLine("    1")

        End With
        Return DoFill(sb.ToString)
    End Function

    ''' <summary>
    ''' Returns every column of リアルタイム投手 ordered by game number. The query leaves the order of rows
    ''' within one game unspecified.
    ''' </summary>
    Friend Function FillAll_toshu() As DataTable

        Dim sb As New StringBuilder
        With sb
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    リアルタイム投手")
            .AppendLine("ORDER BY")
            .AppendLine("    リアルタイム投手.試合番号")
        End With
        Return DoFill(sb.ToString)

    End Function

    ''' <summary>
    ''' Same shape as FillAll_toshu, but reads リアルタイム打者.
    ''' </summary>
    Friend Function FillAll_dasha() As DataTable

        Dim sb As New StringBuilder
        With sb
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    リアルタイム打者")
            .AppendLine("ORDER BY")
            .AppendLine("    リアルタイム打者.試合番号")
        End With

        Return DoFill(sb.ToString)

    End Function

#End Region

#End Region

    ''' <summary>
    ''' Maps Nothing or an empty string to DBNull.Value so that the parameter is sent as SQL NULL.
    ''' Any other text, numeric or not, is returned unchanged as a string.
    ''' </summary>
    Private Function NullHenkan(ByVal itemValue As String) As Object
        If String.IsNullOrEmpty(itemValue) Then
            Return DBNull.Value
        Else
            Return itemValue
        End If
    End Function
#End Region

End Class
