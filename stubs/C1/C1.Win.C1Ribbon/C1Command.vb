' Stand-in for ComponentOne C1Command docking tabs (C1.Win.C1Command): C1DockingTab shows one of its
' C1DockingTabPage pages at a time, filling the tab. Tab headers are not drawn (ObviVik hides them
' all with TabVisible = False); the style settings are kept and ignored.

Namespace C1.Win.C1Command

    Public Enum VisualStyle
        Office2003
    End Enum

    Public Enum TabStyleEnum
        ListView
    End Enum

    Public Enum ButtonLookFlags
        Text
    End Enum

    Public Class C1DockingTab
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private _selected As C1DockingTabPage

        Public Property Alignment As TabAlignment
        Public Property AutoHiding As Boolean
        Public Property Indent As Integer
        Public Property KeepClosedPages As Boolean
        Public Shadows Property Padding As Point
        Public Property TabAreaSpacing As Integer
        Public Property TabLook As ButtonLookFlags
        Public Property TabsCanFocus As Boolean
        Public Property TabsSpacing As Integer
        Public Property TabStyle As TabStyleEnum
        Public Property VisualStyleBase As VisualStyle

        ''' <summary>Index of the shown page among the pages added; out-of-range values are ignored.</summary>
        Public Property SelectedIndex As Integer
            Get
                Return Controls.IndexOf(_selected)
            End Get
            Set(ByVal value As Integer)
                If value >= 0 AndAlso value < Controls.Count Then ShowPage(TryCast(Controls(value), C1DockingTabPage))
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim page = TryCast(e.Control, C1DockingTabPage)
            If page Is Nothing Then Return
            page.Dock = DockStyle.Fill
            If _selected Is Nothing Then ShowPage(page) Else page.Hide()
        End Sub

        Friend Sub ShowPage(ByVal page As C1DockingTabPage)
            If page Is Nothing Then Return
            _selected = page
            For Each c As Control In Controls
                If c IsNot page Then c.Hide()
            Next
            page.Show()
            page.BringToFront()
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A page of a C1DockingTab. Setting Visible = True selects the page and shows its docking
    ''' tab; setting it False hides the page.</summary>
    Public Class C1DockingTabPage
        Inherits Panel

        Public Property CaptionText As String
        Public Property TabVisible As Boolean = True

        Public Shadows Property Visible As Boolean
            Get
                Return MyBase.Visible
            End Get
            Set(ByVal value As Boolean)
                Dim owner = TryCast(Parent, C1DockingTab)
                If value AndAlso owner IsNot Nothing Then
                    owner.ShowPage(Me)
                    owner.Visible = True
                Else
                    MyBase.Visible = value
                End If
            End Set
        End Property
    End Class

End Namespace
