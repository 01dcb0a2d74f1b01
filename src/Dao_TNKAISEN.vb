' Reads and writes rows of the Ｔｎ回戦 table through the FxDao base class, building each SQL
' statement as text and passing it to the matching base method. FillAll returns every row ordered
' by 表示順. Update and Delete pick their target row by the ｎ回番号 of the first row of the given table.
' Insert hands the table itself to DoInsert for the @ｎ回戦 and @表示順 values.
Option Explicit On

Imports NC.Fx.Data
Imports System.Text
Imports NC.Fx


Public Class Dao_TNKAISEN
    Inherits FxDao

#Region "コンストラクタ"
    Sub New()
        MyBase.new()
    End Sub
    Sub New(ByVal transaction As FxTransaction)
        MyBase.new(transaction)
    End Sub
    Sub New(ByVal connectionDefinitionName As String)
        MyBase.new(connectionDefinitionName)
    End Sub

#End Region

    ' 既存メソッド
#Region "すべてを取得"
    ''' <summary>
    ''' The query takes no parameters, so the same statement runs on every call.
    ''' </summary>
    Friend Function FillAll() As DataTable

        Dim sql As New StringBuilder
        With sql
            .AppendLine("SELECT")
            .AppendLine("    ｎ回戦")
            .AppendLine(",   ｎ回番号")
            .AppendLine(",   表示順")
            .AppendLine(",   区分")
            .AppendLine("FROM")
            .AppendLine("    Ｔｎ回戦")
            .AppendLine("ORDER BY")
            .AppendLine("    表示順")
        End With

        Return Me.DoFill(sql.ToString)

    End Function

#End Region

#Region "更新処理"
    Friend Function Update(ByVal dt As DataTable) As Integer

        Dim ps As New FxParameterList
        With ps
            ' Only Rows(0) is read, so extra rows are ignored and a table with no rows fails here.
            .Add("ｎ回戦", DbType.String, dt.Rows(0).Item("ｎ回戦"))
            .Add("表示順", DbType.Int16, dt.Rows(0).Item("表示順"))
            .Add("ｎ回番号", DbType.Int16, dt.Rows(0).Item("ｎ回番号"))
        End With

        Dim sql As New StringBuilder
        With sql
            ' 区分 is never written; only ｎ回戦 and 表示順 change, on the row whose ｎ回番号 matches.
            .AppendLine(" UPDATE Ｔｎ回戦 ")
            .AppendLine(" SET ")
            .AppendLine(" ｎ回戦   = @ｎ回戦")
            .AppendLine(",表示順   = @表示順")

            .AppendLine(" WHERE ")
            .AppendLine(" ｎ回番号 = @ｎ回番号")
        End With

        Dim result As Integer = DoUpdate(sql.ToString, ps)

        ' 処理結果を返す
        Return result

    End Function

#End Region

#Region "新規追加"
    Friend Function Insert(ByVal dt As DataTable) As Integer
        ' This removes the column from the caller's own table, so it is gone after the call. A
        ' table without this column makes Remove throw.
        dt.Columns.Remove("ｎ回番号")

        Dim sql As New StringBuilder
        With sql
            .AppendLine(" INSERT INTO Ｔｎ回戦 ")
            .AppendLine(" ( ")
            .AppendLine(" ｎ回戦 ")
            .AppendLine(",表示順 ")
            .AppendLine(" ) ")
            .AppendLine(" VALUES ")
            .AppendLine(" ( ")
            .AppendLine(" @ｎ回戦 ")
            .AppendLine(",@表示順 ")
            .AppendLine(" ) ")
        End With

        Dim result As Integer = Me.DoInsert(sql.ToString, dt)

        ' 処理結果を返す
        Return result

    End Function

#End Region

#Region "削除処理"
    Friend Function Delete(ByVal dt As DataTable) As Integer
        ' パラメータの設定
        Dim ps As New FxParameterList
        With ps
            ' As in Update, only the first row's ｎ回番号 selects the row to delete.
            .Add("ｎ回番号", DbType.Int16, dt.Rows(0).Item("ｎ回番号"))
        End With

        Dim sql As New StringBuilder
        With sql
            .AppendLine(" DELETE Ｔｎ回戦 ")
            .AppendLine(" WHERE ")
            .AppendLine(" ｎ回番号 = @ｎ回番号")
        End With

        Dim result As Integer = Me.DoDelete(sql.ToString, ps)
        Return result
    End Function
#End Region
End Class
