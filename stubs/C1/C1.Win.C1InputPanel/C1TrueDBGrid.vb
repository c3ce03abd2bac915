' Stand-in for ComponentOne C1TrueDBGrid (C1.Win.C1TrueDBGrid): a DataGridView showing the rows of
' its DataSource; AllowUpdate False makes it read-only; edits go to the bound table. The other
' designer settings (Images, PrintInfo, PreviewInfo, PropBag, FilterBar, grouping) are kept only.

Namespace C1.Win.C1TrueDBGrid

    Public Enum DataViewEnum
        Normal
        GroupBy
    End Enum

    Public Class C1TrueDBGrid
        Inherits DataGridView

        Private _alternatingRows As Boolean

        Public Sub New()
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            BackgroundColor = SystemColors.AppWorkspace
        End Sub

        Public Property AllowUpdate As Boolean
            Get
                Return Not [ReadOnly]
            End Get
            Set(value As Boolean)
                [ReadOnly] = Not value
            End Set
        End Property

        Public Property AlternatingRows As Boolean
            Get
                Return _alternatingRows
            End Get
            Set(value As Boolean)
                _alternatingRows = value
                AlternatingRowsDefaultCellStyle.BackColor = If(value, Color.FromArgb(235, 240, 250), Color.Empty)
            End Set
        End Property

        Public Property DataView As DataViewEnum
        Public Property FilterBar As Boolean
        Public Property GroupByCaption As String
        Public Property PropBag As String
        Public ReadOnly Property Images As New List(Of Image)
        Public ReadOnly Property PreviewInfo As New PreviewInfo
        Public ReadOnly Property PrintInfo As New PrintInfo
    End Class

    Public Class PreviewInfo
        Public Property Location As Point
        Public Property Size As Size
        Public Property ZoomFactor As Double
    End Class

    Public Class PrintInfo
        Public Property PageSettings As System.Drawing.Printing.PageSettings
    End Class

End Namespace
