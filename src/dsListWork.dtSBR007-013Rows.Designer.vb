Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR007Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名１３Null()
            Me(Me.tabledtSBR007.後仮名１３Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名１４Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名１４Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名１４Null()
            Me(Me.tabledtSBR007.後仮名１４Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名１５Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名１５Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名１５Null()
            Me(Me.tabledtSBR007.後仮名１５Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名１６Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名１６Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名１６Null()
            Me(Me.tabledtSBR007.後仮名１６Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名１７Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名１７Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名１７Null()
            Me(Me.tabledtSBR007.後仮名１７Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名１８Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名１８Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名１８Null()
            Me(Me.tabledtSBR007.後仮名１８Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名１９Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名１９Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名１９Null()
            Me(Me.tabledtSBR007.後仮名１９Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名２０Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名２０Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名２０Null()
            Me(Me.tabledtSBR007.後仮名２０Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名２１Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名２１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名２１Null()
            Me(Me.tabledtSBR007.後仮名２１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名２２Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名２２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名２２Null()
            Me(Me.tabledtSBR007.後仮名２２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名２３Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名２３Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名２３Null()
            Me(Me.tabledtSBR007.後仮名２３Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名２４Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名２４Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名２４Null()
            Me(Me.tabledtSBR007.後仮名２４Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名２５Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名２５Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名２５Null()
            Me(Me.tabledtSBR007.後仮名２５Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名２６Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名２６Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名２６Null()
            Me(Me.tabledtSBR007.後仮名２６Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名２７Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名２７Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名２７Null()
            Me(Me.tabledtSBR007.後仮名２７Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名２８Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名２８Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名２８Null()
            Me(Me.tabledtSBR007.後仮名２８Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名２９Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名２９Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名２９Null()
            Me(Me.tabledtSBR007.後仮名２９Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名３０Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名３０Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名３０Null()
            Me(Me.tabledtSBR007.後仮名３０Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is球審Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.球審Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set球審Null()
            Me(Me.tabledtSBR007.球審Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is球審仮名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.球審仮名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set球審仮名Null()
            Me(Me.tabledtSBR007.球審仮名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is一塁塁審Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.一塁塁審Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set一塁塁審Null()
            Me(Me.tabledtSBR007.一塁塁審Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is一塁塁審仮名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.一塁塁審仮名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set一塁塁審仮名Null()
            Me(Me.tabledtSBR007.一塁塁審仮名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is二塁塁審Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.二塁塁審Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set二塁塁審Null()
            Me(Me.tabledtSBR007.二塁塁審Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is二塁塁審仮名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.二塁塁審仮名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set二塁塁審仮名Null()
            Me(Me.tabledtSBR007.二塁塁審仮名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is三塁塁審Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.三塁塁審Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set三塁塁審Null()
            Me(Me.tabledtSBR007.三塁塁審Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is三塁塁審仮名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.三塁塁審仮名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set三塁塁審仮名Null()
            Me(Me.tabledtSBR007.三塁塁審仮名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is副審１Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.副審１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set副審１Null()
            Me(Me.tabledtSBR007.副審１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is副審１仮名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.副審１仮名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set副審１仮名Null()
            Me(Me.tabledtSBR007.副審１仮名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is副審２Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.副審２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set副審２Null()
            Me(Me.tabledtSBR007.副審２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is副審２仮名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.副審２仮名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set副審２仮名Null()
            Me(Me.tabledtSBR007.副審２仮名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is公式記録員Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.公式記録員Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set公式記録員Null()
            Me(Me.tabledtSBR007.公式記録員Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is公式記録員仮名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.公式記録員仮名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set公式記録員仮名Null()
            Me(Me.tabledtSBR007.公式記録員仮名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is放送員Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.放送員Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set放送員Null()
            Me(Me.tabledtSBR007.放送員Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is放送員仮名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.放送員仮名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set放送員仮名Null()
            Me(Me.tabledtSBR007.放送員仮名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isimg01Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.img01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setimg01Null()
            Me(Me.tabledtSBR007.img01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isimg02Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.img02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setimg02Null()
            Me(Me.tabledtSBR007.img02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isimg03Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.img03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setimg03Null()
            Me(Me.tabledtSBR007.img03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isimg04Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.img04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setimg04Null()
            Me(Me.tabledtSBR007.img04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isimg05Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.img05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setimg05Null()
            Me(Me.tabledtSBR007.img05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is会場所在地Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.会場所在地Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set会場所在地Null()
            Me(Me.tabledtSBR007.会場所在地Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtSBR013Row
        Inherits Global.System.Data.DataRow
        
        Private tabledtSBR013 As dtSBR013DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSBR013 = CType(Me.Table,dtSBR013DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 大会名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.大会名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '大会名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.大会名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 区分() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.区分Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property チーム番号() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.チーム番号Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 'チーム番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.チーム番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property チーム名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.チーム名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 'チーム名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.チーム名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.成績Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '成績' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.成績Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 背番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.背番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '背番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.背番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打方() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.打方Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '打方' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.打方Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打席数計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.打席数計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '打席数計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.打席数計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打数計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.打数計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '打数計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.打数計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 安打計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.安打計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '安打計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.安打計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 得点計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.得点計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '得点計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.得点計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打点計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.打点計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '打点計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.打点計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 犠牲打バント計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.犠牲打バント計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '犠牲打バント計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.犠牲打バント計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 犠牲打フライ計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.犠牲打フライ計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '犠牲打フライ計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.犠牲打フライ計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 四球計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.四球計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '四球計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.四球計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 死球計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.死球計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '死球計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.死球計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 三振計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.三振計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '三振計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.三振計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 盗塁計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.盗塁計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '盗塁計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.盗塁計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 残塁計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.残塁計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '残塁計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.残塁計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打撃妨害計() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR013.打撃妨害計Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR013' にある列 '打撃妨害計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR013.打撃妨害計Column) = value
            End Set
        End Property
        
    End Class
    
End Class
