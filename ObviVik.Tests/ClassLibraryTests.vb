''' <summary>
''' The class library's search text (Func.getMoreString, as the main page's Filter button calls it),
''' its field-description lookup, and the reading of connectionstring.txt.
''' </summary>
<Collection("UI")>
Public Class ClassLibraryTests
    ' The search condition for a column, condition and text, with the column lists FrmMain passes.
    Private Function Condition(ByVal column As String, ByVal cond As String, ByVal text As String, Optional ByVal before As String = "") As String
        ' The four lists end in ", " like FrmMain's. As the expected strings show, IDCust is
        ' compared unquoted, TransactionAmount and BirthDate are quoted with single quotes
        ' doubled, GoodStanding maps "True" to 1, and a column in no list (LastName) is quoted
        ' text. The before text is put in front as it stands.
        Return New ClassLibrary.Func().getMoreString("GoodStanding, ", "BirthDate, ", "IDCust, ", "TransactionAmount, ", column, "dbo", "CustData", cond, text, "", "", "", before)
    End Function

    <Fact>
    Public Sub SearchConditionFollowsTheColumnType()
        Assert.Equal(" [dbo].[CustData].[IDCust] > 5 ", Condition("IDCust", ">", "5"))
        Assert.Equal(" [dbo].[CustData].[TransactionAmount] >= '5''x' ", Condition("TransactionAmount", ">=", "5'x"))
        Assert.Equal(" [dbo].[CustData].[GoodStanding]= 1 ", Condition("GoodStanding", "=", "True"))
        Assert.Equal(" [dbo].[CustData].[LastName] like 'O''B%' ", Condition("LastName", "like", "O'B"))
        Assert.Equal(" [dbo].[CustData].[BirthDate]<> '01/02/80' ", Condition("BirthDate", "<>", "01/02/80"))
        Assert.Equal(" [dbo].[CustData].[IDCust] > 5 and [dbo].[CustData].[BirthDate]<> '01/02/80' ", Condition("BirthDate", "<>", "01/02/80", " [dbo].[CustData].[IDCust] > 5 and"))
        ' The condition [ALL] gives an empty string whatever text is given.
        Assert.Equal("", Condition("LastName", "[ALL]", "Smith"))
    End Sub

    <Fact>
    Public Sub FieldDescriptionLookupGivesItsConnectionBack()
        ' With a pool of one, a lookup that kept its connection would leave the next one waiting until it times out.
        Dim oneConnection = ConnectionText & ";Max Pool Size=1;Connect Timeout=3"
        ' The lookup runs twice, so the second call needs the single pooled connection back.
        ' LastName is expected to have no description, which gives "".
        For i As Integer = 1 To 2
            Assert.Equal("", New ClassLibrary.Func().getFieldDescription(oneConnection, "dbo", "CustData", "LastName"))
        Next
        ' This Open waits up to 3 seconds and fails if either lookup kept its connection.
        Using cnx As New SqlConnection(oneConnection)
            cnx.Open()
        End Using
    End Sub

    <Fact>
    Public Sub ConnectionStringIsReadFromItsFile()
        Dim file = Path.Combine(Application.StartupPath, "connectionstring.txt")
        ' The existing file text is kept so Finally can restore it; when no file existed, kept is
        ' Nothing and the file is left deleted.
        Dim kept As String = If(IO.File.Exists(file), IO.File.ReadAllText(file), Nothing)
        Try
            ' Each value sits between its key written twice, so "server  db1,1500 server" gives
            ' the data source "db1,1500". A value with a space, "p w", is kept whole, and the
            ' catalog ObviVik comes without being in the file.
            IO.File.WriteAllText(file, "server  db1,1500 server" & vbCrLf & "userid clerk userid" & vbCrLf & "password p w password")
            With New SqlConnectionStringBuilder(ConnectionString.GetConnectionString())
                Assert.Equal("db1,1500|clerk|p w|ObviVik|False", .DataSource & "|" & .UserID & "|" & .Password & "|" & .InitialCatalog & "|" & .IntegratedSecurity)
            End With
            ' An empty user ID between its keys gives integrated security instead.
            IO.File.WriteAllText(file, "server db1 server userid  userid password x password")
            Assert.True(New SqlConnectionStringBuilder(ConnectionString.GetConnectionString()).IntegratedSecurity)
            IO.File.Delete(file)
            OnUI(Sub()
                     ' Messages is cleared first, so the array comparison sees only the
                     ' missing-file message.
                     Messages.Clear()
                     Assert.Null(ConnectionString.GetConnectionString())
                     Assert.Equal({"Connection string file not found"}, Messages)
                 End Sub)
        Finally
            If kept IsNot Nothing Then IO.File.WriteAllText(file, kept)
        End Try
    End Sub
End Class
