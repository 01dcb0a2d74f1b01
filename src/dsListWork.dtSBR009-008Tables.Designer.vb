Option Strict Off
Option Explicit On

Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR009DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 大会名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column大会名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 年月日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column年月日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 会場Column() As Global.System.Data.DataColumn
            Get
                Return Me.column会場
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 記録長Column() As Global.System.Data.DataColumn
            Get
                Return Me.column記録長
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 副記録長Column() As Global.System.Data.DataColumn
            Get
                Return Me.column副記録長
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property img01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimg01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property img02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimg02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property img03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimg03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property img04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimg04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property img05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimg05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 副記録長2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column副記録長2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 副記録長3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column副記録長3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 兼大会名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column兼大会名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 副記録長4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column副記録長4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 委員会名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column委員会名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtSBR009Row
            Get
                Return CType(Me.Rows(index),dtSBR009Row)
            End Get
        End Property
        
        Public Event dtSBR009RowChanging As dtSBR009RowChangeEventHandler
        
        Public Event dtSBR009RowChanged As dtSBR009RowChangeEventHandler
        
        Public Event dtSBR009RowDeleting As dtSBR009RowChangeEventHandler
        
        Public Event dtSBR009RowDeleted As dtSBR009RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AdddtSBR009Row(ByVal row As dtSBR009Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AdddtSBR009Row( _
                    ByVal 大会名 As String,  _
                    ByVal 年月日 As String,  _
                    ByVal 会場 As String,  _
                    ByVal 記録長 As String,  _
                    ByVal 副記録長 As String,  _
                    ByVal img01 As Byte(),  _
                    ByVal img02 As Byte(),  _
                    ByVal img03 As Byte(),  _
                    ByVal img04 As Byte(),  _
                    ByVal img05 As Byte(),  _
                    ByVal 副記録長2 As String,  _
                    ByVal 副記録長3 As String,  _
                    ByVal 兼大会名 As String,  _
                    ByVal 副記録長4 As String,  _
                    ByVal 委員会名 As String) As dtSBR009Row
            Dim rowdtSBR009Row As dtSBR009Row = CType(Me.NewRow,dtSBR009Row)
            Dim columnValuesArray() As Object = New Object() {大会名, 年月日, 会場, 記録長, 副記録長, img01, img02, img03, img04, img05, 副記録長2, 副記録長3, 兼大会名, 副記録長4, 委員会名}
            rowdtSBR009Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtSBR009Row)
            Return rowdtSBR009Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtSBR009DataTable = CType(MyBase.Clone,dtSBR009DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtSBR009DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.column大会名 = MyBase.Columns("大会名")
            Me.column年月日 = MyBase.Columns("年月日")
            Me.column会場 = MyBase.Columns("会場")
            Me.column記録長 = MyBase.Columns("記録長")
            Me.column副記録長 = MyBase.Columns("副記録長")
            Me.columnimg01 = MyBase.Columns("img01")
            Me.columnimg02 = MyBase.Columns("img02")
            Me.columnimg03 = MyBase.Columns("img03")
            Me.columnimg04 = MyBase.Columns("img04")
            Me.columnimg05 = MyBase.Columns("img05")
            Me.column副記録長2 = MyBase.Columns("副記録長2")
            Me.column副記録長3 = MyBase.Columns("副記録長3")
            Me.column兼大会名 = MyBase.Columns("兼大会名")
            Me.column副記録長4 = MyBase.Columns("副記録長4")
            Me.column委員会名 = MyBase.Columns("委員会名")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.column大会名 = New Global.System.Data.DataColumn("大会名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column大会名)
            Me.column年月日 = New Global.System.Data.DataColumn("年月日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column年月日)
            Me.column会場 = New Global.System.Data.DataColumn("会場", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column会場)
            Me.column記録長 = New Global.System.Data.DataColumn("記録長", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column記録長)
            Me.column副記録長 = New Global.System.Data.DataColumn("副記録長", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column副記録長)
            Me.columnimg01 = New Global.System.Data.DataColumn("img01", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimg01)
            Me.columnimg02 = New Global.System.Data.DataColumn("img02", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimg02)
            Me.columnimg03 = New Global.System.Data.DataColumn("img03", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimg03)
            Me.columnimg04 = New Global.System.Data.DataColumn("img04", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimg04)
            Me.columnimg05 = New Global.System.Data.DataColumn("img05", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimg05)
            Me.column副記録長2 = New Global.System.Data.DataColumn("副記録長2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column副記録長2)
            Me.column副記録長3 = New Global.System.Data.DataColumn("副記録長3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column副記録長3)
            Me.column兼大会名 = New Global.System.Data.DataColumn("兼大会名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column兼大会名)
            Me.column副記録長4 = New Global.System.Data.DataColumn("副記録長4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column副記録長4)
            Me.column委員会名 = New Global.System.Data.DataColumn("委員会名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column委員会名)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewdtSBR009Row() As dtSBR009Row
            Return CType(Me.NewRow,dtSBR009Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtSBR009Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtSBR009Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtSBR009RowChangedEvent) Is Nothing) Then
                RaiseEvent dtSBR009RowChanged(Me, New dtSBR009RowChangeEvent(CType(e.Row,dtSBR009Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtSBR009RowChangingEvent) Is Nothing) Then
                RaiseEvent dtSBR009RowChanging(Me, New dtSBR009RowChangeEvent(CType(e.Row,dtSBR009Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtSBR009RowDeletedEvent) Is Nothing) Then
                RaiseEvent dtSBR009RowDeleted(Me, New dtSBR009RowChangeEvent(CType(e.Row,dtSBR009Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtSBR009RowDeletingEvent) Is Nothing) Then
                RaiseEvent dtSBR009RowDeleting(Me, New dtSBR009RowChangeEvent(CType(e.Row,dtSBR009Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovedtSBR009Row(ByVal row As dtSBR009Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "dtSBR009DataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtSBR008DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column大会名 As Global.System.Data.DataColumn
        
        Private column試合番号 As Global.System.Data.DataColumn
        
        Private column第ｎ節大会 As Global.System.Data.DataColumn
        
        Private column年月日 As Global.System.Data.DataColumn
        
        Private column第ｎ試合 As Global.System.Data.DataColumn
        
        Private column会場 As Global.System.Data.DataColumn
        
        Private column開始時間 As Global.System.Data.DataColumn
        
        Private column終了時間 As Global.System.Data.DataColumn
        
        Private column中断時間 As Global.System.Data.DataColumn
        
        Private column試合時間 As Global.System.Data.DataColumn
        
        Private column先攻チーム番号 As Global.System.Data.DataColumn
        
        Private column先攻チーム名 As Global.System.Data.DataColumn
        
        Private column先攻1回 As Global.System.Data.DataColumn
        
        Private column先攻2回 As Global.System.Data.DataColumn
        
        Private column先攻3回 As Global.System.Data.DataColumn
        
        Private column先攻4回 As Global.System.Data.DataColumn
        
        Private column先攻5回 As Global.System.Data.DataColumn
        
        Private column先攻6回 As Global.System.Data.DataColumn
        
        Private column先攻7回 As Global.System.Data.DataColumn
        
        Private column先攻8回 As Global.System.Data.DataColumn
        
        Private column先攻9回 As Global.System.Data.DataColumn
        
        Private column先攻10回 As Global.System.Data.DataColumn
        
        Private column先攻11回 As Global.System.Data.DataColumn
        
        Private column先攻12回 As Global.System.Data.DataColumn
        
        Private column先攻13回 As Global.System.Data.DataColumn
        
        Private column先攻14回 As Global.System.Data.DataColumn
        
        Private column後攻チーム番号 As Global.System.Data.DataColumn
        
        Private column後攻チーム名 As Global.System.Data.DataColumn
        
        Private column後攻1回 As Global.System.Data.DataColumn
        
        Private column後攻2回 As Global.System.Data.DataColumn
        
        Private column後攻3回 As Global.System.Data.DataColumn
        
        Private column後攻4回 As Global.System.Data.DataColumn
        
        Private column後攻5回 As Global.System.Data.DataColumn
        
        Private column後攻6回 As Global.System.Data.DataColumn
        
        Private column後攻7回 As Global.System.Data.DataColumn
        
        Private column後攻8回 As Global.System.Data.DataColumn
        
        Private column後攻9回 As Global.System.Data.DataColumn
        
        Private column後攻10回 As Global.System.Data.DataColumn
        
        Private column後攻11回 As Global.System.Data.DataColumn
        
        Private column後攻12回 As Global.System.Data.DataColumn
        
        Private column後攻13回 As Global.System.Data.DataColumn
        
        Private column後攻14回 As Global.System.Data.DataColumn
        
        Private column先攻安打数 As Global.System.Data.DataColumn
        
        Private column後攻安打数 As Global.System.Data.DataColumn
        
        Private column先攻失策数 As Global.System.Data.DataColumn
        
        Private column後攻失策数 As Global.System.Data.DataColumn
        
        Private column先攻投手 As Global.System.Data.DataColumn
        
        Private column先攻捕手 As Global.System.Data.DataColumn
        
        Private column先攻本塁打 As Global.System.Data.DataColumn
        
        Private column先攻三塁打 As Global.System.Data.DataColumn
        
        Private column先攻二塁打 As Global.System.Data.DataColumn
        
        Private column後攻投手 As Global.System.Data.DataColumn
        
        Private column後攻捕手 As Global.System.Data.DataColumn
        
        Private column後攻本塁打 As Global.System.Data.DataColumn
        
        Private column後攻三塁打 As Global.System.Data.DataColumn
        
        Private column後攻二塁打 As Global.System.Data.DataColumn
        
        Private column戦評タイトル As Global.System.Data.DataColumn
        
        Private column戦評内容 As Global.System.Data.DataColumn
        
        Private column球審 As Global.System.Data.DataColumn
        
        Private column一塁塁審 As Global.System.Data.DataColumn
        
        Private column二塁塁審 As Global.System.Data.DataColumn
        
        Private column三塁塁審 As Global.System.Data.DataColumn
        
        Private column記録員 As Global.System.Data.DataColumn
        
        Private column放送員 As Global.System.Data.DataColumn
        
        Private column副審1 As Global.System.Data.DataColumn
        
        Private column副審2 As Global.System.Data.DataColumn
        
        Private column球審カナ As Global.System.Data.DataColumn
        
        Private column一塁塁審カナ As Global.System.Data.DataColumn
        
        Private column二塁塁審カナ As Global.System.Data.DataColumn
        
        Private column三塁塁審カナ As Global.System.Data.DataColumn
        
        Private column記録員カナ As Global.System.Data.DataColumn
        
        Private column放送員カナ As Global.System.Data.DataColumn
        
        Private column副審1カナ As Global.System.Data.DataColumn
        
        Private column副審2カナ As Global.System.Data.DataColumn
        
        Private columnコメント As Global.System.Data.DataColumn
        
        Private column先攻得点合計 As Global.System.Data.DataColumn
        
        Private column後攻得点合計 As Global.System.Data.DataColumn
        
        Private columnimg01 As Global.System.Data.DataColumn
        
        Private columnimg02 As Global.System.Data.DataColumn
        
        Private columnimg03 As Global.System.Data.DataColumn
        
        Private columnimg04 As Global.System.Data.DataColumn
        
        Private columnimg05 As Global.System.Data.DataColumn
        
        Private column先攻勝敗 As Global.System.Data.DataColumn
        
        Private column後攻勝敗 As Global.System.Data.DataColumn
        
        Private column会場所在地 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtSBR008"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 大会名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column大会名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 試合番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column試合番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 第ｎ節大会Column() As Global.System.Data.DataColumn
            Get
                Return Me.column第ｎ節大会
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 年月日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column年月日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 第ｎ試合Column() As Global.System.Data.DataColumn
            Get
                Return Me.column第ｎ試合
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 会場Column() As Global.System.Data.DataColumn
            Get
                Return Me.column会場
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 開始時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column開始時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 終了時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column終了時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 中断時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column中断時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 試合時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column試合時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先攻チーム番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻チーム番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先攻チーム名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻チーム名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先攻1回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻1回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先攻2回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻2回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先攻3回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻3回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先攻4回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻4回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先攻5回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻5回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先攻6回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻6回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先攻7回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻7回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先攻8回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻8回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先攻9回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻9回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先攻10回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻10回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先攻11回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻11回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先攻12回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻12回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先攻13回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻13回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先攻14回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻14回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 後攻チーム番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻チーム番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 後攻チーム名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻チーム名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 後攻1回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻1回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 後攻2回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻2回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 後攻3回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻3回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 後攻4回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻4回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 後攻5回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻5回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 後攻6回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻6回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 後攻7回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻7回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 後攻8回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻8回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 後攻9回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻9回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 後攻10回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻10回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 後攻11回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻11回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 後攻12回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻12回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 後攻13回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻13回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 後攻14回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻14回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先攻安打数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻安打数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 後攻安打数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻安打数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先攻失策数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻失策数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 後攻失策数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻失策数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先攻投手Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻投手
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先攻捕手Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻捕手
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先攻本塁打Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻本塁打
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先攻三塁打Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻三塁打
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先攻二塁打Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻二塁打
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 後攻投手Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後攻投手
            End Get
        End Property
        
    End Class
    
End Class
