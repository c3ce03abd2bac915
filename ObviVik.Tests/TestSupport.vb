''' <summary>
''' What the tests share: one UI thread that every test runs its steps on, message boxes answered
''' on it (their texts kept in Messages), and plain SQL against the stand-in's database.
''' </summary>
Module TestSupport
    Public Const ConnectionText As String = "Data Source=localhost;Initial Catalog=ObviVik;User ID=obvivik;Password=obvivik"
    Public Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.Yes
    Private uiControl As Control

    ''' <summary>Runs the step on the UI thread and hands back what it threw.</summary>
    Public Sub OnUI(ByVal stepToRun As Action)
        If uiControl Is Nothing Then StartUI()
        Dim failure As Exception = Nothing
        uiControl.Invoke(New MethodInvoker(Sub()
                                               Try
                                                   stepToRun()
                                                   Application.DoEvents()
                                               Catch ex As Exception
                                                   failure = ex
                                               End Try
                                           End Sub))
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ' Now and then Mono cannot open the X display for the first control of the test host, and
    ' that stays so for the whole process: every test then fails at once with the reason, which
    ' .ci/test looks for to run the tests once more, rather than waiting on a UI thread that died.
    Private Sub StartUI()
        Dim ready As New Threading.ManualResetEvent(False)
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(Sub()
                                               Try
                                                   uiControl = New Control
                                               Catch ex As Exception
                                                   failure = ex.GetBaseException
                                                   ready.Set()
                                                   Return
                                               End Try
                                               uiControl.CreateControl()
                                               Dim closer As New Timer With {.Interval = 100}
                                               AddHandler closer.Tick, AddressOf AnswerMessageBoxes
                                               closer.Start()
                                               ready.Set()
                                               Application.Run()
                                           End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        ready.WaitOne()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Private Sub AnswerMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each frm As Form In New ArrayList(Application.OpenForms)
            If frm.GetType.Name = "MessageBoxForm" Then
                Dim field = frm.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Messages.Add(CStr(field.GetValue(frm)).Trim)
                frm.DialogResult = Answer
            End If
        Next
    End Sub

    Public Function Sql(ByVal commandText As String, ByVal ParamArray values() As Object) As Object
        Using cnx As New SqlConnection(ConnectionText)
            Dim cmd As New SqlCommand(commandText, cnx)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cnx.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Empties every table and stores the given customers (last names), returning their IDs.</summary>
    Public Function FreshCustomers(ByVal ParamArray lastNames() As String) As Integer()
        For Each table In New String() {"CustData", "DetailsAmounts", "CheckMaintanance", "LocationInfo", "Check_Casher", "Transmitter", "Enroll"}
            Sql("DELETE FROM [dbo].[" & table & "]")
        Next
        Dim ids As New List(Of Integer)
        For Each lastName In lastNames
            ids.Add(CInt(Sql("INSERT INTO [dbo].[CustData] (FirstName, LastName, GoodStanding, BirthDate, TransactionAmount) VALUES (@p0, @p1, @p2, @p3, @p4); SELECT SCOPE_IDENTITY()", "Ann", lastName, ids.Count Mod 2 = 0, New Date(1980, 1, 2 + ids.Count), 100 * (ids.Count + 1))))
        Next
        Return ids.ToArray
    End Function

    ''' <summary>A new main form, shown as the program shows it after the registration form.</summary>
    Public Function OpenMain() As FrmMain
        ' The program reads its files beside the running exe, which is the test host here.
        For Each name In New String() {"connectionstring.txt", "Reports\README.txt"}
            Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(Application.StartupPath, name)))
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name), Path.Combine(Application.StartupPath, name), True)
        Next
        Global.ObviVik.My.MyProject.Forms.FrmMain = Nothing
        Messages.Clear()
        Answer = DialogResult.Yes
        Dim frm As FrmMain = Global.ObviVik.My.MyProject.Forms.FrmMain
        frm.Show()
        Return frm
    End Function
End Module
