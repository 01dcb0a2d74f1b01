Option Strict Off
Option Explicit On

Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR007Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名２６() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名２６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名２６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名２６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名２７() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名２７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名２７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名２７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名２８() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名２８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名２８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名２８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名２９() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名２９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名２９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名２９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先氏名３０() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先氏名３０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先氏名３０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先氏名３０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号１() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号２() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号３() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号４() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号５() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号６() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号７() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号８() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号９() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号１０() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号１０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号１０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号１０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号１１() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号１１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号１１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号１１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号１２() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号１２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号１２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号１２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号１３() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号１３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号１３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号１３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号１４() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号１４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号１４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号１４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号１５() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号１５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号１５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号１５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号１６() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号１６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号１６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号１６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号１７() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号１７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号１７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号１７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号１８() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号１８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号１８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号１８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号１９() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号１９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号１９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号１９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号２０() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号２０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号２０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号２０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号２１() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号２１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号２１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号２１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号２２() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号２２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号２２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号２２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号２３() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号２３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号２３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号２３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号２４() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号２４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号２４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号２４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号２５() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号２５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号２５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号２５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号２６() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号２６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号２６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号２６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号２７() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号２７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号２７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号２７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号２８() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号２８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号２８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号２８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号２９() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号２９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号２９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号２９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先背番号３０() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先背番号３０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先背番号３０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先背番号３０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先位置１() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先位置１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先位置１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先位置１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先位置２() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先位置２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先位置２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先位置２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先位置３() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先位置３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先位置３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先位置３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先位置４() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先位置４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先位置４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先位置４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先位置５() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先位置５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先位置５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先位置５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先位置６() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先位置６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先位置６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先位置６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先位置７() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先位置７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先位置７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先位置７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先位置８() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先位置８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先位置８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先位置８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先位置９() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先位置９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先位置９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先位置９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 先位置１０() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.先位置１０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '先位置１０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.先位置１０Column) = value
            End Set
        End Property
        
    End Class
    
End Class
