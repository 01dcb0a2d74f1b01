Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR010DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後攻チーム番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻チーム番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後攻チーム名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻チーム名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後攻1回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻1回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後攻2回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻2回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後攻3回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻3回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後攻4回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻4回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後攻5回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻5回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後攻6回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻6回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後攻7回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻7回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後攻8回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻8回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後攻9回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻9回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後攻10回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻10回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後攻11回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻11回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後攻12回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻12回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後攻13回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻13回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後攻14回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻14回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 先攻安打数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻安打数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後攻安打数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻安打数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 先攻失策数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻失策数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後攻失策数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻失策数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 先攻投手Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻投手
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 先攻捕手Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻捕手
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 先攻本塁打Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻本塁打
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 先攻三塁打Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻三塁打
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 先攻二塁打Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻二塁打
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後攻投手Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻投手
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後攻捕手Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻捕手
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後攻本塁打Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻本塁打
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後攻三塁打Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻三塁打
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後攻二塁打Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻二塁打
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 戦評タイトルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column戦評タイトル
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 戦評内容Column() As Global.System.Data.DataColumn
            Get
                Return Me.column戦評内容
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 球審Column() As Global.System.Data.DataColumn
            Get
                Return Me.column球審
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 一塁塁審Column() As Global.System.Data.DataColumn
            Get
                Return Me.column一塁塁審
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 二塁塁審Column() As Global.System.Data.DataColumn
            Get
                Return Me.column二塁塁審
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 三塁塁審Column() As Global.System.Data.DataColumn
            Get
                Return Me.column三塁塁審
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 記録員Column() As Global.System.Data.DataColumn
            Get
                Return Me.column記録員
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 放送員Column() As Global.System.Data.DataColumn
            Get
                Return Me.column放送員
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 副審1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column副審1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 副審2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column副審2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 球審カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column球審カナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 一塁塁審カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column一塁塁審カナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 二塁塁審カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column二塁塁審カナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 三塁塁審カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column三塁塁審カナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 記録員カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column記録員カナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 放送員カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column放送員カナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 副審1カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column副審1カナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 副審2カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column副審2カナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property コメントColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnコメント
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 先攻得点合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻得点合計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後攻得点合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻得点合計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 先攻勝敗Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻勝敗
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後攻勝敗Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻勝敗
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 試合形式Column() As Global.System.Data.DataColumn
            Get
                Return Me.column試合形式
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 連絡先区分１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column連絡先区分１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 連絡先１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column連絡先１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 連絡先区分２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column連絡先区分２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 連絡先２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column連絡先２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 会場所在地Column() As Global.System.Data.DataColumn
            Get
                Return Me.column会場所在地
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 特記事項１行目Column() As Global.System.Data.DataColumn
            Get
                Return Me.column特記事項１行目
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 連絡表示区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column連絡表示区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 特記事項２行目Column() As Global.System.Data.DataColumn
            Get
                Return Me.column特記事項２行目
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtSBR010Row
            Get
                Return CType(Me.Rows(index),dtSBR010Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtSBR010Row(ByVal row As dtSBR010Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtSBR010Row( _
                    ByVal 大会名 As String,  _
                    ByVal 試合番号 As Short,  _
                    ByVal 第ｎ節大会 As String,  _
                    ByVal 年月日 As String,  _
                    ByVal 第ｎ試合 As String,  _
                    ByVal 会場 As String,  _
                    ByVal 開始時間 As String,  _
                    ByVal 終了時間 As String,  _
                    ByVal 中断時間 As String,  _
                    ByVal 試合時間 As String,  _
                    ByVal 先攻チーム番号 As String,  _
                    ByVal 先攻チーム名 As String,  _
                    ByVal 先攻1回 As String,  _
                    ByVal 先攻2回 As String,  _
                    ByVal 先攻3回 As String,  _
                    ByVal 先攻4回 As String,  _
                    ByVal 先攻5回 As String,  _
                    ByVal 先攻6回 As String,  _
                    ByVal 先攻7回 As String,  _
                    ByVal 先攻8回 As String,  _
                    ByVal 先攻9回 As String,  _
                    ByVal 先攻10回 As String,  _
                    ByVal 先攻11回 As String,  _
                    ByVal 先攻12回 As String,  _
                    ByVal 先攻13回 As String,  _
                    ByVal 先攻14回 As String,  _
                    ByVal 後攻チーム番号 As String,  _
                    ByVal 後攻チーム名 As String,  _
                    ByVal 後攻1回 As String,  _
                    ByVal 後攻2回 As String,  _
                    ByVal 後攻3回 As String,  _
                    ByVal 後攻4回 As String,  _
                    ByVal 後攻5回 As String,  _
                    ByVal 後攻6回 As String,  _
                    ByVal 後攻7回 As String,  _
                    ByVal 後攻8回 As String,  _
                    ByVal 後攻9回 As String,  _
                    ByVal 後攻10回 As String,  _
                    ByVal 後攻11回 As String,  _
                    ByVal 後攻12回 As String,  _
                    ByVal 後攻13回 As String,  _
                    ByVal 後攻14回 As String,  _
                    ByVal 先攻安打数 As String,  _
                    ByVal 後攻安打数 As String,  _
                    ByVal 先攻失策数 As String,  _
                    ByVal 後攻失策数 As String,  _
                    ByVal 先攻投手 As String,  _
                    ByVal 先攻捕手 As String,  _
                    ByVal 先攻本塁打 As String,  _
                    ByVal 先攻三塁打 As String,  _
                    ByVal 先攻二塁打 As String,  _
                    ByVal 後攻投手 As String,  _
                    ByVal 後攻捕手 As String,  _
                    ByVal 後攻本塁打 As String,  _
                    ByVal 後攻三塁打 As String,  _
                    ByVal 後攻二塁打 As String,  _
                    ByVal 戦評タイトル As String,  _
                    ByVal 戦評内容 As String,  _
                    ByVal 球審 As String,  _
                    ByVal 一塁塁審 As String,  _
                    ByVal 二塁塁審 As String,  _
                    ByVal 三塁塁審 As String,  _
                    ByVal 記録員 As String,  _
                    ByVal 放送員 As String,  _
                    ByVal 副審1 As String,  _
                    ByVal 副審2 As String,  _
                    ByVal 球審カナ As String,  _
                    ByVal 一塁塁審カナ As String,  _
                    ByVal 二塁塁審カナ As String,  _
                    ByVal 三塁塁審カナ As String,  _
                    ByVal 記録員カナ As String,  _
                    ByVal 放送員カナ As String,  _
                    ByVal 副審1カナ As String,  _
                    ByVal 副審2カナ As String,  _
                    ByVal コメント As String,  _
                    ByVal 先攻得点合計 As Short,  _
                    ByVal 後攻得点合計 As Short,  _
                    ByVal 先攻勝敗 As String,  _
                    ByVal 後攻勝敗 As String,  _
                    ByVal 試合形式 As String,  _
                    ByVal 連絡先区分１ As String,  _
                    ByVal 連絡先１ As String,  _
                    ByVal 連絡先区分２ As String,  _
                    ByVal 連絡先２ As String,  _
                    ByVal 会場所在地 As String,  _
                    ByVal 特記事項１行目 As String,  _
                    ByVal 連絡表示区分 As String,  _
                    ByVal 特記事項２行目 As String) As dtSBR010Row
            Dim rowdtSBR010Row As dtSBR010Row = CType(Me.NewRow,dtSBR010Row)
            Dim columnValuesArray() As Object = New Object() {大会名, 試合番号, 第ｎ節大会, 年月日, 第ｎ試合, 会場, 開始時間, 終了時間, 中断時間, 試合時間, 先攻チーム番号, 先攻チーム名, 先攻1回, 先攻2回, 先攻3回, 先攻4回, 先攻5回, 先攻6回, 先攻7回, 先攻8回, 先攻9回, 先攻10回, 先攻11回, 先攻12回, 先攻13回, 先攻14回, 後攻チーム番号, 後攻チーム名, 後攻1回, 後攻2回, 後攻3回, 後攻4回, 後攻5回, 後攻6回, 後攻7回, 後攻8回, 後攻9回, 後攻10回, 後攻11回, 後攻12回, 後攻13回, 後攻14回, 先攻安打数, 後攻安打数, 先攻失策数, 後攻失策数, 先攻投手, 先攻捕手, 先攻本塁打, 先攻三塁打, 先攻二塁打, 後攻投手, 後攻捕手, 後攻本塁打, 後攻三塁打, 後攻二塁打, 戦評タイトル, 戦評内容, 球審, 一塁塁審, 二塁塁審, 三塁塁審, 記録員, 放送員, 副審1, 副審2, 球審カナ, 一塁塁審カナ, 二塁塁審カナ, 三塁塁審カナ, 記録員カナ, 放送員カナ, 副審1カナ, 副審2カナ, コメント, 先攻得点合計, 後攻得点合計, 先攻勝敗, 後攻勝敗, 試合形式, 連絡先区分１, 連絡先１, 連絡先区分２, 連絡先２, 会場所在地, 特記事項１行目, 連絡表示区分, 特記事項２行目}
            rowdtSBR010Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtSBR010Row)
            Return rowdtSBR010Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtSBR010DataTable = CType(MyBase.Clone,dtSBR010DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtSBR010DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column大会名 = MyBase.Columns("大会名")
            Me.column試合番号 = MyBase.Columns("試合番号")
            Me.column第ｎ節大会 = MyBase.Columns("第ｎ節大会")
            Me.column年月日 = MyBase.Columns("年月日")
            Me.column第ｎ試合 = MyBase.Columns("第ｎ試合")
            Me.column会場 = MyBase.Columns("会場")
            Me.column開始時間 = MyBase.Columns("開始時間")
            Me.column終了時間 = MyBase.Columns("終了時間")
            Me.column中断時間 = MyBase.Columns("中断時間")
            Me.column試合時間 = MyBase.Columns("試合時間")
            Me.column先攻チーム番号 = MyBase.Columns("先攻チーム番号")
            Me.column先攻チーム名 = MyBase.Columns("先攻チーム名")
            Me.column先攻1回 = MyBase.Columns("先攻1回")
            Me.column先攻2回 = MyBase.Columns("先攻2回")
            Me.column先攻3回 = MyBase.Columns("先攻3回")
            Me.column先攻4回 = MyBase.Columns("先攻4回")
            Me.column先攻5回 = MyBase.Columns("先攻5回")
            Me.column先攻6回 = MyBase.Columns("先攻6回")
            Me.column先攻7回 = MyBase.Columns("先攻7回")
            Me.column先攻8回 = MyBase.Columns("先攻8回")
            Me.column先攻9回 = MyBase.Columns("先攻9回")
            Me.column先攻10回 = MyBase.Columns("先攻10回")
            Me.column先攻11回 = MyBase.Columns("先攻11回")
            Me.column先攻12回 = MyBase.Columns("先攻12回")
            Me.column先攻13回 = MyBase.Columns("先攻13回")
            Me.column先攻14回 = MyBase.Columns("先攻14回")
            Me.column後攻チーム番号 = MyBase.Columns("後攻チーム番号")
            Me.column後攻チーム名 = MyBase.Columns("後攻チーム名")
            Me.column後攻1回 = MyBase.Columns("後攻1回")
            Me.column後攻2回 = MyBase.Columns("後攻2回")
            Me.column後攻3回 = MyBase.Columns("後攻3回")
            Me.column後攻4回 = MyBase.Columns("後攻4回")
            Me.column後攻5回 = MyBase.Columns("後攻5回")
            Me.column後攻6回 = MyBase.Columns("後攻6回")
            Me.column後攻7回 = MyBase.Columns("後攻7回")
            Me.column後攻8回 = MyBase.Columns("後攻8回")
            Me.column後攻9回 = MyBase.Columns("後攻9回")
            Me.column後攻10回 = MyBase.Columns("後攻10回")
            Me.column後攻11回 = MyBase.Columns("後攻11回")
            Me.column後攻12回 = MyBase.Columns("後攻12回")
            Me.column後攻13回 = MyBase.Columns("後攻13回")
            Me.column後攻14回 = MyBase.Columns("後攻14回")
            Me.column先攻安打数 = MyBase.Columns("先攻安打数")
            Me.column後攻安打数 = MyBase.Columns("後攻安打数")
            Me.column先攻失策数 = MyBase.Columns("先攻失策数")
            Me.column後攻失策数 = MyBase.Columns("後攻失策数")
            Me.column先攻投手 = MyBase.Columns("先攻投手")
            Me.column先攻捕手 = MyBase.Columns("先攻捕手")
            Me.column先攻本塁打 = MyBase.Columns("先攻本塁打")
            Me.column先攻三塁打 = MyBase.Columns("先攻三塁打")
            Me.column先攻二塁打 = MyBase.Columns("先攻二塁打")
            Me.column後攻投手 = MyBase.Columns("後攻投手")
            Me.column後攻捕手 = MyBase.Columns("後攻捕手")
            Me.column後攻本塁打 = MyBase.Columns("後攻本塁打")
            Me.column後攻三塁打 = MyBase.Columns("後攻三塁打")
            Me.column後攻二塁打 = MyBase.Columns("後攻二塁打")
            Me.column戦評タイトル = MyBase.Columns("戦評タイトル")
            Me.column戦評内容 = MyBase.Columns("戦評内容")
            Me.column球審 = MyBase.Columns("球審")
            Me.column一塁塁審 = MyBase.Columns("一塁塁審")
            Me.column二塁塁審 = MyBase.Columns("二塁塁審")
            Me.column三塁塁審 = MyBase.Columns("三塁塁審")
            Me.column記録員 = MyBase.Columns("記録員")
            Me.column放送員 = MyBase.Columns("放送員")
            Me.column副審1 = MyBase.Columns("副審1")
            Me.column副審2 = MyBase.Columns("副審2")
            Me.column球審カナ = MyBase.Columns("球審カナ")
            Me.column一塁塁審カナ = MyBase.Columns("一塁塁審カナ")
            Me.column二塁塁審カナ = MyBase.Columns("二塁塁審カナ")
            Me.column三塁塁審カナ = MyBase.Columns("三塁塁審カナ")
            Me.column記録員カナ = MyBase.Columns("記録員カナ")
            Me.column放送員カナ = MyBase.Columns("放送員カナ")
            Me.column副審1カナ = MyBase.Columns("副審1カナ")
            Me.column副審2カナ = MyBase.Columns("副審2カナ")
            Me.columnコメント = MyBase.Columns("コメント")
            Me.column先攻得点合計 = MyBase.Columns("先攻得点合計")
            Me.column後攻得点合計 = MyBase.Columns("後攻得点合計")
            Me.column先攻勝敗 = MyBase.Columns("先攻勝敗")
            Me.column後攻勝敗 = MyBase.Columns("後攻勝敗")
            Me.column試合形式 = MyBase.Columns("試合形式")
            Me.column連絡先区分１ = MyBase.Columns("連絡先区分１")
            Me.column連絡先１ = MyBase.Columns("連絡先１")
            Me.column連絡先区分２ = MyBase.Columns("連絡先区分２")
            Me.column連絡先２ = MyBase.Columns("連絡先２")
            Me.column会場所在地 = MyBase.Columns("会場所在地")
            Me.column特記事項１行目 = MyBase.Columns("特記事項１行目")
            Me.column連絡表示区分 = MyBase.Columns("連絡表示区分")
            Me.column特記事項２行目 = MyBase.Columns("特記事項２行目")
        End Sub
        
    End Class
    
End Class
