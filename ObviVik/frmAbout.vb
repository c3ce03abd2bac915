''' <summary>
''' Help > About: the program's title, version, copyright and description from the assembly.
''' </summary>
Public Class frmAbout

    Private Sub frmAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        With My.Application.Info
            Me.Text = "About " & .Title
            lblTitle.Text = .Title
            lblVersion.Text = "Version " & .Version.ToString
            lblCopyright.Text = .Copyright
            lblDescription.Text = .Description
        End With
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub
End Class
