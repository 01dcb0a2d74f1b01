Option Strict Off
Option Explicit On

Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR013Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打撃率() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.打撃率Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '打撃率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.打撃率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 二塁打計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.二塁打計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '二塁打計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.二塁打計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 三塁打計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.三塁打計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '三塁打計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.三塁打計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 本塁打計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.本塁打計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '本塁打計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.本塁打計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 捕殺計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.捕殺計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '捕殺計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.捕殺計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 刺殺計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.刺殺計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '刺殺計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.刺殺計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 失策計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.失策計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '失策計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.失策計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 出塁率() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.出塁率Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '出塁率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.出塁率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 守備率() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.守備率Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '守備率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.守備率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 試合数計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.試合数計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '試合数計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.試合数計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 氏名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 出塁計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.出塁計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '出塁計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.出塁計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 位置() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.位置Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '位置' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.位置Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績コード() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.成績コードColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '成績コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.成績コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 登録試合数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.登録試合数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '登録試合数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.登録試合数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property タイトル() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.タイトルColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 'タイトル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.タイトルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 試合番号() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.試合番号Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '試合番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.試合番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績順位() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.成績順位Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '成績順位' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.成績順位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 見出1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.見出1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '見出1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.見出1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is大会名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.大会名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set大会名Null()
            Me(Me.tabledtSBR013.大会名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is区分Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set区分Null()
            Me(Me.tabledtSBR013.区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isチーム番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.チーム番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setチーム番号Null()
            Me(Me.tabledtSBR013.チーム番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isチーム名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.チーム名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setチーム名Null()
            Me(Me.tabledtSBR013.チーム名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.成績Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績Null()
            Me(Me.tabledtSBR013.成績Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is背番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.背番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set背番号Null()
            Me(Me.tabledtSBR013.背番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is打方Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.打方Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set打方Null()
            Me(Me.tabledtSBR013.打方Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is打席数計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.打席数計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set打席数計Null()
            Me(Me.tabledtSBR013.打席数計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is打数計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.打数計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set打数計Null()
            Me(Me.tabledtSBR013.打数計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is安打計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.安打計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set安打計Null()
            Me(Me.tabledtSBR013.安打計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is得点計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.得点計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set得点計Null()
            Me(Me.tabledtSBR013.得点計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is打点計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.打点計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set打点計Null()
            Me(Me.tabledtSBR013.打点計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is犠牲打バント計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.犠牲打バント計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set犠牲打バント計Null()
            Me(Me.tabledtSBR013.犠牲打バント計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is犠牲打フライ計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.犠牲打フライ計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set犠牲打フライ計Null()
            Me(Me.tabledtSBR013.犠牲打フライ計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is四球計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.四球計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set四球計Null()
            Me(Me.tabledtSBR013.四球計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is死球計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.死球計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set死球計Null()
            Me(Me.tabledtSBR013.死球計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is三振計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.三振計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set三振計Null()
            Me(Me.tabledtSBR013.三振計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is盗塁計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.盗塁計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set盗塁計Null()
            Me(Me.tabledtSBR013.盗塁計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is残塁計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.残塁計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set残塁計Null()
            Me(Me.tabledtSBR013.残塁計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is打撃妨害計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.打撃妨害計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set打撃妨害計Null()
            Me(Me.tabledtSBR013.打撃妨害計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is打撃率Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.打撃率Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set打撃率Null()
            Me(Me.tabledtSBR013.打撃率Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is二塁打計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.二塁打計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set二塁打計Null()
            Me(Me.tabledtSBR013.二塁打計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is三塁打計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.三塁打計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set三塁打計Null()
            Me(Me.tabledtSBR013.三塁打計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is本塁打計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.本塁打計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set本塁打計Null()
            Me(Me.tabledtSBR013.本塁打計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is捕殺計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.捕殺計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set捕殺計Null()
            Me(Me.tabledtSBR013.捕殺計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is刺殺計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.刺殺計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set刺殺計Null()
            Me(Me.tabledtSBR013.刺殺計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is失策計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.失策計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set失策計Null()
            Me(Me.tabledtSBR013.失策計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is出塁率Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.出塁率Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set出塁率Null()
            Me(Me.tabledtSBR013.出塁率Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is守備率Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.守備率Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set守備率Null()
            Me(Me.tabledtSBR013.守備率Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is試合数計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.試合数計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set試合数計Null()
            Me(Me.tabledtSBR013.試合数計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is氏名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.氏名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set氏名Null()
            Me(Me.tabledtSBR013.氏名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is出塁計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.出塁計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set出塁計Null()
            Me(Me.tabledtSBR013.出塁計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is位置Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.位置Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set位置Null()
            Me(Me.tabledtSBR013.位置Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績コードNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.成績コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績コードNull()
            Me(Me.tabledtSBR013.成績コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is登録試合数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.登録試合数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set登録試合数Null()
            Me(Me.tabledtSBR013.登録試合数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsタイトルNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.タイトルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetタイトルNull()
            Me(Me.tabledtSBR013.タイトルColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is試合番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.試合番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set試合番号Null()
            Me(Me.tabledtSBR013.試合番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績順位Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.成績順位Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績順位Null()
            Me(Me.tabledtSBR013.成績順位Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is見出1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR013.見出1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set見出1Null()
            Me(Me.tabledtSBR013.見出1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtSBR014Row
        Inherits Global.System.Data.DataRow
        
        Private tabledtSBR014 As dtSBR014DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSBR014 = CType(Me.Table,dtSBR014DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 大会名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.大会名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '大会名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.大会名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 区分() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR014.区分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR014' にある列 '区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR014.区分Column) = value
            End Set
        End Property
        
    End Class
    
End Class
