''' <summary>
''' Shows the stored licence key split across four boxes, lets the user edit and validate a new key,
''' and reports the licensed user count and expiry date. The constructor receives the licence object
''' and a force flag. On Load the form fills the boxes and uses that flag to choose the heading.
''' Edit unlocks the boxes and swaps the visible buttons into edit mode; Cancel and a successful
''' update lock the boxes and swap the buttons back. Update joins the boxes into one string,
''' validates it against the licence's base key and saves it. The force flag is shared state: a
''' valid, in-date update clears it, and Exit raises LicenceCanceled only while it is still set.
''' </summary>
Public Class frmLicenceReview
    ''' <summary>
    ''' While True, Load shows the expired heading and Exit raises LicenceCanceled; only a valid key
    ''' whose date check passes sets it back to False.
    ''' </summary>
    Private mvarForceLicenceScreen As Boolean = False
    Private mvarLicence As clsLicenceKey

    ''' <summary>
    ''' Raised only from Exit while the force flag is set, so a listener learns that the user left
    ''' the forced screen without an in-date key.
    ''' </summary>
    Public Event LicenceCanceled()

    Public Sub New(ByVal forceLicenceScreen As Boolean, ByVal licence As clsLicenceKey)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        mvarForceLicenceScreen = forceLicenceScreen
        mvarLicence = licence
    End Sub

#Region "Control Evens"
    ''' <summary>
    ''' Cancel does not reload the boxes, so any digits typed during editing stay on screen, just
    ''' locked.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        cmdUpdateKey.Visible = False
        cmdCancel.Visible = False
        cmdEditKey.Visible = True
        cmdExit.Visible = True

        Disable_Licence()
    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditKey.Click
        cmdUpdateKey.Visible = True
        cmdCancel.Visible = True
        cmdEditKey.Visible = False
        cmdExit.Visible = False

        Enable_Licence()
        Licence1.Select()
    End Sub

    Private Sub cmdUpdateKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateKey.Click
        Dim strKey As String
        ' Joins the boxes in order, so 123456, 234567, 345678 and 456789 give one 24-digit string;
        ' a blank box simply makes the string shorter.
        strKey = Licence1.Text & Licence2.Text & Licence3.Text & Licence4.Text


        If mvarLicence.ValidateLicence(mvarLicence.BaseKey, strKey) = True Then

            ' The key is saved before the date check, so a key that validates but is out of date
            ' is still stored and its details shown.
            mvarLicence.SaveLicenceKey(strKey)


            Disable_Licence()
            lblLicenceUsers.Text = mvarLicence.Users
            lblLicenceExpiry.Text = Format$(mvarLicence.LicenceDate, "dd MMMM yyyy")

            ' An out-of-date key leaves the force flag set, so Exit will still raise
            ' LicenceCanceled.
            If Not mvarLicence.checkLicenceDate() Then
                MsgBox("Date in licence key is out of date.", MsgBoxStyle.Exclamation, "Out of Date")
            Else
                mvarForceLicenceScreen = False
                MsgBox("Congratulations. You have successfully updated your licence key.", MsgBoxStyle.Exclamation, "Congratulations")
            End If


            ' Returns the buttons to view mode after either outcome of the date check; a failed
            ' validation skips this, leaving the user in edit mode.
            cmdUpdateKey.Visible = False
            cmdCancel.Visible = False
            cmdEditKey.Visible = True
            cmdExit.Visible = True

        Else
            MsgBox("Oops your Licencekey is incorrect check you have entered it correctly and try validating again.", MsgBoxStyle.Exclamation, "Try Again")
            Licence1.Select()
        End If
    End Sub

    Private Sub Disable_Licence()
        Licence1.Enabled = False
        Licence2.Enabled = False
        Licence3.Enabled = False
        Licence4.Enabled = False
    End Sub

    Private Sub Enable_Licence()
        Licence1.Enabled = True
        Licence2.Enabled = True
        Licence3.Enabled = True
        Licence4.Enabled = True
    End Sub
#End Region

#Region "Licence"

    ''' <summary>
    ''' Licencekey must hold at least 24 characters: the four six-character slices start at 0, 6, 12
    ''' and 18, and a shorter key makes Substring throw.
    ''' </summary>
    Private Sub LoadLicenceKeyInfo()
        lblLicenceUsers.Text = mvarLicence.Users
        lblLicenceExpiry.Text = Format$(mvarLicence.LicenceDate, "dd MMMM yyyy")
        Licence1.Text = mvarLicence.Licencekey.Substring(0, 6)
        Licence2.Text = mvarLicence.Licencekey.Substring(6, 6)
        Licence3.Text = mvarLicence.Licencekey.Substring(12, 6)
        Licence4.Text = mvarLicence.Licencekey.Substring(18, 6)
    End Sub

    ''' <summary>
    ''' Joins the boxes in the same order as the update handler but saves without calling
    ''' ValidateLicence.
    ''' </summary>
    Private Sub SaveLicenceKey()
        mvarLicence.SaveLicenceKey(Licence1.Text & Licence2.Text & Licence3.Text & Licence4.Text)
    End Sub
#End Region

    Private Sub frmLicenceReview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadLicenceKeyInfo()
        ' Exactly one heading is made visible, chosen by the force flag passed to the constructor.
        If mvarForceLicenceScreen = True Then
            lblExpired.Visible = True
        Else
            lblTitle.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Selecting all text on focus means typing into a filled box replaces its contents rather than
    ''' appending to them.
    ''' </summary>
    Private Sub Licence1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Licence1.GotFocus
        Licence1.SelectAll()
    End Sub

    Private Sub Licence2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Licence2.GotFocus
        Licence2.SelectAll()
    End Sub

    Private Sub Licence3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Licence3.GotFocus
        Licence3.SelectAll()
    End Sub

    Private Sub Licence4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Licence4.GotFocus
        Licence4.SelectAll()
    End Sub

    ''' <summary>
    ''' Backspace (character code 8) returns early, so it is neither blocked nor able to trigger the
    ''' jump. Any other non-digit is swallowed by setting Handled. KeyPress runs before the
    ''' character is added, so when a key arrives while the box already holds five characters, focus
    ''' moves to Licence2 with any existing text there selected for overwriting. This focus move
    ''' also happens for a swallowed non-digit.
    ''' </summary>
    Private Sub Licence1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Licence1.KeyPress

        If Asc(e.KeyChar) = 8 Then
            Return
        End If

        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) Then
            e.Handled = True
        End If

        If Len(Licence1.Text) = 5 Then
            If Len(Licence2.Text) > 0 Then
                Licence2.Select(0, Len(Licence2.Text))
            Else
                Licence2.Select()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rules as Licence1, advancing to Licence3 once five characters are present.
    ''' </summary>
    Private Sub Licence2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Licence2.KeyPress

        If Asc(e.KeyChar) = 8 Then
            Return
        End If
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) Then
            e.Handled = True
        End If
        If Len(Licence2.Text) = 5 Then
            If Len(Licence3.Text) > 0 Then
                Licence3.Select(0, Len(Licence3.Text))
            Else
                Licence3.Select()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rules as Licence1, advancing to Licence4.
    ''' </summary>
    Private Sub Licence3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Licence3.KeyPress

        If Asc(e.KeyChar) = 8 Then
            Return
        End If
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) Then
            e.Handled = True
        End If
        If Len(Licence3.Text) = 5 Then
            If Len(Licence4.Text) > 0 Then
                Licence4.Select(0, Len(Licence4.Text))
            Else
                Licence4.Select()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The last box sends focus to the update button instead of to another box.
    ''' </summary>
    Private Sub Licence4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Licence4.KeyPress
        If Asc(e.KeyChar) = 8 Then
            Return
        End If
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) Then
            e.Handled = True
        End If
        If Len(Licence4.Text) = 5 Then
            cmdUpdateKey.Select()
        End If
    End Sub

    ''' <summary>
    ''' Shows the expected email layout first, then opens a mailto link through the shell so the
    ''' default mail client starts a new message.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        MsgBox("Please put your company name in the subject line. Then put the additional number of licences if required plus your current licence key in the body of the email.", MsgBoxStyle.Information, "Email Format")
        System.Diagnostics.Process.Start("mailto:licences@vendor.example")
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        ' Only a forced session signals cancellation; in every case the form then closes.
        If mvarForceLicenceScreen = True Then
            RaiseEvent LicenceCanceled()
        End If
        Me.Close()
    End Sub
End Class
