Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR008DataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column大会名 = New Global.System.Data.DataColumn("大会名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column大会名)
            Me.column試合番号 = New Global.System.Data.DataColumn("試合番号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column試合番号)
            Me.column第ｎ節大会 = New Global.System.Data.DataColumn("第ｎ節大会", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column第ｎ節大会)
            Me.column年月日 = New Global.System.Data.DataColumn("年月日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column年月日)
            Me.column第ｎ試合 = New Global.System.Data.DataColumn("第ｎ試合", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column第ｎ試合)
            Me.column会場 = New Global.System.Data.DataColumn("会場", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column会場)
            Me.column開始時間 = New Global.System.Data.DataColumn("開始時間", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column開始時間)
            Me.column終了時間 = New Global.System.Data.DataColumn("終了時間", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column終了時間)
            Me.column中断時間 = New Global.System.Data.DataColumn("中断時間", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column中断時間)
            Me.column試合時間 = New Global.System.Data.DataColumn("試合時間", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column試合時間)
            Me.column先攻チーム番号 = New Global.System.Data.DataColumn("先攻チーム番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻チーム番号)
            Me.column先攻チーム名 = New Global.System.Data.DataColumn("先攻チーム名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻チーム名)
            Me.column先攻1回 = New Global.System.Data.DataColumn("先攻1回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻1回)
            Me.column先攻2回 = New Global.System.Data.DataColumn("先攻2回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻2回)
            Me.column先攻3回 = New Global.System.Data.DataColumn("先攻3回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻3回)
            Me.column先攻4回 = New Global.System.Data.DataColumn("先攻4回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻4回)
            Me.column先攻5回 = New Global.System.Data.DataColumn("先攻5回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻5回)
            Me.column先攻6回 = New Global.System.Data.DataColumn("先攻6回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻6回)
            Me.column先攻7回 = New Global.System.Data.DataColumn("先攻7回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻7回)
            Me.column先攻8回 = New Global.System.Data.DataColumn("先攻8回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻8回)
            Me.column先攻9回 = New Global.System.Data.DataColumn("先攻9回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻9回)
            Me.column先攻10回 = New Global.System.Data.DataColumn("先攻10回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻10回)
            Me.column先攻11回 = New Global.System.Data.DataColumn("先攻11回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻11回)
            Me.column先攻12回 = New Global.System.Data.DataColumn("先攻12回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻12回)
            Me.column先攻13回 = New Global.System.Data.DataColumn("先攻13回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻13回)
            Me.column先攻14回 = New Global.System.Data.DataColumn("先攻14回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻14回)
            Me.column後攻チーム番号 = New Global.System.Data.DataColumn("後攻チーム番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻チーム番号)
            Me.column後攻チーム名 = New Global.System.Data.DataColumn("後攻チーム名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻チーム名)
            Me.column後攻1回 = New Global.System.Data.DataColumn("後攻1回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻1回)
            Me.column後攻2回 = New Global.System.Data.DataColumn("後攻2回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻2回)
            Me.column後攻3回 = New Global.System.Data.DataColumn("後攻3回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻3回)
            Me.column後攻4回 = New Global.System.Data.DataColumn("後攻4回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻4回)
            Me.column後攻5回 = New Global.System.Data.DataColumn("後攻5回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻5回)
            Me.column後攻6回 = New Global.System.Data.DataColumn("後攻6回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻6回)
            Me.column後攻7回 = New Global.System.Data.DataColumn("後攻7回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻7回)
            Me.column後攻8回 = New Global.System.Data.DataColumn("後攻8回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻8回)
            Me.column後攻9回 = New Global.System.Data.DataColumn("後攻9回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻9回)
            Me.column後攻10回 = New Global.System.Data.DataColumn("後攻10回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻10回)
            Me.column後攻11回 = New Global.System.Data.DataColumn("後攻11回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻11回)
            Me.column後攻12回 = New Global.System.Data.DataColumn("後攻12回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻12回)
            Me.column後攻13回 = New Global.System.Data.DataColumn("後攻13回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻13回)
            Me.column後攻14回 = New Global.System.Data.DataColumn("後攻14回", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻14回)
            Me.column先攻安打数 = New Global.System.Data.DataColumn("先攻安打数", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻安打数)
            Me.column後攻安打数 = New Global.System.Data.DataColumn("後攻安打数", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻安打数)
            Me.column先攻失策数 = New Global.System.Data.DataColumn("先攻失策数", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻失策数)
            Me.column後攻失策数 = New Global.System.Data.DataColumn("後攻失策数", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻失策数)
            Me.column先攻投手 = New Global.System.Data.DataColumn("先攻投手", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻投手)
            Me.column先攻捕手 = New Global.System.Data.DataColumn("先攻捕手", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻捕手)
            Me.column先攻本塁打 = New Global.System.Data.DataColumn("先攻本塁打", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻本塁打)
            Me.column先攻三塁打 = New Global.System.Data.DataColumn("先攻三塁打", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻三塁打)
            Me.column先攻二塁打 = New Global.System.Data.DataColumn("先攻二塁打", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻二塁打)
            Me.column後攻投手 = New Global.System.Data.DataColumn("後攻投手", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻投手)
            Me.column後攻捕手 = New Global.System.Data.DataColumn("後攻捕手", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻捕手)
            Me.column後攻本塁打 = New Global.System.Data.DataColumn("後攻本塁打", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻本塁打)
            Me.column後攻三塁打 = New Global.System.Data.DataColumn("後攻三塁打", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻三塁打)
            Me.column後攻二塁打 = New Global.System.Data.DataColumn("後攻二塁打", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻二塁打)
            Me.column戦評タイトル = New Global.System.Data.DataColumn("戦評タイトル", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column戦評タイトル)
            Me.column戦評内容 = New Global.System.Data.DataColumn("戦評内容", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column戦評内容)
            Me.column球審 = New Global.System.Data.DataColumn("球審", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column球審)
            Me.column一塁塁審 = New Global.System.Data.DataColumn("一塁塁審", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column一塁塁審)
            Me.column二塁塁審 = New Global.System.Data.DataColumn("二塁塁審", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column二塁塁審)
            Me.column三塁塁審 = New Global.System.Data.DataColumn("三塁塁審", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column三塁塁審)
            Me.column記録員 = New Global.System.Data.DataColumn("記録員", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column記録員)
            Me.column放送員 = New Global.System.Data.DataColumn("放送員", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column放送員)
            Me.column副審1 = New Global.System.Data.DataColumn("副審1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column副審1)
            Me.column副審2 = New Global.System.Data.DataColumn("副審2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column副審2)
            Me.column球審カナ = New Global.System.Data.DataColumn("球審カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column球審カナ)
            Me.column一塁塁審カナ = New Global.System.Data.DataColumn("一塁塁審カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column一塁塁審カナ)
            Me.column二塁塁審カナ = New Global.System.Data.DataColumn("二塁塁審カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column二塁塁審カナ)
            Me.column三塁塁審カナ = New Global.System.Data.DataColumn("三塁塁審カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column三塁塁審カナ)
            Me.column記録員カナ = New Global.System.Data.DataColumn("記録員カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column記録員カナ)
            Me.column放送員カナ = New Global.System.Data.DataColumn("放送員カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column放送員カナ)
            Me.column副審1カナ = New Global.System.Data.DataColumn("副審1カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column副審1カナ)
            Me.column副審2カナ = New Global.System.Data.DataColumn("副審2カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column副審2カナ)
            Me.columnコメント = New Global.System.Data.DataColumn("コメント", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnコメント)
            Me.column先攻得点合計 = New Global.System.Data.DataColumn("先攻得点合計", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻得点合計)
            Me.column後攻得点合計 = New Global.System.Data.DataColumn("後攻得点合計", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻得点合計)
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
            Me.column先攻勝敗 = New Global.System.Data.DataColumn("先攻勝敗", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column先攻勝敗)
            Me.column後攻勝敗 = New Global.System.Data.DataColumn("後攻勝敗", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column後攻勝敗)
            Me.column会場所在地 = New Global.System.Data.DataColumn("会場所在地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column会場所在地)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtSBR008Row() As dtSBR008Row
            Return CType(Me.NewRow,dtSBR008Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtSBR008Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtSBR008Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtSBR008RowChanged(Me, New dtSBR008RowChangeEvent(CType(e.Row,dtSBR008Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtSBR008RowChanging(Me, New dtSBR008RowChangeEvent(CType(e.Row,dtSBR008Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtSBR008RowDeleted(Me, New dtSBR008RowChangeEvent(CType(e.Row,dtSBR008Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtSBR008RowDeleting(Me, New dtSBR008RowChangeEvent(CType(e.Row,dtSBR008Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtSBR008Row(ByVal row As dtSBR008Row)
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
            attribute2.FixedValue = "dtSBR008DataTable"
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
    Partial Public Class dtSBR010DataTable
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
        
        Private column先攻勝敗 As Global.System.Data.DataColumn
        
        Private column後攻勝敗 As Global.System.Data.DataColumn
        
        Private column試合形式 As Global.System.Data.DataColumn
        
        Private column連絡先区分１ As Global.System.Data.DataColumn
        
        Private column連絡先１ As Global.System.Data.DataColumn
        
        Private column連絡先区分２ As Global.System.Data.DataColumn
        
        Private column連絡先２ As Global.System.Data.DataColumn
        
        Private column会場所在地 As Global.System.Data.DataColumn
        
        Private column特記事項１行目 As Global.System.Data.DataColumn
        
        Private column連絡表示区分 As Global.System.Data.DataColumn
        
        Private column特記事項２行目 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtSBR010"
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
        Public ReadOnly Property 試合番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column試合番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 第ｎ節大会Column() As Global.System.Data.DataColumn
            Get
                Return Me.column第ｎ節大会
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 年月日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column年月日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 第ｎ試合Column() As Global.System.Data.DataColumn
            Get
                Return Me.column第ｎ試合
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 会場Column() As Global.System.Data.DataColumn
            Get
                Return Me.column会場
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 開始時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column開始時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 終了時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column終了時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 中断時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column中断時間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 試合時間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column試合時間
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
        Public ReadOnly Property 先攻1回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻1回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 先攻2回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻2回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 先攻3回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻3回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 先攻4回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻4回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 先攻5回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻5回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 先攻6回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻6回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 先攻7回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻7回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 先攻8回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻8回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 先攻9回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻9回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 先攻10回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻10回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 先攻11回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻11回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 先攻12回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻12回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 先攻13回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻13回
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 先攻14回Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先攻14回
            End Get
        End Property
        
        Public Event dtSBR010RowChanging As dtSBR010RowChangeEventHandler
        
        Public Event dtSBR010RowChanged As dtSBR010RowChangeEventHandler
        
        Public Event dtSBR010RowDeleting As dtSBR010RowChangeEventHandler
        
        Public Event dtSBR010RowDeleted As dtSBR010RowChangeEventHandler
        
    End Class
    
End Class
