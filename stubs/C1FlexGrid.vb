' Stand-in for the ComponentOne grid, which no registry here serves: a DataGridView.
Namespace C1.Win.C1FlexGrid

    Public Class C1FlexGrid
        Inherits DataGridView

        Private ReadOnly _rows As New RowCollection(Me)
        Private _columnInfo As String

        ' The first comma-separated field is the column count.
        Public Property ColumnInfo As String
            Get
                Return _columnInfo
            End Get
            Set(value As String)
                _columnInfo = value
                ColumnCount = CInt(value.Split(","c)(0))
            End Set
        End Property

        Public Shadows ReadOnly Property Rows As RowCollection
            Get
                Return _rows
            End Get
        End Property
    End Class

    Public Class RowCollection
        Private ReadOnly _grid As C1FlexGrid

        Public Sub New(grid As C1FlexGrid)
            _grid = grid
        End Sub

        ' The height of every row.
        Public Property DefaultSize As Integer
            Get
                Return _grid.RowTemplate.Height
            End Get
            Set(value As Integer)
                _grid.RowTemplate.Height = value
            End Set
        End Property
    End Class

End Namespace
