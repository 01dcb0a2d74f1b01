' Stand-in for the report renderer's report class (a plain stand-in: it renders nothing). A report keeps a copy of
' the data handed to SetDataSource, the texts of its formula fields and its print options, so that a preview can
' show what the report would print.
Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportClass
        Implements IDisposable

        Private _dataSource As DataSet
        Private ReadOnly _formulaFields As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly _printOptions As New PrintOptions

        ''' <summary>The report's name: the name of its class.</summary>
        Public ReadOnly Property Name() As String
            Get
                Return Me.GetType().Name
            End Get
        End Property

        ''' <summary>Binds the report to a copy of the data set's tables.</summary>
        Public Sub SetDataSource(ByVal dataSet As DataSet)
            _dataSource = dataSet.Copy()
        End Sub

        ''' <summary>Binds the report to a copy of one table.</summary>
        Public Sub SetDataSource(ByVal dataTable As DataTable)
            Dim ds As New DataSet
            ds.Tables.Add(dataTable.Copy())
            _dataSource = ds
        End Sub

        ''' <summary>The tables the report is bound to (none before SetDataSource).</summary>
        Public ReadOnly Property Tables() As DataTable()
            Get
                If _dataSource Is Nothing Then Return New DataTable() {}
                Dim list As New List(Of DataTable)
                For Each dt As DataTable In _dataSource.Tables
                    list.Add(dt)
                Next
                Return list.ToArray()
            End Get
        End Property

        ''' <summary>The formula fields' texts by field name, in the order they were first set.</summary>
        Public ReadOnly Property FormulaFields() As Dictionary(Of String, String)
            Get
                Return _formulaFields
            End Get
        End Property

        Public ReadOnly Property PrintOptions() As PrintOptions
            Get
                Return _printOptions
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
            If _dataSource IsNot Nothing Then _dataSource.Dispose()
            _dataSource = Nothing
            _formulaFields.Clear()
        End Sub

    End Class

End Namespace
