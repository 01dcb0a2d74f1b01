Option Strict Off
Option Explicit On

Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR007Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後氏名１６() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後氏名１６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後氏名１６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後氏名１６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後氏名１７() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後氏名１７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後氏名１７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後氏名１７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後氏名１８() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後氏名１８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後氏名１８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後氏名１８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後氏名１９() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後氏名１９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後氏名１９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後氏名１９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後氏名２０() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後氏名２０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後氏名２０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後氏名２０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後氏名２１() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後氏名２１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後氏名２１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後氏名２１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後氏名２２() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後氏名２２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後氏名２２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後氏名２２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後氏名２３() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後氏名２３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後氏名２３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後氏名２３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後氏名２４() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後氏名２４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後氏名２４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後氏名２４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後氏名２５() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後氏名２５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後氏名２５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後氏名２５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後氏名２６() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後氏名２６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後氏名２６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後氏名２６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後氏名２７() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後氏名２７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後氏名２７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後氏名２７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後氏名２８() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後氏名２８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後氏名２８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後氏名２８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後氏名２９() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後氏名２９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後氏名２９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後氏名２９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後氏名３０() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後氏名３０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後氏名３０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後氏名３０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号１() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号２() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号３() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号４() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号５() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号６() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号７() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号８() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号９() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号１０() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号１０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号１０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号１０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号１１() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号１１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号１１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号１１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号１２() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号１２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号１２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号１２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号１３() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号１３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号１３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号１３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号１４() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号１４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号１４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号１４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号１５() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号１５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号１５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号１５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号１６() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号１６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号１６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号１６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号１７() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号１７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号１７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号１７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号１８() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号１８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号１８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号１８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号１９() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号１９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号１９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号１９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号２０() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号２０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号２０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号２０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号２１() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号２１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号２１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号２１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号２２() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号２２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号２２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号２２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号２３() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号２３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号２３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号２３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号２４() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号２４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号２４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号２４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号２５() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号２５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号２５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号２５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号２６() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号２６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号２６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号２６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号２７() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号２７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号２７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号２７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号２８() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号２８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号２８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号２８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号２９() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号２９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号２９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号２９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後背番号３０() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後背番号３０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後背番号３０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後背番号３０Column) = value
            End Set
        End Property
        
    End Class
    
End Class
