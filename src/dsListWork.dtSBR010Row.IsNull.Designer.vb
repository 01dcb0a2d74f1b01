Option Strict Off
Option Explicit On

Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dtSBR010Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is大会名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.大会名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set大会名Null()
            Me(Me.tabledtSBR010.大会名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is試合番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.試合番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set試合番号Null()
            Me(Me.tabledtSBR010.試合番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is第ｎ節大会Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.第ｎ節大会Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set第ｎ節大会Null()
            Me(Me.tabledtSBR010.第ｎ節大会Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is年月日Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.年月日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set年月日Null()
            Me(Me.tabledtSBR010.年月日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is第ｎ試合Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.第ｎ試合Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set第ｎ試合Null()
            Me(Me.tabledtSBR010.第ｎ試合Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is会場Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.会場Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set会場Null()
            Me(Me.tabledtSBR010.会場Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is開始時間Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.開始時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set開始時間Null()
            Me(Me.tabledtSBR010.開始時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is終了時間Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.終了時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set終了時間Null()
            Me(Me.tabledtSBR010.終了時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is中断時間Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.中断時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set中断時間Null()
            Me(Me.tabledtSBR010.中断時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is試合時間Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.試合時間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set試合時間Null()
            Me(Me.tabledtSBR010.試合時間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻チーム番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.先攻チーム番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻チーム番号Null()
            Me(Me.tabledtSBR010.先攻チーム番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻チーム名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.先攻チーム名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻チーム名Null()
            Me(Me.tabledtSBR010.先攻チーム名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻1回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.先攻1回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻1回Null()
            Me(Me.tabledtSBR010.先攻1回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻2回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.先攻2回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻2回Null()
            Me(Me.tabledtSBR010.先攻2回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻3回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.先攻3回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻3回Null()
            Me(Me.tabledtSBR010.先攻3回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻4回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.先攻4回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻4回Null()
            Me(Me.tabledtSBR010.先攻4回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻5回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.先攻5回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻5回Null()
            Me(Me.tabledtSBR010.先攻5回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻6回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.先攻6回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻6回Null()
            Me(Me.tabledtSBR010.先攻6回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻7回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.先攻7回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻7回Null()
            Me(Me.tabledtSBR010.先攻7回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻8回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.先攻8回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻8回Null()
            Me(Me.tabledtSBR010.先攻8回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻9回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.先攻9回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻9回Null()
            Me(Me.tabledtSBR010.先攻9回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻10回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.先攻10回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻10回Null()
            Me(Me.tabledtSBR010.先攻10回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻11回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.先攻11回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻11回Null()
            Me(Me.tabledtSBR010.先攻11回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻12回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.先攻12回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻12回Null()
            Me(Me.tabledtSBR010.先攻12回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻13回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.先攻13回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻13回Null()
            Me(Me.tabledtSBR010.先攻13回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻14回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.先攻14回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻14回Null()
            Me(Me.tabledtSBR010.先攻14回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻チーム番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.後攻チーム番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻チーム番号Null()
            Me(Me.tabledtSBR010.後攻チーム番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻チーム名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.後攻チーム名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻チーム名Null()
            Me(Me.tabledtSBR010.後攻チーム名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻1回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.後攻1回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻1回Null()
            Me(Me.tabledtSBR010.後攻1回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻2回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.後攻2回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻2回Null()
            Me(Me.tabledtSBR010.後攻2回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻3回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.後攻3回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻3回Null()
            Me(Me.tabledtSBR010.後攻3回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻4回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.後攻4回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻4回Null()
            Me(Me.tabledtSBR010.後攻4回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻5回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.後攻5回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻5回Null()
            Me(Me.tabledtSBR010.後攻5回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻6回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.後攻6回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻6回Null()
            Me(Me.tabledtSBR010.後攻6回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻7回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.後攻7回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻7回Null()
            Me(Me.tabledtSBR010.後攻7回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻8回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.後攻8回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻8回Null()
            Me(Me.tabledtSBR010.後攻8回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻9回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.後攻9回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻9回Null()
            Me(Me.tabledtSBR010.後攻9回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻10回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.後攻10回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻10回Null()
            Me(Me.tabledtSBR010.後攻10回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻11回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.後攻11回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻11回Null()
            Me(Me.tabledtSBR010.後攻11回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻12回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.後攻12回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻12回Null()
            Me(Me.tabledtSBR010.後攻12回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻13回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.後攻13回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻13回Null()
            Me(Me.tabledtSBR010.後攻13回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻14回Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.後攻14回Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻14回Null()
            Me(Me.tabledtSBR010.後攻14回Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻安打数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.先攻安打数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻安打数Null()
            Me(Me.tabledtSBR010.先攻安打数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻安打数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.後攻安打数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻安打数Null()
            Me(Me.tabledtSBR010.後攻安打数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻失策数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.先攻失策数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻失策数Null()
            Me(Me.tabledtSBR010.先攻失策数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻失策数Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.後攻失策数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻失策数Null()
            Me(Me.tabledtSBR010.後攻失策数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻投手Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.先攻投手Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻投手Null()
            Me(Me.tabledtSBR010.先攻投手Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻捕手Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.先攻捕手Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻捕手Null()
            Me(Me.tabledtSBR010.先攻捕手Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻本塁打Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.先攻本塁打Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻本塁打Null()
            Me(Me.tabledtSBR010.先攻本塁打Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻三塁打Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.先攻三塁打Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻三塁打Null()
            Me(Me.tabledtSBR010.先攻三塁打Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻二塁打Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.先攻二塁打Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻二塁打Null()
            Me(Me.tabledtSBR010.先攻二塁打Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻投手Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.後攻投手Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻投手Null()
            Me(Me.tabledtSBR010.後攻投手Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻捕手Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.後攻捕手Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻捕手Null()
            Me(Me.tabledtSBR010.後攻捕手Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻本塁打Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.後攻本塁打Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻本塁打Null()
            Me(Me.tabledtSBR010.後攻本塁打Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻三塁打Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.後攻三塁打Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻三塁打Null()
            Me(Me.tabledtSBR010.後攻三塁打Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻二塁打Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.後攻二塁打Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻二塁打Null()
            Me(Me.tabledtSBR010.後攻二塁打Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is戦評タイトルNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.戦評タイトルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set戦評タイトルNull()
            Me(Me.tabledtSBR010.戦評タイトルColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is戦評内容Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.戦評内容Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set戦評内容Null()
            Me(Me.tabledtSBR010.戦評内容Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is球審Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.球審Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set球審Null()
            Me(Me.tabledtSBR010.球審Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is一塁塁審Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.一塁塁審Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set一塁塁審Null()
            Me(Me.tabledtSBR010.一塁塁審Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is二塁塁審Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.二塁塁審Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set二塁塁審Null()
            Me(Me.tabledtSBR010.二塁塁審Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is三塁塁審Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.三塁塁審Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set三塁塁審Null()
            Me(Me.tabledtSBR010.三塁塁審Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is記録員Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.記録員Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set記録員Null()
            Me(Me.tabledtSBR010.記録員Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is放送員Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.放送員Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set放送員Null()
            Me(Me.tabledtSBR010.放送員Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is副審1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.副審1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set副審1Null()
            Me(Me.tabledtSBR010.副審1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is副審2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.副審2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set副審2Null()
            Me(Me.tabledtSBR010.副審2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is球審カナNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.球審カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set球審カナNull()
            Me(Me.tabledtSBR010.球審カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is一塁塁審カナNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.一塁塁審カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set一塁塁審カナNull()
            Me(Me.tabledtSBR010.一塁塁審カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is二塁塁審カナNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.二塁塁審カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set二塁塁審カナNull()
            Me(Me.tabledtSBR010.二塁塁審カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is三塁塁審カナNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.三塁塁審カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set三塁塁審カナNull()
            Me(Me.tabledtSBR010.三塁塁審カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is記録員カナNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.記録員カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set記録員カナNull()
            Me(Me.tabledtSBR010.記録員カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is放送員カナNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.放送員カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set放送員カナNull()
            Me(Me.tabledtSBR010.放送員カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is副審1カナNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.副審1カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set副審1カナNull()
            Me(Me.tabledtSBR010.副審1カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is副審2カナNull() As Boolean
            Return Me.IsNull(Me.tabledtSBR010.副審2カナColumn)
        End Function
        
    End Class
    
End Class
