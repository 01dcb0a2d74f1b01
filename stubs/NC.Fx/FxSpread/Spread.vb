' Stand-in for the NC.Fx grid (FxSpread.Spread): a record grid over a WinForms DataGridView. The designer
' gives columns, title rows, the rows of one record and the cells of both (MappingCell); the grid shows
' TitleRowCount title rows and then one block of record rows per record, filled through the mapping.

Namespace NC.Fx.Windows.Forms.FxSpread

    Public Class Spread
        Inherits Control

        ''' <summary>The kind of control a cell shows.</summary>
        Public Enum ControlType
            TextBox
            Text
            Edit
            StaticText
            TextMaster
            NumberText
            Number50
            [Date]
            DATETIME_CONTROL
            Button
            ButtonCellType
            MultiLinkButton
            CheckBox
            CheckBoxCellType
            CHECKBOX_CONTROL
            Check
            ComboBox
            COMBOBOX_CONTROL
            EasyCombo
        End Enum

        ''' <summary>The key that moves to the next / previous cell.</summary>
        Public Enum CellMoveKey
            Enter
            EnterShift
            ShiftEnter
            Shift_Enter
            Tab
            TAB_KEY
            ShiftTab
            SHIFT_TAB_KEY
            Right
            RIGHT_CELL
            Left
            LEFT_CELL
            Back
            Up
            UP_CELL
            Down
            TopCell
            BottomCell
            NextRow
            BackRow
        End Enum

        ''' <summary>What a click selects: a cell, a record, or several records.</summary>
        Public Enum CellSelectMode
            Cell
            Row
            SingleCell
            SingleRow
            [Single]
            OneRow
            RowSelect
            CELL_SELECT
            Aero
            Part
            Multi
        End Enum

        Private Shared ReadOnly ErrorBackColor As Color = Color.FromArgb(255, 180, 180)

        Private WithEvents _grid As SpreadGrid
        Private WithEvents _footer As SpreadGrid
        Private ReadOnly _columns As ColumnElementCollection
        Private ReadOnly _rows As RowElementCollection
        Private ReadOnly _footerRows As RowElementCollection
        Private ReadOnly _settingCells As MappingCellCollection
        Private ReadOnly _footerSettingCells As MappingCellCollection
        Private ReadOnly _hScroll As ScrollSettings
        Private ReadOnly _vScroll As ScrollSettings
        Private ReadOnly _provider As SpreadMappingProvider

        Private _dirty As Boolean = True
        Private _building As Boolean
        Private _busy As Integer
        Private _titleRows As Integer
        Private _recordRows As Integer = 1
        Private _recordCount As Integer = 1
        Private _schema As DataTable
        Private _selRecord As Integer = -1
        Private _titleRowCount As Integer
        Private _titleColumnCount As Integer
        Private _selectMode As CellSelectMode = CellSelectMode.Cell
        Private _zebraMode As Boolean
        Private _zebraColor As Color = Color.Empty
        Private _selectColor As Color = Color.Empty
        Private _readOnly As Boolean

        Public Event CellClick(sender As Object, e As CellEventArgs)
        Public Event CellDoubleClick(sender As Object, e As CellEventArgs)
        Public Event CellLeave(sender As Object, e As CellEventArgs)
        Public Event CellValueChangeAfter(sender As Object, e As CellEventArgs)
        Public Event CellVerifing(sender As Object, e As CellEventArgs)
        ''' <summary>A key pressed in a record cell, before the grid acts on it; Cancel drops the key.</summary>
        Public Event CellKeyPressBefore(sender As Object, e As CellEventArgs)

        Public Sub New()
            _columns = New ColumnElementCollection(Me)
            _rows = New RowElementCollection(Me, False)
            _footerRows = New RowElementCollection(Me, True)
            _settingCells = New MappingCellCollection(Me)
            _footerSettingCells = New MappingCellCollection(Me)
            _hScroll = New ScrollSettings(Me)
            _vScroll = New ScrollSettings(Me)
            _provider = New SpreadMappingProvider(Me)

            _grid = NewGrid(Me)
            _grid.Dock = DockStyle.Fill
            _footer = NewGrid(Me)
            _footer.Dock = DockStyle.Bottom
            _footer.Visible = False
            _footer.ScrollBars = ScrollBars.None
            Controls.Add(_grid)
            Controls.Add(_footer)
            Size = New Size(300, 150)
        End Sub

        Private Shared Function NewGrid(owner As Spread) As SpreadGrid
            Dim g As New SpreadGrid(owner)
            g.AllowUserToAddRows = False
            g.AllowUserToDeleteRows = False
            g.AllowUserToOrderColumns = False
            g.AllowUserToResizeRows = False
            g.ColumnHeadersVisible = False
            g.RowHeadersVisible = False
            g.MultiSelect = False
            g.StandardTab = True
            g.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
            g.BackgroundColor = SystemColors.Window
            g.ShowCellToolTips = True
            g.SelectionMode = DataGridViewSelectionMode.CellSelect
            ' a combo cell's editor asks the grid for a BindingContext; one made then re-binds the grid and ends that edit
            g.BindingContext = New BindingContext
            Return g
        End Function

#Region "designer settings"

        Public ReadOnly Property Columns As ColumnElementCollection
            Get
                Return _columns
            End Get
        End Property

        Public ReadOnly Property Rows As RowElementCollection
            Get
                Return _rows
            End Get
        End Property

        Public ReadOnly Property FooterRows As RowElementCollection
            Get
                Return _footerRows
            End Get
        End Property

        Public ReadOnly Property SettingCells As MappingCellCollection
            Get
                Return _settingCells
            End Get
        End Property

        Public ReadOnly Property FooterSettingCells As MappingCellCollection
            Get
                Return _footerSettingCells
            End Get
        End Property

        Public ReadOnly Property HorizontalScroll As ScrollSettings
            Get
                Return _hScroll
            End Get
        End Property

        Public ReadOnly Property VerticalScroll As ScrollSettings
            Get
                Return _vScroll
            End Get
        End Property

        Public Property TitleRowCount As Integer
            Get
                Return _titleRowCount
            End Get
            Set(value As Integer)
                _titleRowCount = value
                LayoutChanged()
            End Set
        End Property

        Public Property TitleColumnCount As Integer
            Get
                Return _titleColumnCount
            End Get
            Set(value As Integer)
                _titleColumnCount = value
                LayoutChanged()
            End Set
        End Property

        ''' <summary>Title rows can't be selected.</summary>
        Public Property TitleRowSelectKeepOut As Boolean = True

        ''' <summary>The MappingName of the cell that numbers the records 1..n.</summary>
        Public Property NumberingMapItem As String = ""

        ''' <summary>The number of records (the designer's value: the blank records shown at start).</summary>
        Public Property RecordCount As Integer
            Get
                If _dirty Then Return _recordCount
                Return RecordTotal
            End Get
            Set(value As Integer)
                _recordCount = Math.Max(0, value)
                If _dirty OrElse _grid.Columns.Count = 0 Then Return
                _busy += 1
                Try
                    While RecordTotal < _recordCount
                        AddRecord(Nothing, RecordTotal)
                    End While
                    While RecordTotal > _recordCount
                        RemoveRecord(RecordTotal - 1)
                    End While
                    Restyle()
                Finally
                    _busy -= 1
                End Try
            End Set
        End Property

        Public Property SelectMode As CellSelectMode
            Get
                Return _selectMode
            End Get
            Set(value As CellSelectMode)
                _selectMode = value
                Select Case value
                    Case CellSelectMode.Cell, CellSelectMode.SingleCell, CellSelectMode.CELL_SELECT, CellSelectMode.Single, CellSelectMode.Part
                        _grid.SelectionMode = DataGridViewSelectionMode.CellSelect
                    Case Else
                        _grid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                End Select
                _grid.MultiSelect = (value = CellSelectMode.Multi)
            End Set
        End Property

        Public Property CellMoveNextKey As CellMoveKey = CellMoveKey.Enter
        Public Property CellMovePrevKey As CellMoveKey = CellMoveKey.ShiftEnter

        Public Property ZebraStripeMode As Boolean
            Get
                Return _zebraMode
            End Get
            Set(value As Boolean)
                _zebraMode = value
                If Not _dirty Then Restyle()
            End Set
        End Property

        Public Property ZebraStripeColor As Color
            Get
                Return _zebraColor
            End Get
            Set(value As Color)
                _zebraColor = value
                If Not _dirty Then Restyle()
            End Set
        End Property

        ''' <summary>The colour of the selected record (callers set it from the settings file).</summary>
        Public Property NofocuseSelectBackColor As Color
            Get
                Return _selectColor
            End Get
            Set(value As Color)
                _selectColor = value
                If value.IsEmpty OrElse value.A = 0 Then
                    _grid.DefaultCellStyle.SelectionBackColor = SystemColors.Highlight
                    _grid.DefaultCellStyle.SelectionForeColor = SystemColors.HighlightText
                Else
                    _grid.DefaultCellStyle.SelectionBackColor = value
                    _grid.DefaultCellStyle.SelectionForeColor = SystemColors.ControlText
                End If
            End Set
        End Property

        Public Property DisabledForeColor As Color = SystemColors.GrayText

        Public Property BorderStyle As BorderStyle
            Get
                Return _grid.BorderStyle
            End Get
            Set(value As BorderStyle)
                _grid.BorderStyle = value
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                If Not _dirty Then
                    For Each r As DataGridViewRow In _grid.Rows
                        For Each c As DataGridViewCell In r.Cells
                            ApplyEdit(c)
                        Next
                    Next
                End If
            End Set
        End Property

        ''' <summary>Redraw while values change (callers turn it off around bulk changes).</summary>
        Public Property AutoRedraw As Boolean = True
        ''' <summary>Setting a value from code raises CellValueChangeAfter too.</summary>
        Public Property CellValueChangeEventRaiseByCode As Boolean
        Public Property LockedDraw As Boolean = True
        Public Property SelectReleaseEnable As Boolean = True

#End Region

#Region "layout"

        Friend Sub LayoutChanged()
            If _building Then Return
            _dirty = True
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            EnsureLayout()
        End Sub

        Private Sub EnsureLayout()
            If Not _dirty OrElse _building Then Return
            _building = True
            _busy += 1
            Try
                BuildGrid(_grid, _rows.ElementCount, _settingCells, True)
                _footer.Visible = _footerRows.ElementCount > 0
                BuildGrid(_footer, _footerRows.ElementCount, _footerSettingCells, False)
                Dim h As Integer = 2
                For Each r As RowElement In _footerRows
                    h += r.Height
                Next
                _footer.Height = h
                _dirty = False
                For i As Integer = 0 To _recordCount - 1
                    AddRecord(Nothing, i)
                Next
                Restyle()
                ApplyScrollBars()
                ClearGridSelection()
            Finally
                _busy -= 1
                _building = False
            End Try
        End Sub

        Private Sub BuildGrid(g As SpreadGrid, designRows As Integer, cells As MappingCellCollection, main As Boolean)
            g.Rows.Clear()
            g.Columns.Clear()
            For i As Integer = 0 To _columns.Count - 1
                Dim col As New DataGridViewTextBoxColumn
                col.SortMode = DataGridViewColumnSortMode.NotSortable
                g.Columns.Add(col)
                _columns(i).Owner = Me
                _columns(i).Index = i
                ApplyColumn(_columns(i))
            Next
            If g.Columns.Count = 0 Then Return
            If main Then
                _titleRows = Math.Max(0, Math.Min(_titleRowCount, designRows))
                _recordRows = Math.Max(1, designRows - _titleRows)
                If _titleColumnCount > 0 AndAlso _titleColumnCount <= g.Columns.Count Then g.Columns(_titleColumnCount - 1).Frozen = True
                For r As Integer = 0 To _titleRows - 1
                    g.Rows.Add(NewRow(g, r, r, cells, True, _rows(r).Height))
                Next
                If _titleRows > 0 Then g.Rows(_titleRows - 1).Frozen = True
            Else
                For r As Integer = 0 To designRows - 1
                    g.Rows.Add(NewRow(g, r, r, cells, False, _footerRows(r).Height))
                Next
            End If
        End Sub

        ''' <summary>A grid row laid out from the cells of design row designRow.</summary>
        Private Function NewRow(g As SpreadGrid, designRow As Integer, gridRow As Integer, cells As MappingCellCollection, title As Boolean, height As Integer) As DataGridViewRow
            Dim row As New DataGridViewRow
            row.Height = Math.Max(height, 3)
            Dim made(g.Columns.Count - 1) As DataGridViewCell
            For Each mc As MappingCell In cells
                If mc.Row <> designRow OrElse mc.Column < 0 OrElse mc.Column >= made.Length Then Continue For
                Dim cell As DataGridViewCell = NewCell(mc)
                made(mc.Column) = cell
                Dim info As New CellInfo With {.Template = mc, .Edit = mc.Edit, .BackColor = mc.BackColor}
                cell.Tag = info
                If Not mc.BackColor.IsEmpty Then cell.Style.BackColor = mc.BackColor
                If Not mc.ForeColor.IsEmpty Then cell.Style.ForeColor = mc.ForeColor
                cell.Style.Alignment = ToGridAlignment(mc.Alignment)
                If mc.WordWrap Then cell.Style.WrapMode = DataGridViewTriState.True
                If title Then
                    cell.Style.SelectionBackColor = If(mc.BackColor.IsEmpty, SystemColors.Control, mc.BackColor)
                    cell.Style.SelectionForeColor = If(mc.ForeColor.IsEmpty, SystemColors.ControlText, mc.ForeColor)
                    If mc.BackColor.IsEmpty Then cell.Style.BackColor = SystemColors.Control
                End If
                If title OrElse String.IsNullOrEmpty(mc.MappingName) OrElse IsButton(cell) Then
                    cell.Value = DefaultValue(cell, mc)
                ElseIf TypeOf cell Is DataGridViewCheckBoxCell Then
                    cell.Value = IsChecked(mc.Text, mc)
                End If
            Next
            For i As Integer = 0 To made.Length - 1
                If made(i) Is Nothing Then made(i) = New DataGridViewTextBoxCell
            Next
            row.Cells.AddRange(made)
            For Each mc As MappingCell In cells
                If mc.Row <> designRow OrElse mc.Column < 0 OrElse mc.Column >= made.Length Then Continue For
                For dc As Integer = 1 To Math.Min(mc.ColumnSpan, made.Length - mc.Column) - 1
                    InfoOf(made(mc.Column + dc)).SpanFrom = mc.Column
                Next
            Next
            For Each c As DataGridViewCell In row.Cells
                If c.Tag Is Nothing Then c.Tag = New CellInfo
                If title AndAlso c.Style.BackColor.IsEmpty Then
                    c.Style.BackColor = SystemColors.Control
                    c.Style.SelectionBackColor = SystemColors.Control
                    c.Style.SelectionForeColor = SystemColors.ControlText
                End If
                c.ReadOnly = True
            Next
            For Each c As DataGridViewCell In row.Cells
                ApplyEditReadOnly(c)
            Next
            Return row
        End Function

        Private Shared Function IsButton(cell As DataGridViewCell) As Boolean
            Return TypeOf cell Is DataGridViewButtonCell OrElse TypeOf cell Is DataGridViewLinkCell
        End Function

        Private Shared Function DefaultValue(cell As DataGridViewCell, mc As MappingCell) As Object
            If TypeOf cell Is DataGridViewCheckBoxCell Then Return IsChecked(mc.Text, mc)
            Return mc.Text
        End Function

        Private Shared Function NewCell(mc As MappingCell) As DataGridViewCell
            Select Case mc.ControlType
                Case ControlType.Button, ControlType.ButtonCellType
                    Return New DataGridViewButtonCell
                Case ControlType.MultiLinkButton
                    Dim l As New DataGridViewLinkCell
                    l.LinkColor = mc.LinkColor
                    l.VisitedLinkColor = mc.VisitedLinkColor
                    Return l
                Case ControlType.CheckBox, ControlType.CheckBoxCellType, ControlType.CHECKBOX_CONTROL, ControlType.Check
                    Return New DataGridViewCheckBoxCell
                Case ControlType.ComboBox, ControlType.COMBOBOX_CONTROL, ControlType.EasyCombo
                    Dim cb As New DataGridViewComboBoxCell
                    cb.DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                    FillCombo(cb, mc)
                    Return cb
                Case Else
                    Return New DataGridViewTextBoxCell
            End Select
        End Function

        ''' <summary>
        ''' A combo cell lists the DisplayMember texts of its DataSource and holds the text shown; its
        ''' value (Cell.Value, the exported column) is the ValueMember of the item with that text.
        ''' </summary>
        Private Shared Sub FillCombo(cb As DataGridViewComboBoxCell, mc As MappingCell)
            cb.Items.Clear()
            For Each item In ComboItems(mc.DataSource, mc)
                If Not cb.Items.Contains(item.Value) Then cb.Items.Add(item.Value)
            Next
        End Sub

        ''' <summary>The (value, display text) pairs of a combo cell's list.</summary>
        Private Shared Function ComboItems(source As Object, mc As MappingCell) As List(Of KeyValuePair(Of Object, String))
            Dim items As New List(Of KeyValuePair(Of Object, String))
            If source Is Nothing Then Return items
            Dim list As IEnumerable = TryCast(ListBindingHelper.GetList(source), IEnumerable)
            If list Is Nothing Then Return items
            For Each item As Object In list
                Dim display As Object = MemberOf(item, mc.DisplayMember)
                items.Add(New KeyValuePair(Of Object, String)(MemberOf(item, mc.ValueMember), Convert.ToString(display)))
            Next
            Return items
        End Function

        Private Shared Function MemberOf(item As Object, member As String) As Object
            If String.IsNullOrEmpty(member) Then Return item
            Dim prop As PropertyDescriptor = TypeDescriptor.GetProperties(item).Find(member, True)
            If prop Is Nothing Then Return item
            Return prop.GetValue(item)
        End Function

        Private Shared Function IsCombo(c As DataGridViewCell) As Boolean
            Return TypeOf c Is DataGridViewComboBoxCell AndAlso InfoOf(c).Template IsNot Nothing
        End Function

        ''' <summary>The text a combo cell shows for value v (v itself when no item has it).</summary>
        Friend Shared Function ComboDisplay(c As DataGridViewCell, v As Object) As Object
            Dim mc As MappingCell = InfoOf(c).Template
            If mc Is Nothing Then Return v
            Return ComboDisplay(mc.DataSource, mc, v)
        End Function

        Private Shared Function ComboDisplay(source As Object, mc As MappingCell, v As Object) As Object
            If v Is Nothing OrElse v Is DBNull.Value Then Return v
            For Each item In ComboItems(source, mc)
                If SameValue(item.Key, v) Then Return item.Value
            Next
            Return v
        End Function

        ''' <summary>The value of a combo cell: the value of the item with the text it shows.</summary>
        Friend Shared Function ComboValue(c As DataGridViewCell) As Object
            Dim mc As MappingCell = InfoOf(c).Template
            If mc Is Nothing Then Return c.Value
            Return ComboValue(mc.DataSource, mc, c.Value)
        End Function

        Private Shared Function ComboValue(source As Object, mc As MappingCell, shown As Object) As Object
            If shown Is Nothing OrElse shown Is DBNull.Value Then Return shown
            For Each item In ComboItems(source, mc)
                If item.Value = Convert.ToString(shown) Then Return item.Key
            Next
            Return shown
        End Function

        ''' <summary>Whether a list value and a given value are the same once converted (Int16 1 = "1" = Int32 1).</summary>
        Private Shared Function SameValue(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse a Is DBNull.Value Then Return b Is Nothing OrElse b Is DBNull.Value
            If a.Equals(b) Then Return True
            Try
                If a.Equals(Convert.ChangeType(b, a.GetType())) Then Return True
            Catch ex As Exception
            End Try
            Return String.Equals(Convert.ToString(a), Convert.ToString(b))
        End Function

        ''' <summary>A combo cell's list changed: each cell keeps its value and shows its new text.</summary>
        Friend Sub RefreshCombo(mc As MappingCell, oldSource As Object)
            If _dirty Then Return
            _busy += 1
            Try
                For Each r As DataGridViewRow In _grid.Rows
                    For Each c As DataGridViewCell In r.Cells
                        If TypeOf c Is DataGridViewComboBoxCell AndAlso InfoOf(c).Template Is mc Then
                            Dim v As Object = ComboValue(oldSource, mc, c.Value)
                            FillCombo(DirectCast(c, DataGridViewComboBoxCell), mc)
                            c.Value = ComboDisplay(c, v)
                        End If
                    Next
                Next
            Finally
                _busy -= 1
            End Try
        End Sub

        Private Shared Function ToGridAlignment(a As ContentAlignment) As DataGridViewContentAlignment
            Select Case a
                Case ContentAlignment.TopLeft : Return DataGridViewContentAlignment.TopLeft
                Case ContentAlignment.TopCenter : Return DataGridViewContentAlignment.TopCenter
                Case ContentAlignment.TopRight : Return DataGridViewContentAlignment.TopRight
                Case ContentAlignment.MiddleLeft : Return DataGridViewContentAlignment.MiddleLeft
                Case ContentAlignment.MiddleRight : Return DataGridViewContentAlignment.MiddleRight
                Case ContentAlignment.BottomLeft : Return DataGridViewContentAlignment.BottomLeft
                Case ContentAlignment.BottomCenter : Return DataGridViewContentAlignment.BottomCenter
                Case ContentAlignment.BottomRight : Return DataGridViewContentAlignment.BottomRight
                Case Else : Return DataGridViewContentAlignment.MiddleCenter
            End Select
        End Function

        Friend Sub ApplyColumn(el As ColumnElement)
            If _dirty AndAlso Not _building Then Return
            For Each g As SpreadGrid In {_grid, _footer}
                If el.Index < 0 OrElse el.Index >= g.Columns.Count Then Continue For
                Dim col As DataGridViewColumn = g.Columns(el.Index)
                col.MinimumWidth = 2
                col.Width = Math.Max(el.Width, 2)
                col.Visible = el.Visible AndAlso el.Width > 0
                col.Resizable = If(el.Lock, DataGridViewTriState.False, DataGridViewTriState.True)
            Next
        End Sub

        Friend Sub ApplyScrollBars()
            Dim sb As ScrollBars = ScrollBars.None
            If _hScroll.Visible Then sb = sb Or ScrollBars.Horizontal
            If _vScroll.Visible Then sb = sb Or ScrollBars.Vertical
            _grid.ScrollBars = sb
        End Sub

        ''' <summary>Zebra stripes and record numbers after the records change.</summary>
        Private Sub Restyle()
            _busy += 1
            Try
                RestyleRecords()
            Finally
                _busy -= 1
            End Try
        End Sub

        Private Sub RestyleRecords()
            For k As Integer = 0 To RecordTotal - 1
                Dim back As Color = If(_zebraMode AndAlso k Mod 2 = 1, _zebraColor, Color.Empty)
                For tr As Integer = 0 To _recordRows - 1
                    _grid.Rows(RowOf(k) + tr).DefaultCellStyle.BackColor = back
                Next
                If Not String.IsNullOrEmpty(NumberingMapItem) Then
                    Dim c As DataGridViewCell = RecordCell(k, NumberingMapItem)
                    If c IsNot Nothing Then c.Value = k + 1
                End If
            Next
        End Sub

#End Region

#Region "records"

        Private ReadOnly Property RecordTotal As Integer
            Get
                Return Math.Max(0, (_grid.Rows.Count - _titleRows) \ _recordRows)
            End Get
        End Property

        Private Function RowOf(record As Integer) As Integer
            Return _titleRows + record * _recordRows
        End Function

        Private Function RecordOfRow(row As Integer) As Integer
            If row < _titleRows OrElse row >= _grid.Rows.Count Then Return -1
            Return (row - _titleRows) \ _recordRows
        End Function

        Private Sub AddRecord(rec As Record, index As Integer)
            If _grid.Columns.Count = 0 Then Return
            Dim at As Integer = RowOf(index)
            For tr As Integer = 0 To _recordRows - 1
                Dim height As Integer = If(_titleRows + tr < _rows.ElementCount, _rows(_titleRows + tr).Height, 23)
                Dim row As DataGridViewRow = NewRow(_grid, _titleRows + tr, at + tr, _settingCells, False, height)
                If tr = 0 Then row.Tag = If(rec, New Record)
                _grid.Rows.Insert(at + tr, row)
            Next
        End Sub

        Private Sub RemoveRecord(index As Integer)
            Dim at As Integer = RowOf(index)
            For tr As Integer = 0 To _recordRows - 1
                _grid.Rows.RemoveAt(at)
            Next
        End Sub

        ''' <summary>The cell of record k bound to mappingName.</summary>
        Private Function RecordCell(k As Integer, mappingName As String) As DataGridViewCell
            For Each mc As MappingCell In _settingCells
                If mc.Row < _titleRows OrElse Not String.Equals(mc.MappingName, mappingName, StringComparison.OrdinalIgnoreCase) Then Continue For
                Dim r As Integer = RowOf(k) + mc.Row - _titleRows
                If r < 0 OrElse r >= _grid.Rows.Count OrElse mc.Column >= _grid.Columns.Count Then Return Nothing
                Return _grid.Rows(r).Cells(mc.Column)
            Next
            Return Nothing
        End Function

        ''' <summary>The record cells bound to a mapping name.</summary>
        Private Iterator Function MappedCells() As IEnumerable(Of MappingCell)
            For Each mc As MappingCell In _settingCells
                If mc.Row >= _titleRows AndAlso Not String.IsNullOrEmpty(mc.MappingName) AndAlso mc.Column < _columns.Count Then Yield mc
            Next
        End Function

        Private Shared Function ColumnFor(mc As MappingCell, rule As GridRule) As String
            Dim col As String = Nothing
            If rule.Map.TryGetValue(mc.MappingName, col) AndAlso Not String.IsNullOrEmpty(col) Then Return col
            Return mc.MappingName
        End Function

        Friend Sub ImportTable(table As DataTable, rule As GridRule)
            EnsureLayout()
            _busy += 1
            Try
                ClearGridSelection()
                While RecordTotal > 0
                    RemoveRecord(RecordTotal - 1)
                End While
                If table Is Nothing Then Return
                _schema = table.Clone()
                Dim k As Integer = 0
                For Each dr As DataRow In table.Rows
                    If dr.RowState = DataRowState.Deleted Then Continue For
                    AddRecord(New Record With {.Values = dr.ItemArray}, k)
                    If RecordTotal <= k Then Exit For
                    For Each mc As MappingCell In MappedCells()
                        Dim idx As Integer = table.Columns.IndexOf(ColumnFor(mc, rule))
                        If idx < 0 Then Continue For
                        Dim c As DataGridViewCell = _grid.Rows(RowOf(k) + mc.Row - _titleRows).Cells(mc.Column)
                        c.Value = ToCellValue(c, dr(idx), mc)
                        If IsCombo(c) Then c.Value = ComboDisplay(c, c.Value)
                    Next
                    k += 1
                Next
                Restyle()
            Finally
                _busy -= 1
            End Try
        End Sub

        Private Shared Function ToCellValue(c As DataGridViewCell, v As Object, mc As MappingCell) As Object
            If TypeOf c Is DataGridViewCheckBoxCell Then Return IsChecked(v, mc)
            If v Is DBNull.Value Then
                If mc.NullValue IsNot Nothing Then Return mc.NullValue
                Return Nothing
            End If
            Return v
        End Function

        ''' <summary>
        ''' The records as a table of the mapping's columns: the rule's columns in the rule's order,
        ''' then the other mapped cells' columns. A column keeps the imported record's value until
        ''' a cell gives it one; the values are texts (a check box's a Boolean), whatever the
        ''' imported column held: callers add rows of texts by position and test LEN() of them,
        ''' and add their own columns to the table before importing it again.
        ''' </summary>
        Friend Function ExportTable(rule As GridRule) As DataTable
            EnsureLayout()
            ' an open edit (a combo list a click handler reads the records under) is committed and stays open
            If _grid.IsCurrentCellInEditMode Then _grid.CommitEdit(DataGridViewDataErrorContexts.Commit)
            Dim schema As DataTable = If(_schema, New DataTable)
            Dim dt As New DataTable(schema.TableName)
            Dim mapped As New List(Of String)(rule.Columns)
            For Each mc As MappingCell In MappedCells()
                mapped.Add(ColumnFor(mc, rule))
            Next
            ' imported column index of each exported column, or -1
            Dim source As New List(Of Integer)
            For Each name As String In mapped
                If dt.Columns.Contains(name) Then Continue For
                Dim idx As Integer = schema.Columns.IndexOf(name)
                If idx >= 0 Then name = schema.Columns(idx).ColumnName
                dt.Columns.Add(name, If(idx >= 0 AndAlso schema.Columns(idx).DataType Is GetType(Boolean), GetType(Boolean), GetType(String)))
                source.Add(idx)
            Next
            For k As Integer = 0 To RecordTotal - 1
                Dim row As DataRow = dt.NewRow()
                Dim rec As Record = TryCast(_grid.Rows(RowOf(k)).Tag, Record)
                If rec IsNot Nothing AndAlso rec.Values IsNot Nothing AndAlso rec.Values.Length = schema.Columns.Count Then
                    For i As Integer = 0 To source.Count - 1
                        If source(i) >= 0 Then row(i) = rec.Values(source(i))
                    Next
                End If
                For Each mc As MappingCell In MappedCells()
                    Dim name As String = ColumnFor(mc, rule)
                    Dim c As DataGridViewCell = _grid.Rows(RowOf(k) + mc.Row - _titleRows).Cells(mc.Column)
                    row(name) = FromCellValue(If(IsCombo(c), ComboValue(c), c.Value), dt.Columns(name).DataType, row(name), mc)
                Next
                dt.Rows.Add(row)
            Next
            Return dt
        End Function

        Private Shared Function FromCellValue(v As Object, type As Type, original As Object, mc As MappingCell) As Object
            If TypeOf v Is Boolean AndAlso type IsNot GetType(Boolean) Then
                Dim isOn As Boolean = CBool(v)
                If mc.CheckedValue <> "" Then
                    v = If(isOn, mc.CheckedValue, If(mc.CheckedValue = "1", "0", ""))
                Else
                    v = isOn.ToString()
                End If
            End If
            If v Is Nothing OrElse v Is DBNull.Value OrElse (TypeOf v Is String AndAlso CStr(v) = "") Then
                If type Is GetType(String) AndAlso original IsNot DBNull.Value AndAlso original IsNot Nothing Then Return String.Empty
                Return DBNull.Value
            End If
            If type.IsInstanceOfType(v) Then Return v
            Try
                Return Convert.ChangeType(v, type)
            Catch ex As Exception
                Return DBNull.Value
            End Try
        End Function

        Friend Shared Function IsChecked(v As Object, mc As MappingCell) As Boolean
            If v Is Nothing OrElse v Is DBNull.Value Then Return False
            If TypeOf v Is Boolean Then Return CBool(v)
            Dim s As String = v.ToString().Trim()
            If mc IsNot Nothing AndAlso mc.CheckedValue <> "" Then Return s = mc.CheckedValue
            Return String.Equals(s, "True", StringComparison.OrdinalIgnoreCase) OrElse s = "1" OrElse s = "-1"
        End Function

#End Region

#Region "cells"

        Friend Shared Function InfoOf(c As DataGridViewCell) As CellInfo
            Dim info As CellInfo = TryCast(c.Tag, CellInfo)
            If info Is Nothing Then
                info = New CellInfo
                c.Tag = info
            End If
            Return info
        End Function

        ''' <summary>The cell at grid row row (title rows included) and column col; Nothing outside the grid.</summary>
        Public ReadOnly Property Cells(row As Integer, col As Integer) As Cell
            Get
                EnsureLayout()
                If row < 0 OrElse row >= _grid.Rows.Count OrElse col < 0 OrElse col >= _grid.Columns.Count Then Return Nothing
                Return New Cell(Me, _grid.Rows(row).Cells(col))
            End Get
        End Property

        ''' <summary>The cell of record record (0-based) bound to mappingName.</summary>
        Public ReadOnly Property Cells(record As Integer, mappingName As String) As Cell
            Get
                EnsureLayout()
                If record < 0 OrElse record >= RecordTotal Then Return Nothing
                Dim c As DataGridViewCell = RecordCell(record, mappingName)
                If c Is Nothing Then Return Nothing
                Return New Cell(Me, c)
            End Get
        End Property

        ''' <summary>The cell at footer row row and column col.</summary>
        Public ReadOnly Property FooterCells(row As Integer, col As Integer) As Cell
            Get
                EnsureLayout()
                If row < 0 OrElse row >= _footer.Rows.Count OrElse col < 0 OrElse col >= _footer.Columns.Count Then Return Nothing
                Return New Cell(Me, _footer.Rows(row).Cells(col))
            End Get
        End Property

        Public ReadOnly Property MappingProvider As SpreadMappingProvider
            Get
                Return _provider
            End Get
        End Property

        Friend Sub SetCellValue(c As DataGridViewCell, value As Object, byCode As Boolean)
            If TypeOf c Is DataGridViewCheckBoxCell Then value = IsChecked(value, InfoOf(c).Template)
            If IsCombo(c) Then value = ComboDisplay(c, value)
            _busy += 1
            Try
                c.Value = value
            Finally
                _busy -= 1
            End Try
            If (Not byCode OrElse CellValueChangeEventRaiseByCode) AndAlso c.DataGridView Is _grid Then
                RaiseEvent CellValueChangeAfter(Me, New CellEventArgs(c.RowIndex, c.ColumnIndex))
            End If
        End Sub

        Friend Sub ApplyEdit(c As DataGridViewCell)
            ApplyEditReadOnly(c)
            If c.DataGridView IsNot Nothing Then c.DataGridView.InvalidateCell(c)
        End Sub

        Private Sub ApplyEditReadOnly(c As DataGridViewCell)
            Dim info As CellInfo = InfoOf(c)
            ' check boxes and buttons are changed by the grid's own click handling
            Dim own As Boolean = TypeOf c Is DataGridViewCheckBoxCell OrElse TypeOf c Is DataGridViewButtonCell OrElse TypeOf c Is DataGridViewLinkCell
            c.ReadOnly = own OrElse Not info.Edit OrElse _readOnly
        End Sub

        Private Function CanEdit(c As DataGridViewCell) As Boolean
            Return InfoOf(c).Edit AndAlso Not _readOnly AndAlso c.Visible
        End Function

#End Region

#Region "errors and verify"

        ''' <summary>Marks a cell as in error: error colour, the message as its tool tip.</summary>
        Public Sub SetError(row As Integer, col As Integer, message As NC.Fx.Utilities.Message.IMessage)
            EnsureLayout()
            If row < 0 OrElse row >= _grid.Rows.Count OrElse col < 0 OrElse col >= _grid.Columns.Count Then Return
            Dim c As DataGridViewCell = _grid.Rows(row).Cells(col)
            InfoOf(c).ErrorMessage = message
            c.Style.BackColor = ErrorBackColor
            c.ToolTipText = If(message IsNot Nothing, message.Text, String.Empty)
        End Sub

        ''' <summary>Marks a cell as in error with the message of id messageId; show shows it at once.</summary>
        Public Sub SetError(row As Integer, col As Integer, messageId As String, show As Boolean)
            Dim provider As New NC.Fx.Utilities.Message.MessageProvider
            Dim message As NC.Fx.Utilities.Message.IMessage = provider(messageId)
            SetError(row, col, message)
            If show AndAlso message IsNot Nothing Then message.Show()
        End Sub

        ''' <summary>Takes every error mark off.</summary>
        Public Sub ClearError()
            If _dirty Then Return
            For Each g As SpreadGrid In {_grid, _footer}
                For Each r As DataGridViewRow In g.Rows
                    For Each c As DataGridViewCell In r.Cells
                        Dim info As CellInfo = TryCast(c.Tag, CellInfo)
                        If info Is Nothing OrElse info.ErrorMessage Is Nothing Then Continue For
                        info.ErrorMessage = Nothing
                        c.Style.BackColor = info.BackColor
                        c.ToolTipText = String.Empty
                    Next
                Next
            Next
        End Sub

        ''' <summary>
        ''' Raises CellVerifing for each editable record cell; False as soon as a handler cancels.
        ''' With showMessage the first error cell gets the cursor and its message is shown.
        ''' </summary>
        Public Function Verify(showMessage As Boolean) As Boolean
            EnsureLayout()
            If _grid.IsCurrentCellInEditMode Then _grid.EndEdit()
            For r As Integer = _titleRows To _grid.Rows.Count - 1
                For c As Integer = 0 To _grid.Columns.Count - 1
                    If Not InfoOf(_grid.Rows(r).Cells(c)).Edit Then Continue For
                    Dim e As New CellEventArgs(r, c)
                    RaiseEvent CellVerifing(Me, e)
                    If e.Cancel Then
                        If showMessage Then ShowFirstError()
                        Return False
                    End If
                Next
            Next
            Return True
        End Function

        Private Sub ShowFirstError()
            For Each r As DataGridViewRow In _grid.Rows
                For Each c As DataGridViewCell In r.Cells
                    Dim info As CellInfo = TryCast(c.Tag, CellInfo)
                    If info Is Nothing OrElse info.ErrorMessage Is Nothing Then Continue For
                    Try
                        If c.Visible Then _grid.CurrentCell = c
                    Catch ex As InvalidOperationException
                    End Try
                    info.ErrorMessage.Show()
                    Return
                Next
            Next
        End Sub

#End Region

#Region "selection"

        Friend ReadOnly Property GridRowCount As Integer
            Get
                EnsureLayout()
                Return _grid.Rows.Count
            End Get
        End Property

        ''' <summary>Rows.SelectedIndex: the first grid row of the selected record, -1 when none.</summary>
        Friend Property SelectedRowIndex As Integer
            Get
                If _selRecord < 0 Then Return -1
                Return RowOf(_selRecord)
            End Get
            Set(value As Integer)
                EnsureLayout()
                Dim k As Integer = RecordOfRow(value)
                If k < 0 Then SelectOff() Else SelectRecord(k, -1)
            End Set
        End Property

        ''' <summary>The selected record (0-based), -1 when none.</summary>
        Public Property SelectedRecordIndex As Integer
            Get
                Return _selRecord
            End Get
            Set(value As Integer)
                EnsureLayout()
                If value < 0 OrElse value >= RecordTotal Then SelectOff() Else SelectRecord(value, -1)
            End Set
        End Property

        ''' <summary>The selected records (0-based, in grid order).</summary>
        Public ReadOnly Property SelectedRecords As List(Of Integer)
            Get
                Dim list As New List(Of Integer)
                If _grid.MultiSelect Then
                    For Each r As DataGridViewRow In _grid.SelectedRows
                        Dim k As Integer = RecordOfRow(r.Index)
                        If k >= 0 AndAlso Not list.Contains(k) Then list.Add(k)
                    Next
                    list.Sort()
                ElseIf _selRecord >= 0 Then
                    list.Add(_selRecord)
                End If
                Return list
            End Get
        End Property

        ''' <summary>Puts the cursor on grid row row, column col and selects its record.</summary>
        Public Overloads Sub [Select](row As Integer, col As Integer)
            EnsureLayout()
            Dim k As Integer = RecordOfRow(Math.Min(row, _grid.Rows.Count - 1))
            If k >= 0 Then SelectRecord(k, col)
        End Sub

        ''' <summary>As Select(row, col); with extend the selection runs from the current record to row's.</summary>
        Public Overloads Sub [Select](row As Integer, col As Integer, ctrl As Boolean, shift As Boolean, extend As Boolean)
            EnsureLayout()
            If Not extend OrElse Not _grid.MultiSelect OrElse _selRecord < 0 Then
                [Select](row, col)
                Return
            End If
            Dim last As Integer = RecordOfRow(Math.Min(row, _grid.Rows.Count - 1))
            If last < 0 Then Return
            _busy += 1
            Try
                For k As Integer = Math.Min(_selRecord, last) To Math.Max(_selRecord, last)
                    For tr As Integer = 0 To _recordRows - 1
                        _grid.Rows(RowOf(k) + tr).Selected = True
                    Next
                Next
            Finally
                _busy -= 1
            End Try
        End Sub

        Private Sub SelectRecord(k As Integer, col As Integer)
            _busy += 1
            Try
                _grid.ClearSelection()
                Dim r As Integer = RowOf(k)
                Dim c As Integer = col
                If c < 0 OrElse c >= _grid.Columns.Count OrElse Not _grid.Columns(c).Visible Then c = FirstVisibleColumn()
                If c >= 0 Then
                    Try
                        _grid.CurrentCell = _grid.Rows(r).Cells(c)
                    Catch ex As InvalidOperationException
                    End Try
                End If
                _selRecord = k
                MarkRecord(k)
            Finally
                _busy -= 1
            End Try
        End Sub

        Private Function FirstVisibleColumn() As Integer
            For i As Integer = 0 To _grid.Columns.Count - 1
                If _grid.Columns(i).Visible Then Return i
            Next
            Return -1
        End Function

        Private Sub MarkRecord(k As Integer)
            If _grid.SelectionMode <> DataGridViewSelectionMode.FullRowSelect Then Return
            For tr As Integer = 0 To _recordRows - 1
                _grid.Rows(RowOf(k) + tr).Selected = True
            Next
        End Sub

        ''' <summary>Takes the selection off.</summary>
        Public Sub SelectOff()
            If _dirty Then
                _selRecord = -1
                Return
            End If
            ClearGridSelection()
        End Sub

        Private Sub ClearGridSelection()
            _busy += 1
            Try
                If _grid.IsCurrentCellInEditMode Then _grid.EndEdit()
                Try
                    _grid.CurrentCell = Nothing
                Catch ex As InvalidOperationException
                End Try
                _grid.ClearSelection()
                _selRecord = -1
            Finally
                _busy -= 1
            End Try
        End Sub

        ''' <summary>Scrolls so that grid row row is at the top.</summary>
        Public Sub AdjustScroll(row As Integer, col As Integer, top As Boolean)
            EnsureLayout()
            If row < 0 OrElse row >= _grid.Rows.Count Then Return
            Try
                _grid.FirstDisplayedScrollingRowIndex = Math.Max(row, _titleRows)
            Catch ex As InvalidOperationException
            End Try
        End Sub

        ''' <summary>Removes every record.</summary>
        Public Sub Clear()
            EnsureLayout()
            _busy += 1
            Try
                ClearGridSelection()
                While RecordTotal > 0
                    RemoveRecord(RecordTotal - 1)
                End While
            Finally
                _busy -= 1
            End Try
        End Sub

        ''' <summary>Moves the selected record one place up; the selection follows it.</summary>
        Public Sub MoveUp()
            EnsureLayout()
            If _selRecord <= 0 Then Return
            SwapRecords(_selRecord, _selRecord - 1)
            SelectRecord(_selRecord - 1, If(_grid.CurrentCell IsNot Nothing, _grid.CurrentCell.ColumnIndex, -1))
        End Sub

        ''' <summary>Moves the selected record one place down; the selection follows it.</summary>
        Public Sub MoveDown()
            EnsureLayout()
            If _selRecord < 0 OrElse _selRecord >= RecordTotal - 1 Then Return
            SwapRecords(_selRecord, _selRecord + 1)
            SelectRecord(_selRecord + 1, If(_grid.CurrentCell IsNot Nothing, _grid.CurrentCell.ColumnIndex, -1))
        End Sub

        Private Sub SwapRecords(a As Integer, b As Integer)
            _busy += 1
            Try
                If _grid.IsCurrentCellInEditMode Then _grid.EndEdit()
                For tr As Integer = 0 To _recordRows - 1
                    Dim ra As DataGridViewRow = _grid.Rows(RowOf(a) + tr)
                    Dim rb As DataGridViewRow = _grid.Rows(RowOf(b) + tr)
                    Dim tag As Object = ra.Tag
                    ra.Tag = rb.Tag
                    rb.Tag = tag
                    For c As Integer = 0 To _grid.Columns.Count - 1
                        Dim ca As DataGridViewCell = ra.Cells(c)
                        Dim cb As DataGridViewCell = rb.Cells(c)
                        Dim v As Object = ca.Value
                        ca.Value = cb.Value
                        cb.Value = v
                        Dim info As Object = ca.Tag
                        ca.Tag = cb.Tag
                        cb.Tag = info
                        Dim st As DataGridViewCellStyle = ca.Style
                        ca.Style = cb.Style
                        cb.Style = st
                        Dim tip As String = ca.ToolTipText
                        ca.ToolTipText = cb.ToolTipText
                        cb.ToolTipText = tip
                        ApplyEditReadOnly(ca)
                        ApplyEditReadOnly(cb)
                    Next
                Next
                Restyle()
            Finally
                _busy -= 1
            End Try
        End Sub

        Public Shadows Function Focus() As Boolean
            EnsureLayout()
            Return _grid.Focus()
        End Function

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            _grid.Focus()
        End Sub

#End Region

#Region "grid events"

        Private Sub _grid_CurrentCellChanged(sender As Object, e As EventArgs) Handles _grid.CurrentCellChanged
            If _busy > 0 OrElse _grid.CurrentCell Is Nothing Then Return
            Dim k As Integer = RecordOfRow(_grid.CurrentCell.RowIndex)
            If k < 0 Then
                If TitleRowSelectKeepOut Then
                    _busy += 1
                    Try
                        _grid.ClearSelection()
                    Finally
                        _busy -= 1
                    End Try
                End If
                Return
            End If
            _selRecord = k
        End Sub

        Private Sub _grid_SelectionChanged(sender As Object, e As EventArgs) Handles _grid.SelectionChanged
            If _busy > 0 Then Return
            _busy += 1
            Try
                For r As Integer = 0 To Math.Min(_titleRows, _grid.Rows.Count) - 1
                    For Each c As DataGridViewCell In _grid.Rows(r).Cells
                        If c.Selected Then c.Selected = False
                    Next
                Next
                If _grid.SelectionMode = DataGridViewSelectionMode.FullRowSelect AndAlso _recordRows > 1 Then
                    Dim marked As New List(Of Integer)
                    For Each r As DataGridViewRow In _grid.SelectedRows
                        Dim k As Integer = RecordOfRow(r.Index)
                        If k >= 0 AndAlso Not marked.Contains(k) Then marked.Add(k)
                    Next
                    For Each k As Integer In marked
                        MarkRecord(k)
                    Next
                End If
            Finally
                _busy -= 1
            End Try
        End Sub

        Private Function IsTitle(row As Integer) As Boolean
            Return row < _titleRows
        End Function

        Private Sub _grid_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles _grid.CellClick
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            If IsTitle(e.RowIndex) AndAlso TitleRowSelectKeepOut Then Return
            Dim c As DataGridViewCell = _grid.Rows(e.RowIndex).Cells(e.ColumnIndex)
            If TypeOf c Is DataGridViewCheckBoxCell AndAlso CanEdit(c) Then
                SetCellValue(c, Not IsChecked(c.Value, InfoOf(c).Template), False)
            End If
            RaiseEvent CellClick(Me, New CellEventArgs(e.RowIndex, e.ColumnIndex))
        End Sub

        Private Sub _grid_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles _grid.CellDoubleClick
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            If IsTitle(e.RowIndex) AndAlso TitleRowSelectKeepOut Then Return
            RaiseEvent CellDoubleClick(Me, New CellEventArgs(e.RowIndex, e.ColumnIndex))
        End Sub

        Private Sub _grid_CellValidated(sender As Object, e As DataGridViewCellEventArgs) Handles _grid.CellValidated
            If _busy > 0 OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse IsTitle(e.RowIndex) Then Return
            RaiseEvent CellLeave(Me, New CellEventArgs(e.RowIndex, e.ColumnIndex))
        End Sub

        Private Sub _grid_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles _grid.CellValueChanged
            If _busy > 0 OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            RaiseEvent CellValueChangeAfter(Me, New CellEventArgs(e.RowIndex, e.ColumnIndex))
        End Sub

        ''' <summary>Paints a cell spanned by a ColumnSpan as part of one wide cell.</summary>
        Private Sub Grid_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles _grid.CellPainting, _footer.CellPainting
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim g As DataGridView = DirectCast(sender, DataGridView)
            Dim row As DataGridViewRow = g.Rows(e.RowIndex)
            Dim info As CellInfo = InfoOf(row.Cells(e.ColumnIndex))
            Dim from As Integer = info.SpanFrom
            If from < 0 AndAlso info.Template IsNot Nothing AndAlso info.Template.ColumnSpan > 1 Then from = e.ColumnIndex
            If from < 0 Then Return
            Dim anchor As DataGridViewCell = row.Cells(from)
            Dim span As Integer = Math.Min(InfoOf(anchor).Template.ColumnSpan, g.Columns.Count - from)
            Dim left As Integer = e.CellBounds.X
            For c As Integer = from To e.ColumnIndex - 1
                If g.Columns(c).Visible Then left -= g.Columns(c).Width
            Next
            Dim width As Integer = 0
            For c As Integer = from To from + span - 1
                If g.Columns(c).Visible Then width += g.Columns(c).Width
            Next
            Dim rect As New Rectangle(left, e.CellBounds.Y, width, e.CellBounds.Height)
            Dim style As DataGridViewCellStyle = anchor.InheritedStyle
            Dim state As Drawing2D.GraphicsState = e.Graphics.Save()
            e.Graphics.SetClip(e.CellBounds)
            Using back As New SolidBrush(style.BackColor)
                e.Graphics.FillRectangle(back, rect)
            End Using
            Dim flags As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.HorizontalCenter Or TextFormatFlags.EndEllipsis
            Select Case style.Alignment
                Case DataGridViewContentAlignment.MiddleLeft, DataGridViewContentAlignment.TopLeft, DataGridViewContentAlignment.BottomLeft
                    flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis
                Case DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.TopRight, DataGridViewContentAlignment.BottomRight
                    flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.Right Or TextFormatFlags.EndEllipsis
            End Select
            TextRenderer.DrawText(e.Graphics, Convert.ToString(anchor.Value), style.Font, rect, style.ForeColor, flags)
            Using pen As New Pen(g.GridColor)
                e.Graphics.DrawLine(pen, rect.Left, rect.Bottom - 1, rect.Right - 1, rect.Bottom - 1)
                e.Graphics.DrawLine(pen, rect.Right - 1, rect.Top, rect.Right - 1, rect.Bottom - 1)
            End Using
            e.Graphics.Restore(state)
            e.Handled = True
        End Sub

        Private Sub _grid_Scroll(sender As Object, e As ScrollEventArgs) Handles _grid.Scroll
            If e.ScrollOrientation = ScrollOrientation.HorizontalScroll AndAlso _footer.Visible Then
                Try
                    _footer.HorizontalScrollingOffset = _grid.HorizontalScrollingOffset
                Catch ex As ArgumentException
                End Try
            End If
        End Sub

        Private Sub _grid_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles _grid.DataError, _footer.DataError
            e.ThrowException = False
        End Sub

        Private Sub _grid_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles _grid.EditingControlShowing
            Dim tb As TextBox = TryCast(e.Control, TextBox)
            If tb Is Nothing OrElse _grid.CurrentCell Is Nothing Then Return
            Dim mc As MappingCell = InfoOf(_grid.CurrentCell).Template
            tb.MaxLength = If(mc IsNot Nothing AndAlso mc.MaxLength > 0, mc.MaxLength, 32767)
            If mc IsNot Nothing AndAlso mc.ImeMode <> ImeMode.NoControl Then tb.ImeMode = mc.ImeMode
            RemoveHandler tb.KeyPress, AddressOf Editor_KeyPress
            AddHandler tb.KeyPress, AddressOf Editor_KeyPress
        End Sub

        Private Sub Editor_KeyPress(sender As Object, e As KeyPressEventArgs)
            If _grid.CurrentCell Is Nothing Then Return
            Dim mc As MappingCell = InfoOf(_grid.CurrentCell).Template
            If mc IsNot Nothing AndAlso Not Accepts(mc, e.KeyChar) Then e.Handled = True
        End Sub

        ''' <summary>Whether a typed character fits the cell's input mode (numeric modes take digits).</summary>
        Friend Shared Function Accepts(mc As MappingCell, ch As Char) As Boolean
            If Char.IsControl(ch) Then Return True
            If mc.PermitChars IsNot Nothing AndAlso Array.IndexOf(mc.PermitChars, ch) >= 0 Then Return True
            Dim digit As Boolean = ch >= "0"c AndAlso ch <= "9"c
            Select Case mc.InputMode.ToString()
                Case "Numeric", "NumericR"
                    Return digit OrElse ch = "-"c OrElse ch = "."c
                Case "IntegerSign"
                    Return digit OrElse ch = "-"c
                Case "Digit", "HANKAKUSU", "NUMBER", "HalfNumber", "HanNumber", "半角数字"
                    Return digit
                Case Else
                    Return True
            End Select
        End Function

        ''' <summary>The move keys: next / previous editable cell. True when the key was used.</summary>
        Friend Function HandleMoveKey(keyData As Keys, editing As Boolean) As Boolean
            If _grid.CurrentCell Is Nothing Then Return False
            If Not IsTitle(_grid.CurrentCell.RowIndex) Then
                Dim e As New CellEventArgs(_grid.CurrentCell.RowIndex, _grid.CurrentCell.ColumnIndex) With {.KeyData = keyData}
                RaiseEvent CellKeyPressBefore(Me, e)
                If e.Cancel Then Return True
            End If
            Dim nextKey As Boolean = keyData = Keys.Enter OrElse keyData = Keys.Tab OrElse keyData = KeyOf(CellMoveNextKey)
            Dim prevKey As Boolean = keyData = (Keys.Shift Or Keys.Tab) OrElse keyData = (Keys.Shift Or Keys.Enter) OrElse keyData = KeyOf(CellMovePrevKey)
            If Not nextKey AndAlso Not prevKey Then Return False
            ' arrow keys inside an editor move its caret
            If editing AndAlso (keyData And Keys.KeyCode) <> Keys.Enter AndAlso (keyData And Keys.KeyCode) <> Keys.Tab Then Return False
            If Not HasEditableCell() Then Return False
            If _grid.IsCurrentCellInEditMode AndAlso Not _grid.EndEdit() Then Return True
            Dim target As DataGridViewCell = NextEditable(_grid.CurrentCell, If(nextKey, 1, -1))
            If target Is Nothing Then Return (keyData And Keys.KeyCode) <> Keys.Tab
            _grid.CurrentCell = target
            Return True
        End Function

        Private Shared Function KeyOf(k As CellMoveKey) As Keys
            Select Case k
                Case CellMoveKey.Enter : Return Keys.Enter
                Case CellMoveKey.EnterShift, CellMoveKey.ShiftEnter, CellMoveKey.Shift_Enter : Return Keys.Shift Or Keys.Enter
                Case CellMoveKey.Tab, CellMoveKey.TAB_KEY : Return Keys.Tab
                Case CellMoveKey.ShiftTab, CellMoveKey.SHIFT_TAB_KEY : Return Keys.Shift Or Keys.Tab
                Case CellMoveKey.Right, CellMoveKey.RIGHT_CELL : Return Keys.Right
                Case CellMoveKey.Left, CellMoveKey.LEFT_CELL, CellMoveKey.Back : Return Keys.Left
                Case CellMoveKey.Up, CellMoveKey.UP_CELL, CellMoveKey.TopCell, CellMoveKey.BackRow : Return Keys.Up
                Case Else : Return Keys.Down
            End Select
        End Function

        Private Function HasEditableCell() As Boolean
            For r As Integer = _titleRows To _grid.Rows.Count - 1
                For Each c As DataGridViewCell In _grid.Rows(r).Cells
                    If IsStop(c) Then Return True
                Next
            Next
            Return False
        End Function

        Private Function IsStop(c As DataGridViewCell) As Boolean
            Dim info As CellInfo = InfoOf(c)
            Return CanEdit(c) AndAlso (info.Template Is Nothing OrElse info.Template.TabStop)
        End Function

        Private Function NextEditable(from As DataGridViewCell, dir As Integer) As DataGridViewCell
            Dim cols As Integer = _grid.Columns.Count
            Dim pos As Integer = from.RowIndex * cols + from.ColumnIndex + dir
            While pos >= _titleRows * cols AndAlso pos < _grid.Rows.Count * cols
                Dim c As DataGridViewCell = _grid.Rows(pos \ cols).Cells(pos Mod cols)
                If IsStop(c) Then Return c
                pos += dir
            End While
            Return Nothing
        End Function

#End Region

        ''' <summary>The name of the form the grid is on (for the mapping rules).</summary>
        Friend Function FindFormName() As String
            Dim f As Form = FindForm()
            If f Is Nothing Then Return String.Empty
            Return f.GetType().Name
        End Function

        ''' <summary>The DataGridView under the grid, handing the move keys to it.</summary>
        Friend Class SpreadGrid
            Inherits DataGridView
            Private ReadOnly _owner As Spread

            Public Sub New(owner As Spread)
                _owner = owner
                DoubleBuffered = True
            End Sub

            Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
                If _owner._grid Is Me AndAlso _owner.HandleMoveKey(keyData, IsCurrentCellInEditMode) Then Return True
                Return MyBase.ProcessDialogKey(keyData)
            End Function

            Protected Overrides Function ProcessDataGridViewKey(e As KeyEventArgs) As Boolean
                If _owner._grid Is Me AndAlso _owner.HandleMoveKey(e.KeyData, False) Then Return True
                Return MyBase.ProcessDataGridViewKey(e)
            End Function

            Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
                If CurrentCell IsNot Nothing AndAlso Not IsCurrentCellInEditMode Then
                    Dim mc As MappingCell = InfoOf(CurrentCell).Template
                    If mc IsNot Nothing AndAlso Not Accepts(mc, e.KeyChar) Then
                        e.Handled = True
                        Return
                    End If
                End If
                MyBase.OnKeyPress(e)
            End Sub
        End Class

    End Class

End Namespace
