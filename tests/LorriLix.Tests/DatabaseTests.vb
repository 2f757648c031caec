' The program's own data code against the SQL Server stand-in.
<Collection("SQL Server")>
Public Class LicenceKeyTests
    Private Const LicenceTable As String =
        "CREATE TABLE dbo.licencekey (TableIndex int NOT NULL DEFAULT 1 PRIMARY KEY, BaseKey varchar(100), LicenceKey varchar(100))" & vbCrLf &
        "INSERT INTO licencekey (TableIndex, BaseKey, LicenceKey) VALUES (1, '', '')"

    Private ReadOnly server As SqlServerFixture
    Private ReadOnly connection As String

    Public Sub New(server As SqlServerFixture)
        Me.server = server
        connection = server.NewDatabase(LicenceTable)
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
        Dim licence As New LorriLix.clsLicenceKey(server.NewDatabase())
        Assert.False(licence.GetData())
    End Sub
End Class

<Collection("SQL Server")>
Public Class CustomFieldsTests
    ' As the schema script will have them: the table, and the procedures the adapter calls.
    Private Shared ReadOnly Schema As String() = {
        "CREATE TABLE dbo.CustomFields (Field_ID numeric(18,0) IDENTITY(1,1) PRIMARY KEY, FormName nchar(20) NOT NULL, " &
            "FieldNumber int NOT NULL, Text nvarchar(25) NOT NULL, Type int NOT NULL, DataField nvarchar(50), DropDown_ID numeric(18,0), Enabled bit)",
        "CREATE PROCEDURE dbo.spGetCustomFields AS" & vbCrLf &
            "SELECT FormName, FieldNumber, Text, Type, Field_ID, DataField, DropDown_ID, Enabled FROM CustomFields ORDER BY FormName, FieldNumber",
        "CREATE PROCEDURE dbo.spInsertCustomField @FormName nchar(20), @FieldNumber int, @Text nvarchar(25), @Type int," & vbCrLf &
            "    @DataField nvarchar(50), @DropDown_ID numeric(18,0), @Enabled bit" & vbCrLf &
            "AS" & vbCrLf & "BEGIN" & vbCrLf & "SET NOCOUNT ON;" & vbCrLf &
            "INSERT INTO CustomFields (FormName, FieldNumber, Text, Type, DataField, DropDown_ID, Enabled)" & vbCrLf &
            "VALUES (@FormName, @FieldNumber, @Text, @Type, @DataField, @DropDown_ID, @Enabled)" & vbCrLf &
            "SELECT FormName, FieldNumber, Text, Type, Field_ID, DataField, DropDown_ID, Enabled FROM CustomFields WHERE Field_ID = SCOPE_IDENTITY()" & vbCrLf &
            "END"}

    Public Sub New(server As SqlServerFixture)
        server.NewDatabase(Schema)
    End Sub

    <Fact>
    Public Sub InsertedFieldsAreFilledThroughTheProcedure()
        Dim adapter As New LorriLix.DSCustomFieldsTableAdapters.CustomFieldsTableAdapter()
        adapter.Insert("ContCustomer", 2, "Account manager", 1, "Custom2", 7D, True)
        adapter.Insert("ContCall", 1, "Product", 0, Nothing, Nothing, False)

        Dim fields As New LorriLix.DSCustomFields()
        adapter.Fill(fields.CustomFields)

        Assert.Equal(2, fields.CustomFields.Count)
        Dim first = fields.CustomFields(0)
        Assert.Equal("ContCall", first.FormName.TrimEnd())
        Assert.Equal(2D, first.Field_ID)
        Assert.True(first.IsDataFieldNull())
        Assert.False(first.Enabled)
        Dim second = fields.CustomFields(1)
        Assert.Equal(1D, second.Field_ID)
        Assert.Equal("Account manager", second.Text)
        Assert.Equal(7D, second.DropDown_ID)
        Assert.True(second.Enabled)
    End Sub
End Class
