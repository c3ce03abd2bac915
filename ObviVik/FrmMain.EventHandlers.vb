' Runs the main ribbon form's events. Ribbon tabs and configuration buttons each show one of
' fourteen docking tab pages and hide the rest, sometimes reloading a table. Menu buttons and
' function keys pass fake clicks to the left and right toolbars, so record navigation and editing
' follow one path. The shared field scrMode_frmdbo_CustData holds the edit mode ("Add", "Edit" or
' empty) and findNextID reads it to build the next customer ID. cmbSelectValue links the column
' chooser, the filter keystroke checks and the filter query. The rest handles webcam photos named
' by customer ID, fingerprint sensor events and saving edited lookup tables.
Imports System.IO
Imports System.Data.SqlClient
Imports AxGrFingerXLib
Partial Public Class FrmMain
    Inherits C1.Win.C1Ribbon.C1RibbonForm

    ''' <summary>
    ''' Reads two identity facts about dbo.CustData from SQL Server into the shared fields
    ''' ident_Current and ident_Incr, for findNextID to combine. Both queries run on one connection
    ''' held in the shared fields SQLCnx and SQLCmd.
    ''' </summary>
    Private Sub getIdent_Current()
        ' Replaces whatever the shared connection and command fields held before, so any other
        ' code using them sees this new pair afterwards.
        SQLCnx = New SqlConnection(strSQLCnxn)
        SQLCmd = New SqlCommand

        With SQLCmd
            .Connection = SQLCnx
            .CommandType = CommandType.Text
            ' IDENT_CURRENT returns the last identity value generated for the table in any session
            ' and scope, not just this one.
            .CommandText = "SELECT IDENT_CURRENT('[dbo].[CustData]')"
            ' Each query has its own Try, so a failure in the first shows its message and the
            ' second query still runs.
            Try
                SQLCnx.Open()
                ident_Current = .ExecuteScalar
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' Reuses the same command and the connection opened above. IDENT_INCR returns the
            ' increment the identity column steps by.
            .CommandText = "SELECT IDENT_INCR('[dbo].[CustData]')"
            Try
                ident_Incr = .ExecuteScalar
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End With
        ' The command reference is released, then the connection is closed, so the next call
        ' starts from a fresh pair.
        SQLCmd = Nothing
        SQLCnx.Close()

    End Sub
    ''' <summary>
    ''' Predicts the ID the next inserted CustData row will get, shows it in txtIDCust and builds
    ''' the matching picture path in txtPicture.
    ''' </summary>
    Private Sub findNextID()

        ' Resetting first means a failed IDENT_CURRENT query leaves 0 here, not the value from an
        ' earlier call. In that case the Else branch shows 0 + ident_Incr.
        ident_Current = 0
        getIdent_Current()

        ' When the current identity is 1, the mode decides. In "Edit" or no mode, with increment
        ' 1, the box shows 1; in "Add" it shows 1 + 1 = 2. That is why the toolbar handlers set
        ' the mode before any action that reaches this method.
        If ident_Current = 1 Then
            If scrMode_frmdbo_CustData <> "Add" Then
                txtIDCust.Text = ident_Current
            ElseIf scrMode_frmdbo_CustData = "Add" Then
                txtIDCust.Text = ident_Current + ident_Incr
            End If
        Else
            ' For any other current value the next ID is always current plus increment, e.g. 57 +
            ' 1 gives "58".
            txtIDCust.Text = ident_Current + ident_Incr
        End If

        ' A relative path such as "\Pictures\58.jpg". It matches the file cmdmainsave_Click writes
        ' under the startup folder's Pictures directory, as long as txtIDCust still holds the same
        ' ID then.
        txtPicture.Text = "\Pictures\" & txtIDCust.Text & ".jpg"
    End Sub

    ''' <summary>
    ''' Copies the chosen comparison operator into the shared Condition field once the combo box
    ''' passes validation, so it holds the last validated text.
    ''' </summary>
    Private Sub cmbCondition_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCondition.Validated

        Condition = cmbCondition.Text

    End Sub

    ''' <summary>
    ''' Restricts filter keystrokes by the column in cmbSelectValue. IDCust uses CL.AllowNumOnly and
    ''' TransactionAmount uses CL.AllowNumDotOnly; other columns accept any key.
    ''' </summary>
    Private Sub txtFilter_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFilter.KeyPress
        If cmbSelectValue = "IDCust" Then
            CL.AllowNumOnly(txtFilter, e)
        End If

        If cmbSelectValue = "TransactionAmount" Then
            CL.AllowNumDotOnly(txtFilter, e)
        End If
    End Sub

    ''' <summary>
    ''' Swaps the filter input so that exactly one of the date picker and the text box is visible.
    ''' BirthDate gets the date picker and every other column gets the text box.
    ''' </summary>
    Private Sub cmbSelect_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSelect.SelectedIndexChanged
        If cmbSelectValue = "BirthDate" Then
            dtS.Visible = True
            txtFilter.Visible = False
        Else
            dtS.Visible = False
            txtFilter.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Turns the combo box's display text into the column name used by the filter query and the
    ''' keystroke checks. Text with no matching branch leaves cmbSelectValue as it was.
    ''' </summary>
    Private Sub cmbSelect_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSelect.SelectionChangeCommitted
        ' Clears old filter text so a value typed for one column, such as a name, is not carried
        ' into a numeric-only column.
        txtFilter.Text = ""
        If cmbSelect.Text = "I D Cust" Then
            cmbSelectValue = "IDCust"
        End If
        If cmbSelect.Text = "First Name" Then
            cmbSelectValue = "FirstName"
        End If
        If cmbSelect.Text = "Last Name" Then
            cmbSelectValue = "LastName"
        End If
        If cmbSelect.Text = "Birth Date" Then
            cmbSelectValue = "BirthDate"
        End If
        If cmbSelect.Text = "Phone" Then
            cmbSelectValue = "Phone"
        End If
        If cmbSelect.Text = "Address" Then
            cmbSelectValue = "Address"
        End If
        If cmbSelect.Text = "City" Then
            cmbSelectValue = "City"
        End If
        If cmbSelect.Text = "State" Then
            cmbSelectValue = "State"
        End If
        If cmbSelect.Text = "Zip Code" Then
            cmbSelectValue = "ZipCode"
        End If
        If cmbSelect.Text = "Social" Then
            cmbSelectValue = "Social"
        End If
        If cmbSelect.Text = "Good Standing" Then
            cmbSelectValue = "GoodStanding"
        End If
        If cmbSelect.Text = "Comments" Then
            cmbSelectValue = "Comments"
        End If
        If cmbSelect.Text = "Picture" Then
            cmbSelectValue = "Picture"
        End If
        If cmbSelect.Text = "State I D" Then
            cmbSelectValue = "StateID"
        End If
        If cmbSelect.Text = "Finger I D" Then
            cmbSelectValue = "FingerID"
        End If
        If cmbSelect.Text = "Typeof Identification" Then
            cmbSelectValue = "TypeofIdentification"
        End If
        If cmbSelect.Text = "Identification Number" Then
            cmbSelectValue = "IdentificationNumber"
        End If
        If cmbSelect.Text = "Transaction Amount" Then
            cmbSelectValue = "TransactionAmount"
        End If
        If cmbSelect.Text = "Middle Initial" Then
            cmbSelectValue = "MiddleInitial"
        End If
        If cmbSelect.Text = "Suite Number" Then
            cmbSelectValue = "SuiteNumber"
        End If
        If cmbSelect.Text = "Class" Then
            cmbSelectValue = "Class"
        End If
        If cmbSelect.Text = "Sex" Then
            cmbSelectValue = "Sex"
        End If
        If cmbSelect.Text = "Height" Then
            cmbSelectValue = "Height"
        End If
        If cmbSelect.Text = "Weight" Then
            cmbSelectValue = "Weight"
        End If
        ' The placeholder entry also maps to itself, so cmbSelectValue always changes when the
        ' user commits to it.
        If cmbSelect.Text = "[Select]" Then
            cmbSelectValue = "[Select]"
        End If
        ' SelectedIndexChanged may come before this event and saw the old column: show the date
        ' box or the text box for the new one.
        cmbSelect_SelectedIndexChanged(sender, e)
    End Sub
    ''' <summary>
    ''' The amount box on the customer form gets the same numeric-with-dot keystroke check as a
    ''' TransactionAmount filter.
    ''' </summary>
    Private Sub txtTransactionAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTransactionAmount.KeyPress
        CL.AllowNumDotOnly(txtTransactionAmount, e)
    End Sub

    ''' <summary>
    ''' Each tab or configuration handler sets all fourteen docking pages so exactly one is visible;
    ''' a new page must be added to every handler. The customer tab shows page 2.
    ''' </summary>
    Private Sub rtabcustomer_Select(ByVal sender As Object, ByVal e As System.EventArgs) Handles rtabcustomer.Select
        Me.C1DockingTabPage1.Visible = False
        Me.C1DockingTabPage2.Visible = True
        Me.C1DockingTabPage3.Visible = False
        Me.C1DockingTabPage4.Visible = False
        Me.C1DockingTabPage5.Visible = False
        Me.C1DockingTabPage6.Visible = False
        Me.C1DockingTabPage7.Visible = False
        Me.C1DockingTabPage8.Visible = False
        Me.C1DockingTabPage9.Visible = False
        Me.C1DockingTabPage10.Visible = False
        Me.C1DockingTabPage11.Visible = False
        Me.C1DockingTabPage12.Visible = False
        Me.C1DockingTabPage13.Visible = False
        Me.C1DockingTabPage14.Visible = False

        ' Reloads CustData into the second dataset each time the tab is selected, discarding any
        ' unsaved grid edits in that table.
        Me.CustDataTableAdapter1.Fill(Me.CustomerDataSQLDataSet1.CustData)
    End Sub
    ''' <summary>
    ''' The check-file tab shows page 3 and reloads CheckMaintanance into the first dataset, the
    ''' same table cmdcheckfileupdate_Click saves.
    ''' </summary>
    Private Sub rtabcheckfile_Select(ByVal sender As Object, ByVal e As System.EventArgs) Handles rtabcheckfile.Select
        Me.C1DockingTabPage1.Visible = False
        Me.C1DockingTabPage2.Visible = False
        Me.C1DockingTabPage3.Visible = True
        Me.C1DockingTabPage4.Visible = False
        Me.C1DockingTabPage5.Visible = False
        Me.C1DockingTabPage6.Visible = False
        Me.C1DockingTabPage7.Visible = False
        Me.C1DockingTabPage8.Visible = False
        Me.C1DockingTabPage9.Visible = False
        Me.C1DockingTabPage10.Visible = False
        Me.C1DockingTabPage11.Visible = False
        Me.C1DockingTabPage12.Visible = False
        Me.C1DockingTabPage13.Visible = False
        Me.C1DockingTabPage14.Visible = False
        Me.CheckMaintananceTableAdapter.Fill(Me.CustomerDataSQLDataSet.CheckMaintanance)
    End Sub
    ''' <summary>
    ''' The main tab shows page 1 and loads no data.
    ''' </summary>
    Private Sub rtabmain_Select(ByVal sender As Object, ByVal e As System.EventArgs) Handles rtabmain.Select
        Me.C1DockingTabPage1.Visible = True
        Me.C1DockingTabPage2.Visible = False
        Me.C1DockingTabPage3.Visible = False
        Me.C1DockingTabPage4.Visible = False
        Me.C1DockingTabPage5.Visible = False
        Me.C1DockingTabPage6.Visible = False
        Me.C1DockingTabPage7.Visible = False
        Me.C1DockingTabPage8.Visible = False
        Me.C1DockingTabPage9.Visible = False
        Me.C1DockingTabPage10.Visible = False
        Me.C1DockingTabPage11.Visible = False
        Me.C1DockingTabPage12.Visible = False
        Me.C1DockingTabPage13.Visible = False
        Me.C1DockingTabPage14.Visible = False
    End Sub
    ''' <summary>
    ''' The help tab shows page 6. cmdhelponlinehelp_Click calls it before loading the help page
    ''' into the browser.
    ''' </summary>
    Private Sub rtabhelp_Select(ByVal sender As Object, ByVal e As System.EventArgs) Handles rtabhelp.Select
        Me.C1DockingTabPage1.Visible = False
        Me.C1DockingTabPage2.Visible = False
        Me.C1DockingTabPage3.Visible = False
        Me.C1DockingTabPage4.Visible = False
        Me.C1DockingTabPage5.Visible = False
        Me.C1DockingTabPage6.Visible = True
        Me.C1DockingTabPage7.Visible = False
        Me.C1DockingTabPage8.Visible = False
        Me.C1DockingTabPage9.Visible = False
        Me.C1DockingTabPage10.Visible = False
        Me.C1DockingTabPage11.Visible = False
        Me.C1DockingTabPage12.Visible = False
        Me.C1DockingTabPage13.Visible = False
        Me.C1DockingTabPage14.Visible = False

    End Sub

    ''' <summary>
    ''' The configuration tab shows page 5.
    ''' </summary>
    Private Sub rtabconfiguration_Select(ByVal sender As Object, ByVal e As System.EventArgs) Handles rtabconfiguration.Select
        Me.C1DockingTabPage1.Visible = False
        Me.C1DockingTabPage2.Visible = False
        Me.C1DockingTabPage3.Visible = False
        Me.C1DockingTabPage4.Visible = False
        Me.C1DockingTabPage5.Visible = True
        Me.C1DockingTabPage6.Visible = False
        Me.C1DockingTabPage7.Visible = False
        Me.C1DockingTabPage8.Visible = False
        Me.C1DockingTabPage9.Visible = False
        Me.C1DockingTabPage10.Visible = False
        Me.C1DockingTabPage11.Visible = False
        Me.C1DockingTabPage12.Visible = False
        Me.C1DockingTabPage13.Visible = False
        Me.C1DockingTabPage14.Visible = False
    End Sub

    ''' <summary>
    ''' The reports tab shows page 4, where the print preview control displays the chosen report.
    ''' </summary>
    Private Sub rtabreports_Select(ByVal sender As Object, ByVal e As System.EventArgs) Handles rtabreports.Select
        Me.C1DockingTabPage1.Visible = False
        Me.C1DockingTabPage2.Visible = False
        Me.C1DockingTabPage3.Visible = False
        Me.C1DockingTabPage4.Visible = True
        Me.C1DockingTabPage5.Visible = False
        Me.C1DockingTabPage6.Visible = False
        Me.C1DockingTabPage7.Visible = False
        Me.C1DockingTabPage8.Visible = False
        Me.C1DockingTabPage9.Visible = False
        Me.C1DockingTabPage10.Visible = False
        Me.C1DockingTabPage11.Visible = False
        Me.C1DockingTabPage12.Visible = False
        Me.C1DockingTabPage13.Visible = False
        Me.C1DockingTabPage14.Visible = False
    End Sub

    ''' <summary>
    ''' Starts the webcam preview, passing the picture box's window handle to myCam.initCam, and
    ''' stretches the image to fill the box.
    ''' </summary>
    Private Sub cmdmainstart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdmainstart.Click
        ' The handle is narrowed to a 32-bit integer before it is passed to initCam.
        myCam.initCam(picOutput1.Handle.ToInt32)
        picOutput1.SizeMode = PictureBoxSizeMode.StretchImage

    End Sub

    ''' <summary>
    ''' Stops the preview with myCam.closeCam. cmdmainsave_Click also calls closeCam after saving a
    ''' photo.
    ''' </summary>
    Private Sub cmdmainstop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdmainstop.Click
        myCam.closeCam()
    End Sub

    Private Sub cmdmainreset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdmainreset.Click
        myCam.resetCam()

    End Sub

    ''' <summary>
    ''' Grabs one frame from the running camera into picOutput1, saves it as a JPEG named after the
    ''' current customer ID, then stops the camera.
    ''' </summary>
    Private Sub cmdmainsave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdmainsave.Click

        ' Without a running camera there is no frame to copy, so the user is told and nothing
        ' changes.
        If Not (myCam.iRunning) Then
            MsgBox("Camera Is Not Running")
            Exit Sub
        End If
        ' The previous bitmap is disposed before it is replaced, so its resources are freed rather
        ' than left for garbage collection.
        If Not (picOutput1.Image Is Nothing) Then
            picOutput1.Image.Dispose()
        End If

        ' The capture rectangle covers the whole picture box, from (0,0) to its current width and
        ' height.
        picOutput1.Image = myCam.copyFrame(picOutput1, New System.Drawing.RectangleF(0, 0, picOutput1.Width, picOutput1.Height))

        ' A failed grab leaves no image, so nothing is saved and the camera keeps running.
        If picOutput1.Image Is Nothing Then
            Exit Sub
        End If

        ' Creates the Pictures folder beside the executable on first use so Save does not fail on
        ' a missing directory.
        If Not (Directory.Exists(Application.StartupPath & "\Pictures")) Then
            Directory.CreateDirectory(Application.StartupPath & "\Pictures")
        End If

        ' Path.Combine gives e.g. "<startup>\Pictures\58.jpg" for ID 58, overwriting any earlier
        ' photo for that ID. An empty ID box gives "\Pictures\.jpg".
        picOutput1.Image.Save(Path.Combine(Application.StartupPath, "Pictures", txtIDCust.Text & ".jpg"), Imaging.ImageFormat.Jpeg)

        myCam.closeCam()


    End Sub

    ''' <summary>
    ''' Location settings show page 7.
    ''' </summary>
    Private Sub cmdconfigurationlocation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdconfigurationlocation.Click
        Me.C1DockingTabPage1.Visible = False
        Me.C1DockingTabPage2.Visible = False
        Me.C1DockingTabPage3.Visible = False
        Me.C1DockingTabPage4.Visible = False
        Me.C1DockingTabPage5.Visible = False
        Me.C1DockingTabPage6.Visible = False
        Me.C1DockingTabPage7.Visible = True
        Me.C1DockingTabPage8.Visible = False
        Me.C1DockingTabPage9.Visible = False
        Me.C1DockingTabPage10.Visible = False
        Me.C1DockingTabPage11.Visible = False
        Me.C1DockingTabPage12.Visible = False
        Me.C1DockingTabPage13.Visible = False
        Me.C1DockingTabPage14.Visible = False
    End Sub

    ''' <summary>
    ''' Check-casher settings show page 8.
    ''' </summary>
    Private Sub cmdconfigurationcheckcasher_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdconfigurationcheckcasher.Click
        Me.C1DockingTabPage1.Visible = False
        Me.C1DockingTabPage2.Visible = False
        Me.C1DockingTabPage3.Visible = False
        Me.C1DockingTabPage4.Visible = False
        Me.C1DockingTabPage5.Visible = False
        Me.C1DockingTabPage6.Visible = False
        Me.C1DockingTabPage7.Visible = False
        Me.C1DockingTabPage8.Visible = True
        Me.C1DockingTabPage9.Visible = False
        Me.C1DockingTabPage10.Visible = False
        Me.C1DockingTabPage11.Visible = False
        Me.C1DockingTabPage12.Visible = False
        Me.C1DockingTabPage13.Visible = False
        Me.C1DockingTabPage14.Visible = False
    End Sub

    ''' <summary>
    ''' Transmitter settings show page 9.
    ''' </summary>
    Private Sub cmdconfigurationtransmitter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdconfigurationtransmitter.Click
        Me.C1DockingTabPage1.Visible = False
        Me.C1DockingTabPage2.Visible = False
        Me.C1DockingTabPage3.Visible = False
        Me.C1DockingTabPage4.Visible = False
        Me.C1DockingTabPage5.Visible = False
        Me.C1DockingTabPage6.Visible = False
        Me.C1DockingTabPage7.Visible = False
        Me.C1DockingTabPage8.Visible = False
        Me.C1DockingTabPage9.Visible = True
        Me.C1DockingTabPage10.Visible = False
        Me.C1DockingTabPage11.Visible = False
        Me.C1DockingTabPage12.Visible = False
        Me.C1DockingTabPage13.Visible = False
        Me.C1DockingTabPage14.Visible = False
    End Sub

    ''' <summary>
    ''' Finger-scanner settings show page 10 and also open the separate MainForm window.
    ''' </summary>
    Private Sub cmdconfigurationfingerscanner_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdconfigurationfingerscanner.Click
        Me.C1DockingTabPage1.Visible = False
        Me.C1DockingTabPage2.Visible = False
        Me.C1DockingTabPage3.Visible = False
        Me.C1DockingTabPage4.Visible = False
        Me.C1DockingTabPage5.Visible = False
        Me.C1DockingTabPage6.Visible = False
        Me.C1DockingTabPage7.Visible = False
        Me.C1DockingTabPage8.Visible = False
        Me.C1DockingTabPage9.Visible = False
        Me.C1DockingTabPage10.Visible = True
        Me.C1DockingTabPage11.Visible = False
        Me.C1DockingTabPage12.Visible = False
        Me.C1DockingTabPage13.Visible = False
        Me.C1DockingTabPage14.Visible = False
        MainForm.Show()
    End Sub

    ''' <summary>
    ''' Fee-table settings show page 11.
    ''' </summary>
    Private Sub cmdconfigurationfeetable_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdconfigurationfeetable.Click
        Me.C1DockingTabPage1.Visible = False
        Me.C1DockingTabPage2.Visible = False
        Me.C1DockingTabPage3.Visible = False
        Me.C1DockingTabPage4.Visible = False
        Me.C1DockingTabPage5.Visible = False
        Me.C1DockingTabPage6.Visible = False
        Me.C1DockingTabPage7.Visible = False
        Me.C1DockingTabPage8.Visible = False
        Me.C1DockingTabPage9.Visible = False
        Me.C1DockingTabPage10.Visible = False
        Me.C1DockingTabPage11.Visible = True
        Me.C1DockingTabPage12.Visible = False
        Me.C1DockingTabPage13.Visible = False
        Me.C1DockingTabPage14.Visible = False
    End Sub

    ''' <summary>
    ''' Setup shows page 12. Pages 13 and 14 are hidden by every handler here and never shown.
    ''' </summary>
    Private Sub cmdconfigurationsetup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdconfigurationsetup.Click
        Me.C1DockingTabPage1.Visible = False
        Me.C1DockingTabPage2.Visible = False
        Me.C1DockingTabPage3.Visible = False
        Me.C1DockingTabPage4.Visible = False
        Me.C1DockingTabPage5.Visible = False
        Me.C1DockingTabPage6.Visible = False
        Me.C1DockingTabPage7.Visible = False
        Me.C1DockingTabPage8.Visible = False
        Me.C1DockingTabPage9.Visible = False
        Me.C1DockingTabPage10.Visible = False
        Me.C1DockingTabPage11.Visible = False
        Me.C1DockingTabPage12.Visible = True
        Me.C1DockingTabPage13.Visible = False
        Me.C1DockingTabPage14.Visible = False

    End Sub

    ''' <summary>
    ''' Opens the About form modelessly through its default instance.
    ''' </summary>
    Private Sub cmdhelpabout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdhelpabout.Click
        frmAbout.Show()

    End Sub
    Private Sub txtCustomerNum_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub C1Sizer1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1Sizer1.Click

    End Sub

    Private Sub picOutput_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picOutput1.Click

    End Sub
    ''' <summary>
    ''' Opens the ID scanning form modelessly. F6 reaches it through FrmMain_KeyDown.
    ''' </summary>
    Private Sub cmdmainscanid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdmainscanid.Click
        frmDriversLScan.Show()
    End Sub

    Private Sub AxGrFingerXCtrl1_SensorPlug(ByVal sender As System.Object, ByVal e As AxGrFingerXLib._IGrFingerXCtrlEvents_SensorPlugEvent)

    End Sub

    Private Sub AxGrFingerXCtrl1_SensorPlug_1(ByVal sender As Object, ByVal e As AxGrFingerXLib._IGrFingerXCtrlEvents_SensorPlugEvent)

    End Sub

    ''' <summary>
    ''' Logs a finger placed on a sensor, using the sensor's ID in the message.
    ''' </summary>
    Private Sub AxGrFingerXCtrl1_FingerDown(ByVal sender As System.Object, ByVal e As AxGrFingerXLib._IGrFingerXCtrlEvents_FingerDownEvent) Handles AxGrFingerXCtrl1.FingerDown
        myUtil.WriteLog("Sensor: " + e.idSensor + ". Event: Finger Placed.")
    End Sub

    Private Sub AxGrFingerXCtrl1_FingerUp(ByVal sender As System.Object, ByVal e As AxGrFingerXLib._IGrFingerXCtrlEvents_FingerUpEvent) Handles AxGrFingerXCtrl1.FingerUp
        myUtil.WriteLog("Sensor: " + e.idSensor + ". Event: Finger removed.")
    End Sub

    ''' <summary>
    ''' Stores the acquired raw image and its size and resolution in myUtil.raw, where
    ''' PrintBiometricDisplay and ExtractTemplate can use it.
    ''' </summary>
    Private Sub AxGrFingerXCtrl1_ImageAcquired(ByVal sender As System.Object, ByVal e As AxGrFingerXLib._IGrFingerXCtrlEvents_ImageAcquiredEvent) Handles AxGrFingerXCtrl1.ImageAcquired
        myUtil.raw.height = e.height
        myUtil.raw.width = e.width
        myUtil.raw.res = e.res
        myUtil.raw.img = e.rawImage
        myUtil.WriteLog("Sensor: " + e.idSensor + ". Event: Image captured.")
        ' The display is drawn before extraction, with False and 0 here and True and -1 after a
        ' successful extraction.
        myUtil.PrintBiometricDisplay(False, 0)
        ' Enabling first matters because PerformClick raises Click only on a button that can be
        ' selected, so auto-extract would do nothing on a disabled button.
        Me.ExtractButton.Enabled = True
        ' With both boxes checked, extraction runs to completion before identification starts,
        ' because PerformClick runs the handler synchronously.
        If ckAutoExtract.Checked Then
            Me.ExtractButton.PerformClick()
        End If
        If ckBoxAutoIdentify.Checked Then
            Me.IdentifyButton.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Handles the SensorPlug event and starts capturing on the new sensor at once, so
    ''' ImageAcquired events follow without further steps.
    ''' </summary>
    Private Sub AxGrFingerXCtrl1_SensorPlug_2(ByVal sender As System.Object, ByVal e As AxGrFingerXLib._IGrFingerXCtrlEvents_SensorPlugEvent) Handles AxGrFingerXCtrl1.SensorPlug
        myUtil.WriteLog("Sensor: " + e.idSensor + ". Event: Plugged.")
        AxGrFingerXCtrl1.CapStartCapture(e.idSensor)
    End Sub

    ''' <summary>
    ''' Stops capture on the sensor that was removed.
    ''' </summary>
    Private Sub AxGrFingerXCtrl1_SensorUnplug(ByVal sender As System.Object, ByVal e As AxGrFingerXLib._IGrFingerXCtrlEvents_SensorUnplugEvent) Handles AxGrFingerXCtrl1.SensorUnplug
        myUtil.WriteLog("Sensor: " + e.idSensor + ". Event: Unplugged.")
        AxGrFingerXCtrl1.CapStopCapture(e.idSensor)
    End Sub

    ''' <summary>
    ''' Turns the stored raw image into a template and reacts to the result. Values of zero or more
    ''' count as success, and negative values are errors passed to myUtil.WriteError.
    ''' </summary>
    Private Sub ExtractButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtractButton.Click

        Dim ret As Integer = myUtil.ExtractTemplate()
        ' The quality message and the thumbs-up appear only while txtFirstName is enabled.
        ' Otherwise a successful extraction leaves the thumbs-up as it was.
        If (ret = GrFingerXLib.GRConstants.GR_BAD_QUALITY And Me.txtFirstName.Enabled = True) Then
            myUtil.WriteLog("Template extracted successfully. Bad quality.")
            Me.Picthumbsup.Visible = True
        ElseIf (ret = GrFingerXLib.GRConstants.GR_MEDIUM_QUALITY And Me.txtFirstName.Enabled = True) Then
            myUtil.WriteLog("Template extracted successfully. Medium quality.")
            Me.Picthumbsup.Visible = True
        ElseIf (ret = GrFingerXLib.GRConstants.GR_HIGH_QUALITY And Me.txtFirstName.Enabled = True) Then
            myUtil.WriteLog("Template extracted successfully. High quality.")
            Me.Picthumbsup.Visible = True

        End If
        ' On success the display is redrawn and Extract stays disabled until the next
        ' ImageAcquired enables it. On failure the error is logged and the thumbs-up hidden.
        If ret >= 0 Then
            myUtil.PrintBiometricDisplay(True, -1)
            Me.ExtractButton.Enabled = False

        Else
            myUtil.WriteError(ret)
            Me.Picthumbsup.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Jumps to the first record without clearing scrMode_frmdbo_CustData, as the First toolbar
    ''' button also does.
    ''' </summary>
    Private Sub cmdmainfirst_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdmainfirst.Click
        FirstRecord()
    End Sub

    ''' <summary>
    ''' The button's position in the toolbar picks the action, so reordering buttons changes what
    ''' each one does. A button not in the toolbar gives -1 and nothing happens.
    ''' </summary>
    Private Sub rightToolBar_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles rightToolBar.ButtonClick
        Select Case rightToolBar.Buttons.IndexOf(e.Button)
            Case 0 'Save
                ' Cleared first so that only SaveAction setting it True counts as a save.
                recordSaved = False
                SaveAction()
                ' On a failed save the mode, e.g. "Add", is kept so the user can correct the
                ' fields and save again.
                If Not recordSaved Then Exit Sub
                scrMode_frmdbo_CustData = ""

            ' Cancel, Next and Last all clear the mode before acting.
            Case 1 'Cancel
                scrMode_frmdbo_CustData = ""
                CancelAction()
            Case 2 'Next
                scrMode_frmdbo_CustData = ""
                NextRecord()
            Case 3 'Last
                scrMode_frmdbo_CustData = ""
                LastRecord()
        End Select
    End Sub
    ''' <summary>
    ''' Position-driven like the right toolbar. Index 0 goes to FirstRecord, 1 to PreviousRecord, 2
    ''' to AddAction and 3 to DeleteAction.
    ''' </summary>
    Private Sub leftToolBar_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles leftToolBar.ButtonClick
        Select Case leftToolBar.Buttons.IndexOf(e.Button)
            Case 0 'First
                FirstRecord()
            Case 1 'Previous
                scrMode_frmdbo_CustData = ""
                PreviousRecord()
            ' The mode is set to "Add" before AddAction runs, so anything it calls sees it. With
            ' an identity value of 1, findNextID then shows current plus increment instead of the
            ' current value.
            Case 2 'Add
                scrMode_frmdbo_CustData = "Add"
                AddAction()
            Case 3 'Delete
                scrMode_frmdbo_CustData = ""
                DeleteAction()
        End Select
    End Sub
    ''' <summary>
    ''' Forward, Last and Back mirror the toolbar buttons and also clear the mode.
    ''' </summary>
    Private Sub cmdmainforward_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdmainforward.Click
        scrMode_frmdbo_CustData = ""
        NextRecord()
    End Sub

    Private Sub cmdmainlast_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdmainlast.Click
        scrMode_frmdbo_CustData = ""
        LastRecord()

    End Sub

    Private Sub cmdmainback_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdmainback.Click
        scrMode_frmdbo_CustData = ""
        PreviousRecord()

    End Sub


    ''' <summary>
    ''' Reuses the toolbar path by sending newButton. It reaches the Add case only while newButton
    ''' sits at index 2 of leftToolBar.
    ''' </summary>
    Private Sub cmdmainadd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdmainadd.Click
        leftToolBar_ButtonClick(leftToolBar, New ToolBarButtonClickEventArgs(newButton))
    End Sub

    ''' <summary>
    ''' Edit only sets the mode and enables the inputs. Nothing is written until Save (cmdmainupdate
    ''' or F4).
    ''' </summary>
    Private Sub cmdmainedit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdmainedit.Click
        scrMode_frmdbo_CustData = "Edit"
        InputEnable()
    End Sub

    ''' <summary>
    ''' Update goes through the right toolbar's Save case, so it keeps the recordSaved check and
    ''' mode handling, and depends on okButton being at index 0.
    ''' </summary>
    Private Sub cmdmainupdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdmainupdate.Click
        rightToolBar_ButtonClick(rightToolBar, New ToolBarButtonClickEventArgs(okButton))
    End Sub

    ''' <summary>
    ''' Cancel depends on notOkButton being at index 1 of rightToolBar.
    ''' </summary>
    Private Sub cmdcancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdcancel.Click
        rightToolBar_ButtonClick(rightToolBar, New ToolBarButtonClickEventArgs(notOkButton))
    End Sub

    ''' <summary>
    ''' Delete depends on deleteButton being at index 3 of leftToolBar and clears the mode there.
    ''' </summary>
    Private Sub cmdMainDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdMainDelete.Click
        leftToolBar_ButtonClick(leftToolBar, New ToolBarButtonClickEventArgs(deleteButton))
    End Sub

    ''' <summary>
    ''' Shows the column chooser, the operator box and the filter toolbar. They stay visible until
    ''' other code hides them.
    ''' </summary>
    Private Sub cmdmainsearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdmainsearch.Click
        cmbSelect.Visible = True
        cmbCondition.Visible = True
        topToolBar.Visible = True
    End Sub

    ''' <summary>
    ''' Removes any filter through filterAllRec, the same call as the filter toolbar's All button.
    ''' </summary>
    Private Sub cmdshowall_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdshowall.Click
        filterAllRec()
    End Sub

    ''' <summary>
    ''' Index 0 builds and applies a filter and index 3 shows all records. Any other button position
    ''' does nothing.
    ''' </summary>
    Private Sub topToolBar_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles topToolBar.ButtonClick
        Select Case topToolBar.Buttons.IndexOf(e.Button)
            Case 0 'Filter
                ' Passes four column names, the chosen column, schema, table, operator and value
                ' to CL.getMoreString to build strSQL. A birth date is sent as MM/dd/yy, e.g. 3
                ' April 1985 becomes "04/03/85"; other columns send the typed text.
                strSQL = CL.getMoreString("GoodStanding, ", "BirthDate, ", "IDCust, ", "TransactionAmount, ", cmbSelectValue, "dbo", "CustData", cmbCondition.Text, IIf(cmbSelectValue = "BirthDate", Format(dtS.Value, "MM/dd/yy"), txtFilter.Text), "", "", "", "")
                ' strSQL must be set before filterRec runs, and CurrentRecord then refreshes the
                ' shown record from the filtered set.
                filterRec()
                CurrentRecord()
            Case 3 'All
                filterAllRec()
        End Select
    End Sub

    ''' <summary>
    ''' Function keys reuse the button handlers, so F1 to F7 behave like Add, Cancel, Edit, Update,
    ''' Search, Scan ID and Cash Check. The form sees keys pressed in child controls only if its
    ''' KeyPreview is on.
    ''' </summary>
    Private Sub FrmMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F1 : cmdmainadd_Click(sender, e)
            Case Keys.F2 : cmdcancel_Click(sender, e)
            Case Keys.F3 : cmdmainedit_Click(sender, e)
            Case Keys.F4 : cmdmainupdate_Click(sender, e)
            Case Keys.F5 : cmdmainsearch_Click(sender, e)
            Case Keys.F6 : cmdmainscanid_Click(sender, e)
            Case Keys.F7 : cmdmaincashcheck_Click(sender, e)
        End Select
    End Sub

    ''' <summary>
    ''' The customer ID is copied into the cash-check form before Show, so that form has it when it
    ''' opens.
    ''' </summary>
    Private Sub cmdmaincashcheck_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdmaincashcheck.Click
        FrmCashCheck.txtCustID.Text = txtIDCust.Text
        FrmCashCheck.Show()
    End Sub

    ''' <summary>
    ''' Reloads CustData from the database, discarding unsaved grid changes.
    ''' </summary>
    Private Sub cmdcustomersupdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdcustomersupdate.Click
        Me.CustDataTableAdapter1.Fill(Me.CustomerDataSQLDataSet1.CustData)
    End Sub

    ''' <summary>
    ''' EndEdit commits the row being edited to the DataTable first; without it, Update would not
    ''' send that row.
    ''' </summary>
    Private Sub cmdcheckfileupdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdcheckfileupdate.Click
        Me.CheckMaintananceBindingSource.EndEdit()
        Me.CheckMaintananceTableAdapter.Update(Me.CustomerDataSQLDataSet.CheckMaintanance)
    End Sub

    ''' <summary>
    ''' Points the report at the program's connection string before display, so it reads the same
    ''' database as the rest of the form.
    ''' </summary>
    Private Sub cmdreportscustomerreport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdreportscustomerreport.Click
        CustomerReport.DataSource.ConnectionString = strSQLCnxn
        C1PrintPreviewControl1.Document = CustomerReport
    End Sub

    ''' <summary>
    ''' The daily report gets the same connection string before it is handed to the preview control.
    ''' </summary>
    Private Sub cmdreportsdailyreport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdreportsdailyreport.Click
        CheckReport.DataSource.ConnectionString = strSQLCnxn
        C1PrintPreviewControl1.Document = CheckReport
    End Sub

    ''' <summary>
    ''' Opens the ASCII input form modelessly.
    ''' </summary>
    Private Sub cmdreportsftbreport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdreportsftbreport.Click
        frmAsciiInput.Show()
    End Sub

    ''' <summary>
    ''' Location, check-casher and transmitter saves each commit the pending edit with EndEdit, then
    ''' push the table's changes through its adapter.
    ''' </summary>
    Private Sub cmdLocAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLocAdd.Click
        Me.LocationInfoBindingSource.EndEdit()
        Me.LocationInfoTableAdapter.Update(Me.CustomerDataSQLDataSet.LocationInfo)
    End Sub

    Private Sub cmdcasheradd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdcasheradd.Click
        Me.CheckCasherBindingSource.EndEdit()
        Me.Check_CasherTableAdapter.Update(Me.CustomerDataSQLDataSet.Check_Casher)
    End Sub

    Private Sub cmdtransadd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdtransadd.Click
        Me.TransmitterBindingSource.EndEdit()
        Me.TransmitterTableAdapter.Update(Me.CustomerDataSQLDataSet.Transmitter)
    End Sub

    ''' <summary>
    ''' Shows the help page first, then loads the HTML help file from the Help folder beside the
    ''' executable into the browser.
    ''' </summary>
    Private Sub cmdhelponlinehelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdhelponlinehelp.Click
        rtabhelp_Select(sender, e)
        WebBrowser1.Navigate(Application.StartupPath & "\Help\ObviVik.htm")
    End Sub

    ''' <summary>
    ''' These handlers have empty bodies, so the clicks they handle do nothing.
    ''' </summary>
    Private Sub C1FlexGrid1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1FlexGrid1.Click

    End Sub

    Private Sub C1StatusBar1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1StatusBar1.Click

    End Sub

    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub RibbonGroup112_DialogLauncherClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonGroup112.DialogLauncherClick

    End Sub

    Private Sub RibbonGroup1121_DialogLauncherClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonGroup1121.DialogLauncherClick

    End Sub


End Class
