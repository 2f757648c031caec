Imports System.Data
Imports System.Data.SqlClient

' The program's own data code against the SQL Server stand-in, on databases made by the schema script.
<Collection("SQL Server")>
Public Class LicenceKeyTests
    Private ReadOnly server As SqlServerFixture
    Private ReadOnly connection As String

    Public Sub New(server As SqlServerFixture)
        Me.server = server
        connection = server.NewDatabase()
    End Sub

    <Fact>
    Public Sub NewDatabaseRunsAsLite()
        ' The script's licencekey row 1 has empty keys: read without error, no valid licence.
        Dim licence As New LorriLix.clsLicenceKey(connection)
        Assert.True(licence.GetData())
        Assert.Equal("", licence.Licencekey)
        Assert.False(licence.ValidateLicence())
    End Sub

    <Fact>
    Public Sub SavedKeysAreReadBack()
        ' SaveBaseKey and SaveLicenceKey update row 1 through SqlCommandBuilder; GetData reads and decrypts it.
        Dim licence As New LorriLix.clsLicenceKey(connection)
        Dim baseKey = licence.CreateBaseKey(365, 10, 1)
        Dim licenceKey = licence.CreateLicenceKey(baseKey)
        Assert.True(licence.SaveBaseKey(baseKey))
        Assert.True(licence.SaveLicenceKey(licenceKey))

        Dim again As New LorriLix.clsLicenceKey(connection)
        Assert.Equal(baseKey, again.BaseKey)
        Assert.Equal(licenceKey, again.Licencekey)
        Assert.True(again.ValidateLicence())
    End Sub

    <Fact>
    Public Sub ResetBaseKeyKeepsTheLicenceKey()
        Dim licence As New LorriLix.clsLicenceKey(connection)
        Dim baseKey = licence.CreateBaseKey(365, 10, 1)
        licence.SaveBaseKey(baseKey)
        licence.SaveLicenceKey(licence.CreateLicenceKey(baseKey))
        Assert.True(licence.ResetBaseKey())

        Dim again As New LorriLix.clsLicenceKey(connection)
        Assert.Equal("", again.BaseKey)
        Assert.NotEqual("", again.Licencekey)
        Assert.False(again.ValidateLicence())
    End Sub

    <Fact>
    Public Sub GetDataFailsWithoutTheTable()
        ' A database without the schema: the server's error reaches GetData as SqlException.
        Dim licence As New LorriLix.clsLicenceKey(server.NewDatabase(False))
        Assert.False(licence.GetData())
    End Sub
End Class

<Collection("SQL Server")>
Public Class CustomFieldsTests
    Private ReadOnly adapter As New LorriLix.DSCustomFieldsTableAdapters.CustomFieldsTableAdapter()

    Public Sub New(server As SqlServerFixture)
        ' These tests save a field of their own: the script's fields are taken out first.
        Using cnn As New SqlConnection(server.NewDatabase()), cmd As New SqlCommand("DELETE FROM CustomFields", cnn)
            cnn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Function Read() As LorriLix.DSCustomFields.CustomFieldsDataTable
        Dim fields As New LorriLix.DSCustomFields()
        adapter.Fill(fields.CustomFields)
        Return fields.CustomFields
    End Function

    Private Function ReadOnlyField() As LorriLix.DSCustomFields.CustomFieldsRow
        Dim fields = Read()
        Assert.Equal(1, fields.Count)
        Return fields(0)
    End Function

    ' A new field saved through the adapter, as frmAdminOpts saves the fields it shows.
    Private Function AddField(fields As LorriLix.DSCustomFields.CustomFieldsDataTable) As LorriLix.DSCustomFields.CustomFieldsRow
        Dim row = fields.NewCustomFieldsRow()
        row.FormName = "ContCustomer" : row.FieldNumber = 2 : row.Text = "Account manager" : row.Type = 1 : row.Enabled = True
        fields.AddCustomFieldsRow(row)
        adapter.Update(fields)
        Return row
    End Function

    <Fact>
    Public Sub FieldInsertedUpdatedAndDeletedReadsBack()
        ' spInsertCustomField, spUpdateCustomField and spDeleteCustomField, through the adapter's Update.
        Dim fields = Read()
        Dim row = AddField(fields)
        Dim saved = ReadOnlyField()
        Assert.Equal(row.Field_ID, saved.Field_ID)
        Assert.Equal("ContCustomer", saved.FormName.TrimEnd())
        Assert.Equal("Account manager", saved.Text)
        Assert.True(saved.IsDataFieldNull())
        Assert.True(saved.Enabled)

        row.Text = "Manager"
        row.DataField = "Custom2"
        row.DropDown_ID = 7D
        adapter.Update(fields)
        saved = ReadOnlyField()
        Assert.Equal("Manager", saved.Text)
        Assert.Equal("Custom2", saved.DataField)
        Assert.Equal(7D, saved.DropDown_ID)

        row.Delete()
        adapter.Update(fields)
        Assert.Empty(Read())
    End Sub

    <Fact>
    Public Sub ChangedElsewhereIsAConcurrencyError()
        ' The procedures check the values the row was read with; ErrorHandling reports this exception.
        Dim row = AddField(Read())
        Dim other = Read()
        other(0).Text = "Changed first"
        adapter.Update(other)

        row.Text = "Changed later"
        Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(row))
        Assert.Equal("Changed first", ReadOnlyField().Text)
    End Sub
End Class

<Collection("SQL Server")>
Public Class DatabaseVersionTests
    Private ReadOnly connection As String

    Public Sub New(server As SqlServerFixture)
        connection = server.NewDatabase()
    End Sub

    <Fact>
    Public Sub GetDatabaseVersionReturnsTheScriptsVersion()
        ' As ConfigWizard.CheckDatabaseVersion: line 1 from index 10, and the procedure run as command text.
        Dim s = LorriLix.My.Resources.CreateDatabase
        Dim expected = CInt(s.Substring(10, InStr(s, vbCrLf) - 11))
        Using cnn As New SqlConnection(connection), cmd As New SqlCommand("GetDatabaseVersion", cnn)
            cnn.Open()
            Assert.Equal(expected, CInt(cmd.ExecuteScalar()))
        End Using
    End Sub
End Class
