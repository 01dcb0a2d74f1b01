Option Strict Off
Option Explicit On

Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR010Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻安打数() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.後攻安打数Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '後攻安打数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.後攻安打数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻失策数() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.先攻失策数Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '先攻失策数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.先攻失策数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻失策数() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.後攻失策数Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '後攻失策数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.後攻失策数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻投手() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.先攻投手Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '先攻投手' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.先攻投手Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻捕手() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.先攻捕手Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '先攻捕手' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.先攻捕手Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻本塁打() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.先攻本塁打Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '先攻本塁打' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.先攻本塁打Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻三塁打() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.先攻三塁打Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '先攻三塁打' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.先攻三塁打Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻二塁打() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.先攻二塁打Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '先攻二塁打' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.先攻二塁打Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻投手() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.後攻投手Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '後攻投手' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.後攻投手Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻捕手() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.後攻捕手Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '後攻捕手' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.後攻捕手Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻本塁打() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.後攻本塁打Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '後攻本塁打' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.後攻本塁打Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻三塁打() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.後攻三塁打Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '後攻三塁打' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.後攻三塁打Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻二塁打() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.後攻二塁打Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '後攻二塁打' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.後攻二塁打Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 戦評タイトル() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.戦評タイトルColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '戦評タイトル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.戦評タイトルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 戦評内容() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.戦評内容Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '戦評内容' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.戦評内容Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 球審() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.球審Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '球審' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.球審Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 一塁塁審() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.一塁塁審Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '一塁塁審' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.一塁塁審Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 二塁塁審() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.二塁塁審Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '二塁塁審' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.二塁塁審Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 三塁塁審() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.三塁塁審Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '三塁塁審' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.三塁塁審Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 記録員() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.記録員Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '記録員' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.記録員Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 放送員() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.放送員Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '放送員' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.放送員Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 副審1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.副審1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '副審1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.副審1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 副審2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.副審2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '副審2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.副審2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 球審カナ() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.球審カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '球審カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.球審カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 一塁塁審カナ() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.一塁塁審カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '一塁塁審カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.一塁塁審カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 二塁塁審カナ() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.二塁塁審カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '二塁塁審カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.二塁塁審カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 三塁塁審カナ() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.三塁塁審カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '三塁塁審カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.三塁塁審カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 記録員カナ() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.記録員カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '記録員カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.記録員カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 放送員カナ() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.放送員カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '放送員カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.放送員カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 副審1カナ() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.副審1カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '副審1カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.副審1カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 副審2カナ() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.副審2カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '副審2カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.副審2カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property コメント() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.コメントColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 'コメント' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.コメントColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻得点合計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.先攻得点合計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '先攻得点合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.先攻得点合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻得点合計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.後攻得点合計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '後攻得点合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.後攻得点合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻勝敗() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.先攻勝敗Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '先攻勝敗' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.先攻勝敗Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻勝敗() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.後攻勝敗Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '後攻勝敗' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.後攻勝敗Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 試合形式() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.試合形式Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '試合形式' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.試合形式Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 連絡先区分１() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.連絡先区分１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '連絡先区分１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.連絡先区分１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 連絡先１() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.連絡先１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '連絡先１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.連絡先１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 連絡先区分２() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.連絡先区分２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '連絡先区分２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.連絡先区分２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 連絡先２() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.連絡先２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '連絡先２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.連絡先２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 会場所在地() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.会場所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '会場所在地' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.会場所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 特記事項１行目() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.特記事項１行目Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '特記事項１行目' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.特記事項１行目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 連絡表示区分() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.連絡表示区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '連絡表示区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.連絡表示区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 特記事項２行目() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.特記事項２行目Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '特記事項２行目' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.特記事項２行目Column) = value
            End Set
        End Property
        
    End Class
    
End Class
