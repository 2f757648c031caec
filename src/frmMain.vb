' Main window of a call-tracking desktop application: it checks the database setup, loads shared
' datasets, logs the user in, applies licence and role rules to the menus, and then hosts call,
' customer, knowledge-base, report, help and stats views as tabs in SandDockManager1. Startup runs
' in a fixed order inside frmMain_Load. CurrentUser, licence and the DsCalls/DsCustomers datasets
' it fills are read by most later methods, so those handlers depend on Load having finished. Most
' tab openers follow one pattern: busy cursor, disable_controls, build and Open the dock control,
' then restore. Tabs for single calls and customers are named with a prefix plus a six-digit ID,
' which lets CheckCallOpen and CheckCustomerOpen find and reactivate them instead of opening
' another.
Option Explicit On 

Imports LorriLix.ConfigWizard

Public Class frmMain
    Dim value As String = My.Application.Info.DirectoryPath
    ''' <summary>
    ''' Set only by Login_LoginAccepted; Load, New_call, Timer1_Tick and FormClosing all read it, so
    ''' it has to be assigned before those run.
    ''' </summary>
    Public CurrentUser As User
    ''' <summary>
    ''' Declared WithEvents so the Handles clauses further down (LoginAccepted, LoginCancled and the
    ''' others) attach as soon as an instance is assigned in frmMain_Load.
    ''' </summary>
    Dim WithEvents Login As LoginForm
    Dim WithEvents LicenceReview As frmLicenceReview
    Dim WithEvents Register As frmRegister
    Public strGuid() As Guid
    Dim strDesc() As String
    Dim CurrentPosition As Integer
    Dim NavButtonPressed As Boolean
    Dim RemoveGuid As Guid
    ''' <summary>
    ''' Holds the server and database names read at startup; the admin-menu rule in Load also
    ''' inspects Your.Server.
    ''' </summary>
    Public Your As AppSettings
    ''' <summary>
    ''' Licence object shared by Load, New_call, BuyNow and AdminOpts_Click;
    ''' LicenceKeyInfoToolStripMenuItem_Click replaces it with a fresh instance.
    ''' </summary>
    Dim licence As clsLicenceKey

    ''' <summary>
    ''' Built at the end of frmMain_Load from the EmailSettings row; stays Nothing when that fill
    ''' returns no row.
    ''' </summary>
    Public mvarEmail As Email
    Private m_ChildFormNumber As Integer = 0
    Private Sub ShowNewForm(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub OpenFile(ByVal sender As Object, ByVal e As EventArgs)
        Dim OpenFileDialog As New OpenFileDialog
        Dim FILE_NAME As String
        OpenFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        OpenFileDialog.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"
        If (OpenFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK) Then
            FILE_NAME = OpenFileDialog.FileName
        End If
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim SaveFileDialog As New SaveFileDialog
        Dim FILE_NAME As String
        SaveFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SaveFileDialog.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"
        If (SaveFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK) Then
            FILE_NAME = SaveFileDialog.FileName
        End If
    End Sub

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' Mirrors the menu item's Checked state onto the toolbar's visibility.
    ''' </summary>
    Private Sub ToolBarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolBarToolStripMenuItem.Click
        ToolStrip.Visible = ToolBarToolStripMenuItem.Checked
    End Sub

    Private Sub StatusBarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StatusBarToolStripMenuItem.Click
        StatusStrip.Visible = StatusBarToolStripMenuItem.Checked
    End Sub

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Hooked before any database work, so exceptions raised on the UI thread during the rest
        ' of startup and in later handlers go to the shared handler; the test-error menu item
        ' relies on this.
        Dim exceptionHandler As ErrorHandling.ThreadExceptionHandler = New ErrorHandling.ThreadExceptionHandler()

        ' Add the event handler for handling UI thread exceptions to the event. 
        AddHandler Application.ThreadException, AddressOf exceptionHandler.Application_ThreadException

        ' Buy-now entries start hidden and are shown again further down only for an unlicensed
        ' administrator.
        Toolbar_BuyNow.Visible = False
        BuyNowToolStripMenuItem.Visible = False
        Dim blnProceed As Boolean = False ' declare Boolean variable.

        Your = New AppSettings()
        Dim objWizard As New ConfigWizard()

        ' Check connection
        If Your.Server = "" Or Your.Database = "" Then
            objWizard.StartupConfig(StartConfigReason.ConnectionStringBlank)
        End If

        ' The connection string has to be set before CheckDatabaseVersion and the data loads that
        ' follow.
        My.Settings.SetDatabase1ConnectionString(Your.Server, Your.Database)

        ' Check database version.
        Select Case objWizard.CheckDatabaseVersion
            Case ConnectionTestResult.DatabaseTooNew
                blnProceed = objWizard.StartupConfig(StartConfigReason.DatabaseTooNew) ' If config sucessful, proceed.
            Case ConnectionTestResult.DatabaeTooOld
                blnProceed = objWizard.StartupConfig(StartConfigReason.DatabaseTooOld) ' If config sucessful, proceed.
            Case ConnectionTestResult.Failed ' try again.
                blnProceed = objWizard.StartupConfig(StartConfigReason.ConnectionFailed)
            Case Else
                blnProceed = True ' If database version ok, proceed.
        End Select

        SandDockManager1.Renderer = New TD.SandDock.Rendering.Office2003Renderer
        System.Windows.Forms.ToolStripManager.VisualStylesEnabled = True
        Dim strSearch As String = (My.Application.Info.DirectoryPath & "\..\..")

        '      load all the data into the program
        If blnProceed = True Then

            ' Toolbar and menu stay disabled while loadData fills the shared datasets.
            disable_controls()

            loadData()
            Enable_controls()

            Load_Custom_Fields()

            '      log user in
            Login = New LoginForm
            Login.ShowDialog()

            ReDim strGuid(0)
            ReDim strDesc(0)
            ' Restores the user's saved dock layout; FormClosing saves it back.
            CurrentUser.LoadSandDockLayout(SandDockManager1)

            ' AnalystID 1 is the only account treated as administrator; everyone else loses the
            ' tools, admin options, database admin and restore menus.
            If CurrentUser.AnalystID <> 1 Then
                ToolsMenu.Visible = False
                AdminOpts.Visible = False
                DatabaseAdminToolStripMenuItem.Visible = False
                RestoreDatabaseToolStripMenuItem.Visible = False
            Else
                If CurrentUser.Registered = False Then
                    'Show registration form
                    Register = New frmRegister
                    Register.ShowDialog()
                End If
                ' Database admin and restore stay visible only when the server name starts with
                ' '.' or with '(local)' in any case. For example '(LOCAL)\SQLEXPRESS' lowercases
                ' its first seven characters to '(local)' and keeps them, while 'SRV01\SQL' hides
                ' them.
                If Not (Mid(Your.Server, 1, 1) = "." Or LCase(Mid(Your.Server, 1, 7)) = "(local)") Then
                    DatabaseAdminToolStripMenuItem.Visible = False
                    RestoreDatabaseToolStripMenuItem.Visible = False
                End If
            End If

            ' Built from the current connection string; ValidateLicence then chooses between the
            ' full and the lite feature set.
            licence = New clsLicenceKey(My.Settings.Database1ConnectionString, "")
            If licence.ValidateLicence = True Then
                Toolbar_BuyNow.Visible = False
                BuyNowToolStripMenuItem.Visible = False

                ' An expired licence blocks startup: the administrator gets the review dialog, and
                ' cancelling it ends the process through Licencereview_Canceled. Anyone else sees
                ' a message and the process ends at once.
                If licence.checkLicenceDate = False Then
                    If CurrentUser.AnalystID = 1 Then
                        disable_controls()
                        LicenceReview = New frmLicenceReview(True, licence)
                        LicenceReview.ShowDialog()
                        Enable_controls()
                    Else
                        MsgBox("Your JalroBex Pro licence has expired. Please login as administrator to resolve. The system will now exit!", MsgBoxStyle.Critical, "Licence Expired")
                        End
                    End If
                End If

            Else
                ' When ValidateLicence returns False the window runs in lite mode, and only the
                ' administrator gets the upgrade and buy-now entries.
                LicenceKeyInfoToolStripMenuItem.Visible = False
                ToolStripStatusLiteInfo.Visible = True
                Me.Text = "JalroBex Lite"
                If CurrentUser.AnalystID = 1 Then
                    ToolStripStatusUpgrade.Visible = True
                    Toolbar_BuyNow.Visible = True
                    BuyNowToolStripMenuItem.Visible = True
                End If
            End If


            ' Opens the help home page as a start tab when the user's ShowStart preference is set.
            If CurrentUser.ShowStart = True Then
                HourGlass(True)
                disable_controls()
                Dim tabHelp As New ContHelp("Home.htm")
                With tabHelp
                    .Manager = SandDockManager1
                    .Text = "Help"
                    .BackColor = Color.FromArgb(150, 130, 228)
                    .Open()
                End With
                HourGlass(False)
                Enable_controls()
            End If

            'load email
            Me.EmailSettingsTableAdapter.Fill(Me.DSEmailSettings.EmailSettings, 1)

            ' Values come from the EmailSettings row loaded with parameter 1 just above; a DBNull
            ' column falls back to False for the two flags and to an empty string for text.
            Dim blnCred, blnEmail As Boolean
            Dim strPassword, strUsername, strPort, strRepto, strOutgoing As String

            'move boolean values into variables
            If Me.EmailSettingsBindingSource.Current Is Nothing Then
                ' With no settings row, Load returns here and leaves mvarEmail Nothing; this is
                ' the last startup step, so nothing else is skipped.
                Exit Sub
            Else
                If IsDBNull(Me.EmailSettingsBindingSource.Current.item("UseCred")) Then
                    blnCred = False
                Else
                    blnCred = EmailSettingsBindingSource.Current.item("UseCred")
                End If
                If IsDBNull(Me.EmailSettingsBindingSource.Current.item("UseEmail")) Then
                    blnEmail = False
                Else
                    blnEmail = EmailSettingsBindingSource.Current.item("UseEmail")
                End If

                strOutgoing = ""
                If IsDBNull(Me.EmailSettingsBindingSource.Current.item("SMTPOutgoing")) = False Then
                    strOutgoing = Me.EmailSettingsBindingSource.Current.item("SMTPOutgoing")
                End If
                strUsername = ""
                If IsDBNull(Me.EmailSettingsBindingSource.Current.item("username")) = False Then
                    strUsername = Me.EmailSettingsBindingSource.Current.item("username")
                End If
                strPassword = ""
                If IsDBNull(Me.EmailSettingsBindingSource.Current.item("password")) = False Then
                    strPassword = Me.EmailSettingsBindingSource.Current.item("password")
                End If
                strRepto = ""
                If IsDBNull(Me.EmailSettingsBindingSource.Current.item("replyto")) = False Then
                    strRepto = Me.EmailSettingsBindingSource.Current.item("replyto")
                End If
                strPort = ""
                If IsDBNull(Me.EmailSettingsBindingSource.Current.item("port")) = False Then
                    strPort = Me.EmailSettingsBindingSource.Current.item("port")
                End If
                mvarEmail = New Email(blnEmail, strOutgoing, blnCred, strUsername, strPassword, strPort, strRepto)
            End If

        Else
            ' Reached when the wizard could not produce a usable database; none of the data has
            ' been loaded.
            Application.Exit()
        End If

    End Sub

    ''' <summary>
    ''' Fills the custom-field definitions and their drop-down values into DsCustomFields1 for the
    ''' dashboard.
    ''' </summary>
    Private Sub Load_Custom_Fields()
        '      load dropdowns into dashboard
        Me.CustomFieldsTableAdapter1.Fill(Me.DsCustomFields1.CustomFields)
        Me.DropDownValuesTableAdapter1.Fill(Me.DsCustomFields1.DropDownValues)
    End Sub

    ''' <summary>
    ''' Refills the shared call and customer datasets that the Calls, Customers, Email and Search
    ''' Results tabs are given; RefreshCalls and RefeshCustomers reuse it.
    ''' </summary>
    Private Sub loadData()
        '   Shows the hourglass cursor
        HourGlass(True)

        ' Constraints are switched off so the related tables can be filled one at a time without
        ' key or relation checks failing part way; they stay off after the fill.
        DsCalls.EnforceConstraints = False
        Me.GetcallsTableAdapter.Fill(Me.DsCalls.getcalls)
        Me.GroupsTableAdapter.FillByGroups(DsCalls.Groups)
        Me.UsersTableAdapter.FillByUsers(DsCalls.Users)
        Me.AnalystCallsTableAdapter.Fill(DsCalls.AnalystCalls)
        Me.GroupCallsTableAdapter.Fill(DsCalls.GroupCalls)
        Me.CustomersTableAdapter.Fill(DsCustomers.Customers)

        ' 'hh' is a 12-hour clock, so a refresh at 14:05:09 shows 02:05:09.
        lblDataStatus.Text = "Data last refreshed at " & Format(Now, "hh:mm:ss").ToString
        '   Changes the cursor back to being a pointer
        HourGlass(False)
    End Sub

    ''' <summary>
    ''' Disabling both strips stops toolbar and menu clicks from starting another action while a tab
    ''' is being built; each caller pairs it with Enable_controls.
    ''' </summary>
    Private Sub disable_controls()

        ToolStrip.Enabled = False
        MenuStrip.Enabled = False

    End Sub

    Private Sub Enable_controls()

        ToolStrip.Enabled = True
        MenuStrip.Enabled = True

    End Sub
    Private Sub Load_Calls(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Toolbar_Calls.Click
        open_calls()
    End Sub

    Private Sub Add_call(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Creates a call for the given customer and contact through the NewCall stored procedure and
    ''' opens it in a tab. SLA_ID must convert with CInt; for example '3' looks up the hours for SLA
    ''' 3.
    ''' </summary>
    Public Sub New_call(ByVal CustID As Integer, ByVal custName As String, ByVal SLA_ID As String, ByVal contactID As Integer, Optional ByVal NewCall As Boolean = False)
        'Put limit on calls open for lite
        Dim blnMax As Boolean = False

        '16/9/2009 - new lite terms for calls, limit open calls
        If licence.ValidateLicence = False AndAlso DsCalls.getcalls.Rows.Count >= 1000 Then
            blnMax = True
            MsgBox("You are currently using JalroBex Lite, which is limited to 1000 calls, Select Buy Now from the menu to upgrade to JalroBex Pro.")
        End If


        If blnMax = False Then

            ' Looks up the SLA's hours; when no row comes back, SLAHours keeps its default 0 and
            ' the procedure receives 0.
            Me.Get_HoursTableAdapter.Fill(Me.DsCustomers.Get_Hours, 1, CInt(SLA_ID))

            Dim SLAHours As Integer

            If Not Me.GetHoursBindingSource.Current Is Nothing Then
                SLAHours = Me.GetHoursBindingSource.Current.Item("Hours")
            End If

            Dim ins As New SqlClient.SqlCommand
            Dim param As SqlClient.SqlParameter
            Dim SetCallID As Integer

            ' Severity, status, issue group and issue are fixed at 1; the logging group and the
            ' owning group are both the current user's group.
            With ins
                .CommandText = "NewCall"
                .CommandType = CommandType.StoredProcedure

                param = .Parameters.Add("@CustomerID", SqlDbType.Int)
                param.Direction = ParameterDirection.Input
                param.Value = CustID

                param = .Parameters.Add("@ContactID", SqlDbType.Int)
                param.Direction = ParameterDirection.Input
                param.Value = contactID

                param = .Parameters.Add("@SeverityID", SqlDbType.Int)
                param.Direction = ParameterDirection.Input
                param.Value = 1

                param = .Parameters.Add("@SLAHours", SqlDbType.Int)
                param.Direction = ParameterDirection.Input
                param.Value = SLAHours

                param = .Parameters.Add("@CallLoggedAnalystID", SqlDbType.Int)
                param.Direction = ParameterDirection.Input
                param.Value = CurrentUser.AnalystID

                param = .Parameters.Add("@CallLoggedGroupID", SqlDbType.Int)
                param.Direction = ParameterDirection.Input
                param.Value = CurrentUser.GroupID

                param = .Parameters.Add("@StatusID", SqlDbType.Int)
                param.Direction = ParameterDirection.Input
                param.Value = 1

                param = .Parameters.Add("@CallGroupID", SqlDbType.Int)
                param.Direction = ParameterDirection.Input
                param.Value = CurrentUser.GroupID

                param = .Parameters.Add("@CallLoggedDate", SqlDbType.DateTime)
                param.Direction = ParameterDirection.Input
                param.Value = Now()

                'IssueGroupID
                param = .Parameters.Add("@IssueGroupID", SqlDbType.Int)
                param.Direction = ParameterDirection.Input
                param.Value = 1

                'IssueID
                param = .Parameters.Add("@IssueID", SqlDbType.Int)
                param.Direction = ParameterDirection.Input
                param.Value = 1

                ' Borrows the GetcallsTableAdapter connection and opens it explicitly. The Finally
                ' closes it and disposes the command even when ExecuteScalar throws, in which case
                ' the exception propagates and no tab is opened.
                .Connection = GetcallsTableAdapter.Connection
                GetcallsTableAdapter.Connection.Open()

                Try
                    ' The first column of the procedure's first row is taken as the new call ID.
                    SetCallID = .ExecuteScalar()
                Finally
                    GetcallsTableAdapter.Connection.Close()
                    ins.Dispose()
                End Try

            End With
            Open_call(SetCallID, NewCall)
        End If
    End Sub

    ''' <summary>
    ''' If the call's tab is already open, CheckCallOpen activates it and nothing else happens.
    ''' Otherwise the call is checked to exist and a tab is named 'CA' plus the ID padded to six
    ''' digits; for example call 42 becomes 'CA000042' with caption '000042'. CheckCallOpen matches
    ''' on that name, so the two formats must stay the same.
    ''' </summary>
    Public Sub Open_call(ByVal callID As Integer, Optional ByVal NewCall As Boolean = False)
        If CheckCallOpen(callID) = True Then
            Exit Sub
        End If
        If CallExists(callID) = False Then
            MsgBox("Call does not exist, please try again.", MsgBoxStyle.Exclamation, "Call ID Not Found")
            Exit Sub
        End If
        Dim tabCall As New ContCall(callID, NewCall)
        With tabCall
            .Name = "CA" & Format(callID, "000000")
            .Manager = SandDockManager1
            .Text = Format(callID, "000000")
            .BackColor = Color.FromArgb(238, 149, 151)
            .Open()
            ' Puts the cursor in the heading box of the new tab.
            .txtCallHeading.Select()

        End With

    End Sub

    ''' <summary>
    ''' Opens an article tab named 'K' plus the six-digit ID once KBaseExists confirms the article;
    ''' unlike calls and customers, there is no lookup for a tab already open.
    ''' </summary>
    Public Sub Open_Kbase(ByVal KB_ID As Integer, Optional ByVal bNew As Boolean = False)
        If KBaseExists(KB_ID) = False Then
            MsgBox("KB article does not exist, please try again.", MsgBoxStyle.Exclamation, "KB ID Not Found")
            Exit Sub
        End If
        Dim tabKB As New ContKbase(KB_ID, bNew)
        With tabKB
            .Name = "K" & Format(KB_ID, "000000")
            .Manager = SandDockManager1
            .Text = Format(KB_ID, "000000")
            .BackColor = Color.FromArgb(183, 201, 151)
            .Open()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern as Open_call with the 'CU' prefix; for example customer 7 becomes 'CU000007',
    ''' which is the name CheckCustomerOpen looks for.
    ''' </summary>
    Public Sub Open_customer(ByVal CustID As Integer, Optional ByVal bNew As Boolean = False)
        If CheckCustomerOpen(CustID) = True Then
            Exit Sub
        End If
        If CustomerExists(CustID) = False Then
            MsgBox("Customer does not exist, please try again.", MsgBoxStyle.Exclamation, "Customer ID Not Found")
            Exit Sub
        End If
        Dim tabCustomer As New ContCustomer(CustID, bNew)
        With tabCustomer
            .Name = "CU" & Format(CustID, "000000")
            .Manager = SandDockManager1
            .Text = Format(CustID, "000000")
            .BackColor = Color.FromArgb(213, 164, 187)
            .Open()
            .Customer_txt.Select()

        End With
    End Sub

    ''' <summary>
    ''' Hands the shared datasets and the search criteria to a new results tab, so each search adds
    ''' its own tab.
    ''' </summary>
    Public Sub Open_Results(ByVal IsCust As Integer, ByVal Field As String, ByVal Method As String, ByVal Search As String)

        Dim tabResults As New ContResults(DsCalls, DsCustomers, IsCust, Field, Method, Search)
        With tabResults
            .Manager = SandDockManager1
            .Text = "Search Results"
            .BackColor = Color.FromArgb(183, 201, 151)
            .Open()
        End With
    End Sub

    ''' <summary>
    ''' The report is loaded with ViewReport before the tab is attached to the manager and opened.
    ''' </summary>
    Public Sub Open_ReportViewer(ByVal sReportName As String, Optional ByVal sSelectionFormula As String = "", Optional ByVal param As String = "")
        Dim tabReportView As New ContReportView()
        With tabReportView
            tabReportView.ViewReport(sReportName, sSelectionFormula, param)

        End With
        With tabReportView
            .Manager = SandDockManager1
            .Text = "Report Viewer"
            .BackColor = Color.FromArgb(183, 201, 151)
            .Open()
        End With
    End Sub

    Private Sub Toolbar_Customers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Toolbar_Customers.Click
        Open_customers()

    End Sub

    ''' <summary>
    ''' Opens a customers list tab bound to the shared DsCustomers, so it shows whatever loadData
    ''' last filled.
    ''' </summary>
    Private Sub Open_customers()
        HourGlass(True)
        disable_controls()

        Dim tabCustomers As New ContCustomers(DsCustomers)
        With tabCustomers
            .Manager = SandDockManager1
            .Text = "Customers"
            .BackColor = Color.FromArgb(180, 158, 222)
            .Open()
        End With
        HourGlass(False)
        Enable_controls()
    End Sub


    Private Sub Open_Comms()
        HourGlass(True)
        disable_controls()

        Dim tabComms As New ContComms(DsCustomers)
        With tabComms
            .Manager = SandDockManager1
            .Text = "Email"
            .BackColor = Color.FromArgb(180, 158, 222)
            .Panel1.BackColor = Color.White
            .Open()
        End With
        HourGlass(False)
        Enable_controls()
    End Sub


    Private Sub Toolbar_addCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim tabCustomer As New ContCustomer(10203, False)
        With tabCustomer
            .Manager = SandDockManager1
            .Text = "New Customer: " & "10203"
            .BackColor = Color.FromArgb(255, 216, 105)
            .Open()
        End With

    End Sub

    Private Sub Load_KnowledgeBase(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim tabKnowledge As New ContKnowledge
        With tabKnowledge
            .Name = "KB"
            .Manager = SandDockManager1
            .Text = "Knowledge Base"
            .BackColor = Color.FromArgb(183, 201, 151)
            .Open()
        End With

    End Sub

    Private Sub Toolbar_Knowledge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Toolbar_Knowledge.Click
        open_knowledge()
    End Sub

    Private Sub ToolBar_Reports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolBar_Reports.Click
        open_reports()
    End Sub


    Private Sub open_reports()
        HourGlass(True)
        disable_controls()

        Dim TabReport As New contReportBuilder()
        With TabReport
            .Manager = SandDockManager1
            .Text = "Reports"
            .BackColor = Color.FromArgb(246, 176, 120)
            .Open()
        End With
        HourGlass(False)
        Enable_controls()
    End Sub

    Private Sub ToolBar_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolBar_Help.Click
        HourGlass(True)
        disable_controls()

        Dim tabHelp As New ContHelp("Home.htm")
        With tabHelp
            .Manager = SandDockManager1
            .Text = "Help"
            .BackColor = Color.FromArgb(150, 130, 228)
            .Open()
        End With
        HourGlass(False)
        Enable_controls()

    End Sub

    ''' <summary>
    ''' The admin options dialog receives the shared licence object.
    ''' </summary>
    Private Sub AdminOpts_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AdminOpts.Click
        HourGlass(True)
        disable_controls()
        Dim tabadminopts As New frmAdminOpts(False, licence)
        tabadminopts.ShowDialog()

        HourGlass(False)
        Enable_controls()
    End Sub

    ''' <summary>
    ''' Matches documents whose name starts with 'KB', which is the name open_knowledge gives the
    ''' knowledge-base tab, and reloads their lists; article tabs ('K' followed by digits) do not
    ''' match.
    ''' </summary>
    Sub RefreshKnowleadge()
        For Each doc As TD.SandDock.DockControl In SandDockManager1.Documents
            Dim str As String = doc.Name.Substring(0, 2)
            If str = "KB" Then
                CType(doc, ContKnowledge).refresh_List()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reloads the shared datasets first, then asks each document named exactly 'ContCalls' to
    ''' refresh from them; other tabs are left alone.
    ''' </summary>
    Sub RefreshCalls()

        disable_controls()
        loadData()
        For Each doc As TD.SandDock.DockControl In SandDockManager1.Documents
            Dim str As String = doc.Name
            If str = "ContCalls" Then
                CType(doc, ContCalls).DataRefresh()
            End If
        Next
        Enable_controls()

    End Sub

    ''' <summary>
    ''' Only reloads the shared datasets; no open tab is told to refresh.
    ''' </summary>
    Public Sub RefeshCustomers()
        disable_controls()

        loadData()

        Enable_controls()

    End Sub

    Private Sub RefreshData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshData.Click
        RefreshCalls()

    End Sub


    Private Sub CustomFormSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmCustomForm.ShowDialog()
    End Sub


    ''' <summary>
    ''' Raised by the login form; stores the user and shows their name and group in the status
    ''' labels.
    ''' </summary>
    Private Sub Login_LoginAccepted(ByVal mvarCurrentUser As User) Handles Login.LoginAccepted
        CurrentUser = mvarCurrentUser
        User_lbl.Text = CurrentUser.AnalystName
        Group_lbl.Text = CurrentUser.GroupName

    End Sub

    ''' <summary>
    ''' Cancelling login, licence review or registration stops the process outright with End rather
    ''' than closing the form normally.
    ''' </summary>
    Private Sub Login_Cancled() Handles Login.LoginCancled
        End
    End Sub

    Private Sub Licencereview_Canceled() Handles LicenceReview.LicenceCanceled
        End
    End Sub

    Private Sub Register_canceled() Handles Register.RegisterCanceled
        End
    End Sub

    ''' <summary>
    ''' Activates each document named 'CU' plus the six-digit ID and reports whether any matched.
    ''' The ID arrives as a string and is converted back to Integer so it formats the same way as in
    ''' Open_customer.
    ''' </summary>
    Private Function CheckCustomerOpen(ByVal strcustomer As String) As Boolean
        Dim blnExists As Boolean = False
        For Each doc As TD.SandDock.DockControl In SandDockManager1.Documents
            If doc.Name = "CU" & Format(CType(strcustomer, Integer), "000000") Then
                SandDockManager1.FindControl(doc.Guid).Activate()
                blnExists = True
            End If
        Next
        Return blnExists
    End Function

    ''' <summary>
    ''' Same check for call tabs using the 'CA' prefix; a match is brought to the front as a side
    ''' effect.
    ''' </summary>
    Private Function CheckCallOpen(ByVal strcall As String) As Boolean
        Dim blnExists As Boolean = False
        For Each doc As TD.SandDock.DockControl In SandDockManager1.Documents
            If doc.Name = "CA" & Format(CType(strcall, Integer), "000000") Then
                SandDockManager1.FindControl(doc.Guid).Activate()
                blnExists = True
            End If
        Next
        Return blnExists
    End Function

    Private Sub helpCreateCall_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Dim tabHelp As New ContHelp("help.htm")
        With tabHelp
            .Manager = SandDockManager1
            .Text = "Help"
            .BackColor = Color.FromArgb(150, 130, 228)
            .Open()
        End With
    End Sub

    ''' <summary>
    ''' Clears the file and then appends the current dock layout, so the file holds only the latest
    ''' layout; SetLayoutToolStripMenuItem_Click reads it back.
    ''' </summary>
    Private Sub SaveLayoutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Computer.FileSystem.WriteAllText("C:\Test.txt", String.Empty, False)
        My.Computer.FileSystem.WriteAllText("C:\Test.txt", SandDockManager1.GetLayout, True)
    End Sub

    ''' <summary>
    ''' Applies the layout text saved by SaveLayoutToolStripMenuItem_Click.
    ''' </summary>
    Private Sub SetLayoutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim tabHelp As Guid = New Guid("f15b7e32-b98f-4eb5-a988-4d703cc7f59e")

        Dim strSetting As String
        strSetting = My.Computer.FileSystem.ReadAllText("C:\Test.txt")
        SandDockManager1.SetLayout(strSetting)

    End Sub

    ''' <summary>
    ''' Thrown only by the test-error menu item, so the UI-thread exception handler set up in
    ''' frmMain_Load can be exercised.
    ''' </summary>
    Public Class TestException
        Inherits Exception

        Public Sub New()
        End Sub

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub

        Public Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class


    ''' <summary>
    ''' Marks the user logged out and saves their dock layout; any error from either is swallowed so
    ''' closing goes ahead. The feedback dialog follows when ShowFeedback is False.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        'update logged in bit for user
        Try
            UsersTableAdapter1.UserLogout(CurrentUser.AnalystID)
            'save layout
            CurrentUser.SaveSandDockLayout(SandDockManager1)
        Catch
        End Try
        If CurrentUser.ShowFeedback = False Then
            frmFeedBack.ShowDialog()
        End If
    End Sub


#Region "Timer"

    ''' <summary>
    ''' Each tick records through UsersTableAdapter1 that the current user is still active.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        UsersTableAdapter1.UpdateLastSeen(CurrentUser.AnalystID)
    End Sub

#End Region

    ''' <summary>
    ''' Public hook that writes a message into the status bar.
    ''' </summary>
    Public Sub DisplayText(ByVal strText As String)

        Status_lbl.Text = strText
    End Sub


    ''' <summary>
    ''' Names the tab 'KB' so RefreshKnowleadge can find it later.
    ''' </summary>
    Private Sub open_knowledge()
        HourGlass(True)
        disable_controls()

        Dim tabKnowledge As New ContKnowledge
        With tabKnowledge
            .Name = "KB"
            .Manager = SandDockManager1
            .Text = "Knowledge Base"
            .BackColor = Color.FromArgb(183, 201, 151)
            .Open()
        End With
        HourGlass(False)
        Enable_controls()

    End Sub


    Private Sub BuyNowToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BuyNowToolStripMenuItem.Click
        BuyNow()
    End Sub

    Private Sub Toolbar_BuyNow_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Toolbar_BuyNow.Click
        BuyNow()
    End Sub

    ''' <summary>
    ''' Shows the purchase dialog modally; afterwards the licence is validated again and the buy-now
    ''' entries are hidden if it now passes.
    ''' </summary>
    Private Sub BuyNow()
        Dim frmBuy As New frmBuyNow(licence)
        frmBuy.ShowDialog()
        If licence.ValidateLicence = True Then
            Toolbar_BuyNow.Visible = False
            BuyNowToolStripMenuItem.Visible = False
        End If
    End Sub


#Region "Check Existance"
    ''' <summary>
    ''' Refills DSCall.GetCall with just this ID and takes a current row on the binding source as
    ''' proof that the call exists. Constraints are off so the single-table fill is accepted as it
    ''' is.
    ''' </summary>
    Private Function CallExists(ByVal CallID As Integer) As Boolean
        Dim blnExists As Boolean = False
        DSCall.EnforceConstraints = False
        Me.GetCallTableAdapter.Fill(Me.DSCall.GetCall, CallID)
        If GetCallBindingSource.Current Is Nothing Then
            blnExists = False
        Else
            blnExists = True
        End If
        Return blnExists
    End Function

    ''' <summary>
    ''' Same existence check for customers through DSCustomer.GetCustomer.
    ''' </summary>
    Private Function CustomerExists(ByVal CustID As Integer) As Boolean
        Dim blnExists As Boolean = False
        DSCustomer.EnforceConstraints = False
        Me.GetCustomerTableAdapter.Fill(Me.DSCustomer.GetCustomer, CustID)
        If GetCustomerBindingSource.Current Is Nothing Then
            blnExists = False
        Else
            blnExists = True
        End If
        Return blnExists
    End Function

    ''' <summary>
    ''' Same existence check for knowledge-base articles through the Kbase table.
    ''' </summary>
    Private Function KBaseExists(ByVal KBID As Integer) As Boolean
        Dim blnExists As Boolean = False
        Me.KbaseTableAdapter.FillByKbaseID(KBase._Kbase, KBID)
        If KbaseBindingSource.Current Is Nothing Then
            blnExists = False
        Else
            blnExists = True
        End If
        Return blnExists
    End Function
#End Region

#Region "Find call/customer in toolbar"

    ''' <summary>
    ''' Opens the call typed in the toolbar box. Blank input is ignored, and Val reads the leading
    ''' digits, so '00123' gives 123.
    ''' </summary>
    Private Sub Find_Call()
        Dim CallID As Integer
        If Trim(Me.txtOpenCall.Text) = "" Then
            Exit Sub
        End If
        CallID = Val(txtOpenCall.Text)

        If CallExists(CallID) = False Then
            MsgBox("Call does not exist, please try again.", MsgBoxStyle.Exclamation, "Call ID Not Found")
            Exit Sub
        Else

            HourGlass(True)

            disable_controls()
            Open_call(CallID, False)
            HourGlass(False)
            Enable_controls()

        End If
    End Sub

    Private Sub txtOpenCall_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtOpenCall.GotFocus
        txtOpenCall.SelectAll()
    End Sub

    ''' <summary>
    ''' Backspace passes through untouched. Enter runs the search; because its character is below
    ''' '0', the next test also marks it handled so it goes no further. Every other non-digit is
    ''' swallowed, so only digits can be typed.
    ''' </summary>
    Private Sub txtOpenCall_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtOpenCall.KeyPress
        If Asc(e.KeyChar) = 8 Then Exit Sub
        If Asc(e.KeyChar) = 13 Then
            'asc 13 = enter - hide from user - problems with it overlapping between panels
            Find_Call()
        End If
        If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
            e.Handled = True
        End If
    End Sub

#End Region

    Private Sub DatabaseAdminToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DatabaseAdminToolStripMenuItem.Click
        frmBackup.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same flow as Find_Call, for the customer box.
    ''' </summary>
    Private Sub Find_customer()
        Dim CustomerID As Integer
        If Trim(txtOpenCustomer.Text) = "" Then
            Exit Sub
        End If
        CustomerID = Val(txtOpenCustomer.Text)

        If CustomerExists(CustomerID) = False Then
            MsgBox("Customer does not exist, please try again.", MsgBoxStyle.Exclamation, "Customer ID Not Found")
            Exit Sub
        Else

            HourGlass(True)
            disable_controls()

            Open_customer(CustomerID, False)
            HourGlass(False)
            Enable_controls()

        End If

    End Sub

    Private Sub txtOpenCustomer_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtOpenCustomer.GotFocus
        txtOpenCustomer.SelectAll()
    End Sub

    ''' <summary>
    ''' Same key filter as the call box: backspace passes, Enter searches, and only digits can be
    ''' typed.
    ''' </summary>
    Private Sub txtOpenCustomer_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtOpenCustomer.KeyPress
        If Asc(e.KeyChar) = 8 Then Exit Sub
        If Asc(e.KeyChar) = 13 Then
            'asc 13 = enter - hide from user - problems with it overlapping between panels
            Find_customer()
        End If
        If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtOpenCustomer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtOpenCustomer.Click
        txtOpenCustomer.SelectAll()
    End Sub

    Private Sub txtOpenCall_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtOpenCall.Click
        txtOpenCall.SelectAll()
    End Sub

    ''' <summary>
    ''' Opens a calls list tab bound to the shared DsCalls, so it shows whatever loadData last
    ''' filled.
    ''' </summary>
    Private Sub open_calls()
        HourGlass(True)
        disable_controls()

        Dim tabCalls As New ContCalls(DsCalls)
        With tabCalls
            .Manager = SandDockManager1
            .Text = "Calls"
            .BackColor = Color.FromArgb(138, 168, 228)
            .Open()
        End With
        Enable_controls()
        HourGlass(False)
    End Sub

    Private Sub mnuCalls_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuCalls.Click
        open_calls()
    End Sub

    Private Sub mnuCustomers_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuCustomers.Click
        Open_customers()
    End Sub

    Private Sub mnuKB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuKB.Click
        open_knowledge()
    End Sub

    Private Sub mnuReports_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuReports.Click
        open_reports()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As EventArgs)
        frmStats.ShowDialog()
    End Sub

    Private Sub RestoreDatabaseToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RestoreDatabaseToolStripMenuItem.Click

        Dim frmWizard As New RestoreWizard()
        frmWizard.Initialise()

    End Sub

    Private Sub Open_stats()
        HourGlass(True)
        disable_controls()

        Dim tabStats As New ContStats

        With tabStats
            .Manager = SandDockManager1
            .Text = "Stats"
            .BackColor = PlumbColor
            .Open()
        End With
        HourGlass(False)
        Enable_controls()
    End Sub

    Private Sub Toolbar_Stats_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Toolbar_Stats.Click
        Open_stats()
    End Sub

    Private Sub mnuStats_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuStats.Click
        Open_stats()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AboutToolStripMenuItem.Click
        frmAboutBox.ShowDialog()
    End Sub

    ''' <summary>
    ''' Throws TestException on purpose; nothing here catches it, so it reaches the handler
    ''' registered in frmMain_Load.
    ''' </summary>
    Private Sub TestErrorSubmissionToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TestErrorSubmissionToolStripMenuItem.Click
        Throw New TestException("user did the test exception thing")
    End Sub

    ''' <summary>
    ''' Rebuilds the shared licence object before showing the review dialog with False (startup
    ''' passes True), so later checks in New_call and BuyNow use the new instance.
    ''' </summary>
    Private Sub LicenceKeyInfoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LicenceKeyInfoToolStripMenuItem.Click
        licence = New clsLicenceKey(My.Settings.Database1ConnectionString, "")
        Dim frmLicence As New frmLicenceReview(False, licence)
        frmLicence.ShowDialog()
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HelpToolStripMenuItem.Click
        HourGlass(True)
        disable_controls()

        Dim tabHelp As New ContHelp("Home.htm")
        With tabHelp
            .Manager = SandDockManager1
            .Text = "Help"
            .BackColor = Color.FromArgb(150, 130, 228)
            .Open()
        End With
        HourGlass(False)
        Enable_controls()
    End Sub

    Private Sub RegisterFreeCopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RegisterFreeCopyToolStripMenuItem.Click
        frmRegister.ShowDialog()
    End Sub

    Private Sub LeaveFeedbackToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LeaveFeedbackToolStripMenuItem.Click
        frmFeedBack.ShowDialog()
    End Sub

    Private Sub ToolStripStatusUpgrade_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripStatusUpgrade.Click
        BuyNow()
    End Sub

    ''' <summary>
    ''' Opens the Email tab over the shared DsCustomers.
    ''' </summary>
    Private Sub ToolStripComms_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripComms.Click

        Open_Comms()

    End Sub

End Class
