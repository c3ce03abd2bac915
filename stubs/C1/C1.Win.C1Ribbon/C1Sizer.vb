' Stand-in for ComponentOne C1Sizer (C1.Win.C1Sizer): C1Sizer is a plain panel (its children lay
' out by their Dock/Location; GridDefinition is kept, not applied). C1SizerLight scales the
' undocked controls of a form set with SetAutoResize(form, True) in step with the form's size.

Namespace C1.Win.C1Sizer

    Public Enum AutoSizeEnum
        None
    End Enum

    Public Class C1Sizer
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize

        Public Shadows Property AutoSizeMode As AutoSizeEnum
        Public Property GridDefinition As String = ""

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class C1SizerLight
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly _forms As New List(Of Form)

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetAutoResize(ByVal form As Form, ByVal value As Boolean)
            If value Then _forms.Add(form) Else _forms.Remove(form)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        ' The form's designed layout is complete at EndInit: remember it, then scale it on resize.
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            For Each f In _forms
                Dim form = f
                Dim size0 = form.ClientSize
                Dim bounds0 As New Dictionary(Of Control, Rectangle)
                For Each c As Control In form.Controls
                    If c.Dock = DockStyle.None Then bounds0(c) = c.Bounds
                Next
                AddHandler form.Resize,
                    Sub(s, e)
                        If size0.Width = 0 OrElse size0.Height = 0 OrElse form.ClientSize.Width = 0 Then Return
                        Dim fx = form.ClientSize.Width / size0.Width, fy = form.ClientSize.Height / size0.Height
                        For Each kv In bounds0
                            kv.Key.SetBounds(CInt(kv.Value.X * fx), CInt(kv.Value.Y * fy), CInt(kv.Value.Width * fx), CInt(kv.Value.Height * fy))
                        Next
                    End Sub
            Next
        End Sub
    End Class

End Namespace
