Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR008Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻失策数() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.後攻失策数Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '後攻失策数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.後攻失策数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻投手() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.先攻投手Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '先攻投手' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.先攻投手Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻捕手() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.先攻捕手Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '先攻捕手' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.先攻捕手Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻本塁打() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.先攻本塁打Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '先攻本塁打' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.先攻本塁打Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻三塁打() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.先攻三塁打Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '先攻三塁打' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.先攻三塁打Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻二塁打() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.先攻二塁打Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '先攻二塁打' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.先攻二塁打Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻投手() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.後攻投手Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '後攻投手' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.後攻投手Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public  _
        Property 後攻捕手() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.後攻捕手Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '後攻捕手' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.後攻捕手Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
       Public  _
        Property 後攻本塁打() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.後攻本塁打Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '後攻本塁打' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.後攻本塁打Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public  _
        Property 後攻三塁打() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.後攻三塁打Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '後攻三塁打' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.後攻三塁打Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public  _
        Property 後攻二塁打() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.後攻二塁打Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '後攻二塁打' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.後攻二塁打Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 戦評タイトル() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.戦評タイトルColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '戦評タイトル' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.戦評タイトルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 戦評内容() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.戦評内容Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '戦評内容' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.戦評内容Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 球審() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.球審Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '球審' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.球審Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 一塁塁審() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.一塁塁審Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '一塁塁審' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.一塁塁審Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public  _
        Property 二塁塁審() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.二塁塁審Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '二塁塁審' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.二塁塁審Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public  _
        Property 三塁塁審() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.三塁塁審Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '三塁塁審' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.三塁塁審Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public  _
        Property 記録員() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.記録員Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '記録員' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.記録員Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 放送員() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.放送員Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '放送員' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.放送員Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 副審1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.副審1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '副審1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.副審1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 副審2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.副審2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '副審2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.副審2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 球審カナ() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.球審カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '球審カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.球審カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public  _
        Property 一塁塁審カナ() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.一塁塁審カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '一塁塁審カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.一塁塁審カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public  _
        Property 二塁塁審カナ() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.二塁塁審カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '二塁塁審カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.二塁塁審カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public  _
        Property 三塁塁審カナ() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.三塁塁審カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '三塁塁審カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.三塁塁審カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public  _
        Property 記録員カナ() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.記録員カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '記録員カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.記録員カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 放送員カナ() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.放送員カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '放送員カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.放送員カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public  _
        Property 副審1カナ() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.副審1カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '副審1カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.副審1カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public  _
        Property 副審2カナ() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.副審2カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '副審2カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.副審2カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public  _
        Property コメント() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.コメントColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 'コメント' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.コメントColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public  _
        Property 先攻得点合計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.先攻得点合計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '先攻得点合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.先攻得点合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public  _
        Property 後攻得点合計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.後攻得点合計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '後攻得点合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.後攻得点合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property img01() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.img01Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 'img01' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.img01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property img02() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.img02Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 'img02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.img02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property img03() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.img03Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 'img03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.img03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property img04() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.img04Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 'img04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.img04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property img05() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.img05Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 'img05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.img05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻勝敗() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.先攻勝敗Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '先攻勝敗' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.先攻勝敗Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻勝敗() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.後攻勝敗Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '後攻勝敗' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.後攻勝敗Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 会場所在地() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR008.会場所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR008' にある列 '会場所在地' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR008.会場所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is大会名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.大会名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set大会名Null()
            Me(Me.tabledtSBR008.大会名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is試合番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.試合番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set試合番号Null()
            Me(Me.tabledtSBR008.試合番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is第ｎ節大会Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.第ｎ節大会Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set第ｎ節大会Null()
            Me(Me.tabledtSBR008.第ｎ節大会Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is年月日Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.年月日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set年月日Null()
            Me(Me.tabledtSBR008.年月日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is第ｎ試合Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.第ｎ試合Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set第ｎ試合Null()
            Me(Me.tabledtSBR008.第ｎ試合Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is会場Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.会場Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set会場Null()
            Me(Me.tabledtSBR008.会場Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is開始時間Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.開始時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set開始時間Null()
            Me(Me.tabledtSBR008.開始時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is終了時間Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.終了時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set終了時間Null()
            Me(Me.tabledtSBR008.終了時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is中断時間Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.中断時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set中断時間Null()
            Me(Me.tabledtSBR008.中断時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is試合時間Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.試合時間Column)
        End Function
        
    End Class
    
End Class
