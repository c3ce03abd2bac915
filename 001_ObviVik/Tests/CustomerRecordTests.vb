''' <summary>Jobs 2 to 7: the main page's customer records.</summary>
<Collection("UI")>
Public Class CustomerRecordTests
    <Fact>
    Public Sub OpensOnTheFirstCustomerAndBrowses()
        Dim ids = FreshCustomers("Adams", "Baker", "Clark")
        OnUI(Sub()
                 Dim frm = OpenMain()
                 Assert.Equal("Record : 1 / 3", frm.recordLabel.Text)
                 Assert.Equal("Adams", frm.txtLastName.Text)
                 frm.cmdmainlast.PerformClick()
                 Assert.Equal("Clark", frm.txtLastName.Text)
                 frm.cmdmainback.PerformClick()
                 Assert.Equal("Record : 2 / 3", frm.recordLabel.Text)
                 frm.cmdmainfirst.PerformClick()
                 frm.cmdmainforward.PerformClick()
                 Assert.Equal("Baker", frm.txtLastName.Text)
             End Sub)
    End Sub
End Class
