''' <summary>Job 12: a driver's licence read into a new customer's fields.</summary>
<Collection("UI")>
Public Class ScanIdTests
    ''' <summary>
    ''' Each element follows a line feed and starts with a three-letter code. The first test expects
    ''' DAQ in the identification number, DCS in last name, DAC in first name and DAD in middle
    ''' initial. It also expects DAK 232690000 as 23269-, DBB 06061986 as 06/06/86, DBC 1 as M, DAU
    ''' 068 in as 5'08" and DCA as the class.
    ''' </summary>
    Private Const Licence As String = "@" & vbLf & ChrW(30) & vbCr & "ANSI 636000040002DL00410278ZV03190008DLDAQT64235789" & vbLf & "DCSSAMPLE" & vbLf & "DACMICHAEL" & vbLf & "DADJ" & vbLf & "DBB06061986" & vbLf & "DBC1" & vbLf & "DAU068 in" & vbLf & "DAW180" & vbLf & "DAG2300 WEST BROAD STREET" & vbLf & "DAIRICHMOND" & vbLf & "DAJVA" & vbLf & "DAK232690000  " & vbLf & "DCAD" & vbCr

    ''' <summary>
    ''' Opens the scanner with the main form's scan button, which shows the default frmDriversLScan
    ''' instance, so the instance read from My.Forms is the one on screen. It is returned so a
    ''' caller can check whether cmdOK closed it.
    ''' </summary>
    Private Function Scan(ByVal frm As FrmMain, ByVal text As String) As frmDriversLScan
        frm.cmdmainscanid.PerformClick()
        Dim scanner = Global.ObviVik.My.MyProject.Forms.frmDriversLScan
        scanner.txtScan.Text = text
        scanner.cmdOK.PerformClick()
        Return scanner
    End Function

    <Fact>
    Public Sub LicenceFillsAndSavesANewCustomer()
        ' One stored customer, so after the new one is saved the label reads 2 / 2.
        FreshCustomers("Adams")
        OnUI(Sub()
                 Dim frm = OpenMain()
                 ' Add comes before the scan so the scanned values fill the new record, not the
                 ' stored one.
                 frm.cmdmainadd.PerformClick()
                 Scan(frm, Licence)
                 ' Update runs the toolbar's Save, which clears Add mode only when the save
                 ' succeeds.
                 frm.cmdmainupdate.PerformClick()
                 Assert.Equal("Record : 2 / 2", frm.recordLabel.Text)
                 With frm
                     Assert.Equal({"T64235789", "SAMPLE", "MICHAEL", "J", "2300 WEST BROAD STREET", "RICHMOND", "VA", "23269-", "06/06/86", "M", "5'08""", "180", "D"}, {.txtIdentificationNumber.Text, .txtLastName.Text, .txtFirstName.Text, .txtMiddleInitial.Text, .txtAddress.Text, .txtCity.Text, .txtState.Text, .txtZipCode.Text, .txtBirthDate.Text, .txtSex.Text, .txtHeight.Text, .txtWeight.Text, .txtClass.Text})
                 End With
             End Sub)
    End Sub

    <Fact>
    Public Sub TextWithoutLicenceElementsChangesNothing()
        FreshCustomers("Adams")
        OnUI(Sub()
                 Dim frm = OpenMain()
                 frm.cmdmainadd.PerformClick()
                 ' Set before scanning so the test can see that text without licence elements
                 ' leaves it alone.
                 frm.txtLastName.Text = "Young"
                 Dim scanner = Scan(frm, "hello" & vbCrLf & "world")
                 Assert.True(scanner.IsDisposed)
                 Assert.Equal("Young", frm.txtLastName.Text)
                 ' The texts are joined, so any one field filled by the scan makes this non-empty.
                 Assert.Equal("", frm.txtFirstName.Text & frm.txtIdentificationNumber.Text & frm.txtCity.Text & frm.txtSex.Text & frm.txtWeight.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub OtherLicenceFormsAreConverted()
        FreshCustomers("Adams")
        OnUI(Sub()
                 Dim frm = OpenMain()
                 frm.cmdmainadd.PerformClick()
                 ' Lines end in CRLF here. DCT holds "given,middle" and only JANE is expected. A
                 ' DAK that already has a dash is kept whole, DBB year first (19860607) becomes
                 ' 06/07/86, DBC 2 becomes F and 170 cm becomes 5'07".
                 Scan(frm, "DCTJANE,ANN" & vbCrLf & "DAK12345-6789" & vbCrLf & "DBB19860607" & vbCrLf & "DBC2" & vbCrLf & "DAU170 cm")
                 With frm
                     Assert.Equal({"JANE", "12345-6789", "06/07/86", "F", "5'07"""}, {.txtFirstName.Text, .txtZipCode.Text, .txtBirthDate.Text, .txtSex.Text, .txtHeight.Text})
                 End With
             End Sub)
    End Sub
End Class
