' Stand-in for ComponentOne C1InputPanel (C1.Win.C1InputPanel): a panel that lays out its
' items (labels, text and numeric boxes, buttons, separators, group headers, data navigator)
' row by row. The items are real WinForms controls; text and numeric boxes bind through BoundValue.

Namespace C1.Win.C1InputPanel

    Public Enum BreakType
        None
        Row
    End Enum

    Public Class C1InputPanel
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly _items As InputComponentCollection
        Private _dataSource As Object

        Public Sub New()
            _items = New InputComponentCollection(Me)
            AutoScroll = True
            BackColor = Color.White
        End Sub

        Public ReadOnly Property Items As InputComponentCollection
            Get
                Return _items
            End Get
        End Property

        ''' <summary>
        ''' Setting DataSource here only stores it: nothing in this stub binds the items to it, and
        ''' values move only through DataBindings on BoundValue, whereas ComponentOne's panel binds
        ''' each component to the field named by its DataField in this source.
        ''' </summary>
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            PerformLayout()
        End Sub

        ' Items flow left to right; an item that breaks ends the row (labels and a navigator
        ' with Break = None stay beside what follows them).
        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            If _items Is Nothing Then Return
            Dim left As Integer = 8 + AutoScrollPosition.X
            Dim x As Integer = left, y As Integer = 8 + AutoScrollPosition.Y, rowH As Integer = 0
            For Each c As Control In _items
                If TypeOf c Is InputGroupHeader Then c.Width = Math.Max(ClientSize.Width - 16 - c.Margin.Horizontal, 300)
                If TypeOf c Is InputLabel OrElse TypeOf c Is InputTextBox OrElse TypeOf c Is InputNumericBox Then
                    c.Height = BoxHeight()
                End If
                c.Location = New Point(x + c.Margin.Left, y + c.Margin.Top)
                x += c.Margin.Horizontal + c.Width
                rowH = Math.Max(rowH, c.Margin.Vertical + c.Height)
                ' Only the navigator's Break is read here: a label never ends its row and every
                ' other item always does, while ComponentOne's panel takes the Break setting of
                ' each component, so a row there can hold several boxes.
                Dim breaks As Boolean = True
                If TypeOf c Is InputLabel Then breaks = False
                If TypeOf c Is InputDataNavigator AndAlso CType(c, InputDataNavigator).Break = BreakType.None Then breaks = False
                If breaks Then
                    x = left
                    y += rowH
                    rowH = 0
                End If
            Next
        End Sub

        Private Function BoxHeight() As Integer
            Return Font.Height + 7
        End Function
    End Class

    Public Class InputComponentCollection
        Inherits System.Collections.ObjectModel.Collection(Of Control)

        Private ReadOnly _owner As C1InputPanel

        Friend Sub New(owner As C1InputPanel)
            _owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Control)
            MyBase.InsertItem(index, item)
            _owner.Controls.Add(item)
            _owner.Controls.SetChildIndex(item, index)
            _owner.PerformLayout()
        End Sub
    End Class

    Public Class InputLabel
        Inherits Label

        Public Sub New()
            AutoSize = False
            TextAlign = ContentAlignment.MiddleLeft
        End Sub
    End Class

    Public Class InputGroupHeader
        Inherits Label

        Public Sub New()
            AutoSize = False
            Height = 24
            TextAlign = ContentAlignment.MiddleLeft
            ForeColor = Color.Navy
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            If Not Font.Bold Then Font = New Font(Font, FontStyle.Bold)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawLine(Pens.SteelBlue, 0, Height - 1, Width, Height - 1)
        End Sub
    End Class

    Public Class InputSeparator
        Inherits Control

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawLine(Pens.Gray, 0, Height \ 2, Width, Height \ 2)
        End Sub
    End Class

    ' A text box whose value is bound as BoundValue (the text; DBNull shows as empty).
    Public Class InputTextBox
        Inherits TextBox

        Public Event BoundValueChanged As EventHandler
        Private _pushing As Boolean

        Public Sub New()
            InputBinding.Attach(Me)
        End Sub

        Public Overridable Property BoundValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                ShowValue(If(value Is Nothing OrElse Convert.IsDBNull(value), "", value.ToString()))
            End Set
        End Property

        ' Shows a value from the data source without writing it back.
        Protected Sub ShowValue(s As String)
            _pushing = True
            If s <> Text Then Text = s
            _pushing = False
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent BoundValueChanged(Me, EventArgs.Empty)
            If Not _pushing Then InputBinding.WriteBack(Me)
        End Sub
    End Class

    ' A numeric box: a text box holding a number in the range Minimum..Maximum, shown with Format.
    Public Class InputNumericBox
        Inherits InputTextBox

        Public Property Format As String = ""
        Public Property Minimum As Decimal = 0D
        Public Property Maximum As Decimal = 100D

        Public Sub New()
            TextAlign = HorizontalAlignment.Right
        End Sub

        Public Overrides Property BoundValue As Object
            Get
                Dim d As Decimal
                If Decimal.TryParse(Text, d) Then Return Math.Min(Math.Max(d, Minimum), Maximum)
                Return DBNull.Value
            End Get
            Set(value As Object)
                ShowValue(If(value Is Nothing OrElse Convert.IsDBNull(value), "", CDec(value).ToString(Format)))
            End Set
        End Property
    End Class

    Friend Module InputBinding
        ' The boxes write their bound value themselves (below), only when the user edits it, so
        ' that leaving a box does not rewrite an unchanged row.
        Friend Sub Attach(box As Control)
            AddHandler box.DataBindings.CollectionChanged,
                Sub(sender As Object, e As System.ComponentModel.CollectionChangeEventArgs)
                    Dim b As Binding = TryCast(e.Element, Binding)
                    If b IsNot Nothing Then b.DataSourceUpdateMode = DataSourceUpdateMode.Never
                End Sub
        End Sub

        ' An edit typed into a bound box goes straight into the current row, inside an edit
        ' (BeginEdit) that the navigator's Apply ends and Cancel undoes.
        Friend Sub WriteBack(box As Control)
            For Each b As Binding In box.DataBindings
                If b.PropertyName <> "BoundValue" OrElse b.BindingManagerBase Is Nothing Then Continue For
                If b.BindingManagerBase.Count = 0 Then Continue For
                Dim row As System.ComponentModel.IEditableObject = TryCast(b.BindingManagerBase.Current, System.ComponentModel.IEditableObject)
                If row IsNot Nothing Then row.BeginEdit()
                b.WriteValue()
            Next
        End Sub
    End Module

    Public Class InputButton
        Inherits Button

        Public Sub New()
            AutoSize = True
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub

        ' The item's Padding is its spacing in the panel.
        Public Shadows Property Padding As Padding
            Get
                Return Margin
            End Get
            Set(value As Padding)
                Margin = value
            End Set
        End Property
    End Class

    ' Record navigator on a BindingSource: first, previous, position, next, last, add new,
    ' delete, apply (EndEdit), cancel (CancelEdit).
    Public Class InputDataNavigator
        Inherits ToolStrip

        Private WithEvents _source As BindingSource
        ''' <summary>
        ''' The navigator buttons show text captions such as "|&lt;" until an image is given through
        ''' the image properties, whereas ComponentOne's navigator shows its own icons without any
        ''' being set.
        ''' </summary>
        Private ReadOnly _first As ToolStripButton = MakeButton("|<", AddressOf DoFirst)
        Private ReadOnly _prev As ToolStripButton = MakeButton("<", AddressOf DoPrevious)
        Private ReadOnly _position As New ToolStripLabel("0 / 0")
        Private ReadOnly _next As ToolStripButton = MakeButton(">", AddressOf DoNext)
        Private ReadOnly _last As ToolStripButton = MakeButton(">|", AddressOf DoLast)
        Private ReadOnly _add As ToolStripButton = MakeButton("+", AddressOf DoAddNew)
        Private ReadOnly _delete As ToolStripButton = MakeButton("X", AddressOf DoDelete)
        Private ReadOnly _apply As ToolStripButton = MakeButton("Apply", AddressOf DoApply)
        Private ReadOnly _cancel As ToolStripButton = MakeButton("Cancel", AddressOf DoCancel)

        Public Property Break As BreakType = BreakType.Row

        Public Sub New()
            MyBase.New(New ToolStripItem() {})
            Dock = DockStyle.None
            GripStyle = ToolStripGripStyle.Hidden
            RenderMode = ToolStripRenderMode.System
            Items.AddRange(New ToolStripItem() {_first, _prev, _position, _next, _last, New ToolStripSeparator(), _add, _delete, _apply, _cancel})
        End Sub

        Private Shared Function MakeButton(text As String, handler As EventHandler) As ToolStripButton
            Dim b As New ToolStripButton(text)
            b.DisplayStyle = ToolStripItemDisplayStyle.Text
            AddHandler b.Click, handler
            Return b
        End Function

        Private Shared Sub SetImage(b As ToolStripButton, value As Image)
            b.Image = value
            b.DisplayStyle = If(value Is Nothing, ToolStripItemDisplayStyle.Text, ToolStripItemDisplayStyle.Image)
        End Sub

        Public Property DataSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                _source = TryCast(value, BindingSource)
                ShowPosition()
            End Set
        End Property

        Public Shadows Property Padding As Padding
            Get
                Return Margin
            End Get
            Set(value As Padding)
                Margin = value
            End Set
        End Property

        Private Sub DoFirst(sender As Object, e As EventArgs)
            If _source IsNot Nothing Then _source.MoveFirst()
        End Sub

        Private Sub DoPrevious(sender As Object, e As EventArgs)
            If _source IsNot Nothing Then _source.MovePrevious()
        End Sub

        Private Sub DoNext(sender As Object, e As EventArgs)
            If _source IsNot Nothing Then _source.MoveNext()
        End Sub

        Private Sub DoLast(sender As Object, e As EventArgs)
            If _source IsNot Nothing Then _source.MoveLast()
        End Sub

        Private Sub DoAddNew(sender As Object, e As EventArgs)
            If _source Is Nothing Then Return
            Dim item As Object = _source.AddNew()
            _source.Position = _source.IndexOf(item)
        End Sub

        Private Sub DoDelete(sender As Object, e As EventArgs)
            If _source IsNot Nothing AndAlso _source.Count > 0 Then _source.RemoveCurrent()
        End Sub

        Private Sub DoApply(sender As Object, e As EventArgs)
            If _source IsNot Nothing Then _source.EndEdit()
        End Sub

        Private Sub DoCancel(sender As Object, e As EventArgs)
            If _source IsNot Nothing Then _source.CancelEdit()
        End Sub

        Private Sub ShowPosition() Handles _source.PositionChanged, _source.ListChanged
            If _source Is Nothing Then Return
            _position.Text = (_source.Position + 1).ToString() & " / " & _source.Count.ToString()
        End Sub

        Public Property MoveFirstImage As Image
            Get
                Return _first.Image
            End Get
            Set(value As Image)
                SetImage(_first, value)
            End Set
        End Property

        Public Property MovePreviousImage As Image
            Get
                Return _prev.Image
            End Get
            Set(value As Image)
                SetImage(_prev, value)
            End Set
        End Property

        Public Property MoveNextImage As Image
            Get
                Return _next.Image
            End Get
            Set(value As Image)
                SetImage(_next, value)
            End Set
        End Property

        Public Property MoveLastImage As Image
            Get
                Return _last.Image
            End Get
            Set(value As Image)
                SetImage(_last, value)
            End Set
        End Property

        Public Property AddNewImage As Image
            Get
                Return _add.Image
            End Get
            Set(value As Image)
                SetImage(_add, value)
            End Set
        End Property

        Public Property DeleteImage As Image
            Get
                Return _delete.Image
            End Get
            Set(value As Image)
                SetImage(_delete, value)
            End Set
        End Property

        Public Property ApplyImage As Image
            Get
                Return _apply.Image
            End Get
            Set(value As Image)
                SetImage(_apply, value)
            End Set
        End Property

        Public Property CancelImage As Image
            Get
                Return _cancel.Image
            End Get
            Set(value As Image)
                SetImage(_cancel, value)
            End Set
        End Property

        Public Property MoveFirstToolTip As String
            Get
                Return _first.ToolTipText
            End Get
            Set(value As String)
                _first.ToolTipText = value
            End Set
        End Property

        Public Property MovePreviousToolTip As String
            Get
                Return _prev.ToolTipText
            End Get
            Set(value As String)
                _prev.ToolTipText = value
            End Set
        End Property

        Public Property MoveNextToolTip As String
            Get
                Return _next.ToolTipText
            End Get
            Set(value As String)
                _next.ToolTipText = value
            End Set
        End Property

        Public Property MoveLastToolTip As String
            Get
                Return _last.ToolTipText
            End Get
            Set(value As String)
                _last.ToolTipText = value
            End Set
        End Property

        Public Property AddNewToolTip As String
            Get
                Return _add.ToolTipText
            End Get
            Set(value As String)
                _add.ToolTipText = value
            End Set
        End Property

        Public Property DeleteToolTip As String
            Get
                Return _delete.ToolTipText
            End Get
            Set(value As String)
                _delete.ToolTipText = value
            End Set
        End Property

        Public Property ApplyToolTip As String
            Get
                Return _apply.ToolTipText
            End Get
            Set(value As String)
                _apply.ToolTipText = value
            End Set
        End Property

        Public Property CancelToolTip As String
            Get
                Return _cancel.ToolTipText
            End Get
            Set(value As String)
                _cancel.ToolTipText = value
            End Set
        End Property
    End Class

End Namespace
