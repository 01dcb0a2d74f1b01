' Reads and changes the 審判記録員 table in Access (Jet) SQL, using DISTINCTROW, IIf and DELETE *. Each
' method builds its SQL text in a StringBuilder and passes it, with an FxParameterList or a
' DataTable, to the inherited DoFill, DoInsert or DoDelete. The class keeps no state of its own.
' Most read methods return the numeric 区分 twice: once as 区分コード and once as a label.
' Update(DataTable) uses placeholders named after those returned columns, so a table from
' FillByKbnCd or FillByName can be written back directly.
Imports NC.Fx.Data

Public Class Dao_SHINPAN_KIROKUIN
    Inherits NC.Fx.Data.FxDao


#Region "コンストラクタ"
    ''' <summary>
    ''' The three constructors pass straight to FxDao: the default connection, an existing
    ''' FxTransaction, or a named connection definition.
    ''' </summary>
    Sub New()
        MyBase.New()

    End Sub

    Sub New(ByVal transaction As FxTransaction)
        MyBase.New(transaction)
    End Sub

    Sub New(ByVal connectionDefinitionName As String)
        MyBase.New(connectionDefinitionName)
    End Sub
#End Region

    ''' <summary>審判記録員から、指定されたレコードを取得します。</summary>
    ''' <returns>検索されたデータ</returns>
    Friend Function FillByKbnCd(ByVal kbnCd As String) As DataTable

        ' The parameter is always added, but a kbnCd of "0" leaves out the WHERE clause and
        ' returns every category. For example, "2" returns only 記録員 rows, sorted by 区分 and then
        ' 表示順.
        Dim param As New FxParameterList
        With param
            .Add("kbnCd", DbType.String, kbnCd)
        End With

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    審判・記録員名")
            .AppendLine(",   仮名")
            .AppendLine(",   審判記録員英語表記")
            .AppendLine(",   表示順")
            .AppendLine(",   区分 AS 区分コード")
            .AppendLine(",   審判・記録員番号")
            ' 1 becomes 審判員, 2 becomes 記録員, and any other value, such as 3, becomes 放送員.
            .AppendLine(",   IIf(区分=1, '審判員', IIf(区分=2, '記録員', '放送員')) AS 区分")
            .AppendLine("FROM")
            .AppendLine("    審判記録員")
            If kbnCd <> "0" Then
                .AppendLine("WHERE")
                .AppendLine("    区分 = :kbnCd")
            End If
            .AppendLine("ORDER BY")
            .AppendLine("    区分")
            .AppendLine(",   表示順")
        End With

        FillByKbnCd = DoFill(sql.ToString, param)
    End Function

    Friend Function FillAll_Excel() As DataTable


        ' Returns the numeric 区分 first, with no label and no 区分コード alias, for every row and with
        ' no filter.
        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    区分")
            .AppendLine(",   審判・記録員名")
            .AppendLine(",   仮名")
            .AppendLine(",   審判記録員英語表記")
            .AppendLine(",   表示順")
            .AppendLine(",   審判・記録員番号")
            .AppendLine("FROM")
            .AppendLine("    審判記録員")
            .AppendLine("ORDER BY")
            .AppendLine("    区分")
            .AppendLine(",   表示順")
        End With

        FillAll_Excel = DoFill(sql.ToString)
    End Function
    ''' <summary>審判記録員から、仮名調のレコードを取得します。</summary>
    ''' <returns>検索されたデータ</returns>
    Friend Function FillByKbnCdSortKana(ByVal kbnCd As String) As DataTable

        ' "0" is not special here: the WHERE clause is always applied, so "0" matches only rows
        ' whose 区分 is 0. Results are sorted by 仮名 alone.
        Dim param As New FxParameterList
        With param
            .Add("kbnCd", DbType.String, kbnCd)
        End With

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    審判・記録員名")
            .AppendLine(",   仮名")
            .AppendLine(",   審判記録員英語表記")
            .AppendLine(",   表示順")
            .AppendLine(",   区分 AS 区分コード")
            .AppendLine(",   審判・記録員番号")
            .AppendLine(",   IIf(区分=1, '審判員', IIf(区分=2, '記録員', '放送員')) AS 区分")
            .AppendLine("FROM")
            .AppendLine("    審判記録員")
            .AppendLine("WHERE")
            .AppendLine("    区分 = :kbnCd")
            .AppendLine("ORDER BY")
            .AppendLine("    仮名")
        End With

        FillByKbnCdSortKana = DoFill(sql.ToString, param)
    End Function
    ''' <summary>審判記録員から、区分2または3のレコードを取得します。</summary>
    ''' <returns>検索されたデータ</returns>
    Friend Function FillByHoukokusya() As DataTable


        ' Returns only names, aliased 報告者, for categories 2 and 3, sorted by 仮名.
        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    審判・記録員名 AS 報告者")
            .AppendLine("FROM")
            .AppendLine("    審判記録員")
            .AppendLine("WHERE")
            .AppendLine("    審判記録員.区分=2 or 審判記録員.区分=3")
            .AppendLine("ORDER BY")
            .AppendLine("    仮名")
        End With

        FillByHoukokusya = DoFill(sql.ToString)
    End Function

    ''' <summary>審判記録員から指定した名前を検索し取得します。</summary>
    ''' <param name="name">審判記録員名</param>
    ''' <param name="kbnCd">区分</param>
    ''' <returns>検索されたデータ</returns>
    Friend Function FillByName(ByVal name As String, ByVal kbnCd As String) As DataTable
        ' Exact match on both name and category. Without DISTINCTROW, duplicate rows are all
        ' returned.
        Dim param As New FxParameterList
        With param
            .Add("name", DbType.String, name)
            .Add("kbnCd", DbType.String, kbnCd)
        End With

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT")
            .AppendLine("    審判・記録員名")
            .AppendLine(",   仮名")
            .AppendLine(",   審判記録員英語表記")
            .AppendLine(",   表示順")
            .AppendLine(",   区分 AS 区分コード")
            .AppendLine(",   審判・記録員番号")
            .AppendLine(",   IIf(区分=1, '審判員', IIf(区分=2, '記録員', '放送員')) AS 区分")
            .AppendLine("FROM")
            .AppendLine("    審判記録員")
            .AppendLine("WHERE")
            .AppendLine("    審判・記録員名 = :name")
            .AppendLine("AND 区分           = :kbnCd")
        End With

        FillByName = DoFill(sql.ToString, param)
    End Function
    ''' <summary>審判記録員から指定した名前を検索し取得します。</summary>
    ''' <param name="name">審判記録員名</param>
    ''' <returns>検索されたデータ</returns>
    Friend Function FillByName(ByVal name As String) As DataTable
        ' Matches the name in any category. It returns the same columns in a different order, so
        ' callers should read them by name.
        Dim param As New FxParameterList
        With param
            .Add("name", DbType.String, name)
        End With

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT")
            .AppendLine("    審判・記録員名")
            .AppendLine(",   仮名")
            .AppendLine(",   表示順")
            .AppendLine(",   区分 AS 区分コード")
            .AppendLine(",   審判・記録員番号")
            .AppendLine(",   IIf(区分=1, '審判員', IIf(区分=2, '記録員', '放送員')) AS 区分")
            .AppendLine(",   審判記録員英語表記")
            .AppendLine("FROM")
            .AppendLine("    審判記録員")
            .AppendLine("WHERE")
            .AppendLine("    審判・記録員名 = :name")
        End With

        FillByName = DoFill(sql.ToString, param)
    End Function

    ''' <summary>
    ''' 審判・記録員番号 is not written here, yet Update(DataTable) and Delete find rows by that value.
    ''' </summary>
    Friend Function Insert(ByVal KbnCd As Integer, ByVal YakuinNm As String, ByVal YakuinNmKana As String, ByVal DispNo As Integer, ByVal eng_nm As String) As Integer
        Dim param As New FxParameterList
        With param
            .Add("KbnCd", DbType.Int16, KbnCd)
            .Add("YakuinNm", DbType.String, YakuinNm)
            ' An empty or missing kana is stored as null through NullHenkan. The English name is
            ' passed as given.
            .Add("YakuinNmKana", DbType.String, NullHenkan(YakuinNmKana))
            .Add("DispNo", DbType.Int16, DispNo)
            .Add("eng_nm", DbType.String, eng_nm)
        End With

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("INSERT INTO 審判記録員(")
            .AppendLine("    区分")
            .AppendLine(",   審判・記録員名")
            .AppendLine(",   仮名")
            .AppendLine(",   表示順")
            .AppendLine(",   審判記録員英語表記")
            .AppendLine(")VALUES(")
            .AppendLine("     :KbnCd")
            .AppendLine(",    :YakuinNm")
            .AppendLine(",    :YakuinNmKana")
            .AppendLine(",    :DispNo")
            .AppendLine(",    :eng_nm")
            .AppendLine(");")
        End With

        Insert = DoInsert(sql.ToString, param)
    End Function

    ''' <summary>
    ''' Each row is matched by its 審判・記録員番号, so name, kana, English name, display order and category
    ''' can all change. The placeholder names must match dt's column names, including 区分コード for the
    ''' category.
    ''' </summary>
    Friend Function Update(ByVal dt As DataTable) As Integer
        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("UPDATE 審判記録員 SET")
            .AppendLine("    審判・記録員名 = :審判・記録員名")
            .AppendLine(",   仮名           = :仮名")
            .AppendLine(",   審判記録員英語表記           = :審判記録員英語表記")
            .AppendLine(",   表示順         = :表示順")
            .AppendLine(",   区分           = :区分コード")
            .AppendLine("WHERE")
            .AppendLine("    審判・記録員番号 = :審判・記録員番号")
        End With

        Update = DoInsert(sql.ToString, dt)
    End Function

    Friend Function Update(ByVal dr As DataRow) As Integer
        Dim param As New FxParameterList
        With param
            ' Values are read with ToString, so a DBNull 仮名 is sent as an empty string, while
            ' Insert stores null instead.
            .Add("仮名", DbType.String, dr("仮名").ToString)
            .Add("表示順", DbType.Int16, dr("表示順").ToString)
            .Add("区分コード", DbType.Int16, dr("区分コード").ToString)
            .Add("審判・記録員名", DbType.String, dr("審判・記録員名").ToString)
        End With

        Dim sql As New System.Text.StringBuilder
        With sql
            ' The row is found by category plus name, and only 仮名 and 表示順 change. The English name
            ' and the number are left untouched.
            .AppendLine("UPDATE 審判記録員 SET")
            .AppendLine("    仮名           = :仮名")
            .AppendLine(",   表示順         = :表示順")
            .AppendLine("WHERE")
            .AppendLine("    区分           = :区分コード")
            .AppendLine("AND 審判・記録員名 = :審判・記録員名")
        End With

        Update = DoInsert(sql.ToString, param)
    End Function


    Friend Function Delete(ByVal seq As String) As Integer
        Dim param As New FxParameterList
        With param
            .Add("SEQ", DbType.String, seq)
        End With

        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("DELETE")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    審判記録員")
            .AppendLine("WHERE")
            .AppendLine("    審判・記録員番号 = :SEQ")
        End With

        ' Removes the single row with this number, with no optimistic lock check.
        Delete = DoDelete(sql.ToString, param, OptimisticLockType.None)
    End Function

    Friend Function Delete_ALL() As Integer

        Dim sql As New System.Text.StringBuilder
        With sql
            ' No WHERE clause, so every row in 審判記録員 is removed.
            .AppendLine("DELETE")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    審判記録員")
        End With

        Delete_ALL = DoDelete(sql.ToString, OptimisticLockType.None)
    End Function
    ''' <summary>
    ''' Turns Nothing or "" into DBNull.Value, so the column is stored as null rather than an empty
    ''' string.
    ''' </summary>
    Private Function NullHenkan(ByVal itemValue As String) As Object
        If String.IsNullOrEmpty(itemValue) Then
            Return DBNull.Value
        Else
            Return itemValue
        End If
    End Function

    Friend Function GetShinpanKirokuinListData(ByVal mode As String) As System.Data.DataTable
        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    審判記録員.審判・記録員名")
            .AppendLine(",   審判記録員.仮名")
            ' The labels are double-quoted inside the SQL, written as "" in VB, and follow the
            ' same 1/2/other mapping as the other queries.
            .AppendLine(",   IIF(審判記録員.区分=1, ""審判員"", IIF(審判記録員.区分=2, ""記録員"", ""放送員"")) AS 区分")
            .AppendLine("FROM")
            .AppendLine("    審判記録員")
            .AppendLine("GROUP BY")
            .AppendLine("    審判記録員.審判・記録員名")
            .AppendLine(",   審判記録員.仮名")
            .AppendLine(",   IIF(審判記録員.区分=1, ""審判員"", IIF(審判記録員.区分=2, ""記録員"", ""放送員""))")
            ' 番号 and 区分 are grouped although they are not selected. This lets ORDER BY use them
            ' and keeps people with the same name and kana apart when their numbers differ.
            .AppendLine(",   審判記録員.審判・記録員番号")
            .AppendLine(",   審判記録員.区分")

            .AppendLine("ORDER BY")
            ' "0" sorts by category then number. Any other mode, for example "1", sorts by
            ' category then kana.
            If mode = "0" Then
                .AppendLine("    審判記録員.区分,審判記録員.審判・記録員番号")
            Else
                .AppendLine("    審判記録員.区分,審判記録員.仮名")
            End If

        End With

        GetShinpanKirokuinListData = DoFill(sql.ToString)
    End Function


End Class
