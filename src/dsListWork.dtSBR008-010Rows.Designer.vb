Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR008Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻勝敗Null()
            Me(Me.tabledtSBR008.先攻勝敗Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻勝敗Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.後攻勝敗Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻勝敗Null()
            Me(Me.tabledtSBR008.後攻勝敗Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is会場所在地Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.会場所在地Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set会場所在地Null()
            Me(Me.tabledtSBR008.会場所在地Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtSBR010Row
        Inherits Global.System.Data.DataRow
        
        Private tabledtSBR010 As dtSBR010DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSBR010 = CType(Me.Table,dtSBR010DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 大会名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.大会名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '大会名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.大会名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 試合番号() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.試合番号Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '試合番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.試合番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 第ｎ節大会() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.第ｎ節大会Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '第ｎ節大会' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.第ｎ節大会Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 年月日() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.年月日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 第ｎ試合() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.第ｎ試合Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '第ｎ試合' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.第ｎ試合Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 会場() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.会場Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '会場' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.会場Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 開始時間() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.開始時間Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '開始時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.開始時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 終了時間() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.終了時間Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '終了時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.終了時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 中断時間() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.中断時間Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '中断時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.中断時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 試合時間() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.試合時間Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '試合時間' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.試合時間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻チーム番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.先攻チーム番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '先攻チーム番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.先攻チーム番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻チーム名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.先攻チーム名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '先攻チーム名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.先攻チーム名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻1回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.先攻1回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '先攻1回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.先攻1回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻2回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.先攻2回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '先攻2回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.先攻2回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻3回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.先攻3回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '先攻3回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.先攻3回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻4回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.先攻4回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '先攻4回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.先攻4回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻5回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.先攻5回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '先攻5回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.先攻5回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻6回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.先攻6回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '先攻6回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.先攻6回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻7回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.先攻7回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '先攻7回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.先攻7回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻8回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.先攻8回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '先攻8回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.先攻8回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻9回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.先攻9回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '先攻9回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.先攻9回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻10回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.先攻10回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '先攻10回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.先攻10回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻11回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.先攻11回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '先攻11回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.先攻11回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻12回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.先攻12回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '先攻12回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.先攻12回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻13回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.先攻13回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '先攻13回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.先攻13回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻14回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.先攻14回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '先攻14回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.先攻14回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻チーム番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.後攻チーム番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '後攻チーム番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.後攻チーム番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻チーム名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.後攻チーム名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '後攻チーム名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.後攻チーム名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻1回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.後攻1回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '後攻1回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.後攻1回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻2回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.後攻2回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '後攻2回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.後攻2回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻3回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.後攻3回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '後攻3回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.後攻3回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻4回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.後攻4回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '後攻4回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.後攻4回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻5回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.後攻5回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '後攻5回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.後攻5回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻6回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.後攻6回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '後攻6回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.後攻6回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻7回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.後攻7回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '後攻7回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.後攻7回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻8回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.後攻8回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '後攻8回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.後攻8回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻9回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.後攻9回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '後攻9回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.後攻9回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻10回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.後攻10回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '後攻10回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.後攻10回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻11回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.後攻11回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '後攻11回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.後攻11回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻12回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.後攻12回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '後攻12回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.後攻12回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻13回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.後攻13回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '後攻13回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.後攻13回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻14回() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.後攻14回Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '後攻14回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.後攻14回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻安打数() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR010.先攻安打数Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR010' にある列 '先攻安打数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR010.先攻安打数Column) = value
            End Set
        End Property
        
    End Class
    
End Class
