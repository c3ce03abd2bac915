''' <summary>Job 11: cashing a check; job 13: the Customers and Check File tabs.</summary>
<Collection("UI")>
Public Class CheckTests
    ''' <summary>Opens Cash Check for the main page's customer, types the account and moves on as Tab does, which runs its lookup.</summary>
    Private Function StartCheck(ByVal frm As FrmMain, ByVal account As String) As FrmCashCheck
        ' The click has to come first; the form is then read through My.Forms, which returns the
        ' default instance of FrmCashCheck.
        frm.cmdmaincashcheck.PerformClick()
        Dim cash = Global.ObviVik.My.MyProject.Forms.FrmCashCheck
        cash.txtAccountNumber.Text = account
        ' Focus goes to the account box first, so that moving it on to the check number box next
        ' leaves the account box. Without this, the second Focus would only leave whatever control
        ' had focus before.
        cash.txtAccountNumber.Focus()
        cash.txtCheckNumber.Focus()
        Return cash
    End Function

    ''' <summary>
    ''' The check number is always 501, and instrument index 1 is expected to be stored as
    ''' TypeofInstrument 'B'. The amount is passed through as typed, so the callers can give "abc"
    ''' or "" to reach the form's refusals.
    ''' </summary>
    Private Sub FinishCheck(ByVal cash As FrmCashCheck, ByVal company As String, ByVal amount As String)
        With cash
            .txtCompanyName.Text = company
            .txtAmount.Text = amount
            .txtCheckNumber.Text = "501"
            .cmbInstrument.SelectedIndex = 1
            .cmdOK.PerformClick()
        End With
    End Sub

    <Fact>
    Public Sub CashesACheckForTheCustomerAndShowsItInTheHistory()
        ' Account 12345 is not in CheckMaintanance, so the lookup is expected to fill only the
        ' main page's customer ID (ids(0), Adams) and leave the company empty.
        Dim ids = FreshCustomers("Adams")
        OnUI(Sub()
                 Dim frm = OpenMain()
                 Dim cash = StartCheck(frm, "12345")
                 Assert.Equal(CStr(ids(0)), cash.txtCustID.Text)
                 Assert.Equal("", cash.txtCompanyName.Text)
                 FinishCheck(cash, "Acme", "250.50")
                 ' A valid entry closes the form out of sight, and the main page's history gains
                 ' the check.
                 Assert.False(cash.Visible)
                 Assert.Equal(1, frm.DetailsAmountsBindingSource.Count)
                 ' The grid's Rows.Count includes its fixed header row, so one data row counts as
                 ' 2.
                 Assert.Equal(1, frm.C1FlexGrid1.Rows.Count - 1)
                 Assert.Equal("12345", frm.DetailsAmountsBindingSource.Current("AccountNumber"))
             End Sub)
        ' Once the UI has finished, the new account must be stored with Bad = 0, and the check
        ' must be stored with "250.50" read as 250.5 and instrument index 1 saved as 'B'.
        Assert.Equal("Acme", Sql("SELECT CompanyName FROM CheckMaintanance WHERE AccountNumber = '12345' AND Bad = 0"))
        Assert.Equal(250.5D, CDec(Sql("SELECT Amount FROM DetailsAmounts WHERE CustID = @p0 AND CheckNumber = '501' AND TypeofInstrument = 'B'", ids(0))))
    End Sub

    <Fact>
    Public Sub AKnownAccountFillsItsCompanyAndIsNotStoredAgain()
        FreshCustomers("Adams")
        ' A known good account is stored in advance, so the lookup finds its company.
        Sql("INSERT INTO CheckMaintanance (AccountNumber, CompanyName, Bad) VALUES ('777', 'Globex', 0)")
        OnUI(Sub()
                 Dim frm = OpenMain()
                 ' With a pool of one connection, a lookup that kept its reader open would leave the save waiting until it times out.
                 Dim kept = modGlobal.strSQLCnxn
                 ' The normal connection string is kept in kept and restored in Finally, so later
                 ' tests get the usual pool even when an assertion fails here.
                 modGlobal.strSQLCnxn = kept & ";Max Pool Size=1;Connect Timeout=3"
                 Try
                     Dim cash = StartCheck(frm, "777")
                     Assert.Equal("Globex", cash.txtCompanyName.Text)
                     FinishCheck(cash, "Globex", "40")
                 Finally
                     modGlobal.strSQLCnxn = kept
                 End Try
             End Sub)
        ' The account row count stays at 1: a known account is not inserted again, yet its check
        ' is still stored once.
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM CheckMaintanance")))
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM DetailsAmounts WHERE AccountNumber = '777'")))
    End Sub

    <Fact>
    Public Sub ARefusedCheckIsReportedAndCanBeCorrected()
        FreshCustomers("Adams")
        OnUI(Sub()
                 ' Account 555 is new and the amount "abc" is not a number, so the form must stay
                 ' open with exactly one message shown.
                 Dim cash = StartCheck(OpenMain(), "555")
                 FinishCheck(cash, "Initech", "abc")
                 Assert.True(cash.Visible)
                 Assert.Single(Messages)
                 cash.txtAmount.Text = "75"
                 cash.cmdOK.PerformClick()
                 Assert.False(cash.Visible)
             End Sub)
        ' After the refusal and the retry with 75, exactly one account row and one check of 75 end
        ' up stored.
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM CheckMaintanance")))
        Assert.Equal(75D, CDec(Sql("SELECT Amount FROM DetailsAmounts")))
    End Sub

    <Fact>
    Public Sub AnEmptyFieldIsAskedForAndNothingIsSaved()
        FreshCustomers("Adams")
        OnUI(Sub()
                 Dim cash = StartCheck(OpenMain(), "999")
                 ' An empty amount leaves the form open and asks for it. Close then ends that open
                 ' form, and neither table gets a row.
                 FinishCheck(cash, "Initech", "")
                 Assert.True(cash.Visible)
                 cash.Close()
             End Sub)
        Assert.Contains("Please enter Amount.", Messages)
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM DetailsAmounts")))
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM CheckMaintanance")))
    End Sub

    <Fact>
    Public Sub CustomersTabShowsEveryCustomerAndUpdateReloads()
        Dim ids = FreshCustomers("Adams", "Baker")
        OnUI(Sub()
                 Dim frm = OpenMain()
                 ' Selecting the ribbon tab on its own, with no button click, must show the
                 ' customers page.
                 frm.C1Ribbon1.SelectedTab = frm.rtabcustomer
                 Assert.True(frm.C1DockingTabPage2.Visible)
                 Assert.Equal(2, frm.C1TrueDBGridCustomer1.Rows.Count)
                 ' A row inserted directly into the database shows only after Update reloads the
                 ' grid, and it appears last, as Rows(2).
                 Sql("INSERT INTO CustData (FirstName, LastName) VALUES ('Cy', 'Clark')")
                 frm.cmdcustomersupdate.PerformClick()
                 Assert.Equal(3, frm.C1TrueDBGridCustomer1.Rows.Count)
                 Assert.Equal("Clark", frm.C1TrueDBGridCustomer1.Rows(2).Cells("LastName").Value)
             End Sub)
    End Sub

    <Fact>
    Public Sub CheckFileMarksAnAccountBadAndCashingItRaisesTheAlert()
        FreshCustomers("Adams")
        Sql("INSERT INTO CheckMaintanance (AccountNumber, CompanyName, Bad) VALUES ('888', 'Hooli', 0)")
        OnUI(Sub()
                 Dim frm = OpenMain()
                 frm.C1Ribbon1.SelectedTab = frm.rtabcheckfile
                 Assert.True(frm.C1DockingTabPage3.Visible)
                 Assert.Equal(1, frm.C1TrueDBGrid2.Rows.Count)
                 ' Bad is ticked in the grid and written back by Update; the database is checked
                 ' while the UI is still open.
                 frm.C1TrueDBGrid2.Rows(0).Cells("Bad").Value = True
                 frm.cmdcheckfileupdate.PerformClick()
                 Assert.True(CBool(Sql("SELECT Bad FROM CheckMaintanance WHERE AccountNumber = '888'")))
                 ' Cashing the now bad account clears its box and shows frmAlert. After the alert
                 ' is dismissed, finishing the check is refused for the missing account and
                 ' nothing reaches DetailsAmounts.
                 Dim cash = StartCheck(frm, "888")
                 Assert.Equal("", cash.txtAccountNumber.Text)
                 Assert.True(Global.ObviVik.My.MyProject.Forms.frmAlert.Visible)
                 Global.ObviVik.My.MyProject.Forms.frmAlert.cmdOK.PerformClick()
                 FinishCheck(cash, "Hooli", "60")
                 cash.Close()
             End Sub)
        Assert.Contains("Please enter Account number.", Messages)
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM DetailsAmounts")))
    End Sub
End Class
