' Reads and writes the 大会名 table through the FxDao base class. SQL text is built line by line in a
' StringBuilder, then handed to DoFill for queries or to DoInsert for INSERT and UPDATE
' statements. Insert and Update take a DataRow and bind each column as a named parameter, with
' NullHenkan turning empty text into DBNull. Fill_Kiroku_2gou and Update_Kiroku2Gou work on a
' smaller set of report columns. The class declares no fields of its own; its three constructors
' only pass a transaction, a connection definition name or nothing on to FxDao.
Imports NC.Fx.Data
Imports System.Text

Public Class Dao_TAIKAIMEI
    Inherits FxDao

#Region " コンストラクタ "
    ''' <summary>
    ''' Each constructor forwards its argument unchanged to the matching FxDao constructor and does
    ''' no setup of its own.
    ''' </summary>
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

#Region " 検索 "
    ''' <summary>
    ''' Returns the full column set of 大会名, including ＩＤ and the 印刷規定打席, 印刷規定投球, 日本リーグ, 肩書, 報告者, 感想
    ''' and 印象 columns, which Insert and Update never write.
    ''' </summary>
    Friend Function FillAll() As DataTable
        Dim Sql As New System.Text.StringBuilder

        With Sql
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    ＩＤ")
            .AppendLine(",   大会名")
            .AppendLine(",   兼大会名")
            .AppendLine(",   試合数")
            .AppendLine(",   規定打席")
            .AppendLine(",   規定投球ｲﾆﾝｸﾞ")
            .AppendLine(",   印刷規定打席")
            .AppendLine(",   印刷規定投球")
            .AppendLine(",   試合形式")
            .AppendLine(",   日本リーグ")
            .AppendLine(",   年月日")
            .AppendLine(",   会場")
            .AppendLine(",   記録長")
            .AppendLine(",   副記録長")
            .AppendLine(",   副記録長2")
            .AppendLine(",   副記録長3")
            .AppendLine(",   委員会名")
            .AppendLine(",   肩書")
            .AppendLine(",   報告者")
            .AppendLine(",   感想")
            .AppendLine(",   印象")
            .AppendLine(",   タイブレーク")
            .AppendLine(",   規定打席基準値子数")
            .AppendLine(",   規定打席基準値母数")
            .AppendLine(",   規定投球回数基準値子数")
            .AppendLine(",   規定投球回数基準値母数")
            .AppendLine(",   規定打席基準値")
            .AppendLine(",   会場所在地")
            .AppendLine(",   大会年度")
            .AppendLine(",   連絡先区分１")
            .AppendLine(",   連絡先１")
            .AppendLine(",   連絡先区分２")
            .AppendLine(",   連絡先２")
            '2023/2/13 > 副記録長4追加
            .AppendLine(",   副記録長4")
            .AppendLine(",   大会名英語表記")
            .AppendLine(",   会場所在地英語表記")
            '<
            .AppendLine("FROM")
            .AppendLine("    大会名")
        End With

        ' DoFill gets the finished text with no parameters. Column names are sent as written, so
        ' each one listed must exist in 大会名 or the query fails.
        Return DoFill(Sql.ToString)

    End Function

    ''2023/10/10 勤怠者id対応 Fill_Kiroku_2gou追加
    Friend Function Fill_Kiroku_2gou() As DataTable
        ' Reads only the seven report columns, the same ones Update_Kiroku2Gou writes back. A
        ' caller can load them, edit the first row and pass the table to that method.
        Dim Sql As New System.Text.StringBuilder

        With Sql
            .AppendLine("SELECT DISTINCTROW")
            .AppendLine("    年月日")
            .AppendLine(",   会場")
            .AppendLine(",   委員会名")
            .AppendLine(",   肩書")
            .AppendLine(",   報告者")
            .AppendLine(",   感想")
            .AppendLine(",   印象")
            .AppendLine("FROM")
            .AppendLine("    大会名")
        End With

        Return DoFill(Sql.ToString)

    End Function
#End Region

#Region " 登録 "
    ''' <summary>
    ''' Inserts a single row built from dr. ＩＤ is not supplied, and 印刷規定打席, 印刷規定投球, 日本リーグ, 肩書, 報告者,
    ''' 感想 and 印象 are left out, so those columns take whatever the table assigns on insert. dr must
    ''' contain every column named below, because indexing a DataRow by a missing column name
    ''' throws.
    ''' </summary>
    Friend Function Insert(ByVal dr As DataRow) As Integer

        Dim Params As New FxParameterList

        With Params
            ' 大会名 is the only value not passed through NullHenkan. A DBNull in the row becomes an
            ' empty string through ToString and is sent as that, never as DBNull.
            .Add("大会名", DbType.String, dr("大会名").ToString)
            .Add("兼大会名", DbType.String, NullHenkan(dr("兼大会名").ToString))
            ' Every value is sent as the text from ToString, and the DbType tells the provider how
            ' to convert it. A cell holding 9 is sent as "9" typed Int16, while an empty cell
            ' becomes DBNull through NullHenkan.
            .Add("試合数", DbType.Int16, NullHenkan(dr("試合数").ToString))
            .Add("規定打席", DbType.Int16, NullHenkan(dr("規定打席").ToString))
            .Add("規定投球ｲﾆﾝｸﾞ", DbType.Int16, NullHenkan(dr("規定投球ｲﾆﾝｸﾞ").ToString))
            .Add("試合形式", DbType.String, NullHenkan(dr("試合形式").ToString))
            .Add("年月日", DbType.String, NullHenkan(dr("年月日").ToString))
            .Add("会場", DbType.String, NullHenkan(dr("会場").ToString))
            .Add("記録長", DbType.String, NullHenkan(dr("記録長").ToString))
            .Add("副記録長", DbType.String, NullHenkan(dr("副記録長").ToString))
            .Add("副記録長2", DbType.String, NullHenkan(dr("副記録長2").ToString))
            .Add("副記録長3", DbType.String, NullHenkan(dr("副記録長3").ToString))
            .Add("委員会名", DbType.String, NullHenkan(dr("委員会名").ToString))
            .Add("タイブレーク", DbType.Int16, NullHenkan(dr("タイブレーク").ToString))
            .Add("規定打席基準値子数", DbType.Int16, NullHenkan(dr("規定打席基準値子数").ToString))
            .Add("規定打席基準値母数", DbType.Int16, NullHenkan(dr("規定打席基準値母数").ToString))
            .Add("規定投球回数基準値子数", DbType.Int16, NullHenkan(dr("規定投球回数基準値子数").ToString))
            ' 規定投球回数基準値母数 and 規定打席基準値 are bound as Double, unlike the Int16 numerators and
            ' 規定打席基準値母数, so these two are the ones bound as floating-point values.
            .Add("規定投球回数基準値母数", DbType.Double, NullHenkan(dr("規定投球回数基準値母数").ToString))
            .Add("規定打席基準値", DbType.Double, NullHenkan(dr("規定打席基準値").ToString))
            .Add("会場所在地", DbType.String, NullHenkan(dr("会場所在地").ToString))
            .Add("大会年度", DbType.String, NullHenkan(dr("大会年度").ToString))
            .Add("連絡先区分１", DbType.String, NullHenkan(dr("連絡先区分１").ToString))
            .Add("連絡先１", DbType.String, NullHenkan(dr("連絡先１").ToString))
            .Add("連絡先区分２", DbType.String, NullHenkan(dr("連絡先区分２").ToString))
            .Add("連絡先２", DbType.String, NullHenkan(dr("連絡先２").ToString))
            '2023/2/13 > 副記録長4追加
            .Add("副記録長4", DbType.String, NullHenkan(dr("副記録長4").ToString))
            'の英語表記を文宣
            .Add("大会名英語表記", DbType.String, NullHenkan(dr("大会名英語表記").ToString))
            .Add("会場所在地英語表記", DbType.String, NullHenkan(dr("会場所在地英語表記").ToString))
        End With

        ' The column list and the VALUES placeholders follow the same order as the parameters
        ' above. When adding a column, add it in all three places under the same name.
        Dim Sql As New StringBuilder()

        With Sql
            .AppendLine("INSERT INTO 大会名(")
            .AppendLine("    大会名")
            .AppendLine(",   兼大会名")
            .AppendLine(",   試合数")
            .AppendLine(",   規定打席")
            .AppendLine(",   規定投球ｲﾆﾝｸﾞ")
            .AppendLine(",   試合形式")
            .AppendLine(",   年月日")
            .AppendLine(",   会場")
            .AppendLine(",   記録長")
            .AppendLine(",   副記録長")
            .AppendLine(",   副記録長2")
            .AppendLine(",   副記録長3")
            .AppendLine(",   委員会名")
            .AppendLine(",   タイブレーク")
            .AppendLine(",   規定打席基準値子数")
            .AppendLine(",   規定打席基準値母数")
            .AppendLine(",   規定投球回数基準値子数")
            .AppendLine(",   規定投球回数基準値母数")
            .AppendLine(",   規定打席基準値")
            .AppendLine(",   会場所在地")
            .AppendLine(",   大会年度")
            .AppendLine(",   連絡先区分１")
            .AppendLine(",   連絡先１")
            .AppendLine(",   連絡先区分２")
            .AppendLine(",   連絡先２")
            '2023/2/13 > 副記録長4追加
            .AppendLine(",   副記録長4")
            'の英語表記を文宣
            .AppendLine(",   大会名英語表記")
            .AppendLine(",   会場所在地英語表記")
            '<
            .AppendLine(")VALUES(")
            .AppendLine("    :大会名")
            .AppendLine(",   :兼大会名")
            .AppendLine(",   :試合数")
            .AppendLine(",   :規定打席")
            .AppendLine(",   :規定投球ｲﾆﾝｸﾞ")
            .AppendLine(",   :試合形式")
            .AppendLine(",   :年月日")
            .AppendLine(",   :会場")
            .AppendLine(",   :記録長")
            .AppendLine(",   :副記録長")
            .AppendLine(",   :副記録長2")
            .AppendLine(",   :副記録長3")
            .AppendLine(",   :委員会名")
            .AppendLine(",   :タイブレーク")
            .AppendLine(",   :規定打席基準値子数")
            .AppendLine(",   :規定打席基準値母数")
            .AppendLine(",   :規定投球回数基準値子数")
            .AppendLine(",   :規定投球回数基準値母数")
            .AppendLine(",   :規定打席基準値")
            .AppendLine(",   :会場所在地")
            .AppendLine(",   :大会年度")
            .AppendLine(",   :連絡先区分１")
            .AppendLine(",   :連絡先１")
            .AppendLine(",   :連絡先区分２")
            .AppendLine(",   :連絡先２")
            '2023/2/13 > 副記録長4追加
            .AppendLine(",   :副記録長4")
            'の英語表記を文宣
            .AppendLine(",   :大会名英語表記")
            .AppendLine(",   :会場所在地英語表記")
            '<
            .AppendLine(");")
        End With

        ' Returns the Integer result of DoInsert unchanged.
        Return DoInsert(Sql.ToString, Params)

    End Function
#End Region

#Region " 更新 "
    ''' <summary>
    ''' Writes the same columns Insert does, taken from dr. The statement has no WHERE clause, so
    ''' every row of 大会名 receives these values, and no key from dr is used to pick a row.
    ''' </summary>
    Friend Function Update(ByVal dr As DataRow) As Integer

        Dim Params As New FxParameterList

        With Params
            .Add("大会名", DbType.String, dr("大会名").ToString)
            .Add("兼大会名", DbType.String, NullHenkan(dr("兼大会名").ToString))
            .Add("試合数", DbType.Int16, NullHenkan(dr("試合数").ToString))
            .Add("規定打席", DbType.Int16, NullHenkan(dr("規定打席").ToString))
            .Add("規定投球ｲﾆﾝｸﾞ", DbType.Int16, NullHenkan(dr("規定投球ｲﾆﾝｸﾞ").ToString))
            .Add("試合形式", DbType.String, NullHenkan(dr("試合形式").ToString))
            .Add("年月日", DbType.String, NullHenkan(dr("年月日").ToString))
            .Add("会場", DbType.String, NullHenkan(dr("会場").ToString))
            .Add("記録長", DbType.String, NullHenkan(dr("記録長").ToString))
            .Add("副記録長", DbType.String, NullHenkan(dr("副記録長").ToString))
            .Add("副記録長2", DbType.String, NullHenkan(dr("副記録長2").ToString))
            .Add("副記録長3", DbType.String, NullHenkan(dr("副記録長3").ToString))
            .Add("委員会名", DbType.String, NullHenkan(dr("委員会名").ToString))
            .Add("タイブレーク", DbType.Int16, NullHenkan(dr("タイブレーク").ToString))
            .Add("規定打席基準値子数", DbType.Int16, NullHenkan(dr("規定打席基準値子数").ToString))
            .Add("規定打席基準値母数", DbType.Int16, NullHenkan(dr("規定打席基準値母数").ToString))
            .Add("規定投球回数基準値子数", DbType.Int16, NullHenkan(dr("規定投球回数基準値子数").ToString))
            .Add("規定投球回数基準値母数", DbType.Double, NullHenkan(dr("規定投球回数基準値母数").ToString))
            .Add("規定打席基準値", DbType.Double, NullHenkan(dr("規定打席基準値").ToString))
            .Add("会場所在地", DbType.String, NullHenkan(dr("会場所在地").ToString))
            .Add("大会年度", DbType.String, NullHenkan(dr("大会年度").ToString))
            .Add("連絡先区分１", DbType.String, NullHenkan(dr("連絡先区分１").ToString))
            .Add("連絡先１", DbType.String, NullHenkan(dr("連絡先１").ToString))
            .Add("連絡先区分２", DbType.String, NullHenkan(dr("連絡先区分２").ToString))
            .Add("連絡先２", DbType.String, NullHenkan(dr("連絡先２").ToString))
            '2023/2/13 > 副記録長4追加
            .Add("副記録長4", DbType.String, NullHenkan(dr("副記録長4").ToString))
            'の英語表記を文宣
            .Add("大会名英語表記", DbType.String, NullHenkan(dr("大会名英語表記").ToString))
            .Add("会場所在地英語表記", DbType.String, NullHenkan(dr("会場所在地英語表記").ToString))
        End With

        Dim Sql As New StringBuilder()

        With Sql
            .AppendLine("UPDATE 大会名 SET")
            .AppendLine("    大会名        = :大会名")
            .AppendLine(",   兼大会名      = :兼大会名")
            .AppendLine(",   試合数        = :試合数")
            .AppendLine(",   規定打席      = :規定打席")
            .AppendLine(",   規定投球ｲﾆﾝｸﾞ = :規定投球ｲﾆﾝｸﾞ")
            .AppendLine(",   試合形式      = :試合形式")
            .AppendLine(",   年月日        = :年月日")
            .AppendLine(",   会場          = :会場")
            .AppendLine(",   記録長        = :記録長")
            .AppendLine(",   副記録長      = :副記録長")
            .AppendLine(",   副記録長2     = :副記録長2")
            .AppendLine(",   副記録長3     = :副記録長3")
            .AppendLine(",   委員会名      = :委員会名")
            .AppendLine(",   タイブレーク  = :タイブレーク")
            .AppendLine(",   規定打席基準値子数      = :規定打席基準値子数")
            .AppendLine(",   規定打席基準値母数      = :規定打席基準値母数")
            .AppendLine(",   規定投球回数基準値子数  = :規定投球回数基準値子数")
            .AppendLine(",   規定投球回数基準値母数  = :規定投球回数基準値母数")
            .AppendLine(",   規定打席基準値          = :規定打席基準値")
            .AppendLine(",   会場所在地            = :会場所在地")
            .AppendLine(",   大会年度                = :大会年度")
            .AppendLine(",   連絡先区分１            = :連絡先区分１")
            .AppendLine(",   連絡先１                = :連絡先１")
            .AppendLine(",   連絡先区分２            = :連絡先区分２")
            .AppendLine(",   連絡先２                = :連絡先２")
            '2023/2/13 > 副記録長4追加
            .AppendLine(",   副記録長4               = :副記録長4")
            'の英語表記を文宣
            .AppendLine(",   大会名英語表記          = :大会名英語表記")
            .AppendLine(",   会場所在地英語表記      = :会場所在地英語表記")
            '<
        End With

        ' The UPDATE text goes through DoInsert with the same parameter-list shape as Insert, and
        ' its Integer result is returned as is.
        Return DoInsert(Sql.ToString, Params)

    End Function

    ''2023/10/10 勤怠者id対応 Update_Kiroku2gou追加
    Friend Function Update_Kiroku2Gou(ByVal dt As DataTable) As Integer
        ' Uses only the first row of dt and ignores any further rows. An empty table makes Rows(0)
        ' throw IndexOutOfRangeException before any SQL runs. Like Update, the statement has no
        ' WHERE clause and applies to every row of 大会名.
        Dim Params As New FxParameterList

        With Params
            ' Each field goes through NullHenkan, so a blank 報告者 or 感想 writes NULL over the stored
            ' value rather than leaving it unchanged.
            .Add("年月日", DbType.String, NullHenkan(dt.Rows(0)("年月日").ToString))
            .Add("会場", DbType.String, NullHenkan(dt.Rows(0)("会場").ToString))
            .Add("委員会名", DbType.String, NullHenkan(dt.Rows(0)("委員会名").ToString))
            .Add("肩書", DbType.String, NullHenkan(dt.Rows(0)("肩書").ToString))
            .Add("報告者", DbType.String, NullHenkan(dt.Rows(0)("報告者").ToString))
            .Add("感想", DbType.String, NullHenkan(dt.Rows(0)("感想").ToString))
            .Add("印象", DbType.String, NullHenkan(dt.Rows(0)("印象").ToString))

        End With

        Dim Sql As New StringBuilder()

        With Sql
            .AppendLine("UPDATE 大会名 SET")
            .AppendLine("    年月日        = @年月日")
            .AppendLine(",   会場          = @会場")
            .AppendLine(",   委員会名      = @委員会名")
            .AppendLine(",   肩書          = @肩書")
            .AppendLine(",   報告者        = @報告者")
            .AppendLine(",   感想          = @感想")
            .AppendLine(",   印象          = @印象")
        End With

        Return DoInsert(Sql.ToString, Params)

    End Function


#End Region

#Region "2022/08/25 データ登録状況"
    ''' <summary>
    ''' Builds a registration-status summary. For each row of 大会名 it returns the name and the limit
    ''' settings, plus the row counts of 会場, 審判記録員, チーム, 選手 and 試合情報.
    ''' </summary>
    Friend Function FillAll_Tourokujyokyo() As DataTable
        Dim Sql As New System.Text.StringBuilder
        With Sql
            .AppendLine(" SELECT ")
            .AppendLine("  大会名 ")
            ' 試合数 from 大会名 is renamed 規定試合数 because the result also has a 試合数 column, the count of
            ' 試合情報 rows. A setting of 10 with 7 games recorded gives 規定試合数 10 and 試合数 7.
            .AppendLine(" ,試合数 AS 規定試合数 ")
            .AppendLine(" ,規定打席 ")
            .AppendLine(" ,規定投球ｲﾆﾝｸﾞ ")
            ' The subqueries are not correlated with the outer row, so each counts its whole
            ' table, and the same numbers repeat on every row of 大会名.
            .AppendLine(" ,(SELECT COUNT(*) FROM 会場) AS 会場数 ")
            .AppendLine(" ,(SELECT COUNT(*) FROM 審判記録員) AS 審判記録員数 ")
            .AppendLine(" ,(SELECT COUNT(*) FROM チーム) AS チーム数 ")
            .AppendLine(" ,(SELECT COUNT(*) FROM 選手) AS 選手数 ")
            .AppendLine(" ,(SELECT COUNT(*) FROM 試合情報) AS 試合数 ")
            .AppendLine("FROM")
            .AppendLine("    大会名")
        End With

        Return DoFill(Sql.ToString)

    End Function
#End Region

    ''' <summary>
    ''' Maps Nothing or "" to DBNull.Value so the parameter writes NULL; any other text, including
    ''' whitespace such as " ", is returned unchanged. Callers pass the ToString of a cell, and a
    ''' DBNull cell's ToString is "", so a NULL in the row stays NULL in the table.
    ''' </summary>
    Private Function NullHenkan(ByVal itemValue As String) As Object

        If String.IsNullOrEmpty(itemValue) Then
            Return DBNull.Value
        Else
            Return itemValue
        End If

    End Function

End Class
