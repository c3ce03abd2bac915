' Stand-in for ComponentOne C1Input (C1.Win.C1Input): C1PictureBox is a PictureBox, C1Button a
' Button; the visual style is kept and ignored.

Namespace C1.Win.C1Input

    Public Enum VisualStyle
        Office2007Blue
        Office2007Silver
    End Enum

    Public Class C1PictureBox
        Inherits PictureBox
    End Class

    Public Class C1Button
        Inherits Button

        Public Property VisualStyleBaseStyle As VisualStyle
    End Class

End Namespace
