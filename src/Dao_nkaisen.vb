' Reads and writes the Ｔｎ回戦 table through the FxDao base class. Each method builds its SQL line by
' line in a StringBuilder, binds values by @name in an FxParameterList, and passes both to DoFill,
' DoUpdate, DoInsert or DoDelete. The select methods differ only in the columns they return, their
' WHERE filters and whether they sort by 表示順. The write methods take a DataTable and read values
' from its first row only, so the caller must supply at least one row. The constructors only
' forward their argument to FxDao.
Imports NC.Fx.Data
Imports System.Text

Public Class Dao_nkaisen
    Inherits FxDao

#Region "Constructor"

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal transaction As FxTransaction)
        MyBase.New(transaction)
    End Sub

    Public Sub New(ByVal connectionDefinitionName As String)
        MyBase.New(connectionDefinitionName)
    End Sub

#End Region

#Region "Select"

    ''' <summary>
    ''' 定義テーブル全件抽出
    ''' </summary>
    ''' <returns>データテーブル</returns>
    Friend Function FillAll() As DataTable

        Dim strSQL As New StringBuilder

        With strSQL
            ' The two literals join with no space into SELECT DISTINCTROW, and every select below
            ' opens the same way. Unlike the other selects, this one does not return 英語表記.
            .AppendLine("SELECT DISTINCT" & "ROW")
            .AppendLine("    ｎ回番号")
            .AppendLine("   ,ｎ回戦")
            .AppendLine("   ,表示順")
            .AppendLine("   ,区分")
            .AppendLine("FROM")
            .AppendLine("    Ｔｎ回戦")
            .AppendLine("ORDER BY")
            .AppendLine("    表示順")
        End With

        ' No parameters are bound, so every row comes back, ordered by 表示順.
        Return DoFill(strSQL.ToString())
    End Function

    ''' <summary>
    ''' 定義テーブル抽出（回戦条件）
    ''' </summary>
    ''' <returns>データテーブル</returns>
    Friend Function Fill回戦(ByVal ｎ回戦 As String) As DataTable

        Dim prmList As New FxParameterList

        With prmList
            .Add("ｎ回戦", DbType.String, ｎ回戦)
        End With

        Dim strSQL As New StringBuilder

        With strSQL
            .AppendLine("SELECT DISTINCT" & "ROW")
            .AppendLine("    ｎ回番号")
            .AppendLine("   ,ｎ回戦")
            .AppendLine("   ,表示順")
            .AppendLine("   ,区分")
            .AppendLine("   ,英語表記")
            .AppendLine("FROM")
            .AppendLine("    Ｔｎ回戦")
            .AppendLine(" WHERE ")
            .AppendLine("    ｎ回戦 = @ｎ回戦")
            ' Rows whose trimmed 英語表記 is NULL are dropped, so only entries with an English
            ' notation are returned. Whether an all-space value is also dropped depends on how the
            ' database's trim treats empty strings.
            .AppendLine(" and trim(英語表記) is not null ")
            .AppendLine("ORDER BY")
            .AppendLine("    表示順")
        End With

        Return DoFill(strSQL.ToString(), prmList)
    End Function

    ''' <summary>
    ''' 回戦データの条件抽出
    ''' </summary>
    Friend Function FillByKbn(ByVal kbn As String) As DataTable

        Dim prmList As New FxParameterList
        With prmList
            ' Unlike Fill回戦, this query has no condition on 英語表記, so rows without an English
            ' notation are included.
            .Add("区分", DbType.String, kbn)
        End With

        Dim strSQL As New StringBuilder
        With strSQL
            .AppendLine("SELECT DISTINCT" & "ROW")
            .AppendLine("    ｎ回番号")
            .AppendLine("   ,ｎ回戦")
            .AppendLine("   ,表示順")
            .AppendLine("   ,区分")
            .AppendLine("   ,英語表記")
            .AppendLine("FROM")
            .AppendLine("    Ｔｎ回戦")
            .AppendLine(" WHERE ")
            .AppendLine("    区分 = @区分")
            .AppendLine("ORDER BY")
            .AppendLine("    表示順")
        End With

        Return DoFill(strSQL.ToString(), prmList)

    End Function

    ''' <summary>
    ''' ２つの主キーでの抽出
    ''' </summary>
    Friend Function FillbyNkaiNo(ByVal nkaiNo As Integer, ByVal kbn As String) As DataTable

        Dim prmList As New FxParameterList

        With prmList
            ' ｎ回番号 is bound as Int16 although the argument is an Integer. Update and Delete bind
            ' this column with the same type.
            .Add("ｎ回番号", DbType.Int16, nkaiNo)
            .Add("区分", DbType.String, kbn)
        End With

        Dim strSQL As New StringBuilder

        With strSQL
            .AppendLine("SELECT DISTINCT" & "ROW")
            .AppendLine("    ｎ回番号")
            .AppendLine("   ,ｎ回戦")
            .AppendLine("   ,表示順")
            .AppendLine("   ,区分")
            .AppendLine("   ,英語表記")
            .AppendLine(" FROM ")
            .AppendLine("    Ｔｎ回戦")
            .AppendLine(" WHERE ")
            .AppendLine("    ｎ回番号 = @ｎ回番号")
            .AppendLine(" AND ")
            .AppendLine("    区分 = @区分")
        End With

        ' The summary names these two columns as the key, so one row or none is expected, and no
        ' ORDER BY is added.
        Return DoFill(strSQL.ToString(), prmList)

    End Function

    ''' <summary>
    ''' 表示順とNoの組み合わせがある場合に、存在チェック
    ''' </summary>
    Friend Function FillbyHyojijyun_And_Name(ByVal hyoujijyun As Integer, ByVal name As String, ByVal kbn As String) As DataTable

        ' A non-empty result means this exact triple already exists. For example, the same 表示順 and
        ' ｎ回戦 under another 区分 returns no row.
        Dim prmList As New FxParameterList

        With prmList
            .Add("表示順", DbType.Int16, hyoujijyun)
            .Add("ｎ回戦", DbType.String, name)
            .Add("区分", DbType.String, kbn)
        End With

        Dim strSQL As New StringBuilder
        With strSQL
            .AppendLine("SELECT DISTINCT" & "ROW")
            .AppendLine("    ｎ回番号")
            .AppendLine("   ,ｎ回戦")
            .AppendLine("   ,表示順")
            .AppendLine("   ,区分")
            .AppendLine(" FROM ")
            .AppendLine("    Ｔｎ回戦")
            .AppendLine(" WHERE ")
            .AppendLine("    表示順 = @表示順")
            .AppendLine("    AND ")
            .AppendLine("    ｎ回戦 = @ｎ回戦")
            .AppendLine("    AND ")
            .AppendLine("    区分 = @区分")
        End With

        Return DoFill(strSQL.ToString(), prmList)

    End Function

#End Region

#Region "Update"

    Friend Function Update(ByVal dt As DataTable) As Integer

        Dim prmList As New FxParameterList

        With prmList
            ' Only dt.Rows(0) is read and any other rows are ignored. An empty table makes Rows(0)
            ' throw before any SQL runs.
            .Add("ｎ回戦", DbType.String, dt.Rows(0).Item("ｎ回戦"))
            .Add("表示順", DbType.Int16, dt.Rows(0).Item("表示順"))
            .Add("区分", DbType.String, dt.Rows(0).Item("区分"))
            .Add("英語表記", DbType.String, dt.Rows(0).Item("英語表記"))
            .Add("ｎ回番号", DbType.Int16, dt.Rows(0).Item("ｎ回番号"))
        End With

        Dim strSQL As New StringBuilder

        With strSQL
            .AppendLine(" UPDATE Ｔｎ回戦 ")
            .AppendLine(" SET ")
            .AppendLine(" ｎ回戦   = @ｎ回戦")
            .AppendLine(",表示順   = @表示順")
            .AppendLine(",区分     = @区分")
            .AppendLine(",英語表記 = @英語表記")
            .AppendLine(" WHERE ")
            ' The row is found by ｎ回番号 alone, while 区分 is one of the values written, so this
            ' statement can move a row to another 区分.
            .AppendLine(" ｎ回番号 = @ｎ回番号")
        End With

        Return DoUpdate(strSQL.ToString(), prmList)

    End Function


#End Region

#Region "Insert"

    Friend Function Insert(ByVal dt As DataTable) As Integer

        ' The column is removed from the caller's own DataTable, so the table no longer has ｎ回番号
        ' after this call. A table that lacks the column makes Remove throw. The INSERT below does
        ' not list ｎ回番号, so its value is left to the database.
        dt.Columns.Remove("ｎ回番号")

        Dim prmList As New FxParameterList

        With prmList
            .Add("ｎ回戦", DbType.String, dt.Rows(0).Item("ｎ回戦"))
            .Add("表示順", DbType.Int16, dt.Rows(0).Item("表示順"))
            .Add("区分", DbType.String, dt.Rows(0).Item("区分"))
            .Add("英語表記", DbType.String, dt.Rows(0).Item("英語表記"))
        End With

        Dim strSQL As New StringBuilder

        With strSQL
            .AppendLine(" INSERT INTO Ｔｎ回戦 ")
            .AppendLine(" ( ")
            .AppendLine(" ｎ回戦 ")
            .AppendLine(",表示順 ")
            .AppendLine(",区分 ")
            .AppendLine(",英語表記 ")
            .AppendLine(" ) ")
            .AppendLine(" VALUES ")
            .AppendLine(" ( ")
            .AppendLine(" @ｎ回戦 ")
            .AppendLine(",@表示順 ")
            .AppendLine(",@区分 ")
            .AppendLine(",@英語表記 ")
            .AppendLine(" ) ")
        End With

        Return DoInsert(strSQL.ToString(), prmList)

    End Function


#End Region

#Region "Delete"

    Friend Function Delete(ByVal dt As DataTable) As Integer

        Dim prmList As New FxParameterList

        With prmList
            ' Unlike Update, the delete matches on both ｎ回番号 and 区分 from the first row. A row
            ' whose stored 区分 differs from the one in dt is therefore not deleted.
            .Add("ｎ回番号", DbType.Int16, dt.Rows(0).Item("ｎ回番号"))
            .Add("区分", DbType.String, dt.Rows(0).Item("区分"))
        End With

        Dim strSQL As New StringBuilder

        With strSQL
            .AppendLine(" DELETE FROM Ｔｎ回戦 ")
            .AppendLine(" WHERE ")
            .AppendLine(" ｎ回番号 = @ｎ回番号")
            .AppendLine(" AND ")
            .AppendLine(" 区分 = @区分")
        End With

        Return DoDelete(strSQL.ToString(), prmList)

    End Function

#End Region

End Class
