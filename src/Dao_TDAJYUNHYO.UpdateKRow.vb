Option Strict On
Option Explicit On

Imports NC.Fx.Data

Partial Public Class Dao_TDAJYUNHYO

    Inherits FxDao

#Region " Ｋ - K "

    ''' <summary>
    '''  Ｋ（UPDATE)
    ''' </summary>
    Friend Function UpdateK(ByVal dr As DataRow) As Integer

        Const METHOD_NAME As String = "UpdateK"
        Dim strSQL As System.Text.StringBuilder
        Dim prmParams As New FxParameterList

        ' Every column named below must exist in dr. The DataRow indexer throws for a missing
        ' column, so nothing is sent when even one is absent. The SET list holds 118 columns: the
        ' ballpark, 16 official and reading fields, the home team number, 30 names, 30 uniform
        ' numbers, 10 positions and 30 readings. With the 2 key columns that makes 120 parameters.
        With prmParams
            'UPDATE Ｔ打順表 SET
            .Add("球場名", DbType.String, NullHenkan(dr("球場名").ToString))                '   球場名           = :球場名
            ' Each cell is turned to text with ToString before NullHenkan sees it. A DBNull cell
            ' becomes String.Empty at that point, so NullHenkan gets the same input for a missing
            ' value as for a blank one.
            .Add("球審", DbType.String, NullHenkan(dr("球審").ToString))                    ', 球審           = :球審
            .Add("球審仮名", DbType.String, NullHenkan(dr("球審仮名").ToString))            ', 球審仮名       = :球審仮名
            .Add("一塁", DbType.String, NullHenkan(dr("一塁").ToString))                   ', 一塁           = :一塁
            .Add("一塁仮名", DbType.String, NullHenkan(dr("一塁仮名").ToString))           ', 一塁仮名       = :一塁仮名
            .Add("二塁", DbType.String, NullHenkan(dr("二塁").ToString))                   ', 二塁           = :二塁
            .Add("二塁仮名", DbType.String, NullHenkan(dr("二塁仮名").ToString))           ', 二塁仮名       = :二塁仮名
            .Add("三塁", DbType.String, NullHenkan(dr("三塁").ToString))                   ', 三塁           = :三塁
            .Add("三塁仮名", DbType.String, NullHenkan(dr("三塁仮名").ToString))           ', 三塁仮名       = :三塁仮名
            .Add("記録", DbType.String, NullHenkan(dr("記録").ToString))                   ', 記録           = :記録
            .Add("記録仮名", DbType.String, NullHenkan(dr("記録仮名").ToString))           ', 記録仮名       = :記録仮名
            .Add("放送員", DbType.String, NullHenkan(dr("放送員").ToString))               ', 放送員         = :放送員
            .Add("放送員仮名", DbType.String, NullHenkan(dr("放送員仮名").ToString))       ', 放送員仮名     = :放送員仮名
            .Add("副審１", DbType.String, NullHenkan(dr("副審１").ToString))               ', 副審１         = :副審１
            .Add("副審１仮名", DbType.String, NullHenkan(dr("副審１仮名").ToString))       ', 副審１仮名     = :副審１仮名
            .Add("副審２", DbType.String, NullHenkan(dr("副審２").ToString))               ', 副審２         = :副審２
            .Add("副審２仮名", DbType.String, NullHenkan(dr("副審２仮名").ToString))       ', 副審２仮名     = :副審２仮名
            ' The home team number is declared Int16 but arrives as text like every other field.
            ' Only values from -32768 to 32767 fit this parameter type.
            .Add("後攻チーム番号", DbType.Int16, NullHenkan(dr("後攻チーム番号").ToString)) ', 後攻チーム番号 = :後攻チーム番号
            .Add("後氏名１", DbType.String, NullHenkan(dr("後氏名１").ToString))           ', 後氏名１       = :後氏名１
            .Add("後氏名２", DbType.String, NullHenkan(dr("後氏名２").ToString))           ', 後氏名２       = :後氏名２
            .Add("後氏名３", DbType.String, NullHenkan(dr("後氏名３").ToString))           ', 後氏名３       = :後氏名３
            .Add("後氏名４", DbType.String, NullHenkan(dr("後氏名４").ToString))           ', 後氏名４       = :後氏名４
            .Add("後氏名５", DbType.String, NullHenkan(dr("後氏名５").ToString))           ', 後氏名５       = :後氏名５
            .Add("後氏名６", DbType.String, NullHenkan(dr("後氏名６").ToString))           ', 後氏名６       = :後氏名６
            .Add("後氏名７", DbType.String, NullHenkan(dr("後氏名７").ToString))           ', 後氏名７       = :後氏名７
            .Add("後氏名８", DbType.String, NullHenkan(dr("後氏名８").ToString))           ', 後氏名８       = :後氏名８
            .Add("後氏名９", DbType.String, NullHenkan(dr("後氏名９").ToString))           ', 後氏名９       = :後氏名９
            .Add("後氏名１０", DbType.String, NullHenkan(dr("後氏名１０").ToString))           ', 後氏名１０     = :後氏名１０
            .Add("後氏名１１", DbType.String, NullHenkan(dr("後氏名１１").ToString))           ', 後氏名１１     = :後氏名１１
            .Add("後氏名１２", DbType.String, NullHenkan(dr("後氏名１２").ToString))           ', 後氏名１２     = :後氏名１２
            .Add("後氏名１３", DbType.String, NullHenkan(dr("後氏名１３").ToString))           ', 後氏名１３     = :後氏名１３
            .Add("後氏名１４", DbType.String, NullHenkan(dr("後氏名１４").ToString))           ', 後氏名１４     = :後氏名１４
            .Add("後氏名１５", DbType.String, NullHenkan(dr("後氏名１５").ToString))           ', 後氏名１５     = :後氏名１５
            .Add("後氏名１６", DbType.String, NullHenkan(dr("後氏名１６").ToString))           ', 後氏名１６     = :後氏名１６
            .Add("後氏名１７", DbType.String, NullHenkan(dr("後氏名１７").ToString))           ', 後氏名１７     = :後氏名１７
            .Add("後氏名１８", DbType.String, NullHenkan(dr("後氏名１８").ToString))           ', 後氏名１８     = :後氏名１８
            .Add("後氏名１９", DbType.String, NullHenkan(dr("後氏名１９").ToString))           ', 後氏名１９     = :後氏名１９
            .Add("後氏名２０", DbType.String, NullHenkan(dr("後氏名２０").ToString))           ', 後氏名２０     = :後氏名２０
            .Add("後氏名２１", DbType.String, NullHenkan(dr("後氏名２１").ToString))           ', 後氏名２１     = :後氏名２１
            .Add("後氏名２２", DbType.String, NullHenkan(dr("後氏名２２").ToString))           ', 後氏名２２     = :後氏名２２
            .Add("後氏名２３", DbType.String, NullHenkan(dr("後氏名２３").ToString))           ', 後氏名２３     = :後氏名２３
            .Add("後氏名２４", DbType.String, NullHenkan(dr("後氏名２４").ToString))           ', 後氏名２４     = :後氏名２４
            .Add("後氏名２５", DbType.String, NullHenkan(dr("後氏名２５").ToString))           ', 後氏名２５     = :後氏名２５
            .Add("後氏名２６", DbType.String, NullHenkan(dr("後氏名２６").ToString))           ', 後氏名２６     = :後氏名２６
            .Add("後氏名２７", DbType.String, NullHenkan(dr("後氏名２７").ToString))           ', 後氏名２７     = :後氏名２７
            .Add("後氏名２８", DbType.String, NullHenkan(dr("後氏名２８").ToString))           ', 後氏名２８     = :後氏名２８
            .Add("後氏名２９", DbType.String, NullHenkan(dr("後氏名２９").ToString))           ', 後氏名２９     = :後氏名２９
            .Add("後氏名３０", DbType.String, NullHenkan(dr("後氏名３０").ToString))           ', 後氏名３０     = :後氏名３０
            ' Uniform numbers are sent as String, not as an integer type like the team number, so
            ' the text in the row is what is passed on.
            .Add("後背番号１", DbType.String, NullHenkan(dr("後背番号１").ToString))           ', 後背番号１     = :後背番号１
            .Add("後背番号２", DbType.String, NullHenkan(dr("後背番号２").ToString))           ', 後背番号２     = :後背番号２
            .Add("後背番号３", DbType.String, NullHenkan(dr("後背番号３").ToString))           ', 後背番号３     = :後背番号３
            .Add("後背番号４", DbType.String, NullHenkan(dr("後背番号４").ToString))           ', 後背番号４     = :後背番号４
            .Add("後背番号５", DbType.String, NullHenkan(dr("後背番号５").ToString))           ', 後背番号５     = :後背番号５
            .Add("後背番号６", DbType.String, NullHenkan(dr("後背番号６").ToString))           ', 後背番号６     = :後背番号６
            .Add("後背番号７", DbType.String, NullHenkan(dr("後背番号７").ToString))           ', 後背番号７     = :後背番号７
            .Add("後背番号８", DbType.String, NullHenkan(dr("後背番号８").ToString))           ', 後背番号８     = :後背番号８
            .Add("後背番号９", DbType.String, NullHenkan(dr("後背番号９").ToString))           ', 後背番号９     = :後背番号９
            .Add("後背番号１０", DbType.String, NullHenkan(dr("後背番号１０").ToString))           ', 後背番号１０     = :後背番号１０
            .Add("後背番号１１", DbType.String, NullHenkan(dr("後背番号１１").ToString))           ', 後背番号１１     = :後背番号１１
            .Add("後背番号１２", DbType.String, NullHenkan(dr("後背番号１２").ToString))           ', 後背番号１２     = :後背番号１２
            .Add("後背番号１３", DbType.String, NullHenkan(dr("後背番号１３").ToString))           ', 後背番号１３     = :後背番号１３
            .Add("後背番号１４", DbType.String, NullHenkan(dr("後背番号１４").ToString))           ', 後背番号１４     = :後背番号１４
            .Add("後背番号１５", DbType.String, NullHenkan(dr("後背番号１５").ToString))           ', 後背番号１５     = :後背番号１５
            .Add("後背番号１６", DbType.String, NullHenkan(dr("後背番号１６").ToString))           ', 後背番号１６     = :後背番号１６
            .Add("後背番号１７", DbType.String, NullHenkan(dr("後背番号１７").ToString))           ', 後背番号１７     = :後背番号１７
            .Add("後背番号１８", DbType.String, NullHenkan(dr("後背番号１８").ToString))           ', 後背番号１８     = :後背番号１８
            .Add("後背番号１９", DbType.String, NullHenkan(dr("後背番号１９").ToString))           ', 後背番号１９     = :後背番号１９
            .Add("後背番号２０", DbType.String, NullHenkan(dr("後背番号２０").ToString))           ', 後背番号２０     = :後背番号２０
            .Add("後背番号２１", DbType.String, NullHenkan(dr("後背番号２１").ToString))           ', 後背番号２１     = :後背番号２１
            .Add("後背番号２２", DbType.String, NullHenkan(dr("後背番号２２").ToString))           ', 後背番号２２     = :後背番号２２
            .Add("後背番号２３", DbType.String, NullHenkan(dr("後背番号２３").ToString))           ', 後背番号２３     = :後背番号２３
            .Add("後背番号２４", DbType.String, NullHenkan(dr("後背番号２４").ToString))           ', 後背番号２４     = :後背番号２４
            .Add("後背番号２５", DbType.String, NullHenkan(dr("後背番号２５").ToString))           ', 後背番号２５     = :後背番号２５
            .Add("後背番号２６", DbType.String, NullHenkan(dr("後背番号２６").ToString))           ', 後背番号２６     = :後背番号２６
            .Add("後背番号２７", DbType.String, NullHenkan(dr("後背番号２７").ToString))           ', 後背番号２７     = :後背番号２７
            .Add("後背番号２８", DbType.String, NullHenkan(dr("後背番号２８").ToString))           ', 後背番号２８     = :後背番号２８
            .Add("後背番号２９", DbType.String, NullHenkan(dr("後背番号２９").ToString))           ', 後背番号２９     = :後背番号２９
            .Add("後背番号３０", DbType.String, NullHenkan(dr("後背番号３０").ToString))           ', 後背番号３０     = :後背番号３０
            ' Only ten position columns exist here, against thirty for names, uniform numbers and
            ' readings. Slots 11 to 30 are written with a name, number and reading but no
            ' position.
            .Add("後位置１", DbType.String, NullHenkan(dr("後位置１").ToString))           ', 後位置１       = :後位置１
            .Add("後位置２", DbType.String, NullHenkan(dr("後位置２").ToString))           ', 後位置２       = :後位置２
            .Add("後位置３", DbType.String, NullHenkan(dr("後位置３").ToString))           ', 後位置３       = :後位置３
            .Add("後位置４", DbType.String, NullHenkan(dr("後位置４").ToString))           ', 後位置４       = :後位置４
            .Add("後位置５", DbType.String, NullHenkan(dr("後位置５").ToString))           ', 後位置５       = :後位置５
            .Add("後位置６", DbType.String, NullHenkan(dr("後位置６").ToString))           ', 後位置６       = :後位置６
            .Add("後位置７", DbType.String, NullHenkan(dr("後位置７").ToString))           ', 後位置７       = :後位置７
            .Add("後位置８", DbType.String, NullHenkan(dr("後位置８").ToString))           ', 後位置８       = :後位置８
            .Add("後位置９", DbType.String, NullHenkan(dr("後位置９").ToString))           ', 後位置９       = :後位置９
            .Add("後位置１０", DbType.String, NullHenkan(dr("後位置１０").ToString))           ', 後位置１０     = :後位置１０
            .Add("後仮名１", DbType.String, NullHenkan(dr("後仮名１").ToString))           ', 後仮名１       = :後仮名１
            .Add("後仮名２", DbType.String, NullHenkan(dr("後仮名２").ToString))           ', 後仮名２       = :後仮名２
            .Add("後仮名３", DbType.String, NullHenkan(dr("後仮名３").ToString))           ', 後仮名３       = :後仮名３
            .Add("後仮名４", DbType.String, NullHenkan(dr("後仮名４").ToString))           ', 後仮名４       = :後仮名４
            .Add("後仮名５", DbType.String, NullHenkan(dr("後仮名５").ToString))           ', 後仮名５       = :後仮名５
            .Add("後仮名６", DbType.String, NullHenkan(dr("後仮名６").ToString))           ', 後仮名６       = :後仮名６
            .Add("後仮名７", DbType.String, NullHenkan(dr("後仮名７").ToString))           ', 後仮名７       = :後仮名７
            .Add("後仮名８", DbType.String, NullHenkan(dr("後仮名８").ToString))           ', 後仮名８       = :後仮名８
            .Add("後仮名９", DbType.String, NullHenkan(dr("後仮名９").ToString))           ', 後仮名９       = :後仮名９
            .Add("後仮名１０", DbType.String, NullHenkan(dr("後仮名１０").ToString))           ', 後仮名１０     = :後仮名１０
            .Add("後仮名１１", DbType.String, NullHenkan(dr("後仮名１１").ToString))           ', 後仮名１１     = :後仮名１１
            .Add("後仮名１２", DbType.String, NullHenkan(dr("後仮名１２").ToString))           ', 後仮名１２     = :後仮名１２
            .Add("後仮名１３", DbType.String, NullHenkan(dr("後仮名１３").ToString))           ', 後仮名１３     = :後仮名１３
            .Add("後仮名１４", DbType.String, NullHenkan(dr("後仮名１４").ToString))           ', 後仮名１４     = :後仮名１４
            .Add("後仮名１５", DbType.String, NullHenkan(dr("後仮名１５").ToString))           ', 後仮名１５     = :後仮名１５
            .Add("後仮名１６", DbType.String, NullHenkan(dr("後仮名１６").ToString))           ', 後仮名１６     = :後仮名１６
            .Add("後仮名１７", DbType.String, NullHenkan(dr("後仮名１７").ToString))           ', 後仮名１７     = :後仮名１７
            .Add("後仮名１８", DbType.String, NullHenkan(dr("後仮名１８").ToString))           ', 後仮名１８     = :後仮名１８
            .Add("後仮名１９", DbType.String, NullHenkan(dr("後仮名１９").ToString))           ', 後仮名１９     = :後仮名１９
            .Add("後仮名２０", DbType.String, NullHenkan(dr("後仮名２０").ToString))           ', 後仮名２０     = :後仮名２０
            .Add("後仮名２１", DbType.String, NullHenkan(dr("後仮名２１").ToString))           ', 後仮名２１     = :後仮名２１
            .Add("後仮名２２", DbType.String, NullHenkan(dr("後仮名２２").ToString))           ', 後仮名２２     = :後仮名２２
            .Add("後仮名２３", DbType.String, NullHenkan(dr("後仮名２３").ToString))           ', 後仮名２３     = :後仮名２３
            .Add("後仮名２４", DbType.String, NullHenkan(dr("後仮名２４").ToString))           ', 後仮名２４     = :後仮名２４
            .Add("後仮名２５", DbType.String, NullHenkan(dr("後仮名２５").ToString))           ', 後仮名２５     = :後仮名２５
            .Add("後仮名２６", DbType.String, NullHenkan(dr("後仮名２６").ToString))           ', 後仮名２６     = :後仮名２６
            .Add("後仮名２７", DbType.String, NullHenkan(dr("後仮名２７").ToString))           ', 後仮名２７     = :後仮名２７
            .Add("後仮名２８", DbType.String, NullHenkan(dr("後仮名２８").ToString))           ', 後仮名２８     = :後仮名２８
            .Add("後仮名２９", DbType.String, NullHenkan(dr("後仮名２９").ToString))           ', 後仮名２９     = :後仮名２９
            .Add("後仮名３０", DbType.String, NullHenkan(dr("後仮名３０").ToString))           ', 後仮名３０     = :後仮名３０

            'WHERE
            .Add("試合番号", DbType.Int16, NullHenkan(dr("試合番号").ToString))             '試合番号        = :試合番号
            ' DateTime.ToString formats with the current culture and includes the time part. The
            ' text handed to this Date parameter therefore depends on the machine's regional
            ' settings.
            .Add("日付", DbType.Date, NullHenkan(dr("日付").ToString))                     '日付            = :日付

        End With

        'SQL文の編集 
        strSQL = New System.Text.StringBuilder
        With strSQL
            ' The UPDATE overwrites every listed column for the matched rows, not only the ones
            ' that changed. A field left blank in dr replaces whatever the table held.
            .AppendLine("UPDATE Ｔ打順表 SET")
            .AppendLine("    球場名         = :球場名")                     '   球場名           = :球場名
            .AppendLine(",   球審           = :球審")                       ', 球審           = :球審
            .AppendLine(",   球審仮名       = :球審仮名")                   ', 球審仮名       = :球審仮名
            .AppendLine(",   一塁           = :一塁")                       ', 一塁           = :一塁
            .AppendLine(",   一塁仮名       = :一塁仮名")                   ', 一塁仮名       = :一塁仮名
            .AppendLine(",   二塁           = :二塁")                       ', 二塁           = :二塁
            .AppendLine(",   二塁仮名       = :二塁仮名")                   ', 二塁仮名       = :二塁仮名
            .AppendLine(",   三塁           = :三塁")                       ', 三塁           = :三塁
            .AppendLine(",   三塁仮名       = :三塁仮名")                   ', 三塁仮名       = :三塁仮名
            .AppendLine(",   記録           = :記録")                       ', 記録           = :記録
            .AppendLine(",   記録仮名       = :記録仮名")                   ', 記録仮名       = :記録仮名
            .AppendLine(",   放送員         = :放送員")                     ', 放送員         = :放送員
            .AppendLine(",   放送員仮名     = :放送員仮名")                 ', 放送員仮名     = :放送員仮名
            .AppendLine(",   副審１         = :副審１")                     ', 副審１         = :副審１
            .AppendLine(",   副審１仮名     = :副審１仮名")                 ', 副審１仮名     = :副審１仮名
            .AppendLine(",   副審２         = :副審２")                     ', 副審２         = :副審２
            .AppendLine(",   副審２仮名     = :副審２仮名")                 ', 副審２仮名     = :副審２仮名
            .AppendLine(",   後攻チーム番号 = :後攻チーム番号")             ', 後攻チーム番号 = :後攻チーム番号
            .AppendLine(",   後氏名１       = :後氏名１")                   ', 後氏名１       = :後氏名１
            .AppendLine(",   後氏名２       = :後氏名２")                   ', 後氏名２       = :後氏名２
            .AppendLine(",   後氏名３       = :後氏名３")                   ', 後氏名３       = :後氏名３
            .AppendLine(",   後氏名４       = :後氏名４")                   ', 後氏名４       = :後氏名４
            .AppendLine(",   後氏名５       = :後氏名５")                   ', 後氏名５       = :後氏名５
            .AppendLine(",   後氏名６       = :後氏名６")                   ', 後氏名６       = :後氏名６
            .AppendLine(",   後氏名７       = :後氏名７")                   ', 後氏名７       = :後氏名７
            .AppendLine(",   後氏名８       = :後氏名８")                   ', 後氏名８       = :後氏名８
            .AppendLine(",   後氏名９       = :後氏名９")                   ', 後氏名９       = :後氏名９
            .AppendLine(",   後氏名１０     = :後氏名１０")                   ', 後氏名１０     = :後氏名１０
            .AppendLine(",   後氏名１１     = :後氏名１１")                   ', 後氏名１１     = :後氏名１１
            .AppendLine(",   後氏名１２     = :後氏名１２")                   ', 後氏名１２     = :後氏名１２
            .AppendLine(",   後氏名１３     = :後氏名１３")                   ', 後氏名１３     = :後氏名１３
            .AppendLine(",   後氏名１４     = :後氏名１４")                   ', 後氏名１４     = :後氏名１４
            .AppendLine(",   後氏名１５     = :後氏名１５")                   ', 後氏名１５     = :後氏名１５
            .AppendLine(",   後氏名１６     = :後氏名１６")                   ', 後氏名１６     = :後氏名１６
            .AppendLine(",   後氏名１７     = :後氏名１７")                   ', 後氏名１７     = :後氏名１７
            .AppendLine(",   後氏名１８     = :後氏名１８")                   ', 後氏名１８     = :後氏名１８
            .AppendLine(",   後氏名１９     = :後氏名１９")                   ', 後氏名１９     = :後氏名１９
            .AppendLine(",   後氏名２０     = :後氏名２０")                   ', 後氏名２０     = :後氏名２０
            .AppendLine(",   後氏名２１     = :後氏名２１")                   ', 後氏名２１     = :後氏名２１
            .AppendLine(",   後氏名２２     = :後氏名２２")                   ', 後氏名２２     = :後氏名２２
            .AppendLine(",   後氏名２３     = :後氏名２３")                   ', 後氏名２３     = :後氏名２３
            .AppendLine(",   後氏名２４     = :後氏名２４")                   ', 後氏名２４     = :後氏名２４
            .AppendLine(",   後氏名２５     = :後氏名２５")                   ', 後氏名２５     = :後氏名２５
            .AppendLine(",   後氏名２６     = :後氏名２６")                   ', 後氏名２６     = :後氏名２６
            .AppendLine(",   後氏名２７     = :後氏名２７")                   ', 後氏名２７     = :後氏名２７
            .AppendLine(",   後氏名２８     = :後氏名２８")                   ', 後氏名２８     = :後氏名２８
            .AppendLine(",   後氏名２９     = :後氏名２９")                   ', 後氏名２９     = :後氏名２９
            .AppendLine(",   後氏名３０     = :後氏名３０")                   ', 後氏名３０     = :後氏名３０
            .AppendLine(",   後背番号１     = :後背番号１")                   ', 後背番号１     = :後背番号１
            .AppendLine(",   後背番号２     = :後背番号２")                   ', 後背番号２     = :後背番号２
            .AppendLine(",   後背番号３     = :後背番号３")                   ', 後背番号３     = :後背番号３
            .AppendLine(",   後背番号４     = :後背番号４")                   ', 後背番号４     = :後背番号４
            .AppendLine(",   後背番号５     = :後背番号５")                   ', 後背番号５     = :後背番号５
            .AppendLine(",   後背番号６     = :後背番号６")                   ', 後背番号６     = :後背番号６
            .AppendLine(",   後背番号７     = :後背番号７")                   ', 後背番号７     = :後背番号７
            .AppendLine(",   後背番号８     = :後背番号８")                   ', 後背番号８     = :後背番号８
            .AppendLine(",   後背番号９     = :後背番号９")                   ', 後背番号９     = :後背番号９
            .AppendLine(",   後背番号１０   = :後背番号１０")                   ', 後背番号１０   = :後背番号１０
            .AppendLine(",   後背番号１１   = :後背番号１１")                   ', 後背番号１１   = :後背番号１１
            .AppendLine(",   後背番号１２   = :後背番号１２")                   ', 後背番号１２   = :後背番号１２
            .AppendLine(",   後背番号１３   = :後背番号１３")                   ', 後背番号１３   = :後背番号１３
            .AppendLine(",   後背番号１４   = :後背番号１４")                   ', 後背番号１４   = :後背番号１４
            .AppendLine(",   後背番号１５   = :後背番号１５")                   ', 後背番号１５   = :後背番号１５
            .AppendLine(",   後背番号１６   = :後背番号１６")                   ', 後背番号１６   = :後背番号１６
            .AppendLine(",   後背番号１７   = :後背番号１７")                   ', 後背番号１７   = :後背番号１７
            .AppendLine(",   後背番号１８   = :後背番号１８")                   ', 後背番号１８   = :後背番号１８
            .AppendLine(",   後背番号１９   = :後背番号１９")                   ', 後背番号１９   = :後背番号１９
            .AppendLine(",   後背番号２０   = :後背番号２０")                   ', 後背番号２０   = :後背番号２０
            .AppendLine(",   後背番号２１   = :後背番号２１")                   ', 後背番号２１   = :後背番号２１
            .AppendLine(",   後背番号２２   = :後背番号２２")                   ', 後背番号２２   = :後背番号２２
            .AppendLine(",   後背番号２３   = :後背番号２３")                   ', 後背番号２３   = :後背番号２３
            .AppendLine(",   後背番号２４   = :後背番号２４")                   ', 後背番号２４   = :後背番号２４
            .AppendLine(",   後背番号２５   = :後背番号２５")                   ', 後背番号２５   = :後背番号２５
            .AppendLine(",   後背番号２６   = :後背番号２６")                   ', 後背番号２６   = :後背番号２６
            .AppendLine(",   後背番号２７   = :後背番号２７")                   ', 後背番号２７   = :後背番号２７
            .AppendLine(",   後背番号２８   = :後背番号２８")                   ', 後背番号２８   = :後背番号２８
            .AppendLine(",   後背番号２９   = :後背番号２９")                   ', 後背番号２９   = :後背番号２９
            .AppendLine(",   後背番号３０   = :後背番号３０")                   ', 後背番号３０   = :後背番号３０
            .AppendLine(",   後位置１       = :後位置１")                   ', 後位置１       = :後位置１
            .AppendLine(",   後位置２       = :後位置２")                   ', 後位置２       = :後位置２
            .AppendLine(",   後位置３       = :後位置３")                   ', 後位置３       = :後位置３
            .AppendLine(",   後位置４       = :後位置４")                   ', 後位置４       = :後位置４
            .AppendLine(",   後位置５       = :後位置５")                   ', 後位置５       = :後位置５
            .AppendLine(",   後位置６       = :後位置６")                   ', 後位置６       = :後位置６
            .AppendLine(",   後位置７       = :後位置７")                   ', 後位置７       = :後位置７
            .AppendLine(",   後位置８       = :後位置８")                   ', 後位置８       = :後位置８
            .AppendLine(",   後位置９       = :後位置９")                   ', 後位置９       = :後位置９
            .AppendLine(",   後位置１０     = :後位置１０")                 ', 後位置１０     = :後位置１０
            .AppendLine(",   後仮名１       = :後仮名１")                   ', 後仮名１       = :後仮名１
            .AppendLine(",   後仮名２       = :後仮名２")                   ', 後仮名２       = :後仮名２
            .AppendLine(",   後仮名３       = :後仮名３")                   ', 後仮名３       = :後仮名３
            .AppendLine(",   後仮名４       = :後仮名４")                   ', 後仮名４       = :後仮名４
            .AppendLine(",   後仮名５       = :後仮名５")                   ', 後仮名５       = :後仮名５
            .AppendLine(",   後仮名６       = :後仮名６")                   ', 後仮名６       = :後仮名６
            .AppendLine(",   後仮名７       = :後仮名７")                   ', 後仮名７       = :後仮名７
            .AppendLine(",   後仮名８       = :後仮名８")                   ', 後仮名８       = :後仮名８
            .AppendLine(",   後仮名９       = :後仮名９")                   ', 後仮名９       = :後仮名９
            .AppendLine(",   後仮名１０     = :後仮名１０")                 ', 後仮名１０     = :後仮名１０
            .AppendLine(",   後仮名１１     = :後仮名１１")                 ', 後仮名１１     = :後仮名１１
            .AppendLine(",   後仮名１２     = :後仮名１２")                 ', 後仮名１２     = :後仮名１２
            .AppendLine(",   後仮名１３     = :後仮名１３")                 ', 後仮名１３     = :後仮名１３
            .AppendLine(",   後仮名１４     = :後仮名１４")                 ', 後仮名１４     = :後仮名１４
            .AppendLine(",   後仮名１５     = :後仮名１５")                 ', 後仮名１５     = :後仮名１５
            .AppendLine(",   後仮名１６     = :後仮名１６")                 ', 後仮名１６     = :後仮名１６
            .AppendLine(",   後仮名１７     = :後仮名１７")                 ', 後仮名１７     = :後仮名１７
            .AppendLine(",   後仮名１８     = :後仮名１８")                 ', 後仮名１８     = :後仮名１８
            .AppendLine(",   後仮名１９     = :後仮名１９")                 ', 後仮名１９     = :後仮名１９
            .AppendLine(",   後仮名２０     = :後仮名２０")                 ', 後仮名２０     = :後仮名２０
            .AppendLine(",   後仮名２１     = :後仮名２１")                 ', 後仮名２１     = :後仮名２１
            .AppendLine(",   後仮名２２     = :後仮名２２")                 ', 後仮名２２     = :後仮名２２
            .AppendLine(",   後仮名２３     = :後仮名２３")                 ', 後仮名２３     = :後仮名２３
            .AppendLine(",   後仮名２４     = :後仮名２４")                 ', 後仮名２４     = :後仮名２４
            .AppendLine(",   後仮名２５     = :後仮名２５")                 ', 後仮名２５     = :後仮名２５
            .AppendLine(",   後仮名２６     = :後仮名２６")                 ', 後仮名２６     = :後仮名２６
            .AppendLine(",   後仮名２７     = :後仮名２７")                 ', 後仮名２７     = :後仮名２７
            .AppendLine(",   後仮名２８     = :後仮名２８")                 ', 後仮名２８     = :後仮名２８
            .AppendLine(",   後仮名２９     = :後仮名２９")                 ', 後仮名２９     = :後仮名２９
            .AppendLine(",   後仮名３０     = :後仮名３０")                 ', 後仮名３０     = :後仮名３０
            .AppendLine("WHERE")
            ' Every row matching both the game number and the date is updated. If no row matches,
            ' the table is left unchanged.
            .AppendLine("    試合番号       = :試合番号")                  '試合番号        = :試合番号
            .AppendLine("AND 日付           = :日付")                       '日付            = :日付
        End With

        ' The statement carries no version or timestamp condition, and lock type None is passed to
        ' DoUpdate. A concurrent edit of the same game is replaced by whichever call runs last.
        Return Me.DoUpdate(strSQL.ToString, prmParams, FxDao.OptimisticLockType.None)

    End Function

#End Region

#Region " １人目変更 Ｔ打順表(更新) "

    ''' <summary>
    ''' Writes each row of dt through the DataRow overload of UpdateOneplayer. dt must not be
    ''' Nothing, because dt.Rows is read without a check. An empty table runs the loop zero times
    ''' and issues no update.
    ''' </summary>
    Friend Function UpdateOneplayer(ByVal dt As DataTable) As Integer

        Const METHOD_NAME As String = "UpdateOneplayer"

        Dim intRet As Integer

        ' Rows are processed in table order, one statement per row. This method opens no
        ' transaction of its own, so an exception on one row stops the loop after the earlier rows
        ' have already been sent.
        For i As Integer = 0 To dt.Rows.Count - 1
            ' The result of each per-row call is added to intRet, which is returned as the total.
            intRet += Me.UpdateOneplayer(dt.Rows(i))
        Next

        Return intRet

    End Function

#End Region

End Class
