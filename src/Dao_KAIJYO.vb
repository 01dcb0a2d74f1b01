' Reads and writes the 会場 table by building SQL strings and passing them to the FxDao base
' methods. Read queries return a DataTable with venue number, name, display order and English
' name. The name lookup and the update match rows by 会場名 rather than 会場番号. Named parameters appear
' as :Name in the SQL and are supplied through an FxParameterList whose entry names match those
' placeholders.
Option Explicit On
Option Strict On
Imports System
Imports System.Text
Imports NC.Fx.Data

Public Class Dao_KAIJYO
    Inherits FxDao

#Region " コンストラクタ"

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal transaction As NC.Fx.Data.FxTransaction)
        MyBase.New(transaction)
    End Sub

    Public Sub New(ByVal connectionDefinitionName As String)
        MyBase.New(connectionDefinitionName)
    End Sub
#End Region

    ''' <summary>
    ''' 全てのデータを取得する
    ''' </summary>
    ''' <returns>DataTable</returns>
    Friend Function FillAll() As DataTable

        Dim _sb As New StringBuilder
        With _sb
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    会場番号")
            .AppendLine(",   会場名")
            .AppendLine(",   表示順")
            .AppendLine(",   会場名英語表記")
            .AppendLine("FROM")
            .AppendLine("    会場")
            .AppendLine("ORDER BY")
            .AppendLine("    表示順")
        End With
        ' Rows come back sorted by 表示順, so callers get them in display order.
        Return MyBase.DoFill(_sb.ToString())

    End Function  ' function fillall

    Friend Function FillAll_Excel() As DataTable

        Dim _sb As New StringBuilder
        With _sb
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    会場番号")
            .AppendLine(",   会場名")
            .AppendLine(",   表示順")
            .AppendLine(",   会場名英語表記")
            .AppendLine("FROM")
            .AppendLine("    会場")
            .AppendLine("ORDER BY")
            .AppendLine("    表示順")
        End With
        ' Runs the same query with the same ordering as FillAll.
        Return MyBase.DoFill(_sb.ToString())

    End Function  ' function FillAll_Excel

    Friend Function FillByKaijyoNm(ByVal kaijyoNM As String) As DataTable

        Dim _args As New FxParameterList()
        With _args
            .Add("KaijyoNM", DbType.String, kaijyoNM)
        End With
        Dim _sb As New StringBuilder
        With _sb
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    会場番号")
            .AppendLine(",   会場名")
            .AppendLine(",   表示順")
            .AppendLine(",   会場名英語表記")
            .AppendLine("FROM")
            .AppendLine("    会場")
            .AppendLine("WHERE")
            ' Exact match on 会場名. If names repeat, several rows can come back, and no match gives
            ' an empty table.
            .AppendLine("    (((会場名) = :KaijyoNM))")
        End With
        Return MyBase.DoFill(_sb.ToString(), _args)

    End Function  ' Function FillByKaijyoNM

    Friend Function DeleteAll() As Integer
        Dim _sb As New StringBuilder
        With _sb
            .AppendLine("DELETE")
            .AppendLine("    *")
            .AppendLine("FROM")
            .AppendLine("    会場")
        End With
        ' There is no WHERE clause and OptimisticLockType.None is passed, so every row is removed
        ' without any condition. The count returned is whatever DoDelete returns.
        Return MyBase.DoDelete(_sb.ToString(), FxDao.OptimisticLockType.None)

    End Function  ' function DeleteAll

    Friend Function InsertAll(ByVal dt As DataTable) As Integer


        ' Removes 会場番号 from the caller's own DataTable, so the column is gone from that table
        ' after the call. A table that lacks the column is left as it is.
        If dt.Columns("会場番号") Is Nothing Then
        Else
            dt.Columns.Remove("会場番号")
        End If


        Dim _sb As New StringBuilder
        With _sb
            .AppendLine("INSERT INTO 会場(")
            .AppendLine("    会場名")
            .AppendLine(",   表示順")
            .AppendLine(",   会場名英語表記")
            .AppendLine(")VALUES(")
            .AppendLine("     :会場名")
            .AppendLine(",    :表示順")
            .AppendLine(",    :会場名英語表記")
            .AppendLine(");")
        End With
        ' DoInsert receives the whole table. The :会場名, :表示順 and :会場名英語表記 placeholders match the
        ' names of the columns that remain.
        Return MyBase.DoInsert(_sb.ToString(), dt)

    End Function  ' function insertall

    Friend Function Update(ByVal dr As DataRow) As Integer

        Dim _args As New FxParameterList()
        With _args
            ' 表示順 is passed as text but declared Int16, so its value must fit in -32768 to 32767.
            .Add("表示順", DbType.Int16, dr("表示順").ToString())
            .Add("会場名", DbType.String, dr("会場名").ToString())
        End With
        Dim _sb As New StringBuilder
        With _sb
            .AppendLine("UPDATE 会場 SET")
            .AppendLine("    表示順 = :表示順")
            .AppendLine("WHERE")
            ' Because the match is on 会場名, every row with that name gets the new display order.
            ' The returned count can be above one or zero.
            .AppendLine("    会場名 = :会場名")
        End With
        Return MyBase.DoUpdate(_sb.ToString(), _args, FxDao.OptimisticLockType.None)

    End Function  ' function update

End Class
