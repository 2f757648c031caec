Imports System.Windows.Forms

' Admin Options (Tools menu, frmAdminOpts) as the administrator runs it (ProgramDriver).
<Collection("SQL Server")>
Public Class AdminJobTests
    Private ReadOnly fixture As SqlServerFixture

    Public Sub New(fixture As SqlServerFixture)
        Me.fixture = fixture
    End Sub

    Private Shared Function Db(sql As String) As Object
        Return ProgramDriver.Scalar(LorriLix.My.Settings.Database1ConnectionString, sql)
    End Function

    ' Admin Options from the Tools menu, the job done in it, then closed with its OK.
    Private Function RunAdminOptions(job As Action(Of LorriLix.frmAdminOpts)) As LorriLix.Email
        ' Run from the form's message loop, not in the driver's answer, so that its own dialogs are answered.
        Dim failure As Exception = Nothing
        ProgramDriver.WhenOpens("Administator Options", Sub(form) form.BeginInvoke(Sub()
                                                                                       Try
                                                                                           job(DirectCast(form, LorriLix.frmAdminOpts))
                                                                                       Catch ex As Exception
                                                                                           failure = ex
                                                                                       End Try
                                                                                       Press(DirectCast(form, LorriLix.frmAdminOpts).cmdOK)
                                                                                   End Sub))
        Dim email As LorriLix.Email = Nothing
        ProgramDriver.Run(fixture, Sub(main)
                                       main.AdminOpts.PerformClick()
                                       email = main.mvarEmail
                                   End Sub)
        If failure IsNot Nothing Then Throw failure
        Return email
    End Function

    ' As the user types into a box and clicks a button: the focus leaves the box first.
    Private Shared Sub Enter(box As Control, text As String)
        box.Focus()
        box.Text = text
    End Sub

    Private Shared Sub Press(button As Button)
        button.Focus()
        button.PerformClick()
    End Sub

    ' The answer typed into the next InputBox with this caption.
    Private Shared Sub Type(caption As String, text As String)
        ProgramDriver.WhenOpens(caption, Sub(box)
                                             box.Controls.OfType(Of TextBox)().First().Text = text
                                             ProgramDriver.Click(box, "OK")
                                         End Sub)
    End Sub

    ' A new severity with its colour and SLA hours, a new analyst (frmUserDetails) and the e-mail
    ' settings are saved, and frmMain sends e-mail with the new settings.
    <Fact>
    Public Sub SeverityAnalystAndEmailSettingsAreSaved()
        Dim email = RunAdminOptions(Sub(admin)
                            admin.Add_cmd.PerformClick()
                            Enter(admin.SeverityDesc_txt, "Urgent")
                            admin.Blue_cmd.PerformClick()
                            Dim grid = admin.SLATimes_Grid
                            grid.CurrentCell = grid(2, 0)
                            Assert.True(grid.BeginEdit(True))
                            grid.EditingControl.Text = "2"
                            grid.EndEdit()
                            Press(admin.Update_cmd)

                            ProgramDriver.WhenOpens("User Details", Sub(details)
                                                                        Dim user = DirectCast(details, LorriLix.frmUserDetails)
                                                                        Enter(user.txtUserName, "jsmith")
                                                                        Enter(user.txtPassword, "pw1")
                                                                        Press(user.btnOK)
                                                                    End Sub)
                            admin.btnAddUser.PerformClick()
                            Enter(admin.txtSMTPServer, "127.0.0.1")
                        End Sub)
        Assert.Equal(2, CInt(Db("SELECT ColourID FROM SEVERITIES WHERE Severity_Name = 'Urgent'")))
        Assert.Equal(2, CInt(Db("SELECT Hours FROM SLACONFIG c JOIN SEVERITIES s ON s.Severity_ID = c.SeverityID WHERE Severity_Name = 'Urgent'")))
        Assert.Equal("pw1", Db("SELECT Password FROM Users WHERE User_Name = 'jsmith' AND Group_ID = 1"))
        Assert.Equal("127.0.0.1", Db("SELECT SmtpOutgoing FROM EmailSettings WHERE ID = 1"))
        Assert.Equal("127.0.0.1", email.SMTPOutgoing)
    End Sub

    ' Renaming the first entry of the analyst groups and of the product groups is saved.
    <Fact>
    Public Sub FirstUserAndProductGroupsAreRenamed()
        RunAdminOptions(Sub(admin)
                            Type("Group Name", "Admins")
                            admin.btnEditUserGroup.PerformClick()
                            Type("Group Name", "Software")
                            admin.cmdAddProdGroup.PerformClick()
                            Type("Product Group Name", "Apps")
                            admin.cmdEditProdGroup.PerformClick()
                        End Sub)
        Assert.Equal("Admins", Db("SELECT Group_Name FROM Groups WHERE Group_Id = 1"))
        Assert.Equal("Apps", Db("SELECT ProdGroupName FROM ProdGroups"))
    End Sub

    ' The Custom Fields tab opens on the customer screen's fields; one named and enabled is saved.
    <Fact>
    Public Sub CustomerFieldIsNamedAndEnabled()
        RunAdminOptions(Sub(admin)
                            admin.TabbedDocument3.Activate()
                            Assert.Equal(20, admin.lstCustomFields.Items.Count)
                            Enter(admin.txtCustomFieldName, "Tier")
                            admin.chkCustomFieldEnabled.Focus()
                            admin.chkCustomFieldEnabled.Checked = True
                        End Sub)
        Assert.Equal(1, CInt(Db("SELECT COUNT(*) FROM CustomFields WHERE Field_ID = 1 AND Text = 'Tier' AND Enabled = 1")))
    End Sub
End Class
