' Stand-in for the Infragistics controls: the data source of Infragistics.Win.UltraWinDataSource,
' backed by a DataSet holding one DataTable named "Band 0".
Namespace Infragistics.Win.UltraWinDataSource

    ''' <summary>
    ''' Rows of one band of columns. As an IListSource it can be bound to a grid or a combo editor
    ''' with DataMember "Band 0"; they follow every change made through Rows.
    ''' </summary>
    Public Class UltraDataSource
        Inherits Component
        Implements IListSource, ISupportInitialize

        Private ReadOnly _data As New DataSet
        Friend ReadOnly Table As DataTable = _data.Tables.Add("Band 0")

        Public Sub New(container As IContainer)
            container.Add(Me)
            Band = New UltraDataBand(Table)
            Rows = New UltraDataRowsCollection(Table)
        End Sub

        Public ReadOnly Property Band As UltraDataBand
        Public ReadOnly Property Rows As UltraDataRowsCollection

        Private ReadOnly Property ContainsListCollection As Boolean Implements IListSource.ContainsListCollection
            Get
                Return True
            End Get
        End Property

        Private Function GetList() As System.Collections.IList Implements IListSource.GetList
            Return DirectCast(_data, IListSource).GetList()
        End Function

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Private Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class

    Public Class UltraDataBand
        Friend Sub New(table As DataTable)
            Columns = New UltraDataColumnsCollection(table)
        End Sub

        Public ReadOnly Property Columns As UltraDataColumnsCollection
    End Class

    Public Class UltraDataColumn
        Friend ReadOnly Key As String

        Public Sub New(key As String)
            Me.Key = key
        End Sub

        Public Property DataType As Type = GetType(String)
    End Class

    Public Class UltraDataColumnsCollection
        Private ReadOnly _table As DataTable

        Friend Sub New(table As DataTable)
            _table = table
        End Sub

        Public Sub AddRange(columns As Object())
            For Each column As UltraDataColumn In columns
                _table.Columns.Add(column.Key, column.DataType)
            Next
        End Sub
    End Class

    ''' <summary>The rows of the table, by 0-based position.</summary>
    Public Class UltraDataRowsCollection
        Private ReadOnly _table As DataTable

        Friend Sub New(table As DataTable)
            _table = table
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _table.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As UltraDataRow
            Get
                Return New UltraDataRow(_table.Rows(index))
            End Get
        End Property

        Public Sub Add()
            _table.Rows.Add(_table.NewRow())
        End Sub

        ' Each row is given as key/value pairs, the way the designer writes them.
        Public Sub AddRange(rows As Object())
            For Each row As UltraDataRow In rows
                Dim dataRow As DataRow = _table.NewRow()
                For i As Integer = 0 To row.Pairs.Length - 2 Step 2
                    dataRow(CStr(row.Pairs(i))) = row.Pairs(i + 1)
                Next
                _table.Rows.Add(dataRow)
                row.Row = dataRow
            Next
        End Sub

        Public Sub Clear()
            _table.Rows.Clear()
        End Sub

        Public Sub RemoveAt(index As Integer)
            _table.Rows.RemoveAt(index)
        End Sub
    End Class

    ''' <summary>One row; cells are read and written by 0-based column index.</summary>
    Public Class UltraDataRow
        Friend Row As DataRow
        Friend ReadOnly Pairs As Object()

        Public Sub New(pairs As Object())
            Me.Pairs = pairs
        End Sub

        Friend Sub New(row As DataRow)
            Me.Row = row
        End Sub

        ' A cell never set reads as Nothing.
        Public Function GetCellValue(column As Integer) As Object
            Dim value As Object = Row(column)
            Return If(value Is DBNull.Value, Nothing, value)
        End Function

        Public Sub SetCellValue(column As Integer, value As Object)
            Row(column) = If(value, DBNull.Value)
        End Sub
    End Class

End Namespace
