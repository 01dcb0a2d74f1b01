Option Strict Off
Option Explicit On

Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR015_03Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSBR015_03 = CType(Me.Table,dtSBR015_03DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property チーム番号() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_03.チーム番号Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_03' にある列 'チーム番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_03.チーム番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isチーム番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_03.チーム番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setチーム番号Null()
            Me(Me.tabledtSBR015_03.チーム番号Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtSBR015_06Row
        Inherits Global.System.Data.DataRow
        
        Private tabledtSBR015_06 As dtSBR015_06DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSBR015_06 = CType(Me.Table,dtSBR015_06DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property チーム番号() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_06.チーム番号Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_06' にある列 'チーム番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_06.チーム番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 試合番号() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR015_06.試合番号Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR015_06' にある列 '試合番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR015_06.試合番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isチーム番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_06.チーム番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setチーム番号Null()
            Me(Me.tabledtSBR015_06.チーム番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is試合番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR015_06.試合番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set試合番号Null()
            Me(Me.tabledtSBR015_06.試合番号Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtSBR016Row
        Inherits Global.System.Data.DataRow
        
        Private tabledtSBR016 As dtSBR016DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSBR016 = CType(Me.Table,dtSBR016DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KUBUN() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016.KUBUNColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016' にある列 'KUBUN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016.KUBUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NENDO() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016.NENDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016' にある列 'NENDO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016.NENDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TITLE() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016.TITLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016' にある列 'TITLE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016.TITLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKUBUNNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016.KUBUNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKUBUNNull()
            Me(Me.tabledtSBR016.KUBUNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNENDONull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016.NENDOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNENDONull()
            Me(Me.tabledtSBR016.NENDOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTITLENull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016.TITLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTITLENull()
            Me(Me.tabledtSBR016.TITLEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtSBR016_01Row
        Inherits Global.System.Data.DataRow
        
        Private tabledtSBR016_01 As dtSBR016_01DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSBR016_01 = CType(Me.Table,dtSBR016_01DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KUBUN() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_01.KUBUNColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_01' にある列 'KUBUN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_01.KUBUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NENDO() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_01.NENDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_01' にある列 'NENDO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_01.NENDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAIKAIMEI() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_01.TAIKAIMEIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_01' にある列 'TAIKAIMEI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_01.TAIKAIMEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOUMOKU() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_01.KOUMOKUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_01' にある列 'KOUMOKU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_01.KOUMOKUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOUMOKU_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_01.KOUMOKU_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_01' にある列 'KOUMOKU_ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_01.KOUMOKU_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOUMOKU_KUBUN() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_01.KOUMOKU_KUBUNColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_01' にある列 'KOUMOKU_KUBUN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_01.KOUMOKU_KUBUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHIAI_BANGO() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_01.SHIAI_BANGOColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_01' にある列 'SHIAI_BANGO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_01.SHIAI_BANGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KIROKU() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_01.KIROKUColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_01' にある列 'KIROKU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_01.KIROKUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KIROKURITU() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_01.KIROKURITUColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_01' にある列 'KIROKURITU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_01.KIROKURITUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JIKAN() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_01.JIKANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_01' にある列 'JIKAN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_01.JIKANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEAM_NAME1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_01.TEAM_NAME1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_01' にある列 'TEAM_NAME1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_01.TEAM_NAME1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEAM_NAME2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_01.TEAM_NAME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_01' にある列 'TEAM_NAME2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_01.TEAM_NAME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAKI_GOUKEI() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_01.SAKI_GOUKEIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_01' にある列 'SAKI_GOUKEI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_01.SAKI_GOUKEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATO_GOUKEI() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_01.ATO_GOUKEIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_01' にある列 'ATO_GOUKEI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_01.ATO_GOUKEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KIROKU_HYOJI() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_01.KIROKU_HYOJIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_01' にある列 'KIROKU_HYOJI' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_01.KIROKU_HYOJIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ININNG() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_01.ININNGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_01' にある列 'ININNG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_01.ININNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECORD_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_01.RECORD_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_01' にある列 'RECORD_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_01.RECORD_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECORD_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_01.RECORD_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_01' にある列 'RECORD_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_01.RECORD_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TITLE() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR016_01.TITLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR016_01' にある列 'TITLE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR016_01.TITLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKUBUNNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_01.KUBUNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKUBUNNull()
            Me(Me.tabledtSBR016_01.KUBUNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNENDONull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_01.NENDOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNENDONull()
            Me(Me.tabledtSBR016_01.NENDOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTAIKAIMEINull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_01.TAIKAIMEIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTAIKAIMEINull()
            Me(Me.tabledtSBR016_01.TAIKAIMEIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOUMOKUNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_01.KOUMOKUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOUMOKUNull()
            Me(Me.tabledtSBR016_01.KOUMOKUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOUMOKU_IDNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_01.KOUMOKU_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOUMOKU_IDNull()
            Me(Me.tabledtSBR016_01.KOUMOKU_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOUMOKU_KUBUNNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_01.KOUMOKU_KUBUNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOUMOKU_KUBUNNull()
            Me(Me.tabledtSBR016_01.KOUMOKU_KUBUNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHIAI_BANGONull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_01.SHIAI_BANGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHIAI_BANGONull()
            Me(Me.tabledtSBR016_01.SHIAI_BANGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKIROKUNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_01.KIROKUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKIROKUNull()
            Me(Me.tabledtSBR016_01.KIROKUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKIROKURITUNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_01.KIROKURITUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKIROKURITUNull()
            Me(Me.tabledtSBR016_01.KIROKURITUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJIKANNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_01.JIKANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJIKANNull()
            Me(Me.tabledtSBR016_01.JIKANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEAM_NAME1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_01.TEAM_NAME1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEAM_NAME1Null()
            Me(Me.tabledtSBR016_01.TEAM_NAME1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEAM_NAME2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_01.TEAM_NAME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEAM_NAME2Null()
            Me(Me.tabledtSBR016_01.TEAM_NAME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSAKI_GOUKEINull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_01.SAKI_GOUKEIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSAKI_GOUKEINull()
            Me(Me.tabledtSBR016_01.SAKI_GOUKEIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATO_GOUKEINull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_01.ATO_GOUKEIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATO_GOUKEINull()
            Me(Me.tabledtSBR016_01.ATO_GOUKEIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKIROKU_HYOJINull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_01.KIROKU_HYOJIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKIROKU_HYOJINull()
            Me(Me.tabledtSBR016_01.KIROKU_HYOJIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsININNGNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_01.ININNGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetININNGNull()
            Me(Me.tabledtSBR016_01.ININNGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECORD_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_01.RECORD_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECORD_1Null()
            Me(Me.tabledtSBR016_01.RECORD_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECORD_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_01.RECORD_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECORD_2Null()
            Me(Me.tabledtSBR016_01.RECORD_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTITLENull() As Boolean
            Return Me.IsNull(Me.tabledtSBR016_01.TITLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTITLENull()
            Me(Me.tabledtSBR016_01.TITLEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtSBR016_02Row
        Inherits Global.System.Data.DataRow
        
        Private tabledtSBR016_02 As dtSBR016_02DataTable
        
    End Class
    
End Class
