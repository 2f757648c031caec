' Runs a three-stage licence upgrade wizard held in the Stage field. At stage 1 the user picks a
' user count and Buy Now, which creates a base key, opens the registration page with it and moves
' to stage 2. At stage 2 the four digit boxes are joined and checked against the base key; success
' saves both keys, updates the main form and moves to stage 3, where the button closes the form.
' Reset and Save\Exit go back to stage 1 or keep the base key for a later session.
Imports System.Runtime.InteropServices
Imports System.Web

Public Class frmBuyNow

    Dim mvarLicence As clsLicenceKey
    ''' <summary>
    ''' Wizard step: 1 picks users and buys, 2 takes the licence key, 3 is finished. MainProcess and
    ''' cmdCancel_Click both branch on it.
    ''' </summary>
    Dim Stage As Integer = 1
    ''' <summary>
    ''' Base key for this session, either newly created or reloaded from the licence object;
    ''' getBaseKey expects at least 24 characters.
    ''' </summary>
    Dim BaseKey As String = ""
    ''' <summary>
    ''' The four licence boxes joined in order, set only at stage 2.
    ''' </summary>
    Dim LicenceKey As String = ""

#Region " Win32 APIs "

    Private Declare Function ShellExecute Lib "shell32.dll" _
                        Alias "ShellExecuteA" _
                        (ByVal hWnd As Long, _
                         ByVal lpOperation As String, _
                         ByVal lpFile As String, _
                         ByVal lpParameters As String, _
                         ByVal lpDirectory As String, _
                         ByVal nShowCmd As Long) _
                        As Long

#End Region

    ''' <summary>
    ''' Keeps the caller's licence object, which all later base-key and licence-key calls go
    ''' through.
    ''' </summary>
    Public Sub New(ByRef Licence As clsLicenceKey)
        InitializeComponent()
        mvarLicence = Licence
    End Sub

    ''' <summary>
    ''' Fills the list with 1 to 99 users, so index = users - 1. Setting index 0 here fires
    ''' SelectedIndexChanged, which does nothing because Stage is still 1.
    ''' </summary>
    Private Sub frmBuyNow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'User numbers    
        For i As Integer = 1 To 99
            cboUsers.Items.Add(New ValueDescriptionPair(i, CStr(i)))
        Next
        cboUsers.SelectedIndex = 0

        ' A base key already saved, for example by an earlier Save\Exit, makes the form resume
        ' straight at stage 2.
        If mvarLicence.BaseKey <> "" Then
            getBaseKey()
        End If

    End Sub

    ''' <summary>
    ''' Gets or creates the base key, shows it, enables key entry and sets Stage to 2 as its last
    ''' step.
    ''' </summary>
    Private Sub getBaseKey()

        ' No saved key: a new one is built from the selected user count, and the selection is
        ' locked in by hiding the list.
        If mvarLicence.BaseKey = "" Then 'new
            BaseKey = mvarLicence.CreateBaseKey(1, CType(cboUsers.SelectedItem, ValueDescriptionPair).Value, 0)
            lblNoOfUsers.Visible = True
            lblMain.Visible = True
            lblNoOfUsers.Text = "Number of users selected = " & CStr(CType(cboUsers.SelectedItem, ValueDescriptionPair).Value)
            lblMain.Text = "Once you have paid for the licence key you should receive it within 24 hours via email (if you are still waiting then click the ‘Save\Exit’ button and return later).  Enter the licence key into the boxes below and select 'Next' when finished. If you entered the licence incorrectly you may have to enter it again, if you have any problems with this then contact help@vendor.example."
            cmdCancel.Text = "Save\Exit"
            cmdReset.Visible = True
        Else
            BaseKey = mvarLicence.BaseKey
            ' Restores the saved user count, e.g. 5 users selects index 4. Stage is still 1 at
            ' this point, so the change event does not restart the process.
            cboUsers.SelectedIndex = mvarLicence.BaseKeyUsers - 1
            cboUsers.Visible = False
            lblUsers.Visible = False
            lblNoOfUsers.Visible = True
            lblNoOfUsers.Text = "Number of users selected = " & mvarLicence.BaseKeyUsers.ToString
            cmdReset.Visible = True
            cmdCancel.Text = "Save\Exit"
            lblMain.Text = "Once you have paid for the licence key you should receive it within 24 hours via email (if you are still waiting then click the ‘Save\Exit’ button and return later).  Enter the licence key into the boxes below and select 'Next' when finished. If you entered the licence incorrectly you may have to enter it again, if you have any problems with this then contact help@vendor.example."
            lblMain.Visible = True
        End If

        ' Shows the key as four groups of six, e.g. characters 0-5, 6-11, 12-17 and 18-23, joined
        ' by hyphens.
        lblBaseKey.Text = BaseKey.Substring(0, 6) & "-"
        lblBaseKey.Text = lblBaseKey.Text & BaseKey.Substring(6, 6) & "-"
        lblBaseKey.Text = lblBaseKey.Text & BaseKey.Substring(12, 6) & "-"
        lblBaseKey.Text = lblBaseKey.Text & BaseKey.Substring(18, 6)
        Licence1.Enabled = True
        Licence2.Enabled = True
        Licence3.Enabled = True
        Licence4.Enabled = True
        Licence1.Focus()
        cboUsers.Visible = False
        lblUsers.Visible = False
        cmdBuyNow.Text = "Next"
        ' Set last, so the combo changes made above did not trigger a reset.
        Stage = 2

    End Sub

    ''' <summary>
    ''' Does the current stage's action for the main button. Stages 1 and 2 end in a new Stage value
    ''' only on success.
    ''' </summary>
    Private Sub MainProcess()
        Dim logicError As Boolean = False
        Dim statusError As Boolean = False

        Select Case Stage
            Case 1

                getBaseKey()

                'launch to the registration page - transfer the Base Key and user information
                Try
                    ' The encrypted base key is URL-encoded so characters such as '+', '/' or '='
                    ' survive in the query string.
                    Dim Url As String = "http://www.vendor.example/register.aspx?BaseKey=" + HttpUtility.UrlEncode(mvarLicence.EncryptedBaseKey)
                    ' Opens the address with the shell's default handler. A failure is caught, so
                    ' the wizard still stays at stage 2 for key entry.
                    Process.Start(Url)
                Catch ex As Exception
                    'there is an error

                End Try

            Case 2
                ' An empty result means all four boxes are blank and goes straight to the error.
                LicenceKey = Licence1.Text & Licence2.Text & Licence3.Text & Licence4.Text
                If LicenceKey <> "" Then
                    If mvarLicence.ValidateLicence(BaseKey, LicenceKey) Then
                        ' Both keys are saved only after validation passes, so a bad entry leaves
                        ' the stored base key as it was.
                        mvarLicence.SaveBaseKey(BaseKey)
                        mvarLicence.SaveLicenceKey(LicenceKey)
                        lblBaseKey.Visible = False
                        grpLicenceKey.Visible = False
                        cmdCancel.Visible = False
                        lblUsers.Visible = False
                        cboUsers.Visible = False
                        lblMain.Text = "Congratulations, you have successfully upgraded to JalroBex Pro. Select finish to start using the application."
                        ' Updates the already-open main form to its upgraded state: hides the
                        ' upgrade status items, changes the title and shows the licence-info menu.
                        My.Forms.frmMain.ToolStripStatusUpgrade.Visible = False
                        My.Forms.frmMain.ToolStripStatusLiteInfo.Visible = False
                        cmdReset.Visible = False
                        cmdBuyNow.Text = "Finish"
                        My.Forms.frmMain.Text = "JalroBex Pro"
                        My.Forms.frmMain.LicenceKeyInfoToolStripMenuItem.Visible = True
                        Stage = 3
                    Else
                        logicError = True
                    End If
                Else
                    logicError = True

                End If

                ' The failure is shown on the key group and Stage stays 2, so the user can correct
                ' the boxes and press Next again.
                If logicError Then
                    ErrorProvider.SetIconAlignment(grpLicenceKey, ErrorIconAlignment.MiddleLeft)
                    ErrorProvider.SetError(grpLicenceKey, "Oops your Licencekey is incorrect check you have entered it correctly and try validating again.")
                End If

            Case 3
                Me.Close()
        End Select


    End Sub

    Private Sub cmdBuyNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuyNow.Click
        HourGlass(True)
        MainProcess()
        HourGlass(False)
    End Sub

    Private Sub cboUsers_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboUsers.SelectedIndexChanged

        ' A user-count change after stage 1 discards the base key and reruns stage 1.
        If Stage <> 1 Then
            BaseKey = ""
            Stage = 1
            MainProcess()
        End If

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        HourGlass(True)
        ' At stage 3 Cancel is hidden, so only stages 1 and 2 are handled here.
        Select Case Stage
            Case 1
                Me.Close()
            Case 2
                'key needs to be saved and reload for next time they log on
                mvarLicence.SaveBaseKey(BaseKey)
                Me.Close()
        End Select
        HourGlass(False)
    End Sub

    Private Sub Licence1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Licence1.KeyPress

        ' Backspace is always let through so digits can be deleted.
        If Asc(e.KeyChar) = Keys.Back Then
            Exit Sub
        End If
        ' Any character outside '0'-'9' is suppressed by marking the key as handled.
        If e.KeyChar < Chr(Asc("0")) Or e.KeyChar > Chr(Asc("9")) Then e.Handled = True

        ' Once the box already holds five characters, focus moves to the next box. Any text there
        ' is selected so typing replaces it.
        If Len(Licence1.Text) = 5 Then
            If Len(Licence2.Text) > 0 Then
                Licence2.Select(0, Len(Licence2.Text))
            Else
                Licence2.Select()
            End If
        End If

    End Sub

    Private Sub Licence2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Licence2.KeyPress

        If Asc(e.KeyChar) = Keys.Back Then
            Exit Sub
        End If
        If e.KeyChar < Chr(Asc("0")) Or e.KeyChar > Chr(Asc("9")) Then e.Handled = True

        ' Same digit filter and advance as the first box, moving from box 2 to box 3.
        If Len(Licence2.Text) = 5 Then
            If Len(Licence3.Text) > 0 Then
                Licence3.Select(0, Len(Licence3.Text))
            Else
                Licence3.Select()
            End If
        End If

    End Sub

    Private Sub Licence3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Licence3.KeyPress

        If Asc(e.KeyChar) = Keys.Back Then
            Exit Sub
        End If
        If e.KeyChar < Chr(Asc("0")) Or e.KeyChar > Chr(Asc("9")) Then e.Handled = True

        ' Same digit filter and advance, moving from box 3 to box 4.
        If Len(Licence3.Text) = 5 Then
            If Len(Licence4.Text) > 0 Then
                Licence4.Select(0, Len(Licence4.Text))
            Else
                Licence4.Select()
            End If
        End If

    End Sub

    Private Sub Licence4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Licence4.KeyPress

        If Asc(e.KeyChar) = Keys.Back Then
            Exit Sub
        End If
        If e.KeyChar < Chr(Asc("0")) Or e.KeyChar > Chr(Asc("9")) Then e.Handled = True

        ' The last box hands focus to the Next button instead of another box.
        If Len(Licence4.Text) = 5 Then
            cmdBuyNow.Select()
        End If

    End Sub

    Private Sub cmdReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReset.Click
        Select Case MsgBox("Are you sure you want to reset these settings? If you have already obtained a licence key based on this information then do NOT continue and select 'No'", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Reset Info")
            Case MsgBoxResult.Yes
                ' The form returns to stage 1 only if the licence object reports a successful
                ' reset; otherwise nothing on the form changes.
                If Not mvarLicence.ResetBaseKey Then
                    MsgBox("There was an error when trying to reset. Please contact JalroBex", MsgBoxStyle.Exclamation, "Error")
                Else
                    Licence1.Enabled = False
                    Licence2.Enabled = False
                    Licence3.Enabled = False
                    Licence4.Enabled = False
                    cboUsers.Visible = True
                    lblUsers.Visible = True
                    lblNoOfUsers.Visible = False
                    cmdReset.Visible = False
                    lblMain.Text = "You are currently operating JalroBex Lite , to upgrade the Pro version, select the number of users you require then select Buy Now."
                    cmdBuyNow.Text = "Buy Now"
                    ' Stage is set to 1 before the list index changes below, so
                    ' SelectedIndexChanged does not run MainProcess again.
                    Stage = 1
                    cmdCancel.Text = "Cancel"
                    cboUsers.SelectedIndex = 0
                    ' Clears any key-validation error left from stage 2.
                    ErrorProvider.Clear()
                End If
        End Select

    End Sub
End Class
