' Records a cashed check against an account, with the account number scanned over a serial port or
' typed in. Focusing the account field opens COM3. Received text is passed to the UI thread and
' appended to that field, and an Enter from the scanner moves focus away. Leaving the field looks
' the account up in CheckMaintanance and closes the port. OK validates the fields, stores the
' company when the lookup found no row, inserts the check into DetailsAmounts, then refreshes the
' main form. The lookup and OK share the newCompany flag.
Imports System.Data.SqlClient

Public Class FrmCashCheck
    Dim SQLConn As New SqlConnection
    Dim SQLCmd As SqlCommand
    Dim SQLDtr As SqlDataReader
    Dim cmdResults As Integer
    ''' <summary>
    ''' Each lookup sets this to True, and it turns False once a matching row is read; OK inserts a
    ''' CheckMaintanance row only while it is True.
    ''' </summary>
    Dim newCompany As Boolean

    Private Sub txtAccountNumber_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAccountNumber.GotFocus
        ' Any error here, such as a missing or busy COM3, is skipped, so the account number can
        ' still be typed by hand.
        On Error Resume Next
        ' SerialPort refuses a PortName change while open, so it is closed before being
        ' reconfigured.
        If SerialPort1.IsOpen = True Then
            SerialPort1.Close()
        End If

        With SerialPort1
            .PortName = "com3"
            .BaudRate = 9600
            .Parity = IO.Ports.Parity.None
            .DataBits = 8
            .StopBits = IO.Ports.StopBits.One
        End With
        SerialPort1.Open()

    End Sub

    Private Sub txtAccountNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAccountNumber.LostFocus

        ' CloseConnection ties the connection to the reader, so closing the reader at the end of
        ' this method also closes the connection.
        SQLConn = New SqlConnection(strSQLCnxn)
        SQLCmd = New SqlCommand
        With SQLCmd
            .Connection = SQLConn
            .CommandText = "Select * from CheckMaintanance Where AccountNumber=@AccountNumber"
            .Parameters.AddWithValue("@AccountNumber", txtAccountNumber.Text)
            .CommandType = CommandType.Text
            SQLConn.Open()
            SQLDtr = .ExecuteReader(CommandBehavior.CloseConnection)
        End With

        ' Resetting both values before reading means an unknown account leaves an empty name and
        ' counts as new; if several rows match, the last one's name wins.
        txtCompanyName.Text = ""
        newCompany = True
        While SQLDtr.Read
            txtCompanyName.Text = SQLDtr.Item("CompanyName")
            newCompany = False

            ' A flagged account clears the account field, so OK will stop at the empty-account
            ' check until another number is entered.
            If SQLDtr.Item("Bad") = True Then
                txtAccountNumber.Text = ""
                frmAlert.Show()
            End If
        End While
        SQLDtr.Close()
        ' The port stays closed until the account field gets focus again, so each further scan
        ' needs that focus first.
        SerialPort1.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' The checks run in this order, and only the first empty field is reported and focused.
        If txtAccountNumber.Text = "" Then
            MsgBox("Please enter Account number.", MsgBoxStyle.Information, "Account...")
            txtAccountNumber.Focus()
            Exit Sub
        End If

        If txtAmount.Text = "" Then
            MsgBox("Please enter Amount.", MsgBoxStyle.Information, "Amount...")
            txtAmount.Focus()
            Exit Sub
        End If

        If txtCheckNumber.Text = "" Then
            MsgBox("Please enter Check number.", MsgBoxStyle.Information, "Check Number...")
            txtCheckNumber.Focus()
            Exit Sub
        End If


        ' The company name is demanded only while its box is white; with any other BackColor an
        ' empty name passes.
        If txtCompanyName.Text = "" And txtCompanyName.BackColor = Color.White Then
            MsgBox("Please enter company name.", MsgBoxStyle.Information, "Company name...")
            txtCompanyName.Focus()
            Exit Sub
        End If

        If cmbInstrument.Text = "" Then
            MsgBox("Please Select Check Type.", MsgBoxStyle.Information, "Check Type...")
            cmbInstrument.Focus()
            Exit Sub
        End If


        If newCompany = True Then
            SQLConn = New SqlConnection(strSQLCnxn)
            SQLCmd = New SqlCommand
            With SQLCmd
                .Connection = SQLConn
                .CommandType = CommandType.Text
                .CommandText = "Insert into CheckMaintanance(AccountNumber,CompanyName,Bad) Values (@AccountNumber,@Company,@Bad)"

                Dim param As SqlParameter
                param = New SqlParameter("@AccountNumber", txtAccountNumber.Text)
                .Parameters.Add(param)

                param = New SqlParameter("@Company", txtCompanyName.Text)
                .Parameters.Add(param)

                ' A company stored from this form always starts with Bad set to False.
                param = New SqlParameter("@Bad", False)
                .Parameters.Add(param)

                SQLConn.Open()

                cmdResults = .ExecuteNonQuery()
            End With
            SQLConn.Close()
            ' Stored now, so OK after a failed check insert does not store the company again.
            newCompany = False
        End If

        'Insert into database

        Dim strInstrument As String = cmbInstrument.Text
        ' Only the first character is stored, so a type of "Cash" is saved as "C"; the check above
        ' guarantees Text is not empty, so Substring cannot run past its end.
        strInstrument = strInstrument.Substring(0, 1)

        SQLConn = New SqlConnection(strSQLCnxn)
        SQLCmd = New SqlCommand

        With SQLCmd
            .Connection = SQLConn
            .CommandType = CommandType.Text
            .CommandText = "Insert into DetailsAmounts(AccountNumber,Amount,CheckNumber,Date,Time,CustID,TypeOfInstrument) Values (@AccountNumber,@Amount,@CheckNumber,@Date,@Time,@CustID,@TypeOfInstrument)"

            Dim prmAccountNumber As SqlParameter
            prmAccountNumber = New SqlParameter("@AccountNumber", txtAccountNumber.Text)
            .Parameters.Add(prmAccountNumber)

            Dim prmAmount As SqlParameter
            prmAmount = New SqlParameter("@Amount", txtAmount.Text)
            .Parameters.Add(prmAmount)

            Dim prmCheckNumber As SqlParameter
            prmCheckNumber = New SqlParameter("@CheckNumber", txtCheckNumber.Text)
            .Parameters.Add(prmCheckNumber)

            Dim prmDate As SqlParameter
            ' Date gets today at midnight, while Time gets the full current date and time.
            prmDate = New SqlParameter("@Date", Date.Today)
            .Parameters.Add(prmDate)

            Dim prmTime As SqlParameter
            prmTime = New SqlParameter("@Time", Date.Now)
            .Parameters.Add(prmTime)

            Dim prmCustID As SqlParameter
            prmCustID = New SqlParameter("@CustID", txtCustID.Text)
            .Parameters.Add(prmCustID)

            Dim prmTypeOfInstrument As SqlParameter
            prmTypeOfInstrument = New SqlParameter("@TypeOfInstrument", strInstrument)
            .Parameters.Add(prmTypeOfInstrument)

            SQLConn.Open()

            ' A refused check (an amount that is not a number, say) is reported and the dialog
            ' stays open to correct it.
            Try
                cmdResults = .ExecuteNonQuery()
            Catch ex As SqlException
                SQLConn.Close()
                ' Only the first error's message is shown, even when SQL Server returns several.
                MsgBox(ex.Errors(0).Message, MsgBoxStyle.Critical, "SQL Error")
                Exit Sub
            End Try
        End With
        SQLConn.Close()
        ' The main form's amounts are reloaded for its own customer id; CInt needs
        ' FrmMain.txtIDCust to hold a whole number.
        FrmMain.DetailsAmountsTableAdapter.Fill(FrmMain.CustomerDataSQLDataSet.DetailsAmounts, CInt(FrmMain.txtIDCust.Text))
        Me.Close()

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub FrmCashCheck_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        SerialPort1.Close()
    End Sub


    Private Sub FrmCashCheck_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Enter acts as Tab, and the keypress is suppressed so the focused control never receives
        ' it.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub FrmCashCheck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub


    Private Sub txtAccountNumber_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAccountNumber.TextChanged

    End Sub

    Private Sub txtCheckNumber_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCheckNumber.TextChanged

    End Sub

    Public Delegate Sub myDelegate()
    ''' <summary>
    ''' Runs on the UI thread through the Invoke in SerialPort1_DataReceived.
    ''' </summary>
    Public Sub updateTextBox()
        With txtAccountNumber
            .AppendText(SerialPort1.ReadExisting)
            ' The number can arrive in several pieces; the scanner ends it with Enter. Only then
            ' the TAB moves focus off the account field, which runs the lookup in LostFocus and
            ' closes the port.
            If .Text.EndsWith(vbCr) Or .Text.EndsWith(vbLf) Then
                ' All trailing CR and LF characters are removed, so "12345" followed by CR LF
                ' becomes "12345".
                .Text = .Text.TrimEnd(ControlChars.Cr, ControlChars.Lf)
                SendKeys.Send("{TAB}")
            End If
        End With
    End Sub

    Private Sub SerialPort1_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        ' DataReceived fires on a worker thread, so the text box is only updated through Invoke,
        ' which waits for updateTextBox to finish.
        txtAccountNumber.Invoke(New myDelegate(AddressOf updateTextBox))
    End Sub

End Class
