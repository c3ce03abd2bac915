''' <summary>
''' Finger Scanner configuration window: the reader's log and its last image,
''' copied from the main form's LogList and PictureBox1 while the window is open.
''' </summary>
Public Class MainForm

    ' The main form's image last copied, so that each image is copied once.
    Private shownImage As Image

    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RefreshFromMain()
        RefreshTimer.Start()
    End Sub

    Private Sub RefreshTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshTimer.Tick
        RefreshFromMain()
    End Sub

    Private Sub RefreshFromMain()
        Dim source As ListBox = FrmMain.LogList
        If LogList.Items.Count <> source.Items.Count Then
            LogList.Items.Clear()
            For Each item As Object In source.Items
                LogList.Items.Add(item)
            Next
            LogList.SelectedIndex = LogList.Items.Count - 1
        End If
        ' The main form disposes its image when it shows the next one, so a copy is shown here.
        Dim img As Image = FrmMain.PictureBox1.Image
        If img IsNot shownImage Then
            If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
            PictureBox1.Image = If(img Is Nothing, Nothing, New Bitmap(img))
            shownImage = img
        End If
    End Sub

End Class
