Imports System.Windows.Forms

Public Class AppSettingsTests
    Implements IDisposable

    ''' <summary>
    ''' settings.txt beside the running program, the file AppSettings reads and Save writes.
    ''' </summary>
    Private ReadOnly strFile As String = Path.Combine(Application.StartupPath, "settings.txt")

    Public Sub New()
        ' The file is deleted before and after each test, so no test sees another test's file.
        If File.Exists(strFile) Then File.Delete(strFile)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If File.Exists(strFile) Then File.Delete(strFile)
    End Sub

    <Fact>
    Public Sub WithoutSettingsFileServerAndDatabaseAreBlank()
        ' Blank values are what send frmMain to the first-run wizard.
        Dim Your As New LorriLix.AppSettings()
        Assert.Equal("", Your.Server)
        Assert.Equal("", Your.Database)
    End Sub

    <Fact>
    Public Sub FileWinsOverDefaultsAndSaveWritesThemBack()
        ' The file sets Server, adds a Colour key that the defaults do not have, and ends with the
        ' line END.
        File.WriteAllText(strFile, "Server=MYHOST\JALROBEX" & vbCrLf & "Colour=Blue" & vbCrLf & "END" & vbCrLf)
        Dim Your As New LorriLix.AppSettings()
        Assert.Equal("MYHOST\JALROBEX", Your.Server)
        ' Database comes from the defaults in My.Resources.settings.
        Assert.True(Your.Settings.ContainsKey("Database"))

        Your.Database = "JalroBex"
        Your.Save()
        ' Save writes every key sorted by name, keeps the extra Colour key, adds Database and puts
        ' END last.
        Assert.Equal({"Colour=Blue", "Database=JalroBex", "Server=MYHOST\JALROBEX", "END"}, File.ReadAllLines(strFile))

        Dim again As New LorriLix.AppSettings()
        Assert.Equal("MYHOST\JALROBEX", again.Server)
        Assert.Equal("JalroBex", again.Database)
        ' GetSetting reads keys that have no property of their own.
        Assert.Equal("Blue", again.GetSetting("Colour"))
    End Sub
End Class
