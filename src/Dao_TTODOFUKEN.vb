' Data access for the Ｔ都道府県 table, built on FxDao. Each method builds its SQL text in a
' StringBuilder, collects any values in an FxParameterList, and hands both to one of the inherited
' DoFill, DoUpdate, DoInsert or DoDelete calls, returning that call's result unchanged. The SQL
' uses DISTINCTROW, a Jet/Access keyword, so it assumes that kind of database. The three
' constructors differ only in which argument they pass to FxDao: none, an existing FxTransaction,
' or a connection definition name.
Imports NC.Fx.Data
Public Class Dao_TTODOFUKEN
    Inherits FxDao

#Region " Constructors "

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Passing a shared FxTransaction lets calls from this object run inside work that the caller
    ''' already owns.
    ''' </summary>
    Public Sub New(ByVal transaction As FxTransaction)
        MyBase.New(transaction)
    End Sub

    Public Sub New(ByVal connectionDefinitionName As String)
        MyBase.New(connectionDefinitionName)
    End Sub

#End Region

    ''' <summary>
    ''' 検索
    ''' </summary>
    ''' <returns>結果データテーブル</returns>
    Friend Overloads Function FillAll() As DataTable
        'SQL文の作成
        Dim sql As New System.Text.StringBuilder
        With sql

            ' Only the 都道府県 column is returned, sorted by 表示順. Rows with equal 表示順 have no defined
            ' order among themselves.
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    都道府県")
            .AppendLine("FROM")
            .AppendLine("    Ｔ都道府県")
            .AppendLine("ORDER BY")
            .AppendLine("    表示順")

        End With

        'SQLの発行
        Dim dt As DataTable = DoFill(sql.ToString)

        Return dt
    End Function
    ''' <summary>
    ''' Returns the same four columns as the filtered lookups below, with no filter. Ties on 表示順 are
    ''' broken by 都県番号, so the order is stable for equal 表示順 values.
    ''' </summary>
    Friend Overloads Function FillAll_OrderBy_Hyojijyun_And_TokenNo() As DataTable
        'SQL文の作成
        Dim sql As New System.Text.StringBuilder
        With sql

            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    都県番号")
            .AppendLine("   ,都道府県")
            .AppendLine("   ,表示順")
            .AppendLine("   ,書換禁止")
            .AppendLine("FROM")
            .AppendLine("    Ｔ都道府県")
            .AppendLine("ORDER BY")
            .AppendLine("    表示順")
            .AppendLine("   ,都県番号")


        End With

        'SQLの発行
        Dim dt As DataTable = DoFill(sql.ToString)

        Return dt
    End Function

    ''' <summary>
    ''' 検索
    ''' </summary>
    ''' <returns>結果データテーブル</returns>
    Friend Overloads Function FillbyHyojijyun_And_Name(ByVal hyojijyun As Integer, ByVal name As String) As DataTable
        'パラメータリストの作成
        Dim params As New FxParameterList
        With params
            ' hyojijyun is declared Integer but is sent as Int16, so it must fit in -32768 to
            ' 32767. The parameters are added in the same order as their placeholders appear in
            ' the WHERE clause.
            .Add("表示順", DbType.Int16, hyojijyun)
            .Add("都道府県", DbType.String, name)
        End With

        'SQL文の作成
        Dim sql As New System.Text.StringBuilder
        With sql

            .AppendLine("SELECT DISTINCTROW")

            .AppendLine("    都県番号")
            .AppendLine("   ,都道府県")
            .AppendLine("   ,表示順")
            .AppendLine("   ,書換禁止")

            .AppendLine("FROM")
            .AppendLine("    Ｔ都道府県")

            ' Both conditions must match exactly, so the result has no rows unless a row has this
            ' 表示順 and this exact 都道府県 text.
            .AppendLine(" WHERE ")
            .AppendLine("    表示順 = @表示順")
            .AppendLine("    AND ")
            .AppendLine("    都道府県 = @都道府県")


            .AppendLine("ORDER BY")
            .AppendLine("    表示順")
            .AppendLine("   ,都県番号")
        End With

        'SQLの発行
        Dim dt As DataTable = DoFill(sql.ToString, params)

        Return dt
    End Function

    ''' <summary>
    ''' 検索
    ''' </summary>
    ''' <returns>結果データテーブル</returns>
    Friend Overloads Function FillByTokenno(ByVal tokenno As Integer) As DataTable
        'パラメータリストの作成
        Dim params As New FxParameterList
        With params
            .Add("都県番号", DbType.Int16, tokenno)
        End With

        'SQL文の作成
        Dim sql As New System.Text.StringBuilder
        With sql

            .AppendLine("SELECT DISTINCTROW")

            .AppendLine("    都県番号")
            .AppendLine("   ,都道府県")
            .AppendLine("   ,表示順")
            .AppendLine("   ,書換禁止")

            .AppendLine("FROM")
            .AppendLine("    Ｔ都道府県")

            .AppendLine(" WHERE ")
            .AppendLine("    都県番号 = @都県番号")


            .AppendLine("ORDER BY")
            .AppendLine("    表示順")
            .AppendLine("   ,都県番号")
        End With

        'SQLの発行
        Dim dt As DataTable = DoFill(sql.ToString, params)

        Return dt
    End Function


    ''' <summary>
    ''' 更新
    ''' </summary>
    ''' <param name="dt">更新データテーブル</param>
    ''' <returns>件数(-1：失敗)</returns>
    Friend Overloads Function Update(ByVal dt As DataTable) As Integer
        'パラメータリストの作成
        Dim params As New FxParameterList
        With params
            ' Only the first row of dt is read, and any other rows are ignored. An empty table
            ' makes Rows(0) throw before any SQL is built.
            .Add("都道府県", DbType.String, dt.Rows(0).Item("都道府県"))
            .Add("表示順", DbType.Int16, dt.Rows(0).Item("表示順"))
            .Add("書換禁止", DbType.Int16, dt.Rows(0).Item("書換禁止"))
            .Add("都県番号", DbType.Int16, dt.Rows(0).Item("都県番号"))
        End With

        'SQL文の作成
        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine(" UPDATE Ｔ都道府県 ")
            .AppendLine(" SET ")
            .AppendLine(" 都道府県 = @都道府県")
            .AppendLine(",表示順   = @表示順")
            .AppendLine(",書換禁止 = @書換禁止")
            .AppendLine(" WHERE ")
            ' The WHERE uses the original 都県番号, so the key itself is never changed by this
            ' statement. If no row has that number, nothing is updated.
            .AppendLine(" 都県番号 = @都県番号")
        End With

        'SQLの発行
        Dim iRet As Integer = DoUpdate(sql.ToString, params)
        Return iRet
    End Function

    ''' <summary>
    ''' 追加
    ''' </summary>
    ''' <returns>件数(-1：失敗)</returns>
    Friend Overloads Function Insert(ByVal dt As DataTable) As Integer
        '自動採番で追加する
        dt.Columns.Remove("都県番号")

        'SQL文の作成
        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine(" INSERT INTO Ｔ都道府県 ")
            .AppendLine(" ( ")
            .AppendLine(" 都道府県 ")
            .AppendLine(",表示順 ")
            .AppendLine(",書換禁止 ")
            .AppendLine(" ) ")
            .AppendLine(" VALUES ")
            .AppendLine(" ( ")
            .AppendLine(" @都道府県 ")
            .AppendLine(",@表示順 ")
            .AppendLine(",@書換禁止 ")
            .AppendLine(" ) ")
        End With

        'SQLの発行
        Dim iRet As Integer = DoInsert(sql.ToString, dt)
        Return iRet
    End Function

    ''' <summary>
    ''' 追加
    ''' </summary>
    ''' <returns>件数(-1：失敗)</returns>
    Friend Overloads Function Insert(ByVal todofuken As String, _
                            ByVal order As Integer, _
                            ByVal update As Integer) As Integer
        'パラメータリストの作成
        Dim params As New FxParameterList
        With params
            .Add("都道府県", DbType.String, todofuken)
            .Add("表示順", DbType.Int16, order)
            .Add("書換禁止", DbType.Int16, update)
        End With


        'SQL文の作成
        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine(" INSERT INTO Ｔ都道府県 ")
            .AppendLine(" ( ")
            .AppendLine(" 都道府県 ")
            .AppendLine(",表示順 ")
            .AppendLine(",書換禁止 ")
            .AppendLine(" ) ")
            .AppendLine(" VALUES ")
            .AppendLine(" ( ")
            .AppendLine(" @都道府県 ")
            .AppendLine(",@表示順 ")
            .AppendLine(",@書換禁止 ")
            .AppendLine(" ) ")
        End With

        'SQLの発行
        Dim iRet As Integer = DoInsert(sql.ToString, params)
        Return iRet
    End Function


    ''' <summary>
    ''' 削除
    ''' </summary>
    ''' <returns>件数(-1：失敗)</returns>
    Friend Overloads Function Delete(ByVal dt As DataTable) As Integer
        'パラメータリストの作成
        Dim params As New FxParameterList
        With params
            ' Only the first row's 都県番号 is used, so deleting several rows needs one call per row.
            ' An empty table throws here.
            .Add("都県番号", DbType.Int16, dt.Rows(0).Item("都県番号"))
        End With

        'SQL文の作成
        Dim sql As New System.Text.StringBuilder
        With sql
            .AppendLine(" DELETE FROM Ｔ都道府県 ")
            .AppendLine(" WHERE ")
            .AppendLine(" 都県番号 = @都県番号")
        End With

        'SQLの発行
        Dim iRet As Integer = DoDelete(sql.ToString, params)
        Return iRet
    End Function
End Class
