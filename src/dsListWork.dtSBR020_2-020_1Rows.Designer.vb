Option Strict Off
Option Explicit On

Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR020_2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 投球回2() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_2.投球回2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_2' にある列 '投球回2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_2.投球回2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is選手名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_2.選手名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set選手名Null()
            Me(Me.tabledtSBR020_2.選手名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is投球回数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_2.投球回数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set投球回数Null()
            Me(Me.tabledtSBR020_2.投球回数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is打者数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_2.打者数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set打者数Null()
            Me(Me.tabledtSBR020_2.打者数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is安打数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_2.安打数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set安打数Null()
            Me(Me.tabledtSBR020_2.安打数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is本塁打Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_2.本塁打Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set本塁打Null()
            Me(Me.tabledtSBR020_2.本塁打Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is三振Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_2.三振Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set三振Null()
            Me(Me.tabledtSBR020_2.三振Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is四球Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_2.四球Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set四球Null()
            Me(Me.tabledtSBR020_2.四球Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is死球Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_2.死球Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set死球Null()
            Me(Me.tabledtSBR020_2.死球Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is犠打Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_2.犠打Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set犠打Null()
            Me(Me.tabledtSBR020_2.犠打Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is暴投Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_2.暴投Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set暴投Null()
            Me(Me.tabledtSBR020_2.暴投Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is不正投球Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_2.不正投球Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set不正投球Null()
            Me(Me.tabledtSBR020_2.不正投球Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is失点Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_2.失点Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set失点Null()
            Me(Me.tabledtSBR020_2.失点Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is自責点Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_2.自責点Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set自責点Null()
            Me(Me.tabledtSBR020_2.自責点Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isチーム番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_2.チーム番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setチーム番号Null()
            Me(Me.tabledtSBR020_2.チーム番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is試合番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_2.試合番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set試合番号Null()
            Me(Me.tabledtSBR020_2.試合番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is背番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_2.背番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set背番号Null()
            Me(Me.tabledtSBR020_2.背番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is登板順Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_2.登板順Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set登板順Null()
            Me(Me.tabledtSBR020_2.登板順Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is犠飛Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_2.犠飛Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set犠飛Null()
            Me(Me.tabledtSBR020_2.犠飛Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is通算防御率Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_2.通算防御率Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set通算防御率Null()
            Me(Me.tabledtSBR020_2.通算防御率Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is投球回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_2.投球回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set投球回Null()
            Me(Me.tabledtSBR020_2.投球回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is投球nNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_2.投球nColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set投球nNull()
            Me(Me.tabledtSBR020_2.投球nColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is投球回2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_2.投球回2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set投球回2Null()
            Me(Me.tabledtSBR020_2.投球回2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtSBR020_1Row
        Inherits Global.System.Data.DataRow
        
        Private tabledtSBR020_1 As dtSBR020_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSBR020_1 = CType(Me.Table,dtSBR020_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打順() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.打順Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '打順' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.打順Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 守備位置1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.守備位置1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '守備位置1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.守備位置1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 守備位置2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.守備位置2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '守備位置2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.守備位置2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 守備位置3() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.守備位置3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '守備位置3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.守備位置3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 守備位置4() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.守備位置4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '守備位置4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.守備位置4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 選手名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.選手名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '選手名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.選手名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打席数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.打席数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '打席数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.打席数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 安打数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.安打数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '安打数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.安打数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打点() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.打点Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '打点' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.打点Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績種別1_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.成績種別1_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別1_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.成績種別1_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績1_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.成績1_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績1_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.成績1_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績種別1_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.成績種別1_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別1_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.成績種別1_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績1_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.成績1_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績1_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.成績1_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績種別2_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.成績種別2_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別2_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.成績種別2_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績2_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.成績2_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績2_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.成績2_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績種別2_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.成績種別2_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別2_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.成績種別2_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績2_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.成績2_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績2_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.成績2_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績種別3_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.成績種別3_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別3_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.成績種別3_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績3_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.成績3_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績3_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.成績3_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績種別3_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.成績種別3_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別3_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.成績種別3_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績3_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.成績3_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績3_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.成績3_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績種別4_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.成績種別4_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別4_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.成績種別4_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績4_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.成績4_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績4_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.成績4_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績種別4_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.成績種別4_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別4_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.成績種別4_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績4_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.成績4_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績4_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.成績4_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績種別5_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.成績種別5_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別5_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.成績種別5_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績5_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.成績5_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績5_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.成績5_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績種別5_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.成績種別5_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別5_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.成績種別5_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 成績5_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_1.成績5_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績5_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_1.成績5_2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
