Imports System.Data.SqlClient

Public Class frmRegister

    ''' <summary>
    ''' Raised when the user cancels; at start-up frmMain ends the program then.
    ''' </summary>
    Public Event RegisterCanceled()

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        RaiseEvent RegisterCanceled()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sends the registration; once it is sent, the current analyst is marked registered in USERS
    ''' and in CurrentUser, so the form is not shown at the next log-in.
    ''' </summary>
    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        HourGlass(True)

        Dim sentOK As Boolean
        Dim skyRegister As New jalrobexRegisterProduct.RegisterProduct

        sentOK = False
        Try
            skyRegister.Submit_Register("", Me.txtCompany.Text, Me.txtContact.Text, Me.txtPhone.Text, Me.txtEmail.Text, Me.txtCountry.Text, Me.txtSector.Text, Me.cmbFoundUs.Text, Me.txtFoundUsOther.Text, CInt(Me.numUsers.Value))
            sentOK = True
        Catch ex As System.Net.WebException
            'Web Exception
        End Try

        HourGlass(False)

        If sentOK = True Then
            Dim cn As SqlClient.SqlConnection
            Dim cmd As SqlClient.SqlCommand
            cn = New SqlConnection(My.Settings.Database1ConnectionString)
            cn.Open()
            cmd = cn.CreateCommand()
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "UPDATE USERS SET Registered = 1 WHERE User_ID = @UserID"
            cmd.Parameters.AddWithValue("@UserID", frmMain.CurrentUser.AnalystID)
            cmd.ExecuteNonQuery()
            cn.Close()
            frmMain.CurrentUser.Registered = True

            MsgBox("Thank you for registering JalroBex.", MsgBoxStyle.Information, "Registration Received")
            Me.Close()
        Else
            MsgBox("There was a problem sending the registration. Please try again!", MsgBoxStyle.Exclamation, "Problem sending Registration")
        End If

    End Sub

End Class
