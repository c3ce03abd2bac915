Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' Holds startup for five seconds so the splash screen stays visible.
            System.Threading.Thread.Sleep(5000)
            'On Error Resume Next
            If GetSetting("CASHDATA", "DATESTARTED", "Date", "") = "" Then SaveSetting("CASHDATA", "DATESTARTED", "Date", System.DateTime.Today)
            ' No stored key opens the registration form instead of the main form.
            If GetSetting("CASHDATA", "KEY", "KEYGEN", "") = "" Then
                Dim frm = New ObviVik.frmKeyRegister
                frm.Show()
                ' Keeps it over the main form where no window manager honours TopMost (Xvfb).
                AddHandler FrmMain.Shown, Sub() frm.BringToFront()
            Else
                Dim frm = FrmMain
                frm.Show()
            End If
        End Sub
    End Class
End Namespace
