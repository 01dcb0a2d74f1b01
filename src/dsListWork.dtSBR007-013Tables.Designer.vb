Option Strict Off
Option Explicit On

Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR007DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtSBR007Row() As dtSBR007Row
            Return CType(Me.NewRow,dtSBR007Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtSBR007Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtSBR007Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtSBR007RowChangedEvent) Is Nothing) Then
                RaiseEvent dtSBR007RowChanged(Me, New dtSBR007RowChangeEvent(CType(e.Row,dtSBR007Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtSBR007RowChangingEvent) Is Nothing) Then
                RaiseEvent dtSBR007RowChanging(Me, New dtSBR007RowChangeEvent(CType(e.Row,dtSBR007Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtSBR007RowDeletedEvent) Is Nothing) Then
                RaiseEvent dtSBR007RowDeleted(Me, New dtSBR007RowChangeEvent(CType(e.Row,dtSBR007Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtSBR007RowDeletingEvent) Is Nothing) Then
                RaiseEvent dtSBR007RowDeleting(Me, New dtSBR007RowChangeEvent(CType(e.Row,dtSBR007Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtSBR007Row(ByVal row As dtSBR007Row)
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
            attribute2.FixedValue = "dtSBR007DataTable"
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
    Partial Public Class dtSBR013DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column大会名 As Global.System.Data.DataColumn
        
        Private column区分 As Global.System.Data.DataColumn
        
        Private columnチーム番号 As Global.System.Data.DataColumn
        
        Private columnチーム名 As Global.System.Data.DataColumn
        
        Private column成績 As Global.System.Data.DataColumn
        
        Private column背番号 As Global.System.Data.DataColumn
        
        Private column打方 As Global.System.Data.DataColumn
        
        Private column打席数計 As Global.System.Data.DataColumn
        
        Private column打数計 As Global.System.Data.DataColumn
        
        Private column安打計 As Global.System.Data.DataColumn
        
        Private column得点計 As Global.System.Data.DataColumn
        
        Private column打点計 As Global.System.Data.DataColumn
        
        Private column犠牲打バント計 As Global.System.Data.DataColumn
        
        Private column犠牲打フライ計 As Global.System.Data.DataColumn
        
        Private column四球計 As Global.System.Data.DataColumn
        
        Private column死球計 As Global.System.Data.DataColumn
        
        Private column三振計 As Global.System.Data.DataColumn
        
        Private column盗塁計 As Global.System.Data.DataColumn
        
        Private column残塁計 As Global.System.Data.DataColumn
        
        Private column打撃妨害計 As Global.System.Data.DataColumn
        
        Private column打撃率 As Global.System.Data.DataColumn
        
        Private column二塁打計 As Global.System.Data.DataColumn
        
        Private column三塁打計 As Global.System.Data.DataColumn
        
        Private column本塁打計 As Global.System.Data.DataColumn
        
        Private column捕殺計 As Global.System.Data.DataColumn
        
        Private column刺殺計 As Global.System.Data.DataColumn
        
        Private column失策計 As Global.System.Data.DataColumn
        
        Private column出塁率 As Global.System.Data.DataColumn
        
        Private column守備率 As Global.System.Data.DataColumn
        
        Private column試合数計 As Global.System.Data.DataColumn
        
        Private column氏名 As Global.System.Data.DataColumn
        
        Private column出塁計 As Global.System.Data.DataColumn
        
        Private column位置 As Global.System.Data.DataColumn
        
        Private column成績コード As Global.System.Data.DataColumn
        
        Private column登録試合数 As Global.System.Data.DataColumn
        
        Private columnタイトル As Global.System.Data.DataColumn
        
        Private column試合番号 As Global.System.Data.DataColumn
        
        Private column成績順位 As Global.System.Data.DataColumn
        
        Private column見出1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtSBR013"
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
        Public ReadOnly Property 大会名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column大会名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column区分
            End Get
        End Property
        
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
        Public ReadOnly Property 成績Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 背番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column背番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 打方Column() As Global.System.Data.DataColumn
            Get
                Return Me.column打方
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 打席数計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column打席数計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 打数計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column打数計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 安打計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column安打計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 得点計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column得点計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 打点計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column打点計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 犠牲打バント計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column犠牲打バント計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 犠牲打フライ計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column犠牲打フライ計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 四球計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column四球計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 死球計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column死球計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 三振計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column三振計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 盗塁計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column盗塁計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 残塁計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column残塁計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 打撃妨害計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column打撃妨害計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 打撃率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column打撃率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 二塁打計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column二塁打計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 三塁打計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column三塁打計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 本塁打計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column本塁打計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 捕殺計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column捕殺計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 刺殺計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column刺殺計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 失策計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column失策計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 出塁率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出塁率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 守備率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column守備率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 試合数計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column試合数計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 氏名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column氏名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 出塁計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出塁計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 位置Column() As Global.System.Data.DataColumn
            Get
                Return Me.column位置
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column成績コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 登録試合数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column登録試合数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property タイトルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnタイトル
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 試合番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column試合番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績順位Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績順位
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 見出1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column見出1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtSBR013Row
            Get
                Return CType(Me.Rows(index),dtSBR013Row)
            End Get
        End Property
        
        Public Event dtSBR013RowChanged As dtSBR013RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtSBR013Row(ByVal row As dtSBR013Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtSBR013Row( _
                    ByVal 大会名 As String,  _
                    ByVal 区分 As Short,  _
                    ByVal チーム番号 As Short,  _
                    ByVal チーム名 As String,  _
                    ByVal 成績 As String,  _
                    ByVal 背番号 As String,  _
                    ByVal 打方 As String,  _
                    ByVal 打席数計 As Short,  _
                    ByVal 打数計 As Short,  _
                    ByVal 安打計 As Short,  _
                    ByVal 得点計 As Short,  _
                    ByVal 打点計 As Short,  _
                    ByVal 犠牲打バント計 As Short,  _
                    ByVal 犠牲打フライ計 As Short,  _
                    ByVal 四球計 As Short,  _
                    ByVal 死球計 As Short,  _
                    ByVal 三振計 As Short,  _
                    ByVal 盗塁計 As Short,  _
                    ByVal 残塁計 As Short,  _
                    ByVal 打撃妨害計 As Short,  _
                    ByVal 打撃率 As Double,  _
                    ByVal 二塁打計 As Short,  _
                    ByVal 三塁打計 As Short,  _
                    ByVal 本塁打計 As Short,  _
                    ByVal 捕殺計 As Short,  _
                    ByVal 刺殺計 As Short,  _
                    ByVal 失策計 As Short,  _
                    ByVal 出塁率 As Double,  _
                    ByVal 守備率 As Double,  _
                    ByVal 試合数計 As Short,  _
                    ByVal 氏名 As String,  _
                    ByVal 出塁計 As Short,  _
                    ByVal 位置 As String,  _
                    ByVal 成績コード As Short,  _
                    ByVal 登録試合数 As Short,  _
                    ByVal タイトル As String,  _
                    ByVal 試合番号 As Short,  _
                    ByVal 成績順位 As Short,  _
                    ByVal 見出1 As String) As dtSBR013Row
            Dim rowdtSBR013Row As dtSBR013Row = CType(Me.NewRow,dtSBR013Row)
            Dim columnValuesArray() As Object = New Object() {大会名, 区分, チーム番号, チーム名, 成績, 背番号, 打方, 打席数計, 打数計, 安打計, 得点計, 打点計, 犠牲打バント計, 犠牲打フライ計, 四球計, 死球計, 三振計, 盗塁計, 残塁計, 打撃妨害計, 打撃率, 二塁打計, 三塁打計, 本塁打計, 捕殺計, 刺殺計, 失策計, 出塁率, 守備率, 試合数計, 氏名, 出塁計, 位置, 成績コード, 登録試合数, タイトル, 試合番号, 成績順位, 見出1}
            rowdtSBR013Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtSBR013Row)
            Return rowdtSBR013Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtSBR013DataTable = CType(MyBase.Clone,dtSBR013DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtSBR013DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column大会名 = MyBase.Columns("大会名")
            Me.column区分 = MyBase.Columns("区分")
            Me.columnチーム番号 = MyBase.Columns("チーム番号")
            Me.columnチーム名 = MyBase.Columns("チーム名")
            Me.column成績 = MyBase.Columns("成績")
            Me.column背番号 = MyBase.Columns("背番号")
            Me.column打方 = MyBase.Columns("打方")
            Me.column打席数計 = MyBase.Columns("打席数計")
            Me.column打数計 = MyBase.Columns("打数計")
            Me.column安打計 = MyBase.Columns("安打計")
            Me.column得点計 = MyBase.Columns("得点計")
            Me.column打点計 = MyBase.Columns("打点計")
            Me.column犠牲打バント計 = MyBase.Columns("犠牲打バント計")
            Me.column犠牲打フライ計 = MyBase.Columns("犠牲打フライ計")
            Me.column四球計 = MyBase.Columns("四球計")
            Me.column死球計 = MyBase.Columns("死球計")
            Me.column三振計 = MyBase.Columns("三振計")
            Me.column盗塁計 = MyBase.Columns("盗塁計")
            Me.column残塁計 = MyBase.Columns("残塁計")
            Me.column打撃妨害計 = MyBase.Columns("打撃妨害計")
            Me.column打撃率 = MyBase.Columns("打撃率")
            Me.column二塁打計 = MyBase.Columns("二塁打計")
            Me.column三塁打計 = MyBase.Columns("三塁打計")
            Me.column本塁打計 = MyBase.Columns("本塁打計")
            Me.column捕殺計 = MyBase.Columns("捕殺計")
            Me.column刺殺計 = MyBase.Columns("刺殺計")
            Me.column失策計 = MyBase.Columns("失策計")
            Me.column出塁率 = MyBase.Columns("出塁率")
            Me.column守備率 = MyBase.Columns("守備率")
            Me.column試合数計 = MyBase.Columns("試合数計")
            Me.column氏名 = MyBase.Columns("氏名")
            Me.column出塁計 = MyBase.Columns("出塁計")
            Me.column位置 = MyBase.Columns("位置")
            Me.column成績コード = MyBase.Columns("成績コード")
            Me.column登録試合数 = MyBase.Columns("登録試合数")
            Me.columnタイトル = MyBase.Columns("タイトル")
            Me.column試合番号 = MyBase.Columns("試合番号")
            Me.column成績順位 = MyBase.Columns("成績順位")
            Me.column見出1 = MyBase.Columns("見出1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column大会名 = New Global.System.Data.DataColumn("大会名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column大会名)
            Me.column区分 = New Global.System.Data.DataColumn("区分", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column区分)
            Me.columnチーム番号 = New Global.System.Data.DataColumn("チーム番号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnチーム番号)
            Me.columnチーム名 = New Global.System.Data.DataColumn("チーム名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnチーム名)
            Me.column成績 = New Global.System.Data.DataColumn("成績", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績)
            Me.column背番号 = New Global.System.Data.DataColumn("背番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column背番号)
            Me.column打方 = New Global.System.Data.DataColumn("打方", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column打方)
            Me.column打席数計 = New Global.System.Data.DataColumn("打席数計", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column打席数計)
            Me.column打数計 = New Global.System.Data.DataColumn("打数計", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column打数計)
            Me.column安打計 = New Global.System.Data.DataColumn("安打計", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column安打計)
            Me.column得点計 = New Global.System.Data.DataColumn("得点計", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column得点計)
            Me.column打点計 = New Global.System.Data.DataColumn("打点計", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column打点計)
            Me.column犠牲打バント計 = New Global.System.Data.DataColumn("犠牲打バント計", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column犠牲打バント計)
            Me.column犠牲打フライ計 = New Global.System.Data.DataColumn("犠牲打フライ計", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column犠牲打フライ計)
            Me.column四球計 = New Global.System.Data.DataColumn("四球計", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column四球計)
            Me.column死球計 = New Global.System.Data.DataColumn("死球計", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column死球計)
            Me.column三振計 = New Global.System.Data.DataColumn("三振計", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column三振計)
            Me.column盗塁計 = New Global.System.Data.DataColumn("盗塁計", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column盗塁計)
            Me.column残塁計 = New Global.System.Data.DataColumn("残塁計", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column残塁計)
            Me.column打撃妨害計 = New Global.System.Data.DataColumn("打撃妨害計", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column打撃妨害計)
            Me.column打撃率 = New Global.System.Data.DataColumn("打撃率", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column打撃率)
            Me.column二塁打計 = New Global.System.Data.DataColumn("二塁打計", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column二塁打計)
            Me.column三塁打計 = New Global.System.Data.DataColumn("三塁打計", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column三塁打計)
            Me.column本塁打計 = New Global.System.Data.DataColumn("本塁打計", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column本塁打計)
            Me.column捕殺計 = New Global.System.Data.DataColumn("捕殺計", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column捕殺計)
            Me.column刺殺計 = New Global.System.Data.DataColumn("刺殺計", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column刺殺計)
            Me.column失策計 = New Global.System.Data.DataColumn("失策計", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column失策計)
            Me.column出塁率 = New Global.System.Data.DataColumn("出塁率", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出塁率)
            Me.column守備率 = New Global.System.Data.DataColumn("守備率", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column守備率)
            Me.column試合数計 = New Global.System.Data.DataColumn("試合数計", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column試合数計)
            Me.column氏名 = New Global.System.Data.DataColumn("氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column氏名)
            Me.column出塁計 = New Global.System.Data.DataColumn("出塁計", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出塁計)
            Me.column位置 = New Global.System.Data.DataColumn("位置", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column位置)
            Me.column成績コード = New Global.System.Data.DataColumn("成績コード", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績コード)
            Me.column登録試合数 = New Global.System.Data.DataColumn("登録試合数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column登録試合数)
            Me.columnタイトル = New Global.System.Data.DataColumn("タイトル", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnタイトル)
            Me.column試合番号 = New Global.System.Data.DataColumn("試合番号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column試合番号)
            Me.column成績順位 = New Global.System.Data.DataColumn("成績順位", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績順位)
            Me.column見出1 = New Global.System.Data.DataColumn("見出1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column見出1)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtSBR013Row() As dtSBR013Row
            Return CType(Me.NewRow,dtSBR013Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtSBR013Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtSBR013Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtSBR013RowChangedEvent) Is Nothing) Then
                RaiseEvent dtSBR013RowChanged(Me, New dtSBR013RowChangeEvent(CType(e.Row,dtSBR013Row), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
