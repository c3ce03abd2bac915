' Wires a ribbon group's dialog launcher click to a handler that takes no action.
Partial Class FrmMain
    Inherits C1.Win.C1Ribbon.C1RibbonForm

    Private Sub RibbonGroup41_DialogLauncherClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonGroup41.DialogLauncherClick

    End Sub

End Class
