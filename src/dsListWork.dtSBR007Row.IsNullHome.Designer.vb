Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR007Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名１０Null()
            Me(Me.tabledtSBR007.後氏名１０Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名１１Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名１１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名１１Null()
            Me(Me.tabledtSBR007.後氏名１１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名１２Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名１２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名１２Null()
            Me(Me.tabledtSBR007.後氏名１２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名１３Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名１３Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名１３Null()
            Me(Me.tabledtSBR007.後氏名１３Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名１４Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名１４Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名１４Null()
            Me(Me.tabledtSBR007.後氏名１４Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名１５Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名１５Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名１５Null()
            Me(Me.tabledtSBR007.後氏名１５Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名１６Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名１６Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名１６Null()
            Me(Me.tabledtSBR007.後氏名１６Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名１７Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名１７Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名１７Null()
            Me(Me.tabledtSBR007.後氏名１７Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名１８Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名１８Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名１８Null()
            Me(Me.tabledtSBR007.後氏名１８Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名１９Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名１９Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名１９Null()
            Me(Me.tabledtSBR007.後氏名１９Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名２０Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名２０Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名２０Null()
            Me(Me.tabledtSBR007.後氏名２０Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名２１Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名２１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名２１Null()
            Me(Me.tabledtSBR007.後氏名２１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名２２Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名２２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名２２Null()
            Me(Me.tabledtSBR007.後氏名２２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名２３Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名２３Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名２３Null()
            Me(Me.tabledtSBR007.後氏名２３Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名２４Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名２４Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名２４Null()
            Me(Me.tabledtSBR007.後氏名２４Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名２５Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名２５Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名２５Null()
            Me(Me.tabledtSBR007.後氏名２５Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名２６Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名２６Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名２６Null()
            Me(Me.tabledtSBR007.後氏名２６Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名２７Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名２７Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名２７Null()
            Me(Me.tabledtSBR007.後氏名２７Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名２８Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名２８Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名２８Null()
            Me(Me.tabledtSBR007.後氏名２８Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名２９Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名２９Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名２９Null()
            Me(Me.tabledtSBR007.後氏名２９Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後氏名３０Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後氏名３０Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後氏名３０Null()
            Me(Me.tabledtSBR007.後氏名３０Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号１Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号１Null()
            Me(Me.tabledtSBR007.後背番号１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号２Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号２Null()
            Me(Me.tabledtSBR007.後背番号２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号３Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号３Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号３Null()
            Me(Me.tabledtSBR007.後背番号３Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号４Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号４Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号４Null()
            Me(Me.tabledtSBR007.後背番号４Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号５Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号５Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号５Null()
            Me(Me.tabledtSBR007.後背番号５Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号６Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号６Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号６Null()
            Me(Me.tabledtSBR007.後背番号６Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号７Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号７Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号７Null()
            Me(Me.tabledtSBR007.後背番号７Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号８Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号８Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号８Null()
            Me(Me.tabledtSBR007.後背番号８Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号９Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号９Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号９Null()
            Me(Me.tabledtSBR007.後背番号９Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号１０Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号１０Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号１０Null()
            Me(Me.tabledtSBR007.後背番号１０Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号１１Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号１１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号１１Null()
            Me(Me.tabledtSBR007.後背番号１１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号１２Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号１２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号１２Null()
            Me(Me.tabledtSBR007.後背番号１２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号１３Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号１３Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号１３Null()
            Me(Me.tabledtSBR007.後背番号１３Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号１４Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号１４Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号１４Null()
            Me(Me.tabledtSBR007.後背番号１４Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号１５Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号１５Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号１５Null()
            Me(Me.tabledtSBR007.後背番号１５Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号１６Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号１６Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号１６Null()
            Me(Me.tabledtSBR007.後背番号１６Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号１７Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号１７Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号１７Null()
            Me(Me.tabledtSBR007.後背番号１７Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号１８Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号１８Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号１８Null()
            Me(Me.tabledtSBR007.後背番号１８Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号１９Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号１９Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号１９Null()
            Me(Me.tabledtSBR007.後背番号１９Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号２０Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号２０Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号２０Null()
            Me(Me.tabledtSBR007.後背番号２０Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号２１Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号２１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号２１Null()
            Me(Me.tabledtSBR007.後背番号２１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号２２Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号２２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号２２Null()
            Me(Me.tabledtSBR007.後背番号２２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号２３Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号２３Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号２３Null()
            Me(Me.tabledtSBR007.後背番号２３Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号２４Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号２４Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号２４Null()
            Me(Me.tabledtSBR007.後背番号２４Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号２５Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号２５Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号２５Null()
            Me(Me.tabledtSBR007.後背番号２５Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号２６Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号２６Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号２６Null()
            Me(Me.tabledtSBR007.後背番号２６Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号２７Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号２７Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号２７Null()
            Me(Me.tabledtSBR007.後背番号２７Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号２８Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号２８Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号２８Null()
            Me(Me.tabledtSBR007.後背番号２８Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号２９Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号２９Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号２９Null()
            Me(Me.tabledtSBR007.後背番号２９Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後背番号３０Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後背番号３０Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後背番号３０Null()
            Me(Me.tabledtSBR007.後背番号３０Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後位置１Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後位置１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後位置１Null()
            Me(Me.tabledtSBR007.後位置１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後位置２Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後位置２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後位置２Null()
            Me(Me.tabledtSBR007.後位置２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後位置３Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後位置３Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後位置３Null()
            Me(Me.tabledtSBR007.後位置３Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後位置４Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後位置４Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後位置４Null()
            Me(Me.tabledtSBR007.後位置４Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後位置５Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後位置５Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後位置５Null()
            Me(Me.tabledtSBR007.後位置５Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後位置６Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後位置６Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後位置６Null()
            Me(Me.tabledtSBR007.後位置６Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後位置７Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後位置７Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後位置７Null()
            Me(Me.tabledtSBR007.後位置７Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後位置８Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後位置８Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後位置８Null()
            Me(Me.tabledtSBR007.後位置８Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後位置９Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後位置９Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後位置９Null()
            Me(Me.tabledtSBR007.後位置９Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後位置１０Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後位置１０Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後位置１０Null()
            Me(Me.tabledtSBR007.後位置１０Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名１Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名１Null()
            Me(Me.tabledtSBR007.後仮名１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名２Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名２Null()
            Me(Me.tabledtSBR007.後仮名２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名３Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名３Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名３Null()
            Me(Me.tabledtSBR007.後仮名３Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名４Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名４Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名４Null()
            Me(Me.tabledtSBR007.後仮名４Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名５Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名５Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名５Null()
            Me(Me.tabledtSBR007.後仮名５Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名６Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名６Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名６Null()
            Me(Me.tabledtSBR007.後仮名６Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名７Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名７Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名７Null()
            Me(Me.tabledtSBR007.後仮名７Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名８Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名８Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名８Null()
            Me(Me.tabledtSBR007.後仮名８Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名９Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名９Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名９Null()
            Me(Me.tabledtSBR007.後仮名９Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名１０Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名１０Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名１０Null()
            Me(Me.tabledtSBR007.後仮名１０Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名１１Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名１１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名１１Null()
            Me(Me.tabledtSBR007.後仮名１１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名１２Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名１２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後仮名１２Null()
            Me(Me.tabledtSBR007.後仮名１２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後仮名１３Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後仮名１３Column)
        End Function
        
    End Class
    
End Class
