Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR014Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property チーム番号() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.チーム番号Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 'チーム番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.チーム番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property チーム名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.チーム名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 'チーム名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.チーム名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.成績Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '成績' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.成績Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 背番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.背番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '背番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.背番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打方() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.打方Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '打方' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.打方Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打席数計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.打席数計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '打席数計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.打席数計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打数計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.打数計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '打数計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.打数計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 安打計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.安打計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '安打計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.安打計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 得点計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.得点計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '得点計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.得点計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打点計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.打点計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '打点計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.打点計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 犠牲打バント計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.犠牲打バント計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '犠牲打バント計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.犠牲打バント計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 犠牲打フライ計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.犠牲打フライ計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '犠牲打フライ計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.犠牲打フライ計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 四球計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.四球計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '四球計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.四球計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 死球計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.死球計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '死球計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.死球計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 三振計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.三振計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '三振計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.三振計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 盗塁計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.盗塁計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '盗塁計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.盗塁計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 残塁計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.残塁計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '残塁計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.残塁計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打撃妨害計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.打撃妨害計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '打撃妨害計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.打撃妨害計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打撃率() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.打撃率Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '打撃率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.打撃率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 二塁打計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.二塁打計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '二塁打計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.二塁打計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 三塁打計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.三塁打計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '三塁打計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.三塁打計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 本塁打計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.本塁打計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '本塁打計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.本塁打計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 捕殺計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.捕殺計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '捕殺計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.捕殺計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 刺殺計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.刺殺計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '刺殺計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.刺殺計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 失策計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.失策計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '失策計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.失策計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 出塁率() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.出塁率Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '出塁率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.出塁率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 守備率() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.守備率Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '守備率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.守備率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 試合数計() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.試合数計Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '試合数計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.試合数計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 氏名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 出塁計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.出塁計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '出塁計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.出塁計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 位置() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.位置Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '位置' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.位置Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 登録試合数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.登録試合数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '登録試合数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.登録試合数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 通算成績番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.通算成績番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '通算成績番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.通算成績番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績順位() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.成績順位Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '成績順位' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.成績順位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is大会名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.大会名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set大会名Null()
            Me(Me.tabledtSBR014.大会名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is区分Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set区分Null()
            Me(Me.tabledtSBR014.区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isチーム番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.チーム番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setチーム番号Null()
            Me(Me.tabledtSBR014.チーム番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isチーム名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.チーム名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setチーム名Null()
            Me(Me.tabledtSBR014.チーム名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.成績Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績Null()
            Me(Me.tabledtSBR014.成績Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is背番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.背番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set背番号Null()
            Me(Me.tabledtSBR014.背番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is打方Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.打方Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set打方Null()
            Me(Me.tabledtSBR014.打方Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is打席数計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.打席数計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set打席数計Null()
            Me(Me.tabledtSBR014.打席数計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is打数計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.打数計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set打数計Null()
            Me(Me.tabledtSBR014.打数計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is安打計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.安打計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set安打計Null()
            Me(Me.tabledtSBR014.安打計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is得点計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.得点計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set得点計Null()
            Me(Me.tabledtSBR014.得点計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is打点計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.打点計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set打点計Null()
            Me(Me.tabledtSBR014.打点計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is犠牲打バント計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.犠牲打バント計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set犠牲打バント計Null()
            Me(Me.tabledtSBR014.犠牲打バント計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is犠牲打フライ計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.犠牲打フライ計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set犠牲打フライ計Null()
            Me(Me.tabledtSBR014.犠牲打フライ計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is四球計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.四球計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set四球計Null()
            Me(Me.tabledtSBR014.四球計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is死球計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.死球計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set死球計Null()
            Me(Me.tabledtSBR014.死球計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is三振計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.三振計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set三振計Null()
            Me(Me.tabledtSBR014.三振計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is盗塁計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.盗塁計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set盗塁計Null()
            Me(Me.tabledtSBR014.盗塁計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is残塁計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.残塁計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set残塁計Null()
            Me(Me.tabledtSBR014.残塁計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is打撃妨害計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR014.打撃妨害計Column)
        End Function
        
    End Class
    
End Class
