''' <summary>Job 8: the search controls on the main page, and the keyboard filters of its boxes.</summary>
<Collection("UI")>
Public Class SearchTests
    ' Chooses the column, condition and text as a user would, then presses Filter.
    Private Sub Search(ByVal frm As FrmMain, ByVal column As String, ByVal condition As String, ByVal text As String)
        frm.cmbSelect.SelectedItem = column
        ' Setting SelectedItem from code does not raise SelectionChangeCommitted. That event is
        ' where FrmMain maps the caption to cmbSelectValue and clears txtFilter, so the filter
        ' text is set only after it.
        Raise(frm.cmbSelect, "OnSelectionChangeCommitted", EventArgs.Empty)
        frm.cmbCondition.SelectedItem = condition
        frm.txtFilter.Text = text
        ' Index 0 of topToolBar is Filter. It builds the query from cmbSelectValue and
        ' cmbCondition.Text, with dtS formatted MM/dd/yy for Birth Date and txtFilter.Text for
        ' every other column.
        Raise(frm.topToolBar, "OnButtonClick", New ToolBarButtonClickEventArgs(frm.Filter))
    End Sub

    ' Calls a control's protected On... method, which raises the event as the control itself does.
    Private Sub Raise(ByVal ctl As Control, ByVal method As String, ByVal e As EventArgs)
        ' GetMethod looks on the control's runtime type. The event args go in as the only
        ' argument.
        ctl.GetType.GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ctl, New Object() {e})
    End Sub

    <Fact>
    Public Sub FiltersByLastNameAndShowsAllAgain()
        ' "like Sm" matches Smith and Smithers, so the filtered count is 2 and Last shows
        ' Smithers.
        FreshCustomers("Smith", "Jones", "Smithers", "Brown")
        OnUI(Sub()
                 Dim frm = OpenMain()
                 frm.cmdmainsearch.PerformClick()
                 Assert.True(frm.cmbSelect.Visible And frm.cmbCondition.Visible And frm.topToolBar.Visible)
                 Search(frm, "Last Name", "like", "Sm")
                 Assert.Equal("Record : 1 / 2", frm.recordLabel.Text)
                 Assert.Equal("Smith", frm.txtLastName.Text)
                 frm.cmdmainlast.PerformClick()
                 Assert.Equal("Smithers", frm.txtLastName.Text)
                 ' Show all drops the filter, giving back all four.
                 frm.cmdshowall.PerformClick()
                 Assert.Equal("Record : 1 / 4", frm.recordLabel.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub FiltersByNumberFlagQuotedTextAndNothing()
        ' FreshCustomers sets GoodStanding true at positions 0 and 2, so ids(2) is O'Brien. ">
        ' ids(1)" therefore matches O'Brien and Brown (1 / 2, first ids(2)), and Good Standing
        ' True matches Smith and O'Brien.
        Dim ids = FreshCustomers("Smith", "Jones", "O'Brien", "Brown")
        OnUI(Sub()
                 Dim frm = OpenMain()
                 frm.cmdmainsearch.PerformClick()
                 Search(frm, "I D Cust", ">", CStr(ids(1)))
                 Assert.Equal("Record : 1 / 2", frm.recordLabel.Text)
                 Assert.Equal(CStr(ids(2)), frm.txtIDCust.Text)
                 Search(frm, "Good Standing", "=", "True")
                 Assert.Equal("Record : 1 / 2", frm.recordLabel.Text)
                 frm.cmdmainlast.PerformClick()
                 Assert.Equal("O'Brien", frm.txtLastName.Text)
                 ' The quote in O'Brien must survive query building for the one match to come
                 ' back.
                 Search(frm, "Last Name", "=", "O'Brien")
                 Assert.Equal("Record : 1 / 1", frm.recordLabel.Text)
                 Search(frm, "Last Name", "[ALL]", "")
                 Assert.Equal("Record : 1 / 4", frm.recordLabel.Text)
                 ' Birth Date is chosen in the date box, which takes the text box's place.
                 Sql("UPDATE [dbo].[CustData] SET BirthDate = '01/02/80' WHERE IDCust = @p0", ids(3))
                 ' The filter sends dtS as MM/dd/yy, so 1980-01-02 becomes 01/02/80, the text just
                 ' written to Brown's row.
                 frm.dtS.Value = New Date(1980, 1, 2)
                 Search(frm, "Birth Date", "=", "")
                 ' SelectionChangeCommitted calls SelectedIndexChanged after mapping, so the date
                 ' box replaces the text box.
                 Assert.True(frm.dtS.Visible And Not frm.txtFilter.Visible)
                 Assert.Equal("Brown", frm.txtLastName.Text)
                 Assert.Equal("Record : 1 / 1", frm.recordLabel.Text)
                 Search(frm, "Last Name", "like", "Zz")
                 ' No match shows 0 / 0.
                 Assert.Equal("Record : 0 / 0", frm.recordLabel.Text)
                 ' Every message box is answered and its text recorded, so an empty list means no
                 ' query raised one.
                 Assert.Empty(Messages)
             End Sub)
    End Sub

    <Fact>
    Public Sub NumberBoxesRefuseOtherKeys()
        FreshCustomers("Smith")
        OnUI(Sub()
                 Dim frm = OpenMain()
                 ' Edit enables the input boxes so the key presses reach the amount filter.
                 frm.cmdmainedit.PerformClick()
                 frm.txtTransactionAmount.Text = "12.5"
                 ' The box already holds a point, and the test expects a second point and the
                 ' letter refused and only the digit allowed.
                 For Each key In "a.5"
                     Dim e As New KeyPressEventArgs(key)
                     Raise(frm.txtTransactionAmount, "OnKeyPress", e)
                     Assert.Equal(key <> "5"c, e.Handled)
                 Next
                 ' The search box refuses the point for I D Cust only.
                 frm.cmbSelect.SelectedItem = "I D Cust"
                 ' "I D Cust" maps to IDCust, which switches txtFilter to the digits-only filter.
                 Raise(frm.cmbSelect, "OnSelectionChangeCommitted", EventArgs.Empty)
                 Dim dot As New KeyPressEventArgs("."c)
                 Raise(frm.txtFilter, "OnKeyPress", dot)
                 Assert.True(dot.Handled)
             End Sub)
    End Sub
End Class
