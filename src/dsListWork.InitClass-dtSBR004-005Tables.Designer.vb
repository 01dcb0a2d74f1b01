Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabledtSBR004 = CType(MyBase.Tables("dtSBR004"),dtSBR004DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSBR004) Is Nothing) Then
                Me.tabledtSBR004.InitVars
            End If
        End If
        Me.tabledtSBR005 = CType(MyBase.Tables("dtSBR005"),dtSBR005DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSBR005) Is Nothing) Then
                Me.tabledtSBR005.InitVars
            End If
        End If
        Me.tabledtSBR006 = CType(MyBase.Tables("dtSBR006"),dtSBR006DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSBR006) Is Nothing) Then
                Me.tabledtSBR006.InitVars
            End If
        End If
        Me.tabledtSBR009 = CType(MyBase.Tables("dtSBR009"),dtSBR009DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSBR009) Is Nothing) Then
                Me.tabledtSBR009.InitVars
            End If
        End If
        Me.tabledtSBR008 = CType(MyBase.Tables("dtSBR008"),dtSBR008DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSBR008) Is Nothing) Then
                Me.tabledtSBR008.InitVars
            End If
        End If
        Me.tabledtSBR010 = CType(MyBase.Tables("dtSBR010"),dtSBR010DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSBR010) Is Nothing) Then
                Me.tabledtSBR010.InitVars
            End If
        End If
        Me.tabledtSBR007 = CType(MyBase.Tables("dtSBR007"),dtSBR007DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSBR007) Is Nothing) Then
                Me.tabledtSBR007.InitVars
            End If
        End If
        Me.tabledtSBR013 = CType(MyBase.Tables("dtSBR013"),dtSBR013DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSBR013) Is Nothing) Then
                Me.tabledtSBR013.InitVars
            End If
        End If
        Me.tabledtSBR014 = CType(MyBase.Tables("dtSBR014"),dtSBR014DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSBR014) Is Nothing) Then
                Me.tabledtSBR014.InitVars
            End If
        End If
        Me.tabledtSBR011 = CType(MyBase.Tables("dtSBR011"),dtSBR011DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSBR011) Is Nothing) Then
                Me.tabledtSBR011.InitVars
            End If
        End If
        Me.tabledtSBR012 = CType(MyBase.Tables("dtSBR012"),dtSBR012DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSBR012) Is Nothing) Then
                Me.tabledtSBR012.InitVars
            End If
        End If
        Me.tabledtSBR015_05 = CType(MyBase.Tables("dtSBR015_05"),dtSBR015_05DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSBR015_05) Is Nothing) Then
                Me.tabledtSBR015_05.InitVars
            End If
        End If
        Me.tabledtSBR015_04 = CType(MyBase.Tables("dtSBR015_04"),dtSBR015_04DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSBR015_04) Is Nothing) Then
                Me.tabledtSBR015_04.InitVars
            End If
        End If
        Me.tabledtSBR015_03 = CType(MyBase.Tables("dtSBR015_03"),dtSBR015_03DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSBR015_03) Is Nothing) Then
                Me.tabledtSBR015_03.InitVars
            End If
        End If
        Me.tabledtSBR015_06 = CType(MyBase.Tables("dtSBR015_06"),dtSBR015_06DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSBR015_06) Is Nothing) Then
                Me.tabledtSBR015_06.InitVars
            End If
        End If
        Me.tabledtSBR016 = CType(MyBase.Tables("dtSBR016"),dtSBR016DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSBR016) Is Nothing) Then
                Me.tabledtSBR016.InitVars
            End If
        End If
        Me.tabledtSBR016_01 = CType(MyBase.Tables("dtSBR016_01"),dtSBR016_01DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSBR016_01) Is Nothing) Then
                Me.tabledtSBR016_01.InitVars
            End If
        End If
        Me.tabledtSBR016_02 = CType(MyBase.Tables("dtSBR016_02"),dtSBR016_02DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSBR016_02) Is Nothing) Then
                Me.tabledtSBR016_02.InitVars
            End If
        End If
        Me.tabledtSBR016_03 = CType(MyBase.Tables("dtSBR016_03"),dtSBR016_03DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSBR016_03) Is Nothing) Then
                Me.tabledtSBR016_03.InitVars
            End If
        End If
        Me.tabledtSBR0103 = CType(MyBase.Tables("dtSBR0103"),dtSBR0103DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSBR0103) Is Nothing) Then
                Me.tabledtSBR0103.InitVars
            End If
        End If
        Me.tabledtSBR020_2 = CType(MyBase.Tables("dtSBR020_2"),dtSBR020_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSBR020_2) Is Nothing) Then
                Me.tabledtSBR020_2.InitVars
            End If
        End If
        Me.tabledtSBR020_1 = CType(MyBase.Tables("dtSBR020_1"),dtSBR020_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSBR020_1) Is Nothing) Then
                Me.tabledtSBR020_1.InitVars
            End If
        End If
        Me.tabledtSBR020 = CType(MyBase.Tables("dtSBR020"),dtSBR020DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSBR020) Is Nothing) Then
                Me.tabledtSBR020.InitVars
            End If
        End If
        Me.tabledtSBR020_3 = CType(MyBase.Tables("dtSBR020_3"),dtSBR020_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSBR020_3) Is Nothing) Then
                Me.tabledtSBR020_3.InitVars
            End If
        End If
        Me.tabledtSBR020_4 = CType(MyBase.Tables("dtSBR020_4"),dtSBR020_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSBR020_4) Is Nothing) Then
                Me.tabledtSBR020_4.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsListWork"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/SBR004.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledtSBR004 = New dtSBR004DataTable()
        MyBase.Tables.Add(Me.tabledtSBR004)
        Me.tabledtSBR005 = New dtSBR005DataTable()
        MyBase.Tables.Add(Me.tabledtSBR005)
        Me.tabledtSBR006 = New dtSBR006DataTable()
        MyBase.Tables.Add(Me.tabledtSBR006)
        Me.tabledtSBR009 = New dtSBR009DataTable()
        MyBase.Tables.Add(Me.tabledtSBR009)
        Me.tabledtSBR008 = New dtSBR008DataTable()
        MyBase.Tables.Add(Me.tabledtSBR008)
        Me.tabledtSBR010 = New dtSBR010DataTable()
        MyBase.Tables.Add(Me.tabledtSBR010)
        Me.tabledtSBR007 = New dtSBR007DataTable()
        MyBase.Tables.Add(Me.tabledtSBR007)
        Me.tabledtSBR013 = New dtSBR013DataTable()
        MyBase.Tables.Add(Me.tabledtSBR013)
        Me.tabledtSBR014 = New dtSBR014DataTable()
        MyBase.Tables.Add(Me.tabledtSBR014)
        Me.tabledtSBR011 = New dtSBR011DataTable()
        MyBase.Tables.Add(Me.tabledtSBR011)
        Me.tabledtSBR012 = New dtSBR012DataTable()
        MyBase.Tables.Add(Me.tabledtSBR012)
        Me.tabledtSBR015_05 = New dtSBR015_05DataTable()
        MyBase.Tables.Add(Me.tabledtSBR015_05)
        Me.tabledtSBR015_04 = New dtSBR015_04DataTable()
        MyBase.Tables.Add(Me.tabledtSBR015_04)
        Me.tabledtSBR015_03 = New dtSBR015_03DataTable()
        MyBase.Tables.Add(Me.tabledtSBR015_03)
        Me.tabledtSBR015_06 = New dtSBR015_06DataTable()
        MyBase.Tables.Add(Me.tabledtSBR015_06)
        Me.tabledtSBR016 = New dtSBR016DataTable()
        MyBase.Tables.Add(Me.tabledtSBR016)
        Me.tabledtSBR016_01 = New dtSBR016_01DataTable()
        MyBase.Tables.Add(Me.tabledtSBR016_01)
        Me.tabledtSBR016_02 = New dtSBR016_02DataTable()
        MyBase.Tables.Add(Me.tabledtSBR016_02)
        Me.tabledtSBR016_03 = New dtSBR016_03DataTable()
        MyBase.Tables.Add(Me.tabledtSBR016_03)
        Me.tabledtSBR0103 = New dtSBR0103DataTable()
        MyBase.Tables.Add(Me.tabledtSBR0103)
        Me.tabledtSBR020_2 = New dtSBR020_2DataTable()
        MyBase.Tables.Add(Me.tabledtSBR020_2)
        Me.tabledtSBR020_1 = New dtSBR020_1DataTable()
        MyBase.Tables.Add(Me.tabledtSBR020_1)
        Me.tabledtSBR020 = New dtSBR020DataTable()
        MyBase.Tables.Add(Me.tabledtSBR020)
        Me.tabledtSBR020_3 = New dtSBR020_3DataTable()
        MyBase.Tables.Add(Me.tabledtSBR020_3)
        Me.tabledtSBR020_4 = New dtSBR020_4DataTable()
        MyBase.Tables.Add(Me.tabledtSBR020_4)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSBR004() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSBR005() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSBR006() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSBR009() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSBR008() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSBR010() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSBR007() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSBR013() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSBR014() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSBR011() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSBR012() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSBR015_05() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSBR015_04() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSBR015_03() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSBR015_06() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSBR016() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSBR016_01() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSBR016_02() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSBR016_03() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSBR0103() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSBR020_2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSBR020_1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSBR020() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSBR020_3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSBR020_4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsListWork = New dsListWork()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class dtSBR004DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnチーム番号 As Global.System.Data.DataColumn
        
        Private columnチーム名 As Global.System.Data.DataColumn
        
        Private column都道府県 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtSBR004"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property チーム番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnチーム番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property チーム名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnチーム名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 都道府県Column() As Global.System.Data.DataColumn
            Get
                Return Me.column都道府県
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtSBR004Row
            Get
                Return CType(Me.Rows(index),dtSBR004Row)
            End Get
        End Property
        
        Public Event dtSBR004RowChanging As dtSBR004RowChangeEventHandler
        
        Public Event dtSBR004RowChanged As dtSBR004RowChangeEventHandler
        
        Public Event dtSBR004RowDeleting As dtSBR004RowChangeEventHandler
        
        Public Event dtSBR004RowDeleted As dtSBR004RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtSBR004Row(ByVal row As dtSBR004Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtSBR004Row(ByVal チーム番号 As Short, ByVal チーム名 As String, ByVal 都道府県 As String) As dtSBR004Row
            Dim row1 As dtSBR004Row = CType(Me.NewRow,dtSBR004Row)
            Dim columnValuesArray() As Object = New Object() {チーム番号, チーム名, 都道府県}
            row1.ItemArray = columnValuesArray
            Me.Rows.Add(row1)
            Return row1
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtSBR004DataTable = CType(MyBase.Clone,dtSBR004DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtSBR004DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnチーム番号 = MyBase.Columns("チーム番号")
            Me.columnチーム名 = MyBase.Columns("チーム名")
            Me.column都道府県 = MyBase.Columns("都道府県")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnチーム番号 = New Global.System.Data.DataColumn("チーム番号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnチーム番号)
            Me.columnチーム名 = New Global.System.Data.DataColumn("チーム名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnチーム名)
            Me.column都道府県 = New Global.System.Data.DataColumn("都道府県", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column都道府県)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtSBR004Row() As dtSBR004Row
            Return CType(Me.NewRow,dtSBR004Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtSBR004Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtSBR004Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtSBR004RowChangedEvent) Is Nothing) Then
                RaiseEvent dtSBR004RowChanged(Me, New dtSBR004RowChangeEvent(CType(e.Row,dtSBR004Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtSBR004RowChangingEvent) Is Nothing) Then
                RaiseEvent dtSBR004RowChanging(Me, New dtSBR004RowChangeEvent(CType(e.Row,dtSBR004Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtSBR004RowDeletedEvent) Is Nothing) Then
                RaiseEvent dtSBR004RowDeleted(Me, New dtSBR004RowChangeEvent(CType(e.Row,dtSBR004Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtSBR004RowDeletingEvent) Is Nothing) Then
                RaiseEvent dtSBR004RowDeleting(Me, New dtSBR004RowChangeEvent(CType(e.Row,dtSBR004Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtSBR004Row(ByVal row As dtSBR004Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsListWork = New dsListWork()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "dtSBR004DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtSBR005DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _column審判_記録員名 As Global.System.Data.DataColumn
        
        Private column仮名 As Global.System.Data.DataColumn
        
        Private column区分 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtSBR005"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _審判_記録員名Column() As Global.System.Data.DataColumn
            Get
                Return Me._column審判_記録員名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 仮名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column仮名
            End Get
        End Property
        
    End Class
    
End Class
