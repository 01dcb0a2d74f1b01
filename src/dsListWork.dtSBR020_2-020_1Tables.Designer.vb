Option Strict Off
Option Explicit On

Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR020_2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtSBR020_2Row(ByVal row As dtSBR020_2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtSBR020_2Row( _
                    ByVal 選手名 As String,  _
                    ByVal 投球回数 As Short,  _
                    ByVal 打者数 As Short,  _
                    ByVal 安打数 As Short,  _
                    ByVal 本塁打 As Short,  _
                    ByVal 三振 As Short,  _
                    ByVal 四球 As Short,  _
                    ByVal 死球 As Short,  _
                    ByVal 犠打 As Short,  _
                    ByVal 暴投 As Short,  _
                    ByVal 不正投球 As Short,  _
                    ByVal 失点 As Short,  _
                    ByVal 自責点 As Short,  _
                    ByVal チーム番号 As Short,  _
                    ByVal 試合番号 As Short,  _
                    ByVal 背番号 As Short,  _
                    ByVal 登板順 As Short,  _
                    ByVal 犠飛 As Short,  _
                    ByVal 通算防御率 As Double,  _
                    ByVal 投球回 As Short,  _
                    ByVal 投球n As String,  _
                    ByVal 投球回2 As Short) As dtSBR020_2Row
            Dim rowdtSBR020_2Row As dtSBR020_2Row = CType(Me.NewRow,dtSBR020_2Row)
            Dim columnValuesArray() As Object = New Object() {選手名, 投球回数, 打者数, 安打数, 本塁打, 三振, 四球, 死球, 犠打, 暴投, 不正投球, 失点, 自責点, チーム番号, 試合番号, 背番号, 登板順, 犠飛, 通算防御率, 投球回, 投球n, 投球回2}
            rowdtSBR020_2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtSBR020_2Row)
            Return rowdtSBR020_2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtSBR020_2DataTable = CType(MyBase.Clone,dtSBR020_2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtSBR020_2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column選手名 = MyBase.Columns("選手名")
            Me.column投球回数 = MyBase.Columns("投球回数")
            Me.column打者数 = MyBase.Columns("打者数")
            Me.column安打数 = MyBase.Columns("安打数")
            Me.column本塁打 = MyBase.Columns("本塁打")
            Me.column三振 = MyBase.Columns("三振")
            Me.column四球 = MyBase.Columns("四球")
            Me.column死球 = MyBase.Columns("死球")
            Me.column犠打 = MyBase.Columns("犠打")
            Me.column暴投 = MyBase.Columns("暴投")
            Me.column不正投球 = MyBase.Columns("不正投球")
            Me.column失点 = MyBase.Columns("失点")
            Me.column自責点 = MyBase.Columns("自責点")
            Me.columnチーム番号 = MyBase.Columns("チーム番号")
            Me.column試合番号 = MyBase.Columns("試合番号")
            Me.column背番号 = MyBase.Columns("背番号")
            Me.column登板順 = MyBase.Columns("登板順")
            Me.column犠飛 = MyBase.Columns("犠飛")
            Me.column通算防御率 = MyBase.Columns("通算防御率")
            Me.column投球回 = MyBase.Columns("投球回")
            Me.column投球n = MyBase.Columns("投球n")
            Me.column投球回2 = MyBase.Columns("投球回2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column選手名 = New Global.System.Data.DataColumn("選手名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column選手名)
            Me.column投球回数 = New Global.System.Data.DataColumn("投球回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column投球回数)
            Me.column打者数 = New Global.System.Data.DataColumn("打者数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column打者数)
            Me.column安打数 = New Global.System.Data.DataColumn("安打数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column安打数)
            Me.column本塁打 = New Global.System.Data.DataColumn("本塁打", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column本塁打)
            Me.column三振 = New Global.System.Data.DataColumn("三振", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column三振)
            Me.column四球 = New Global.System.Data.DataColumn("四球", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column四球)
            Me.column死球 = New Global.System.Data.DataColumn("死球", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column死球)
            Me.column犠打 = New Global.System.Data.DataColumn("犠打", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column犠打)
            Me.column暴投 = New Global.System.Data.DataColumn("暴投", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column暴投)
            Me.column不正投球 = New Global.System.Data.DataColumn("不正投球", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column不正投球)
            Me.column失点 = New Global.System.Data.DataColumn("失点", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column失点)
            Me.column自責点 = New Global.System.Data.DataColumn("自責点", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column自責点)
            Me.columnチーム番号 = New Global.System.Data.DataColumn("チーム番号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnチーム番号)
            Me.column試合番号 = New Global.System.Data.DataColumn("試合番号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column試合番号)
            Me.column背番号 = New Global.System.Data.DataColumn("背番号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column背番号)
            Me.column登板順 = New Global.System.Data.DataColumn("登板順", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column登板順)
            Me.column犠飛 = New Global.System.Data.DataColumn("犠飛", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column犠飛)
            Me.column通算防御率 = New Global.System.Data.DataColumn("通算防御率", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column通算防御率)
            Me.column投球回 = New Global.System.Data.DataColumn("投球回", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column投球回)
            Me.column投球n = New Global.System.Data.DataColumn("投球n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column投球n)
            Me.column投球回2 = New Global.System.Data.DataColumn("投球回2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column投球回2)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtSBR020_2Row() As dtSBR020_2Row
            Return CType(Me.NewRow,dtSBR020_2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtSBR020_2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtSBR020_2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtSBR020_2RowChanged(Me, New dtSBR020_2RowChangeEvent(CType(e.Row,dtSBR020_2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtSBR020_2RowChanging(Me, New dtSBR020_2RowChangeEvent(CType(e.Row,dtSBR020_2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtSBR020_2RowDeleted(Me, New dtSBR020_2RowChangeEvent(CType(e.Row,dtSBR020_2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtSBR020_2RowDeleting(Me, New dtSBR020_2RowChangeEvent(CType(e.Row,dtSBR020_2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtSBR020_2Row(ByVal row As dtSBR020_2Row)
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
            attribute2.FixedValue = "dtSBR020_2DataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtSBR020_1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column打順 As Global.System.Data.DataColumn
        
        Private column守備位置1 As Global.System.Data.DataColumn
        
        Private column守備位置2 As Global.System.Data.DataColumn
        
        Private column守備位置3 As Global.System.Data.DataColumn
        
        Private column守備位置4 As Global.System.Data.DataColumn
        
        Private column選手名 As Global.System.Data.DataColumn
        
        Private column打席数 As Global.System.Data.DataColumn
        
        Private column安打数 As Global.System.Data.DataColumn
        
        Private column打点 As Global.System.Data.DataColumn
        
        Private column成績種別1_1 As Global.System.Data.DataColumn
        
        Private column成績1_1 As Global.System.Data.DataColumn
        
        Private column成績種別1_2 As Global.System.Data.DataColumn
        
        Private column成績1_2 As Global.System.Data.DataColumn
        
        Private column成績種別2_1 As Global.System.Data.DataColumn
        
        Private column成績2_1 As Global.System.Data.DataColumn
        
        Private column成績種別2_2 As Global.System.Data.DataColumn
        
        Private column成績2_2 As Global.System.Data.DataColumn
        
        Private column成績種別3_1 As Global.System.Data.DataColumn
        
        Private column成績3_1 As Global.System.Data.DataColumn
        
        Private column成績種別3_2 As Global.System.Data.DataColumn
        
        Private column成績3_2 As Global.System.Data.DataColumn
        
        Private column成績種別4_1 As Global.System.Data.DataColumn
        
        Private column成績4_1 As Global.System.Data.DataColumn
        
        Private column成績種別4_2 As Global.System.Data.DataColumn
        
        Private column成績4_2 As Global.System.Data.DataColumn
        
        Private column成績種別5_1 As Global.System.Data.DataColumn
        
        Private column成績5_1 As Global.System.Data.DataColumn
        
        Private column成績種別5_2 As Global.System.Data.DataColumn
        
        Private column成績5_2 As Global.System.Data.DataColumn
        
        Private column成績種別6_1 As Global.System.Data.DataColumn
        
        Private column成績6_1 As Global.System.Data.DataColumn
        
        Private column成績種別6_2 As Global.System.Data.DataColumn
        
        Private column成績6_2 As Global.System.Data.DataColumn
        
        Private column成績種別7_1 As Global.System.Data.DataColumn
        
        Private column成績7_1 As Global.System.Data.DataColumn
        
        Private column成績種別7_2 As Global.System.Data.DataColumn
        
        Private column成績7_2 As Global.System.Data.DataColumn
        
        Private column成績種別8_1 As Global.System.Data.DataColumn
        
        Private column成績8_1 As Global.System.Data.DataColumn
        
        Private column成績種別8_2 As Global.System.Data.DataColumn
        
        Private column成績8_2 As Global.System.Data.DataColumn
        
        Private column成績種別9_1 As Global.System.Data.DataColumn
        
        Private column成績9_1 As Global.System.Data.DataColumn
        
        Private column成績種別9_2 As Global.System.Data.DataColumn
        
        Private column成績9_2 As Global.System.Data.DataColumn
        
        Private column成績種別10_1 As Global.System.Data.DataColumn
        
        Private column成績10_1 As Global.System.Data.DataColumn
        
        Private column成績種別10_2 As Global.System.Data.DataColumn
        
        Private column成績10_2 As Global.System.Data.DataColumn
        
        Private column成績種別11_1 As Global.System.Data.DataColumn
        
        Private column成績11_1 As Global.System.Data.DataColumn
        
        Private column成績種別11_2 As Global.System.Data.DataColumn
        
        Private column成績11_2 As Global.System.Data.DataColumn
        
        Private column成績種別12_1 As Global.System.Data.DataColumn
        
        Private column成績12_1 As Global.System.Data.DataColumn
        
        Private column成績種別12_2 As Global.System.Data.DataColumn
        
        Private column成績12_2 As Global.System.Data.DataColumn
        
        Private column成績種別13_1 As Global.System.Data.DataColumn
        
        Private column成績13_1 As Global.System.Data.DataColumn
        
        Private column成績種別13_2 As Global.System.Data.DataColumn
        
        Private column成績13_2 As Global.System.Data.DataColumn
        
        Private column成績種別14_1 As Global.System.Data.DataColumn
        
        Private column成績14_1 As Global.System.Data.DataColumn
        
        Private column成績種別14_2 As Global.System.Data.DataColumn
        
        Private column成績14_2 As Global.System.Data.DataColumn
        
        Private column背番号 As Global.System.Data.DataColumn
        
        Private columnチーム番号 As Global.System.Data.DataColumn
        
        Private column試合番号 As Global.System.Data.DataColumn
        
        Private column先発 As Global.System.Data.DataColumn
        
        Private column通算打率 As Global.System.Data.DataColumn
        
        Public Event dtSBR020_1RowChanging As dtSBR020_1RowChangeEventHandler
        
        Public Event dtSBR020_1RowChanged As dtSBR020_1RowChangeEventHandler
        
        Public Event dtSBR020_1RowDeleting As dtSBR020_1RowChangeEventHandler
        
        Public Event dtSBR020_1RowDeleted As dtSBR020_1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtSBR020_1"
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
        Public ReadOnly Property 打順Column() As Global.System.Data.DataColumn
            Get
                Return Me.column打順
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 守備位置1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column守備位置1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 守備位置2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column守備位置2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 守備位置3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column守備位置3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 守備位置4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column守備位置4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 選手名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column選手名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 打席数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column打席数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 安打数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column安打数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 打点Column() As Global.System.Data.DataColumn
            Get
                Return Me.column打点
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別1_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別1_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績1_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績1_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別1_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別1_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績1_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績1_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別2_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別2_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績2_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績2_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別2_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別2_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績2_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績2_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別3_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別3_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績3_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績3_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別3_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別3_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績3_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績3_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別4_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別4_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績4_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績4_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別4_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別4_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績4_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績4_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別5_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別5_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績5_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績5_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別5_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別5_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績5_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績5_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別6_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別6_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績6_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績6_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別6_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別6_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績6_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績6_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別7_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別7_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績7_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績7_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績種別7_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績種別7_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績7_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績7_2
            End Get
        End Property
        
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
        
    End Class
    
End Class
