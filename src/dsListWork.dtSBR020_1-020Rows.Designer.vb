Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet

    Partial Public Class dtSBR020_1Row
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is選手名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.選手名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set選手名Null()
            Me(Me.tabledtSBR020_1.選手名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is打席数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.打席数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set打席数Null()
            Me(Me.tabledtSBR020_1.打席数Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is安打数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.安打数Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set安打数Null()
            Me(Me.tabledtSBR020_1.安打数Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is打点Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.打点Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set打点Null()
            Me(Me.tabledtSBR020_1.打点Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別1_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別1_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別1_1Null()
            Me(Me.tabledtSBR020_1.成績種別1_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績1_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績1_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績1_1Null()
            Me(Me.tabledtSBR020_1.成績1_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別1_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別1_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別1_2Null()
            Me(Me.tabledtSBR020_1.成績種別1_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績1_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績1_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績1_2Null()
            Me(Me.tabledtSBR020_1.成績1_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別2_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別2_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別2_1Null()
            Me(Me.tabledtSBR020_1.成績種別2_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績2_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績2_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績2_1Null()
            Me(Me.tabledtSBR020_1.成績2_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別2_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別2_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別2_2Null()
            Me(Me.tabledtSBR020_1.成績種別2_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績2_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績2_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績2_2Null()
            Me(Me.tabledtSBR020_1.成績2_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別3_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別3_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別3_1Null()
            Me(Me.tabledtSBR020_1.成績種別3_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績3_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績3_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績3_1Null()
            Me(Me.tabledtSBR020_1.成績3_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別3_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別3_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別3_2Null()
            Me(Me.tabledtSBR020_1.成績種別3_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績3_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績3_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績3_2Null()
            Me(Me.tabledtSBR020_1.成績3_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別4_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別4_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別4_1Null()
            Me(Me.tabledtSBR020_1.成績種別4_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績4_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績4_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績4_1Null()
            Me(Me.tabledtSBR020_1.成績4_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別4_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別4_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別4_2Null()
            Me(Me.tabledtSBR020_1.成績種別4_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績4_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績4_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績4_2Null()
            Me(Me.tabledtSBR020_1.成績4_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別5_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別5_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別5_1Null()
            Me(Me.tabledtSBR020_1.成績種別5_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績5_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績5_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績5_1Null()
            Me(Me.tabledtSBR020_1.成績5_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別5_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別5_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別5_2Null()
            Me(Me.tabledtSBR020_1.成績種別5_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績5_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績5_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績5_2Null()
            Me(Me.tabledtSBR020_1.成績5_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別6_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別6_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別6_1Null()
            Me(Me.tabledtSBR020_1.成績種別6_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績6_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績6_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績6_1Null()
            Me(Me.tabledtSBR020_1.成績6_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別6_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別6_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別6_2Null()
            Me(Me.tabledtSBR020_1.成績種別6_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績6_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績6_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績6_2Null()
            Me(Me.tabledtSBR020_1.成績6_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別7_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別7_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別7_1Null()
            Me(Me.tabledtSBR020_1.成績種別7_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績7_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績7_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績7_1Null()
            Me(Me.tabledtSBR020_1.成績7_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別7_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別7_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別7_2Null()
            Me(Me.tabledtSBR020_1.成績種別7_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績7_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績7_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績7_2Null()
            Me(Me.tabledtSBR020_1.成績7_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別8_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別8_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別8_1Null()
            Me(Me.tabledtSBR020_1.成績種別8_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績8_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績8_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績8_1Null()
            Me(Me.tabledtSBR020_1.成績8_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別8_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別8_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別8_2Null()
            Me(Me.tabledtSBR020_1.成績種別8_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績8_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績8_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績8_2Null()
            Me(Me.tabledtSBR020_1.成績8_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別9_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別9_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別9_1Null()
            Me(Me.tabledtSBR020_1.成績種別9_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績9_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績9_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績9_1Null()
            Me(Me.tabledtSBR020_1.成績9_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別9_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別9_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別9_2Null()
            Me(Me.tabledtSBR020_1.成績種別9_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績9_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績9_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績9_2Null()
            Me(Me.tabledtSBR020_1.成績9_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別10_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別10_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別10_1Null()
            Me(Me.tabledtSBR020_1.成績種別10_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績10_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績10_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績10_1Null()
            Me(Me.tabledtSBR020_1.成績10_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別10_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別10_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別10_2Null()
            Me(Me.tabledtSBR020_1.成績種別10_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績10_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績10_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績10_2Null()
            Me(Me.tabledtSBR020_1.成績10_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別11_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別11_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別11_1Null()
            Me(Me.tabledtSBR020_1.成績種別11_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績11_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績11_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績11_1Null()
            Me(Me.tabledtSBR020_1.成績11_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別11_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別11_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別11_2Null()
            Me(Me.tabledtSBR020_1.成績種別11_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績11_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績11_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績11_2Null()
            Me(Me.tabledtSBR020_1.成績11_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別12_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別12_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別12_1Null()
            Me(Me.tabledtSBR020_1.成績種別12_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績12_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績12_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績12_1Null()
            Me(Me.tabledtSBR020_1.成績12_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別12_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別12_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別12_2Null()
            Me(Me.tabledtSBR020_1.成績種別12_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績12_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績12_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績12_2Null()
            Me(Me.tabledtSBR020_1.成績12_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別13_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別13_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別13_1Null()
            Me(Me.tabledtSBR020_1.成績種別13_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績13_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績13_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績13_1Null()
            Me(Me.tabledtSBR020_1.成績13_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別13_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別13_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別13_2Null()
            Me(Me.tabledtSBR020_1.成績種別13_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績13_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績13_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績13_2Null()
            Me(Me.tabledtSBR020_1.成績13_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別14_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別14_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別14_1Null()
            Me(Me.tabledtSBR020_1.成績種別14_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績14_1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績14_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績14_1Null()
            Me(Me.tabledtSBR020_1.成績14_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績種別14_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績種別14_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績種別14_2Null()
            Me(Me.tabledtSBR020_1.成績種別14_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is成績14_2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.成績14_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set成績14_2Null()
            Me(Me.tabledtSBR020_1.成績14_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is背番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.背番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set背番号Null()
            Me(Me.tabledtSBR020_1.背番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isチーム番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.チーム番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setチーム番号Null()
            Me(Me.tabledtSBR020_1.チーム番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is試合番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.試合番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set試合番号Null()
            Me(Me.tabledtSBR020_1.試合番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is先発Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.先発Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set先発Null()
            Me(Me.tabledtSBR020_1.先発Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is通算打率Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.通算打率Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set通算打率Null()
            Me(Me.tabledtSBR020_1.通算打率Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class dtSBR020Row
        Inherits Global.System.Data.DataRow

        Private tabledtSBR020 As dtSBR020DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSBR020 = CType(Me.Table, dtSBR020DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 試合番号() As Short
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020.試合番号Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020' にある列 '試合番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tabledtSBR020.試合番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 大会名() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020.大会名Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020' にある列 '大会名' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR020.大会名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 先攻チーム番号() As Short
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020.先攻チーム番号Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020' にある列 '先攻チーム番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tabledtSBR020.先攻チーム番号Column) = value
            End Set
        End Property

    End Class

End Class
