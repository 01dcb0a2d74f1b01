Option Strict Off
Option Explicit On

Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR020Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先攻チーム名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020.先攻チーム名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020' にある列 '先攻チーム名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020.先攻チーム名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻チーム番号() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020.後攻チーム番号Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020' にある列 '後攻チーム番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020.後攻チーム番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後攻チーム名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020.後攻チーム名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020' にある列 '後攻チーム名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020.後攻チーム名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 会場() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020.会場Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020' にある列 '会場' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020.会場Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 試合日() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020.試合日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020' にある列 '試合日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020.試合日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is試合番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020.試合番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set試合番号Null()
            Me(Me.tabledtSBR020.試合番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is大会名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020.大会名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set大会名Null()
            Me(Me.tabledtSBR020.大会名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻チーム番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020.先攻チーム番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻チーム番号Null()
            Me(Me.tabledtSBR020.先攻チーム番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻チーム名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020.先攻チーム名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻チーム名Null()
            Me(Me.tabledtSBR020.先攻チーム名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻チーム番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020.後攻チーム番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻チーム番号Null()
            Me(Me.tabledtSBR020.後攻チーム番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻チーム名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020.後攻チーム名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻チーム名Null()
            Me(Me.tabledtSBR020.後攻チーム名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is会場Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020.会場Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set会場Null()
            Me(Me.tabledtSBR020.会場Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is試合日Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020.試合日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set試合日Null()
            Me(Me.tabledtSBR020.試合日Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtSBR020_3Row
        Inherits Global.System.Data.DataRow
        
        Private tabledtSBR020_3 As dtSBR020_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSBR020_3 = CType(Me.Table,dtSBR020_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打順() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.打順Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '打順' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.打順Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 守備位置1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.守備位置1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '守備位置1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.守備位置1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 守備位置2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.守備位置2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '守備位置2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.守備位置2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 守備位置3() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.守備位置3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '守備位置3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.守備位置3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 守備位置4() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.守備位置4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '守備位置4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.守備位置4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 選手名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.選手名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '選手名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.選手名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打席数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.打席数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '打席数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.打席数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 安打数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.安打数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '安打数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.安打数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打点() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.打点Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '打点' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.打点Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績種別1_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.成績種別1_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '成績種別1_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.成績種別1_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績1_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.成績1_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '成績1_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.成績1_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績種別1_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.成績種別1_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '成績種別1_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.成績種別1_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績1_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.成績1_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '成績1_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.成績1_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績種別2_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.成績種別2_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '成績種別2_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.成績種別2_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績2_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.成績2_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '成績2_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.成績2_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績種別2_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.成績種別2_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '成績種別2_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.成績種別2_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績2_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.成績2_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '成績2_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.成績2_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績種別3_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.成績種別3_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '成績種別3_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.成績種別3_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績3_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.成績3_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '成績3_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.成績3_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績種別3_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.成績種別3_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '成績種別3_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.成績種別3_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績3_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.成績3_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '成績3_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.成績3_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績種別4_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.成績種別4_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '成績種別4_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.成績種別4_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績4_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.成績4_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '成績4_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.成績4_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績種別4_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.成績種別4_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '成績種別4_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.成績種別4_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績4_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.成績4_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '成績4_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.成績4_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績種別5_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.成績種別5_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '成績種別5_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.成績種別5_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績5_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.成績5_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '成績5_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.成績5_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績種別5_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.成績種別5_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '成績種別5_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.成績種別5_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績5_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.成績5_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '成績5_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.成績5_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績種別6_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.成績種別6_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '成績種別6_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.成績種別6_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績6_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.成績6_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '成績6_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.成績6_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績種別6_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.成績種別6_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '成績種別6_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.成績種別6_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績6_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_3.成績6_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_3' にある列 '成績6_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_3.成績6_2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
