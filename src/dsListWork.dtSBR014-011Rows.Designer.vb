Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR014Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set打撃妨害計Null()
            Me(Me.tabledtSBR014.打撃妨害計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is打撃率Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.打撃率Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set打撃率Null()
            Me(Me.tabledtSBR014.打撃率Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is二塁打計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.二塁打計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set二塁打計Null()
            Me(Me.tabledtSBR014.二塁打計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is三塁打計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.三塁打計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set三塁打計Null()
            Me(Me.tabledtSBR014.三塁打計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is本塁打計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.本塁打計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set本塁打計Null()
            Me(Me.tabledtSBR014.本塁打計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is捕殺計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.捕殺計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set捕殺計Null()
            Me(Me.tabledtSBR014.捕殺計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is刺殺計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.刺殺計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set刺殺計Null()
            Me(Me.tabledtSBR014.刺殺計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is失策計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.失策計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set失策計Null()
            Me(Me.tabledtSBR014.失策計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is出塁率Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.出塁率Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set出塁率Null()
            Me(Me.tabledtSBR014.出塁率Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is守備率Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.守備率Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set守備率Null()
            Me(Me.tabledtSBR014.守備率Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is試合数計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.試合数計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set試合数計Null()
            Me(Me.tabledtSBR014.試合数計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is氏名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.氏名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set氏名Null()
            Me(Me.tabledtSBR014.氏名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is出塁計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.出塁計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set出塁計Null()
            Me(Me.tabledtSBR014.出塁計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is位置Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.位置Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set位置Null()
            Me(Me.tabledtSBR014.位置Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is登録試合数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.登録試合数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set登録試合数Null()
            Me(Me.tabledtSBR014.登録試合数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is通算成績番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.通算成績番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set通算成績番号Null()
            Me(Me.tabledtSBR014.通算成績番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績順位Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.成績順位Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績順位Null()
            Me(Me.tabledtSBR014.成績順位Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtSBR011Row
        Inherits Global.System.Data.DataRow
        
        Private tabledtSBR011 As dtSBR011DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSBR011 = CType(Me.Table,dtSBR011DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 大会名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.大会名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '大会名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.大会名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property チーム名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.チーム名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 'チーム名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.チーム名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 投方() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.投方Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '投方' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.投方Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 氏名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 背番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.背番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '背番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.背番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _回数_投球() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011._回数_投球Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '回数　投球' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011._回数_投球Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _ｎ_投球() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011._ｎ_投球Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 'ｎ　投球' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011._ｎ_投球Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打者() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.打者Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '打者' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.打者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打数() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.打数Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '打数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.打数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 被安打() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.被安打Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '被安打' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.被安打Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 失点() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.失点Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '失点' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.失点Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 自責点() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.自責点Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '自責点' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.自責点Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 被犠牲打バント() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.被犠牲打バントColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '被犠牲打バント' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.被犠牲打バントColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 被犠牲打フライ() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.被犠牲打フライColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '被犠牲打フライ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.被犠牲打フライColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 与四球() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.与四球Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '与四球' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.与四球Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 与死球() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.与死球Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '与死球' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.与死球Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 奪三振() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.奪三振Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '奪三振' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.奪三振Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 被本塁打() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.被本塁打Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '被本塁打' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.被本塁打Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打撃妨害() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.打撃妨害Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '打撃妨害' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.打撃妨害Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 暴投() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.暴投Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '暴投' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.暴投Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 不正投球() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.不正投球Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '不正投球' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.不正投球Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 投球数() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.投球数Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '投球数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.投球数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 防御率() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.防御率Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '防御率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.防御率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 勝利数() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.勝利数Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '勝利数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.勝利数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 敗戦数() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.敗戦数Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '敗戦数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.敗戦数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 勝利率() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.勝利率Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '勝利率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.勝利率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 試合数() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.試合数Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '試合数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.試合数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 登録試合数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.登録試合数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '登録試合数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.登録試合数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property チーム番号() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.チーム番号Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 'チーム番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.チーム番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property タイトル() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.タイトルColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 'タイトル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.タイトルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 試合番号() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.試合番号Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '試合番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.試合番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DUMMY() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.DUMMYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 'DUMMY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.DUMMYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 見出1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR011.見出1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR011' にある列 '見出1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR011.見出1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is大会名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR011.大会名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set大会名Null()
            Me(Me.tabledtSBR011.大会名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isチーム名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR011.チーム名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setチーム名Null()
            Me(Me.tabledtSBR011.チーム名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is投方Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR011.投方Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set投方Null()
            Me(Me.tabledtSBR011.投方Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is氏名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR011.氏名Column)
        End Function
        
    End Class
    
End Class
