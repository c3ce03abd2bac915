''' <summary>Job 10: fingerprints read from the sensor (its folder FingerSensor), enrolled, identified and verified.</summary>
<Collection("UI")>
Public Class FingerprintTests
    ' Puts a finger on the sensor: rings drawn from the seed (one seed, one finger; seed 0, a
    ' blank image), moved by shift pixels; waits until the program has handled the finger being lifted.
    Private Sub PlaceFinger(ByVal frm As FrmMain, ByVal seed As Integer, Optional ByVal shift As Integer = 0)
        ' A fixed seed draws the same 40 rings on every call, so seed 1 twice is the same finger.
        ' Shift moves every ring by the same pixels in x and y, and seed 0 runs the loop 1 To 0,
        ' leaving a blank white image.
        Dim rnd As New Random(seed)
        Using bmp As New Bitmap(200, 240), g = Graphics.FromImage(bmp), pen As New Pen(Color.Black, 4)
            g.Clear(Color.White)
            For i = 1 To If(seed = 0, 0, 40)
                g.DrawEllipse(pen, rnd.Next(-50, 200) + shift, rnd.Next(-50, 240) + shift, rnd.Next(20, 120), rnd.Next(20, 120))
            Next
            ' Ticks in the name make every placement a new file in FingerSensor.
            bmp.Save(Path.Combine(Application.StartupPath, "FingerSensor", "finger" & Now.Ticks & ".png"), Imaging.ImageFormat.Png)
        End Using
        ' The log count is taken first so that only a new "Finger removed." line ends the wait.
        Dim count = frm.LogList.Items.Count
        Dim limit = Now.AddSeconds(10)
        ' Running on the UI thread, DoEvents lets the form's handlers run every 50 ms. After 10
        ' seconds the wait gives up silently and the following assertions decide.
        While Now < limit AndAlso Not (frm.LogList.Items.Count > count AndAlso CStr(frm.LogList.Items(frm.LogList.Items.Count - 1)).EndsWith("Finger removed."))
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        End While
    End Sub

    ' The Enroll button shows while the customer is edited.
    Private Sub Enroll(ByVal frm As FrmMain)
        ' Cancel after Enroll only ends the edit; the stored template stays, as Enrolled shows.
        frm.cmdmainedit.PerformClick()
        frm.EnrollButton.PerformClick()
        frm.cmdcancel.PerformClick()
    End Sub

    Private Function Enrolled(ByVal id As Integer) As Integer
        ' Counts the templates stored for one customer ID.
        Return CInt(Sql("SELECT COUNT(*) FROM [dbo].[Enroll] WHERE IDCust = @p0", id))
    End Function

    <Fact>
    Public Sub EnrollsIdentifiesAndVerifies()
        Dim ids = FreshCustomers("Adams", "Baker")
        OnUI(Sub()
                 Dim frm = OpenMain()
                 Assert.Equal("Obvivik Initialized", frm.Initialize.Text)
                 PlaceFinger(frm, 1)
                 ' Before any enrollment, the first finger is not identified.
                 Assert.Equal("Not identified", frm.FingerStatus.Text)
                 Enroll(frm)
                 Assert.Equal(1, Enrolled(ids(0)))
                 Assert.True(File.Exists(Path.Combine(Application.StartupPath, "FingerScan", ids(0) & ".jpg")))
                 ' The same finger again, placed a little apart, on the other customer's page.
                 frm.cmdmainforward.PerformClick()
                 ' The same seed moved 5 pixels is identified as Adams, and the page jumps from
                 ' Baker back to record 1.
                 PlaceFinger(frm, 1, 5)
                 Assert.Equal("Adams", frm.txtLastName.Text)
                 Assert.Equal("Record : 1 / 2", frm.recordLabel.Text)
                 ' The status reads "ID: <id>  Score: <n>", with two spaces before Score.
                 Assert.StartsWith("ID: " & ids(0) & "  Score: ", frm.FingerStatus.Text)
                 frm.VerifyButton.PerformClick()
                 frm.cmdmainforward.PerformClick()
                 frm.VerifyButton.PerformClick()
                 ' The messages are, in order: the enrollment, Adams's match with the score taken
                 ' as the last word of the status, and Baker's non-match with score 0.
                 Assert.Equal({"Fingerprint enrolled for customer " & ids(0) & ".", "Fingerprint matches customer " & ids(0) & ". Score: " & frm.FingerStatus.Text.Split(" "c).Last, "Fingerprint does not match customer " & ids(1) & ". Score: 0"}, Messages)
                 ' Another finger is nobody's.
                 PlaceFinger(frm, 2)
                 Assert.Equal("Not identified", frm.FingerStatus.Text)
                 Assert.Equal("Baker", frm.txtLastName.Text)
                 frm.cmdconfigurationfingerscanner.PerformClick()
                 Assert.True(Global.ObviVik.My.MyProject.Forms.MainForm.Visible)
                 ' The finger scanner page must show the same number of log lines as the main
                 ' page.
                 Assert.Equal(frm.LogList.Items.Count, Global.ObviVik.My.MyProject.Forms.MainForm.LogList.Items.Count)
                 Global.ObviVik.My.MyProject.Forms.MainForm.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub AnImageWithoutAFingerprintIsNotEnrolled()
        Dim ids = FreshCustomers("Adams")
        OnUI(Sub()
                 Dim frm = OpenMain()
                 PlaceFinger(frm, 1)
                 ' The blank image comes last, so Enroll gets no fingerprint. Nothing is stored,
                 ' no message box is shown, and the only trace is a log line.
                 PlaceFinger(frm, 0)
                 Enroll(frm)
                 frm.VerifyButton.PerformClick()
                 Assert.Equal(0, Enrolled(ids(0)))
                 Assert.Empty(Messages)
                 Assert.Contains("No fingerprint found in the image.", frm.LogList.Items.Cast(Of String))
             End Sub)
    End Sub

    <Fact>
    Public Sub IdentifyWhileEditingStaysOnTheRecord()
        Dim ids = FreshCustomers("Adams", "Baker")
        OnUI(Sub()
                 Dim frm = OpenMain()
                 PlaceFinger(frm, 1)
                 Enroll(frm)
                 frm.cmdmainforward.PerformClick()
                 frm.cmdmainedit.PerformClick()
                 ' Identifying while Baker is being edited must report Adams's ID but stay on
                 ' Baker in edit mode, with the thumbs-up shown.
                 PlaceFinger(frm, 1, 3)
                 Assert.StartsWith("ID: " & ids(0) & "  Score: ", frm.FingerStatus.Text)
                 Assert.Equal("Baker", frm.txtLastName.Text)
                 Assert.True(frm.txtLastName.Enabled)
                 Assert.True(frm.Picthumbsup.Visible)
             End Sub)
    End Sub
End Class
