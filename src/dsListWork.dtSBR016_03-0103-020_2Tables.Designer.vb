Option Strict Off
Option Explicit On

Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR016_03DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnKUBUN = MyBase.Columns("KUBUN")
            Me.columnNENDO = MyBase.Columns("NENDO")
            Me.columnTAIKAIMEI = MyBase.Columns("TAIKAIMEI")
            Me.columnKOUMOKU = MyBase.Columns("KOUMOKU")
            Me.columnKOUMOKU_ID = MyBase.Columns("KOUMOKU_ID")
            Me.columnKOUMOKU_KUBUN = MyBase.Columns("KOUMOKU_KUBUN")
            Me.columnSHIAI_BANGO = MyBase.Columns("SHIAI_BANGO")
            Me.columnKIROKU = MyBase.Columns("KIROKU")
            Me.columnKIROKURITU = MyBase.Columns("KIROKURITU")
            Me.columnJIKAN = MyBase.Columns("JIKAN")
            Me.columnTEAM_NAME1 = MyBase.Columns("TEAM_NAME1")
            Me.columnTEAM_NAME2 = MyBase.Columns("TEAM_NAME2")
            Me.columnSAKI_GOUKEI = MyBase.Columns("SAKI_GOUKEI")
            Me.columnATO_GOUKEI = MyBase.Columns("ATO_GOUKEI")
            Me.columnKIROKU_HYOJI = MyBase.Columns("KIROKU_HYOJI")
            Me.columnININNG = MyBase.Columns("ININNG")
            Me.columnRECORD_1 = MyBase.Columns("RECORD_1")
            Me.columnRECORD_2 = MyBase.Columns("RECORD_2")
            Me.columnTITLE = MyBase.Columns("TITLE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnKUBUN = New Global.System.Data.DataColumn("KUBUN", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKUBUN)
            Me.columnNENDO = New Global.System.Data.DataColumn("NENDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNENDO)
            Me.columnTAIKAIMEI = New Global.System.Data.DataColumn("TAIKAIMEI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAIKAIMEI)
            Me.columnKOUMOKU = New Global.System.Data.DataColumn("KOUMOKU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOUMOKU)
            Me.columnKOUMOKU_ID = New Global.System.Data.DataColumn("KOUMOKU_ID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOUMOKU_ID)
            Me.columnKOUMOKU_KUBUN = New Global.System.Data.DataColumn("KOUMOKU_KUBUN", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOUMOKU_KUBUN)
            Me.columnSHIAI_BANGO = New Global.System.Data.DataColumn("SHIAI_BANGO", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIAI_BANGO)
            Me.columnKIROKU = New Global.System.Data.DataColumn("KIROKU", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKIROKU)
            Me.columnKIROKURITU = New Global.System.Data.DataColumn("KIROKURITU", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKIROKURITU)
            Me.columnJIKAN = New Global.System.Data.DataColumn("JIKAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJIKAN)
            Me.columnTEAM_NAME1 = New Global.System.Data.DataColumn("TEAM_NAME1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEAM_NAME1)
            Me.columnTEAM_NAME2 = New Global.System.Data.DataColumn("TEAM_NAME2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEAM_NAME2)
            Me.columnSAKI_GOUKEI = New Global.System.Data.DataColumn("SAKI_GOUKEI", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAKI_GOUKEI)
            Me.columnATO_GOUKEI = New Global.System.Data.DataColumn("ATO_GOUKEI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATO_GOUKEI)
            Me.columnKIROKU_HYOJI = New Global.System.Data.DataColumn("KIROKU_HYOJI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKIROKU_HYOJI)
            Me.columnININNG = New Global.System.Data.DataColumn("ININNG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnININNG)
            Me.columnRECORD_1 = New Global.System.Data.DataColumn("RECORD_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECORD_1)
            Me.columnRECORD_2 = New Global.System.Data.DataColumn("RECORD_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECORD_2)
            Me.columnTITLE = New Global.System.Data.DataColumn("TITLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTITLE)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtSBR016_03Row() As dtSBR016_03Row
            Return CType(Me.NewRow,dtSBR016_03Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtSBR016_03Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtSBR016_03Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtSBR016_03RowChangedEvent) Is Nothing) Then
                RaiseEvent dtSBR016_03RowChanged(Me, New dtSBR016_03RowChangeEvent(CType(e.Row,dtSBR016_03Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtSBR016_03RowChangingEvent) Is Nothing) Then
                RaiseEvent dtSBR016_03RowChanging(Me, New dtSBR016_03RowChangeEvent(CType(e.Row,dtSBR016_03Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtSBR016_03RowDeletedEvent) Is Nothing) Then
                RaiseEvent dtSBR016_03RowDeleted(Me, New dtSBR016_03RowChangeEvent(CType(e.Row,dtSBR016_03Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtSBR016_03RowDeletingEvent) Is Nothing) Then
                RaiseEvent dtSBR016_03RowDeleting(Me, New dtSBR016_03RowChangeEvent(CType(e.Row,dtSBR016_03Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtSBR016_03Row(ByVal row As dtSBR016_03Row)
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
            attribute2.FixedValue = "dtSBR016_03DataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtSBR0103DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column試合番号 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtSBR0103"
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
        Public ReadOnly Property 試合番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column試合番号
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtSBR0103Row
            Get
                Return CType(Me.Rows(index),dtSBR0103Row)
            End Get
        End Property
        
        Public Event dtSBR0103RowChanging As dtSBR0103RowChangeEventHandler
        
        Public Event dtSBR0103RowChanged As dtSBR0103RowChangeEventHandler
        
        Public Event dtSBR0103RowDeleting As dtSBR0103RowChangeEventHandler
        
        Public Event dtSBR0103RowDeleted As dtSBR0103RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtSBR0103Row(ByVal row As dtSBR0103Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtSBR0103Row(ByVal 試合番号 As Short) As dtSBR0103Row
            Dim rowdtSBR0103Row As dtSBR0103Row = CType(Me.NewRow,dtSBR0103Row)
            Dim columnValuesArray() As Object = New Object() {試合番号}
            rowdtSBR0103Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtSBR0103Row)
            Return rowdtSBR0103Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtSBR0103DataTable = CType(MyBase.Clone,dtSBR0103DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtSBR0103DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column試合番号 = MyBase.Columns("試合番号")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column試合番号 = New Global.System.Data.DataColumn("試合番号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column試合番号)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtSBR0103Row() As dtSBR0103Row
            Return CType(Me.NewRow,dtSBR0103Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtSBR0103Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtSBR0103Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtSBR0103RowChangedEvent) Is Nothing) Then
                RaiseEvent dtSBR0103RowChanged(Me, New dtSBR0103RowChangeEvent(CType(e.Row,dtSBR0103Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtSBR0103RowChangingEvent) Is Nothing) Then
                RaiseEvent dtSBR0103RowChanging(Me, New dtSBR0103RowChangeEvent(CType(e.Row,dtSBR0103Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtSBR0103RowDeletedEvent) Is Nothing) Then
                RaiseEvent dtSBR0103RowDeleted(Me, New dtSBR0103RowChangeEvent(CType(e.Row,dtSBR0103Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtSBR0103RowDeletingEvent) Is Nothing) Then
                RaiseEvent dtSBR0103RowDeleting(Me, New dtSBR0103RowChangeEvent(CType(e.Row,dtSBR0103Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtSBR0103Row(ByVal row As dtSBR0103Row)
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
            attribute2.FixedValue = "dtSBR0103DataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtSBR020_2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column選手名 As Global.System.Data.DataColumn
        
        Private column投球回数 As Global.System.Data.DataColumn
        
        Private column打者数 As Global.System.Data.DataColumn
        
        Private column安打数 As Global.System.Data.DataColumn
        
        Private column本塁打 As Global.System.Data.DataColumn
        
        Private column三振 As Global.System.Data.DataColumn
        
        Private column四球 As Global.System.Data.DataColumn
        
        Private column死球 As Global.System.Data.DataColumn
        
        Private column犠打 As Global.System.Data.DataColumn
        
        Private column暴投 As Global.System.Data.DataColumn
        
        Private column不正投球 As Global.System.Data.DataColumn
        
        Private column失点 As Global.System.Data.DataColumn
        
        Private column自責点 As Global.System.Data.DataColumn
        
        Private columnチーム番号 As Global.System.Data.DataColumn
        
        Private column試合番号 As Global.System.Data.DataColumn
        
        Private column背番号 As Global.System.Data.DataColumn
        
        Private column登板順 As Global.System.Data.DataColumn
        
        Private column犠飛 As Global.System.Data.DataColumn
        
        Private column通算防御率 As Global.System.Data.DataColumn
        
        Private column投球回 As Global.System.Data.DataColumn
        
        Private column投球n As Global.System.Data.DataColumn
        
        Private column投球回2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtSBR020_2"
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
        Public ReadOnly Property 選手名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column選手名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 投球回数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column投球回数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 打者数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column打者数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 安打数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column安打数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 本塁打Column() As Global.System.Data.DataColumn
            Get
                Return Me.column本塁打
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 三振Column() As Global.System.Data.DataColumn
            Get
                Return Me.column三振
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 四球Column() As Global.System.Data.DataColumn
            Get
                Return Me.column四球
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 死球Column() As Global.System.Data.DataColumn
            Get
                Return Me.column死球
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 犠打Column() As Global.System.Data.DataColumn
            Get
                Return Me.column犠打
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 暴投Column() As Global.System.Data.DataColumn
            Get
                Return Me.column暴投
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 不正投球Column() As Global.System.Data.DataColumn
            Get
                Return Me.column不正投球
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 失点Column() As Global.System.Data.DataColumn
            Get
                Return Me.column失点
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 自責点Column() As Global.System.Data.DataColumn
            Get
                Return Me.column自責点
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
        Public ReadOnly Property 背番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column背番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 登板順Column() As Global.System.Data.DataColumn
            Get
                Return Me.column登板順
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 犠飛Column() As Global.System.Data.DataColumn
            Get
                Return Me.column犠飛
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 通算防御率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column通算防御率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 投球回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column投球回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 投球nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column投球n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 投球回2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column投球回2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtSBR020_2Row
            Get
                Return CType(Me.Rows(index),dtSBR020_2Row)
            End Get
        End Property
        
        Public Event dtSBR020_2RowChanging As dtSBR020_2RowChangeEventHandler
        
        Public Event dtSBR020_2RowChanged As dtSBR020_2RowChangeEventHandler
        
        Public Event dtSBR020_2RowDeleting As dtSBR020_2RowChangeEventHandler
        
        Public Event dtSBR020_2RowDeleted As dtSBR020_2RowChangeEventHandler
        
    End Class
    
End Class
