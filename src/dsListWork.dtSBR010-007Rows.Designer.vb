Option Strict Off
Option Explicit On

Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR010Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set副審2カナNull()
            Me(Me.tabledtSBR010.副審2カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsコメントNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.コメントColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetコメントNull()
            Me(Me.tabledtSBR010.コメントColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻得点合計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.先攻得点合計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻得点合計Null()
            Me(Me.tabledtSBR010.先攻得点合計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻得点合計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.後攻得点合計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻得点合計Null()
            Me(Me.tabledtSBR010.後攻得点合計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻勝敗Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.先攻勝敗Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻勝敗Null()
            Me(Me.tabledtSBR010.先攻勝敗Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻勝敗Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.後攻勝敗Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻勝敗Null()
            Me(Me.tabledtSBR010.後攻勝敗Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is試合形式Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.試合形式Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set試合形式Null()
            Me(Me.tabledtSBR010.試合形式Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is連絡先区分１Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.連絡先区分１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set連絡先区分１Null()
            Me(Me.tabledtSBR010.連絡先区分１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is連絡先１Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.連絡先１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set連絡先１Null()
            Me(Me.tabledtSBR010.連絡先１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is連絡先区分２Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.連絡先区分２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set連絡先区分２Null()
            Me(Me.tabledtSBR010.連絡先区分２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is連絡先２Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.連絡先２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set連絡先２Null()
            Me(Me.tabledtSBR010.連絡先２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is会場所在地Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.会場所在地Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set会場所在地Null()
            Me(Me.tabledtSBR010.会場所在地Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is特記事項１行目Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.特記事項１行目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set特記事項１行目Null()
            Me(Me.tabledtSBR010.特記事項１行目Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is連絡表示区分Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.連絡表示区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set連絡表示区分Null()
            Me(Me.tabledtSBR010.連絡表示区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is特記事項２行目Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.特記事項２行目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set特記事項２行目Null()
            Me(Me.tabledtSBR010.特記事項２行目Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtSBR007Row
        Inherits Global.System.Data.DataRow
        
        Private tabledtSBR007 As dtSBR007DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSBR007 = CType(Me.Table,dtSBR007DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 大会名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.大会名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '大会名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.大会名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 試合番号() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.試合番号Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '試合番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.試合番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 第n節大会() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.第n節大会Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '第n節大会' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.第n節大会Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 試合日() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.試合日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '試合日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.試合日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 第n試合() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.第n試合Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '第n試合' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.第n試合Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 会場() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.会場Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '会場' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.会場Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻チーム番号() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先攻チーム番号Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先攻チーム番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先攻チーム番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻チーム名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先攻チーム名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先攻チーム名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先攻チーム名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻チーム番号() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後攻チーム番号Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後攻チーム番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後攻チーム番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻チーム名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後攻チーム名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後攻チーム名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後攻チーム名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名１() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名２() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名３() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名４() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名５() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名６() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名７() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名８() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名９() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名１０() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名１０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名１０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名１０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名１１() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名１１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名１１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名１１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名１２() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名１２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名１２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名１２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名１３() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名１３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名１３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名１３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名１４() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名１４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名１４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名１４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名１５() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名１５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名１５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名１５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名１６() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名１６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名１６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名１６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名１７() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名１７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名１７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名１７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名１８() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名１８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名１８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名１８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名１９() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名１９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名１９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名１９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名２０() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名２０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名２０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名２０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名２１() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名２１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名２１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名２１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名２２() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名２２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名２２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名２２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名２３() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名２３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名２３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名２３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名２４() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名２４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名２４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名２４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名２５() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名２５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名２５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名２５Column) = value
            End Set
        End Property
        
    End Class
    
End Class
