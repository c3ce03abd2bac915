' Part of the ribbon-based main form, holding click handlers for two ribbon groups' dialog
' launchers and one ribbon button.
Partial Class FrmMain
    Inherits C1.Win.C1Ribbon.C1RibbonForm

    ''' <summary>
    ''' The Handles clause binds this to the group's launcher click.
    ''' </summary>
    Private Sub RibbonGroup111_DialogLauncherClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonGroup111.DialogLauncherClick

    End Sub
    Private Sub RibbonButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub RibbonGroup5_DialogLauncherClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonGroup5.DialogLauncherClick

    End Sub
End Class
