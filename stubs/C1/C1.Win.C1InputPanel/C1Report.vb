' Stand-in for ComponentOne C1Report (C1.C1Report): a report component that reads its
' ReportDefinition, fetches the rows of its RecordSource through System.Data.SqlClient (or takes
' DataSource.Recordset, a DataTable) and lays them out one line per row into pages of a PrintDocument.
' ReportDefinition is a small XML text:
'   <Report>
'     <Title>Customer Report</Title>
'     <RecordSource>SELECT IDCust, FirstName FROM CustData ORDER BY IDCust</RecordSource>
'     <Field Name="IDCust" Caption="ID" Width="60" Format="0" />
'     <Field Name="FirstName" Caption="First Name" Width="150" />
'   </Report>
' Widths are in hundredths of an inch; Caption (default: Name) and Format are optional.

Namespace C1.C1Report

    Public Class C1Report
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Private Const PageWidth As Integer = 850, PageHeight As Integer = 1100, PageMargin As Integer = 50
        Private Const HeaderHeight As Integer = 95, FooterHeight As Integer = 30, LineHeight As Integer = 17

        Private _definition As String = ""
        Private _title As String = ""
        Private ReadOnly _fields As New List(Of ReportField)
        Private _lines As List(Of String())
        Private _pageCount As Integer
        Private _printing As Integer
        Private WithEvents _document As New System.Drawing.Printing.PrintDocument

        Public ReadOnly Property DataSource As New ReportDataSource
        Public Property ReportName As String = ""

        Public Property ReportDefinition As String
            Get
                Return _definition
            End Get
            Set(value As String)
                _definition = If(value, "")
                _fields.Clear()
                _title = ""
                _lines = Nothing
                If _definition.Trim() = "" Then Return
                Dim xml As New System.Xml.XmlDocument()
                ' Only the Title, RecordSource and Field elements of this stub's own small format
                ' are read; C1Report's own definition XML, with its data source and report
                ' sections, is not understood here.
                xml.LoadXml(_definition)
                Dim root As System.Xml.XmlElement = xml.DocumentElement
                If root("Title") IsNot Nothing Then _title = root("Title").InnerText
                If root("RecordSource") IsNot Nothing Then DataSource.RecordSource = root("RecordSource").InnerText.Trim()
                For Each f As System.Xml.XmlElement In root.GetElementsByTagName("Field")
                    Dim field As New ReportField With {.Name = f.GetAttribute("Name"), .Caption = f.GetAttribute("Caption"), .Format = f.GetAttribute("Format")}
                    If field.Caption = "" Then field.Caption = field.Name
                    field.Width = If(f.GetAttribute("Width") = "", 100, CInt(f.GetAttribute("Width")))
                    _fields.Add(field)
                Next
            End Set
        End Property

        ' The rendered pages, printed (or previewed) through its PrintPage event.
        Public ReadOnly Property Document As System.Drawing.Printing.PrintDocument
            Get
                Return _document
            End Get
        End Property

        Public ReadOnly Property PageCount As Integer
            Get
                Return _pageCount
            End Get
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ' Fetches the rows and lays them out into pages.
        Public Sub Render()
            Dim table As DataTable = TryCast(DataSource.Recordset, DataTable)
            If table Is Nothing Then
                table = New DataTable()
                ' This stub runs RecordSource through SqlClient, so ConnectionString must be a SQL
                ' Server connection string; C1Report itself fetches rows through OLE DB and takes
                ' an OLE DB connection string with a Provider part.
                Using adapter As New System.Data.SqlClient.SqlDataAdapter(DataSource.RecordSource, DataSource.ConnectionString)
                    adapter.Fill(table)
                End Using
            End If
            _lines = New List(Of String())
            For Each row As DataRow In table.Rows
                Dim line(_fields.Count - 1) As String
                For i As Integer = 0 To _fields.Count - 1
                    Dim v As Object = row(_fields(i).Name)
                    If Convert.IsDBNull(v) Then
                        line(i) = ""
                    ElseIf _fields(i).Format <> "" AndAlso TypeOf v Is IFormattable Then
                        line(i) = CType(v, IFormattable).ToString(_fields(i).Format, Nothing)
                    ElseIf TypeOf v Is Date Then
                        line(i) = CDate(v).ToShortDateString()
                    Else
                        line(i) = v.ToString()
                    End If
                Next
                _lines.Add(line)
            Next
            _pageCount = Math.Max(1, CInt(Math.Ceiling(_lines.Count / LinesPerPage())))
            _document.DocumentName = If(_title <> "", _title, ReportName)
            _document.DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize("Letter", PageWidth, PageHeight)
            _document.DefaultPageSettings.Margins = New System.Drawing.Printing.Margins(PageMargin, PageMargin, PageMargin, PageMargin)
        End Sub

        Private Shared Function LinesPerPage() As Integer
            Return (PageHeight - 2 * PageMargin - HeaderHeight - FooterHeight) \ LineHeight
        End Function

        Private Sub Document_BeginPrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles _document.BeginPrint
            If _lines Is Nothing Then Render()
            _printing = 0
        End Sub

        Private Sub Document_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles _document.PrintPage
            DrawPage(e.Graphics, _printing)
            _printing += 1
            e.HasMorePages = _printing < _pageCount
        End Sub

        ' Draws one page in hundredths of an inch: title, date, column captions, rows, page number.
        Private Sub DrawPage(g As Graphics, page As Integer)
            Dim left As Single = PageMargin, top As Single = PageMargin
            Dim right As Single = PageWidth - PageMargin
            Using titleFont As New Font("Arial", 16, FontStyle.Bold), boldFont As New Font("Arial", 9, FontStyle.Bold), font As New Font("Arial", 9)
                Dim title As String = If(_title <> "", _title, ReportName)
                g.DrawString(title, titleFont, Brushes.Black, left, top)
                g.DrawString(Now.ToShortDateString(), font, Brushes.Black, left, top + 35)
                Dim x As Single = left, y As Single = top + HeaderHeight - LineHeight - 6
                For Each f As ReportField In _fields
                    g.DrawString(f.Caption, boldFont, Brushes.Black, New RectangleF(x, y, f.Width - 4, LineHeight), CellFormat(False))
                    x += f.Width
                Next
                g.DrawLine(Pens.Black, left, y + LineHeight + 2, right, y + LineHeight + 2)
                y = top + HeaderHeight
                Dim first As Integer = page * LinesPerPage()
                For n As Integer = first To Math.Min(first + LinesPerPage(), _lines.Count) - 1
                    x = left
                    For i As Integer = 0 To _fields.Count - 1
                        g.DrawString(_lines(n)(i), font, Brushes.Black, New RectangleF(x, y, _fields(i).Width - 4, LineHeight), CellFormat(True))
                        x += _fields(i).Width
                    Next
                    y += LineHeight
                Next
                Dim footer As String = "Page " & (page + 1).ToString() & " of " & _pageCount.ToString()
                g.DrawLine(Pens.Black, left, PageHeight - PageMargin - FooterHeight + 5, right, PageHeight - PageMargin - FooterHeight + 5)
                g.DrawString(footer, font, Brushes.Black, right - g.MeasureString(footer, font).Width, PageHeight - PageMargin - FooterHeight + 10)
            End Using
        End Sub

        Private Shared Function CellFormat(trim As Boolean) As StringFormat
            Dim sf As New StringFormat(StringFormatFlags.NoWrap)
            If trim Then sf.Trimming = StringTrimming.EllipsisCharacter
            Return sf
        End Function

        Private Class ReportField
            Public Name As String
            Public Caption As String
            Public Format As String
            Public Width As Integer
        End Class
    End Class

    Public Class ReportDataSource
        Public Property ConnectionString As String = ""
        Public Property RecordSource As String = ""
        ' Rows given directly (a DataTable) instead of fetched with the connection string.
        Public Property Recordset As Object
    End Class

End Namespace
