' Stand-in for the NC.Fx grid (FxSpread): a cell of the grid as callers read and write it, and the
' grid's mapping provider, which fills records from a DataTable and gives them back as one.

Namespace NC.Fx.Windows.Forms.FxSpread

    ''' <summary>One cell of the grid: Value/Text, editability, colour, check state.</summary>
    Public Class Cell
        Private ReadOnly _owner As Spread
        Private ReadOnly _cell As DataGridViewCell

        Friend Sub New(owner As Spread, cell As DataGridViewCell)
            _owner = owner
            _cell = cell
        End Sub

        ''' <summary>
        ''' The cell's value; an empty cell gives an empty string, a check box cell a Boolean, a combo
        ''' cell the ValueMember of the item it shows.
        ''' </summary>
        Public Property Value As Object
            Get
                Dim v As Object = If(TypeOf _cell Is DataGridViewComboBoxCell, Spread.ComboValue(_cell), _cell.Value)
                If v Is Nothing OrElse v Is DBNull.Value Then
                    If TypeOf _cell Is DataGridViewCheckBoxCell Then Return False
                    Return String.Empty
                End If
                Return v
            End Get
            Set(value As Object)
                _owner.SetCellValue(_cell, value, True)
            End Set
        End Property

        ''' <summary>The text the cell shows (for a combo cell its DisplayMember text).</summary>
        Public Property Text As String
            Get
                If TypeOf _cell Is DataGridViewComboBoxCell Then Return Convert.ToString(_cell.Value)
                Return Convert.ToString(Value)
            End Get
            Set(value As String)
                Me.Value = value
            End Set
        End Property

        ''' <summary>Whether the user may change the cell.</summary>
        Public Property Edit As Boolean
            Get
                Return Spread.InfoOf(_cell).Edit
            End Get
            Set(value As Boolean)
                Spread.InfoOf(_cell).Edit = value
                _owner.ApplyEdit(_cell)
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return _cell.InheritedStyle.BackColor
            End Get
            Set(value As Color)
                Dim info As CellInfo = Spread.InfoOf(_cell)
                info.BackColor = value
                If info.ErrorMessage Is Nothing Then _cell.Style.BackColor = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _cell.InheritedStyle.ForeColor
            End Get
            Set(value As Color)
                _cell.Style.ForeColor = value
            End Set
        End Property

        ''' <summary>
        ''' The check state as a value: the cell's CheckedValue (or "True") when checked, else "".
        ''' Setting it checks the cell when the value is that CheckedValue, "True" or "1".
        ''' </summary>
        Public Property CheckedValue As String
            Get
                Dim mc As MappingCell = Spread.InfoOf(_cell).Template
                Dim checkedText As String = If(mc IsNot Nothing AndAlso mc.CheckedValue <> "", mc.CheckedValue, "True")
                Return If(Spread.IsChecked(_cell.Value, mc), checkedText, String.Empty)
            End Get
            Set(value As String)
                _owner.SetCellValue(_cell, Spread.IsChecked(value, Spread.InfoOf(_cell).Template), True)
            End Set
        End Property
    End Class

    ''' <summary>What the grid keeps for each of its cells.</summary>
    Friend Class CellInfo
        Public Template As MappingCell
        Public Edit As Boolean
        Public BackColor As Color = Color.Empty
        Public ErrorMessage As NC.Fx.Utilities.Message.IMessage
        ''' <summary>For a cell under another cell's ColumnSpan: that cell's column, else -1.</summary>
        Public SpanFrom As Integer = -1
    End Class

    ''' <summary>One record of the grid: the values of the row it was imported from.</summary>
    Friend Class Record
        Public Values As Object()
    End Class

    ''' <summary>
    ''' The grid's mapping: Import fills one record per table row, ExportDataTable gives the
    ''' records back in grid order with the mapping's columns.
    ''' </summary>
    Public Class SpreadMapping
        Private ReadOnly _owner As Spread
        Private ReadOnly _name As String

        Friend Sub New(owner As Spread, name As String)
            _owner = owner
            _name = name
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return _name
            End Get
        End Property

        Public Sub Import(table As DataTable)
            _owner.ImportTable(table, Rule)
        End Sub

        Public ReadOnly Property ExportDataTable As DataTable
            Get
                Return _owner.ExportTable(Rule)
            End Get
        End Property

        ''' <summary>The program's mapping rule for this name (mapping name → table column).</summary>
        Private ReadOnly Property Rule As GridRule
            Get
                Return MappingRules.Find(_owner.FindFormName(), _owner.Name, _name)
            End Get
        End Property
    End Class

    ''' <summary>MappingProvider(name) / MappingProvider.Item(name): the grid's mapping under a name.</summary>
    Public Class SpreadMappingProvider
        Private ReadOnly _owner As Spread
        Private ReadOnly _items As New Dictionary(Of String, SpreadMapping)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(owner As Spread)
            _owner = owner
        End Sub

        Default Public ReadOnly Property Item(name As String) As SpreadMapping
            Get
                Dim m As SpreadMapping = Nothing
                If Not _items.TryGetValue(name, m) Then
                    m = New SpreadMapping(_owner, name)
                    _items(name) = m
                End If
                Return m
            End Get
        End Property
    End Class

    ''' <summary>
    ''' One grid mapping rule: the table column of each cell's MappingName, and the columns in the
    ''' order of the items, which is the order of the exported table's first columns.
    ''' </summary>
    Friend Class GridRule
        Public ReadOnly Map As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Public ReadOnly Columns As New List(Of String)
    End Class

    ''' <summary>
    ''' The program's grid mapping rules, kept in the mapping file of the forms (Mapping.xml beside the
    ''' program, see FormMappingProvider): for a mapping name, and optionally a form and grid, which
    ''' table column each cell's MappingName stands for.
    '''   &lt;Mappings&gt; ... &lt;GridMapping Form="SBE002" Grid="spd01" Name="KaijyoList"&gt;
    '''     &lt;Item Cell="KAIJYO_NM" Column="会場名"/&gt; ... &lt;/GridMapping&gt; &lt;/Mappings&gt;
    ''' A cell whose MappingName has no rule binds to the column of that same name. An item without
    ''' a Cell only places its column in the exported table.
    ''' </summary>
    Friend NotInheritable Class MappingRules
        Private Shared _rules As List(Of KeyValuePair(Of String(), GridRule))

        Public Shared Function Find(form As String, grid As String, name As String) As GridRule
            Load()
            Dim best As GridRule = Nothing
            Dim bestScore As Integer = -1
            For Each r In _rules
                Dim key As String() = r.Key
                If Not String.Equals(key(0), name, StringComparison.OrdinalIgnoreCase) Then Continue For
                If key(1) <> "" AndAlso Not String.Equals(key(1), form, StringComparison.OrdinalIgnoreCase) Then Continue For
                If key(2) <> "" AndAlso Not String.Equals(key(2), grid, StringComparison.OrdinalIgnoreCase) Then Continue For
                Dim score As Integer = If(key(1) <> "", 2, 0) + If(key(2) <> "", 1, 0)
                If score > bestScore Then
                    best = r.Value
                    bestScore = score
                End If
            Next
            If best Is Nothing Then Return New GridRule
            Return best
        End Function

        Private Shared Sub Load()
            If _rules IsNot Nothing Then Return
            _rules = New List(Of KeyValuePair(Of String(), GridRule))
            Dim path As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, FormMappingProvider.FileName)
            If Not File.Exists(path) Then Return
            Dim doc As New XmlDocument
            doc.Load(path)
            For Each ruleNode As XmlElement In doc.SelectNodes("/Mappings/GridMapping")
                Dim map As New GridRule
                For Each m As XmlElement In ruleNode.SelectNodes("Item")
                    If m.GetAttribute("Cell") <> "" Then map.Map(m.GetAttribute("Cell")) = m.GetAttribute("Column")
                    map.Columns.Add(m.GetAttribute("Column"))
                Next
                Dim key As String() = {ruleNode.GetAttribute("Name"), ruleNode.GetAttribute("Form"), ruleNode.GetAttribute("Grid")}
                _rules.Add(New KeyValuePair(Of String(), GridRule)(key, map))
            Next
        End Sub
    End Class

End Namespace
