''' <summary>
''' Fingerprint work of the main form on the GrFingerX reader: the log list, the image box, the
''' template of the last image, and Enroll / Identify / Verify against the Enroll table
''' (ID, IDCust, template).
''' </summary>
Public Class Util

    Public Structure RawImage
        Public img As Byte()
        Public width As Integer
        Public height As Integer
        Public res As Integer
    End Structure

    ' The last image acquired; FrmMain fills it in the ImageAcquired event.
    Public raw As RawImage

    Private tpt As Byte()       ' template of the last extracted image
    Private tptImg As Byte()    ' the raw image tpt was taken from
    Private _lbLog As ListBox
    Private _pbPic As PictureBox
    Private _grfingerx As AxGrFingerXLib.AxGrFingerXCtrl

    Public Sub New(ByVal lbLog As ListBox, ByVal pbPic As PictureBox, ByVal grfingerx As AxGrFingerXLib.AxGrFingerXCtrl)
        _lbLog = lbLog
        _pbPic = pbPic
        _grfingerx = grfingerx
    End Sub

    ''' <summary>
    ''' Starts the library and the capture module; a plugged sensor raises SensorPlug.
    ''' </summary>
    Public Function InitializeGrFinger() As Integer
        Dim ret As Integer = _grfingerx.Initialize()
        If ret >= 0 Then ret = _grfingerx.CapInitialize()
        If ret < 0 Then WriteError(ret)
        Return ret
    End Function

    Public Sub WriteLog(ByVal message As String)
        _lbLog.Items.Add(message)
        _lbLog.SelectedIndex = _lbLog.Items.Count - 1
    End Sub

    Public Sub WriteError(ByVal errorCode As Integer)
        Select Case errorCode
            Case GrFingerXLib.GRConstants.GR_ERROR_NOT_INITIALIZED
                WriteLog("The GrFingerX library is not initialized.")
            Case GrFingerXLib.GRConstants.GR_ERROR_NULL_ARGUMENT
                WriteLog("No fingerprint image or template to work on.")
            Case GrFingerXLib.GRConstants.GR_ERROR_EXTRACT
                WriteLog("No fingerprint found in the image.")
            Case GrFingerXLib.GRConstants.GR_ERROR_SIZE_OFF_RANGE
                WriteLog("The image size is out of range.")
            Case GrFingerXLib.GRConstants.GR_ERROR_INVALID_ID_SENSOR
                WriteLog("Invalid sensor.")
            Case Else
                WriteLog("Error: " & errorCode)
        End Select
    End Sub

    ''' <summary>
    ''' Shows the last image in the picture box; with isBiometric, the template drawn over it.
    ''' </summary>
    Public Sub PrintBiometricDisplay(ByVal isBiometric As Boolean, ByVal context As Integer)
        Dim bmp As Bitmap
        If isBiometric Then
            bmp = _grfingerx.BiometricDisplay(tpt, raw.img, raw.width, raw.height, raw.res, context)
        Else
            bmp = _grfingerx.CapRawImageToBitmap(raw.img, raw.width, raw.height)
        End If
        If bmp Is Nothing Then Exit Sub
        If _pbPic.Image IsNot Nothing Then _pbPic.Image.Dispose()
        _pbPic.Image = bmp
    End Sub

    ''' <summary>
    ''' Extracts the template of the last image: the quality code when zero or more, an error
    ''' code when negative.
    ''' </summary>
    Public Function ExtractTemplate() As Integer
        Dim t As Byte() = Nothing
        Dim tptSize As Integer
        Dim ret As Integer = _grfingerx.Extract(raw.img, raw.width, raw.height, raw.res, t, tptSize, GrFingerXLib.GRConstants.GR_DEFAULT_CONTEXT)
        If ret < 0 Then
            tpt = Nothing
        Else
            tpt = t
            tptImg = raw.img
        End If
        Return ret
    End Function

    ' The template of the last image, extracted now if it was not yet.
    Private Function CurrentTemplate() As Integer
        If tpt IsNot Nothing AndAlso tptImg Is raw.img Then Return GrFingerXLib.GRConstants.GR_OK
        Dim ret As Integer = ExtractTemplate()
        If ret < 0 Then WriteError(ret)
        Return ret
    End Function

    ''' <summary>
    ''' Stores the last image's template for the customer and saves the image as
    ''' FingerScan\IDCust.jpg. True when stored.
    ''' </summary>
    Public Function Enroll(ByVal idCust As Integer) As Boolean
        If CurrentTemplate() < 0 Then Return False
        Dim SQLCnx As New SqlClient.SqlConnection(strSQLCnxn)
        Dim SQLCmd As New SqlClient.SqlCommand(" INSERT INTO [dbo].[Enroll] (IDCust, template) VALUES (@IDCust, @template) ", SQLCnx)
        SQLCmd.Parameters.Add(New SqlClient.SqlParameter("@IDCust", idCust))
        SQLCmd.Parameters.Add(New SqlClient.SqlParameter("@template", tpt))
        Try
            SQLCnx.Open()
            SQLCmd.ExecuteNonQuery()
        Catch ex As SqlClient.SqlException
            Dim msg As String = ""
            For Each err As SqlClient.SqlError In ex.Errors
                msg += " : " & err.Message
            Next
            MsgBox(msg, vbCritical, "SQL Error")
            Return False
        Finally
            SQLCnx.Close()
        End Try

        If Not System.IO.Directory.Exists(Application.StartupPath & "\FingerScan") Then
            System.IO.Directory.CreateDirectory(Application.StartupPath & "\FingerScan")
        End If
        Using bmp As Bitmap = _grfingerx.CapRawImageToBitmap(raw.img, raw.width, raw.height)
            bmp.Save(System.IO.Path.Combine(Application.StartupPath, "FingerScan", idCust & ".jpg"), Imaging.ImageFormat.Jpeg)
        End Using
        WriteLog("Fingerprint enrolled for customer " & idCust & ".")
        Return True
    End Function

    ''' <summary>
    ''' Compares the last image with every enrolled template. Returns the IDCust of the best match
    ''' and its score, 0 when none matches, or a negative error code.
    ''' </summary>
    Public Function Identify(ByRef score As Integer) As Integer
        score = 0
        Dim ret As Integer = CurrentTemplate()
        If ret < 0 Then Return ret
        ret = _grfingerx.IdentifyPrepare(tpt, GrFingerXLib.GRConstants.GR_DEFAULT_CONTEXT)
        If ret < 0 Then
            WriteError(ret)
            Return ret
        End If
        Dim bestId As Integer = 0
        For Each row As KeyValuePair(Of Integer, Byte()) In LoadTemplates(0)
            Dim s As Integer
            If _grfingerx.Identify(row.Value, s, GrFingerXLib.GRConstants.GR_DEFAULT_CONTEXT) = GrFingerXLib.GRConstants.GR_MATCH AndAlso s > score Then
                score = s
                bestId = row.Key
            End If
        Next
        If bestId > 0 Then
            WriteLog("Fingerprint identified: customer " & bestId & ", score " & score & ".")
        Else
            WriteLog("Fingerprint not identified.")
        End If
        Return bestId
    End Function

    ''' <summary>
    ''' Compares the last image with the customer's enrolled templates: GR_MATCH or GR_NOT_MATCH
    ''' with the best score, or a negative error code.
    ''' </summary>
    Public Function Verify(ByVal idCust As Integer, ByRef score As Integer) As Integer
        score = 0
        Dim ret As Integer = CurrentTemplate()
        If ret < 0 Then Return ret
        For Each row As KeyValuePair(Of Integer, Byte()) In LoadTemplates(idCust)
            Dim s As Integer
            If _grfingerx.Verify(tpt, row.Value, s, GrFingerXLib.GRConstants.GR_DEFAULT_CONTEXT) >= 0 Then score = Math.Max(score, s)
        Next
        If score >= GrFingerXLib.GRConstants.GR_MATCH_THRESHOLD Then
            WriteLog("Fingerprint verified for customer " & idCust & ", score " & score & ".")
            Return GrFingerXLib.GRConstants.GR_MATCH
        End If
        WriteLog("Fingerprint does not match customer " & idCust & ", score " & score & ".")
        Return GrFingerXLib.GRConstants.GR_NOT_MATCH
    End Function

    ' The enrolled (IDCust, template) rows: all of them when idCust is 0, else the customer's.
    Private Function LoadTemplates(ByVal idCust As Integer) As List(Of KeyValuePair(Of Integer, Byte()))
        Dim rows As New List(Of KeyValuePair(Of Integer, Byte()))
        Dim SQLCnx As New SqlClient.SqlConnection(strSQLCnxn)
        Dim SQLCmd As New SqlClient.SqlCommand(" SELECT IDCust, template FROM [dbo].[Enroll] ", SQLCnx)
        If idCust <> 0 Then
            SQLCmd.CommandText &= " WHERE IDCust = @IDCust "
            SQLCmd.Parameters.Add(New SqlClient.SqlParameter("@IDCust", idCust))
        End If
        Try
            SQLCnx.Open()
            Dim SQLDtR As SqlClient.SqlDataReader = SQLCmd.ExecuteReader()
            While SQLDtR.Read()
                If Not (SQLDtR("template") Is DBNull.Value) Then
                    rows.Add(New KeyValuePair(Of Integer, Byte())(CInt(SQLDtR("IDCust")), CType(SQLDtR("template"), Byte())))
                End If
            End While
            SQLDtR.Close()
        Catch ex As SqlClient.SqlException
            Dim msg As String = ""
            For Each err As SqlClient.SqlError In ex.Errors
                msg += " : " & err.Message
            Next
            MsgBox(msg, vbCritical, "SQL Error")
        Finally
            SQLCnx.Close()
        End Try
        Return rows
    End Function

End Class
