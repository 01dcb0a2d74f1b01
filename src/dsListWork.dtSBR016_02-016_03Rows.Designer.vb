Option Strict Off
Option Explicit On

Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR016_02Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSBR016_02 = CType(Me.Table,dtSBR016_02DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KUBUN() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_02.KUBUNColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_02' にある列 'KUBUN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_02.KUBUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NENDO() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_02.NENDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_02' にある列 'NENDO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_02.NENDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAIKAIMEI() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_02.TAIKAIMEIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_02' にある列 'TAIKAIMEI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_02.TAIKAIMEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOUMOKU() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_02.KOUMOKUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_02' にある列 'KOUMOKU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_02.KOUMOKUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOUMOKU_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_02.KOUMOKU_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_02' にある列 'KOUMOKU_ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_02.KOUMOKU_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOUMOKU_KUBUN() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_02.KOUMOKU_KUBUNColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_02' にある列 'KOUMOKU_KUBUN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_02.KOUMOKU_KUBUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIAI_BANGO() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_02.SHIAI_BANGOColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_02' にある列 'SHIAI_BANGO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_02.SHIAI_BANGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KIROKU() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_02.KIROKUColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_02' にある列 'KIROKU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_02.KIROKUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KIROKURITU() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_02.KIROKURITUColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_02' にある列 'KIROKURITU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_02.KIROKURITUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JIKAN() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_02.JIKANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_02' にある列 'JIKAN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_02.JIKANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEAM_NAME1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_02.TEAM_NAME1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_02' にある列 'TEAM_NAME1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_02.TEAM_NAME1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEAM_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_02.TEAM_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_02' にある列 'TEAM_NAME2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_02.TEAM_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAKI_GOUKEI() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_02.SAKI_GOUKEIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_02' にある列 'SAKI_GOUKEI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_02.SAKI_GOUKEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATO_GOUKEI() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_02.ATO_GOUKEIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_02' にある列 'ATO_GOUKEI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_02.ATO_GOUKEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KIROKU_HYOJI() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_02.KIROKU_HYOJIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_02' にある列 'KIROKU_HYOJI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_02.KIROKU_HYOJIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ININNG() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_02.ININNGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_02' にある列 'ININNG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_02.ININNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECORD_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_02.RECORD_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_02' にある列 'RECORD_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_02.RECORD_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECORD_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_02.RECORD_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_02' にある列 'RECORD_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_02.RECORD_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TITLE() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_02.TITLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_02' にある列 'TITLE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_02.TITLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKUBUNNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_02.KUBUNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKUBUNNull()
            Me(Me.tabledtSBR016_02.KUBUNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNENDONull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_02.NENDOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNENDONull()
            Me(Me.tabledtSBR016_02.NENDOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAIKAIMEINull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_02.TAIKAIMEIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAIKAIMEINull()
            Me(Me.tabledtSBR016_02.TAIKAIMEIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOUMOKUNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_02.KOUMOKUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOUMOKUNull()
            Me(Me.tabledtSBR016_02.KOUMOKUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOUMOKU_IDNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_02.KOUMOKU_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOUMOKU_IDNull()
            Me(Me.tabledtSBR016_02.KOUMOKU_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOUMOKU_KUBUNNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_02.KOUMOKU_KUBUNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOUMOKU_KUBUNNull()
            Me(Me.tabledtSBR016_02.KOUMOKU_KUBUNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIAI_BANGONull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_02.SHIAI_BANGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIAI_BANGONull()
            Me(Me.tabledtSBR016_02.SHIAI_BANGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKIROKUNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_02.KIROKUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKIROKUNull()
            Me(Me.tabledtSBR016_02.KIROKUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKIROKURITUNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_02.KIROKURITUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKIROKURITUNull()
            Me(Me.tabledtSBR016_02.KIROKURITUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJIKANNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_02.JIKANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJIKANNull()
            Me(Me.tabledtSBR016_02.JIKANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEAM_NAME1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_02.TEAM_NAME1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEAM_NAME1Null()
            Me(Me.tabledtSBR016_02.TEAM_NAME1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEAM_NAME2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_02.TEAM_NAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEAM_NAME2Null()
            Me(Me.tabledtSBR016_02.TEAM_NAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAKI_GOUKEINull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_02.SAKI_GOUKEIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAKI_GOUKEINull()
            Me(Me.tabledtSBR016_02.SAKI_GOUKEIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATO_GOUKEINull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_02.ATO_GOUKEIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATO_GOUKEINull()
            Me(Me.tabledtSBR016_02.ATO_GOUKEIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKIROKU_HYOJINull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_02.KIROKU_HYOJIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKIROKU_HYOJINull()
            Me(Me.tabledtSBR016_02.KIROKU_HYOJIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsININNGNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_02.ININNGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetININNGNull()
            Me(Me.tabledtSBR016_02.ININNGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECORD_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_02.RECORD_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECORD_1Null()
            Me(Me.tabledtSBR016_02.RECORD_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECORD_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_02.RECORD_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECORD_2Null()
            Me(Me.tabledtSBR016_02.RECORD_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTITLENull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_02.TITLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTITLENull()
            Me(Me.tabledtSBR016_02.TITLEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtSBR016_03Row
        Inherits Global.System.Data.DataRow
        
        Private tabledtSBR016_03 As dtSBR016_03DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSBR016_03 = CType(Me.Table,dtSBR016_03DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KUBUN() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_03.KUBUNColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_03' にある列 'KUBUN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_03.KUBUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NENDO() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_03.NENDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_03' にある列 'NENDO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_03.NENDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAIKAIMEI() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_03.TAIKAIMEIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_03' にある列 'TAIKAIMEI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_03.TAIKAIMEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOUMOKU() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_03.KOUMOKUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_03' にある列 'KOUMOKU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_03.KOUMOKUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOUMOKU_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_03.KOUMOKU_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_03' にある列 'KOUMOKU_ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_03.KOUMOKU_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOUMOKU_KUBUN() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_03.KOUMOKU_KUBUNColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_03' にある列 'KOUMOKU_KUBUN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_03.KOUMOKU_KUBUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIAI_BANGO() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_03.SHIAI_BANGOColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_03' にある列 'SHIAI_BANGO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_03.SHIAI_BANGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KIROKU() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_03.KIROKUColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_03' にある列 'KIROKU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_03.KIROKUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KIROKURITU() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_03.KIROKURITUColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_03' にある列 'KIROKURITU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_03.KIROKURITUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JIKAN() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_03.JIKANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_03' にある列 'JIKAN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_03.JIKANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEAM_NAME1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_03.TEAM_NAME1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_03' にある列 'TEAM_NAME1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_03.TEAM_NAME1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
