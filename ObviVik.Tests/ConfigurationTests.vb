''' <summary>Job 15: the configuration pages; job 16: help and about.</summary>
<Collection("UI")>
Public Class ConfigurationTests
    ''' <summary>On a configuration page: changes the stored row, adds one with the navigator and presses Update.</summary>
    Private Sub ChangeAndAdd(ByVal nav As ToolStrip, ByVal box As TextBox, ByVal update As Button, ByVal stored As String)
        ' The box must show the stored row before anything is changed.
        Assert.Equal(stored, box.Text)
        ' The edit to the stored row is still pending when the new row is added, so the single
        ' Update press must save both; the counts checked after the UI closes need two rows per
        ' table.
        box.Text = stored & " changed"
        nav.Items(6).PerformClick() ' add new
        box.Text = "New " & stored
        update.PerformClick()
    End Sub

    <Fact>
    Public Sub ConfigurationPagesStoreAChangedAndANewRow()
        FreshCustomers("Adams")
        ' Each configuration table gets one stored row, so its page opens on that row.
        Sql("INSERT INTO LocationInfo (CompanyName) VALUES ('Loc')")
        Sql("INSERT INTO Check_Casher (CompanyName) VALUES ('Casher')")
        Sql("INSERT INTO Transmitter (TransmitterName) VALUES ('Trans')")
        OnUI(Sub()
                 Dim frm = OpenMain()
                 ' Each configuration button must show its own docking page; each page has its own
                 ' name box and Update button.
                 frm.cmdconfigurationlocation.PerformClick()
                 Assert.True(frm.C1DockingTabPage7.Visible)
                 ChangeAndAdd(frm.navLocationInfo, frm.txtCompanyName, frm.cmdLocAdd, "Loc")
                 frm.cmdconfigurationcheckcasher.PerformClick()
                 Assert.True(frm.C1DockingTabPage8.Visible)
                 ChangeAndAdd(frm.navCheck_Casher, frm.txtCompanyName1, frm.cmdcasheradd, "Casher")
                 frm.cmdconfigurationtransmitter.PerformClick()
                 Assert.True(frm.C1DockingTabPage9.Visible)
                 ChangeAndAdd(frm.navTransmitter, frm.txtTransmitterName, frm.cmdtransadd, "Trans")
             End Sub)
        ' 2 means the changed original row and the new row are both stored.
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM LocationInfo WHERE CompanyName IN ('Loc changed', 'New Loc')")))
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM Check_Casher WHERE CompanyName IN ('Casher changed', 'New Casher')")))
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM Transmitter WHERE TransmitterName IN ('Trans changed', 'New Trans')")))
    End Sub

    <Fact>
    Public Sub FeeTableAndSetupShowTheirPages()
        FreshCustomers("Adams")
        OnUI(Sub()
                 Dim frm = OpenMain()
                 frm.cmdconfigurationfeetable.PerformClick()
                 Assert.True(frm.C1DockingTabPage11.Visible)
                 ' Opening Setup must hide the fee table page that was showing.
                 frm.cmdconfigurationsetup.PerformClick()
                 Assert.True(frm.C1DockingTabPage12.Visible)
                 Assert.False(frm.C1DockingTabPage11.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub OnlineHelpShowsTheShippedHelpPage()
        FreshCustomers("Adams")
        ' The folder is created first so File.Copy can write into it, and True overwrites a copy
        ' left by an earlier run.
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "Help"))
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Help", "ObviVik.htm"), Path.Combine(Application.StartupPath, "Help", "ObviVik.htm"), True)
        OnUI(Sub()
                 Dim frm = OpenMain()
                 frm.cmdhelponlinehelp.PerformClick()
                 Assert.True(frm.C1DockingTabPage6.Visible)
                 ' Mono's WebBrowser has no engine here (Url stays empty); one that has shows the shipped page.
                 If frm.WebBrowser1.Url IsNot Nothing Then Assert.EndsWith("Help/ObviVik.htm", frm.WebBrowser1.Url.AbsolutePath)
             End Sub)
    End Sub

    <Fact>
    Public Sub AboutBoxOpensAndCloses()
        FreshCustomers("Adams")
        OnUI(Sub()
                 Dim frm = OpenMain()
                 ' About is read through its default instance: it must be visible with a "Version
                 ' " label, and OK must hide it.
                 frm.cmdhelpabout.PerformClick()
                 Dim about = Global.ObviVik.My.MyProject.Forms.frmAbout
                 Assert.True(about.Visible)
                 Assert.StartsWith("Version ", about.lblVersion.Text)
                 about.cmdOK.PerformClick()
                 Assert.False(about.Visible)
             End Sub)
    End Sub
End Class
