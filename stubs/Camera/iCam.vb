' Stand-in for the webcam class iCam (a capture device drawing into a window). The camera's
' "lens" is the folder Camera beside the exe: its newest image file is the current frame. While
' running, the frame is shown in the picture box whose handle initCam was given. No file, no frame.

Public Class iCam

    Private WithEvents previewTimer As New System.Windows.Forms.Timer
    Private target As System.Windows.Forms.PictureBox
    Private shownFile As String
    Private shownImage As Image
    Private lastHandle As Integer

    Public ReadOnly Property iRunning As Boolean
        Get
            Return previewTimer.Enabled
        End Get
    End Property

    Public ReadOnly Property CameraFolder As String
        Get
            Return System.IO.Path.Combine(Application.StartupPath, "Camera")
        End Get
    End Property

    Public Sub initCam(ByVal handle As Integer)
        lastHandle = handle
        System.IO.Directory.CreateDirectory(CameraFolder)
        target = TryCast(Control.FromHandle(New IntPtr(handle)), System.Windows.Forms.PictureBox)
        shownFile = Nothing
        previewTimer.Interval = 300
        previewTimer.Start()
        ShowPreview()
    End Sub

    Public Sub closeCam()
        previewTimer.Stop()
        target = Nothing
    End Sub

    Public Sub resetCam()
        closeCam()
        initCam(lastHandle)
    End Sub

    ' The current frame scaled to the rectangle's size, or Nothing when there is none.
    Public Function copyFrame(ByVal box As System.Windows.Forms.PictureBox, ByVal rect As RectangleF) As Image
        If Not iRunning Then Return Nothing
        Dim file As String = NewestFile()
        If file Is Nothing Then Return Nothing
        Using img As Image = LoadImage(file)
            If img Is Nothing Then Return Nothing
            Dim w As Integer = Math.Max(1, CInt(rect.Width)), h As Integer = Math.Max(1, CInt(rect.Height))
            Dim frame As New Bitmap(w, h)
            Using g As Graphics = Graphics.FromImage(frame)
                g.DrawImage(img, 0, 0, w, h)
            End Using
            Return frame
        End Using
    End Function

    Private Sub previewTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles previewTimer.Tick
        ShowPreview()
    End Sub

    ' Shows the newest frame in the target box when it changed; only frames this camera put
    ' there are disposed.
    Private Sub ShowPreview()
        If target Is Nothing OrElse target.IsDisposed Then Exit Sub
        Dim file As String = NewestFile()
        Dim key As String = Nothing
        If file IsNot Nothing Then key = file & System.IO.File.GetLastWriteTime(file).Ticks
        If key = shownFile AndAlso target.Image Is shownImage Then Exit Sub
        Dim img As Image = Nothing
        If file IsNot Nothing Then img = LoadImage(file)
        If img Is Nothing Then Exit Sub
        Dim old As Image = shownImage
        target.Image = img
        If old IsNot Nothing AndAlso old IsNot img Then old.Dispose()
        shownImage = img
        shownFile = key
    End Sub

    Private Function NewestFile() As String
        If Not System.IO.Directory.Exists(CameraFolder) Then Return Nothing
        Dim best As String = Nothing
        Dim bestTime As Date
        For Each f As String In System.IO.Directory.GetFiles(CameraFolder)
            Dim t As Date = System.IO.File.GetLastWriteTime(f)
            If best Is Nothing OrElse t > bestTime Then
                best = f
                bestTime = t
            End If
        Next
        Return best
    End Function

    ' Loads through a memory copy so the file is not kept locked; Nothing if it is not an image.
    Private Shared Function LoadImage(ByVal file As String) As Image
        Try
            Dim bytes As Byte() = System.IO.File.ReadAllBytes(file)
            Using ms As New System.IO.MemoryStream(bytes)
                Using img As Image = Image.FromStream(ms)
                    Return New Bitmap(img)
                End Using
            End Using
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

End Class
