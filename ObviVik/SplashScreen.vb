''' <summary>
''' Shown by the application framework while the program starts: its name and version.
''' </summary>
Public NotInheritable Class SplashScreen

    Private Sub SplashScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        lblTitle.Text = My.Application.Info.Title
        With My.Application.Info.Version
            lblVersion.Text = "Version " & .Major & "." & .Minor & "." & .Build
        End With
    End Sub
End Class
