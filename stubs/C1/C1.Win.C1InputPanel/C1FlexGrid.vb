' Stand-in for ComponentOne C1FlexGrid (C1.Win.C1FlexGrid): a DataGridView showing the rows of its
' DataSource. ColumnInfo and StyleInfo are kept only; Rows.DefaultSize is the row height.

Namespace C1.Win.C1FlexGrid.Util.BaseControls

    Public Enum BorderStyleEnum
        None
        FixedSingle
        Fixed3D
    End Enum

End Namespace

Namespace C1.Win.C1FlexGrid

    Public Class C1FlexGrid
        Inherits DataGridView

        Private _backColor As Color = SystemColors.Window
        Private _borderStyle As Util.BaseControls.BorderStyleEnum = Util.BaseControls.BorderStyleEnum.Fixed3D
        Private ReadOnly _rows As RowCollection

        Public Sub New()
            _rows = New RowCollection(Me)
            AllowUserToAddRows = False
            RowHeadersWidth = 24
        End Sub

        Public Property ColumnInfo As String
        Public Property StyleInfo As String

        ' The designer sets Transparent, which DataGridView does not take: only opaque colours reach it.
        Public Shadows Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                If value.A = 255 Then BackgroundColor = value
            End Set
        End Property

        Public Shadows Property BorderStyle As Util.BaseControls.BorderStyleEnum
            Get
                Return _borderStyle
            End Get
            Set(value As Util.BaseControls.BorderStyleEnum)
                _borderStyle = value
                MyBase.BorderStyle = CType(value, System.Windows.Forms.BorderStyle)
            End Set
        End Property

        Public Shadows ReadOnly Property Rows As RowCollection
            Get
                Return _rows
            End Get
        End Property

        Public Class RowCollection
            Private ReadOnly _grid As C1FlexGrid

            Friend Sub New(grid As C1FlexGrid)
                _grid = grid
            End Sub

            ' Counts the header row, as the flex grid does; unbound grids take the new count.
            Public Property Count As Integer
                Get
                    Return CType(_grid, DataGridView).Rows.Count + 1
                End Get
                Set(value As Integer)
                    If _grid.DataSource Is Nothing Then CType(_grid, DataGridView).RowCount = Math.Max(value - 1, 0)
                End Set
            End Property

            Public Property DefaultSize As Integer
                Get
                    Return _grid.RowTemplate.Height
                End Get
                Set(value As Integer)
                    _grid.RowTemplate.Height = value
                End Set
            End Property
        End Class
    End Class

End Namespace
