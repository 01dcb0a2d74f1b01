Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet

    Partial Public Class dtSBR015_05Row
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 勝利数() As Double
            Get
                Try
                    Return CType(Me(Me.tabledtSBR015_05.勝利数Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '勝利数' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tabledtSBR015_05.勝利数Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 敗戦数() As Double
            Get
                Try
                    Return CType(Me(Me.tabledtSBR015_05.敗戦数Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '敗戦数' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tabledtSBR015_05.敗戦数Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 勝利率() As Double
            Get
                Try
                    Return CType(Me(Me.tabledtSBR015_05.勝利率Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '勝利率' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tabledtSBR015_05.勝利率Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 試合数() As Double
            Get
                Try
                    Return CType(Me(Me.tabledtSBR015_05.試合数Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '試合数' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tabledtSBR015_05.試合数Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 試合番号() As Short
            Get
                Try
                    Return CType(Me(Me.tabledtSBR015_05.試合番号Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '試合番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tabledtSBR015_05.試合番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 試合日() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR015_05.試合日Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '試合日' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR015_05.試合日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property チーム番号() As Short
            Get
                Try
                    Return CType(Me(Me.tabledtSBR015_05.チーム番号Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 'チーム番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tabledtSBR015_05.チーム番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property タイトル() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR015_05.タイトルColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 'タイトル' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR015_05.タイトルColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績コード() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR015_05.成績コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '成績コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR015_05.成績コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is大会名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.大会名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set大会名Null()
            Me(Me.tabledtSBR015_05.大会名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isチーム名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.チーム名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setチーム名Null()
            Me(Me.tabledtSBR015_05.チーム名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is投方Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.投方Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set投方Null()
            Me(Me.tabledtSBR015_05.投方Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is氏名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.氏名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set氏名Null()
            Me(Me.tabledtSBR015_05.氏名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is背番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.背番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set背番号Null()
            Me(Me.tabledtSBR015_05.背番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_回数_投球Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05._回数_投球Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_回数_投球Null()
            Me(Me.tabledtSBR015_05._回数_投球Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_ｎ_投球Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05._ｎ_投球Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_ｎ_投球Null()
            Me(Me.tabledtSBR015_05._ｎ_投球Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is打者Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.打者Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set打者Null()
            Me(Me.tabledtSBR015_05.打者Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is打数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.打数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set打数Null()
            Me(Me.tabledtSBR015_05.打数Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is被安打Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.被安打Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set被安打Null()
            Me(Me.tabledtSBR015_05.被安打Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is失点Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.失点Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set失点Null()
            Me(Me.tabledtSBR015_05.失点Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is自責点Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.自責点Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set自責点Null()
            Me(Me.tabledtSBR015_05.自責点Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is被犠牲打バントNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.被犠牲打バントColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set被犠牲打バントNull()
            Me(Me.tabledtSBR015_05.被犠牲打バントColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is被犠牲打フライNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.被犠牲打フライColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set被犠牲打フライNull()
            Me(Me.tabledtSBR015_05.被犠牲打フライColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is与四球Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.与四球Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set与四球Null()
            Me(Me.tabledtSBR015_05.与四球Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is与死球Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.与死球Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set与死球Null()
            Me(Me.tabledtSBR015_05.与死球Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is奪三振Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.奪三振Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set奪三振Null()
            Me(Me.tabledtSBR015_05.奪三振Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is被本塁打Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.被本塁打Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set被本塁打Null()
            Me(Me.tabledtSBR015_05.被本塁打Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is打撃妨害Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.打撃妨害Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set打撃妨害Null()
            Me(Me.tabledtSBR015_05.打撃妨害Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is暴投Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.暴投Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set暴投Null()
            Me(Me.tabledtSBR015_05.暴投Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is不正投球Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.不正投球Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set不正投球Null()
            Me(Me.tabledtSBR015_05.不正投球Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is投球数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.投球数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set投球数Null()
            Me(Me.tabledtSBR015_05.投球数Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is防御率Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.防御率Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set防御率Null()
            Me(Me.tabledtSBR015_05.防御率Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is勝利数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.勝利数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set勝利数Null()
            Me(Me.tabledtSBR015_05.勝利数Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is敗戦数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.敗戦数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set敗戦数Null()
            Me(Me.tabledtSBR015_05.敗戦数Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is勝利率Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.勝利率Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set勝利率Null()
            Me(Me.tabledtSBR015_05.勝利率Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is試合数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.試合数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set試合数Null()
            Me(Me.tabledtSBR015_05.試合数Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is試合番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.試合番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set試合番号Null()
            Me(Me.tabledtSBR015_05.試合番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is試合日Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.試合日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set試合日Null()
            Me(Me.tabledtSBR015_05.試合日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isチーム番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.チーム番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setチーム番号Null()
            Me(Me.tabledtSBR015_05.チーム番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsタイトルNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.タイトルColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetタイトルNull()
            Me(Me.tabledtSBR015_05.タイトルColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績コードNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_05.成績コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績コードNull()
            Me(Me.tabledtSBR015_05.成績コードColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class dtSBR015_04Row
        Inherits Global.System.Data.DataRow

        Private tabledtSBR015_04 As dtSBR015_04DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSBR015_04 = CType(Me.Table, dtSBR015_04DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 大会名() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR015_04.大会名Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_04' にある列 '大会名' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR015_04.大会名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 区分() As Short
            Get
                Try
                    Return CType(Me(Me.tabledtSBR015_04.区分Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_04' にある列 '区分' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tabledtSBR015_04.区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property チーム番号() As Short
            Get
                Try
                    Return CType(Me(Me.tabledtSBR015_04.チーム番号Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_04' にある列 'チーム番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tabledtSBR015_04.チーム番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property チーム名() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR015_04.チーム名Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_04' にある列 'チーム名' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR015_04.チーム名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR015_04.成績Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_04' にある列 '成績' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR015_04.成績Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 背番号() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR015_04.背番号Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_04' にある列 '背番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR015_04.背番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 打方() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR015_04.打方Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_04' にある列 '打方' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR015_04.打方Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 打席数計() As Short
            Get
                Try
                    Return CType(Me(Me.tabledtSBR015_04.打席数計Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_04' にある列 '打席数計' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tabledtSBR015_04.打席数計Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 打数計() As Short
            Get
                Try
                    Return CType(Me(Me.tabledtSBR015_04.打数計Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_04' にある列 '打数計' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tabledtSBR015_04.打数計Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 安打計() As Short
            Get
                Try
                    Return CType(Me(Me.tabledtSBR015_04.安打計Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_04' にある列 '安打計' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tabledtSBR015_04.安打計Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 得点計() As Short
            Get
                Try
                    Return CType(Me(Me.tabledtSBR015_04.得点計Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_04' にある列 '得点計' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tabledtSBR015_04.得点計Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 打点計() As Short
            Get
                Try
                    Return CType(Me(Me.tabledtSBR015_04.打点計Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_04' にある列 '打点計' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tabledtSBR015_04.打点計Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 犠牲打バント計() As Short
            Get
                Try
                    Return CType(Me(Me.tabledtSBR015_04.犠牲打バント計Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_04' にある列 '犠牲打バント計' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tabledtSBR015_04.犠牲打バント計Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 犠牲打フライ計() As Short
            Get
                Try
                    Return CType(Me(Me.tabledtSBR015_04.犠牲打フライ計Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_04' にある列 '犠牲打フライ計' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tabledtSBR015_04.犠牲打フライ計Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 四球計() As Short
            Get
                Try
                    Return CType(Me(Me.tabledtSBR015_04.四球計Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_04' にある列 '四球計' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tabledtSBR015_04.四球計Column) = value
            End Set
        End Property

    End Class

End Class
