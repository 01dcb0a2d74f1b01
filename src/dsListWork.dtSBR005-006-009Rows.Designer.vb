Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR005Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSBR005 = CType(Me.Table,dtSBR005DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _審判_記録員名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR005._審判_記録員名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR005' にある列 '審判・記録員名' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR005._審判_記録員名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 仮名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR005.仮名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR005' にある列 '仮名' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR005.仮名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 区分() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR005.区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR005' にある列 '区分' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR005.区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_審判_記録員名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR005._審判_記録員名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_審判_記録員名Null()
            Me(Me.tabledtSBR005._審判_記録員名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仮名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR005.仮名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仮名Null()
            Me(Me.tabledtSBR005.仮名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is区分Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR005.区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set区分Null()
            Me(Me.tabledtSBR005.区分Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtSBR006Row
        Inherits Global.System.Data.DataRow
        
        Private tabledtSBR006 As dtSBR006DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSBR006 = CType(Me.Table,dtSBR006DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property チーム番号() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR006.チーム番号Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR006' にある列 'チーム番号' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR006.チーム番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property チーム名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR006.チーム名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR006' にある列 'チーム名' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR006.チーム名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 都道府県() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR006.都道府県Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR006' にある列 '都道府県' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR006.都道府県Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 背番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR006.背番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR006' にある列 '背番号' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR006.背番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 選手名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR006.選手名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR006' にある列 '選手名' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR006.選手名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 仮名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR006.仮名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR006' にある列 '仮名' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR006.仮名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打方() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR006.打方Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR006' にある列 '打方' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR006.打方Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 通算成績番号() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR006.通算成績番号Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR006' にある列 '通算成績番号' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR006.通算成績番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR006.FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR006' にある列 'FirstName' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR006.FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR006.LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR006' にある列 'LastName' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR006.LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isチーム番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR006.チーム番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setチーム番号Null()
            Me(Me.tabledtSBR006.チーム番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isチーム名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR006.チーム名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setチーム名Null()
            Me(Me.tabledtSBR006.チーム名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is都道府県Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR006.都道府県Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set都道府県Null()
            Me(Me.tabledtSBR006.都道府県Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is背番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR006.背番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set背番号Null()
            Me(Me.tabledtSBR006.背番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is選手名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR006.選手名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set選手名Null()
            Me(Me.tabledtSBR006.選手名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is仮名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR006.仮名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set仮名Null()
            Me(Me.tabledtSBR006.仮名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is打方Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR006.打方Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set打方Null()
            Me(Me.tabledtSBR006.打方Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is通算成績番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR006.通算成績番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set通算成績番号Null()
            Me(Me.tabledtSBR006.通算成績番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirstNameNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR006.FirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirstNameNull()
            Me(Me.tabledtSBR006.FirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastNameNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR006.LastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastNameNull()
            Me(Me.tabledtSBR006.LastNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtSBR009Row
        Inherits Global.System.Data.DataRow
        
        Private tabledtSBR009 As dtSBR009DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSBR009 = CType(Me.Table,dtSBR009DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 大会名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR009.大会名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR009' にある列 '大会名' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR009.大会名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 年月日() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR009.年月日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR009' にある列 '年月日' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR009.年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 会場() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR009.会場Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR009' にある列 '会場' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR009.会場Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 記録長() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR009.記録長Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR009' にある列 '記録長' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR009.記録長Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 副記録長() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR009.副記録長Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR009' にある列 '副記録長' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR009.副記録長Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property img01() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR009.img01Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR009' にある列 'img01' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR009.img01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property img02() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR009.img02Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR009' にある列 'img02' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR009.img02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property img03() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR009.img03Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR009' にある列 'img03' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR009.img03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property img04() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR009.img04Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR009' にある列 'img04' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR009.img04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property img05() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR009.img05Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR009' にある列 'img05' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR009.img05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 副記録長2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR009.副記録長2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR009' にある列 '副記録長2' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR009.副記録長2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 副記録長3() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR009.副記録長3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR009' にある列 '副記録長3' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR009.副記録長3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 兼大会名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR009.兼大会名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR009' にある列 '兼大会名' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR009.兼大会名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 副記録長4() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR009.副記録長4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR009' にある列 '副記録長4' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR009.副記録長4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 委員会名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR009.委員会名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR009' にある列 '委員会名' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR009.委員会名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is大会名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR009.大会名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set大会名Null()
            Me(Me.tabledtSBR009.大会名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is年月日Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR009.年月日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set年月日Null()
            Me(Me.tabledtSBR009.年月日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is会場Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR009.会場Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set会場Null()
            Me(Me.tabledtSBR009.会場Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is記録長Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR009.記録長Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set記録長Null()
            Me(Me.tabledtSBR009.記録長Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is副記録長Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR009.副記録長Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set副記録長Null()
            Me(Me.tabledtSBR009.副記録長Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isimg01Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR009.img01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setimg01Null()
            Me(Me.tabledtSBR009.img01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isimg02Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR009.img02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setimg02Null()
            Me(Me.tabledtSBR009.img02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isimg03Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR009.img03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setimg03Null()
            Me(Me.tabledtSBR009.img03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isimg04Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR009.img04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setimg04Null()
            Me(Me.tabledtSBR009.img04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isimg05Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR009.img05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setimg05Null()
            Me(Me.tabledtSBR009.img05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is副記録長2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR009.副記録長2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set副記録長2Null()
            Me(Me.tabledtSBR009.副記録長2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is副記録長3Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR009.副記録長3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set副記録長3Null()
            Me(Me.tabledtSBR009.副記録長3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is兼大会名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR009.兼大会名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set兼大会名Null()
            Me(Me.tabledtSBR009.兼大会名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is副記録長4Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR009.副記録長4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set副記録長4Null()
            Me(Me.tabledtSBR009.副記録長4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is委員会名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR009.委員会名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set委員会名Null()
            Me(Me.tabledtSBR009.委員会名Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
