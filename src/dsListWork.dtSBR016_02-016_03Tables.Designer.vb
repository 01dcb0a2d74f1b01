Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR016_02DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KOUMOKU_KUBUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOUMOKU_KUBUN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIAI_BANGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIAI_BANGO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KIROKUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKIROKU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KIROKURITUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKIROKURITU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JIKANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJIKAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEAM_NAME1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEAM_NAME1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEAM_NAME2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEAM_NAME2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SAKI_GOUKEIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAKI_GOUKEI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATO_GOUKEIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATO_GOUKEI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KIROKU_HYOJIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKIROKU_HYOJI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ININNGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnININNG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RECORD_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECORD_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RECORD_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECORD_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TITLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTITLE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtSBR016_02Row
            Get
                Return CType(Me.Rows(index),dtSBR016_02Row)
            End Get
        End Property
        
        Public Event dtSBR016_02RowChanging As dtSBR016_02RowChangeEventHandler
        
        Public Event dtSBR016_02RowChanged As dtSBR016_02RowChangeEventHandler
        
        Public Event dtSBR016_02RowDeleting As dtSBR016_02RowChangeEventHandler
        
        Public Event dtSBR016_02RowDeleted As dtSBR016_02RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtSBR016_02Row(ByVal row As dtSBR016_02Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtSBR016_02Row( _
                    ByVal KUBUN As Short,  _
                    ByVal NENDO As String,  _
                    ByVal TAIKAIMEI As String,  _
                    ByVal KOUMOKU As String,  _
                    ByVal KOUMOKU_ID As Short,  _
                    ByVal KOUMOKU_KUBUN As Short,  _
                    ByVal SHIAI_BANGO As Short,  _
                    ByVal KIROKU As Short,  _
                    ByVal KIROKURITU As Double,  _
                    ByVal JIKAN As String,  _
                    ByVal TEAM_NAME1 As String,  _
                    ByVal TEAM_NAME2 As String,  _
                    ByVal SAKI_GOUKEI As Short,  _
                    ByVal ATO_GOUKEI As String,  _
                    ByVal KIROKU_HYOJI As String,  _
                    ByVal ININNG As String,  _
                    ByVal RECORD_1 As String,  _
                    ByVal RECORD_2 As String,  _
                    ByVal TITLE As String) As dtSBR016_02Row
            Dim rowdtSBR016_02Row As dtSBR016_02Row = CType(Me.NewRow,dtSBR016_02Row)
            Dim columnValuesArray() As Object = New Object() {KUBUN, NENDO, TAIKAIMEI, KOUMOKU, KOUMOKU_ID, KOUMOKU_KUBUN, SHIAI_BANGO, KIROKU, KIROKURITU, JIKAN, TEAM_NAME1, TEAM_NAME2, SAKI_GOUKEI, ATO_GOUKEI, KIROKU_HYOJI, ININNG, RECORD_1, RECORD_2, TITLE}
            rowdtSBR016_02Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtSBR016_02Row)
            Return rowdtSBR016_02Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtSBR016_02DataTable = CType(MyBase.Clone,dtSBR016_02DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtSBR016_02DataTable
        End Function
        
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
        Public Function NewdtSBR016_02Row() As dtSBR016_02Row
            Return CType(Me.NewRow,dtSBR016_02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtSBR016_02Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtSBR016_02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtSBR016_02RowChanged(Me, New dtSBR016_02RowChangeEvent(CType(e.Row,dtSBR016_02Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtSBR016_02RowChanging(Me, New dtSBR016_02RowChangeEvent(CType(e.Row,dtSBR016_02Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtSBR016_02RowDeleted(Me, New dtSBR016_02RowChangeEvent(CType(e.Row,dtSBR016_02Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtSBR016_02RowDeleting(Me, New dtSBR016_02RowChangeEvent(CType(e.Row,dtSBR016_02Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtSBR016_02Row(ByVal row As dtSBR016_02Row)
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
            attribute2.FixedValue = "dtSBR016_02DataTable"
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
    Partial Public Class dtSBR016_03DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnKUBUN As Global.System.Data.DataColumn
        
        Private columnNENDO As Global.System.Data.DataColumn
        
        Private columnTAIKAIMEI As Global.System.Data.DataColumn
        
        Private columnKOUMOKU As Global.System.Data.DataColumn
        
        Private columnKOUMOKU_ID As Global.System.Data.DataColumn
        
        Private columnKOUMOKU_KUBUN As Global.System.Data.DataColumn
        
        Private columnSHIAI_BANGO As Global.System.Data.DataColumn
        
        Private columnKIROKU As Global.System.Data.DataColumn
        
        Private columnKIROKURITU As Global.System.Data.DataColumn
        
        Private columnJIKAN As Global.System.Data.DataColumn
        
        Private columnTEAM_NAME1 As Global.System.Data.DataColumn
        
        Private columnTEAM_NAME2 As Global.System.Data.DataColumn
        
        Private columnSAKI_GOUKEI As Global.System.Data.DataColumn
        
        Private columnATO_GOUKEI As Global.System.Data.DataColumn
        
        Private columnKIROKU_HYOJI As Global.System.Data.DataColumn
        
        Private columnININNG As Global.System.Data.DataColumn
        
        Private columnRECORD_1 As Global.System.Data.DataColumn
        
        Private columnRECORD_2 As Global.System.Data.DataColumn
        
        Private columnTITLE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtSBR016_03"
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
        Public ReadOnly Property KUBUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKUBUN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NENDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNENDO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAIKAIMEIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAIKAIMEI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KOUMOKUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOUMOKU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KOUMOKU_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOUMOKU_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KOUMOKU_KUBUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOUMOKU_KUBUN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIAI_BANGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIAI_BANGO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KIROKUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKIROKU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KIROKURITUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKIROKURITU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JIKANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJIKAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEAM_NAME1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEAM_NAME1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEAM_NAME2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEAM_NAME2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SAKI_GOUKEIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAKI_GOUKEI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATO_GOUKEIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATO_GOUKEI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KIROKU_HYOJIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKIROKU_HYOJI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ININNGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnININNG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RECORD_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECORD_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RECORD_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECORD_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TITLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTITLE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtSBR016_03Row
            Get
                Return CType(Me.Rows(index),dtSBR016_03Row)
            End Get
        End Property
        
        Public Event dtSBR016_03RowChanging As dtSBR016_03RowChangeEventHandler
        
        Public Event dtSBR016_03RowChanged As dtSBR016_03RowChangeEventHandler
        
        Public Event dtSBR016_03RowDeleting As dtSBR016_03RowChangeEventHandler
        
        Public Event dtSBR016_03RowDeleted As dtSBR016_03RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtSBR016_03Row(ByVal row As dtSBR016_03Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtSBR016_03Row( _
                    ByVal KUBUN As Short,  _
                    ByVal NENDO As String,  _
                    ByVal TAIKAIMEI As String,  _
                    ByVal KOUMOKU As String,  _
                    ByVal KOUMOKU_ID As Short,  _
                    ByVal KOUMOKU_KUBUN As Short,  _
                    ByVal SHIAI_BANGO As Short,  _
                    ByVal KIROKU As Short,  _
                    ByVal KIROKURITU As Double,  _
                    ByVal JIKAN As String,  _
                    ByVal TEAM_NAME1 As String,  _
                    ByVal TEAM_NAME2 As String,  _
                    ByVal SAKI_GOUKEI As Short,  _
                    ByVal ATO_GOUKEI As String,  _
                    ByVal KIROKU_HYOJI As String,  _
                    ByVal ININNG As String,  _
                    ByVal RECORD_1 As String,  _
                    ByVal RECORD_2 As String,  _
                    ByVal TITLE As String) As dtSBR016_03Row
            Dim rowdtSBR016_03Row As dtSBR016_03Row = CType(Me.NewRow,dtSBR016_03Row)
            Dim columnValuesArray() As Object = New Object() {KUBUN, NENDO, TAIKAIMEI, KOUMOKU, KOUMOKU_ID, KOUMOKU_KUBUN, SHIAI_BANGO, KIROKU, KIROKURITU, JIKAN, TEAM_NAME1, TEAM_NAME2, SAKI_GOUKEI, ATO_GOUKEI, KIROKU_HYOJI, ININNG, RECORD_1, RECORD_2, TITLE}
            rowdtSBR016_03Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtSBR016_03Row)
            Return rowdtSBR016_03Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtSBR016_03DataTable = CType(MyBase.Clone,dtSBR016_03DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtSBR016_03DataTable
        End Function
        
    End Class
    
End Class
