Imports System.Data.SqlClient
''' <summary>
''' Edits one existing row of the Contacts table, chosen by the ID given to the constructor. Load
''' copies the row's six columns into the text boxes, OK writes all six back with an UPDATE, and
''' Cancel deletes the row when the form was opened for a new contact. Each handler gets its command
''' from ContactCommand, which opens a fresh connection per call, and closes that connection itself.
''' If no row has that ID, the boxes stay empty and the update changes nothing.
''' </summary>
Public Class frmContactDetails
    Dim ContactID As Integer
    Dim bNew As Boolean

    Public Sub New(ByVal ContactID As Integer, ByVal IsNew As Boolean)
        MyBase.New()
        ' This call is required by the Win Form Designer.
        InitializeComponent()
        Me.ContactID = ContactID
        Me.bNew = IsNew
    End Sub

    ''' <summary>
    ''' A command on an open connection with @ContactID set; the caller closes the connection.
    ''' </summary>
    Private Function ContactCommand(ByVal sql As String) As SqlCommand
        Dim cn As New SqlConnection(My.Settings.Database1ConnectionString)
        Dim cmd As SqlCommand = cn.CreateCommand()
        cmd.CommandText = sql
        ' Every command built here targets the row whose ID was stored in New.
        cmd.Parameters.AddWithValue("@ContactID", ContactID)
        cn.Open()
        Return cmd
    End Function

    Private Sub frmContactDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cmd As SqlCommand = ContactCommand("SELECT ContactName, Phone, Mobile, Email, WorkNo, Notes FROM Contacts WHERE ContactID = @ContactID")
        Dim dr As SqlDataReader = cmd.ExecuteReader()
        If dr.Read() Then
            ' Appending "" turns a NULL column into an empty string, so a contact with no mobile
            ' number shows a blank box instead of failing.
            txtContactName.Text = dr("ContactName") & ""
            txtPhone.Text = dr("Phone") & ""
            txtMobile.Text = dr("Mobile") & ""
            txtEmail.Text = dr("Email") & ""
            txtWorkNo.Text = dr("WorkNo") & ""
            txtNotes.Text = dr("Notes") & ""
        End If
        cmd.Connection.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim cmd As SqlCommand = ContactCommand("UPDATE Contacts SET ContactName = @ContactName, Phone = @Phone, Mobile = @Mobile, Email = @Email, WorkNo = @WorkNo, Notes = @Notes WHERE ContactID = @ContactID")
        cmd.Parameters.AddWithValue("@ContactName", txtContactName.Text)
        cmd.Parameters.AddWithValue("@Phone", txtPhone.Text)
        cmd.Parameters.AddWithValue("@Mobile", txtMobile.Text)
        cmd.Parameters.AddWithValue("@Email", txtEmail.Text)
        cmd.Parameters.AddWithValue("@WorkNo", txtWorkNo.Text)
        cmd.Parameters.AddWithValue("@Notes", txtNotes.Text)
        ' Every column is overwritten from the boxes, so a cleared box stores an empty string, not
        ' NULL.
        cmd.ExecuteNonQuery()
        cmd.Connection.Close()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If bNew Then
            ' The caller inserted a blank contact before opening the dialog; cancelling removes it.
            Dim cmd As SqlCommand = ContactCommand("DELETE FROM Contacts WHERE ContactID = @ContactID")
            cmd.ExecuteNonQuery()
            cmd.Connection.Close()
        End If
        Me.Close()
    End Sub
End Class
