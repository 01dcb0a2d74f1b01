Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR011DataTable
        Inherits Global.System.Data.DataTable
        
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
            attribute2.FixedValue = "dtSBR011DataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class dtSBR012DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column大会名 As Global.System.Data.DataColumn
        
        Private columnチーム名 As Global.System.Data.DataColumn
        
        Private column投方 As Global.System.Data.DataColumn
        
        Private column氏名 As Global.System.Data.DataColumn
        
        Private column背番号 As Global.System.Data.DataColumn
        
        Private _column回数_投球 As Global.System.Data.DataColumn
        
        Private _columnｎ_投球 As Global.System.Data.DataColumn
        
        Private column打者 As Global.System.Data.DataColumn
        
        Private column打数 As Global.System.Data.DataColumn
        
        Private column被安打 As Global.System.Data.DataColumn
        
        Private column失点 As Global.System.Data.DataColumn
        
        Private column自責点 As Global.System.Data.DataColumn
        
        Private column被犠牲打バント As Global.System.Data.DataColumn
        
        Private column被犠牲打フライ As Global.System.Data.DataColumn
        
        Private column与四球 As Global.System.Data.DataColumn
        
        Private column与死球 As Global.System.Data.DataColumn
        
        Private column奪三振 As Global.System.Data.DataColumn
        
        Private column被本塁打 As Global.System.Data.DataColumn
        
        Private column打撃妨害 As Global.System.Data.DataColumn
        
        Private column暴投 As Global.System.Data.DataColumn
        
        Private column不正投球 As Global.System.Data.DataColumn
        
        Private column投球数 As Global.System.Data.DataColumn
        
        Private column防御率 As Global.System.Data.DataColumn
        
        Private column勝利数 As Global.System.Data.DataColumn
        
        Private column敗戦数 As Global.System.Data.DataColumn
        
        Private column勝利率 As Global.System.Data.DataColumn
        
        Private column試合数 As Global.System.Data.DataColumn
        
        Private column登録試合数 As Global.System.Data.DataColumn
        
        Private column通算成績番号 As Global.System.Data.DataColumn
        
        Private column成績順位 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtSBR012"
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
        Public ReadOnly Property チーム名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnチーム名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 投方Column() As Global.System.Data.DataColumn
            Get
                Return Me.column投方
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 氏名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column氏名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 背番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column背番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _回数_投球Column() As Global.System.Data.DataColumn
            Get
                Return Me._column回数_投球
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _ｎ_投球Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnｎ_投球
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 打者Column() As Global.System.Data.DataColumn
            Get
                Return Me.column打者
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 打数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column打数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 被安打Column() As Global.System.Data.DataColumn
            Get
                Return Me.column被安打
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
        Public ReadOnly Property 被犠牲打バントColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column被犠牲打バント
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 被犠牲打フライColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column被犠牲打フライ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 与四球Column() As Global.System.Data.DataColumn
            Get
                Return Me.column与四球
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 与死球Column() As Global.System.Data.DataColumn
            Get
                Return Me.column与死球
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 奪三振Column() As Global.System.Data.DataColumn
            Get
                Return Me.column奪三振
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 被本塁打Column() As Global.System.Data.DataColumn
            Get
                Return Me.column被本塁打
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 打撃妨害Column() As Global.System.Data.DataColumn
            Get
                Return Me.column打撃妨害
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
        Public ReadOnly Property 投球数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column投球数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 防御率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column防御率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 勝利数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column勝利数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 敗戦数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column敗戦数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 勝利率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column勝利率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 試合数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column試合数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 登録試合数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column登録試合数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 通算成績番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column通算成績番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 成績順位Column() As Global.System.Data.DataColumn
            Get
                Return Me.column成績順位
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtSBR012Row
            Get
                Return CType(Me.Rows(index),dtSBR012Row)
            End Get
        End Property
        
        Public Event dtSBR012RowChanging As dtSBR012RowChangeEventHandler
        
        Public Event dtSBR012RowChanged As dtSBR012RowChangeEventHandler
        
        Public Event dtSBR012RowDeleting As dtSBR012RowChangeEventHandler
        
        Public Event dtSBR012RowDeleted As dtSBR012RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtSBR012Row(ByVal row As dtSBR012Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtSBR012Row( _
                    ByVal 大会名 As String,  _
                    ByVal チーム名 As String,  _
                    ByVal 投方 As String,  _
                    ByVal 氏名 As String,  _
                    ByVal 背番号 As String,  _
                    ByVal _回数_投球 As Double,  _
                    ByVal _ｎ_投球 As Double,  _
                    ByVal 打者 As Double,  _
                    ByVal 打数 As Double,  _
                    ByVal 被安打 As Double,  _
                    ByVal 失点 As Double,  _
                    ByVal 自責点 As Double,  _
                    ByVal 被犠牲打バント As Double,  _
                    ByVal 被犠牲打フライ As Double,  _
                    ByVal 与四球 As Double,  _
                    ByVal 与死球 As Double,  _
                    ByVal 奪三振 As Double,  _
                    ByVal 被本塁打 As Double,  _
                    ByVal 打撃妨害 As Double,  _
                    ByVal 暴投 As Double,  _
                    ByVal 不正投球 As Double,  _
                    ByVal 投球数 As Double,  _
                    ByVal 防御率 As Double,  _
                    ByVal 勝利数 As Double,  _
                    ByVal 敗戦数 As Double,  _
                    ByVal 勝利率 As Double,  _
                    ByVal 試合数 As Double,  _
                    ByVal 登録試合数 As Short,  _
                    ByVal 通算成績番号 As String,  _
                    ByVal 成績順位 As Short) As dtSBR012Row
            Dim row As dtSBR012Row = CType(Me.NewRow,dtSBR012Row)
            Dim columnValuesArray() As Object = New Object() {大会名, チーム名, 投方, 氏名, 背番号, _回数_投球, _ｎ_投球, 打者, 打数, 被安打, 失点, 自責点, 被犠牲打バント, 被犠牲打フライ, 与四球, 与死球, 奪三振, 被本塁打, 打撃妨害, 暴投, 不正投球, 投球数, 防御率, 勝利数, 敗戦数, 勝利率, 試合数, 登録試合数, 通算成績番号, 成績順位}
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
            Dim cln As dtSBR012DataTable = CType(MyBase.Clone,dtSBR012DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtSBR012DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column大会名 = MyBase.Columns("大会名")
            Me.columnチーム名 = MyBase.Columns("チーム名")
            Me.column投方 = MyBase.Columns("投方")
            Me.column氏名 = MyBase.Columns("氏名")
            Me.column背番号 = MyBase.Columns("背番号")
            Me._column回数_投球 = MyBase.Columns("回数　投球")
            Me._columnｎ_投球 = MyBase.Columns("ｎ　投球")
            Me.column打者 = MyBase.Columns("打者")
            Me.column打数 = MyBase.Columns("打数")
            Me.column被安打 = MyBase.Columns("被安打")
            Me.column失点 = MyBase.Columns("失点")
            Me.column自責点 = MyBase.Columns("自責点")
            Me.column被犠牲打バント = MyBase.Columns("被犠牲打バント")
            Me.column被犠牲打フライ = MyBase.Columns("被犠牲打フライ")
            Me.column与四球 = MyBase.Columns("与四球")
            Me.column与死球 = MyBase.Columns("与死球")
            Me.column奪三振 = MyBase.Columns("奪三振")
            Me.column被本塁打 = MyBase.Columns("被本塁打")
            Me.column打撃妨害 = MyBase.Columns("打撃妨害")
            Me.column暴投 = MyBase.Columns("暴投")
            Me.column不正投球 = MyBase.Columns("不正投球")
            Me.column投球数 = MyBase.Columns("投球数")
            Me.column防御率 = MyBase.Columns("防御率")
            Me.column勝利数 = MyBase.Columns("勝利数")
            Me.column敗戦数 = MyBase.Columns("敗戦数")
            Me.column勝利率 = MyBase.Columns("勝利率")
            Me.column試合数 = MyBase.Columns("試合数")
            Me.column登録試合数 = MyBase.Columns("登録試合数")
            Me.column通算成績番号 = MyBase.Columns("通算成績番号")
            Me.column成績順位 = MyBase.Columns("成績順位")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column大会名 = New Global.System.Data.DataColumn("大会名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column大会名)
            Me.columnチーム名 = New Global.System.Data.DataColumn("チーム名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnチーム名)
            Me.column投方 = New Global.System.Data.DataColumn("投方", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column投方)
            Me.column氏名 = New Global.System.Data.DataColumn("氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column氏名)
            Me.column背番号 = New Global.System.Data.DataColumn("背番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column背番号)
            Me._column回数_投球 = New Global.System.Data.DataColumn("回数　投球", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._column回数_投球.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column回数_投球")
            Me._column回数_投球.ExtendedProperties.Add("Generator_UserColumnName", "回数　投球")
            MyBase.Columns.Add(Me._column回数_投球)
            Me._columnｎ_投球 = New Global.System.Data.DataColumn("ｎ　投球", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnｎ_投球.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnｎ_投球")
            Me._columnｎ_投球.ExtendedProperties.Add("Generator_UserColumnName", "ｎ　投球")
            MyBase.Columns.Add(Me._columnｎ_投球)
            Me.column打者 = New Global.System.Data.DataColumn("打者", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column打者)
            Me.column打数 = New Global.System.Data.DataColumn("打数", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column打数)
            Me.column被安打 = New Global.System.Data.DataColumn("被安打", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被安打)
            Me.column失点 = New Global.System.Data.DataColumn("失点", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column失点)
            Me.column自責点 = New Global.System.Data.DataColumn("自責点", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column自責点)
            Me.column被犠牲打バント = New Global.System.Data.DataColumn("被犠牲打バント", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被犠牲打バント)
            Me.column被犠牲打フライ = New Global.System.Data.DataColumn("被犠牲打フライ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被犠牲打フライ)
            Me.column与四球 = New Global.System.Data.DataColumn("与四球", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column与四球)
            Me.column与死球 = New Global.System.Data.DataColumn("与死球", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column与死球)
            Me.column奪三振 = New Global.System.Data.DataColumn("奪三振", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column奪三振)
            Me.column被本塁打 = New Global.System.Data.DataColumn("被本塁打", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被本塁打)
            Me.column打撃妨害 = New Global.System.Data.DataColumn("打撃妨害", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column打撃妨害)
            Me.column暴投 = New Global.System.Data.DataColumn("暴投", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column暴投)
            Me.column不正投球 = New Global.System.Data.DataColumn("不正投球", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column不正投球)
            Me.column投球数 = New Global.System.Data.DataColumn("投球数", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column投球数)
            Me.column防御率 = New Global.System.Data.DataColumn("防御率", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column防御率)
            Me.column勝利数 = New Global.System.Data.DataColumn("勝利数", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column勝利数)
            Me.column敗戦数 = New Global.System.Data.DataColumn("敗戦数", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column敗戦数)
            Me.column勝利率 = New Global.System.Data.DataColumn("勝利率", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column勝利率)
            Me.column試合数 = New Global.System.Data.DataColumn("試合数", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column試合数)
            Me.column登録試合数 = New Global.System.Data.DataColumn("登録試合数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column登録試合数)
            Me.column通算成績番号 = New Global.System.Data.DataColumn("通算成績番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column通算成績番号)
            Me.column成績順位 = New Global.System.Data.DataColumn("成績順位", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column成績順位)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtSBR012Row() As dtSBR012Row
            Return CType(Me.NewRow,dtSBR012Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtSBR012Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtSBR012Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtSBR012RowChangedEvent) Is Nothing) Then
                RaiseEvent dtSBR012RowChanged(Me, New dtSBR012RowChangeEvent(CType(e.Row,dtSBR012Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtSBR012RowChangingEvent) Is Nothing) Then
                RaiseEvent dtSBR012RowChanging(Me, New dtSBR012RowChangeEvent(CType(e.Row,dtSBR012Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtSBR012RowDeletedEvent) Is Nothing) Then
                RaiseEvent dtSBR012RowDeleted(Me, New dtSBR012RowChangeEvent(CType(e.Row,dtSBR012Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtSBR012RowDeletingEvent) Is Nothing) Then
                RaiseEvent dtSBR012RowDeleting(Me, New dtSBR012RowChangeEvent(CType(e.Row,dtSBR012Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtSBR012Row(ByVal row As dtSBR012Row)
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
            attribute2.FixedValue = "dtSBR012DataTable"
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
    
End Class
