' Adds, updates, deletes and loads customer rows in the CustData table for this form, using shared
' connection, command and reader fields that each method rebuilds from strSQLCnxn. The screen mode
' string decides whether SaveAction inserts or updates. PopulateRecord loads the row keyed by
' searchKeyCustData0, copies its columns into the input controls, shows the customer's picture and
' keeps the row's upsize_ts value in binaryData, which SaveAction binds later as the concurrency
' check in Edit mode. DeleteAction removes the customer and its Enroll rows, then reloads the key
' list and moves to the first record. filterRec and filterAllRec reload the keys and show the
' first one when any exist.
Imports System.IO
Imports System.Data.SqlClient

Partial Public Class FrmMain
    Inherits C1.Win.C1Ribbon.C1RibbonForm


    ''' <summary>
    ''' Builds one parameterized command from the screen mode and the input controls, runs it on a
    ''' fresh connection, and reports the result in a message box, calling CancelAction after a
    ''' successful add, a delete or any edit attempt. SQLCnx and SQLCmd are form-level fields, so
    ''' each call replaces whatever they held before.
    ''' </summary>
    Private Sub SaveAction()


        '**********************************************************************
        '   Main Save Routine for CustData
        '**********************************************************************


        '   No Validation Required

        Me.Cursor = Cursors.WaitCursor
        ' The connection is created here but opened only after every parameter is bound, so the
        ' early Exit Sub for a bad amount never leaves an open connection behind.
        SQLCnx = New SqlConnection(strSQLCnxn)
        SQLCmd = New SqlCommand
        With SQLCmd
            .Connection = SQLCnx
            .CommandType = CommandType.Text

            ' Add and Copy share the same INSERT. IDCust is not in its column list, so no key
            ' value is sent with a new row.
            If scrMode_frmdbo_CustData = "Add" Or scrMode_frmdbo_CustData = "Copy" Then
                '   Add and Copy Mode
                .CommandText = " INSERT INTO [dbo].[CustData] " & _
                                " ( " & _
                                "[FirstName], " & _
                                "[LastName], " & _
                                "[BirthDate], " & _
                                "[Phone], " & _
                                "[Address], " & _
                                "[City], " & _
                                "[State], " & _
                                "[ZipCode], " & _
                                "[Social], " & _
                                "[GoodStanding], " & _
                                "[Comments], " & _
                                "[Picture], " & _
                                "[StateID], " & _
                                "[FingerID], " & _
                                "[TypeofIdentification], " & _
                                "[IdentificationNumber], " & _
                                "[TransactionAmount], " & _
                                "[MiddleInitial], " & _
                                "[SuiteNumber], " & _
                                "[Class], " & _
                                "[Sex], " & _
                                "[Height], " & _
                                "[Weight]" & _
                                ") " & _
                                " VALUES ( " & _
                                " @FirstName, " & _
                                " @LastName, " & _
                                " @BirthDate, " & _
                                " @Phone, " & _
                                " @Address, " & _
                                " @City, " & _
                                " @State, " & _
                                " @ZipCode, " & _
                                " @Social, " & _
                                " @GoodStanding, " & _
                                " @Comments, " & _
                                " @Picture, " & _
                                " @StateID, " & _
                                " @FingerID, " & _
                                " @TypeofIdentification, " & _
                                " @IdentificationNumber, " & _
                                " @TransactionAmount, " & _
                                " @MiddleInitial, " & _
                                " @SuiteNumber, " & _
                                " @Class, " & _
                                " @Sex, " & _
                                " @Height, " & _
                                " @Weight " & _
                                " )"
            End If

            ' Every mode other than "Add" and "Copy" gets this text. It needs @IDCust and @upsize_ts,
            ' and both are bound only when the mode is "Edit".
            If scrMode_frmdbo_CustData <> "Add" And scrMode_frmdbo_CustData <> "Copy" Then
                '   Edit Mode
                .CommandText = " UPDATE [dbo].[CustData] SET " & _
                                " [FirstName] = @FirstName, " & _
                                " [LastName] = @LastName, " & _
                                " [BirthDate] = @BirthDate, " & _
                                " [Phone] = @Phone, " & _
                                " [Address] = @Address, " & _
                                " [City] = @City, " & _
                                " [State] = @State, " & _
                                " [ZipCode] = @ZipCode, " & _
                                " [Social] = @Social, " & _
                                " [GoodStanding] = @GoodStanding, " & _
                                " [Comments] = @Comments, " & _
                                " [Picture] = @Picture, " & _
                                " [StateID] = @StateID, " & _
                                " [FingerID] = @FingerID, " & _
                                " [TypeofIdentification] = @TypeofIdentification, " & _
                                " [IdentificationNumber] = @IdentificationNumber, " & _
                                " [TransactionAmount] = @TransactionAmount, " & _
                                " [MiddleInitial] = @MiddleInitial, " & _
                                " [SuiteNumber] = @SuiteNumber, " & _
                                " [Class] = @Class, " & _
                                " [Sex] = @Sex, " & _
                                " [Height] = @Height, " & _
                                " [Weight] = @Weight " & _
                                " WHERE IDCust = @IDCust " & _
                                " AND  [upsize_ts] = @upsize_ts "


            End If

            ' In Delete mode only the key is bound and none of the field parameters are. An empty
            ' ID box is sent as the integer 0; otherwise the box text itself is sent as a string.
            If scrMode_frmdbo_CustData = "Delete" Then
                Dim prmIDcust As New SqlParameter("@IDCust", IIf(txtIDCust.Text = "", 0, txtIDCust.Text))
                .Parameters.Add(prmIDcust)
            Else
                ' Only Edit binds @IDCust here, because the INSERT text used by Add and Copy has
                ' no such parameter.
                If scrMode_frmdbo_CustData = "Edit" Then
                    Dim prmIDCust1 As New SqlParameter("@IDCust", IIf(txtIDCust.Text = "", 0, txtIDCust.Text))
                    .Parameters.Add(prmIDCust1)
                End If
                ' Most fields are sent as the raw box text, so each parameter's type is inferred
                ' from a String value and no formatting is checked on the client.
                Dim prmFirstName As New SqlParameter("@FirstName", txtFirstName.Text)
                .Parameters.Add(prmFirstName)
                Dim prmLastName As New SqlParameter("@LastName", txtLastName.Text)
                .Parameters.Add(prmLastName)
                Dim prmBirthDate As New SqlParameter("@BirthDate", txtBirthDate.Text)
                .Parameters.Add(prmBirthDate)
                Dim prmPhone As New SqlParameter("@Phone", txtPhone.Text)
                .Parameters.Add(prmPhone)
                Dim prmAddress As New SqlParameter("@Address", txtAddress.Text)
                .Parameters.Add(prmAddress)
                Dim prmCity As New SqlParameter("@City", txtCity.Text)
                .Parameters.Add(prmCity)
                Dim prmState As New SqlParameter("@State", txtState.Text)
                .Parameters.Add(prmState)
                Dim prmZipCode As New SqlParameter("@ZipCode", txtZipCode.Text)
                .Parameters.Add(prmZipCode)
                Dim prmSocial As New SqlParameter("@Social", txtSocial.Text)
                .Parameters.Add(prmSocial)
                ' The check box state goes as a Boolean, so this parameter is inferred as a bit
                ' rather than text.
                Dim prmGoodStanding As New SqlParameter("@GoodStanding", txtGoodStanding.Checked)
                .Parameters.Add(prmGoodStanding)
                Dim prmComments As New SqlParameter("@Comments", txtComments.Text)
                .Parameters.Add(prmComments)
                Dim prmPicture As New SqlParameter("@Picture", txtPicture.Text)
                .Parameters.Add(prmPicture)
                Dim prmStateID As New SqlParameter("@StateID", txtStateID.Text)
                .Parameters.Add(prmStateID)
                Dim prmFingerID As New SqlParameter("@FingerID", txtFingerID.Text)
                .Parameters.Add(prmFingerID)
                Dim prmTypeofIdentification As New SqlParameter("@TypeofIdentification", txtTypeofIdentification.Text)
                .Parameters.Add(prmTypeofIdentification)
                Dim prmIdentificationNumber As New SqlParameter("@IdentificationNumber", txtIdentificationNumber.Text)
                .Parameters.Add(prmIdentificationNumber)
                ' An empty box is saved as 0. The box takes digits and one point, so "12.50" is
                ' 12.50 under any culture. Text that is not such a number is refused and the
                ' screen stays as it is.
                Dim decTransactionAmount As Decimal
                ' Besides the existing rule, the style allows only digits and a point: "-3" and
                ' "1,250.00" both fail, because neither a sign nor a thousands separator is
                ' accepted.
                If Not Decimal.TryParse(IIf(txtTransactionAmount.Text = "", "0", txtTransactionAmount.Text), Globalization.NumberStyles.AllowDecimalPoint, Globalization.CultureInfo.InvariantCulture, decTransactionAmount) Then
                    ' The cursor is reset by hand because Exit Sub skips the reset further down;
                    ' the connection has not been opened yet at this point.
                    Me.Cursor = Cursors.Default
                    MsgBox(" Transaction Amount is not a number! ", MsgBoxStyle.Exclamation, " Transaction Amount ")
                    Exit Sub
                End If
                ' The parsed Decimal is bound instead of the box text, so the server receives a
                ' decimal value and not a string.
                Dim prmTransactionAmount As New SqlParameter("@TransactionAmount", decTransactionAmount)
                .Parameters.Add(prmTransactionAmount)
                Dim prmMiddleInitial As New SqlParameter("@MiddleInitial", txtMiddleInitial.Text)
                .Parameters.Add(prmMiddleInitial)
                Dim prmSuiteNumber As New SqlParameter("@SuiteNumber", txtSuiteNumber.Text)
                .Parameters.Add(prmSuiteNumber)
                Dim prmClass As New SqlParameter("@Class", txtClass.Text)
                .Parameters.Add(prmClass)
                Dim prmSex As New SqlParameter("@Sex", txtSex.Text)
                .Parameters.Add(prmSex)
                Dim prmHeight As New SqlParameter("@Height", txtHeight.Text)
                .Parameters.Add(prmHeight)
                Dim prmWeight As New SqlParameter("@Weight", txtWeight.Text)
                .Parameters.Add(prmWeight)
                If scrMode_frmdbo_CustData = "Edit" Then
                    '   Concurrency Checking
                    Dim prmConcurrency As New SqlParameter("@upsize_ts", binaryData)
                    .Parameters.Add(prmConcurrency)
                End If
            End If


            Me.Cursor = Cursors.WaitCursor
            SQLCnx.Open()

            ' Delete asks for confirmation only after the connection is open; answering No just
            ' restores the cursor, and the shared cleanup below still closes the connection.
            If scrMode_frmdbo_CustData = "Delete" Then
                Dim msgResult As MsgBoxResult
                msgResult = MsgBox(" Are you sure? Delete this record? ", MsgBoxStyle.YesNo, " Confirm ")
                If msgResult = MsgBoxResult.Yes Then
                    With SQLCmd
                        Try
                            ' ExecuteNonQuery returns the number of rows affected, which is kept
                            ' in CmdResults.
                            CmdResults = .ExecuteNonQuery
                            Me.Cursor = Cursors.Default
                            If scrMode_frmdbo_CustData = "Delete" Then
                                MsgBox(" Record successfully deleted! ", MsgBoxStyle.Information, " Success ")
                                CancelAction()
                            End If
                        Catch ex As SqlException
                            ' Joins every SqlError into one message, each prefixed with " : "; two
                            ' errors A and B give " : A : B".
                            Dim msg As String = ""
                            For Each err As SqlError In ex.Errors
                                msg += " : " & err.Message
                            Next
                            MsgBox(msg, vbCritical, "SQL Error")
                        End Try
                    End With
                Else
                    Me.Cursor = Cursors.Default
                End If
            Else
                ' Add, Copy and Edit all take this branch.
                With SQLCmd
                    Try
                        CmdResults = .ExecuteNonQuery
                        Me.Cursor = Cursors.Default
                        ' Add and Copy report success as soon as the statement runs without an
                        ' exception; CmdResults is not checked for them.
                        If scrMode_frmdbo_CustData = "Add" Or scrMode_frmdbo_CustData = "Copy" Then
                            MsgBox(" Record successfully added! ", MsgBoxStyle.Information, " Success ")
                            CancelAction()
                        End If
                        If scrMode_frmdbo_CustData = "Edit" Then
                            ' No row changed means another user changed the record since it was
                            ' read (its stamp differs), so the edits were not saved.
                            If CmdResults = 0 Then
                                MsgBox(" Record was changed by another user! Your changes were not saved. ", MsgBoxStyle.Exclamation, " Not Saved ")
                            Else
                                MsgBox(" Record successfully updated! ", MsgBoxStyle.Information, " Success ")
                            End If
                            ' CancelAction runs after an Edit whether or not a row changed, so a
                            ' rejected edit is dropped from the screen as well.
                            CancelAction()
                        End If
                    Catch ex As SqlException
                        Dim msg As String = ""
                        For Each err As SqlError In ex.Errors
                            msg += " : " & err.Message
                        Next
                        MsgBox(msg, vbCritical, "SQL Error")
                    End Try
                End With
            End If

            ' Every path reaches this cleanup, including a caught SqlException and a declined
            ' delete, so recordSaved is set True in each of those cases too.
            SQLCmd = Nothing

            SQLCnx.Close()
            Me.Cursor = Cursors.Default
            recordSaved = True

        End With
    End Sub


    ''' <summary>
    ''' Asks for confirmation, points searchKeyCustData0 at the matching key in arrKey, deletes the
    ''' CustData row and then its Enroll rows on one command, removes the customer's FingerScan
    ''' image, and reloads the key list before moving to the first record.
    ''' </summary>
    Private Sub DeleteAction()

        Dim msgResult As MsgBoxResult
        msgResult = MsgBox(" Are you sure? Delete this record? ", MsgBoxStyle.YesNo, " Confirm ")
        If msgResult = MsgBoxResult.Yes Then
            ' Scans the first row of arrKey for the ID shown on screen. Setting x to recCount ends
            ' the loop after a match: with recCount 5 and a match at x = 2, x becomes 5, Next
            ' makes it 6, and the loop stops.
            For x = 0 To recCount - 1
                If arrKey(0, x).ToString = txtIDCust.Text Then
                    If firstRec0 = txtIDCust.Text Then
                        searchKeyCustData0 = arrKey(0, x)
                        x = recCount
                    Else
                        If lastRec0 = txtIDCust.Text Then
                            searchKeyCustData0 = arrKey(0, x)
                            x = recCount
                        Else
                            searchKeyCustData0 = arrKey(0, x)
                            x = recCount
                        End If
                    End If
                End If
            Next x


            SQLCnx = New SqlConnection(strSQLCnxn)
            SQLCmd = New SqlCommand
            With SQLCmd
                .Connection = SQLCnx
                .CommandType = CommandType.Text

                .CommandText = " DELETE FROM [dbo].[CustData] " & _
                                " WHERE IDCust = @IDCust "
                ' As in SaveAction, an empty ID box is sent as the integer 0, and any other text
                ' is sent as a string.
                Dim prmIDCust As New SqlParameter("@IDCust", IIf(txtIDCust.Text = "", 0, txtIDCust.Text))
                .Parameters.Add(prmIDCust)

                Me.Cursor = Cursors.WaitCursor
                SQLCnx.Open()

                With SQLCmd
                    Try
                        CmdResults = .ExecuteNonQuery
                        ' The same command object is reused, with only its text replaced. The
                        ' earlier @IDCust stays in the parameter collection, so the new text uses
                        ' its own name, @IDCust1. If the first DELETE raises a SqlException, this
                        ' DELETE and the file removal are both skipped.
                        .CommandText = " DELETE FROM [dbo].[Enroll] " & _
                        " WHERE IDCust = @IDCust1 "
                        Dim prmIDCust1 As New SqlParameter("@IDCust1", IIf(txtIDCust.Text = "", 0, txtIDCust.Text))
                        .Parameters.Add(prmIDCust1)
                        CmdResults = .ExecuteNonQuery
                        ' Delete the current record and the associated picture
                        If File.Exists(Application.StartupPath & "\FingerScan\" & txtIDCust.Text & ".jpg") Then
                            ' The file is found by the customer ID inside the FingerScan folder
                            ' under the program's startup path.
                            File.Delete(Application.StartupPath & "\FingerScan\" & txtIDCust.Text & ".jpg")
                        End If
                        Me.Cursor = Cursors.Default
                        ' The success message and CancelAction depend on the screen mode being
                        ' "Delete"; in any other mode the rows are still removed, but nothing is
                        ' shown.
                        If scrMode_frmdbo_CustData = "Delete" Then
                            MsgBox(" Record successfully deleted! ", MsgBoxStyle.Information, " Success ")
                            CancelAction()
                        End If
                    Catch ex As SqlException
                        Dim msg As String = ""
                        For Each err As SqlError In ex.Errors
                            msg += " : " & err.Message
                        Next
                        MsgBox(msg, vbCritical, "SQL Error")
                    End Try
                End With

                SQLCmd = Nothing

                SQLCnx.Close()
                ' The keys are reloaded so navigation no longer holds the removed ID. FirstRecord
                ' runs after this whether or not the deletes succeeded.
                GetDataSet()
                FirstRecord()


            End With
        End If

    End Sub


    ''' <summary>
    ''' Only the exact label text "Record : 0 / 0" selects the empty case. Any other label, such as
    ''' "Record : 3 / 10", moves to the last record before the inputs are cleared.
    ''' </summary>
    Private Sub AddAction()

        ' First, be sure to go to the last record in the dataset before actually
        ' adding a record.

        If recordLabel.Text <> "Record : 0 / 0" Then
            LastRecord()
        Else
            searchKeyCustData0 = lastRec0
            findNextID()
        End If


        ClearAction()
        InputEnable()
        findNextID()

    End Sub

    ''' <summary>
    ''' Reloads the keys through GetDataSet. When at least one key exists, it shows arrKey(0, 0) and
    ''' enables the navigation controls; with no keys, it focuses the first-name box and disables
    ''' the ID box.
    ''' </summary>
    Sub filterRec()

        GetDataSet()

        If recCount > 0 Then
            searchKeyCustData0 = arrKey(0, 0)
            PopulateRecord()
            CurrentRecord()
            leftToolBar.Enabled = True
            rightToolBar.Enabled = True
            recordLabel.Enabled = True
        Else
            txtFirstName.Focus()
            txtIDCust.Enabled = False
        End If

    End Sub
    Sub filterAllRec()

        ' Same as filterRec, but the keys come from GetAllDataSet.
        GetAllDataSet()

        ' When recCount is zero, the controls are not cleared here, so whatever they already hold
        ' stays on the screen.
        If recCount > 0 Then
            searchKeyCustData0 = arrKey(0, 0)
            PopulateRecord()
            CurrentRecord()
            leftToolBar.Enabled = True
            rightToolBar.Enabled = True
            recordLabel.Enabled = True
        Else
            txtFirstName.Focus()
            txtIDCust.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Reads the CustData row whose IDCust equals searchKeyCustData0 and copies each column into
    ''' its control, turning a DBNull into an empty string. It also fills DetailsAmounts for that
    ''' customer and keeps upsize_ts in binaryData, which SaveAction needs for an Edit.
    ''' </summary>
    Sub PopulateRecord()


        ' when going from database images to a temporary one to store it.
        Dim tempImageFile As String = Path.Combine(Application.StartupPath, "Pictures", "TempPic.jpg")
        Dim customerImageFile As String

        SQLCnx = New SqlConnection(strSQLCnxn)
        SQLCmd = New SqlCommand
        SQLCmd.Connection = SQLCnx
        With SQLCmd
            .CommandText = "SELECT * FROM [dbo].[CustData] Where  [IDCust] = @IDCust"
            Dim prmIDCust As New SqlParameter("@IDCust", searchKeyCustData0)
            .Parameters.Add(prmIDCust)
            .CommandType = CommandType.Text
            Try
                SQLCnx.Open()
                ' CloseConnection makes closing the reader close the connection as well; the Close
                ' in Finally then has no effect on an already closed connection.
                SQLDtR = .ExecuteReader(CommandBehavior.CloseConnection)

                ' If no row has the key, the loop body never runs, so the controls and binaryData
                ' keep the values of the previous record.
                While SQLDtR.Read()
                    ' The Object from the reader is converted to String on assignment, so an
                    ' IDCust of 42 is shown as "42".
                    txtIDCust.Text = IIf(SQLDtR("IDCust") Is DBNull.Value, "", SQLDtR("IDCust"))
                    txtFirstName.Text = IIf(SQLDtR("FirstName") Is DBNull.Value, "", SQLDtR("FirstName"))
                    txtLastName.Text = IIf(SQLDtR("LastName") Is DBNull.Value, "", SQLDtR("LastName"))
                    txtBirthDate.Text = IIf(SQLDtR("BirthDate") Is DBNull.Value, "", SQLDtR("BirthDate"))
                    txtPhone.Text = IIf(SQLDtR("Phone") Is DBNull.Value, "", SQLDtR("Phone"))
                    txtAddress.Text = IIf(SQLDtR("Address") Is DBNull.Value, "", SQLDtR("Address"))
                    txtCity.Text = IIf(SQLDtR("City") Is DBNull.Value, "", SQLDtR("City"))
                    txtState.Text = IIf(SQLDtR("State") Is DBNull.Value, "", SQLDtR("State"))
                    txtZipCode.Text = IIf(SQLDtR("ZipCode") Is DBNull.Value, "", SQLDtR("ZipCode"))
                    txtSocial.Text = IIf(SQLDtR("Social") Is DBNull.Value, "", SQLDtR("Social"))
                    ' Unlike the text fields, GoodStanding goes straight through CBool. A NULL
                    ' here throws InvalidCastException, which lands in the Catch below, so none of
                    ' the later columns are filled.
                    txtGoodStanding.Checked = CBool(SQLDtR("GoodStanding"))
                    txtComments.Text = IIf(SQLDtR("Comments") Is DBNull.Value, "", SQLDtR("Comments"))
                    txtPicture.Text = IIf(SQLDtR("Picture") Is DBNull.Value, "", SQLDtR("Picture"))

                    'set image picture file
                    'check for ID.jpg
                    customerImageFile = Application.StartupPath & "\Pictures\" & txtIDCust.Text & ".jpg"

                    ' The picture is looked up by ID in the Pictures folder, e.g. Pictures\42.jpg
                    ' for ID 42.
                    If File.Exists(customerImageFile) Then
                        If picOutput1.Image IsNot Nothing Then
                            ' The old image is disposed before it is replaced, which frees its
                            ' GDI+ resources instead of leaving them until collection.
                            picOutput1.Image.Dispose()
                        End If
                        ' The file is copied to TempPic.jpg because Image.FromFile keeps its
                        ' source file locked. Drawing from a copy, then copying into a new Bitmap
                        ' and disposing the loaded image, leaves no lock on either file.
                        File.Copy(customerImageFile, tempImageFile, True)
                        ' Mono's libgdiplus paints a 24-bit image read from a file black when it is drawn
                        ' at its own size, and a photo saved from this box has the box's size. A 32-bit
                        ' copy paints, so the photo is shown through one.
                        Using img As Image = Image.FromFile(tempImageFile)
                            picOutput1.Image = New Bitmap(img)
                        End Using
                    Else
                        If picOutput1.Image IsNot Nothing Then
                            picOutput1.Image.Dispose()
                        End If

                        ' With no picture file for this ID, the box is cleared so the previous
                        ' customer's photo does not remain on screen.
                        picOutput1.Image = Nothing

                    End If

                    txtStateID.Text = IIf(SQLDtR("StateID") Is DBNull.Value, "", SQLDtR("StateID"))
                    txtFingerID.Text = IIf(SQLDtR("FingerID") Is DBNull.Value, "", SQLDtR("FingerID"))
                    txtTypeofIdentification.Text = IIf(SQLDtR("TypeofIdentification") Is DBNull.Value, "", SQLDtR("TypeofIdentification"))
                    txtIdentificationNumber.Text = IIf(SQLDtR("IdentificationNumber") Is DBNull.Value, "", SQLDtR("IdentificationNumber"))
                    ' The amount is written with the invariant culture, so a stored 12.5 shows as
                    ' "12.5", which is text the invariant parse in SaveAction accepts again.
                    txtTransactionAmount.Text = IIf(SQLDtR("TransactionAmount") Is DBNull.Value, "", Convert.ToString(SQLDtR("TransactionAmount"), Globalization.CultureInfo.InvariantCulture))
                    txtMiddleInitial.Text = IIf(SQLDtR("MiddleInitial") Is DBNull.Value, "", SQLDtR("MiddleInitial"))
                    txtSuiteNumber.Text = IIf(SQLDtR("SuiteNumber") Is DBNull.Value, "", SQLDtR("SuiteNumber"))
                    txtClass.Text = IIf(SQLDtR("Class") Is DBNull.Value, "", SQLDtR("Class"))
                    txtSex.Text = IIf(SQLDtR("Sex") Is DBNull.Value, "", SQLDtR("Sex"))
                    txtHeight.Text = IIf(SQLDtR("Height") Is DBNull.Value, "", SQLDtR("Height"))
                    txtWeight.Text = IIf(SQLDtR("Weight") Is DBNull.Value, "", SQLDtR("Weight"))

                    ' Fills the DetailsAmounts table for the ID just shown. CInt needs a numeric
                    ' ID, which the IDCust column supplies here.
                    Me.DetailsAmountsTableAdapter.Fill(Me.CustomerDataSQLDataSet.DetailsAmounts, CInt(txtIDCust.Text))

                    '   Concurrency Checking
                    binaryData = SQLDtR("upsize_ts")
                End While
                SQLDtR.Close()

            Catch ex As Exception
                ' Any failure, from SQL, file access or a cast, only shows its message. Finally
                ' still clears the command and closes the connection.
                MsgBox(ex.Message)
            Finally
                SQLCmd = Nothing
                SQLCnx.Close()
            End Try
        End With
    End Sub


End Class
