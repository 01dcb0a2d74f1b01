Option Strict Off
Option Explicit On

Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet

    Partial Public Class dtSBR020_1Row
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績種別6_1() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績種別6_1Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別6_1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtSBR020_1.成績種別6_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績6_1() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績6_1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績6_1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR020_1.成績6_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績種別6_2() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績種別6_2Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別6_2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtSBR020_1.成績種別6_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績6_2() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績6_2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績6_2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR020_1.成績6_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績種別7_1() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績種別7_1Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別7_1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtSBR020_1.成績種別7_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績7_1() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績7_1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績7_1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR020_1.成績7_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績種別7_2() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績種別7_2Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別7_2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtSBR020_1.成績種別7_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績7_2() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績7_2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績7_2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR020_1.成績7_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績種別8_1() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績種別8_1Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別8_1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtSBR020_1.成績種別8_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績8_1() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績8_1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績8_1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR020_1.成績8_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績種別8_2() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績種別8_2Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別8_2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtSBR020_1.成績種別8_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績8_2() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績8_2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績8_2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR020_1.成績8_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績種別9_1() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績種別9_1Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別9_1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtSBR020_1.成績種別9_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績9_1() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績9_1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績9_1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR020_1.成績9_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績種別9_2() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績種別9_2Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別9_2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtSBR020_1.成績種別9_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績9_2() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績9_2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績9_2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR020_1.成績9_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績種別10_1() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績種別10_1Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別10_1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtSBR020_1.成績種別10_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績10_1() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績10_1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績10_1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR020_1.成績10_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績種別10_2() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績種別10_2Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別10_2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtSBR020_1.成績種別10_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績10_2() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績10_2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績10_2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR020_1.成績10_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績種別11_1() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績種別11_1Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別11_1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtSBR020_1.成績種別11_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績11_1() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績11_1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績11_1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR020_1.成績11_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績種別11_2() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績種別11_2Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別11_2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtSBR020_1.成績種別11_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績11_2() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績11_2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績11_2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR020_1.成績11_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績種別12_1() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績種別12_1Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別12_1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtSBR020_1.成績種別12_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績12_1() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績12_1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績12_1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR020_1.成績12_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績種別12_2() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績種別12_2Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別12_2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtSBR020_1.成績種別12_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績12_2() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績12_2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績12_2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR020_1.成績12_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績種別13_1() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績種別13_1Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別13_1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtSBR020_1.成績種別13_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績13_1() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績13_1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績13_1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR020_1.成績13_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績種別13_2() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績種別13_2Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別13_2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtSBR020_1.成績種別13_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績13_2() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績13_2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績13_2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR020_1.成績13_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績種別14_1() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績種別14_1Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別14_1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtSBR020_1.成績種別14_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績14_1() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績14_1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績14_1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR020_1.成績14_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績種別14_2() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績種別14_2Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績種別14_2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtSBR020_1.成績種別14_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 成績14_2() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.成績14_2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '成績14_2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR020_1.成績14_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 背番号() As Short
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.背番号Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '背番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tabledtSBR020_1.背番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property チーム番号() As Short
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.チーム番号Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 'チーム番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tabledtSBR020_1.チーム番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 試合番号() As Short
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.試合番号Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '試合番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tabledtSBR020_1.試合番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 先発() As String
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.先発Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '先発' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtSBR020_1.先発Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property 通算打率() As Double
            Get
                Try
                    Return CType(Me(Me.tabledtSBR020_1.通算打率Column), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'dtSBR020_1' にある列 '通算打率' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tabledtSBR020_1.通算打率Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is打順Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.打順Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set打順Null()
            Me(Me.tabledtSBR020_1.打順Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is守備位置1Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.守備位置1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set守備位置1Null()
            Me(Me.tabledtSBR020_1.守備位置1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is守備位置2Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.守備位置2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set守備位置2Null()
            Me(Me.tabledtSBR020_1.守備位置2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is守備位置3Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.守備位置3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set守備位置3Null()
            Me(Me.tabledtSBR020_1.守備位置3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is守備位置4Null() As Boolean
            Return Me.IsNull(Me.tabledtSBR020_1.守備位置4Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set守備位置4Null()
            Me(Me.tabledtSBR020_1.守備位置4Column) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
