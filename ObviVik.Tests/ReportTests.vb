''' <summary>Job 14: the customer and check reports in the preview, and the FTB file.</summary>
<Collection("UI")>
Public Class ReportTests
    ''' <summary>Stores the two header rows the FTB file starts with, with the optional fields left empty (NULL).</summary>
    Private Sub StoreHeaders()
        ' The optional fields are NULL, and every line of the file must still be 400 characters
        ' long.
        Sql("INSERT INTO Transmitter (RecordType, FEIN, TransmitterName, TransmitterName2, CompanyName, CompanyName2, MailingAddress, SuiteNumber, City, State, ZipCode, ContactPersonsLastName, ContactPersonsFirstName, ContactPhone) VALUES ('A', '123456789', 'Trans', NULL, 'Cash Co', NULL, '1 Main St', NULL, 'Fresno', 'CA', '93701', 'Lee', 'Ann', '5551234')")
        Sql("INSERT INTO Check_Casher (RecordType, CompanyName, FEIN, SEIN, PermitNumber, TypeofBusiness, StreetAddress, SuiteNumber, City, State, ZipCode, PhoneNumber) VALUES ('K', 'Cash Co', '123456789', '1234567', '765', 'C', '1 Main St', NULL, 'Fresno', 'CA', '93701', '5551234')")
    End Sub

    Private Sub StoreCheck(ByVal custID As Integer, ByVal amount As Decimal, ByVal type As String, ByVal day As Date)
        ' @p1 fills both Date and Time; the account '100' and check number '7' are the same for
        ' every check.
        Sql("INSERT INTO DetailsAmounts (AccountNumber, Amount, CheckNumber, Date, Time, CustID, TypeofInstrument) VALUES ('100', @p0, '7', @p1, @p1, @p2, @p3)", amount, day, custID, type)
    End Sub

    ''' <summary>Generates the FTB file for March 2024 and returns its lines (Nothing when no file is written).</summary>
    Private Function GenerateMarch(ByVal frm As FrmMain) As String()
        ' The name holds the start and end dates as MMddyy: 1 March 2024 gives 030124. It is
        ' deleted first, so a stale file cannot pass.
        Dim name = Path.Combine(Application.StartupPath, "Reports", "030124_033124.txt")
        If File.Exists(name) Then File.Delete(name)
        frm.cmdreportsftbreport.PerformClick()
        ' Answer is set to No before Report is pressed, so the prompt that follows is answered No.
        Answer = DialogResult.No
        With Global.ObviVik.My.MyProject.Forms.frmAsciiInput
            Assert.True(.Visible)
            .TxtStartDate.Value = New Date(2024, 3, 1)
            .TxtEnddate.Value = New Date(2024, 3, 31)
            .cmdReport.PerformClick()
            .Close()
        End With
        If Not File.Exists(name) Then Return Nothing
        ' A trailing newline would add an empty last item, so the exact line counts expected show
        ' the file does not end with one.
        Return File.ReadAllText(name).Split(New String() {Environment.NewLine}, StringSplitOptions.None)
    End Function

    <Fact>
    Public Sub CustomerAndCheckReportsShowOneLinePerRowOnPages()
        FreshCustomers()
        ' 52 rows at 51 lines a page make 2 pages.
        For n As Integer = 1 To 52 ' 51 lines fill a page
            Sql("INSERT INTO CustData (FirstName, LastName) VALUES ('Ann', @p0)", "Name" & n)
        Next
        Sql("INSERT INTO CheckMaintanance (AccountNumber, CompanyName, Bad) VALUES ('1', 'Acme', 1)")
        OnUI(Sub()
                 Dim frm = OpenMain()
                 frm.C1Ribbon1.SelectedTab = frm.rtabreports
                 frm.cmdreportscustomerreport.PerformClick()
                 With frm.C1PrintPreviewControl1.PreviewPane
                     Assert.Equal(2, .PageCount)
                     .StartPage = 1
                     Assert.Equal(1, .StartPage)
                 End With
                 ' The daily report must put CheckReport in the preview, on one page for its
                 ' single row.
                 frm.cmdreportsdailyreport.PerformClick()
                 Assert.Same(frm.CheckReport, frm.C1PrintPreviewControl1.Document)
                 Assert.Equal(1, frm.C1PrintPreviewControl1.PreviewPane.PageCount)
             End Sub)
    End Sub

    <Fact>
    Public Sub FtbFileHoldsHeadersOneRecordPerCheckASubtotalPerCustomerAndTrailer()
        Dim ids = FreshCustomers("Adams", "Baker")
        Sql("UPDATE CustData SET Social = '111223333', Address = '2 Elm St', City = 'Fresno', State = 'CA', ZipCode = '93702'")
        StoreHeaders()
        ' In March, Adams has 'B' checks of 6000 and 4500, totalling 10500; the 1 April check
        ' falls outside the range and the 800 'A' check does not count. Baker has one 12000 'B'
        ' check.
        StoreCheck(ids(0), 6000, "B", New Date(2024, 3, 5))
        StoreCheck(ids(1), 12000, "B", New Date(2024, 3, 6))
        StoreCheck(ids(0), 4500, "B", New Date(2024, 3, 31))
        StoreCheck(ids(0), 300, "B", New Date(2024, 4, 1))
        StoreCheck(ids(0), 800, "A", New Date(2024, 3, 9))
        Dim lines As String() = Nothing
        OnUI(Sub() lines = GenerateMarch(OpenMain()))
        ' Customers come in order, each with its B records followed by a C subtotal, after the A
        ' and K headers and before the F trailer.
        Assert.Equal(New String() {"A", "K", "B", "B", "C", "B", "C", "F"}, lines.Select(Function(l) l.Substring(0, 1)).ToArray)
        Assert.All(lines, Sub(l) Assert.Equal(400, l.Length))
        Assert.StartsWith("A2024123456789Trans", lines(0))
        Assert.StartsWith("KCash Co", lines(1))
        ' A B record starts with the date as MMddyyyy (03052024) followed by the Social.
        Assert.StartsWith("B03052024111223333", lines(2))
        Assert.StartsWith("B03312024", lines(3))
        ' Amounts are written in cents with no point: 4500 becomes "450000" in a 15-wide field at
        ' offset 40, and the name fills 40 characters from offset 55.
        Assert.Equal("450000", lines(3).Substring(40, 15).Trim)
        Assert.Equal("Adams", lines(3).Substring(55, 40).Trim)
        ' A customer's subtotal: name, Social, checks, dollars and cents, record number.
        Assert.StartsWith("CAdams", lines(4))
        ' After the Social, the check count (2) and the cents (1050000 for 10500) each take 10
        ' characters, then comes the record number, 5, which is the C record's place among the
        ' lines.
        Assert.Equal("111223333" & "2         1050000   5", lines(4).Substring(82, 30))
        Assert.StartsWith("CBaker", lines(6))
        Assert.Equal("1         1200000   7", lines(6).Substring(91, 21))
        ' 3, 2 and 8 match the B records, the C subtotals and the total number of lines.
        Assert.StartsWith("F1    3       2    8 ", lines(7))
    End Sub

    <Fact>
    Public Sub FtbFileWithoutAQualifyingCustomerHoldsHeadersAndTrailerOnly()
        Dim ids = FreshCustomers("Adams", "Baker")
        StoreHeaders()
        ' Adams's 9999 is not enough to qualify, where 10500 and 12000 were, and Baker's 20000 is
        ' of type 'A', which does not count.
        StoreCheck(ids(0), 9999, "B", New Date(2024, 3, 5))
        StoreCheck(ids(1), 20000, "A", New Date(2024, 3, 6))
        Dim lines As String() = Nothing
        OnUI(Sub()
                 Dim frm = OpenMain()
                 lines = GenerateMarch(frm)
                 ' With no Reports folder the write error is shown and no file is offered.
                 Directory.Delete(Path.Combine(Application.StartupPath, "Reports"), True)
                 Messages.Clear()
                 ' The write error must be the only message, and it must not be the prompt to view
                 ' the file.
                 Assert.Null(GenerateMarch(frm))
                 Assert.Single(Messages)
                 Assert.DoesNotContain("do you want to view the file", Messages)
             End Sub)
        Assert.Equal(New String() {"A", "K", "F"}, lines.Select(Function(l) l.Substring(0, 1)).ToArray)
        ' The trailer stays 400 characters long even with no customers.
        Assert.Equal(400, lines(2).Length)
    End Sub
End Class
