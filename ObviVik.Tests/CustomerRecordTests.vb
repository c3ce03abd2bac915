''' <summary>Jobs 2 to 7: the main page's customer records.</summary>
<Collection("UI")>
Public Class CustomerRecordTests
    <Fact>
    Public Sub OpensOnTheFirstCustomerAndBrowses()
        Dim ids = FreshCustomers("Adams", "Baker", "Clark")
        OnUI(Sub()
                 Dim frm = OpenMain()
                 ' The label reads "Record : position / total", and the page opens on the first
                 ' customer.
                 Assert.Equal("Record : 1 / 3", frm.recordLabel.Text)
                 Assert.Equal("Adams", frm.txtLastName.Text)
                 frm.cmdmainlast.PerformClick()
                 Assert.Equal("Clark", frm.txtLastName.Text)
                 frm.cmdmainback.PerformClick()
                 Assert.Equal("Record : 2 / 3", frm.recordLabel.Text)
                 frm.cmdmainfirst.PerformClick()
                 frm.cmdmainforward.PerformClick()
                 Assert.Equal("Baker", frm.txtLastName.Text)
                 frm.cmdmainfirst.PerformClick()
                 ' Back on the first record stays on record 1, with no wrap to the last.
                 frm.cmdmainback.PerformClick()
                 Assert.Equal("Record : 1 / 3", frm.recordLabel.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub AddsACustomerAndShowsIt()
        Dim ids = FreshCustomers("Adams", "Baker")
        OnUI(Sub()
                 Dim frm = OpenMain()
                 frm.cmdmainadd.PerformClick()
                 ' Add proposes the ID one above the last created customer's ID.
                 Assert.Equal(CStr(ids(1) + 1), frm.txtIDCust.Text)
                 frm.txtFirstName.Text = "Cleo"
                 frm.txtLastName.Text = "Clark"
                 ' Digits typed as "030485" are stored as "03/04/85", and "511" as 5'11"; the
                 ' amount "12.50" is stored as 12.5.
                 frm.txtBirthDate.Text = "030485"
                 frm.txtHeight.Text = "511"
                 frm.txtZipCode.Text = "12345"
                 frm.txtTransactionAmount.Text = "12.50"
                 frm.cmdmainupdate.PerformClick()
                 ' The new customer shows as the last record, and the fields are locked again.
                 Assert.Equal("Record : 3 / 3", frm.recordLabel.Text)
                 Assert.Equal("Clark", frm.txtLastName.Text)
                 Assert.False(frm.txtLastName.Enabled)
             End Sub)
        Assert.Equal(3, CInt(Sql("SELECT COUNT(*) FROM [dbo].[CustData]")))
        ' {0} takes the column name, and @p0 is the new customer's ID.
        Dim stored = "SELECT {0} FROM [dbo].[CustData] WHERE IDCust = @p0"
        Assert.Equal("03/04/85", Sql(String.Format(stored, "BirthDate"), ids(1) + 1))
        Assert.Equal("5'11""", Sql(String.Format(stored, "Height"), ids(1) + 1))
        Assert.Equal(12.5D, CDec(Sql(String.Format(stored, "TransactionAmount"), ids(1) + 1)))
    End Sub

    <Fact>
    Public Sub AddsTheFirstCustomerToAnEmptyFile()
        ' Called with no names, FreshCustomers leaves the table empty, which shows "Record : 0 /
        ' 0".
        FreshCustomers()
        OnUI(Sub()
                 Dim frm = OpenMain()
                 Assert.Equal("Record : 0 / 0", frm.recordLabel.Text)
                 frm.cmdmainadd.PerformClick()
                 frm.txtLastName.Text = "Adams"
                 frm.cmdmainupdate.PerformClick()
                 Assert.Equal("Record : 1 / 1", frm.recordLabel.Text)
                 Assert.Equal("Adams", frm.txtLastName.Text)
                 ' The ID shown must equal the one the database gave the row.
                 Assert.Equal(CStr(Sql("SELECT IDCust FROM [dbo].[CustData]")), frm.txtIDCust.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub EditsAndSavesACustomer()
        Dim ids = FreshCustomers("Adams", "Baker")
        OnUI(Sub()
                 Dim frm = OpenMain()
                 frm.cmdmainforward.PerformClick()
                 frm.cmdmainedit.PerformClick()
                 frm.txtLastName.Text = "Barker"
                 frm.cmdmainupdate.PerformClick()
                 Assert.Equal("Record : 2 / 2", frm.recordLabel.Text)
                 Assert.Equal("Barker", frm.txtLastName.Text)
                 Assert.False(frm.txtLastName.Enabled)
             End Sub)
        Assert.Equal("Barker", Sql("SELECT LastName FROM [dbo].[CustData] WHERE IDCust = @p0", ids(1)))
    End Sub

    <Fact>
    Public Sub SaveOverAChangedRowChangesNothing()
        Dim ids = FreshCustomers("Adams")
        OnUI(Sub()
                 Dim frm = OpenMain()
                 frm.cmdmainedit.PerformClick()
                 frm.txtFirstName.Text = "Mine"
                 ' The row is changed directly between Edit and Update. The save must be refused
                 ' with one message, and the form reloads the stored "Theirs".
                 Sql("UPDATE [dbo].[CustData] SET FirstName = 'Theirs' WHERE IDCust = @p0", ids(0))
                 frm.cmdmainupdate.PerformClick()
                 Assert.Equal("Theirs", frm.txtFirstName.Text)
                 Assert.Equal({"Record was changed by another user! Your changes were not saved."}, Messages)
             End Sub)
        Assert.Equal("Theirs", Sql("SELECT FirstName FROM [dbo].[CustData] WHERE IDCust = @p0", ids(0)))
    End Sub

    <Fact>
    Public Sub AmountIsReadWithItsPointUnderAnotherCultureAndANonNumberIsRefused()
        Dim ids = FreshCustomers("Adams")
        OnUI(Sub()
                 Dim kept = Threading.Thread.CurrentThread.CurrentCulture
                 ' fr-FR uses a comma as its decimal separator, yet "12.50" must still be read
                 ' with its point; the culture is restored in Finally.
                 Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("fr-FR")
                 Try
                     Dim frm = OpenMain()
                     frm.cmdmainedit.PerformClick()
                     ' "." alone is refused with a message, and the page stays in edit mode, as
                     ' the enabled name box shows.
                     frm.txtTransactionAmount.Text = "."
                     frm.cmdmainupdate.PerformClick()
                     Assert.Equal({"Transaction Amount is not a number!"}, Messages)
                     Assert.True(frm.txtLastName.Enabled)
                     frm.txtTransactionAmount.Text = "12.50"
                     frm.cmdmainupdate.PerformClick()
                     Assert.Equal(12.5D, CDec(Sql("SELECT TransactionAmount FROM [dbo].[CustData] WHERE IDCust = @p0", ids(0))))
                     ' The amount shown is saved again unchanged.
                     frm.cmdmainedit.PerformClick()
                     frm.txtLastName.Text = "Abbot"
                     frm.cmdmainupdate.PerformClick()
                 Finally
                     Threading.Thread.CurrentThread.CurrentCulture = kept
                 End Try
             End Sub)
        ' Saving again under fr-FR keeps 12.5, so the amount shown in that culture round-trips;
        ' the row is found by its new last name.
        Assert.Equal(12.5D, CDec(Sql("SELECT TransactionAmount FROM [dbo].[CustData] WHERE LastName = 'Abbot'")))
    End Sub

    <Fact>
    Public Sub DeletesACustomerWithItsFingerprints()
        Dim ids = FreshCustomers("Adams", "Baker")
        ' The first customer gets a template row and a scan file named by its ID, so the delete
        ' must remove both.
        Sql("INSERT INTO [dbo].[Enroll] (IDCust, template) VALUES (@p0, @p1)", ids(0), New Byte() {1, 2})
        Dim scan = Path.Combine(Application.StartupPath, "FingerScan", ids(0) & ".jpg")
        Directory.CreateDirectory(Path.GetDirectoryName(scan))
        File.WriteAllBytes(scan, New Byte() {1})
        OnUI(Sub()
                 Dim frm = OpenMain()
                 ' With No, the delete leaves both records (1 / 2); with Yes, Adams goes and Baker
                 ' shows as 1 / 1.
                 Answer = DialogResult.No
                 frm.cmdMainDelete.PerformClick()
                 Assert.Equal("Record : 1 / 2", frm.recordLabel.Text)
                 Answer = DialogResult.Yes
                 frm.cmdMainDelete.PerformClick()
                 Assert.Equal("Record : 1 / 1", frm.recordLabel.Text)
                 Assert.Equal("Baker", frm.txtLastName.Text)
             End Sub)
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM [dbo].[CustData]")))
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM [dbo].[Enroll]")))
        Assert.False(File.Exists(scan))
    End Sub

    <Fact>
    Public Sub CancelRestoresTheStoredCustomer()
        FreshCustomers("Adams", "Baker")
        OnUI(Sub()
                 Dim frm = OpenMain()
                 ' Cancel after Edit restores the stored Adams and locks the fields.
                 frm.cmdmainedit.PerformClick()
                 frm.txtLastName.Text = "Zed"
                 frm.cmdcancel.PerformClick()
                 Assert.Equal("Adams", frm.txtLastName.Text)
                 Assert.False(frm.txtLastName.Enabled)
                 ' Cancelling an Add goes back to the customer browsed before it.
                 frm.cmdmainadd.PerformClick()
                 frm.cmdcancel.PerformClick()
                 Assert.Equal("Record : 2 / 2", frm.recordLabel.Text)
                 Assert.Equal("Baker", frm.txtLastName.Text)
             End Sub)
        ' The edited name Zed is never stored.
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM [dbo].[CustData] WHERE LastName = 'Zed'")))
    End Sub
End Class
