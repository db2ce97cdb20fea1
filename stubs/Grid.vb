' Stand-in for the Infragistics controls: the grid of Infragistics.Win.UltraWinGrid, a WinForms
' DataGridView. The layout objects only hold what the designer sets.
Namespace Infragistics.Win.UltraWinGrid

    Public Enum SelectType
        None
        [Single]
        Extended
    End Enum

    Public Enum CellClickAction
        EditAndSelectText
        RowSelect
    End Enum

    Public Enum ScrollBounds
        ScrollToFill
    End Enum

    Public Enum ScrollStyle
        Immediate
    End Enum

    Public Enum ViewStyleBand
        OutlookGroupBy
    End Enum

    ''' <summary>
    ''' Shows the rows of its DataSource; edits go to the source's rows. Selecting a row, by its
    ''' row header or by code, makes it the ActiveRow and raises AfterSelectChange.
    ''' </summary>
    Public Class UltraGrid
        Inherits DataGridView

        Private _selectedRows As New List(Of DataGridViewRow)

        Public Event AfterSelectChange As EventHandler(Of AfterSelectChangeEventArgs)

        Public Sub New()
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
        End Sub

        Public ReadOnly Property DisplayLayout As New UltraGridLayout
        Public ReadOnly Property ActiveRow As UltraGridRow

        Protected Overrides Sub OnSelectionChanged(e As EventArgs)
            MyBase.OnSelectionChanged(e)
            Dim newlySelected As DataGridViewRow = Nothing
            Dim selected As New List(Of DataGridViewRow)
            For Each row As DataGridViewRow In SelectedRows
                selected.Add(row)
                If newlySelected Is Nothing AndAlso Not _selectedRows.Contains(row) Then newlySelected = row
            Next
            _selectedRows = selected
            If newlySelected Is Nothing Then Return
            ' Index is the row's position in the grid, in its sort order; ListIndex its position in
            ' the data source.
            Dim view = TryCast(newlySelected.DataBoundItem, DataRowView)
            _ActiveRow = New UltraGridRow(newlySelected.Index, If(view Is Nothing, newlySelected.Index, view.Row.Table.Rows.IndexOf(view.Row)))
            RaiseEvent AfterSelectChange(Me, New AfterSelectChangeEventArgs)
        End Sub
    End Class

    Public Class UltraGridRow
        Friend Sub New(index As Integer, listIndex As Integer)
            Me.Index = index
            Me.ListIndex = listIndex
        End Sub

        Public ReadOnly Property Index As Integer
        Public ReadOnly Property ListIndex As Integer
    End Class

    Public Class AfterSelectChangeEventArgs
        Inherits EventArgs
    End Class

    Public Class InitializeLayoutEventArgs
        Inherits EventArgs

        Friend Sub New(layout As UltraGridLayout)
            Me.Layout = layout
        End Sub

        Public ReadOnly Property Layout As UltraGridLayout
    End Class

    Public Class UltraGridLayout
        Public ReadOnly Property Bands As New List(Of UltraGridBand)
        Public ReadOnly Property GroupByBox As New GroupByBox
        Public ReadOnly Property Override As New UltraGridOverride
        Public Property Appearance As Infragistics.Win.Appearance
        Public Property BorderStyle As UIElementBorderStyle
        Public Property CaptionVisible As DefaultableBoolean
        Public Property MaxColScrollRegions As Integer
        Public Property MaxRowScrollRegions As Integer
        Public Property ScrollBounds As ScrollBounds
        Public Property ScrollStyle As ScrollStyle
        Public Property ViewStyleBand As ViewStyleBand

        Public ReadOnly Property BandsSerializer As List(Of UltraGridBand)
            Get
                Return Bands
            End Get
        End Property
    End Class

    Public Class GroupByBox
        Public Property Appearance As Infragistics.Win.Appearance
        Public Property BandLabelAppearance As Infragistics.Win.Appearance
        Public Property PromptAppearance As Infragistics.Win.Appearance
        Public Property BorderStyle As UIElementBorderStyle
    End Class

    Public Class UltraGridOverride
        Public Property ActiveCellAppearance As Infragistics.Win.Appearance
        Public Property ActiveRowAppearance As Infragistics.Win.Appearance
        Public Property CardAreaAppearance As Infragistics.Win.Appearance
        Public Property CellAppearance As Infragistics.Win.Appearance
        Public Property GroupByRowAppearance As Infragistics.Win.Appearance
        Public Property HeaderAppearance As Infragistics.Win.Appearance
        Public Property RowAppearance As Infragistics.Win.Appearance
        Public Property TemplateAddRowAppearance As Infragistics.Win.Appearance
        Public Property BorderStyleCell As UIElementBorderStyle
        Public Property BorderStyleRow As UIElementBorderStyle
        Public Property CellClickAction As CellClickAction
        Public Property CellPadding As Integer
        Public Property HeaderStyle As HeaderStyle
        Public Property RowSelectors As DefaultableBoolean
        Public Property SelectTypeCell As SelectType
        Public Property SelectTypeCol As SelectType
        Public Property SelectTypeRow As SelectType
    End Class

    Public Class UltraGridBand
        ''' <summary>
        ''' Both arguments are ignored in this stub, unlike Infragistics, whose band keeps the key
        ''' and the parent band index it is given.
        ''' </summary>
        Public Sub New(key As String, parentIndex As Integer)
        End Sub

        Public ReadOnly Property Columns As New UltraGridColumnsCollection

        ''' <summary>
        ''' This stub has an empty body, unlike Infragistics, where the call clears the band's
        ''' sorted columns.
        ''' </summary>
        Public Sub ResetSortedColumns()
        End Sub
    End Class

    Public Class UltraGridColumnsCollection
        Private ReadOnly _columns As New List(Of UltraGridColumn)

        Public Sub AddRange(columns As Object())
            For Each column As UltraGridColumn In columns
                _columns.Add(column)
            Next
        End Sub
    End Class

    Public Class UltraGridColumn
        ''' <summary>
        ''' The key is dropped in this stub, unlike Infragistics, where it becomes the column's Key.
        ''' </summary>
        Public Sub New(key As String)
        End Sub

        Public ReadOnly Property Header As New ColumnHeaderInfo
    End Class

    Public Class ColumnHeaderInfo
        Public Property VisiblePosition As Integer
    End Class

End Namespace
