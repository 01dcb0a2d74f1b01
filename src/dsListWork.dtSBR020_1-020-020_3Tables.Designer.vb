Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR020_1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsListWork = New dsListWork
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "dtSBR020_1DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class dtSBR020DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column試合番号 As Global.System.Data.DataColumn
        
        Private column大会名 As Global.System.Data.DataColumn
        
        Private column先攻チーム番号 As Global.System.Data.DataColumn
        
        Private column先攻チーム名 As Global.System.Data.DataColumn
        
        Private column後攻チーム番号 As Global.System.Data.DataColumn
        
        Private column後攻チーム名 As Global.System.Data.DataColumn
        
        Private column会場 As Global.System.Data.DataColumn
        
        Private column試合日 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtSBR020"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 大会名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column大会名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 先攻チーム番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻チーム番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 先攻チーム名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻チーム名
            End Get
        End Property
        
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
        Public ReadOnly Property 会場Column() As Global.System.Data.DataColumn
            Get
                Return Me.column会場
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 試合日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column試合日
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As dtSBR020Row
            Get
                Return CType(Me.Rows(index),dtSBR020Row)
            End Get
        End Property
        
        Public Event dtSBR020RowChanging As dtSBR020RowChangeEventHandler
        
        Public Event dtSBR020RowChanged As dtSBR020RowChangeEventHandler
        
        Public Event dtSBR020RowDeleting As dtSBR020RowChangeEventHandler
        
        Public Event dtSBR020RowDeleted As dtSBR020RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtSBR020Row(ByVal row As dtSBR020Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtSBR020Row( _
                    ByVal 試合番号 As Short,  _
                    ByVal 大会名 As String,  _
                    ByVal 先攻チーム番号 As Short,  _
                    ByVal 先攻チーム名 As String,  _
                    ByVal 後攻チーム番号 As Short,  _
                    ByVal 後攻チーム名 As String,  _
                    ByVal 会場 As String,  _
                    ByVal 試合日 As String) As dtSBR020Row
            Dim rowdtSBR020Row As dtSBR020Row = CType(Me.NewRow,dtSBR020Row)
            Dim columnValuesArray() As Object = New Object() {試合番号, 大会名, 先攻チーム番号, 先攻チーム名, 後攻チーム番号, 後攻チーム名, 会場, 試合日}
            rowdtSBR020Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtSBR020Row)
            Return rowdtSBR020Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtSBR020DataTable = CType(MyBase.Clone,dtSBR020DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtSBR020DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column試合番号 = MyBase.Columns("試合番号")
            Me.column大会名 = MyBase.Columns("大会名")
            Me.column先攻チーム番号 = MyBase.Columns("先攻チーム番号")
            Me.column先攻チーム名 = MyBase.Columns("先攻チーム名")
            Me.column後攻チーム番号 = MyBase.Columns("後攻チーム番号")
            Me.column後攻チーム名 = MyBase.Columns("後攻チーム名")
            Me.column会場 = MyBase.Columns("会場")
            Me.column試合日 = MyBase.Columns("試合日")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column試合番号 = New Global.System.Data.DataColumn("試合番号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column試合番号)
            Me.column大会名 = New Global.System.Data.DataColumn("大会名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column大会名)
            Me.column先攻チーム番号 = New Global.System.Data.DataColumn("先攻チーム番号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻チーム番号)
            Me.column先攻チーム名 = New Global.System.Data.DataColumn("先攻チーム名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻チーム名)
            Me.column後攻チーム番号 = New Global.System.Data.DataColumn("後攻チーム番号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻チーム番号)
            Me.column後攻チーム名 = New Global.System.Data.DataColumn("後攻チーム名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻チーム名)
            Me.column会場 = New Global.System.Data.DataColumn("会場", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column会場)
            Me.column試合日 = New Global.System.Data.DataColumn("試合日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column試合日)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtSBR020Row() As dtSBR020Row
            Return CType(Me.NewRow,dtSBR020Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtSBR020Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtSBR020Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtSBR020RowChangedEvent) Is Nothing) Then
                RaiseEvent dtSBR020RowChanged(Me, New dtSBR020RowChangeEvent(CType(e.Row,dtSBR020Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtSBR020RowChangingEvent) Is Nothing) Then
                RaiseEvent dtSBR020RowChanging(Me, New dtSBR020RowChangeEvent(CType(e.Row,dtSBR020Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtSBR020RowDeletedEvent) Is Nothing) Then
                RaiseEvent dtSBR020RowDeleted(Me, New dtSBR020RowChangeEvent(CType(e.Row,dtSBR020Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtSBR020RowDeletingEvent) Is Nothing) Then
                RaiseEvent dtSBR020RowDeleting(Me, New dtSBR020RowChangeEvent(CType(e.Row,dtSBR020Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtSBR020Row(ByVal row As dtSBR020Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsListWork = New dsListWork
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "dtSBR020DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class dtSBR020_3DataTable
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtSBR020_3"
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
        
    End Class
    
End Class
