' Stand-in for ComponentOne C1PrintPreviewControl (C1.Win.C1Preview): a toolbar and a preview pane
' showing the pages of its Document (a C1Report, rendered when set, or a PrintDocument). The pages
' are drawn into bitmaps by the document's own PrintPage code, so no printer is needed.
' Working buttons: page setup, print, first/previous/next/last page, single/facing/continuous views,
' zoom in/out and the zoom factor list; the outline, thumbnail and text search parts are kept only.

Namespace C1.Win.C1Preview

    Public Enum ImageSetEnum
        Classic
        XP
        Ribbon
    End Enum

    Public Class C1PrintPreviewControl
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize

        Private _document As Object

        ''' <summary>
        ''' ImageSet is only stored here: the toolbar keeps text captions, unless a button is given
        ''' a picture, whatever set is chosen, while ComponentOne's control draws its toolbars with
        ''' the icons of the chosen set.
        ''' </summary>
        Public Property ImageSet As ImageSetEnum
        Public ReadOnly Property PreviewPane As New C1PreviewPane
        Public ReadOnly Property PreviewOutlineView As New TreeView
        Public ReadOnly Property PreviewThumbnailView As New C1PreviewThumbnailView
        Public ReadOnly Property PreviewTextSearchPanel As New Panel
        Public ReadOnly Property ToolBars As New PreviewToolBars

        Public Sub New()
            PreviewPane.Dock = DockStyle.Fill
            ToolBars.Strip.Dock = DockStyle.Top
            Controls.Add(PreviewPane)
            Controls.Add(ToolBars.Strip)
            ToolBars.Attach(PreviewPane)
        End Sub

        ' A C1Report is rendered (its rows fetched) and its pages shown; a PrintDocument is shown as is.
        Public Property Document As Object
            Get
                Return _document
            End Get
            Set(value As Object)
                _document = value
                Dim report As Global.C1.C1Report.C1Report = TryCast(value, Global.C1.C1Report.C1Report)
                If report IsNot Nothing Then
                    report.Render()
                    PreviewPane.Document = report.Document
                Else
                    PreviewPane.Document = TryCast(value, System.Drawing.Printing.PrintDocument)
                End If
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class C1PreviewThumbnailView
        Inherits ListView

        Public Property ThumbnailSize As Size
        Public Property UseImageAsThumbnail As Boolean
    End Class

    ' Shows the pages of a PrintDocument, one or two across, one view or all pages (continuous).
    Public Class C1PreviewPane
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize

        Private _document As System.Drawing.Printing.PrintDocument
        Private ReadOnly _pages As New List(Of Bitmap)
        Private _startPage As Integer
        Private _zoom As Double = 1.0
        Private _columns As Integer = 1
        Private _continuous As Boolean = True

        Public Event PagesChanged As EventHandler

        Public Property IntegrateExternalTools As Boolean

        Public Sub New()
            AutoScroll = True
            DoubleBuffered = True
            BackColor = Color.Gray
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Property Document As System.Drawing.Printing.PrintDocument
            Get
                Return _document
            End Get
            Set(value As System.Drawing.Printing.PrintDocument)
                _document = value
                For Each b As Bitmap In _pages
                    b.Dispose()
                Next
                _pages.Clear()
                If value IsNot Nothing Then DrawPages(value)
                _startPage = 0
                UpdateView()
            End Set
        End Property

        Public ReadOnly Property PageCount As Integer
            Get
                Return _pages.Count
            End Get
        End Property

        Public Property StartPage As Integer
            Get
                Return _startPage
            End Get
            Set(value As Integer)
                _startPage = Math.Max(0, Math.Min(value, _pages.Count - 1))
                If _continuous Then
                    AutoScrollPosition = New Point(-AutoScrollPosition.X, PageRect(_startPage).Top - 10)
                End If
                UpdateView()
            End Set
        End Property

        Public Property Zoom As Double
            Get
                Return _zoom
            End Get
            Set(value As Double)
                _zoom = Math.Max(0.1, Math.Min(value, 5.0))
                UpdateView()
            End Set
        End Property

        Public Sub SetView(columns As Integer, continuous As Boolean)
            _columns = columns
            _continuous = continuous
            AutoScrollPosition = Point.Empty
            UpdateView()
        End Sub

        ' Runs the document's printing code page by page into bitmaps (100 dots per inch, so one
        ' pixel is one hundredth of an inch, the printer's unit).
        Private Sub DrawPages(doc As System.Drawing.Printing.PrintDocument)
            Dim bounds As New Rectangle(0, 0, 850, 1100)
            Dim margins As New Rectangle(100, 100, 650, 900)
            Try
                Dim ps As System.Drawing.Printing.PageSettings = doc.DefaultPageSettings
                bounds.Size = New Size(ps.PaperSize.Width, ps.PaperSize.Height)
                If ps.Landscape Then bounds.Size = New Size(bounds.Height, bounds.Width)
                Dim m As System.Drawing.Printing.Margins = ps.Margins
                margins = New Rectangle(m.Left, m.Top, bounds.Width - m.Left - m.Right, bounds.Height - m.Top - m.Bottom)
            Catch ex As System.Drawing.Printing.InvalidPrinterException
                ' No printer (Mono without CUPS printers): keep a Letter page.
            End Try
            Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
            Dim t As Type = GetType(System.Drawing.Printing.PrintDocument)
            Dim printArgs As New System.Drawing.Printing.PrintEventArgs()
            t.GetMethod("OnBeginPrint", flags).Invoke(doc, New Object() {printArgs})
            Dim more As Boolean = True
            While more AndAlso _pages.Count < 1000
                Dim page As New Bitmap(bounds.Width, bounds.Height, Imaging.PixelFormat.Format24bppRgb)
                page.SetResolution(100, 100)
                Using g As Graphics = Graphics.FromImage(page)
                    g.Clear(Color.White)
                    g.PageUnit = GraphicsUnit.Pixel
                    g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
                    Dim e As New System.Drawing.Printing.PrintPageEventArgs(g, margins, bounds, Nothing)
                    t.GetMethod("OnPrintPage", flags).Invoke(doc, New Object() {e})
                    more = e.HasMorePages AndAlso Not e.Cancel
                End Using
                _pages.Add(page)
            End While
            t.GetMethod("OnEndPrint", flags).Invoke(doc, New Object() {printArgs})
        End Sub

        Private Function VisiblePages() As IEnumerable(Of Integer)
            Dim count As Integer = If(_continuous, _pages.Count, Math.Min(_columns, _pages.Count - _startPage))
            Dim first As Integer = If(_continuous, 0, _startPage)
            Return Enumerable.Range(first, Math.Max(count, 0))
        End Function

        ' Where page n sits in the scrolled area (zoomed, with a 10-pixel gap).
        Private Function PageRect(n As Integer) As Rectangle
            Dim w As Integer = CInt(_pages(n).Width * _zoom), h As Integer = CInt(_pages(n).Height * _zoom)
            Dim index As Integer = If(_continuous, n, n - _startPage)
            Dim totalWidth As Integer = _columns * (w + 10) + 10
            Dim x As Integer = Math.Max(0, (ClientSize.Width - totalWidth) \ 2) + 10 + (index Mod _columns) * (w + 10)
            Return New Rectangle(x, 10 + (index \ _columns) * (h + 10), w, h)
        End Function

        Private Sub UpdateView()
            If _pages.Count > 0 Then
                Dim last As Rectangle = PageRect(VisiblePages().Last())
                AutoScrollMinSize = New Size(_columns * (last.Width + 10) + 10, last.Bottom + 10)
            Else
                AutoScrollMinSize = Size.Empty
            End If
            Invalidate()
            RaiseEvent PagesChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnResize(eventargs As EventArgs)
            MyBase.OnResize(eventargs)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            For Each n As Integer In VisiblePages()
                Dim r As Rectangle = PageRect(n)
                r.Offset(AutoScrollPosition)
                If r.IntersectsWith(e.ClipRectangle) Then
                    e.Graphics.FillRectangle(Brushes.DimGray, r.X + 3, r.Y + 3, r.Width, r.Height)
                    e.Graphics.DrawImage(_pages(n), r)
                    e.Graphics.DrawRectangle(Pens.Black, r)
                End If
            Next
        End Sub
    End Class

    ' A toolbar button that shows its picture when it has one, else its caption.
    Public Class PreviewButton
        Inherits ToolStripButton

        Public Sub New(caption As String)
            MyBase.New(caption)
            DisplayStyle = ToolStripItemDisplayStyle.Text
        End Sub

        Public Overrides Property Image As Image
            Get
                Return MyBase.Image
            End Get
            Set(value As Image)
                MyBase.Image = value
                DisplayStyle = If(value Is Nothing, ToolStripItemDisplayStyle.Text, ToolStripItemDisplayStyle.Image)
            End Set
        End Property
    End Class

    Public Class PreviewToolBars
        Friend ReadOnly Strip As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden}
        Public ReadOnly Property File As New FileToolBar
        Public ReadOnly Property Navigation As New NavigationToolBar
        Public ReadOnly Property Page As New PageToolBar
        Public ReadOnly Property Text As New TextToolBar
        Public ReadOnly Property Zoom As New ZoomToolBar

        Private _pane As C1PreviewPane

        Friend Sub Attach(pane As C1PreviewPane)
            _pane = pane
            Strip.Items.AddRange(New ToolStripItem() {File.PageSetup, File.Print, New ToolStripSeparator(),
                Navigation.GoFirst, Navigation.GoPrev, Navigation.LblPage, Navigation.PageNo, Navigation.LblOfPages, Navigation.GoNext, Navigation.GoLast, New ToolStripSeparator(),
                Page.Single, Page.Facing, Page.Continuous, Page.FacingContinuous, New ToolStripSeparator(),
                Zoom.ZoomOut, Zoom.ZoomIn, Zoom.DropZoomFactor})
            AddHandler File.PageSetup.Click, AddressOf DoPageSetup
            AddHandler File.Print.Click, AddressOf DoPrint
            AddHandler Navigation.GoFirst.Click, Sub() _pane.StartPage = 0
            AddHandler Navigation.GoPrev.Click, Sub() _pane.StartPage -= If(Page.Facing.Checked OrElse Page.FacingContinuous.Checked, 2, 1)
            AddHandler Navigation.GoNext.Click, Sub() _pane.StartPage += If(Page.Facing.Checked OrElse Page.FacingContinuous.Checked, 2, 1)
            AddHandler Navigation.GoLast.Click, Sub() _pane.StartPage = _pane.PageCount - 1
            AddHandler Navigation.PageNo.KeyDown, AddressOf PageNo_KeyDown
            AddHandler Page.Single.Click, Sub() SetView(Page.Single)
            AddHandler Page.Facing.Click, Sub() SetView(Page.Facing)
            AddHandler Page.Continuous.Click, Sub() SetView(Page.Continuous)
            AddHandler Page.FacingContinuous.Click, Sub() SetView(Page.FacingContinuous)
            AddHandler Zoom.ZoomIn.Click, Sub() _pane.Zoom *= 1.25
            AddHandler Zoom.ZoomOut.Click, Sub() _pane.Zoom /= 1.25
            For Each percent As Integer In New Integer() {50, 75, 100, 150, 200}
                Dim factor As Double = percent / 100
                Zoom.DropZoomFactor.DropDownItems.Add(percent.ToString() & "%", Nothing, Sub() _pane.Zoom = factor)
            Next
            AddHandler _pane.PagesChanged, AddressOf ShowPage
        End Sub

        Private Sub SetView(button As ToolStripButton)
            For Each b As ToolStripButton In New ToolStripButton() {Page.Single, Page.Facing, Page.Continuous, Page.FacingContinuous}
                b.Checked = b Is button
            Next
            _pane.SetView(If(button Is Page.Facing OrElse button Is Page.FacingContinuous, 2, 1), button Is Page.Continuous OrElse button Is Page.FacingContinuous)
        End Sub

        Private Sub PageNo_KeyDown(sender As Object, e As KeyEventArgs)
            Dim n As Integer
            If e.KeyCode = Keys.Enter AndAlso Integer.TryParse(Navigation.PageNo.Text, n) Then _pane.StartPage = n - 1
        End Sub

        Private Sub ShowPage(sender As Object, e As EventArgs)
            Navigation.PageNo.Text = If(_pane.PageCount = 0, "0", (_pane.StartPage + 1).ToString())
            Navigation.LblOfPages.Text = "of " & _pane.PageCount.ToString()
            Zoom.DropZoomFactor.Text = CInt(_pane.Zoom * 100).ToString() & "%"
        End Sub

        Private Sub DoPageSetup(sender As Object, e As EventArgs)
            If _pane.Document Is Nothing Then Return
            Using dlg As New PageSetupDialog()
                dlg.Document = _pane.Document
                Try
                    If dlg.ShowDialog() = DialogResult.OK Then _pane.Document = _pane.Document
                Catch ex As System.Drawing.Printing.InvalidPrinterException
                    MessageBox.Show(ex.Message, "Page Setup")
                End Try
            End Using
        End Sub

        Private Sub DoPrint(sender As Object, e As EventArgs)
            If _pane.Document Is Nothing Then Return
            Try
                Using dlg As New PrintDialog()
                    dlg.Document = _pane.Document
                    If dlg.ShowDialog() = DialogResult.OK Then _pane.Document.Print()
                End Using
            Catch ex As System.Drawing.Printing.InvalidPrinterException
                MessageBox.Show(ex.Message, "Print")
            End Try
        End Sub
    End Class

    Public Class FileToolBar
        ''' <summary>
        ''' Open, Save and Reflow are never put on the toolbar or given a handler in this stub, so
        ''' they do nothing; ComponentOne's File toolbar shows them and opens, saves and reflows the
        ''' previewed document.
        ''' </summary>
        Public ReadOnly Property Open As New PreviewButton("Open")
        Public ReadOnly Property Save As New PreviewButton("Save")
        Public ReadOnly Property PageSetup As New PreviewButton("Page Setup")
        Public ReadOnly Property Print As New PreviewButton("Print")
        Public ReadOnly Property Reflow As New PreviewButton("Reflow")
    End Class

    Public Class NavigationToolBar
        Public ReadOnly Property GoFirst As New PreviewButton("|<")
        Public ReadOnly Property GoPrev As New PreviewButton("<")
        Public ReadOnly Property GoNext As New PreviewButton(">")
        Public ReadOnly Property GoLast As New PreviewButton(">|")
        ''' <summary>
        ''' Back and Forward are neither shown nor handled here, while ComponentOne's navigation bar
        ''' uses them to move through the history of viewed positions.
        ''' </summary>
        Public ReadOnly Property HistoryPrev As New PreviewButton("Back")
        Public ReadOnly Property HistoryNext As New PreviewButton("Forward")
        Public ReadOnly Property LblPage As New ToolStripLabel("Page")
        Public ReadOnly Property LblOfPages As New ToolStripLabel("of 0")
        Public ReadOnly Property PageNo As New ToolStripTextBox With {.Width = 40, .Text = "0"}
        Public Property ToolTipPageNo As String
    End Class

    Public Class PageToolBar
        Public ReadOnly Property [Single] As New PreviewButton("Single")
        Public ReadOnly Property Continuous As New PreviewButton("Continuous")
        Public ReadOnly Property Facing As New PreviewButton("Facing")
        Public ReadOnly Property FacingContinuous As New PreviewButton("Facing Continuous")
    End Class

    Public Class TextToolBar
        ''' <summary>
        ''' None of these three buttons is shown or handled in this stub; in ComponentOne's control
        ''' they switch the mouse between panning and text selection and open the text search.
        ''' </summary>
        Public ReadOnly Property Hand As New PreviewButton("Hand")
        Public ReadOnly Property SelectText As New PreviewButton("Select")
        Public ReadOnly Property Find As New PreviewButton("Find")
    End Class

    Public Class ZoomToolBar
        Public ReadOnly Property ZoomIn As New PreviewButton("Zoom In")
        Public ReadOnly Property ZoomOut As New PreviewButton("Zoom Out")
        ''' <summary>
        ''' The zoom tool split button and its two menu items are not placed on the toolbar here,
        ''' while ComponentOne's control uses them to turn the mouse into a zoom-in or zoom-out
        ''' tool.
        ''' </summary>
        Public ReadOnly Property ZoomTool As New ToolStripSplitButton("Zoom")
        Public ReadOnly Property ZoomInTool As New ToolStripMenuItem("Zoom In Tool")
        Public ReadOnly Property ZoomOutTool As New ToolStripMenuItem("Zoom Out Tool")
        Public ReadOnly Property DropZoomFactor As New ToolStripDropDownButton("100%")
        Public Property ToolTipZoomFactor As String
    End Class

End Namespace
