''' <summary>
''' Gates access to frmMain behind either a registration key or a time-limited trial, with its state
''' kept in the CASHDATA settings. On load, a hardware key is derived from the computer name and
''' shown in txtKey. Registering compares the typed key with EncryptINI of that hardware key and
''' stores it under KEY/KEYGEN. The trial button records a start date on first use and counts runs,
''' and each activation re-checks that date to enable or lock the trial. The _1 handlers are wired
''' to the buttons, and the other register handler is reached from the Enter key.
''' </summary>
Friend Class frmKeyRegister
	Inherits System.Windows.Forms.Form
	
	Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		frmMain.Close()
		Me.Close()
	End Sub
	
	Private Sub cmdRegister_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Dim reg As String
        Dim hardwareKey As String
        reg = txtReg.Text
        hardwareKey = txtKey.Text
        'Get the input for the Encrypted Hardware ID
		If reg = EncryptINI(hardwareKey, modCrypt.Key) Then
            MsgBox("Registration Key is correct.", MsgBoxStyle.Information, "Correct...")
			'Save the registration info
            SaveSetting("CASHDATA", "KEY", "KEYGEN", txtKey.Text)
			       
			Me.Close()
			Me.Hide()
			frmMain.Show()
			
		Else
            MsgBox("Registration Key is incorrect. Please try again.", MsgBoxStyle.Information, "Try...")
            txtReg.Focus()
			Exit Sub
		End If
	End Sub
	
	Private Sub cmdTrial_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        On Error Resume Next
        Dim DaysDifference As Integer
        ' The start date is written only while the run counter is empty, so later trial clicks
        ' keep the original date.
        If GetSetting("CASHDATA", "Runned", "Times") = "" Then
            SaveSetting("CASHDATA", "DateStarted", "Date", CStr(Today))
        End If
        ' Val of an empty counter is 0, so the first trial click stores 1 and the next stores 2.
        SaveSetting("CASHDATA", "Runned", "Times", Val(GetSetting("CASHDATA", "Runned", "Times")) + 1)
        Me.Close()
        Exit Sub
	End Sub
	
    Private Sub frmKeyRegister_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated, Me.Shown
        On Error Resume Next
        ' With no stored start date, the trial has never begun, so it stays available.
        If GetSetting("CASHDATA", "DateStarted", "Date", "") = "" Then
            cmdTrial.Enabled = True
            Exit Sub
        End If
        ' The trial locks once 16 or more whole days have passed: a start on the 1st gives 15 on
        ' the 16th, which is still open, and 16 on the 17th, which is locked.
        If DateDiff(DateInterval.Day, CDate(GetSetting("CASHDATA", "DateStarted", "Date", "")), Today) >= 16 Then
            cmdTrial.Enabled = False
            Label5.Visible = True
        Else
            cmdTrial.Enabled = True
            Label5.Visible = False

        End If
      
    End Sub
	Private Sub frmKeyRegister_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Load
		Dim Length As Integer
		Dim tmpName As String
        Dim HDKey As String

        'Create the Key For CASHPAYROL
        On Error Resume Next

        Key = "Serializer"
        Length = 32
        ' This fills a 32-character placeholder buffer for GetComputerName, and Left then keeps
        ' the first Length characters.
        tmpName = New String("X"c, Length)
        GetComputerName(tmpName, Length)
        tmpName = Microsoft.VisualBasic.Left(tmpName, Length)
        HDKey = EncryptINI(tmpName, Key) 'Encrypt so it cannot easy to be cracked.
        ' Only the first five characters of the encrypted name are shown and used as the hardware
        ' key.
        txtKey.Text = Microsoft.VisualBasic.Left(HDKey, 5)
    End Sub
	
	Private Sub txtReg_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtReg.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		On Error Resume Next
		' Enter (13) submits the key through cmdRegister_Click, just as pressing the register
		' button does.
		If KeyAscii = 13 Then cmdRegister_Click(cmdRegister, New System.EventArgs())
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

    Private Sub cmdRegister_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRegister.Click
        Dim reg, hardwareKey As String
        On Error Resume Next
        reg = txtReg.Text
        hardwareKey = txtKey.Text
        'Get the input for the Encrypted Hardware ID
        If reg = EncryptINI(hardwareKey, modCrypt.Key) Then
            MsgBox("Registration Key is correct.", MsgBoxStyle.Information, "Correct...")
            'Save the registration info
            SaveSetting("CASHDATA", "KEY", "KEYGEN", txtKey.Text)

            Me.Close()
            Me.Hide()
            frmMain.Show()

        Else
            MsgBox("Registration Key is incorrect. Please try again.", MsgBoxStyle.Information, "Try...")
            txtReg.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub cmdTrial_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTrial.Click
        On Error Resume Next
        Dim DaysDifference As Integer
        If GetSetting("CASHDATA", "Runned", "Times") = "" Then
            SaveSetting("CASHDATA", "DateStarted", "Date", CStr(Today))
        End If
        SaveSetting("CASHDATA", "Runned", "Times", Val(GetSetting("CASHDATA", "Runned", "Times")) + 1)
        Me.Hide()
        frmMain.Show()
    End Sub

    Private Sub cmdExit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        frmMain.Close()
    End Sub
End Class
