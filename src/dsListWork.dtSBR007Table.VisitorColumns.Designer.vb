Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class dtSBR007DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private column大会名 As Global.System.Data.DataColumn

        Private column試合番号 As Global.System.Data.DataColumn

        Private column第n節大会 As Global.System.Data.DataColumn

        Private column試合日 As Global.System.Data.DataColumn

        Private column第n試合 As Global.System.Data.DataColumn

        Private column会場 As Global.System.Data.DataColumn

        Private column先攻チーム番号 As Global.System.Data.DataColumn

        Private column先攻チーム名 As Global.System.Data.DataColumn

        Private column後攻チーム番号 As Global.System.Data.DataColumn

        Private column後攻チーム名 As Global.System.Data.DataColumn

        Private column先氏名１ As Global.System.Data.DataColumn

        Private column先氏名２ As Global.System.Data.DataColumn

        Private column先氏名３ As Global.System.Data.DataColumn

        Private column先氏名４ As Global.System.Data.DataColumn

        Private column先氏名５ As Global.System.Data.DataColumn

        Private column先氏名６ As Global.System.Data.DataColumn

        Private column先氏名７ As Global.System.Data.DataColumn

        Private column先氏名８ As Global.System.Data.DataColumn

        Private column先氏名９ As Global.System.Data.DataColumn

        Private column先氏名１０ As Global.System.Data.DataColumn

        Private column先氏名１１ As Global.System.Data.DataColumn

        Private column先氏名１２ As Global.System.Data.DataColumn

        Private column先氏名１３ As Global.System.Data.DataColumn

        Private column先氏名１４ As Global.System.Data.DataColumn

        Private column先氏名１５ As Global.System.Data.DataColumn

        Private column先氏名１６ As Global.System.Data.DataColumn

        Private column先氏名１７ As Global.System.Data.DataColumn

        Private column先氏名１８ As Global.System.Data.DataColumn

        Private column先氏名１９ As Global.System.Data.DataColumn

        Private column先氏名２０ As Global.System.Data.DataColumn

        Private column先氏名２１ As Global.System.Data.DataColumn

        Private column先氏名２２ As Global.System.Data.DataColumn

        Private column先氏名２３ As Global.System.Data.DataColumn

        Private column先氏名２４ As Global.System.Data.DataColumn

        Private column先氏名２５ As Global.System.Data.DataColumn

        Private column先氏名２６ As Global.System.Data.DataColumn

        Private column先氏名２７ As Global.System.Data.DataColumn

        Private column先氏名２８ As Global.System.Data.DataColumn

        Private column先氏名２９ As Global.System.Data.DataColumn

        Private column先氏名３０ As Global.System.Data.DataColumn

        Private column先背番号１ As Global.System.Data.DataColumn

        Private column先背番号２ As Global.System.Data.DataColumn

        Private column先背番号３ As Global.System.Data.DataColumn

        Private column先背番号４ As Global.System.Data.DataColumn

        Private column先背番号５ As Global.System.Data.DataColumn

        Private column先背番号６ As Global.System.Data.DataColumn

        Private column先背番号７ As Global.System.Data.DataColumn

        Private column先背番号８ As Global.System.Data.DataColumn

        Private column先背番号９ As Global.System.Data.DataColumn

        Private column先背番号１０ As Global.System.Data.DataColumn

        Private column先背番号１１ As Global.System.Data.DataColumn

        Private column先背番号１２ As Global.System.Data.DataColumn

        Private column先背番号１３ As Global.System.Data.DataColumn

        Private column先背番号１４ As Global.System.Data.DataColumn

        Private column先背番号１５ As Global.System.Data.DataColumn

        Private column先背番号１６ As Global.System.Data.DataColumn

        Private column先背番号１７ As Global.System.Data.DataColumn

        Private column先背番号１８ As Global.System.Data.DataColumn

        Private column先背番号１９ As Global.System.Data.DataColumn

        Private column先背番号２０ As Global.System.Data.DataColumn

        Private column先背番号２１ As Global.System.Data.DataColumn

        Private column先背番号２２ As Global.System.Data.DataColumn

        Private column先背番号２３ As Global.System.Data.DataColumn

        Private column先背番号２４ As Global.System.Data.DataColumn

        Private column先背番号２５ As Global.System.Data.DataColumn

        Private column先背番号２６ As Global.System.Data.DataColumn

        Private column先背番号２７ As Global.System.Data.DataColumn

        Private column先背番号２８ As Global.System.Data.DataColumn

        Private column先背番号２９ As Global.System.Data.DataColumn

        Private column先背番号３０ As Global.System.Data.DataColumn

        Private column先位置１ As Global.System.Data.DataColumn

        Private column先位置２ As Global.System.Data.DataColumn

        Private column先位置３ As Global.System.Data.DataColumn

        Private column先位置４ As Global.System.Data.DataColumn

        Private column先位置５ As Global.System.Data.DataColumn

        Private column先位置６ As Global.System.Data.DataColumn

        Private column先位置７ As Global.System.Data.DataColumn

        Private column先位置８ As Global.System.Data.DataColumn

        Private column先位置９ As Global.System.Data.DataColumn

        Private column先位置１０ As Global.System.Data.DataColumn

        Private column先仮名１ As Global.System.Data.DataColumn

        Private column先仮名２ As Global.System.Data.DataColumn

        Private column先仮名３ As Global.System.Data.DataColumn

        Private column先仮名４ As Global.System.Data.DataColumn

        Private column先仮名５ As Global.System.Data.DataColumn

        Private column先仮名６ As Global.System.Data.DataColumn

        Private column先仮名７ As Global.System.Data.DataColumn

        Private column先仮名８ As Global.System.Data.DataColumn

        Private column先仮名９ As Global.System.Data.DataColumn

        Private column先仮名１０ As Global.System.Data.DataColumn

        Private column先仮名１１ As Global.System.Data.DataColumn

        Private column先仮名１２ As Global.System.Data.DataColumn

        Private column先仮名１３ As Global.System.Data.DataColumn

        Private column先仮名１４ As Global.System.Data.DataColumn

        Private column先仮名１５ As Global.System.Data.DataColumn

        Private column先仮名１６ As Global.System.Data.DataColumn

        Private column先仮名１７ As Global.System.Data.DataColumn

        Private column先仮名１８ As Global.System.Data.DataColumn

        Private column先仮名１９ As Global.System.Data.DataColumn

        Private column先仮名２０ As Global.System.Data.DataColumn

        Private column先仮名２１ As Global.System.Data.DataColumn

        Private column先仮名２２ As Global.System.Data.DataColumn

        Private column先仮名２３ As Global.System.Data.DataColumn

        Private column先仮名２４ As Global.System.Data.DataColumn

        Private column先仮名２５ As Global.System.Data.DataColumn

        Private column先仮名２６ As Global.System.Data.DataColumn

        Private column先仮名２７ As Global.System.Data.DataColumn

        Private column先仮名２８ As Global.System.Data.DataColumn

        Private column先仮名２９ As Global.System.Data.DataColumn

        Private column先仮名３０ As Global.System.Data.DataColumn

        Private column後氏名１ As Global.System.Data.DataColumn

        Private column後氏名２ As Global.System.Data.DataColumn

        Private column後氏名３ As Global.System.Data.DataColumn

        Private column後氏名４ As Global.System.Data.DataColumn

        Private column後氏名５ As Global.System.Data.DataColumn

        Private column後氏名６ As Global.System.Data.DataColumn

        Private column後氏名７ As Global.System.Data.DataColumn

        Private column後氏名８ As Global.System.Data.DataColumn

        Private column後氏名９ As Global.System.Data.DataColumn

        Private column後氏名１０ As Global.System.Data.DataColumn

        Private column後氏名１１ As Global.System.Data.DataColumn

        Private column後氏名１２ As Global.System.Data.DataColumn

        Private column後氏名１３ As Global.System.Data.DataColumn

        Private column後氏名１４ As Global.System.Data.DataColumn

        Private column後氏名１５ As Global.System.Data.DataColumn

        Private column後氏名１６ As Global.System.Data.DataColumn

        Private column後氏名１７ As Global.System.Data.DataColumn

        Private column後氏名１８ As Global.System.Data.DataColumn

        Private column後氏名１９ As Global.System.Data.DataColumn

        Private column後氏名２０ As Global.System.Data.DataColumn

        Private column後氏名２１ As Global.System.Data.DataColumn

        Private column後氏名２２ As Global.System.Data.DataColumn

        Private column後氏名２３ As Global.System.Data.DataColumn

        Private column後氏名２４ As Global.System.Data.DataColumn

        Private column後氏名２５ As Global.System.Data.DataColumn

        Private column後氏名２６ As Global.System.Data.DataColumn

        Private column後氏名２７ As Global.System.Data.DataColumn

        Private column後氏名２８ As Global.System.Data.DataColumn

        Private column後氏名２９ As Global.System.Data.DataColumn

        Private column後氏名３０ As Global.System.Data.DataColumn

        Private column後背番号１ As Global.System.Data.DataColumn

        Private column後背番号２ As Global.System.Data.DataColumn

        Private column後背番号３ As Global.System.Data.DataColumn

        Private column後背番号４ As Global.System.Data.DataColumn

        Private column後背番号５ As Global.System.Data.DataColumn

        Private column後背番号６ As Global.System.Data.DataColumn

        Private column後背番号７ As Global.System.Data.DataColumn

        Private column後背番号８ As Global.System.Data.DataColumn

        Private column後背番号９ As Global.System.Data.DataColumn

        Private column後背番号１０ As Global.System.Data.DataColumn

        Private column後背番号１１ As Global.System.Data.DataColumn

        Private column後背番号１２ As Global.System.Data.DataColumn

        Private column後背番号１３ As Global.System.Data.DataColumn

        Private column後背番号１４ As Global.System.Data.DataColumn

        Private column後背番号１５ As Global.System.Data.DataColumn

        Private column後背番号１６ As Global.System.Data.DataColumn

        Private column後背番号１７ As Global.System.Data.DataColumn

        Private column後背番号１８ As Global.System.Data.DataColumn

        Private column後背番号１９ As Global.System.Data.DataColumn

        Private column後背番号２０ As Global.System.Data.DataColumn

        Private column後背番号２１ As Global.System.Data.DataColumn

        Private column後背番号２２ As Global.System.Data.DataColumn

        Private column後背番号２３ As Global.System.Data.DataColumn

        Private column後背番号２４ As Global.System.Data.DataColumn

        Private column後背番号２５ As Global.System.Data.DataColumn

        Private column後背番号２６ As Global.System.Data.DataColumn

        Private column後背番号２７ As Global.System.Data.DataColumn

        Private column後背番号２８ As Global.System.Data.DataColumn

        Private column後背番号２９ As Global.System.Data.DataColumn

        Private column後背番号３０ As Global.System.Data.DataColumn

        Private column後位置１ As Global.System.Data.DataColumn

        Private column後位置２ As Global.System.Data.DataColumn

        Private column後位置３ As Global.System.Data.DataColumn

        Private column後位置４ As Global.System.Data.DataColumn

        Private column後位置５ As Global.System.Data.DataColumn

        Private column後位置６ As Global.System.Data.DataColumn

        Private column後位置７ As Global.System.Data.DataColumn

        Private column後位置８ As Global.System.Data.DataColumn

        Private column後位置９ As Global.System.Data.DataColumn

        Private column後位置１０ As Global.System.Data.DataColumn

        Private column後仮名１ As Global.System.Data.DataColumn

        Private column後仮名２ As Global.System.Data.DataColumn

        Private column後仮名３ As Global.System.Data.DataColumn

        Private column後仮名４ As Global.System.Data.DataColumn

        Private column後仮名５ As Global.System.Data.DataColumn

        Private column後仮名６ As Global.System.Data.DataColumn

        Private column後仮名７ As Global.System.Data.DataColumn

        Private column後仮名８ As Global.System.Data.DataColumn

        Private column後仮名９ As Global.System.Data.DataColumn

        Private column後仮名１０ As Global.System.Data.DataColumn

        Private column後仮名１１ As Global.System.Data.DataColumn

        Private column後仮名１２ As Global.System.Data.DataColumn

        Private column後仮名１３ As Global.System.Data.DataColumn

        Private column後仮名１４ As Global.System.Data.DataColumn

        Private column後仮名１５ As Global.System.Data.DataColumn

        Private column後仮名１６ As Global.System.Data.DataColumn

        Private column後仮名１７ As Global.System.Data.DataColumn

        Private column後仮名１８ As Global.System.Data.DataColumn

        Private column後仮名１９ As Global.System.Data.DataColumn

        Private column後仮名２０ As Global.System.Data.DataColumn

        Private column後仮名２１ As Global.System.Data.DataColumn

        Private column後仮名２２ As Global.System.Data.DataColumn

        Private column後仮名２３ As Global.System.Data.DataColumn

        Private column後仮名２４ As Global.System.Data.DataColumn

        Private column後仮名２５ As Global.System.Data.DataColumn

        Private column後仮名２６ As Global.System.Data.DataColumn

        Private column後仮名２７ As Global.System.Data.DataColumn

        Private column後仮名２８ As Global.System.Data.DataColumn

        Private column後仮名２９ As Global.System.Data.DataColumn

        Private column後仮名３０ As Global.System.Data.DataColumn

        Private column球審 As Global.System.Data.DataColumn

        Private column球審仮名 As Global.System.Data.DataColumn

        Private column一塁塁審 As Global.System.Data.DataColumn

        Private column一塁塁審仮名 As Global.System.Data.DataColumn

        Private column二塁塁審 As Global.System.Data.DataColumn

        Private column二塁塁審仮名 As Global.System.Data.DataColumn

        Private column三塁塁審 As Global.System.Data.DataColumn

        Private column三塁塁審仮名 As Global.System.Data.DataColumn

        Private column副審１ As Global.System.Data.DataColumn

        Private column副審１仮名 As Global.System.Data.DataColumn

        Private column副審２ As Global.System.Data.DataColumn

        Private column副審２仮名 As Global.System.Data.DataColumn

        Private column公式記録員 As Global.System.Data.DataColumn

        Private column公式記録員仮名 As Global.System.Data.DataColumn

        Private column放送員 As Global.System.Data.DataColumn

        Private column放送員仮名 As Global.System.Data.DataColumn

        Private columnimg01 As Global.System.Data.DataColumn

        Private columnimg02 As Global.System.Data.DataColumn

        Private columnimg03 As Global.System.Data.DataColumn

        Private columnimg04 As Global.System.Data.DataColumn

        Private columnimg05 As Global.System.Data.DataColumn

        Private column会場所在地 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "dtSBR007"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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
            Me.InitVars()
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
        Public ReadOnly Property 第n節大会Column() As Global.System.Data.DataColumn
            Get
                Return Me.column第n節大会
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 試合日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column試合日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 第n試合Column() As Global.System.Data.DataColumn
            Get
                Return Me.column第n試合
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 会場Column() As Global.System.Data.DataColumn
            Get
                Return Me.column会場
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
        Public ReadOnly Property 先氏名１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名１
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名２
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名３
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名４
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名５
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名６
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名７
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名８
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名９
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名１０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名１０
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名１１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名１１
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名１２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名１２
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名１３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名１３
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名１４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名１４
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名１５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名１５
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名１６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名１６
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名１７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名１７
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名１８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名１８
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名１９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名１９
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名２０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名２０
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名２１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名２１
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名２２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名２２
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名２３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名２３
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名２４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名２４
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名２５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名２５
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名２６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名２６
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名２７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名２７
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名２８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名２８
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名２９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名２９
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先氏名３０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先氏名３０
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号１
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号２
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号３
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号４
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号５
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号６
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号７
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号８
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号９
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号１０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号１０
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号１１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号１１
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号１２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号１２
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号１３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号１３
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号１４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号１４
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号１５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号１５
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号１６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号１６
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号１７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号１７
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号１８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号１８
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号１９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号１９
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号２０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号２０
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号２１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号２１
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号２２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号２２
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号２３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号２３
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号２４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号２４
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号２５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号２５
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号２６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号２６
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号２７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号２７
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号２８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号２８
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号２９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号２９
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先背番号３０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先背番号３０
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先位置１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先位置１
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先位置２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先位置２
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先位置３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先位置３
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先位置４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先位置４
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先位置５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先位置５
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先位置６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先位置６
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先位置７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先位置７
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先位置８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先位置８
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先位置９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先位置９
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先位置１０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先位置１０
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名１
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名２
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名３
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名４
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名５
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名６
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名７
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名８
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名９
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名１０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名１０
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名１１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名１１
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名１２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名１２
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名１３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名１３
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名１４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名１４
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名１５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名１５
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名１６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名１６
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名１７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名１７
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名１８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名１８
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名１９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名１９
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名２０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名２０
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名２１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名２１
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名２２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名２２
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名２３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名２３
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名２４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名２４
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名２５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名２５
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名２６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名２６
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名２７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名２７
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名２８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名２８
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名２９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名２９
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 先仮名３０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column先仮名３０
            End Get
        End Property
    End Class

End Class
