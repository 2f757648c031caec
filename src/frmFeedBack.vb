' Collects company and contact details plus comments, sends them through the Feedback web service,
' and keeps the user's ShowFeedback flag in the USERS table in step with the form's checkbox.
' Loading ticks the checkbox when feedback is already switched off and prefills the contact boxes
' from company.txt beside the executable. Submitting runs Check_Fields first, then the service
' call, and on success writes ShowFeedback = 1. Every close, including the one after submitting,
' passes through FormClosing, which compares the checkbox with the in-memory flag.
Option Strict Off
Option Explicit On
Imports System.Data.SqlClient

Public Class frmFeedBack

    Private strFileName As String

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes only when the checkbox and flag disagree: flag True with the box ticked stores 0, and
    ''' flag False with the box unticked stores 1. The other two combinations write nothing. The
    ''' first block sets the flag False, and the second needs the box unticked, so at most one block
    ''' runs per close.
    ''' </summary>
    Private Sub frmFeedBack_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


        Dim cn As SqlClient.SqlConnection
        Dim cmd As SqlClient.SqlCommand
        'Update User Table ready for the next run  of SQLAnalyst

        If frmMain.CurrentUser.ShowFeedback = True And chkShowScreen.Checked = True Then
            cn = New SqlConnection(My.Settings.Database1ConnectionString)
            cn.Open()
            cmd = cn.CreateCommand()
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "UPDATE USERS SET ShowFeedback = 0 WHERE User_ID = @UserID"
            ' Appending an empty string turns a Nothing ID into "" so the parameter is always a
            ' string.
            cmd.Parameters.AddWithValue("@UserID", frmMain.CurrentUser.AnalystID & "")
            cmd.ExecuteNonQuery()
            frmMain.CurrentUser.ShowFeedback = False
        End If
        'this section is just incase the user has once again changed his mind!
        If frmMain.CurrentUser.ShowFeedback = False And chkShowScreen.Checked = False Then
            cn = New SqlConnection(My.Settings.Database1ConnectionString)
            cn.Open()
            cmd = cn.CreateCommand()
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "UPDATE USERS SET ShowFeedback = 1 WHERE User_ID = @UserID"
            cmd.Parameters.AddWithValue("@UserID", frmMain.CurrentUser.AnalystID & "")
            cmd.ExecuteNonQuery()
            frmMain.CurrentUser.ShowFeedback = True
        End If
    End Sub

    Private Sub frmFeedBack_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' A ticked box means "stop showing", so it mirrors a flag that is already False.
        If frmMain.CurrentUser.ShowFeedback = False Then
            chkShowScreen.Checked = True
        End If

        'Is there a new file to import
        Dim aryCompany() As String
        Dim strLine As String
        Dim strDelimiter As String
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\company.txt") = True Then
            Dim strFileName As String = Application.StartupPath & "\company.txt"
            strDelimiter = ","

            ' Open the file.

            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(strFileName)

                'Get some values
                MyReader.SetDelimiters(New String() {strDelimiter})
                ' Each pass overwrites aryCompany, so only the last line's fields are used; with
                ' lines "A,B,C,D" then "E,F,G,H", the boxes get E, F, G and H.
                While Not MyReader.EndOfData

                    aryCompany = MyReader.ReadFields
                End While
            End Using

            ' Fields 0 to 3 map in order to company, contact, phone and email.
            With Me
                .txtCompany.Text = aryCompany(0)
                .txtContact.Text = aryCompany(1)
                .txtPhone.Text = aryCompany(2)
                .txtEmail.Text = aryCompany(3)
            End With

        End If

    End Sub

    ''' <summary>
    ''' Returns 1 when company, contact and email are non-blank after Trim; phone is not checked. At
    ''' the first blank box it shows a message, focuses that box and returns 0.
    ''' </summary>
    Private Function Check_Fields() As Integer
        Check_Fields = 1


        'Check the Company is not left blank
        If Trim(Me.txtCompany.Text) = "" Then
            MsgBox("Please enter company name!", MsgBoxStyle.Exclamation, "Missing Field")
            Check_Fields = 0
            Me.txtCompany.Select()
            'exit if missing
            Exit Function
        End If

        'Check the contact person field is not blank
        If Trim(Me.txtContact.Text) = "" Then
            MsgBox("Please enter a contact name!", MsgBoxStyle.Exclamation, "Missing Field")
            Check_Fields = 0
            Me.txtContact.Select()
            'exit if missing
            Exit Function
        End If

        'Check the email field is filled
        If Trim(Me.txtEmail.Text) = "" Then
            MsgBox("Please enter a vaild email!", MsgBoxStyle.Exclamation, "Missing Field")
            Check_Fields = 0
            Me.txtEmail.Select()
            'exit if missing
            Exit Function
        End If


    End Function

    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        If Check_Fields() = 0 Then Exit Sub
        HourGlass(True)

        Dim sentOK As Boolean
        Dim skyFeedback As New jalrobexfeedback.Feedback


        sentOK = False
        Try
            ' The first argument is always an empty string, and the optYes choice is sent as "yes"
            ' or "no".
            skyFeedback.LeaveFeedback("", Me.txtCompany.Text, Me.txtContact.Text, Me.txtPhone.Text, Me.txtEmail.Text, Me.txtComments.Text, Me.txtSuggestions.Text, IIf(optYes.Checked, "yes", "no"))
            ' Reached only if the call returns normally; a WebException leaves sentOK False, and
            ' any other exception is not caught here.
            sentOK = True
        Catch ex As System.Net.WebException
            'Web Exception
        End Try

        If sentOK = True Then
            MsgBox("The feedback has been submitted successfully.", MsgBoxStyle.Information, "Feedback Received")

            Dim cn As SqlClient.SqlConnection
            Dim cmd As SqlClient.SqlCommand
            'Update User Table ready for the next run of SQLAnalyst
            cn = New SqlConnection(My.Settings.Database1ConnectionString)
            cn.Open()
            cmd = cn.CreateCommand()
            cmd.CommandType = CommandType.Text
            ' Only the database row changes here, not CurrentUser.ShowFeedback, so the FormClosing
            ' raised by Me.Close still compares the checkbox with the old in-memory flag and may
            ' write again.
            cmd.CommandText = "UPDATE USERS SET ShowFeedback = 1 WHERE User_ID = @UserID"
            cmd.Parameters.AddWithValue("@UserID", frmMain.CurrentUser.AnalystID & "")
            cmd.ExecuteNonQuery()

        Else
            MsgBox("There was a problem sending the feedback. Please try again!", MsgBoxStyle.Exclamation, "Problem sending Feedback")
        End If

        HourGlass(False)

        ' Runs after both success and failure, so the form always closes after a submit that
        ' passes validation.
        Me.Close()

    End Sub

End Class
