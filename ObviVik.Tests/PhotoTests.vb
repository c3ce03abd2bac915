''' <summary>Job 9: the customer photo taken with the camera (its lens is the Camera folder).</summary>
<Collection("UI")>
Public Class PhotoTests
    ' Empties the camera's lens; a colour puts that frame in it.
    Private Sub Lens(ByVal frame As Color)
        ' The Camera folder is deleted whole; Color.Empty leaves it absent, so the camera has no
        ' frame.
        If Directory.Exists(Path.Combine(Application.StartupPath, "Camera")) Then Directory.Delete(Path.Combine(Application.StartupPath, "Camera"), True)
        If frame.IsEmpty Then Exit Sub
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "Camera"))
        ' Any other colour writes one 80 by 60 frame.png filled with it.
        Using bmp As New Bitmap(80, 60), g = Graphics.FromImage(bmp)
            g.Clear(frame)
            bmp.Save(Path.Combine(Application.StartupPath, "Camera", "frame.png"), Imaging.ImageFormat.Png)
        End Using
    End Sub

    Private Function PhotoFile(ByVal id As Object) As String
        ' id is an Object so both Integer IDs and txtIDCust text work, and & turns either into the
        ' file name.
        Return Path.Combine(Application.StartupPath, "Pictures", id & ".jpg")
    End Function

    <Fact>
    Public Sub SavesTheFrameAsTheCustomersPhoto()
        Dim ids = FreshCustomers("Adams", "Baker")
        ' A photo left by an earlier run is removed, so the existence checks mean something.
        File.Delete(PhotoFile(ids(0)))
        Lens(Color.Red)
        OnUI(Sub()
                 Dim frm = OpenMain()
                 frm.cmdmainstart.PerformClick()
                 ' Start shows the red frame: full red at pixel (10, 10).
                 Assert.Equal(255, CType(frm.picOutput1.Image, Bitmap).GetPixel(10, 10).R)
                 frm.cmdmainsave.PerformClick()
                 Assert.True(File.Exists(PhotoFile(ids(0))))
                 ' The save stopped the camera.
                 frm.cmdmainsave.PerformClick()
                 Assert.Equal({"Camera Is Not Running"}, Messages)
                 ' Baker has no photo, so no image shows; going back loads Adams's saved JPEG.
                 ' Because JPEG is lossy, red is checked as above 200, not 255.
                 frm.cmdmainforward.PerformClick()
                 Assert.Null(frm.picOutput1.Image)
                 frm.cmdmainback.PerformClick()
                 Assert.True(CType(frm.picOutput1.Image, Bitmap).GetPixel(10, 10).R > 200)
             End Sub)
        Using img = Image.FromFile(PhotoFile(ids(0)))
            Assert.Equal(Imaging.ImageFormat.Jpeg, img.RawFormat)
        End Using
    End Sub

    <Fact>
    Public Sub SaveNeedsARunningCameraWithAFrame()
        Dim ids = FreshCustomers("Adams")
        File.Delete(PhotoFile(ids(0)))
        Lens(Color.Empty)
        OnUI(Sub()
                 Dim frm = OpenMain()
                 frm.cmdmainstart.PerformClick()
                 ' With no frame, Save writes nothing and shows no message.
                 frm.cmdmainsave.PerformClick()
                 Assert.False(File.Exists(PhotoFile(ids(0))))
                 Assert.Empty(Messages)
                 frm.cmdmainstop.PerformClick()
                 Lens(Color.Blue)
                 ' With the camera stopped, Save shows "Camera Is Not Running" even though a blue
                 ' frame is now there.
                 frm.cmdmainsave.PerformClick()
                 Assert.Equal({"Camera Is Not Running"}, Messages)
                 ' After Reset, Save writes the photo.
                 frm.cmdmainreset.PerformClick()
                 frm.cmdmainsave.PerformClick()
                 Assert.True(File.Exists(PhotoFile(ids(0))))
             End Sub)
    End Sub

    <Fact>
    Public Sub NewCustomerKeepsThePhotoTakenWhileAdding()
        FreshCustomers("Adams")
        Lens(Color.Green)
        OnUI(Sub()
                 Dim frm = OpenMain()
                 frm.cmdmainadd.PerformClick()
                 ' A photo left for the proposed ID is removed first.
                 File.Delete(PhotoFile(frm.txtIDCust.Text))
                 frm.txtLastName.Text = "Young"
                 frm.cmdmainstart.PerformClick()
                 frm.cmdmainsave.PerformClick()
                 ' The photo taken during Add must survive the Update under the new ID. It is
                 ' green, so G is above 100 after JPEG.
                 frm.cmdmainupdate.PerformClick()
                 Assert.Equal("Young", frm.txtLastName.Text)
                 Assert.True(File.Exists(PhotoFile(frm.txtIDCust.Text)))
                 Assert.True(CType(frm.picOutput1.Image, Bitmap).GetPixel(10, 10).G > 100)
             End Sub)
    End Sub
End Class
