''' <summary>
''' Collects and sends an error report for one exception through a three-step form. The form starts
''' on Panel1 with the exception message. The first button builds Panel2 at runtime, which asks for
''' the user's name, company, email and comments. "Send Report" then builds Panel3 once and turns
''' the stored exception into report text with ErrorHandling.CreateErrorReport. It passes that text,
''' the message and the typed fields to the ErrorReport web service, then shows success or a retry
''' prompt. InitializeStep2 must run before the Panel2 submit handler, because that handler reads
''' the text boxes it creates.
''' </summary>
Public Class frmErrorReport
    ''' <summary>
    ''' Set once by the constructor and read at Load and at each submit. It must not be Nothing,
    ''' because Load reads its Message right away.
    ''' </summary>
    Dim mvarException As System.Exception
    Dim Panel2 As Panel
    Dim lblDetailsRequest As Label
    ''' <summary>
    ''' Declared WithEvents so that the Handles clause follows whichever Button is assigned here.
    ''' Assigning the new Button in InitializeStep2 attaches btnPanel2Submit_click to it.
    ''' </summary>
    Private WithEvents btnPanel2Submit As Button
    Dim lblRequestDetails As Label
    Dim txtEmail As TextBox
    Dim txtCompanyName As TextBox
    Dim txtName As TextBox
    Dim txtComments As TextBox
    Dim lblComments As Label
    Dim lblEmail As Label
    Dim lblCompanyName As Label
    Dim lblName As Label
    Dim Panel3 As Panel
    Dim lblSubmittingInfo As Label
    Dim ProgressBar1 As ProgressBar
    ''' <summary>
    ''' Makes sure Panel3 is built only on the first "Send Report" click. A retry after a failed
    ''' send reuses the same panel and label.
    ''' </summary>
    Dim bStep3Initialized As Boolean = False

    Public Sub New(ByVal theException As System.Exception)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        mvarException = theException


    End Sub

    ''' <summary>
    ''' Swaps to the contact-details step. Panel2 is docked Fill, so bringing it to the front hides
    ''' Panel1 behind it.
    ''' </summary>
    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click

        InitializeStep2()
        Panel2.BringToFront()


    End Sub

    Private Sub btnPanel2Submit_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPanel2Submit.Click

        ' The first click builds Panel3. A retry after a failure skips this and reuses the panel
        ' built earlier.
        If bStep3Initialized = False Then
            InitializeStep3()

        End If


        Dim bResult As Boolean = False

        ' Panel3 fills the form, so bringing it forward hides the contact fields while the send
        ' runs.
        Panel3.BringToFront()
        ' Disabling the button blocks a second click while the web call is in progress.
        Me.btnPanel2Submit.Enabled = False
        lblSubmittingInfo.Text = "Submitting error information..."
        ' Lets the form repaint the new panel and label text before the web call, which runs on
        ' the UI thread and blocks it.
        Application.DoEvents()
        Dim theError As String
        Dim webService As New jalrobexerrorreport.ErrorReport
        ' The full report is built from the exception, while its Message is also sent as a
        ' separate argument.
        theError = ErrorHandling.CreateErrorReport(Me.mvarException)
        Try
            webService.SubmitError(theError, mvarException.Message, Me.txtCompanyName.Text, Me.txtName.Text, Me.txtEmail.Text, Me.txtComments.Text)
            ' Reached only if the call returns without throwing. A WebException leaves bResult
            ' False, and so does any other exception type.
            bResult = True
        Catch ex As System.Net.WebException
        Catch ex As System.Exception
        End Try
        ' The button is re-enabled whatever the outcome, so its Visible state alone decides
        ' whether the user can retry.
        Me.btnPanel2Submit.Enabled = True

        ' On success the button is hidden so the same report cannot be sent twice. On failure it
        ' stays visible on Panel3 for a retry.
        If bResult = True Then
            Me.btnPanel2Submit.Visible = False
            Me.lblSubmittingInfo.Text = "The error report has been submitted successfully."
        Else
            Me.btnPanel2Submit.Visible = True
            Me.lblSubmittingInfo.Text = "There was a problem sending the error information. Please click ""Send Report"" to try again, or ""Close"" to exit."
        End If


    End Sub

    ''' <summary>
    ''' Sends in the same way as the Panel2 handler, but with a different argument list, and it
    ''' catches only WebException. It uses Panel3 and ProgressBar1, so InitializeStep3 must have run
    ''' first.
    ''' </summary>
    Private Sub SubmitError()

        Dim bResult As Boolean = False

        Panel3.BringToFront()
        Application.DoEvents()
        Dim theError As String
        Dim webService As New jalrobexerrorreport.ErrorReport
        theError = ErrorHandling.CreateErrorReport(Me.mvarException)
        Try
            webService.SubmitError(theError, Me.txtCompanyName.Text, Me.txtName.Text, Me.txtEmail.Text, False, False)
            bResult = True
        Catch ex As System.Net.WebException
        End Try

        If bResult = True Then
            Me.btnPanel2Submit.Visible = False
            Me.lblSubmittingInfo.Text = "The error report has been submitted successfully."
        Else
            Me.btnPanel2Submit.Visible = True
            Me.lblSubmittingInfo.Text = "There was a problem sending the error information. Please click ""Send Report"" to try again, or ""Close"" to exit."
        End If

        ' The progress bar is hidden after the call, whether it succeeded or failed.
        ProgressBar1.Visible = False


    End Sub
    ''' <summary>
    ''' Shows the exception message in the label and in the title bar. For example, a message of
    ''' "Disk full" gives the title "Error - Disk full".
    ''' </summary>
    Private Sub frmErrorReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.lblErrorMessage.Text = Me.mvarException.Message
        Me.Text = "Error - " & Me.mvarException.Message
        Me.Panel1.Visible = True
        Me.Panel1.Dock = DockStyle.Fill

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub InitializeStep4()


    End Sub
    ''' <summary>
    ''' The flag is set before the controls are built, so btnPanel2Submit_click never calls this
    ''' method twice.
    ''' </summary>
    Private Sub InitializeStep3()


        bStep3Initialized = True


        Me.Panel3 = New Panel
        Me.ProgressBar1 = New ProgressBar
        Me.lblSubmittingInfo = New Label
        Me.Panel3.Controls.Add(Me.lblSubmittingInfo)
        Me.Panel3.Location = New System.Drawing.Point(76, 73)
        Me.Panel3.Name = "Panel2"
        Me.Panel3.Size = New System.Drawing.Size(505, 342)
        Me.Panel3.TabIndex = 9
        ' Docking Fill overrides the Location and Size set just above once the panel is inside the
        ' form.
        Me.Panel3.Dock = DockStyle.Fill

        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(23, 177)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(455, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar1.TabIndex = 0
        '
        'lblSubmittingInfo
        '
        Me.lblSubmittingInfo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubmittingInfo.Location = New System.Drawing.Point(23, 117)
        Me.lblSubmittingInfo.Name = "lblSubmittingInfo"
        Me.lblSubmittingInfo.Size = New System.Drawing.Size(455, 71)
        Me.lblSubmittingInfo.TabIndex = 1
        Me.lblSubmittingInfo.Text = "Submitting error information..."
        '
        'btnPanel2Submit
        '

        Me.Panel3.Controls.Add(Me.btnPanel2Submit)

        ' btnClose moves from Panel2 to Panel3 in the same way, so Close stays reachable after the
        ' switch.
        Me.Panel3.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Panel3)
    End Sub
    ''' <summary>
    ''' Builds the contact-details step in code. The four text boxes created here are read later by
    ''' the submit handlers.
    ''' </summary>
    Private Sub InitializeStep2()


        Me.Panel2 = New Panel
        Me.Panel2.Dock = DockStyle.Fill
        ' Assigning the WithEvents field hooks btnPanel2Submit_click to this new button.
        Me.btnPanel2Submit = New Button
        With Me.btnPanel2Submit
            .Text = "Send Report"
            .Location = New Point(331, 303)
            .Size = New System.Drawing.Size(75, 23)
            .BackColor = System.Drawing.SystemColors.ButtonFace

        End With
        Me.lblRequestDetails = New Label
        Me.lblName = New Label
        Me.lblCompanyName = New Label
        Me.lblEmail = New Label
        Me.lblComments = New Label
        Me.txtComments = New TextBox
        Me.txtName = New TextBox
        Me.txtCompanyName = New TextBox
        Me.txtEmail = New TextBox
        '
        'lblRequestDetails
        '
        Me.lblRequestDetails.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRequestDetails.Location = New System.Drawing.Point(14, 18)
        Me.lblRequestDetails.Name = "lblRequestDetails"
        Me.lblRequestDetails.Size = New System.Drawing.Size(473, 52)
        Me.lblRequestDetails.TabIndex = 17
        Me.lblRequestDetails.Text = "If you would like to raise a call for this error - or already have a call open - " & _
            "please fill out the details below so that we can respond to you. If you don't req" & _
            "uire us to contact you, leave the boxes blank and click ""Send Report"""
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(14, 87)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(58, 13)
        Me.lblName.TabIndex = 18
        Me.lblName.Text = "Your name"
        '
        'lblCompanyName
        '
        Me.lblCompanyName.AutoSize = True
        Me.lblCompanyName.Location = New System.Drawing.Point(14, 114)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Size = New System.Drawing.Size(80, 13)
        Me.lblCompanyName.TabIndex = 19
        Me.lblCompanyName.Text = "Company name"
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.Location = New System.Drawing.Point(14, 142)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(72, 13)
        Me.lblEmail.TabIndex = 20
        Me.lblEmail.Text = "Email address"
        '
        'lblComments
        '
        Me.lblComments.AutoSize = True
        Me.lblComments.Location = New System.Drawing.Point(19, 184)
        Me.lblComments.Name = "lblComments"
        Me.lblComments.Size = New System.Drawing.Size(383, 13)
        Me.lblComments.TabIndex = 21
        Me.lblComments.Text = "Please enter any additional comments or information regarding the problem here:"
        '
        'txtComments
        '
        Me.txtComments.Location = New System.Drawing.Point(20, 210)
        Me.txtComments.Multiline = True
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Size = New System.Drawing.Size(467, 87)
        Me.txtComments.TabIndex = 22
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(100, 85)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(243, 20)
        Me.txtName.TabIndex = 23
        '
        'txtCompanyName
        '
        Me.txtCompanyName.Location = New System.Drawing.Point(100, 111)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(243, 20)
        Me.txtCompanyName.TabIndex = 24
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(100, 142)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(243, 20)
        Me.txtEmail.TabIndex = 25
        ' Nothing is added to Panel2 until every control is configured. The form only shows the
        ' panel once it is added to Me.Controls at the end.
        Me.Panel2.Controls.Add(Me.txtEmail)
        Me.Panel2.Controls.Add(Me.txtCompanyName)
        Me.Panel2.Controls.Add(Me.txtName)
        Me.Panel2.Controls.Add(Me.txtComments)
        Me.Panel2.Controls.Add(Me.lblComments)
        Me.Panel2.Controls.Add(Me.lblEmail)
        Me.Panel2.Controls.Add(Me.lblCompanyName)
        Me.Panel2.Controls.Add(Me.lblName)
        Me.Panel2.Controls.Add(Me.lblRequestDetails)

        Me.Panel2.Controls.Add(Me.btnPanel2Submit)

        ' Moves btnClose from its previous parent into Panel2, so Close stays available on this
        ' step.
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Panel2)
    End Sub
End Class
