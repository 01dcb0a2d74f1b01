Option Strict Off
Option Explicit On

Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR007Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後位置１() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後位置１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後位置１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後位置１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後位置２() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後位置２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後位置２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後位置２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後位置３() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後位置３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後位置３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後位置３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後位置４() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後位置４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後位置４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後位置４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後位置５() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後位置５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後位置５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後位置５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後位置６() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後位置６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後位置６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後位置６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後位置７() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後位置７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後位置７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後位置７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後位置８() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後位置８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後位置８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後位置８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後位置９() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後位置９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後位置９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後位置９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後位置１０() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後位置１０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後位置１０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後位置１０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名１() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名２() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名３() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名４() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名５() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名６() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名７() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名８() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名９() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名１０() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名１０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名１０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名１０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名１１() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名１１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名１１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名１１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名１２() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名１２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名１２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名１２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名１３() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名１３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名１３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名１３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名１４() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名１４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名１４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名１４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名１５() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名１５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名１５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名１５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名１６() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名１６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名１６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名１６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名１７() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名１７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名１７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名１７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名１８() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名１８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名１８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名１８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名１９() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名１９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名１９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名１９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名２０() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名２０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名２０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名２０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名２１() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名２１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名２１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名２１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名２２() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名２２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名２２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名２２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名２３() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名２３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名２３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名２３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名２４() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名２４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名２４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名２４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名２５() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名２５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名２５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名２５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名２６() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名２６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名２６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名２６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名２７() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名２７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名２７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名２７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名２８() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名２８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名２８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名２８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名２９() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名２９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名２９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名２９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 後仮名３０() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.後仮名３０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '後仮名３０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.後仮名３０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 球審() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.球審Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '球審' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.球審Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 球審仮名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.球審仮名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '球審仮名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.球審仮名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 一塁塁審() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.一塁塁審Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '一塁塁審' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.一塁塁審Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 一塁塁審仮名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.一塁塁審仮名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '一塁塁審仮名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.一塁塁審仮名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 二塁塁審() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSBR007.二塁塁審Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR007' にある列 '二塁塁審' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSBR007.二塁塁審Column) = value
            End Set
        End Property
        
    End Class
    
End Class
