' Stand-in for ComponentOne C1Ribbon (C1.Win.C1Ribbon): the ribbon form, the ribbon with its tabs,
' groups and items, and the ribbon status bar, built on plain WinForms controls. Only the members the
' ObviVik forms use. Each ribbon item owns one real control (Ctl) that the ribbon or status bar shows.

Namespace C1.Win.C1Ribbon

    Public Enum VisualStyle
        Custom
    End Enum

    Public Enum TextImageRelation
        ImageBeforeText
        ImageAboveText
        Overlay
    End Enum

    Public Class C1RibbonForm
        Inherits Form

        Public Property VisualStyleHolder As VisualStyle
    End Class

    ''' <summary>A list that tells its owner about each item added (Tabs, Groups, Items, ...).</summary>
    Public Class RibbonCollection(Of T)
        Inherits System.Collections.ObjectModel.Collection(Of T)

        Private ReadOnly _added As Action(Of T)

        Friend Sub New(ByVal added As Action(Of T))
            _added = added
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            MyBase.InsertItem(index, item)
            _added(item)
        End Sub
    End Class

    ''' <summary>Base of all ribbon parts: ID, Text, Enabled, ToolTip and images, shown on Ctl.</summary>
    Public MustInherit Class RibbonItem
        Inherits System.ComponentModel.Component

        Friend ReadOnly Ctl As Control
        Private _tips As ToolTip
        Private _tip As String = ""
        Private _small, _large As Image

        Protected Sub New(ByVal ctl As Control)
            Me.Ctl = ctl
        End Sub

        Public Property ID As String

        Public Overridable Property Text As String
            Get
                Return Ctl.Text
            End Get
            Set(ByVal value As String)
                Ctl.Text = value
                UpdateLook()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return Ctl.Enabled
            End Get
            Set(ByVal value As Boolean)
                Ctl.Enabled = value
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return _tip
            End Get
            Set(ByVal value As String)
                _tip = value
                If _tips Is Nothing Then _tips = New ToolTip()
                _tips.SetToolTip(Ctl, value)
            End Set
        End Property

        Public Property SmallImage As Image
            Get
                Return _small
            End Get
            Set(ByVal value As Image)
                _small = value
                UpdateLook()
            End Set
        End Property

        Public Property LargeImage As Image
            Get
                Return _large
            End Get
            Set(ByVal value As Image)
                _large = value
                UpdateLook()
            End Set
        End Property

        Protected Overridable Sub UpdateLook()
        End Sub
    End Class

    Public Class RibbonButton
        Inherits RibbonItem

        Private _relation As TextImageRelation = TextImageRelation.ImageBeforeText

        Public Event Click As EventHandler

        Public Sub New()
            MyBase.New(New Button With {.FlatStyle = FlatStyle.Flat, .Margin = New Padding(1), .MinimumSize = New Size(26, 26)})
            CType(Ctl, Button).FlatAppearance.BorderSize = 0
            AddHandler Ctl.Click, Sub(s, e) PerformClick()
        End Sub

        Public Property TextImageRelation As TextImageRelation
            Get
                Return _relation
            End Get
            Set(ByVal value As TextImageRelation)
                _relation = value
                UpdateLook()
            End Set
        End Property

        ''' <summary>Presses the button as a click on it does: raises Click when enabled.</summary>
        Public Sub PerformClick()
            If Enabled Then RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        ' A ribbon shows large images at 32 pixels (above the text) and small ones at 16 (beside it).
        Protected Overrides Sub UpdateLook()
            Dim b = CType(Ctl, Button)
            Dim big = _relation <> TextImageRelation.ImageBeforeText
            Dim img = If(big, If(LargeImage, SmallImage), If(SmallImage, LargeImage))
            Dim side = If(big, 32, 16)
            b.Image = If(img Is Nothing, Nothing, New Bitmap(img, side, side))
            Dim ts = If(b.Text = "", Size.Empty, TextRenderer.MeasureText(b.Text, b.Font))
            Dim im = If(b.Image Is Nothing, Size.Empty, b.Image.Size)
            Select Case _relation
                Case TextImageRelation.ImageAboveText
                    b.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
                    b.Size = New Size(Math.Max(ts.Width, im.Width) + 10, ts.Height + im.Height + 14)
                Case TextImageRelation.Overlay
                    b.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
                    b.Size = New Size(Math.Max(ts.Width, im.Width) + 10, Math.Max(ts.Height, im.Height) + 10)
                Case Else
                    b.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
                    b.Size = New Size(ts.Width + im.Width + 12, Math.Max(ts.Height, im.Height) + 10)
            End Select
        End Sub
    End Class

    Public Class RibbonToggleButton
        Inherits RibbonItem

        Public Sub New()
            ' The stub gives the toggle button no Pressed property and no events of its own;
            ' C1Ribbon's RibbonToggleButton exposes its state through Pressed.
            MyBase.New(New CheckBox With {.Appearance = Appearance.Button, .AutoSize = True})
        End Sub
    End Class

    Public Class RibbonToggleGroup
        Inherits RibbonMenu

        ''' <summary>
        ''' AllowAllButtonsUp is stored and ignored here, and the group only lays its items out in a
        ''' row as a menu does; C1Ribbon's toggle group keeps at most one of its buttons pressed.
        ''' </summary>
        Public Property AllowAllButtonsUp As Boolean = True
    End Class

    Public Class RibbonLabel
        Inherits RibbonItem

        Public Sub New()
            MyBase.New(New Label With {.AutoSize = True, .Margin = New Padding(3, 4, 3, 0)})
        End Sub
    End Class

    Public Class RibbonSeparator
        Inherits RibbonItem

        Public Sub New()
            MyBase.New(New Label With {.AutoSize = False, .Width = 2, .Height = 16, .BorderStyle = BorderStyle.Fixed3D})
        End Sub
    End Class

    Public Class RibbonMenu
        Inherits RibbonItem

        Public ReadOnly Property Items As RibbonCollection(Of RibbonItem)

        Public Sub New()
            MyBase.New(New FlowLayoutPanel With {.AutoSize = True})
            Items = New RibbonCollection(Of RibbonItem)(Sub(i) Ctl.Controls.Add(i.Ctl))
        End Sub
    End Class

    Public Class RibbonQat
        Inherits RibbonItem

        Public Sub New()
            ' An empty panel with no Items that nothing places on the ribbon, since QatHolder is
            ' only stored; C1Ribbon's quick access toolbar shows its own items near the form
            ' caption.
            MyBase.New(New Panel())
        End Sub
    End Class

    Public Class RibbonApplicationMenu
        Inherits RibbonItem

        Public Sub New()
            ' Likewise an empty panel that nothing shows, since ApplicationMenuHolder is only
            ' stored; C1Ribbon's application menu opens a drop-down of menu items from a button
            ' beside the tabs.
            MyBase.New(New Panel())
        End Sub
    End Class

    ' Holds its items in a row, as a menu does.
    Public Class RibbonConfigToolBar
        Inherits RibbonMenu
    End Class

    ''' <summary>A group: its items in a row, its caption below, and a launcher button when
    ''' DialogLauncherClick has a handler.</summary>
    Public Class RibbonGroup
        Inherits RibbonItem

        Private ReadOnly _row As New FlowLayoutPanel With {.AutoSize = True, .WrapContents = False, .MinimumSize = New Size(40, 86), .Margin = New Padding(0)}
        Private ReadOnly _caption As New Label With {.AutoSize = True, .ForeColor = Color.DimGray, .Margin = New Padding(3, 2, 3, 0)}
        Private ReadOnly _launcher As New Button With {.Text = "...", .Size = New Size(20, 16), .FlatStyle = FlatStyle.Flat, .Margin = New Padding(0), .Font = New Font(SystemFonts.DefaultFont.FontFamily, 6), .Visible = False}

        Public Event DialogLauncherClick As EventHandler

        Public ReadOnly Property Items As RibbonCollection(Of RibbonItem)

        Public Sub New()
            MyBase.New(New FlowLayoutPanel With {.FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoSize = True, .BorderStyle = BorderStyle.FixedSingle, .Margin = New Padding(2)})
            Dim foot As New FlowLayoutPanel With {.AutoSize = True, .WrapContents = False, .Margin = New Padding(0)}
            foot.Controls.Add(_caption)
            foot.Controls.Add(_launcher)
            Ctl.Controls.Add(_row)
            Ctl.Controls.Add(foot)
            Items = New RibbonCollection(Of RibbonItem)(AddressOf AddItem)
            AddHandler _launcher.Click, Sub(s, e) PerformDialogLauncherClick()
            AddHandler Ctl.HandleCreated, Sub(s, e) _launcher.Visible = DialogLauncherClickEvent IsNot Nothing
        End Sub

        Private Sub AddItem(ByVal item As RibbonItem)
            If TypeOf item Is RibbonSeparator Then item.Ctl.Height = 80
            _row.Controls.Add(item.Ctl)
        End Sub

        Public Overrides Property Text As String
            Get
                Return _caption.Text
            End Get
            Set(ByVal value As String)
                _caption.Text = value
            End Set
        End Property

        ''' <summary>Presses the group's launcher button: raises DialogLauncherClick.</summary>
        Public Sub PerformDialogLauncherClick()
            RaiseEvent DialogLauncherClick(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A tab: its header button (Ctl) in the ribbon's tab strip and its groups in Body.</summary>
    Public Class RibbonTab
        Inherits RibbonItem

        Friend Owner As C1Ribbon
        Friend ReadOnly Body As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .Visible = False}

        Public Event [Select] As EventHandler

        Public ReadOnly Property Groups As RibbonCollection(Of RibbonGroup)

        Public Sub New()
            MyBase.New(New Button With {.FlatStyle = FlatStyle.Flat, .AutoSize = True, .Margin = New Padding(2, 2, 0, 0)})
            CType(Ctl, Button).FlatAppearance.BorderSize = 0
            Groups = New RibbonCollection(Of RibbonGroup)(Sub(g) Body.Controls.Add(g.Ctl))
            AddHandler Ctl.Click, Sub(s, e) If Owner IsNot Nothing Then Owner.SelectedTab = Me
        End Sub

        Friend Sub RaiseSelect()
            RaiseEvent [Select](Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>The ribbon, docked at the top: a strip of tab headers over the selected tab's groups.
    ''' Clicking a header, or setting SelectedTab, selects that tab and raises its Select event. When
    ''' first shown with no tab selected, it selects the first tab.</summary>
    Public Class C1Ribbon
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly _strip As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 26, .WrapContents = False, .BackColor = Color.FromArgb(191, 208, 232)}
        Private ReadOnly _host As New Panel With {.Dock = DockStyle.Fill, .BackColor = Color.FromArgb(223, 232, 245)}
        Private _selected As RibbonTab

        Public ReadOnly Property Tabs As RibbonCollection(Of RibbonTab)
        Public Property ApplicationMenuHolder As RibbonApplicationMenu
        Public Property ConfigToolBarHolder As RibbonConfigToolBar
        Public Property QatHolder As RibbonQat

        Public Sub New()
            Dock = DockStyle.Top
            Height = 141
            Controls.Add(_host)
            Controls.Add(_strip)
            Tabs = New RibbonCollection(Of RibbonTab)(AddressOf AddTab)
        End Sub

        Private Sub AddTab(ByVal tab As RibbonTab)
            tab.Owner = Me
            _strip.Controls.Add(tab.Ctl)
            _host.Controls.Add(tab.Body)
        End Sub

        Public Property SelectedTab As RibbonTab
            Get
                Return _selected
            End Get
            Set(ByVal value As RibbonTab)
                If value Is _selected Then Return
                _selected = value
                For Each t In Tabs
                    t.Body.Visible = t Is value
                    t.Ctl.BackColor = If(t Is value, _host.BackColor, _strip.BackColor)
                Next
                If value IsNot Nothing Then value.RaiseSelect()
            End Set
        End Property

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            If _selected Is Nothing AndAlso Tabs.Count > 0 Then SelectedTab = Tabs(0)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>The ribbon status bar, docked at the bottom, showing its LeftPaneItems in a row.</summary>
    Public Class C1StatusBar
        Inherits FlowLayoutPanel
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property LeftPaneItems As RibbonCollection(Of RibbonItem)

        Public Sub New()
            Dock = DockStyle.Bottom
            Height = 22
            WrapContents = False
            BackColor = Color.FromArgb(191, 208, 232)
            LeftPaneItems = New RibbonCollection(Of RibbonItem)(AddressOf AddItem)
        End Sub

        Private Sub AddItem(ByVal item As RibbonItem)
            Controls.Add(item.Ctl)
            AddHandler item.Ctl.Click, Sub(s, e) OnClick(e)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
