Option Strict Off
Option Explicit On

Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR020_3DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別8_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別8_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績8_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績8_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別8_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別8_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績8_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績8_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別9_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別9_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績9_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績9_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別9_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別9_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績9_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績9_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別10_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別10_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績10_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績10_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別10_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別10_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績10_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績10_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別11_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別11_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績11_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績11_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別11_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別11_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績11_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績11_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別12_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別12_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績12_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績12_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別12_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別12_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績12_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績12_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別13_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別13_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績13_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績13_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別13_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別13_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績13_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績13_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別14_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別14_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績14_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績14_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別14_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別14_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績14_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績14_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 背番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column背番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property チーム番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnチーム番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 試合番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column試合番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 先発Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先発
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 通算打率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column通算打率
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtSBR020_3Row
            Get
                Return CType(Me.Rows(index),dtSBR020_3Row)
            End Get
        End Property
        
        Public Event dtSBR020_3RowChanging As dtSBR020_3RowChangeEventHandler
        
        Public Event dtSBR020_3RowChanged As dtSBR020_3RowChangeEventHandler
        
        Public Event dtSBR020_3RowDeleting As dtSBR020_3RowChangeEventHandler
        
        Public Event dtSBR020_3RowDeleted As dtSBR020_3RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtSBR020_3Row(ByVal row As dtSBR020_3Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtSBR020_3Row(ByVal 打順 As Short, ByVal 守備位置1 As String, ByVal 守備位置2 As String, ByVal 守備位置3 As String, ByVal 守備位置4 As String, ByVal 選手名 As String, ByVal 打席数 As Integer, ByVal 安打数 As Integer, ByVal 打点 As Short, ByVal 成績種別1_1 As Integer, ByVal 成績1_1 As String, ByVal 成績種別1_2 As Integer, ByVal 成績1_2 As String, ByVal 成績種別2_1 As Integer, ByVal 成績2_1 As String, ByVal 成績種別2_2 As Integer, ByVal 成績2_2 As String, ByVal 成績種別3_1 As Integer, ByVal 成績3_1 As String, ByVal 成績種別3_2 As Integer, ByVal 成績3_2 As String, ByVal 成績種別4_1 As Integer, ByVal 成績4_1 As String, ByVal 成績種別4_2 As Integer, ByVal 成績4_2 As String, ByVal 成績種別5_1 As Integer, ByVal 成績5_1 As String, ByVal 成績種別5_2 As Integer, ByVal 成績5_2 As String, ByVal 成績種別6_1 As Integer, ByVal 成績6_1 As String, ByVal 成績種別6_2 As Integer, ByVal 成績6_2 As String, ByVal 成績種別7_1 As Integer, ByVal 成績7_1 As String, ByVal 成績種別7_2 As Integer, ByVal 成績7_2 As String, ByVal 成績種別8_1 As Integer, ByVal 成績8_1 As String, ByVal 成績種別8_2 As Integer, ByVal 成績8_2 As String, ByVal 成績種別9_1 As Integer, ByVal 成績9_1 As String, ByVal 成績種別9_2 As Integer, ByVal 成績9_2 As String, ByVal 成績種別10_1 As Integer, ByVal 成績10_1 As String, ByVal 成績種別10_2 As Integer, ByVal 成績10_2 As String, ByVal 成績種別11_1 As Integer, ByVal 成績11_1 As String, ByVal 成績種別11_2 As Integer, ByVal 成績11_2 As String, ByVal 成績種別12_1 As Integer, ByVal 成績12_1 As String, ByVal 成績種別12_2 As Integer, ByVal 成績12_2 As String, ByVal 成績種別13_1 As Integer, ByVal 成績13_1 As String, ByVal 成績種別13_2 As Integer, ByVal 成績13_2 As String, ByVal 成績種別14_1 As Integer, ByVal 成績14_1 As String, ByVal 成績種別14_2 As Integer, ByVal 成績14_2 As String, ByVal 背番号 As Short, ByVal チーム番号 As Short, ByVal 試合番号 As Short, ByVal 先発 As String, ByVal 通算打率 As Double) As dtSBR020_3Row
            Dim row As dtSBR020_3Row = CType(Me.NewRow,dtSBR020_3Row)
            Dim columnValuesArray() As Object = New Object() {打順, 守備位置1, 守備位置2, 守備位置3, 守備位置4, 選手名, 打席数, 安打数, 打点, 成績種別1_1, 成績1_1, 成績種別1_2, 成績1_2, 成績種別2_1, 成績2_1, 成績種別2_2, 成績2_2, 成績種別3_1, 成績3_1, 成績種別3_2, 成績3_2, 成績種別4_1, 成績4_1, 成績種別4_2, 成績4_2, 成績種別5_1, 成績5_1, 成績種別5_2, 成績5_2, 成績種別6_1, 成績6_1, 成績種別6_2, 成績6_2, 成績種別7_1, 成績7_1, 成績種別7_2, 成績7_2, 成績種別8_1, 成績8_1, 成績種別8_2, 成績8_2, 成績種別9_1, 成績9_1, 成績種別9_2, 成績9_2, 成績種別10_1, 成績10_1, 成績種別10_2, 成績10_2, 成績種別11_1, 成績11_1, 成績種別11_2, 成績11_2, 成績種別12_1, 成績12_1, 成績種別12_2, 成績12_2, 成績種別13_1, 成績13_1, 成績種別13_2, 成績13_2, 成績種別14_1, 成績14_1, 成績種別14_2, 成績14_2, 背番号, チーム番号, 試合番号, 先発, 通算打率}
            row.ItemArray = columnValuesArray
            Me.Rows.Add(row)
            Return row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtSBR020_3DataTable = CType(MyBase.Clone,dtSBR020_3DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtSBR020_3DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column打順 = MyBase.Columns("打順")
            Me.column守備位置1 = MyBase.Columns("守備位置1")
            Me.column守備位置2 = MyBase.Columns("守備位置2")
            Me.column守備位置3 = MyBase.Columns("守備位置3")
            Me.column守備位置4 = MyBase.Columns("守備位置4")
            Me.column選手名 = MyBase.Columns("選手名")
            Me.column打席数 = MyBase.Columns("打席数")
            Me.column安打数 = MyBase.Columns("安打数")
            Me.column打点 = MyBase.Columns("打点")
            Me.column成績種別1_1 = MyBase.Columns("成績種別1_1")
            Me.column成績1_1 = MyBase.Columns("成績1_1")
            Me.column成績種別1_2 = MyBase.Columns("成績種別1_2")
            Me.column成績1_2 = MyBase.Columns("成績1_2")
            Me.column成績種別2_1 = MyBase.Columns("成績種別2_1")
            Me.column成績2_1 = MyBase.Columns("成績2_1")
            Me.column成績種別2_2 = MyBase.Columns("成績種別2_2")
            Me.column成績2_2 = MyBase.Columns("成績2_2")
            Me.column成績種別3_1 = MyBase.Columns("成績種別3_1")
            Me.column成績3_1 = MyBase.Columns("成績3_1")
            Me.column成績種別3_2 = MyBase.Columns("成績種別3_2")
            Me.column成績3_2 = MyBase.Columns("成績3_2")
            Me.column成績種別4_1 = MyBase.Columns("成績種別4_1")
            Me.column成績4_1 = MyBase.Columns("成績4_1")
            Me.column成績種別4_2 = MyBase.Columns("成績種別4_2")
            Me.column成績4_2 = MyBase.Columns("成績4_2")
            Me.column成績種別5_1 = MyBase.Columns("成績種別5_1")
            Me.column成績5_1 = MyBase.Columns("成績5_1")
            Me.column成績種別5_2 = MyBase.Columns("成績種別5_2")
            Me.column成績5_2 = MyBase.Columns("成績5_2")
            Me.column成績種別6_1 = MyBase.Columns("成績種別6_1")
            Me.column成績6_1 = MyBase.Columns("成績6_1")
            Me.column成績種別6_2 = MyBase.Columns("成績種別6_2")
            Me.column成績6_2 = MyBase.Columns("成績6_2")
            Me.column成績種別7_1 = MyBase.Columns("成績種別7_1")
            Me.column成績7_1 = MyBase.Columns("成績7_1")
            Me.column成績種別7_2 = MyBase.Columns("成績種別7_2")
            Me.column成績7_2 = MyBase.Columns("成績7_2")
            Me.column成績種別8_1 = MyBase.Columns("成績種別8_1")
            Me.column成績8_1 = MyBase.Columns("成績8_1")
            Me.column成績種別8_2 = MyBase.Columns("成績種別8_2")
            Me.column成績8_2 = MyBase.Columns("成績8_2")
            Me.column成績種別9_1 = MyBase.Columns("成績種別9_1")
            Me.column成績9_1 = MyBase.Columns("成績9_1")
            Me.column成績種別9_2 = MyBase.Columns("成績種別9_2")
            Me.column成績9_2 = MyBase.Columns("成績9_2")
            Me.column成績種別10_1 = MyBase.Columns("成績種別10_1")
            Me.column成績10_1 = MyBase.Columns("成績10_1")
            Me.column成績種別10_2 = MyBase.Columns("成績種別10_2")
            Me.column成績10_2 = MyBase.Columns("成績10_2")
            Me.column成績種別11_1 = MyBase.Columns("成績種別11_1")
            Me.column成績11_1 = MyBase.Columns("成績11_1")
            Me.column成績種別11_2 = MyBase.Columns("成績種別11_2")
            Me.column成績11_2 = MyBase.Columns("成績11_2")
            Me.column成績種別12_1 = MyBase.Columns("成績種別12_1")
            Me.column成績12_1 = MyBase.Columns("成績12_1")
            Me.column成績種別12_2 = MyBase.Columns("成績種別12_2")
            Me.column成績12_2 = MyBase.Columns("成績12_2")
            Me.column成績種別13_1 = MyBase.Columns("成績種別13_1")
            Me.column成績13_1 = MyBase.Columns("成績13_1")
            Me.column成績種別13_2 = MyBase.Columns("成績種別13_2")
            Me.column成績13_2 = MyBase.Columns("成績13_2")
            Me.column成績種別14_1 = MyBase.Columns("成績種別14_1")
            Me.column成績14_1 = MyBase.Columns("成績14_1")
            Me.column成績種別14_2 = MyBase.Columns("成績種別14_2")
            Me.column成績14_2 = MyBase.Columns("成績14_2")
            Me.column背番号 = MyBase.Columns("背番号")
            Me.columnチーム番号 = MyBase.Columns("チーム番号")
            Me.column試合番号 = MyBase.Columns("試合番号")
            Me.column先発 = MyBase.Columns("先発")
            Me.column通算打率 = MyBase.Columns("通算打率")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column打順 = New Global.System.Data.DataColumn("打順", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column打順)
            Me.column守備位置1 = New Global.System.Data.DataColumn("守備位置1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column守備位置1)
            Me.column守備位置2 = New Global.System.Data.DataColumn("守備位置2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column守備位置2)
            Me.column守備位置3 = New Global.System.Data.DataColumn("守備位置3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column守備位置3)
            Me.column守備位置4 = New Global.System.Data.DataColumn("守備位置4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column守備位置4)
            Me.column選手名 = New Global.System.Data.DataColumn("選手名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選手名)
            Me.column打席数 = New Global.System.Data.DataColumn("打席数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column打席数)
            Me.column安打数 = New Global.System.Data.DataColumn("安打数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column安打数)
            Me.column打点 = New Global.System.Data.DataColumn("打点", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column打点)
            Me.column成績種別1_1 = New Global.System.Data.DataColumn("成績種別1_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別1_1)
            Me.column成績1_1 = New Global.System.Data.DataColumn("成績1_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績1_1)
            Me.column成績種別1_2 = New Global.System.Data.DataColumn("成績種別1_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別1_2)
            Me.column成績1_2 = New Global.System.Data.DataColumn("成績1_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績1_2)
            Me.column成績種別2_1 = New Global.System.Data.DataColumn("成績種別2_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別2_1)
            Me.column成績2_1 = New Global.System.Data.DataColumn("成績2_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績2_1)
            Me.column成績種別2_2 = New Global.System.Data.DataColumn("成績種別2_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別2_2)
            Me.column成績2_2 = New Global.System.Data.DataColumn("成績2_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績2_2)
            Me.column成績種別3_1 = New Global.System.Data.DataColumn("成績種別3_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別3_1)
            Me.column成績3_1 = New Global.System.Data.DataColumn("成績3_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績3_1)
            Me.column成績種別3_2 = New Global.System.Data.DataColumn("成績種別3_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別3_2)
            Me.column成績3_2 = New Global.System.Data.DataColumn("成績3_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績3_2)
            Me.column成績種別4_1 = New Global.System.Data.DataColumn("成績種別4_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別4_1)
            Me.column成績4_1 = New Global.System.Data.DataColumn("成績4_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績4_1)
            Me.column成績種別4_2 = New Global.System.Data.DataColumn("成績種別4_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別4_2)
            Me.column成績4_2 = New Global.System.Data.DataColumn("成績4_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績4_2)
            Me.column成績種別5_1 = New Global.System.Data.DataColumn("成績種別5_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別5_1)
            Me.column成績5_1 = New Global.System.Data.DataColumn("成績5_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績5_1)
            Me.column成績種別5_2 = New Global.System.Data.DataColumn("成績種別5_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別5_2)
            Me.column成績5_2 = New Global.System.Data.DataColumn("成績5_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績5_2)
            Me.column成績種別6_1 = New Global.System.Data.DataColumn("成績種別6_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別6_1)
            Me.column成績6_1 = New Global.System.Data.DataColumn("成績6_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績6_1)
            Me.column成績種別6_2 = New Global.System.Data.DataColumn("成績種別6_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別6_2)
            Me.column成績6_2 = New Global.System.Data.DataColumn("成績6_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績6_2)
            Me.column成績種別7_1 = New Global.System.Data.DataColumn("成績種別7_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別7_1)
            Me.column成績7_1 = New Global.System.Data.DataColumn("成績7_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績7_1)
            Me.column成績種別7_2 = New Global.System.Data.DataColumn("成績種別7_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別7_2)
            Me.column成績7_2 = New Global.System.Data.DataColumn("成績7_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績7_2)
            Me.column成績種別8_1 = New Global.System.Data.DataColumn("成績種別8_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別8_1)
            Me.column成績8_1 = New Global.System.Data.DataColumn("成績8_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績8_1)
            Me.column成績種別8_2 = New Global.System.Data.DataColumn("成績種別8_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別8_2)
            Me.column成績8_2 = New Global.System.Data.DataColumn("成績8_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績8_2)
            Me.column成績種別9_1 = New Global.System.Data.DataColumn("成績種別9_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別9_1)
            Me.column成績9_1 = New Global.System.Data.DataColumn("成績9_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績9_1)
            Me.column成績種別9_2 = New Global.System.Data.DataColumn("成績種別9_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別9_2)
            Me.column成績9_2 = New Global.System.Data.DataColumn("成績9_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績9_2)
            Me.column成績種別10_1 = New Global.System.Data.DataColumn("成績種別10_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別10_1)
            Me.column成績10_1 = New Global.System.Data.DataColumn("成績10_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績10_1)
            Me.column成績種別10_2 = New Global.System.Data.DataColumn("成績種別10_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別10_2)
            Me.column成績10_2 = New Global.System.Data.DataColumn("成績10_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績10_2)
            Me.column成績種別11_1 = New Global.System.Data.DataColumn("成績種別11_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別11_1)
            Me.column成績11_1 = New Global.System.Data.DataColumn("成績11_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績11_1)
            Me.column成績種別11_2 = New Global.System.Data.DataColumn("成績種別11_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別11_2)
            Me.column成績11_2 = New Global.System.Data.DataColumn("成績11_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績11_2)
            Me.column成績種別12_1 = New Global.System.Data.DataColumn("成績種別12_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別12_1)
            Me.column成績12_1 = New Global.System.Data.DataColumn("成績12_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績12_1)
            Me.column成績種別12_2 = New Global.System.Data.DataColumn("成績種別12_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別12_2)
            Me.column成績12_2 = New Global.System.Data.DataColumn("成績12_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績12_2)
            Me.column成績種別13_1 = New Global.System.Data.DataColumn("成績種別13_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別13_1)
            Me.column成績13_1 = New Global.System.Data.DataColumn("成績13_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績13_1)
            Me.column成績種別13_2 = New Global.System.Data.DataColumn("成績種別13_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別13_2)
            Me.column成績13_2 = New Global.System.Data.DataColumn("成績13_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績13_2)
            Me.column成績種別14_1 = New Global.System.Data.DataColumn("成績種別14_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別14_1)
            Me.column成績14_1 = New Global.System.Data.DataColumn("成績14_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績14_1)
            Me.column成績種別14_2 = New Global.System.Data.DataColumn("成績種別14_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績種別14_2)
            Me.column成績14_2 = New Global.System.Data.DataColumn("成績14_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績14_2)
            Me.column背番号 = New Global.System.Data.DataColumn("背番号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column背番号)
            Me.columnチーム番号 = New Global.System.Data.DataColumn("チーム番号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnチーム番号)
            Me.column試合番号 = New Global.System.Data.DataColumn("試合番号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column試合番号)
            Me.column先発 = New Global.System.Data.DataColumn("先発", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先発)
            Me.column通算打率 = New Global.System.Data.DataColumn("通算打率", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column通算打率)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtSBR020_3Row() As dtSBR020_3Row
            Return CType(Me.NewRow,dtSBR020_3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtSBR020_3Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtSBR020_3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtSBR020_3RowChangedEvent) Is Nothing) Then
                RaiseEvent dtSBR020_3RowChanged(Me, New dtSBR020_3RowChangeEvent(CType(e.Row,dtSBR020_3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtSBR020_3RowChangingEvent) Is Nothing) Then
                RaiseEvent dtSBR020_3RowChanging(Me, New dtSBR020_3RowChangeEvent(CType(e.Row,dtSBR020_3Row), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
