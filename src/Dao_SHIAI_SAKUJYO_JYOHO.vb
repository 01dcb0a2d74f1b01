' Writes rows to the 試合削除情報 table through the inherited FxDao.DoInsert, giving each row one
' tournament name and a match number taken from the DataTable.
Imports NC.Fx.Data


Public Class Dao_SHIAI_SAKUJYO_JYOHO
    Inherits NC.Fx.Data.FxDao


    Sub New()
        MyBase.New()

    End Sub

    Sub New(ByVal transaction As FxTransaction)
        MyBase.New(transaction)
    End Sub

    Sub New(ByVal connectionDefinitionName As String)
        MyBase.New(connectionDefinitionName)
    End Sub

    Friend Function Insert(ByVal dt As DataTable, ByVal taikaiNm As String) As Integer
        Dim sql As New System.Text.StringBuilder

        With sql
            .AppendLine("INSERT INTO 試合削除情報(")
            .AppendLine("    大会名")
            .AppendLine(",   試合番号")
            .AppendLine(")VALUES(")
            ' The name goes into the SQL text with each ' doubled, so every row in one call gets
            ' the same 大会名 and only :試合番号 is left for DoInsert to bind from dt.
            .AppendLine("    '" + Replace(taikaiNm, "'", "''") + "'")
            .AppendLine(",   :試合番号")
            .AppendLine(")")
        End With

        Insert = DoInsert(sql.ToString, dt)
    End Function

End Class
