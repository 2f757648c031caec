Imports System.Data.SqlClient
Imports System.Threading
Imports System.Windows.Forms

' Runs the program as its user starts it, on a UI thread of its own (the program's default form
' instances belong to one thread): a new database from the schema script, settings.txt pointing at it,
' the default instance of frmMain shown, whose Load checks the version, loads the data and asks for the
' login, which is answered as Administrator / admin. Then the job runs on that thread with the main form,
' and the main form closes. An error report of the program (an unhandled error in a UI event) fails
' the test; its dialog is left open, so the program's End after it never runs.
Public Module ProgramDriver
    Private ReadOnly answers As New List(Of KeyValuePair(Of String, Action(Of Form)))
    Private errorReport As String
    ' The forms answered while they show; a default instance shown again is answered again.
    Private ReadOnly answered As New HashSet(Of Form)

    Public Sub Run(fixture As SqlServerFixture, job As Action(Of LorriLix.frmMain))
        Dim connection As New SqlConnectionStringBuilder(fixture.NewDatabase())
        File.WriteAllText(SettingsFile, "Database=" & connection.InitialCatalog & vbCrLf & "Server=" & connection.DataSource & vbCrLf & "END" & vbCrLf)
        RunProgram(job)
    End Sub

    ' A first run: no settings.txt, and the local instance's service (MSSQL$JALROBEX, through the
    ' service manager stand-in) is the fixture's server, which answers the SQL Server Browser for
    ' .\JALROBEX. netsh (stubs/bin) records the firewall exceptions in the program's folder.
    ' Without localInstance, no such service is installed.
    Public Sub RunFirstStart(job As Action(Of LorriLix.frmMain), Optional localInstance As Boolean = True)
        If File.Exists(SettingsFile) Then File.Delete(SettingsFile)
        If localInstance Then Environment.SetEnvironmentVariable("MSSQL_JALROBEX", SqlServerFixture.Port & " mono")
        Environment.SetEnvironmentVariable("PATH", Path.GetFullPath(Path.Combine(Application.StartupPath, "../../../../../stubs/bin")) & ":" & Environment.GetEnvironmentVariable("PATH"))
        Environment.CurrentDirectory = Application.StartupPath
        If File.Exists("firewall.txt") Then File.Delete("firewall.txt")
        Try
            RunProgram(job)
        Finally
            Environment.SetEnvironmentVariable("MSSQL_JALROBEX", Nothing)
        End Try
    End Sub

    Public ReadOnly Property SettingsFile As String
        Get
            Return Path.Combine(Application.StartupPath, "settings.txt")
        End Get
    End Property

    Private Sub RunProgram(job As Action(Of LorriLix.frmMain))
        errorReport = Nothing
        Dim failure As Exception = Nothing
        Dim finished As New ManualResetEvent(False)
        Dim ui As New Thread(Sub()
                                 Try
                                     RunOnThisThread(job)
                                 Catch ex As Exception
                                     failure = ex
                                 End Try
                                 finished.Set()
                             End Sub) With {.IsBackground = True}
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        Dim giveUp = DateTime.Now.AddSeconds(90)
        Do Until finished.WaitOne(100) OrElse errorReport IsNot Nothing OrElse DateTime.Now > giveUp
        Loop
        answers.Clear()
        If errorReport IsNot Nothing Then Throw New Exception("The program reported an error: " & errorReport)
        If failure IsNot Nothing Then Throw New Exception("The job failed: " & failure.Message, failure)
        If Not finished.WaitOne(0) Then Throw New TimeoutException("The job did not end; open forms: " &
            String.Join(", ", Application.OpenForms.Cast(Of Form)().Select(Function(f) f.Text)))
    End Sub

    Private Sub RunOnThisThread(job As Action(Of LorriLix.frmMain))
        Dim poller As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler poller.Tick, Sub() Answer(poller)
        poller.Start()
        Dim main = Global.LorriLix.My.MyProject.Forms.frmMain
        Try
            main.Show()
            Application.DoEvents()
            job(main)
            Application.DoEvents()
        Finally
            If errorReport Is Nothing Then
                main.Close()
                poller.Dispose()
            End If
        End Try
    End Sub

    ' Answers the login, fails on an error report, and gives each awaited dialog its answer.
    Private Sub Answer(poller As Windows.Forms.Timer)
        answered.RemoveWhere(Function(f) f.IsDisposed OrElse Not f.Visible)
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            If form.InvokeRequired OrElse Not form.Visible OrElse answered.Contains(form) Then Continue For
            If TypeOf form Is LorriLix.frmErrorReport Then
                poller.Stop()
                Dim reports = Path.Combine(Application.StartupPath, "ErrorReports")
                errorReport = If(Directory.Exists(reports), File.ReadAllText(Directory.GetFiles(reports).Max()), "(no file)")
                Return
            ElseIf TypeOf form Is LorriLix.LoginForm Then
                answered.Add(form)
                ' Analyst 1 is registered and has given feedback, so neither form comes up.
                Execute(LorriLix.My.Settings.Database1ConnectionString, "UPDATE Users SET Registered = 1, ShowFeedback = 1 WHERE User_ID = 1")
                Dim login = DirectCast(form, LorriLix.LoginForm)
                login.Users_cmb.Text = "Administrator"
                login.Password_txt.Text = "admin"
                login.BeginInvoke(New MethodInvoker(AddressOf login.OK.PerformClick))
                Return
            End If
            Dim awaited = answers.FirstOrDefault(Function(a) (form.Text.StartsWith(a.Key) OrElse form.GetType().Name = a.Key))
            If awaited.Value IsNot Nothing Then
                answers.Remove(awaited)
                answered.Add(form)
                ' Run from the message loop, not inside this tick, so a dialog that the answer opens
                ' gets its own answer.
                Dim answer = awaited.Value
                form.BeginInvoke(New MethodInvoker(Sub() answer(form)))
                Return
            End If
        Next
    End Sub

    ' The next dialog or message box whose caption starts with this text, or whose class has this
    ' name, gets this answer.
    Public Sub WhenOpens(caption As String, answer As Action(Of Form))
        answers.Add(New KeyValuePair(Of String, Action(Of Form))(caption, answer))
    End Sub

    ' Runs the message loop for a while, so the driver's timer ticks meanwhile.
    Public Sub Wait(milliseconds As Integer)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do While DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Public Sub Click(container As Control, buttonText As String)
        Dim button = AllControls(container).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = buttonText)
        button.PerformClick()
    End Sub

    Public Function Find(Of T As Control)(container As Control, name As String) As T
        Return AllControls(container).OfType(Of T)().First(Function(c) c.Name = name)
    End Function

    Private Iterator Function AllControls(container As Control) As IEnumerable(Of Control)
        For Each child As Control In container.Controls
            Yield child
            For Each grandChild In AllControls(child)
                Yield grandChild
            Next
        Next
    End Function

    Public Function Scalar(connectionString As String, sql As String) As Object
        Using connection As New SqlConnection(connectionString), command As New SqlCommand(sql, connection)
            connection.Open()
            Return command.ExecuteScalar()
        End Using
    End Function

    Public Sub Execute(connectionString As String, sql As String)
        Scalar(connectionString, sql)
    End Sub
End Module
