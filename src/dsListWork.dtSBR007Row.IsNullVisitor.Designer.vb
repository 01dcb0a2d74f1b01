Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR007Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号７Null()
            Me(Me.tabledtSBR007.先背番号７Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号８Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号８Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号８Null()
            Me(Me.tabledtSBR007.先背番号８Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号９Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号９Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号９Null()
            Me(Me.tabledtSBR007.先背番号９Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号１０Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号１０Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号１０Null()
            Me(Me.tabledtSBR007.先背番号１０Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号１１Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号１１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号１１Null()
            Me(Me.tabledtSBR007.先背番号１１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号１２Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号１２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号１２Null()
            Me(Me.tabledtSBR007.先背番号１２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号１３Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号１３Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号１３Null()
            Me(Me.tabledtSBR007.先背番号１３Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号１４Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号１４Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号１４Null()
            Me(Me.tabledtSBR007.先背番号１４Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号１５Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号１５Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号１５Null()
            Me(Me.tabledtSBR007.先背番号１５Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号１６Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号１６Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号１６Null()
            Me(Me.tabledtSBR007.先背番号１６Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号１７Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号１７Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号１７Null()
            Me(Me.tabledtSBR007.先背番号１７Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号１８Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号１８Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号１８Null()
            Me(Me.tabledtSBR007.先背番号１８Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号１９Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号１９Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号１９Null()
            Me(Me.tabledtSBR007.先背番号１９Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号２０Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号２０Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号２０Null()
            Me(Me.tabledtSBR007.先背番号２０Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号２１Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号２１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号２１Null()
            Me(Me.tabledtSBR007.先背番号２１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号２２Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号２２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号２２Null()
            Me(Me.tabledtSBR007.先背番号２２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号２３Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号２３Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号２３Null()
            Me(Me.tabledtSBR007.先背番号２３Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号２４Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号２４Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号２４Null()
            Me(Me.tabledtSBR007.先背番号２４Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号２５Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号２５Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号２５Null()
            Me(Me.tabledtSBR007.先背番号２５Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号２６Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号２６Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号２６Null()
            Me(Me.tabledtSBR007.先背番号２６Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号２７Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号２７Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号２７Null()
            Me(Me.tabledtSBR007.先背番号２７Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号２８Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号２８Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号２８Null()
            Me(Me.tabledtSBR007.先背番号２８Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号２９Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号２９Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号２９Null()
            Me(Me.tabledtSBR007.先背番号２９Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号３０Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号３０Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号３０Null()
            Me(Me.tabledtSBR007.先背番号３０Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先位置１Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先位置１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先位置１Null()
            Me(Me.tabledtSBR007.先位置１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先位置２Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先位置２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先位置２Null()
            Me(Me.tabledtSBR007.先位置２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先位置３Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先位置３Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先位置３Null()
            Me(Me.tabledtSBR007.先位置３Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先位置４Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先位置４Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先位置４Null()
            Me(Me.tabledtSBR007.先位置４Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先位置５Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先位置５Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先位置５Null()
            Me(Me.tabledtSBR007.先位置５Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先位置６Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先位置６Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先位置６Null()
            Me(Me.tabledtSBR007.先位置６Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先位置７Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先位置７Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先位置７Null()
            Me(Me.tabledtSBR007.先位置７Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先位置８Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先位置８Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先位置８Null()
            Me(Me.tabledtSBR007.先位置８Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先位置９Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先位置９Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先位置９Null()
            Me(Me.tabledtSBR007.先位置９Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先位置１０Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先位置１０Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先位置１０Null()
            Me(Me.tabledtSBR007.先位置１０Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名１Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名１Null()
            Me(Me.tabledtSBR007.先仮名１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名２Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名２Null()
            Me(Me.tabledtSBR007.先仮名２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名３Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名３Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名３Null()
            Me(Me.tabledtSBR007.先仮名３Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名４Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名４Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名４Null()
            Me(Me.tabledtSBR007.先仮名４Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名５Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名５Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名５Null()
            Me(Me.tabledtSBR007.先仮名５Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名６Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名６Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名６Null()
            Me(Me.tabledtSBR007.先仮名６Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名７Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名７Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名７Null()
            Me(Me.tabledtSBR007.先仮名７Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名８Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名８Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名８Null()
            Me(Me.tabledtSBR007.先仮名８Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名９Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名９Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名９Null()
            Me(Me.tabledtSBR007.先仮名９Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名１０Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名１０Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名１０Null()
            Me(Me.tabledtSBR007.先仮名１０Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名１１Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名１１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名１１Null()
            Me(Me.tabledtSBR007.先仮名１１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名１２Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名１２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名１２Null()
            Me(Me.tabledtSBR007.先仮名１２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名１３Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名１３Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名１３Null()
            Me(Me.tabledtSBR007.先仮名１３Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名１４Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名１４Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名１４Null()
            Me(Me.tabledtSBR007.先仮名１４Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名１５Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名１５Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名１５Null()
            Me(Me.tabledtSBR007.先仮名１５Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名１６Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名１６Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名１６Null()
            Me(Me.tabledtSBR007.先仮名１６Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名１７Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名１７Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名１７Null()
            Me(Me.tabledtSBR007.先仮名１７Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名１８Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名１８Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名１８Null()
            Me(Me.tabledtSBR007.先仮名１８Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名１９Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名１９Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名１９Null()
            Me(Me.tabledtSBR007.先仮名１９Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名２０Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名２０Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名２０Null()
            Me(Me.tabledtSBR007.先仮名２０Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名２１Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名２１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名２１Null()
            Me(Me.tabledtSBR007.先仮名２１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名２２Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名２２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名２２Null()
            Me(Me.tabledtSBR007.先仮名２２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名２３Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名２３Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名２３Null()
            Me(Me.tabledtSBR007.先仮名２３Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名２４Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名２４Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名２４Null()
            Me(Me.tabledtSBR007.先仮名２４Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名２５Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名２５Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名２５Null()
            Me(Me.tabledtSBR007.先仮名２５Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名２６Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名２６Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名２６Null()
            Me(Me.tabledtSBR007.先仮名２６Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名２７Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名２７Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名２７Null()
            Me(Me.tabledtSBR007.先仮名２７Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名２８Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名２８Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名２８Null()
            Me(Me.tabledtSBR007.先仮名２８Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名２９Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名２９Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名２９Null()
            Me(Me.tabledtSBR007.先仮名２９Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先仮名３０Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先仮名３０Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先仮名３０Null()
            Me(Me.tabledtSBR007.先仮名３０Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名１Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名１Null()
            Me(Me.tabledtSBR007.後氏名１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名２Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名２Null()
            Me(Me.tabledtSBR007.後氏名２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名３Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名３Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名３Null()
            Me(Me.tabledtSBR007.後氏名３Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名４Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名４Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名４Null()
            Me(Me.tabledtSBR007.後氏名４Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名５Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名５Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名５Null()
            Me(Me.tabledtSBR007.後氏名５Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名６Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名６Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名６Null()
            Me(Me.tabledtSBR007.後氏名６Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名７Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名７Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名７Null()
            Me(Me.tabledtSBR007.後氏名７Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名８Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名８Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名８Null()
            Me(Me.tabledtSBR007.後氏名８Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名９Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名９Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名９Null()
            Me(Me.tabledtSBR007.後氏名９Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名１０Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名１０Column)
        End Function
        
    End Class
    
End Class
