Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR016_03Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEAM_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_03.TEAM_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_03' にある列 'TEAM_NAME2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_03.TEAM_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAKI_GOUKEI() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_03.SAKI_GOUKEIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_03' にある列 'SAKI_GOUKEI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_03.SAKI_GOUKEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATO_GOUKEI() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_03.ATO_GOUKEIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_03' にある列 'ATO_GOUKEI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_03.ATO_GOUKEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KIROKU_HYOJI() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_03.KIROKU_HYOJIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_03' にある列 'KIROKU_HYOJI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_03.KIROKU_HYOJIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ININNG() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_03.ININNGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_03' にある列 'ININNG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_03.ININNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECORD_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_03.RECORD_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_03' にある列 'RECORD_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_03.RECORD_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECORD_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_03.RECORD_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_03' にある列 'RECORD_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_03.RECORD_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TITLE() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_03.TITLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_03' にある列 'TITLE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_03.TITLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKUBUNNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_03.KUBUNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKUBUNNull()
            Me(Me.tabledtSBR016_03.KUBUNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNENDONull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_03.NENDOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNENDONull()
            Me(Me.tabledtSBR016_03.NENDOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAIKAIMEINull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_03.TAIKAIMEIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAIKAIMEINull()
            Me(Me.tabledtSBR016_03.TAIKAIMEIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOUMOKUNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_03.KOUMOKUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOUMOKUNull()
            Me(Me.tabledtSBR016_03.KOUMOKUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOUMOKU_IDNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_03.KOUMOKU_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOUMOKU_IDNull()
            Me(Me.tabledtSBR016_03.KOUMOKU_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOUMOKU_KUBUNNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_03.KOUMOKU_KUBUNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOUMOKU_KUBUNNull()
            Me(Me.tabledtSBR016_03.KOUMOKU_KUBUNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIAI_BANGONull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_03.SHIAI_BANGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIAI_BANGONull()
            Me(Me.tabledtSBR016_03.SHIAI_BANGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKIROKUNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_03.KIROKUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKIROKUNull()
            Me(Me.tabledtSBR016_03.KIROKUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKIROKURITUNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_03.KIROKURITUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKIROKURITUNull()
            Me(Me.tabledtSBR016_03.KIROKURITUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJIKANNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_03.JIKANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJIKANNull()
            Me(Me.tabledtSBR016_03.JIKANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEAM_NAME1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_03.TEAM_NAME1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEAM_NAME1Null()
            Me(Me.tabledtSBR016_03.TEAM_NAME1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEAM_NAME2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_03.TEAM_NAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEAM_NAME2Null()
            Me(Me.tabledtSBR016_03.TEAM_NAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAKI_GOUKEINull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_03.SAKI_GOUKEIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAKI_GOUKEINull()
            Me(Me.tabledtSBR016_03.SAKI_GOUKEIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATO_GOUKEINull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_03.ATO_GOUKEIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATO_GOUKEINull()
            Me(Me.tabledtSBR016_03.ATO_GOUKEIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKIROKU_HYOJINull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_03.KIROKU_HYOJIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKIROKU_HYOJINull()
            Me(Me.tabledtSBR016_03.KIROKU_HYOJIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsININNGNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_03.ININNGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetININNGNull()
            Me(Me.tabledtSBR016_03.ININNGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECORD_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_03.RECORD_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECORD_1Null()
            Me(Me.tabledtSBR016_03.RECORD_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECORD_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_03.RECORD_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECORD_2Null()
            Me(Me.tabledtSBR016_03.RECORD_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTITLENull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_03.TITLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTITLENull()
            Me(Me.tabledtSBR016_03.TITLEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtSBR0103Row
        Inherits Global.System.Data.DataRow
        
        Private tabledtSBR0103 As dtSBR0103DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSBR0103 = CType(Me.Table,dtSBR0103DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 試合番号() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR0103.試合番号Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR0103' にある列 '試合番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR0103.試合番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is試合番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR0103.試合番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set試合番号Null()
            Me(Me.tabledtSBR0103.試合番号Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtSBR020_2Row
        Inherits Global.System.Data.DataRow
        
        Private tabledtSBR020_2 As dtSBR020_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSBR020_2 = CType(Me.Table,dtSBR020_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 選手名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_2.選手名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_2' にある列 '選手名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_2.選手名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 投球回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_2.投球回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_2' にある列 '投球回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_2.投球回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打者数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_2.打者数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_2' にある列 '打者数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_2.打者数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 安打数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_2.安打数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_2' にある列 '安打数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_2.安打数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 本塁打() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_2.本塁打Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_2' にある列 '本塁打' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_2.本塁打Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 三振() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_2.三振Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_2' にある列 '三振' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_2.三振Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 四球() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_2.四球Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_2' にある列 '四球' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_2.四球Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 死球() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_2.死球Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_2' にある列 '死球' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_2.死球Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 犠打() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_2.犠打Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_2' にある列 '犠打' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_2.犠打Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 暴投() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_2.暴投Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_2' にある列 '暴投' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_2.暴投Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 不正投球() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_2.不正投球Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_2' にある列 '不正投球' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_2.不正投球Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 失点() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_2.失点Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_2' にある列 '失点' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_2.失点Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 自責点() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_2.自責点Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_2' にある列 '自責点' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_2.自責点Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property チーム番号() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_2.チーム番号Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_2' にある列 'チーム番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_2.チーム番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 試合番号() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_2.試合番号Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_2' にある列 '試合番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_2.試合番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 背番号() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_2.背番号Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_2' にある列 '背番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_2.背番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 登板順() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_2.登板順Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_2' にある列 '登板順' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_2.登板順Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 犠飛() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_2.犠飛Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_2' にある列 '犠飛' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_2.犠飛Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 通算防御率() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_2.通算防御率Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_2' にある列 '通算防御率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_2.通算防御率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 投球回() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_2.投球回Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_2' にある列 '投球回' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_2.投球回Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 投球n() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_2.投球nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_2' にある列 '投球n' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_2.投球nColumn) = value
            End Set
        End Property
    End Class
    
End Class
