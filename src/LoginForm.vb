''' <summary>
''' Shows a login dialog that lists the users from the USERS table, checks the chosen name and
''' password against the database, and reports the result through the LoginAccepted or LoginCancled
''' events before closing. On load, load_combo fills the user list. OK runs check_Password, which
''' enforces the licensed concurrent-user limit, refuses a user still active on another machine,
''' marks the user as connected, and builds the User held in mvarCurrentUser. LoginAccepted is
''' raised with that user, and frmMain.Timer1 is enabled, only after the check succeeds.
''' </summary>
Public Class LoginForm

    ''' <summary>
    ''' Set only by check_Password when the name and password match a row. It is the value passed
    ''' with LoginAccepted.
    ''' </summary>
    Private mvarCurrentUser As User
    Public Event LoginCancled()

    Public Event LoginAccepted(ByVal mvarCurrentUser As User)
    Private licence As clsLicenceKey

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click

        ' A failed check leaves the dialog open so the user can try again.
        If check_Password() Then
            RaiseEvent LoginAccepted(mvarCurrentUser)
            frmMain.Timer1.Enabled = True
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' When no row matches, the Else branch shows a message but has no Return, so the function
    ''' falls off the end and returns False.
    ''' </summary>
    Private Function check_Password() As Boolean

        'Sub to chech that the password entered corrosponds to the username selected

        Dim myconnection As SqlClient.SqlConnection
        Dim mycommand As SqlClient.SqlCommand
        Dim myreader As SqlClient.SqlDataReader

        Dim l_user_id As Integer = -1
        Dim l_group_id As Integer = -1
        Dim l_username As String
        Dim l_password As String
        Dim l_machine As String

        l_username = Users_cmb.Text
        l_password = Password_txt.Text

        Dim l_Value As Integer

        'Just take a default value if no licence key is registered 
        l_Value = 5

        licence = New clsLicenceKey(My.Settings.Database1ConnectionString, "")
        ' The licence's user count replaces the default only when validation passes.
        If licence.ValidateLicence Then
            l_Value = licence.Users
        End If

        myconnection = New SqlClient.SqlConnection(My.Settings.Database1ConnectionString)
        myconnection.Open()
        ' Every Return inside Try, including the early refusals, runs the Finally block, so the
        ' connection is always closed.
        Try

        mycommand = myconnection.CreateCommand()
        mycommand.CommandType = CommandType.Text
        ' Counts other users marked connected whose LastSeen is under a minute old. With a limit
        ' of 5 and five such users, 5 >= 5 refuses the login.
        mycommand.CommandText = "SELECT COUNT(*) FROM USERS WHERE Connected = 1 and User_name != @UserName and DateDiff(minute,LastSeen,GetDate()) < " & 1
        ' This @UserName parameter stays on the command and is reused by the three statements that
        ' follow.
        mycommand.Parameters.AddWithValue("@UserName", l_username)

        Dim l_concurrent_users As Integer
        l_concurrent_users = mycommand.ExecuteScalar
        If l_concurrent_users >= l_Value Then
            MessageBox.Show("The maximum number of " & l_Value & " concurrent users allowed by your license has been exceeded.", "Login Failed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If

        mycommand.CommandText = "SELECT MachineName From Users Where User_name = @UserName and Connected = 1 and DateDiff(minute,LastSeen,GetDate()) < " & 1

        ' When the user has no active row, ExecuteScalar returns Nothing, and VB compares Nothing
        ' as equal to "", so the login goes on.
        l_machine = mycommand.ExecuteScalar
        'Just in case for some reason the machine feild is null - set to ""
        If l_machine = "" Or l_machine = Environment.MachineName Then
            'OK
        Else
        MessageBox.Show("The user '" & l_username & "' is already logged in on the machine '" & l_machine & "'. Please log out of that machine before logging in to this one.", "Login Failed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Return False


        End If

        ' The WHERE clause also requires the password, so a wrong password updates no row and the
        ' user stays unmarked.
        mycommand.CommandText = "UPDATE USERS SET Connected = 1,MachineName = @MachineName,LastSeen = GetDATE() WHERE User_Name = @UserName and Password = @Password"
        mycommand.Parameters.AddWithValue("@MachineName", Environment.MachineName)
        ' @Password must be added here because the following SELECT uses it too.
        mycommand.Parameters.AddWithValue("@Password", l_password)
        mycommand.ExecuteNonQuery()

        mycommand.CommandText = "SELECT User_ID,Group_ID,ShowStart,Registered,ShowFeedback,Email from USERS WHERE User_Name = @UserName and Password = @Password"

        Dim User_registered As Boolean
        Dim User_ShowFeedback As Boolean
        Dim User_Email As String


        myreader = mycommand.ExecuteReader

        If myreader.Read() Then
            ' The ToString values are converted back to Integer and Boolean by VB's implicit
            ' conversion.
            l_user_id = myreader.Item("USER_ID").ToString
            l_group_id = myreader.Item("GROUP_ID").ToString
            Dim l_ShowStart As Boolean = myreader.Item("SHOWSTART").ToString
            User_registered = False
            User_ShowFeedback = False
            User_Email = ""

            ' A NULL column keeps the default of False or "".
            If Not IsDBNull(myreader.Item("Registered")) Then User_registered = myreader.Item("Registered").ToString
            If Not IsDBNull(myreader.Item("ShowFeedback")) Then User_ShowFeedback = myreader.Item("ShowFeedback").ToString
            If Not IsDBNull(myreader.Item("Email")) Then User_Email = myreader.Item("Email").ToString

            mvarCurrentUser = New User(l_username, l_user_id, "", l_group_id, l_ShowStart, User_registered, User_ShowFeedback, User_Email)

            Return True
        Else
            MsgBox("Incorrect username or password. Please try again.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Incorrect Password")

        End If

        Finally
            ' myreader is still Nothing when an early return happens before ExecuteReader, hence
            ' the check.
            If myreader IsNot Nothing Then myreader.Close()
            myconnection.Close()
        End Try

    End Function

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click

        ' The event is raised before Close, so a handler runs while the dialog is still open.
        RaiseEvent LoginCancled()

       
        Me.Close()
    End Sub

    Private Sub load_combo()
        Dim myconnection As New SqlClient.SqlConnection(My.Settings.Database1ConnectionString)
        Dim mycommand As New SqlClient.SqlCommand
        Dim myreader As SqlClient.SqlDataReader
        Dim l_user_id As String
        Dim l_user_name As String

        Users_cmb.Items.Clear()
        mycommand.CommandText = "SELECT * FROM USERS"
        mycommand.CommandType = CommandType.Text
        mycommand.Connection = myconnection
        myconnection.Open()
        myreader = mycommand.ExecuteReader
        Do While myreader.Read
            l_user_id = Trim(myreader.Item("User_ID").ToString)
            l_user_name = Trim(myreader.Item("User_Name").ToString)
            ' Shows lblLogon only when user ID 1 still has the password that Quick_cmd submits.
            If l_user_id = 1 Then
                If Trim(myreader.Item("Password").ToString) = "admin" Then
                    lblLogon.Visible = True
                End If

            End If
            ' Each item pairs the ID with the name, but check_Password reads only Users_cmb.Text.
            Users_cmb.Items.Add(New ValueDescriptionPair(l_user_id, l_user_name))
        Loop
        myreader.Close()
        myconnection.Close()
    End Sub

    Private Sub LoginForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        load_combo()

    End Sub


    Private Sub Quick_cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Quick_cmd.Click
        Users_cmb.Text = "Administrator"
        Password_txt.Text = "admin"
        ' PerformClick routes through OK_Click, so the quick login goes through the same checks
        ' and events.
        OK.PerformClick()
    End Sub


    Private Sub Password_txt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Password_txt.GotFocus

    End Sub

    Private Sub Password_txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Password_txt.TextChanged

    End Sub

    Private Sub Quick_cmd_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Quick_cmd.GotFocus

    End Sub
End Class
