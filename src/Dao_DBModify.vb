''' <summary>
''' Inspects and reshapes the database schema reached through the FxDao base class, and seeds a few
''' rows. The Check_Column_* methods select no rows, so their DataTable holds only a table's
''' columns, which a caller can read before running the matching Modify_*, Create_Table_* or
''' Update_* method. Modify_* and Create_Table_* each send one ALTER TABLE or CREATE TABLE through
''' DoExecute and turn any exception into 0. Update_* and INSERT_* use DoUpdate or DoInsert with no
''' Try, so their exceptions reach the caller. No method keeps state, but a value can only be
''' written after the method that adds its column has run.
''' </summary>
Public Class Dao_DBModify
    Inherits NC.Fx.Data.FxDao

    ''' <summary>
    ''' The three constructors only forward to the matching FxDao base constructor and add no state
    ''' of their own, so every method below runs its SQL through the inherited DoFill, DoExecute,
    ''' DoUpdate or DoInsert on whatever connection or transaction the base was given.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Hands the caller's FxTransaction to the base, so the schema statements below go through that
    ''' same FxTransaction object rather than one of their own.
    ''' </summary>
    Public Sub New(ByVal transaction As NC.Fx.Data.FxTransaction)
        MyBase.New(transaction)
    End Sub

    ''' <summary>
    ''' Takes the name of a connection definition and passes it on unchanged; the name is neither
    ''' checked nor stored here.
    ''' </summary>
    Public Sub New(ByVal connectionDefinitionName As String)
        MyBase.New(connectionDefinitionName)
    End Sub

    '*****************************************************
    '処理概要  :存在チェック用の処理
    '引数      :なし
    '戻り値    :なし
    '解説      :なし
    '*****************************************************
    Friend Function Check_Column_Sokuho() As DataTable
        ' Builds the query line by line; AppendLine ends each fragment with a newline, so the
        ' pieces stay separate tokens even without spaces between them.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" SELECT ")
            .AppendLine(" * ")
            .AppendLine(" FROM 速報 ")
            ' The condition 1<>1 is false for every row, so the result has zero rows but keeps
            ' every column of 速報, e.g. a caller can test whether 先安打 already exists before calling
            ' Modify_Sokuho_Senko_Anda_SU.
            .AppendLine(" WHERE 1<>1 ")
        End With

        ' There is no Try here, so if the query fails (for example because 速報 does not exist) the
        ' exception goes straight to the caller instead of becoming Nothing as in the later
        ' Check_Column_* methods.
        Return DoFill(SQL.ToString)

    End Function

    '*****************************************************
    '処理概要  :存在チェック用の処理
    '引数      :なし
    '戻り値    :なし
    '解説      :なし
    '*****************************************************
    Friend Function Check_Column_T_KIROKU_KONKAI() As DataTable
        ' Returns the empty column set of Ｔ記録今回, the table that
        ' Modify_T_Kiroku_Konkai_Add_Column1/2 and Modify_Table_Tkiroku_konkai change; a failing
        ' query propagates as an exception.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" SELECT ")
            .AppendLine(" * ")
            .AppendLine(" FROM Ｔ記録今回 ")
            .AppendLine(" WHERE 1<>1 ")
        End With

        Return DoFill(SQL.ToString)

    End Function

    '*****************************************************
    '処理概要  :存在チェック用の処理
    '引数      :なし
    '戻り値    :なし
    '解説      :なし
    '*****************************************************
    Friend Function Check_Column_T_KIROKU_SHIN() As DataTable
        ' Same zero-row probe for Ｔ記録新, whose columns Modify_T_Kiroku_Shin_Add_Column1/2 and
        ' Modify_Table_Tkiroku_shin add to or widen; no Try, so errors reach the caller.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" SELECT ")
            .AppendLine(" * ")
            .AppendLine(" FROM Ｔ記録新 ")
            .AppendLine(" WHERE 1<>1 ")
        End With

        Return DoFill(SQL.ToString)

    End Function

    '*****************************************************
    '処理概要  :存在チェック用の処理
    '引数      :なし
    '戻り値    :なし
    '解説      :なし
    '*****************************************************
    Friend Function Check_Column_Senshu() As DataTable
        ' Probe of 選手 that lets a caller look for FirstName and LastName before running
        ' Modify_Senshu_Add_Column1/2; exceptions are not caught.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" SELECT ")
            .AppendLine(" * ")
            .AppendLine(" FROM 選手 ")
            .AppendLine(" WHERE 1<>1 ")
        End With

        Return DoFill(SQL.ToString)

    End Function
    '*****************************************************
    '処理概要  :存在チェック用の処理
    '引数      :なし
    '戻り値    :なし
    '解説      :なし
    '*****************************************************
    Friend Function Check_Column_Senshu_SEISEKI() As DataTable
        ' Probe of 選手成績, whose 出場試合 column must exist before Update_SENSHU_SEISEKI_01 can set it;
        ' exceptions are not caught.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" SELECT ")
            .AppendLine(" * ")
            .AppendLine(" FROM 選手成績 ")
            .AppendLine(" WHERE 1<>1 ")
        End With

        Return DoFill(SQL.ToString)

    End Function

    '*****************************************************
    '処理概要  :存在チェック用の処理
    '引数      :なし
    '戻り値    :なし
    '解説      :なし
    '*****************************************************
    Friend Function Check_Column_Tn() As DataTable
        ' Probe of Ｔｎ回戦; its 英語表記 column, added by Modify_Tn_Add_Column1, is required by both
        ' INSERT_Table_Tn and Update_Table_Tn.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" SELECT ")
            .AppendLine(" * ")
            .AppendLine(" FROM Ｔｎ回戦 ")
            .AppendLine(" WHERE 1<>1 ")
        End With

        Return DoFill(SQL.ToString)

    End Function

    '*****************************************************
    '処理概要  :存在チェック用の処理
    '引数      :なし
    '戻り値    :なし
    '解説      :なし
    '*****************************************************
    Friend Function Check_Column_Team() As DataTable
        ' Probe of チーム, the table Modify_Team_Add_Column1 extends with チーム名英語表記; no Try, so a
        ' failing query throws.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" SELECT ")
            .AppendLine(" * ")
            .AppendLine(" FROM チーム ")
            .AppendLine(" WHERE 1<>1 ")
        End With

        Return DoFill(SQL.ToString)

    End Function
    '*****************************************************
    '処理概要  :存在チェック用の処理
    '引数      :なし
    '戻り値    :なし
    '解説      :なし
    '*****************************************************
    Friend Function Check_Column_kaijo() As DataTable
        ' Probe of 会場, the table both Modify_kaijo_Add_Column1 and Modify_Table_Kaijyomei change;
        ' no Try, so a failing query throws.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" SELECT ")
            .AppendLine(" * ")
            .AppendLine(" FROM 会場 ")
            .AppendLine(" WHERE 1<>1 ")
        End With

        Return DoFill(SQL.ToString)

    End Function

    '*****************************************************
    '処理概要  :存在チェック用の処理
    '引数      :なし
    '戻り値    :なし
    '解説      :なし
    '*****************************************************
    Friend Function Check_Column_sinpan() As DataTable
        ' Probe of 審判記録員, whose 審判記録員英語表記 column Modify_sinpan_Add_Column1 adds; a failing query
        ' throws to the caller.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" SELECT ")
            .AppendLine(" * ")
            .AppendLine(" FROM 審判記録員 ")
            .AppendLine(" WHERE 1<>1 ")
        End With

        Return DoFill(SQL.ToString)

    End Function

    '*****************************************************
    '処理概要  :存在チェック用の処理
    '引数      :なし
    '戻り値    :なし
    '解説      :なし
    '*****************************************************
    Friend Function Check_Column_Shiai_Sakujyo_Jyoho() As DataTable
        ' Zero-row probe of 試合削除情報; unlike the probes above it may be run against a table that has
        ' not been created yet.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" SELECT ")
            .AppendLine(" * ")
            .AppendLine(" FROM 試合削除情報 ")
            .AppendLine(" WHERE 1<>1 ")
        End With
        ' Any exception, such as the one raised when 試合削除情報 is absent, returns Nothing. Nothing
        ' therefore means the query failed and Create_Table_Shiai_Sakujyo_Jyoho may be needed,
        ' while a DataTable (even with zero rows) means the query ran.
        Try
            Return DoFill(SQL.ToString)
        Catch er As Exception
            Return Nothing
        End Try


    End Function


    '*****************************************************
    '処理概要  :存在チェック用の処理
    '引数      :なし
    '戻り値    :なし
    '解説      :なし
    '*****************************************************
    Friend Function Check_Column_Sensyu_Seiseki_Rireki() As DataTable
        ' Zero-row probe of 通算成績履歴, paired with Create_Table_Sensyu_Seiseki_Rireki and the two
        ' Modify_Table_Sensyu_Seiseki_Rireki methods.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" SELECT ")
            .AppendLine(" * ")
            .AppendLine(" FROM 通算成績履歴 ")
            .AppendLine(" WHERE 1<>1 ")
        End With
        ' Returns Nothing on any failure, so a caller tells a missing or unreadable 通算成績履歴 apart
        ' from an existing one by the Nothing check rather than by catching an exception.
        Try
            Return DoFill(SQL.ToString)
        Catch er As Exception
            Return Nothing
        End Try


    End Function

    '*****************************************************
    '処理概要  :存在チェック用の処理
    '引数      :なし
    '戻り値    :なし
    '解説      :なし
    '*****************************************************

    Friend Function Check_Column_real(ByVal iTableName As String) As DataTable
        ' General form of the probes above: the same zero-row query against any table named by the
        ' caller, usable for tables such as リアルタイム打者 that have no probe of their own.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" SELECT ")
            .AppendLine(" * ")
            ' The name is placed into the SQL exactly as given, with no quoting or brackets, so
            ' iTableName "リアルタイム打者" yields "FROM リアルタイム打者"; a name the SQL parser cannot read as
            ' written makes the query fail.
            .AppendLine(" FROM " & iTableName & "")
            .AppendLine(" WHERE 1<>1 ")
        End With
        Try
            ' Any failure, whether a missing table or an unreadable name, returns Nothing rather
            ' than throwing, so callers must check for Nothing before touching Columns.
            Return DoFill(SQL.ToString)
        Catch er As Exception
            Return Nothing
        End Try
    End Function

    '*****************************************************
    '処理概要  :存在チェック用の処理
    '引数      :なし
    '戻り値    :なし
    '解説      :なし
    '*****************************************************
    Friend Function Check_Column_Taikaimei() As DataTable
        ' Zero-row probe of 大会名, the table the fourteen numbered Modify_Table_Taikaimei methods
        ' and the Update_Taikaimei_kiteiKijyun methods work on.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" SELECT ")
            .AppendLine(" * ")
            .AppendLine(" FROM 大会名 ")
            .AppendLine(" WHERE 1<>1 ")
        End With
        Try
            ' Returns Nothing on any exception, so a caller checks for Nothing before reading the
            ' columns that decide which 大会名 changes are still to be made.
            Return DoFill(SQL.ToString)
        Catch er As Exception
            Return Nothing
        End Try
    End Function
    '***********************************************************
    '処理概要  : 更新処理 Table:[速報] Column[先安打] 
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_Sokuho_Senko_Anda_SU() As Integer
        ' Adds 先安打 to 速報 as a SMALLINT; DEFAULT 0 gives a value to rows inserted later without
        ' one.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 速報 ")
            .AppendLine(" ADD COLUMN 先安打 SMALLINT DEFAULT 0 ")
        End With
        Try
            ' OptimisticLockType.None is passed because a schema statement has no row version to
            ' compare. Any exception becomes 0, e.g. a second call fails because 先安打 already
            ' exists, so the return value alone cannot separate a failure from a DoExecute result
            ' of 0.
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  : 更新処理 Table:[速報] Column[先失策]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_Sokuho_Senko_Shissaku_SU() As Integer
        ' Adds 先失策 to 速報 in the same SMALLINT DEFAULT 0 form as 先安打; failure, including a column
        ' that already exists, is swallowed and returns 0.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 速報 ")
            .AppendLine(" ADD COLUMN 先失策 SMALLINT DEFAULT 0 ")
        End With
        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  : 更新処理 Table:[速報] Column[後安打] 
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_Sokuho_Koukou_Anda_SU() As Integer
        ' Adds 後安打 to 速報, the 後 counterpart of the 先安打 column added by
        ' Modify_Sokuho_Senko_Anda_SU, with the same type and default.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 速報 ")
            .AppendLine(" ADD COLUMN 後安打 SMALLINT DEFAULT 0 ")
        End With
        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  : 更新処理 Table:[速報] Column[後失策]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_Sokuho_Koukou_Shissaku_SU() As Integer
        ' Adds 後失策 to 速報, the 後 counterpart of 先失策; the catch below returns 0 on any error.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 速報 ")
            .AppendLine(" ADD COLUMN 後失策 SMALLINT DEFAULT 0 ")
        End With
        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  : 更新処理 Table:[速報] Column[先勝数]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_Sokuho_Senko_Kachi_SU() As Integer
        ' Adds 先勝数 to 速報 as SMALLINT DEFAULT 0; this and the next five methods add the 勝数, 敗数 and
        ' 分数 columns for both 先 and 後.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 速報 ")
            .AppendLine(" ADD COLUMN 先勝数 SMALLINT DEFAULT 0 ")
        End With
        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  : 更新処理 Table:[速報] Column[先敗数]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_Sokuho_Senko_Make_SU() As Integer
        ' Adds 先敗数 to 速報 with the same SMALLINT DEFAULT 0 definition as 先勝数.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 速報 ")
            .AppendLine(" ADD COLUMN 先敗数 SMALLINT DEFAULT 0 ")
        End With
        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  : 更新処理 Table:[速報] Column[先分数]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_Sokuho_Senko_Wake_SU() As Integer
        ' Adds 先分数 to 速報, completing the three 先 count columns started by 先勝数 and 先敗数.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 速報 ")
            .AppendLine(" ADD COLUMN 先分数 SMALLINT DEFAULT 0 ")
        End With
        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  : 更新処理 Table:[速報] Column[後勝数]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_Sokuho_Koukou_Kachi_SU() As Integer
        ' Adds 後勝数 to 速報, mirroring 先勝数 in type and default.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 速報 ")
            .AppendLine(" ADD COLUMN 後勝数 SMALLINT DEFAULT 0 ")
        End With
        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  : 更新処理 Table:[速報] Column[後敗数]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_Sokuho_Koukou_Make_SU() As Integer
        ' Adds 後敗数 to 速報, mirroring 先敗数.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 速報 ")
            .AppendLine(" ADD COLUMN 後敗数 SMALLINT DEFAULT 0 ")
        End With
        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  : 更新処理 Table:[速報] Column[後分数]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_Sokuho_Koukou_Wake_SU() As Integer
        ' Adds 後分数 to 速報, mirroring 先分数; after this method and the five before it, each of 勝数, 敗数
        ' and 分数 exists for both sides.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 速報 ")
            .AppendLine(" ADD COLUMN 後分数 SMALLINT DEFAULT 0 ")
        End With
        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  : 更新処理 Table:[速報] Column[特記事項]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_Sokuho_Koukou_Tokki() As Integer
        ' Adds 特記事項 as TEXT with an explicit NULL and no default, unlike the SMALLINT DEFAULT 0
        ' columns above, so the column accepts rows that leave it empty.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 速報 ")
            .AppendLine(" ADD COLUMN 特記事項 TEXT  NULL ")
        End With
        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  : 更新処理 Table:[Ｔ記録今回] Column[記録１]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_T_Kiroku_Konkai_Add_Column1() As Integer
        ' Adds 記録１ to Ｔ記録今回 as TEXT(10), with no default and no NULL clause.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE Ｔ記録今回 ")
            .AppendLine(" ADD COLUMN 記録１ TEXT(10) ")
        End With
        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  : 更新処理 Table:[Ｔ記録今回] Column[記録２]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_T_Kiroku_Konkai_Add_Column2() As Integer
        ' Adds 記録２ to Ｔ記録今回 with the same TEXT(10) definition as 記録１.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE Ｔ記録今回 ")
            .AppendLine(" ADD COLUMN 記録２ TEXT(10) ")
        End With
        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  : 更新処理 Table:[Ｔ記録新] Column[記録１]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_T_Kiroku_Shin_Add_Column1() As Integer
        ' Adds 記録１ to Ｔ記録新, matching the column of the same name that
        ' Modify_T_Kiroku_Konkai_Add_Column1 adds to Ｔ記録今回.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE Ｔ記録新 ")
            .AppendLine(" ADD COLUMN 記録１ TEXT(10) ")
        End With
        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  : 更新処理 Table:[Ｔ記録新] Column[記録２]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_T_Kiroku_Shin_Add_Column2() As Integer
        ' Adds 記録２ to Ｔ記録新, matching Ｔ記録今回's 記録２ so both tables end up with the same pair of
        ' TEXT(10) columns.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE Ｔ記録新 ")
            .AppendLine(" ADD COLUMN 記録２ TEXT(10) ")
        End With
        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  : 更新処理 Table:[選手] Column[FirstName]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_Senshu_Add_Column1() As Integer
        ' Adds FirstName to 選手 as TEXT(40); errors, including a column that already exists, return
        ' 0.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 選手 ")
            .AppendLine(" ADD COLUMN FirstName TEXT(40) ")
        End With
        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  : 更新処理 Table:[選手] Column[LastName]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_Senshu_Add_Column2() As Integer
        ' Adds LastName to 選手 with the same TEXT(40) width as FirstName.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 選手 ")
            .AppendLine(" ADD COLUMN LastName TEXT(40) ")
        End With
        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  : 更新処理 Table:[選手成績] Column[出場試合]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_Senshu_SEISEKI_Add_Column1() As Integer
        ' Adds 出場試合 to 選手成績 as SMALLINT DEFAULT 0; Update_SENSHU_SEISEKI_01 writes this column and
        ' fails if it has not been added first.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 選手成績 ")
            .AppendLine(" ADD COLUMN 出場試合 SMALLINT DEFAULT 0 ")
        End With
        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function

    '***********************************************************
    '処理概要  : 更新処理 Table:[Ｔｎ回戦] Column[英語表記]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_Tn_Add_Column1() As Integer
        ' Adds 英語表記 to Ｔｎ回戦 as TEXT(40). INSERT_Table_Tn and Update_Table_Tn both name this
        ' column, so it must exist before either runs; 'Play-Off' at 8 characters fits easily.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE Ｔｎ回戦 ")
            .AppendLine(" ADD COLUMN 英語表記 TEXT(40) ")
        End With
        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function

    '***********************************************************
    '処理概要  : 更新処理 Table:[チーム] Column[チーム名英語表記]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_Team_Add_Column1() As Integer
        ' Adds チーム名英語表記 to チーム as TEXT(30), the same width as the チーム名 columns in 通算成績履歴.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE チーム ")
            .AppendLine(" ADD COLUMN チーム名英語表記 TEXT(30) ")
        End With
        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function

    '***********************************************************
    '処理概要  : 更新処理 Table:[会場] Column[会場名英語表記]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_kaijo_Add_Column1() As Integer
        ' Adds 会場名英語表記 to 会場 as TEXT(60), the width Modify_Table_Kaijyomei gives 会場名.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 会場 ")
            .AppendLine(" ADD COLUMN 会場名英語表記 TEXT(60) ")
        End With
        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function

    '***********************************************************
    '処理概要  : 更新処理 Table:[審判記録員] Column[審判記録員英語表記]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_sinpan_Add_Column1() As Integer
        ' Adds 審判記録員英語表記 to 審判記録員 as TEXT(20).
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 審判記録員 ")
            .AppendLine(" ADD COLUMN 審判記録員英語表記 TEXT(20) ")
        End With
        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function

    '***********************************************************
    '処理概要  : 試合削除情報テーブル作成
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Create_Table_Shiai_Sakujyo_Jyoho() As Integer
        ' Creates 試合削除情報 with only two columns and no key, so the engine does not reject repeated
        ' (大会名, 試合番号) pairs.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" CREATE TABLE 試合削除情報 ")
            .AppendLine(" ( ")
            ' 大会名 is TEXT(100), the same width as 前大会名 and 後大会名 in 通算成績履歴; 試合番号 defaults to 0 when
            ' an insert leaves it out.
            .AppendLine(" 大会名 TEXT(100)")
            .AppendLine(",試合番号 SMALLINT DEFAULT 0 ")
            .AppendLine(" ) ")
        End With

        Try
            ' If the table already exists, CREATE TABLE fails and the catch returns 0.
            ' Check_Column_Shiai_Sakujyo_Jyoho returning Nothing is the sign to call this method.
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function

    '***********************************************************
    '処理概要  :通算成績履歴テーブル作成
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Create_Table_Sensyu_Seiseki_Rireki() As Integer
        ' Creates 通算成績履歴 with 71 columns: SEQ, 処理名, 処理区分 and 処理済フラグ, then 33 columns prefixed 前
        ' and 33 prefixed 後, then 取込み済フラグ.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" CREATE TABLE 通算成績履歴 ")
            .AppendLine(" ( ")
            ' The tabs inside these literals are only whitespace between column name and type, so
            ' realigning them does not change the statement.
            .AppendLine(" SEQ		    Counter(1), ")
            .AppendLine(" 処理名		text(50), ")
            .AppendLine(" 処理区分		smallint, ")
            .AppendLine(" 処理済フラグ	smallint DEFAULT 0, ")
            ' From here to 前失策 each 前 column has a 後 twin below with the same type and size, e.g.
            ' 前背番号 text(3) and 後背番号 text(3); a column added to one side should be added to the
            ' other in the same place.
            .AppendLine(" 前大会名		text(100), ")
            .AppendLine(" 前試合番号	smallint, ")
            .AppendLine(" 前試合日		datetime, ")
            .AppendLine(" 前チーム番号	    smallint, ")
            .AppendLine(" 前チーム名	    text(30), ")
            .AppendLine(" 前区分		    smallint, ")
            .AppendLine(" 前背番号		    text(3), ")
            ' The two 選手名 columns are the only ones declared NULL explicitly, the same definition
            ' Modify_Table_Sensyu_Seiseki_Rireki_01/02 apply with ALTER COLUMN.
            .AppendLine(" 前選手名		    text(20) NULL, ")
            .AppendLine(" 前通算成績番号	text(9), ")
            .AppendLine(" 前左		text(2), ")
            .AppendLine(" 前位置１		text(2), ")
            .AppendLine(" 前位置２		text(2), ")
            .AppendLine(" 前位置３		text(6), ")
            .AppendLine(" 前位置END		text(6), ")
            .AppendLine(" 前打席数		smallint, ")
            .AppendLine(" 前打数		smallint, ")
            .AppendLine(" 前安打		smallint, ")
            .AppendLine(" 前得点		smallint, ")
            .AppendLine(" 前打点		smallint, ")
            .AppendLine(" 前犠牲打バント	smallint, ")
            .AppendLine(" 前犠牲打フライ	smallint, ")
            .AppendLine(" 前四球		smallint, ")
            .AppendLine(" 前死球		smallint, ")
            .AppendLine(" 前三振		smallint, ")
            .AppendLine(" 前盗塁		smallint, ")
            .AppendLine(" 前残塁		smallint, ")
            .AppendLine(" 前打撃妨		smallint, ")
            .AppendLine(" 前本塁打		smallint, ")
            .AppendLine(" 前三塁打		smallint, ")
            .AppendLine(" 前二塁打		smallint, ")
            .AppendLine(" 前補殺		smallint, ")
            .AppendLine(" 前刺殺		smallint, ")
            .AppendLine(" 前失策		smallint, ")
            .AppendLine(" 後大会名		text(100), ")
            .AppendLine(" 後試合番号	smallint, ")
            .AppendLine(" 後試合日		datetime, ")
            .AppendLine(" 後チーム番号	smallint, ")
            .AppendLine(" 後チーム名	text(30), ")
            .AppendLine(" 後区分		smallint, ")
            .AppendLine(" 後背番号		text(3), ")
            .AppendLine(" 後選手名		text(20) NULL, ")
            .AppendLine(" 後通算成績番号	text(9), ")
            .AppendLine(" 後左		text(2), ")
            .AppendLine(" 後位置１		text(2), ")
            .AppendLine(" 後位置２		text(2), ")
            .AppendLine(" 後位置３		text(6), ")
            .AppendLine(" 後位置END		text(6), ")
            .AppendLine(" 後打席数		smallint, ")
            .AppendLine(" 後打数		smallint, ")
            .AppendLine(" 後安打		smallint, ")
            .AppendLine(" 後得点		smallint, ")
            .AppendLine(" 後打点		smallint, ")
            .AppendLine(" 後犠牲打バント	smallint, ")
            .AppendLine(" 後犠牲打フライ	smallint, ")
            .AppendLine(" 後四球		smallint, ")
            .AppendLine(" 後死球		smallint, ")
            .AppendLine(" 後三振		smallint, ")
            .AppendLine(" 後盗塁		smallint, ")
            .AppendLine(" 後残塁		smallint, ")
            .AppendLine(" 後打撃妨		smallint, ")
            .AppendLine(" 後本塁打		smallint, ")
            .AppendLine(" 後三塁打		smallint, ")
            .AppendLine(" 後二塁打		smallint, ")
            .AppendLine(" 後補殺		smallint, ")
            .AppendLine(" 後刺殺		smallint, ")
            ' The trailing comma is needed because 取込み済フラグ follows; removing the next line without
            ' this comma would leave the column list ending in a comma and make CREATE TABLE fail.
            .AppendLine(" 後失策		smallint,")
            .AppendLine(" 取込み済フラグ smallint DEFAULT 0 ")
            .AppendLine(" ) ")
        End With

        Try
            ' Failure, for instance because 通算成績履歴 already exists, returns 0;
            ' Check_Column_Sensyu_Seiseki_Rireki returning Nothing is the cue to call this method.
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function

    '***********************************************************
    '処理概要  :成績種別のテーブル作成
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Create_Table_realShubetsu() As Integer
        ' Creates リアルタイム成績種別; ID is a COUNTER PRIMARY KEY, which is why INSERT_Table_RealShubetsu
        ' lists only 位置, 成績種別 and 内容 and leaves ID to the engine.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" CREATE TABLE リアルタイム成績種別         ")
            .AppendLine(" (                                         ")
            ' The padding spaces in these literals are ignored by the SQL parser and only keep the
            ' source lines aligned.
            .AppendLine(" ID COUNTER PRIMARY KEY,                   ")
            .AppendLine(" 位置 INT,                                 ")
            .AppendLine(" 成績種別 INT,                             ")
            .AppendLine(" 内容 VARCHAR                                  ")
            .AppendLine(" )                                        ")
        End With
        Try
            ' If the table already exists the statement fails and 0 is returned; Check_Column_real
            ' with "リアルタイム成績種別" can tell the caller beforehand.
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  :結果のテーブル作成処理
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Create_Table_realKekka() As Integer
        ' Creates リアルタイム結果 with 14 columns and no primary key, so nothing at the database level
        ' stops the same row from being inserted twice.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" CREATE TABLE リアルタイム結果             ")
            .AppendLine(" (                                         ")
            .AppendLine(" 試合番号 SHORT,                             ")
            .AppendLine(" チーム番号 SHORT,                            ")
            .AppendLine(" ナンバー SHORT,                                  ")
            .AppendLine(" イニング VARCHAR,                            ")
            .AppendLine(" 表裏 SHORT,                                 ")
            .AppendLine(" 打順 VARCHAR,                                ")
            .AppendLine(" 背番号 SHORT,                               ")
            .AppendLine(" 打者名 VARCHAR,                              ")
            .AppendLine(" 成績種別 SHORT,                             ")
            .AppendLine(" 成績 VARCHAR,                                ")
            .AppendLine(" 打点 SHORT,                                 ")
            .AppendLine(" 投手名 VARCHAR,                              ")
            .AppendLine(" 投手背番号 SHORT,                           ")
            .AppendLine(" 成績ポジション SHORT                        ")
            .AppendLine(" )                                         ")
        End With
        Try
            ' Any error, including an existing リアルタイム結果, is turned into 0, so the caller learns
            ' nothing more from the return value than from the other Create_Table_* methods.
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  :打者のテーブル作成処理
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Create_Table_realDasha() As Integer
        ' Creates リアルタイム打者 with 12 columns: four VARCHAR 守備位置 slots numbered 1 to 4, 選手名 and 先発フラグ
        ' as VARCHAR, and the rest SHORT.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" CREATE TABLE リアルタイム打者             ")
            .AppendLine(" (                                         ")
            .AppendLine(" 試合番号 SHORT,                             ")
            .AppendLine(" チーム番号 SHORT,                           ")
            .AppendLine(" 先攻後攻フラグ SHORT,                       ")
            .AppendLine(" 背番号 SHORT,                               ")
            .AppendLine(" 守備位置1 VARCHAR,          ")
            .AppendLine(" 守備位置2 VARCHAR,          ")
            .AppendLine(" 守備位置3 VARCHAR,          ")
            .AppendLine(" 守備位置4 VARCHAR,          ")
            .AppendLine(" 選手名 VARCHAR,                              ")
            .AppendLine(" 先発フラグ VARCHAR,                          ")
            .AppendLine(" 打順 SHORT,                                 ")
            .AppendLine(" 通算打率 SHORT                              ")
            .AppendLine(" )                                         ")
        End With
        Try
            ' Failure returns 0; Check_Column_real("リアルタイム打者") returns Nothing while this table is
            ' missing.
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  :投手のテーブル作成処理
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Create_Table_realToshu() As Integer
        ' Creates リアルタイム投手 with 11 columns; all except 選手名 are SHORT, and no key is declared.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" CREATE TABLE リアルタイム投手             ")
            .AppendLine(" (                                         ")
            .AppendLine(" 試合番号 SHORT,                             ")
            .AppendLine(" 登板順 SHORT,                               ")
            .AppendLine(" チーム番号 SHORT,                           ")
            .AppendLine(" 背番号 SHORT,                               ")
            .AppendLine(" 選手名 VARCHAR,                              ")
            .AppendLine(" 投球回数 SHORT,                             ")
            .AppendLine(" 投球n SHORT,                                ")
            .AppendLine(" 失点 SHORT,                                 ")
            .AppendLine(" 自責点 SHORT,                               ")
            .AppendLine(" 不正投球 SHORT,                           ")
            .AppendLine(" 暴投 SHORT                        ")
            .AppendLine(" )                                         ")
        End With
        Try
            ' As with the other Create_Table_* methods, an existing table or any other error
            ' yields 0.
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function

    '***********************************************************
    '処理概要  :選手成績テーブル構造変更処理
    '引数      : なし
    '戻り値    : なし
    'memo      : NULLを許可する。
    '************************************************************
    Friend Function Modify_Table_Sensyu_Seiseki() As Integer
        ' Alters 選手名 in 通算成績 to TEXT(20) NULL; ALTER COLUMN restates the type and width as well as
        ' nullability, so the column keeps TEXT(20) while accepting Null.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 通算成績 ")
            .AppendLine(" ALTER COLUMN 選手名 TEXT(20) NULL ")
        End With

        Try
            ' Errors are swallowed and return 0, as for the other ALTER statements.
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function

    '***********************************************************
    '処理概要  :選手成績履歴テーブル構造変更処理
    '引数      : なし
    '戻り値    : なし
    '************************************************************
    Friend Function Modify_Table_Sensyu_Seiseki_Rireki_01() As Integer
        ' Sets 前選手名 in 通算成績履歴 to TEXT(20) NULL, the same definition
        ' Create_Table_Sensyu_Seiseki_Rireki gives it, so running this against a table made by
        ' that method leaves the column as it was.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 通算成績履歴 ")
            .AppendLine(" ALTER COLUMN 前選手名 TEXT(20) NULL ")
        End With

        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function

    '***********************************************************
    '処理概要  :選手成績履歴テーブル構造変更処理
    '引数      : なし
    '戻り値    : なし
    '************************************************************
    Friend Function Modify_Table_Sensyu_Seiseki_Rireki_02() As Integer
        ' Same change for 後選手名, keeping the 前 and 後 name columns identical in type, width and
        ' nullability.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 通算成績履歴 ")
            .AppendLine(" ALTER COLUMN 後選手名 TEXT(20) NULL ")
        End With

        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function

    '***********************************************************
    '処理概要  :大会名テーブル構造変更処理 1
    '引数      : なし
    '戻り値    : なし
    '************************************************************
    Friend Function Modify_Table_Taikaimei_01() As Integer
        ' Adds 規定打席基準値子数 to 大会名 as SMALLINT default 0. Update_Taikaimei_kiteiKijyun_01 writes it
        ' and has no Try, so running that update before this method throws to the caller.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 大会名 ")
            .AppendLine(" ADD COLUMN 規定打席基準値子数 SMALLINT default 0")
        End With

        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function

    '***********************************************************
    '処理概要  :大会名テーブル構造変更処理 2
    '引数      : なし
    '戻り値    : なし
    '************************************************************
    Friend Function Modify_Table_Taikaimei_02() As Integer
        ' Adds 規定打席基準値母数 as SMALLINT default 0; Update_Taikaimei_kiteiKijyun_02 depends on it.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 大会名 ")
            .AppendLine(" ADD COLUMN 規定打席基準値母数 SMALLINT default 0")
        End With

        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function

    '***********************************************************
    '処理概要  :大会名テーブル構造変更処理 3
    '引数      : なし
    '戻り値    : なし
    '************************************************************
    Friend Function Modify_Table_Taikaimei_03() As Integer
        ' Adds 規定投球回数基準値子数 as SMALLINT default 0; Update_Taikaimei_kiteiKijyun_03 writes 7 into
        ' it.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 大会名 ")
            .AppendLine(" ADD COLUMN 規定投球回数基準値子数 SMALLINT default 0")
        End With

        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function

    '***********************************************************
    '処理概要  :大会名テーブル構造変更処理 4
    '引数      : なし
    '戻り値    : なし
    '************************************************************
    Friend Function Modify_Table_Taikaimei_04() As Integer
        ' Adds 規定投球回数基準値母数 as SMALLINT. Modify_Table_Taikaimei later changes it to DOUBLE, and
        ' that change must come before Update_Taikaimei_kiteiKijyun_04 for the fractional 2.5 to
        ' be held as a fraction.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 大会名 ")
            .AppendLine(" ADD COLUMN 規定投球回数基準値母数 SMALLINT default 0")
        End With

        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  :大会名テーブル構造変更処理 05
    '引数      : なし
    '戻り値    : なし
    '************************************************************
    Friend Function Modify_Table_Taikaimei_05() As Integer
        ' Adds 規定打席基準値 as DOUBLE default 0.0, the only column in this group that takes a fraction
        ' from the start; Update_Taikaimei_kiteiKijyun_05 sets it to 2.4.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 大会名 ")
            .AppendLine(" ADD COLUMN 規定打席基準値 DOUBLE default 0.0")
        End With

        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  :大会名テーブル構造変更処理 06
    '引数      : なし
    '戻り値    : なし
    '************************************************************
    Friend Function Modify_Table_Taikaimei_06() As Integer
        ' Adds 会場所在地 as TEXT(60) NULL, the same width as 会場 and 会場名 after their ALTER COLUMN
        ' methods.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 大会名 ")
            .AppendLine(" ADD COLUMN 会場所在地 TEXT(60) NULL ")
        End With

        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  :大会名テーブル構造変更処理 07
    '引数      : なし
    '戻り値    : なし
    '************************************************************
    Friend Function Modify_Table_Taikaimei_07() As Integer
        ' Adds 連絡先区分１ as TEXT(20) NULL; it pairs with 連絡先１ added by the next method.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 大会名 ")
            .AppendLine(" ADD COLUMN 連絡先区分１ TEXT(20) NULL ")
        End With

        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  :大会名テーブル構造変更処理 08
    '引数      : なし
    '戻り値    : なし
    '************************************************************
    Friend Function Modify_Table_Taikaimei_08() As Integer
        ' Adds 連絡先１ as TEXT(40) NULL, twice the width of its 区分 column.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 大会名 ")
            .AppendLine(" ADD COLUMN 連絡先１ TEXT(40) NULL ")
        End With

        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  :大会名テーブル構造変更処理 09
    '引数      : なし
    '戻り値    : なし
    '************************************************************
    Friend Function Modify_Table_Taikaimei_09() As Integer
        ' Adds 連絡先区分２ as TEXT(20) NULL, matching 連絡先区分１.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 大会名 ")
            .AppendLine(" ADD COLUMN 連絡先区分２ TEXT(20) NULL ")
        End With

        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  :大会名テーブル構造変更処理 10
    '引数      : なし
    '戻り値    : なし
    '************************************************************
    Friend Function Modify_Table_Taikaimei_10() As Integer
        ' Adds 連絡先２ as TEXT(40) NULL, matching 連絡先１.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 大会名 ")
            .AppendLine(" ADD COLUMN 連絡先２ TEXT(40) NULL ")
        End With

        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  :大会名テーブル構造変更処理 11
    '引数      : なし
    '戻り値    : なし
    '************************************************************
    Friend Function Modify_Table_Taikaimei_11() As Integer
        ' Adds 大会年度 as TEXT(4) NULL; a four-character value such as "2024" fills it exactly, and a
        ' longer one does not fit.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 大会名 ")
            .AppendLine(" ADD COLUMN 大会年度 TEXT(4) NULL ")
        End With

        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function
    '***********************************************************
    '処理概要  :大会名テーブル構造変更処理 12
    '引数      : なし
    '戻り値    : なし
    '************************************************************
    Friend Function Modify_Table_Taikaimei_12() As Integer
        ' Adds 副記録長4 as TEXT(20) NULL.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 大会名 ")
            .AppendLine(" ADD COLUMN 副記録長4 TEXT(20) NULL ")
        End With

        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function

    '***********************************************************
    '処理概要  :大会名テーブル構造変更処理 13
    '引数      : なし
    '戻り値    : なし
    '************************************************************
    Friend Function Modify_Table_Taikaimei_13() As Integer
        ' Adds 大会名英語表記 as TEXT(100) NULL, the same width 大会名 has in 試合削除情報 and 通算成績履歴.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 大会名 ")
            .AppendLine(" ADD COLUMN 大会名英語表記 TEXT(100) NULL ")
        End With

        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function

    '***********************************************************
    '処理概要  :大会名テーブル構造変更処理 14
    '引数      : なし
    '戻り値    : なし
    '************************************************************
    Friend Function Modify_Table_Taikaimei_14() As Integer
        ' Adds 会場所在地英語表記 as TEXT(60) NULL, matching 会場所在地.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 大会名 ")
            .AppendLine(" ADD COLUMN 会場所在地英語表記 TEXT(60) NULL ")
        End With

        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function

    '***********************************************************
    '処理概要  : 更新処理 Table:[選手成績] 出場試合
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Update_SENSHU_SEISEKI_01() As Integer
        ' Sets 出場試合 to 1 on every row of 選手成績, since there is no WHERE clause.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" UPDATE 選手成績 SET 出場試合 = 1")
        End With
        ' The DoUpdate result is returned as is, and there is no Try, so if 出場試合 is missing the
        ' error reaches the caller instead of becoming 0.
        Return DoUpdate(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)

    End Function

    '***********************************************************
    '処理概要  :基準値設定 1
    '引数      : なし
    '戻り値    : なし
    '************************************************************
    Friend Function Update_Taikaimei_kiteiKijyun_01() As Integer
        ' Writes 24 into 規定打席基準値子数 on every 大会名 row, overwriting values already stored there.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" UPDATE 大会名 SET 規定打席基準値子数 = 24")
        End With
        ' No Try: if Modify_Table_Taikaimei_01 has not added the column, the exception reaches the
        ' caller.
        Return DoUpdate(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
    End Function

    '***********************************************************
    '処理概要  :基準値設定 2
    '引数      : なし
    '戻り値    : なし
    '************************************************************
    Friend Function Update_Taikaimei_kiteiKijyun_02() As Integer
        ' Writes 10 into 規定打席基準値母数 on every row; 24 divided by this 10 is 2.4, the value
        ' Update_Taikaimei_kiteiKijyun_05 stores in 規定打席基準値.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" UPDATE 大会名 SET 規定打席基準値母数 = 10")
        End With
        Return DoUpdate(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
    End Function

    '***********************************************************
    '処理概要  :基準値設定 3
    '引数      : なし
    '戻り値    : なし
    '************************************************************
    Friend Function Update_Taikaimei_kiteiKijyun_03() As Integer
        ' Writes 7 into 規定投球回数基準値子数 on every 大会名 row.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" UPDATE 大会名 SET 規定投球回数基準値子数 = 7")
        End With
        Return DoUpdate(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
    End Function

    '***********************************************************
    '処理概要  :基準値設定 4
    '引数      : なし
    '戻り値    : なし
    '************************************************************
    Friend Function Update_Taikaimei_kiteiKijyun_04() As Integer
        ' Writes 2.5 into 規定投球回数基準値母数 on every row; the column holds 2.5 as a fraction only once
        ' Modify_Table_Taikaimei has made it DOUBLE.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" UPDATE 大会名 SET 規定投球回数基準値母数 = 2.5")
        End With
        ' Returns DoUpdate's result with no Try, like the other Update_* methods.
        Return DoUpdate(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
    End Function

    '***********************************************************
    '処理概要  : 更新処理 Table:[大会名] Column[規定打席基準値]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Update_Taikaimei_kiteiKijyun_05() As Integer
        ' Writes 2.4 into the DOUBLE 規定打席基準値 on every row; the value equals 24 / 10 from the 子数
        ' and 母数 set by _01 and _02.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" UPDATE 大会名 SET 規定打席基準値 = 2.4")
        End With
        Return DoUpdate(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)

    End Function
    '***********************************************************
    '処理概要  : テーブル変更 Table:[大会名] Column[会場]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_Table_Taikaimei_Kaijyo() As Integer
        ' Changes 会場 in 大会名 to TEXT(60), the width 会場名, 球場名 and 会場所在地 use elsewhere in this class;
        ' ALTER COLUMN replaces the column's type definition.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 大会名 ")
            .AppendLine(" ALTER COLUMN 会場 TEXT(60)")
        End With

        Try
            ' Failure returns 0, so a call against a database without 大会名.会場 looks the same to the
            ' caller as a failed change.
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function

    '***********************************************************
    '処理概要  : テーブル変更 Table:[試合情報] Column[球場名]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_Table_ShiaiJyohou_Kaijyo() As Integer
        ' Changes 球場名 in 試合情報 to TEXT(60), in step with 会場 and 会場名.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 試合情報 ")
            .AppendLine(" ALTER COLUMN 球場名 TEXT(60)")
        End With

        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function

    '***********************************************************
    '処理概要  : テーブル変更 Table:[会場] Column[会場名]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_Table_Kaijyomei() As Integer
        ' Changes 会場名 in 会場 to TEXT(60), the width the English name column 会場名英語表記 was given by
        ' Modify_kaijo_Add_Column1.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 会場 ")
            .AppendLine(" ALTER COLUMN 会場名 TEXT(60)")
        End With

        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function

    '***********************************************************
    '処理概要  : テーブル変更 Table:[Ｔ打順表] Column[球場名]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_Table_TDajyunHyo() As Integer
        ' Changes 球場名 in Ｔ打順表 to TEXT(60), the same as 試合情報's 球場名.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE Ｔ打順表 ")
            .AppendLine(" ALTER COLUMN 球場名 TEXT(60)")
        End With

        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function

    '***********************************************************
    '処理概要  : テーブル変更 Table:[Ｔ記録今回]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_Table_Tkiroku_konkai() As Integer
        ' Changes チーム名２ in Ｔ記録今回 to TEXT(100).
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE Ｔ記録今回 ")
            .AppendLine(" ALTER COLUMN チーム名２ TEXT(100)")
        End With

        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function

    '***********************************************************
    '処理概要  : テーブル変更 Table:[Ｔ記録新] 
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_Table_Tkiroku_shin() As Integer
        ' Changes チーム名２ in Ｔ記録新 to TEXT(100), keeping it identical to the same column in Ｔ記録今回.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE Ｔ記録新 ")
            .AppendLine(" ALTER COLUMN チーム名２ TEXT(100)")
        End With

        Try
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function

    '***********************************************************
    '処理概要  : テーブル変更 Table:[大会名]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Modify_Table_Taikaimei() As Integer
        ' Retypes 規定投球回数基準値母数 from the SMALLINT that Modify_Table_Taikaimei_04 added to DOUBLE,
        ' which lets Update_Taikaimei_kiteiKijyun_04 store 2.5.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" ALTER TABLE 大会名 ")
            .AppendLine(" ALTER COLUMN 規定投球回数基準値母数 DOUBLE")
        End With

        Try
            ' Failure, including a missing column because Modify_Table_Taikaimei_04 has not run,
            ' returns 0.
            Return DoExecute(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)
        Catch er As Exception
            Return 0
        End Try

    End Function

    '***********************************************************
    '処理概要  :Ｔｎ回戦テーブルインサート処理
    '引数      : なし
    '戻り値    : なし
    '解説      : 代表
    '************************************************************
    Friend Function INSERT_Table_Tn() As Integer
        ' Inserts one fixed Ｔｎ回戦 row: ｎ回戦 '順位決定戦', 表示順 140, 区分 '0' and 英語表記 'Play-Off'. Nothing
        ' checks for an existing row, so each call sends another INSERT.
        Dim SQL As New System.Text.StringBuilder
        With SQL
            .AppendLine(" INSERT INTO Ｔｎ回戦 ")
            .AppendLine(" ( ")
            .AppendLine(" ｎ回戦 ")
            .AppendLine(",表示順 ")
            .AppendLine(",区分 ")
            .AppendLine(",英語表記 ")
            .AppendLine(" ) ")
            .AppendLine(" VALUES ")
            .AppendLine(" ( ")
            .AppendLine(" '順位決定戦' ")
            .AppendLine(",140 ")
            ' 区分 is written as the string literal '0', the same form Update_Table_Tn compares
            ' against in its WHERE clause.
            .AppendLine(",'0' ")
            ' Because this row already has a 英語表記, Update_Table_Tn's TRIM(英語表記) IS NULL test never
            ' matches it.
            .AppendLine(",'Play-Off' ")
            .AppendLine(" ) ")
        End With

        ' The DoInsert result is discarded and no Try surrounds the call, so an error throws while
        ' success always returns 0.
        DoInsert(SQL.ToString)

        Return 0

    End Function

    '***********************************************************
    '処理概要  : テーブル変更 Table:[Ｔｎ回戦] Column[英語表記]
    '引数      :英語表記
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function Update_Table_Tn(ByVal iHYOUKI As String, ByVal iNO As Integer) As Integer
        ' Fills 英語表記 for the Ｔｎ回戦 row with the given 表示順. For iHYOUKI "Semi-Final" and iNO 120 it
        ' builds: UPDATE Ｔｎ回戦 SET 英語表記 ='Semi-Final' WHERE 区分 = '0' AND TRIM(英語表記) IS NULL AND 表示順
        ' =120.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            ' Doubling each single quote keeps the value inside the SQL string literal, e.g.
            ' "Nat'l" becomes 'Nat''l'.
            .AppendLine(" UPDATE Ｔｎ回戦 SET 英語表記 ='" & Replace(iHYOUKI, "'", "''") & "'")
            ' Only rows with 区分 '0', a Null 英語表記 and the given 表示順 are changed, so a row that
            ' already has a value is not overwritten and a repeated call changes nothing.
            ' AppendLine's newline separates 'WHERE' from the quote before it despite the missing
            ' leading space.
            .AppendLine("WHERE  区分 = '0' AND TRIM(英語表記) IS NULL AND 表示順 =" & iNO & "")
        End With

        ' The number of rows DoUpdate reports is dropped; the method returns 0 whether one row,
        ' several or none matched, and an exception still reaches the caller.
        DoUpdate(SQL.ToString, NC.Fx.Data.FxDao.OptimisticLockType.None)

        Return 0

    End Function

    '***********************************************************
    '処理概要  : 登録処理 Table:[リアルタイム成績種別]
    '引数      : なし
    '戻り値    : なし
    '解説      : なし
    '************************************************************
    Friend Function INSERT_Table_RealShubetsu(ByVal iIti As Integer, ByVal iSeisekiShubetsu As Integer, ByVal iNaiyo As String) As Integer
        ' Adds one row to リアルタイム成績種別, leaving ID to the COUNTER column. For iIti 3,
        ' iSeisekiShubetsu 12 and iNaiyo "It's" the values sent are 3, 12 and 'It''s', one per
        ' line.
        Dim SQL As New System.Text.StringBuilder

        With SQL
            .AppendLine(" INSERT INTO リアルタイム成績種別 ")
            .AppendLine(" ( ")
            .AppendLine(" 位置 ")
            .AppendLine(",成績種別 ")
            .AppendLine(",内容 ")
            .AppendLine(" ) ")
            .AppendLine(" VALUES ")
            .AppendLine(" ( ")
            ' The two Integer arguments are placed in the SQL as bare numbers without quotes,
            ' matching the INT columns 位置 and 成績種別.
            .AppendLine("" & iIti & "")
            .AppendLine("," & iSeisekiShubetsu & "")
            ' Only 内容 is quoted, with each ' doubled so an apostrophe in iNaiyo cannot end the
            ' literal early.
            .AppendLine(",'" & Replace(iNaiyo, "'", "''") & "'")
            .AppendLine(" ) ")
        End With

        ' DoInsert's result is ignored and 0 is returned; any error from the insert is not caught
        ' here.
        DoInsert(SQL.ToString)

        Return 0

    End Function


End Class
