Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR012Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 登録試合数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR012.登録試合数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR012' にある列 '登録試合数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR012.登録試合数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 通算成績番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR012.通算成績番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR012' にある列 '通算成績番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR012.通算成績番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績順位() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR012.成績順位Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR012' にある列 '成績順位' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR012.成績順位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is大会名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.大会名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set大会名Null()
            Me(Me.tabledtSBR012.大会名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isチーム名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.チーム名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setチーム名Null()
            Me(Me.tabledtSBR012.チーム名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is投方Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.投方Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set投方Null()
            Me(Me.tabledtSBR012.投方Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is氏名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.氏名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set氏名Null()
            Me(Me.tabledtSBR012.氏名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is背番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.背番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set背番号Null()
            Me(Me.tabledtSBR012.背番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_回数_投球Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012._回数_投球Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_回数_投球Null()
            Me(Me.tabledtSBR012._回数_投球Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_ｎ_投球Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012._ｎ_投球Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_ｎ_投球Null()
            Me(Me.tabledtSBR012._ｎ_投球Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is打者Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.打者Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set打者Null()
            Me(Me.tabledtSBR012.打者Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is打数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.打数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set打数Null()
            Me(Me.tabledtSBR012.打数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is被安打Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.被安打Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set被安打Null()
            Me(Me.tabledtSBR012.被安打Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is失点Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.失点Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set失点Null()
            Me(Me.tabledtSBR012.失点Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is自責点Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.自責点Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set自責点Null()
            Me(Me.tabledtSBR012.自責点Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is被犠牲打バントNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.被犠牲打バントColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set被犠牲打バントNull()
            Me(Me.tabledtSBR012.被犠牲打バントColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is被犠牲打フライNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.被犠牲打フライColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set被犠牲打フライNull()
            Me(Me.tabledtSBR012.被犠牲打フライColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is与四球Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.与四球Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set与四球Null()
            Me(Me.tabledtSBR012.与四球Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is与死球Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.与死球Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set与死球Null()
            Me(Me.tabledtSBR012.与死球Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is奪三振Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.奪三振Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set奪三振Null()
            Me(Me.tabledtSBR012.奪三振Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is被本塁打Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.被本塁打Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set被本塁打Null()
            Me(Me.tabledtSBR012.被本塁打Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is打撃妨害Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.打撃妨害Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set打撃妨害Null()
            Me(Me.tabledtSBR012.打撃妨害Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is暴投Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.暴投Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set暴投Null()
            Me(Me.tabledtSBR012.暴投Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is不正投球Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.不正投球Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set不正投球Null()
            Me(Me.tabledtSBR012.不正投球Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is投球数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.投球数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set投球数Null()
            Me(Me.tabledtSBR012.投球数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is防御率Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.防御率Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set防御率Null()
            Me(Me.tabledtSBR012.防御率Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is勝利数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.勝利数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set勝利数Null()
            Me(Me.tabledtSBR012.勝利数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is敗戦数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.敗戦数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set敗戦数Null()
            Me(Me.tabledtSBR012.敗戦数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is勝利率Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.勝利率Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set勝利率Null()
            Me(Me.tabledtSBR012.勝利率Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is試合数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.試合数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set試合数Null()
            Me(Me.tabledtSBR012.試合数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is登録試合数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.登録試合数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set登録試合数Null()
            Me(Me.tabledtSBR012.登録試合数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is通算成績番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.通算成績番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set通算成績番号Null()
            Me(Me.tabledtSBR012.通算成績番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績順位Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR012.成績順位Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績順位Null()
            Me(Me.tabledtSBR012.成績順位Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtSBR015_05Row
        Inherits Global.System.Data.DataRow
        
        Private tabledtSBR015_05 As dtSBR015_05DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSBR015_05 = CType(Me.Table,dtSBR015_05DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 大会名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_05.大会名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '大会名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_05.大会名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property チーム名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_05.チーム名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 'チーム名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_05.チーム名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 投方() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_05.投方Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '投方' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_05.投方Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 氏名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_05.氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_05.氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 背番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_05.背番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '背番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_05.背番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _回数_投球() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_05._回数_投球Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '回数　投球' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_05._回数_投球Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _ｎ_投球() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_05._ｎ_投球Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 'ｎ　投球' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_05._ｎ_投球Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打者() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_05.打者Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '打者' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_05.打者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打数() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_05.打数Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '打数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_05.打数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 被安打() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_05.被安打Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '被安打' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_05.被安打Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 失点() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_05.失点Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '失点' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_05.失点Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 自責点() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_05.自責点Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '自責点' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_05.自責点Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 被犠牲打バント() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_05.被犠牲打バントColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '被犠牲打バント' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_05.被犠牲打バントColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 被犠牲打フライ() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_05.被犠牲打フライColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '被犠牲打フライ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_05.被犠牲打フライColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 与四球() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_05.与四球Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '与四球' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_05.与四球Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 与死球() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_05.与死球Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '与死球' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_05.与死球Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 奪三振() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_05.奪三振Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '奪三振' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_05.奪三振Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 被本塁打() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_05.被本塁打Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '被本塁打' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_05.被本塁打Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打撃妨害() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_05.打撃妨害Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '打撃妨害' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_05.打撃妨害Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 暴投() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_05.暴投Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '暴投' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_05.暴投Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 不正投球() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_05.不正投球Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '不正投球' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_05.不正投球Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 投球数() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_05.投球数Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '投球数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_05.投球数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 防御率() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_05.防御率Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_05' にある列 '防御率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_05.防御率Column) = value
            End Set
        End Property
        
    End Class
    
End Class
