Option Strict Off
Option Explicit On

Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR020_3Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別1_2Null()
            Me(Me.tabledtSBR020_3.成績種別1_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績1_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績1_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績1_2Null()
            Me(Me.tabledtSBR020_3.成績1_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別2_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別2_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別2_1Null()
            Me(Me.tabledtSBR020_3.成績種別2_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績2_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績2_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績2_1Null()
            Me(Me.tabledtSBR020_3.成績2_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別2_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別2_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別2_2Null()
            Me(Me.tabledtSBR020_3.成績種別2_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績2_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績2_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績2_2Null()
            Me(Me.tabledtSBR020_3.成績2_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別3_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別3_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別3_1Null()
            Me(Me.tabledtSBR020_3.成績種別3_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績3_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績3_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績3_1Null()
            Me(Me.tabledtSBR020_3.成績3_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別3_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別3_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別3_2Null()
            Me(Me.tabledtSBR020_3.成績種別3_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績3_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績3_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績3_2Null()
            Me(Me.tabledtSBR020_3.成績3_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別4_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別4_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別4_1Null()
            Me(Me.tabledtSBR020_3.成績種別4_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績4_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績4_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績4_1Null()
            Me(Me.tabledtSBR020_3.成績4_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別4_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別4_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別4_2Null()
            Me(Me.tabledtSBR020_3.成績種別4_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績4_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績4_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績4_2Null()
            Me(Me.tabledtSBR020_3.成績4_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別5_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別5_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別5_1Null()
            Me(Me.tabledtSBR020_3.成績種別5_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績5_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績5_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績5_1Null()
            Me(Me.tabledtSBR020_3.成績5_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別5_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別5_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別5_2Null()
            Me(Me.tabledtSBR020_3.成績種別5_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績5_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績5_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績5_2Null()
            Me(Me.tabledtSBR020_3.成績5_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別6_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別6_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別6_1Null()
            Me(Me.tabledtSBR020_3.成績種別6_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績6_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績6_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績6_1Null()
            Me(Me.tabledtSBR020_3.成績6_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別6_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別6_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別6_2Null()
            Me(Me.tabledtSBR020_3.成績種別6_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績6_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績6_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績6_2Null()
            Me(Me.tabledtSBR020_3.成績6_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別7_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別7_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別7_1Null()
            Me(Me.tabledtSBR020_3.成績種別7_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績7_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績7_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績7_1Null()
            Me(Me.tabledtSBR020_3.成績7_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別7_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別7_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別7_2Null()
            Me(Me.tabledtSBR020_3.成績種別7_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績7_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績7_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績7_2Null()
            Me(Me.tabledtSBR020_3.成績7_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別8_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別8_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別8_1Null()
            Me(Me.tabledtSBR020_3.成績種別8_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績8_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績8_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績8_1Null()
            Me(Me.tabledtSBR020_3.成績8_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別8_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別8_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別8_2Null()
            Me(Me.tabledtSBR020_3.成績種別8_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績8_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績8_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績8_2Null()
            Me(Me.tabledtSBR020_3.成績8_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別9_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別9_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別9_1Null()
            Me(Me.tabledtSBR020_3.成績種別9_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績9_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績9_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績9_1Null()
            Me(Me.tabledtSBR020_3.成績9_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別9_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別9_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別9_2Null()
            Me(Me.tabledtSBR020_3.成績種別9_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績9_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績9_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績9_2Null()
            Me(Me.tabledtSBR020_3.成績9_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別10_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別10_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別10_1Null()
            Me(Me.tabledtSBR020_3.成績種別10_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績10_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績10_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績10_1Null()
            Me(Me.tabledtSBR020_3.成績10_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別10_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別10_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別10_2Null()
            Me(Me.tabledtSBR020_3.成績種別10_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績10_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績10_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績10_2Null()
            Me(Me.tabledtSBR020_3.成績10_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別11_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別11_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別11_1Null()
            Me(Me.tabledtSBR020_3.成績種別11_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績11_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績11_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績11_1Null()
            Me(Me.tabledtSBR020_3.成績11_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別11_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別11_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別11_2Null()
            Me(Me.tabledtSBR020_3.成績種別11_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績11_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績11_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績11_2Null()
            Me(Me.tabledtSBR020_3.成績11_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別12_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別12_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別12_1Null()
            Me(Me.tabledtSBR020_3.成績種別12_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績12_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績12_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績12_1Null()
            Me(Me.tabledtSBR020_3.成績12_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別12_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別12_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別12_2Null()
            Me(Me.tabledtSBR020_3.成績種別12_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績12_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績12_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績12_2Null()
            Me(Me.tabledtSBR020_3.成績12_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別13_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別13_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別13_1Null()
            Me(Me.tabledtSBR020_3.成績種別13_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績13_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績13_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績13_1Null()
            Me(Me.tabledtSBR020_3.成績13_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別13_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別13_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別13_2Null()
            Me(Me.tabledtSBR020_3.成績種別13_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績13_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績13_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績13_2Null()
            Me(Me.tabledtSBR020_3.成績13_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別14_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別14_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別14_1Null()
            Me(Me.tabledtSBR020_3.成績種別14_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績14_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績14_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績14_1Null()
            Me(Me.tabledtSBR020_3.成績14_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績種別14_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績種別14_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績種別14_2Null()
            Me(Me.tabledtSBR020_3.成績種別14_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is成績14_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.成績14_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set成績14_2Null()
            Me(Me.tabledtSBR020_3.成績14_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is背番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.背番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set背番号Null()
            Me(Me.tabledtSBR020_3.背番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isチーム番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.チーム番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setチーム番号Null()
            Me(Me.tabledtSBR020_3.チーム番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is試合番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.試合番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set試合番号Null()
            Me(Me.tabledtSBR020_3.試合番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先発Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.先発Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先発Null()
            Me(Me.tabledtSBR020_3.先発Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is通算打率Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_3.通算打率Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set通算打率Null()
            Me(Me.tabledtSBR020_3.通算打率Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtSBR020_4Row
        Inherits Global.System.Data.DataRow
        
        Private tabledtSBR020_4 As dtSBR020_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSBR020_4 = CType(Me.Table,dtSBR020_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 選手名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_4.選手名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_4' にある列 '選手名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_4.選手名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 投球回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_4.投球回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_4' にある列 '投球回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_4.投球回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 打者数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_4.打者数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_4' にある列 '打者数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_4.打者数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 安打数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_4.安打数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_4' にある列 '安打数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_4.安打数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 本塁打() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_4.本塁打Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_4' にある列 '本塁打' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_4.本塁打Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 三振() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_4.三振Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_4' にある列 '三振' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_4.三振Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 四球() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR020_4.四球Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_4' にある列 '四球' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR020_4.四球Column) = value
            End Set
        End Property
        
    End Class
    
End Class
