' Stand-in for the Griaule GrFingerX fingerprint SDK (ActiveX AxGrFingerXCtrl and GrFingerXLib
' constants) and its fingerprint reader. The "reader" is the folder FingerSensor beside the exe:
' each new image file dropped there is a finger placed on the sensor. Templates and match scores
' are computed from the image itself: the grey image is reduced to a small grid of normalized
' cells (the template), and two templates are compared by correlation over small shifts.

Namespace GrFingerXLib

    Public Class GRConstants
        Public Const GR_OK As Integer = 0
        Public Const GR_BAD_QUALITY As Integer = 0
        Public Const GR_MEDIUM_QUALITY As Integer = 1
        Public Const GR_HIGH_QUALITY As Integer = 2
        Public Const GR_MATCH As Integer = 1
        Public Const GR_NOT_MATCH As Integer = 0
        Public Const GR_DEFAULT_CONTEXT As Integer = 0
        ' Scores run from 0 to 100; a score at or above this is a match.
        Public Const GR_MATCH_THRESHOLD As Integer = 45
        Public Const GR_ERROR_NOT_INITIALIZED As Integer = -2
        Public Const GR_ERROR_NULL_ARGUMENT As Integer = -5
        Public Const GR_ERROR_EXTRACT As Integer = -108
        Public Const GR_ERROR_SIZE_OFF_RANGE As Integer = -109
        Public Const GR_ERROR_INVALID_ID_SENSOR As Integer = -204
    End Class

End Namespace

Namespace AxGrFingerXLib

    Public Class _IGrFingerXCtrlEvents_SensorPlugEvent
        Public idSensor As String
        Public Sub New(ByVal idSensor As String)
            Me.idSensor = idSensor
        End Sub
    End Class

    Public Class _IGrFingerXCtrlEvents_SensorUnplugEvent
        Public idSensor As String
        Public Sub New(ByVal idSensor As String)
            Me.idSensor = idSensor
        End Sub
    End Class

    Public Class _IGrFingerXCtrlEvents_FingerDownEvent
        Public idSensor As String
        Public Sub New(ByVal idSensor As String)
            Me.idSensor = idSensor
        End Sub
    End Class

    Public Class _IGrFingerXCtrlEvents_FingerUpEvent
        Public idSensor As String
        Public Sub New(ByVal idSensor As String)
            Me.idSensor = idSensor
        End Sub
    End Class

    Public Class _IGrFingerXCtrlEvents_ImageAcquiredEvent
        Public idSensor As String
        Public width As Integer
        Public height As Integer
        ' 8-bit grey pixels, row by row.
        Public rawImage As Byte()
        Public res As Integer
        Public Sub New(ByVal idSensor As String, ByVal width As Integer, ByVal height As Integer, ByVal rawImage As Byte(), ByVal res As Integer)
            Me.idSensor = idSensor
            Me.width = width
            Me.height = height
            Me.rawImage = rawImage
            Me.res = res
        End Sub
    End Class

    Public Class AxGrFingerXCtrl
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Event SensorPlug(ByVal sender As Object, ByVal e As _IGrFingerXCtrlEvents_SensorPlugEvent)
        Public Event SensorUnplug(ByVal sender As Object, ByVal e As _IGrFingerXCtrlEvents_SensorUnplugEvent)
        Public Event FingerDown(ByVal sender As Object, ByVal e As _IGrFingerXCtrlEvents_FingerDownEvent)
        Public Event FingerUp(ByVal sender As Object, ByVal e As _IGrFingerXCtrlEvents_FingerUpEvent)
        Public Event ImageAcquired(ByVal sender As Object, ByVal e As _IGrFingerXCtrlEvents_ImageAcquiredEvent)

        Private Const SensorId As String = "FingerSensor"
        Private Const GridW As Integer = 64
        Private Const GridH As Integer = 72
        Private Const MaxShift As Integer = 4
        Private Const Blur As Integer = 3
        Private Const Blocks As Integer = 4

        Private initialized As Boolean
        Private capturing As Boolean
        Private WithEvents pollTimer As New System.Windows.Forms.Timer
        Private seen As New Dictionary(Of String, Date)
        Private queryTpt As Byte()

        ' The designer stores the ActiveX state here; the stand-in keeps no state in it.
        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ' The folder the sensor reads finger images from.
        Public ReadOnly Property SensorFolder As String
            Get
                Return System.IO.Path.Combine(Application.StartupPath, "FingerSensor")
            End Get
        End Property

        Public Function Initialize() As Integer
            initialized = True
            Return GrFingerXLib.GRConstants.GR_OK
        End Function

        ' Starts the capture module: the sensor folder is made if missing and reported as plugged.
        Public Function CapInitialize() As Integer
            If Not initialized Then Return GrFingerXLib.GRConstants.GR_ERROR_NOT_INITIALIZED
            System.IO.Directory.CreateDirectory(SensorFolder)
            RaiseEvent SensorPlug(Me, New _IGrFingerXCtrlEvents_SensorPlugEvent(SensorId))
            Return GrFingerXLib.GRConstants.GR_OK
        End Function

        ' Files already in the folder are old fingers; only files added or rewritten later count.
        Public Function CapStartCapture(ByVal idSensor As String) As Integer
            If idSensor <> SensorId Then Return GrFingerXLib.GRConstants.GR_ERROR_INVALID_ID_SENSOR
            seen.Clear()
            For Each f As String In System.IO.Directory.GetFiles(SensorFolder)
                seen(f) = System.IO.File.GetLastWriteTime(f)
            Next
            pollTimer.Interval = 500
            capturing = True
            pollTimer.Start()
            Return GrFingerXLib.GRConstants.GR_OK
        End Function

        Public Function CapStopCapture(ByVal idSensor As String) As Integer
            If idSensor <> SensorId Then Return GrFingerXLib.GRConstants.GR_ERROR_INVALID_ID_SENSOR
            capturing = False
            pollTimer.Stop()
            Return GrFingerXLib.GRConstants.GR_OK
        End Function

        ' The timer is held while the events run, so a message box shown by a handler does not let
        ' the next tick in.
        Private Sub pollTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles pollTimer.Tick
            pollTimer.Stop()
            Try
                PollFolder()
            Finally
                If capturing Then pollTimer.Start()
            End Try
        End Sub

        ' A removed sensor folder is an unplugged sensor.
        Private Sub PollFolder()
            If Not System.IO.Directory.Exists(SensorFolder) Then
                RaiseEvent SensorUnplug(Me, New _IGrFingerXCtrlEvents_SensorUnplugEvent(SensorId))
                Exit Sub
            End If
            For Each f As String In System.IO.Directory.GetFiles(SensorFolder)
                Dim stamp As Date = System.IO.File.GetLastWriteTime(f)
                If seen.ContainsKey(f) AndAlso seen(f) = stamp Then Continue For
                Dim bmp As Bitmap
                Try
                    bmp = LoadBitmap(f)
                Catch ex As Exception
                    ' Still being written, or not an image: tried again on the next tick unless
                    ' it is not an image at all.
                    If TypeOf ex Is ArgumentException Then seen(f) = stamp
                    Continue For
                End Try
                seen(f) = stamp
                Dim w As Integer = bmp.Width, h As Integer = bmp.Height
                Dim raw As Byte() = ToGrey(bmp)
                bmp.Dispose()
                RaiseEvent FingerDown(Me, New _IGrFingerXCtrlEvents_FingerDownEvent(SensorId))
                RaiseEvent ImageAcquired(Me, New _IGrFingerXCtrlEvents_ImageAcquiredEvent(SensorId, w, h, raw, 500))
                RaiseEvent FingerUp(Me, New _IGrFingerXCtrlEvents_FingerUpEvent(SensorId))
            Next
        End Sub

        ' Reads the file through a memory copy so that it is not kept locked.
        Private Shared Function LoadBitmap(ByVal file As String) As Bitmap
            Using fs As New System.IO.FileStream(file, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.Read)
                Dim ms As New System.IO.MemoryStream
                fs.CopyTo(ms)
                ms.Position = 0
                Using img As Image = Image.FromStream(ms)
                    Return New Bitmap(img)
                End Using
            End Using
        End Function

        Private Shared Function ToGrey(ByVal bmp As Bitmap) As Byte()
            Dim w As Integer = bmp.Width, h As Integer = bmp.Height
            Dim data As Imaging.BitmapData = bmp.LockBits(New Rectangle(0, 0, w, h), Imaging.ImageLockMode.ReadOnly, Imaging.PixelFormat.Format32bppArgb)
            Dim px(w * h * 4 - 1) As Byte
            For y As Integer = 0 To h - 1
                System.Runtime.InteropServices.Marshal.Copy(IntPtr.Add(data.Scan0, y * data.Stride), px, y * w * 4, w * 4)
            Next
            bmp.UnlockBits(data)
            Dim grey(w * h - 1) As Byte
            For i As Integer = 0 To w * h - 1
                grey(i) = CByte((CInt(px(i * 4)) * 114 + CInt(px(i * 4 + 1)) * 587 + CInt(px(i * 4 + 2)) * 299) \ 1000)
            Next
            Return grey
        End Function

        ' A picture of a raw grey image.
        Public Function CapRawImageToBitmap(ByVal rawImage As Byte(), ByVal width As Integer, ByVal height As Integer) As Bitmap
            If rawImage Is Nothing OrElse rawImage.Length < width * height Then Return Nothing
            Dim bmp As New Bitmap(width, height, Imaging.PixelFormat.Format32bppArgb)
            Dim data As Imaging.BitmapData = bmp.LockBits(New Rectangle(0, 0, width, height), Imaging.ImageLockMode.WriteOnly, Imaging.PixelFormat.Format32bppArgb)
            Dim row(width * 4 - 1) As Byte
            For y As Integer = 0 To height - 1
                For x As Integer = 0 To width - 1
                    Dim g As Byte = rawImage(y * width + x)
                    row(x * 4) = g : row(x * 4 + 1) = g : row(x * 4 + 2) = g : row(x * 4 + 3) = 255
                Next
                System.Runtime.InteropServices.Marshal.Copy(row, 0, IntPtr.Add(data.Scan0, y * data.Stride), width * 4)
            Next
            bmp.UnlockBits(data)
            Return bmp
        End Function

        ' The raw image with the template's grid drawn over it: cells well above the mean in red,
        ' well below in blue.
        Public Function BiometricDisplay(ByVal tpt As Byte(), ByVal rawImage As Byte(), ByVal width As Integer, ByVal height As Integer, ByVal res As Integer, ByVal context As Integer) As Bitmap
            Dim bmp As Bitmap = CapRawImageToBitmap(rawImage, width, height)
            If bmp Is Nothing OrElse tpt Is Nothing OrElse tpt.Length < 2 Then Return bmp
            Dim gw As Integer = tpt(0), gh As Integer = tpt(1)
            Using g As Graphics = Graphics.FromImage(bmp)
                For cy As Integer = 0 To gh - 1
                    For cx As Integer = 0 To gw - 1
                        Dim v As Integer = tpt(2 + cy * gw + cx)
                        If v > 200 OrElse v < 56 Then
                            Dim c As Color = If(v > 200, Color.FromArgb(120, Color.Red), Color.FromArgb(120, Color.Blue))
                            Using b As New SolidBrush(c)
                                g.FillRectangle(b, CSng(cx * width / gw), CSng(cy * height / gh), CSng(width / gw), CSng(height / gh))
                            End Using
                        End If
                    Next
                Next
            End Using
            Return bmp
        End Function

        ' Template: 2 bytes grid size, then each cell's mean grey as a z-score (128 + 40 z).
        ' Returns the quality code (from the image contrast) or an error code.
        Public Function Extract(ByVal rawImage As Byte(), ByVal width As Integer, ByVal height As Integer, ByVal res As Integer, ByRef tpt As Byte(), ByRef tptSize As Integer, ByVal context As Integer) As Integer
            If Not initialized Then Return GrFingerXLib.GRConstants.GR_ERROR_NOT_INITIALIZED
            If rawImage Is Nothing Then Return GrFingerXLib.GRConstants.GR_ERROR_NULL_ARGUMENT
            If width < GridW OrElse height < GridH OrElse rawImage.Length < width * height Then Return GrFingerXLib.GRConstants.GR_ERROR_SIZE_OFF_RANGE
            Dim cells(GridW * GridH - 1) As Double
            Dim counts(GridW * GridH - 1) As Integer
            For y As Integer = 0 To height - 1
                Dim cy As Integer = y * GridH \ height
                For x As Integer = 0 To width - 1
                    Dim i As Integer = cy * GridW + x * GridW \ width
                    cells(i) += rawImage(y * width + x)
                    counts(i) += 1
                Next
            Next
            Dim mean As Double = 0, sd As Double = 0
            For i As Integer = 0 To cells.Length - 1
                cells(i) /= counts(i)
                mean += cells(i)
            Next
            mean /= cells.Length
            For Each c As Double In cells
                sd += (c - mean) ^ 2
            Next
            sd = Math.Sqrt(sd / cells.Length)
            ' A blank or flat image holds no finger.
            If sd < 4 Then Return GrFingerXLib.GRConstants.GR_ERROR_EXTRACT
            Dim quality As Integer = GrFingerXLib.GRConstants.GR_HIGH_QUALITY
            If sd < 20 Then
                quality = GrFingerXLib.GRConstants.GR_BAD_QUALITY
            ElseIf sd < 40 Then
                quality = GrFingerXLib.GRConstants.GR_MEDIUM_QUALITY
            End If
            ' The detail of the print: each cell less the mean of the cells around it.
            Dim detail(cells.Length - 1) As Double
            For cy As Integer = 0 To GridH - 1
                For cx As Integer = 0 To GridW - 1
                    Dim sum As Double = 0, n As Integer = 0
                    For y As Integer = Math.Max(0, cy - Blur) To Math.Min(GridH - 1, cy + Blur)
                        For x As Integer = Math.Max(0, cx - Blur) To Math.Min(GridW - 1, cx + Blur)
                            sum += cells(y * GridW + x)
                            n += 1
                        Next
                    Next
                    detail(cy * GridW + cx) = cells(cy * GridW + cx) - sum / n
                Next
            Next
            cells = detail
            mean = 0 : sd = 0
            For Each c As Double In cells
                mean += c
            Next
            mean /= cells.Length
            For Each c As Double In cells
                sd += (c - mean) ^ 2
            Next
            sd = Math.Sqrt(sd / cells.Length)
            If sd = 0 Then Return GrFingerXLib.GRConstants.GR_ERROR_EXTRACT
            Dim t(1 + cells.Length) As Byte
            t(0) = CByte(GridW) : t(1) = CByte(GridH)
            For i As Integer = 0 To cells.Length - 1
                t(2 + i) = CByte(Math.Max(0, Math.Min(255, Math.Round(128 + 40 * (cells(i) - mean) / sd))))
            Next
            tpt = t
            tptSize = t.Length
            Return quality
        End Function

        ' Score 0..100: the grids are cut into Blocks x Blocks pieces; each piece of a finds its
        ' best correlation in b over shifts of up to MaxShift cells (so a print slightly moved,
        ' turned or pressed differently still lines up piece by piece); the score is their mean.
        Private Shared Function Score(ByVal a As Byte(), ByVal b As Byte()) As Integer
            Dim gw As Integer = a(0), gh As Integer = a(1)
            Dim total As Double = 0
            For by As Integer = 0 To Blocks - 1
                For bx As Integer = 0 To Blocks - 1
                    Dim best As Double = 0
                    For dy As Integer = -MaxShift To MaxShift
                        For dx As Integer = -MaxShift To MaxShift
                            Dim n As Integer = 0
                            Dim sa As Double = 0, sb As Double = 0, saa As Double = 0, sbb As Double = 0, sab As Double = 0
                            For y As Integer = Math.Max(by * gh \ Blocks, -dy) To Math.Min((by + 1) * gh \ Blocks, gh - dy) - 1
                                For x As Integer = Math.Max(bx * gw \ Blocks, -dx) To Math.Min((bx + 1) * gw \ Blocks, gw - dx) - 1
                                    Dim va As Double = a(2 + y * gw + x), vb As Double = b(2 + (y + dy) * gw + x + dx)
                                    sa += va : sb += vb : saa += va * va : sbb += vb * vb : sab += va * vb
                                    n += 1
                                Next
                            Next
                            Dim den As Double = Math.Sqrt((n * saa - sa * sa) * (n * sbb - sb * sb))
                            If den > 0 Then best = Math.Max(best, (n * sab - sa * sb) / den)
                        Next
                    Next
                    total += best
                Next
            Next
            Return CInt(Math.Round(total / (Blocks * Blocks) * 100))
        End Function

        Private Shared Function ValidTemplate(ByVal t As Byte()) As Boolean
            Return t IsNot Nothing AndAlso t.Length >= 2 AndAlso t.Length = 2 + CInt(t(0)) * t(1)
        End Function

        ' Returns GR_MATCH or GR_NOT_MATCH (or an error code), and the score.
        Public Function Verify(ByVal queryTemplate As Byte(), ByVal referenceTemplate As Byte(), ByRef verifyScore As Integer, ByVal context As Integer) As Integer
            If Not initialized Then Return GrFingerXLib.GRConstants.GR_ERROR_NOT_INITIALIZED
            If Not ValidTemplate(queryTemplate) OrElse Not ValidTemplate(referenceTemplate) OrElse queryTemplate.Length <> referenceTemplate.Length Then
                Return GrFingerXLib.GRConstants.GR_ERROR_NULL_ARGUMENT
            End If
            verifyScore = Score(queryTemplate, referenceTemplate)
            If verifyScore >= GrFingerXLib.GRConstants.GR_MATCH_THRESHOLD Then Return GrFingerXLib.GRConstants.GR_MATCH
            Return GrFingerXLib.GRConstants.GR_NOT_MATCH
        End Function

        ' Identification: the query template is set once, then compared with each reference.
        Public Function IdentifyPrepare(ByVal queryTemplate As Byte(), ByVal context As Integer) As Integer
            If Not initialized Then Return GrFingerXLib.GRConstants.GR_ERROR_NOT_INITIALIZED
            If Not ValidTemplate(queryTemplate) Then Return GrFingerXLib.GRConstants.GR_ERROR_NULL_ARGUMENT
            queryTpt = queryTemplate
            Return GrFingerXLib.GRConstants.GR_OK
        End Function

        Public Function Identify(ByVal referenceTemplate As Byte(), ByRef identifyScore As Integer, ByVal context As Integer) As Integer
            Return Verify(queryTpt, referenceTemplate, identifyScore, context)
        End Function

    End Class

End Namespace
