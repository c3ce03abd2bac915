''' <summary>Job 1: the registration form the program shows at start while no key is stored.</summary>
<Collection("UI")>
Public Class StartupTests
    Implements IDisposable

    ' The settings these tests may change, with what they held before, put back in Dispose.
    Private ReadOnly saved As New Dictionary(Of String, String)

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test saves and restores these settings.
    ''' Each entry is "section|key" under CASHDATA, and an absent value reads as "".
    ''' </summary>
    Public Sub New()
        For Each name In New String() {"KEY|KEYGEN", "DateStarted|Date", "Runned|Times"}
            saved(name) = GetSetting("CASHDATA", name.Split("|"c)(0), name.Split("|"c)(1), "")
        Next
    End Sub

    ''' <summary>
    ''' An absent value is deleted only if a test created it, since DeleteSetting throws for a key
    ''' that does not exist.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each name In saved.Keys
            Dim parts = name.Split("|"c)
            ' A stored empty string reads the same as an absent one, so it is deleted rather than
            ' restored.
            If saved(name) <> "" Then
                SaveSetting("CASHDATA", parts(0), parts(1), saved(name))
            ElseIf GetSetting("CASHDATA", parts(0), parts(1), "") <> "" Then
                DeleteSetting("CASHDATA", parts(0), parts(1))
            End If
        Next
    End Sub

    <Fact>
    Public Sub WrongKeyIsRefused()
        OnUI(Sub()
                 ' Cleared here because this test does not call OpenMain, which also clears
                 ' Messages.
                 Messages.Clear()
                 Dim frm As New frmKeyRegister
                 frm.Show()
                 frm.txtReg.Text = "WRONG"
                 frm.cmdRegister.PerformClick()
                 ' Lets queued messages be handled before the checks.
                 Application.DoEvents()
                 Assert.Contains("incorrect", String.Join("|", Messages))
                 Assert.True(frm.Visible)
                 frm.Close()
             End Sub)
        ' Checked after the UI step returns: a refused key must leave the stored key as it was.
        Assert.Equal(saved("KEY|KEYGEN"), GetSetting("CASHDATA", "KEY", "KEYGEN", ""))
    End Sub

    <Fact>
    Public Sub TrialOpensTheMainForm()
        FreshCustomers("Adams")
        OnUI(Sub()
                 ' OpenMain resets and shows the default FrmMain. It is hidden so the test can see
                 ' that Trial shows it again.
                 Dim main = OpenMain()
                 main.Hide()
                 ' A start date of today keeps the trial open.
                 SaveSetting("CASHDATA", "DateStarted", "Date", CStr(Today))
                 Dim frm As New frmKeyRegister
                 frm.Show()
                 frm.cmdTrial.PerformClick()
                 Assert.False(frm.Visible)
                 Assert.True(main.Visible)
                 ' One customer from FreshCustomers.
                 Assert.Equal("Record : 1 / 1", main.recordLabel.Text)
                 frm.Close()
             End Sub)
    End Sub

    ' Raises Activated as Windows does when the form gets the focus; Xvfb without a window
    ' manager never activates a window.
    Private Sub Activated(ByVal frm As Form)
        frm.GetType.GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub TrialClosesAfterSixteenDays()
        OnUI(Sub()
                 Dim frm As New frmKeyRegister
                 frm.Show()
                 ' Twenty days back; the test expects Trial disabled and Label5 shown after
                 ' activation.
                 SaveSetting("CASHDATA", "DateStarted", "Date", CStr(Today.AddDays(-20)))
                 Activated(frm)
                 Assert.False(frm.cmdTrial.Enabled)
                 Assert.True(frm.Label5.Visible)
                 ' Fifteen days in, the trial is still open.
                 SaveSetting("CASHDATA", "DateStarted", "Date", CStr(Today.AddDays(-15)))
                 ' The same form is activated again and the test expects the newer date to take
                 ' effect, so the date is read on each activation.
                 Activated(frm)
                 Assert.True(frm.cmdTrial.Enabled)
                 Assert.False(frm.Label5.Visible)
                 frm.Close()
             End Sub)
    End Sub
End Class
