Option Strict Off
Option Explicit On

Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    
    Partial Public Class dtSBR008Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set試合時間Null()
            Me(Me.tabledtSBR008.試合時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻チーム番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.先攻チーム番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻チーム番号Null()
            Me(Me.tabledtSBR008.先攻チーム番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻チーム名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.先攻チーム名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻チーム名Null()
            Me(Me.tabledtSBR008.先攻チーム名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻1回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.先攻1回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻1回Null()
            Me(Me.tabledtSBR008.先攻1回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻2回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.先攻2回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻2回Null()
            Me(Me.tabledtSBR008.先攻2回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻3回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.先攻3回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻3回Null()
            Me(Me.tabledtSBR008.先攻3回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻4回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.先攻4回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻4回Null()
            Me(Me.tabledtSBR008.先攻4回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻5回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.先攻5回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻5回Null()
            Me(Me.tabledtSBR008.先攻5回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻6回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.先攻6回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻6回Null()
            Me(Me.tabledtSBR008.先攻6回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻7回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.先攻7回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻7回Null()
            Me(Me.tabledtSBR008.先攻7回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻8回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.先攻8回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻8回Null()
            Me(Me.tabledtSBR008.先攻8回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻9回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.先攻9回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻9回Null()
            Me(Me.tabledtSBR008.先攻9回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻10回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.先攻10回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻10回Null()
            Me(Me.tabledtSBR008.先攻10回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻11回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.先攻11回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻11回Null()
            Me(Me.tabledtSBR008.先攻11回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻12回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.先攻12回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻12回Null()
            Me(Me.tabledtSBR008.先攻12回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻13回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.先攻13回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻13回Null()
            Me(Me.tabledtSBR008.先攻13回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻14回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.先攻14回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻14回Null()
            Me(Me.tabledtSBR008.先攻14回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻チーム番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.後攻チーム番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻チーム番号Null()
            Me(Me.tabledtSBR008.後攻チーム番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻チーム名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.後攻チーム名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻チーム名Null()
            Me(Me.tabledtSBR008.後攻チーム名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻1回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.後攻1回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻1回Null()
            Me(Me.tabledtSBR008.後攻1回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻2回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.後攻2回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻2回Null()
            Me(Me.tabledtSBR008.後攻2回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻3回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.後攻3回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻3回Null()
            Me(Me.tabledtSBR008.後攻3回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻4回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.後攻4回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻4回Null()
            Me(Me.tabledtSBR008.後攻4回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻5回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.後攻5回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻5回Null()
            Me(Me.tabledtSBR008.後攻5回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻6回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.後攻6回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻6回Null()
            Me(Me.tabledtSBR008.後攻6回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻7回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.後攻7回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻7回Null()
            Me(Me.tabledtSBR008.後攻7回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻8回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.後攻8回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻8回Null()
            Me(Me.tabledtSBR008.後攻8回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻9回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.後攻9回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻9回Null()
            Me(Me.tabledtSBR008.後攻9回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻10回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.後攻10回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻10回Null()
            Me(Me.tabledtSBR008.後攻10回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻11回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.後攻11回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻11回Null()
            Me(Me.tabledtSBR008.後攻11回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻12回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.後攻12回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻12回Null()
            Me(Me.tabledtSBR008.後攻12回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻13回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.後攻13回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻13回Null()
            Me(Me.tabledtSBR008.後攻13回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻14回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.後攻14回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻14回Null()
            Me(Me.tabledtSBR008.後攻14回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻安打数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.先攻安打数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻安打数Null()
            Me(Me.tabledtSBR008.先攻安打数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻安打数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.後攻安打数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻安打数Null()
            Me(Me.tabledtSBR008.後攻安打数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻失策数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.先攻失策数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻失策数Null()
            Me(Me.tabledtSBR008.先攻失策数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻失策数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.後攻失策数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻失策数Null()
            Me(Me.tabledtSBR008.後攻失策数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻投手Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.先攻投手Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻投手Null()
            Me(Me.tabledtSBR008.先攻投手Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻捕手Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.先攻捕手Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻捕手Null()
            Me(Me.tabledtSBR008.先攻捕手Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻本塁打Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.先攻本塁打Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻本塁打Null()
            Me(Me.tabledtSBR008.先攻本塁打Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻三塁打Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.先攻三塁打Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻三塁打Null()
            Me(Me.tabledtSBR008.先攻三塁打Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻二塁打Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.先攻二塁打Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻二塁打Null()
            Me(Me.tabledtSBR008.先攻二塁打Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻投手Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.後攻投手Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻投手Null()
            Me(Me.tabledtSBR008.後攻投手Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻捕手Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.後攻捕手Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻捕手Null()
            Me(Me.tabledtSBR008.後攻捕手Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻本塁打Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.後攻本塁打Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻本塁打Null()
            Me(Me.tabledtSBR008.後攻本塁打Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻三塁打Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.後攻三塁打Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻三塁打Null()
            Me(Me.tabledtSBR008.後攻三塁打Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻二塁打Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.後攻二塁打Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻二塁打Null()
            Me(Me.tabledtSBR008.後攻二塁打Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is戦評タイトルNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.戦評タイトルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set戦評タイトルNull()
            Me(Me.tabledtSBR008.戦評タイトルColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is戦評内容Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.戦評内容Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set戦評内容Null()
            Me(Me.tabledtSBR008.戦評内容Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is球審Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.球審Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set球審Null()
            Me(Me.tabledtSBR008.球審Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is一塁塁審Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.一塁塁審Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set一塁塁審Null()
            Me(Me.tabledtSBR008.一塁塁審Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is二塁塁審Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.二塁塁審Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set二塁塁審Null()
            Me(Me.tabledtSBR008.二塁塁審Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is三塁塁審Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.三塁塁審Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set三塁塁審Null()
            Me(Me.tabledtSBR008.三塁塁審Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is記録員Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.記録員Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set記録員Null()
            Me(Me.tabledtSBR008.記録員Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is放送員Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.放送員Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set放送員Null()
            Me(Me.tabledtSBR008.放送員Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is副審1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.副審1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set副審1Null()
            Me(Me.tabledtSBR008.副審1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is副審2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.副審2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set副審2Null()
            Me(Me.tabledtSBR008.副審2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is球審カナNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.球審カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set球審カナNull()
            Me(Me.tabledtSBR008.球審カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is一塁塁審カナNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.一塁塁審カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set一塁塁審カナNull()
            Me(Me.tabledtSBR008.一塁塁審カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is二塁塁審カナNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.二塁塁審カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set二塁塁審カナNull()
            Me(Me.tabledtSBR008.二塁塁審カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is三塁塁審カナNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.三塁塁審カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set三塁塁審カナNull()
            Me(Me.tabledtSBR008.三塁塁審カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is記録員カナNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.記録員カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set記録員カナNull()
            Me(Me.tabledtSBR008.記録員カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is放送員カナNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.放送員カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set放送員カナNull()
            Me(Me.tabledtSBR008.放送員カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is副審1カナNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.副審1カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set副審1カナNull()
            Me(Me.tabledtSBR008.副審1カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is副審2カナNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.副審2カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set副審2カナNull()
            Me(Me.tabledtSBR008.副審2カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsコメントNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.コメントColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetコメントNull()
            Me(Me.tabledtSBR008.コメントColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻得点合計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.先攻得点合計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻得点合計Null()
            Me(Me.tabledtSBR008.先攻得点合計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻得点合計Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.後攻得点合計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻得点合計Null()
            Me(Me.tabledtSBR008.後攻得点合計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isimg01Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.img01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setimg01Null()
            Me(Me.tabledtSBR008.img01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isimg02Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.img02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setimg02Null()
            Me(Me.tabledtSBR008.img02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isimg03Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.img03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setimg03Null()
            Me(Me.tabledtSBR008.img03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isimg04Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.img04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setimg04Null()
            Me(Me.tabledtSBR008.img04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isimg05Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.img05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setimg05Null()
            Me(Me.tabledtSBR008.img05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻勝敗Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR008.先攻勝敗Column)
        End Function
        
    End Class

End Class
