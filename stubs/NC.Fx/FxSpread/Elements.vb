' Stand-in for the NC.Fx grid (FxSpread): the designer's setting objects (columns, rows, mapping cells),
' the scroll bar settings, the cell event arguments and the collections the grid keeps them in.

Namespace NC.Fx.Windows.Forms.FxSpread

    ''' <summary>A column of the grid as the designer sets it: width, size lock and visibility.</summary>
    Public Class ColumnElement
        Private _width As Integer = 60
        Private _visible As Boolean = True
        Friend Owner As Spread
        Friend Index As Integer

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value
                If Owner IsNot Nothing Then Owner.ApplyColumn(Me)
            End Set
        End Property

        ''' <summary>The user may not resize the column.</summary>
        Public Property Lock As Boolean

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Owner IsNot Nothing Then Owner.ApplyColumn(Me)
            End Set
        End Property
    End Class

    ''' <summary>A row of the grid layout (title rows first, then the rows of one record).</summary>
    Public Class RowElement
        Public Property Height As Integer = 23
        ''' <summary>The user may not resize the row.</summary>
        Public Property Lock As Boolean
    End Class

    ''' <summary>One cell of the layout: position, span, caption, binding and input rules.</summary>
    Public Class MappingCell
        Private _dataSource As Object
        Friend Owner As Spread

        Public Property Row As Integer
        Public Property Column As Integer
        Public Property RowSpan As Integer = 1
        Public Property ColumnSpan As Integer = 1
        Public Property Text As String = ""
        Public Property MappingName As String = ""
        Public Property SortMappingName As String = ""
        Public Property Edit As Boolean
        Public Property TabStop As Boolean = True
        Public Property InputMode As NC.Fx.Windows.Forms.EditControl.InputModeArgs
        Public Property ControlType As Spread.ControlType = Spread.ControlType.TextBox
        Public Property MaxLength As Integer
        Public Property BackColor As Color = Color.Empty
        Public Property ForeColor As Color = Color.Empty
        Public Property LinkColor As Color = Color.Blue
        Public Property VisitedLinkColor As Color = Color.Purple
        Public Property BottomLineColor As Color = Color.Empty
        Public Property Alignment As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property ImageAlignment As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property WordWrap As Boolean
        Public Property ImeMode As ImeMode = ImeMode.NoControl
        Public Property PermitChars As Char()
        Public Property DisplayMember As String = ""
        Public Property ValueMember As String = ""
        Public Property NullValue As String
        Public Property FormatString As String = ""
        ''' <summary>The value a check box cell stands for when it is checked.</summary>
        Public Property CheckedValue As String = ""

        ''' <summary>The list of a combo box cell.</summary>
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                Dim old As Object = _dataSource
                _dataSource = value
                If Owner IsNot Nothing Then Owner.RefreshCombo(Me, old)
            End Set
        End Property
    End Class

    ''' <summary>Arguments of the grid's cell events: grid row and column, key, and a cancel flag.</summary>
    Public Class CellEventArgs
        Inherits EventArgs

        Public Sub New(row As Integer, column As Integer)
            Me.Row = row
            Me.Column = column
        End Sub

        Public Property Row As Integer
        Public Property Column As Integer
        Public Property Cancel As Boolean
        Public Property KeyData As Keys
    End Class

    ''' <summary>The designer's settings of the grid's scroll bars; Visible shows or hides the bar.</summary>
    Public Class ScrollSettings
        Private ReadOnly _owner As Spread
        Private _visible As Boolean = True

        Friend Sub New(owner As Spread)
            _owner = owner
        End Sub

        Public Property AutoRedraw As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property Location As Point
        Public Property Name As String = ""
        Public Property Size As Size
        Public Property TabIndex As Integer
        Public Property LargeChange As Integer = 10
        Public Property Maximum As Integer = 100
        Public Property Cursor As Cursor

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                _owner.ApplyScrollBars()
            End Set
        End Property
    End Class

    ''' <summary>The designer's columns.</summary>
    Public Class ColumnElementCollection
        Inherits System.Collections.ObjectModel.Collection(Of ColumnElement)
        Private ReadOnly _owner As Spread

        Friend Sub New(owner As Spread)
            _owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As ColumnElement)
            MyBase.InsertItem(index, item)
            _owner.LayoutChanged()
        End Sub
    End Class

    ''' <summary>
    ''' The designer's rows. At run time Count is the number of rows the grid shows (title rows and
    ''' record rows) and SelectedIndex the grid row of the selected record (-1 when none).
    ''' </summary>
    Public Class RowElementCollection
        Inherits System.Collections.ObjectModel.Collection(Of RowElement)
        Private ReadOnly _owner As Spread
        Private ReadOnly _footer As Boolean

        Friend Sub New(owner As Spread, footer As Boolean)
            _owner = owner
            _footer = footer
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As RowElement)
            MyBase.InsertItem(index, item)
            _owner.LayoutChanged()
        End Sub

        Public Shadows ReadOnly Property Count As Integer
            Get
                If _footer Then Return MyBase.Count
                Return _owner.GridRowCount
            End Get
        End Property

        Friend ReadOnly Property ElementCount As Integer
            Get
                Return MyBase.Count
            End Get
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return _owner.SelectedRowIndex
            End Get
            Set(value As Integer)
                _owner.SelectedRowIndex = value
            End Set
        End Property
    End Class

    ''' <summary>The designer's mapping cells; Item(name) finds the cell bound to a mapping name.</summary>
    Public Class MappingCellCollection
        Inherits System.Collections.ObjectModel.Collection(Of MappingCell)
        Private ReadOnly _owner As Spread

        Friend Sub New(owner As Spread)
            _owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As MappingCell)
            MyBase.InsertItem(index, item)
            item.Owner = _owner
            _owner.LayoutChanged()
        End Sub

        Default Public Overloads ReadOnly Property Item(mappingName As String) As MappingCell
            Get
                For Each c As MappingCell In Me
                    If String.Equals(c.MappingName, mappingName, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property
    End Class

End Namespace

Namespace NC.Fx.Windows.Forms.FxSpread.Utils.Extensions
End Namespace

Namespace NC.Fx.Windows.Forms.FxSpread.Utils.Data
End Namespace

Namespace NC.Fx.Windows.Forms.FxSpread.FarPoint.Win.Spread.CellType
End Namespace
