Partial Public Class dsListWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSBR007DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event dtSBR007RowChanging As dtSBR007RowChangeEventHandler
        
        Public Event dtSBR007RowChanged As dtSBR007RowChangeEventHandler
        
        Public Event dtSBR007RowDeleting As dtSBR007RowChangeEventHandler
        
        Public Event dtSBR007RowDeleted As dtSBR007RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名１０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名１０
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名１１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名１１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名１２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名１２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名１３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名１３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名１４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名１４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名１５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名１５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名１６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名１６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名１７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名１７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名１８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名１８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名１９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名１９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名２０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名２０
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名２１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名２１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名２２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名２２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名２３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名２３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名２４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名２４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名２５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名２５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名２６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名２６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名２７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名２７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名２８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名２８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名２９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名２９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後氏名３０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後氏名３０
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号１０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号１０
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号１１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号１１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号１２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号１２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号１３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号１３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号１４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号１４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号１５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号１５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号１６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号１６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号１７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号１７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号１８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号１８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号１９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号１９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号２０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号２０
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号２１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号２１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号２２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号２２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号２３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号２３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号２４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号２４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号２５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号２５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号２６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号２６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号２７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号２７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号２８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号２８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号２９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号２９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後背番号３０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後背番号３０
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後位置１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後位置１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後位置２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後位置２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後位置３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後位置３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後位置４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後位置４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後位置５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後位置５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後位置６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後位置６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後位置７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後位置７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後位置８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後位置８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後位置９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後位置９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後位置１０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後位置１０
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名１０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名１０
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名１１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名１１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名１２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名１２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名１３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名１３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名１４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名１４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名１５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名１５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名１６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名１６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名１７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名１７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名１８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名１８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名１９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名１９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名２０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名２０
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名２１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名２１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名２２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名２２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名２３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名２３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名２４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名２４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名２５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名２５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名２６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名２６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名２７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名２７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名２８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名２８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名２９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名２９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 後仮名３０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column後仮名３０
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 球審Column() As Global.System.Data.DataColumn
            Get
                Return Me.column球審
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 球審仮名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column球審仮名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 一塁塁審Column() As Global.System.Data.DataColumn
            Get
                Return Me.column一塁塁審
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 一塁塁審仮名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column一塁塁審仮名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 二塁塁審Column() As Global.System.Data.DataColumn
            Get
                Return Me.column二塁塁審
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 二塁塁審仮名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column二塁塁審仮名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 三塁塁審Column() As Global.System.Data.DataColumn
            Get
                Return Me.column三塁塁審
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 三塁塁審仮名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column三塁塁審仮名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 副審１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column副審１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 副審１仮名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column副審１仮名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 副審２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column副審２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 副審２仮名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column副審２仮名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 公式記録員Column() As Global.System.Data.DataColumn
            Get
                Return Me.column公式記録員
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 公式記録員仮名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column公式記録員仮名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 放送員Column() As Global.System.Data.DataColumn
            Get
                Return Me.column放送員
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 放送員仮名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column放送員仮名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property img01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimg01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property img02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimg02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property img03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimg03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property img04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimg04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property img05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimg05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 会場所在地Column() As Global.System.Data.DataColumn
            Get
                Return Me.column会場所在地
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtSBR007Row
            Get
                Return CType(Me.Rows(index),dtSBR007Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AdddtSBR007Row(ByVal row As dtSBR007Row)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
