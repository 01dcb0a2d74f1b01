Option Strict Off
Option Explicit On

Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR007Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 二塁塁審仮名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.二塁塁審仮名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '二塁塁審仮名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.二塁塁審仮名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 三塁塁審() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.三塁塁審Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '三塁塁審' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.三塁塁審Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 三塁塁審仮名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.三塁塁審仮名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '三塁塁審仮名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.三塁塁審仮名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 副審１() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.副審１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '副審１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.副審１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 副審１仮名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.副審１仮名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '副審１仮名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.副審１仮名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 副審２() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.副審２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '副審２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.副審２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 副審２仮名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.副審２仮名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '副審２仮名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.副審２仮名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 公式記録員() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.公式記録員Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '公式記録員' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.公式記録員Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 公式記録員仮名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.公式記録員仮名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '公式記録員仮名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.公式記録員仮名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 放送員() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.放送員Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '放送員' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.放送員Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 放送員仮名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.放送員仮名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '放送員仮名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.放送員仮名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property img01() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.img01Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 'img01' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.img01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property img02() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.img02Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 'img02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.img02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property img03() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.img03Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 'img03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.img03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property img04() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.img04Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 'img04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.img04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property img05() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.img05Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 'img05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.img05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 会場所在地() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.会場所在地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '会場所在地' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.会場所在地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is大会名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.大会名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set大会名Null()
            Me(Me.tabledtSBR007.大会名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is試合番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.試合番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set試合番号Null()
            Me(Me.tabledtSBR007.試合番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is第n節大会Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.第n節大会Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set第n節大会Null()
            Me(Me.tabledtSBR007.第n節大会Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is試合日Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.試合日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set試合日Null()
            Me(Me.tabledtSBR007.試合日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is第n試合Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.第n試合Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set第n試合Null()
            Me(Me.tabledtSBR007.第n試合Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is会場Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.会場Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set会場Null()
            Me(Me.tabledtSBR007.会場Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻チーム番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先攻チーム番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻チーム番号Null()
            Me(Me.tabledtSBR007.先攻チーム番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先攻チーム名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先攻チーム名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先攻チーム名Null()
            Me(Me.tabledtSBR007.先攻チーム名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻チーム番号Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後攻チーム番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻チーム番号Null()
            Me(Me.tabledtSBR007.後攻チーム番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is後攻チーム名Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.後攻チーム名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set後攻チーム名Null()
            Me(Me.tabledtSBR007.後攻チーム名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名１Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名１Null()
            Me(Me.tabledtSBR007.先氏名１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名２Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名２Null()
            Me(Me.tabledtSBR007.先氏名２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名３Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名３Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名３Null()
            Me(Me.tabledtSBR007.先氏名３Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名４Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名４Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名４Null()
            Me(Me.tabledtSBR007.先氏名４Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名５Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名５Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名５Null()
            Me(Me.tabledtSBR007.先氏名５Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名６Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名６Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名６Null()
            Me(Me.tabledtSBR007.先氏名６Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名７Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名７Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名７Null()
            Me(Me.tabledtSBR007.先氏名７Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名８Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名８Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名８Null()
            Me(Me.tabledtSBR007.先氏名８Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名９Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名９Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名９Null()
            Me(Me.tabledtSBR007.先氏名９Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名１０Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名１０Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名１０Null()
            Me(Me.tabledtSBR007.先氏名１０Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名１１Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名１１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名１１Null()
            Me(Me.tabledtSBR007.先氏名１１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名１２Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名１２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名１２Null()
            Me(Me.tabledtSBR007.先氏名１２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名１３Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名１３Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名１３Null()
            Me(Me.tabledtSBR007.先氏名１３Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名１４Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名１４Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名１４Null()
            Me(Me.tabledtSBR007.先氏名１４Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名１５Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名１５Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名１５Null()
            Me(Me.tabledtSBR007.先氏名１５Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名１６Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名１６Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名１６Null()
            Me(Me.tabledtSBR007.先氏名１６Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名１７Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名１７Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名１７Null()
            Me(Me.tabledtSBR007.先氏名１７Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名１８Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名１８Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名１８Null()
            Me(Me.tabledtSBR007.先氏名１８Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名１９Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名１９Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名１９Null()
            Me(Me.tabledtSBR007.先氏名１９Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名２０Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名２０Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名２０Null()
            Me(Me.tabledtSBR007.先氏名２０Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名２１Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名２１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名２１Null()
            Me(Me.tabledtSBR007.先氏名２１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名２２Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名２２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名２２Null()
            Me(Me.tabledtSBR007.先氏名２２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名２３Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名２３Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名２３Null()
            Me(Me.tabledtSBR007.先氏名２３Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名２４Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名２４Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名２４Null()
            Me(Me.tabledtSBR007.先氏名２４Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名２５Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名２５Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名２５Null()
            Me(Me.tabledtSBR007.先氏名２５Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名２６Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名２６Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名２６Null()
            Me(Me.tabledtSBR007.先氏名２６Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名２７Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名２７Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名２７Null()
            Me(Me.tabledtSBR007.先氏名２７Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名２８Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名２８Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名２８Null()
            Me(Me.tabledtSBR007.先氏名２８Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名２９Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名２９Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名２９Null()
            Me(Me.tabledtSBR007.先氏名２９Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先氏名３０Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先氏名３０Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先氏名３０Null()
            Me(Me.tabledtSBR007.先氏名３０Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号１Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号１Null()
            Me(Me.tabledtSBR007.先背番号１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号２Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号２Null()
            Me(Me.tabledtSBR007.先背番号２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号３Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号３Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号３Null()
            Me(Me.tabledtSBR007.先背番号３Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号４Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号４Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号４Null()
            Me(Me.tabledtSBR007.先背番号４Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号５Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号５Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号５Null()
            Me(Me.tabledtSBR007.先背番号５Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号６Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号６Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set先背番号６Null()
            Me(Me.tabledtSBR007.先背番号６Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is先背番号７Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR007.先背番号７Column)
        End Function
        
    End Class
    
End Class
