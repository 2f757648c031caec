' Loads key=value settings from settings.txt beside the executable into a sorted list, then adds
' any key the file lacks from the embedded settings resource, so file values override defaults.
' Callers read and change values through GetSetting, the Server and Database properties and the
' private string and 1/0 boolean helpers. Changes stay in memory until Save rewrites the whole
' file from the list.
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Public Class AppSettings
    ''' <summary>
    ''' Holds every setting by name; it is filled once in the constructor and written out by Save.
    ''' </summary>
    Private mvarSettings As SortedList(Of String, String)
    Public ReadOnly Property Settings() As SortedList(Of String, String)
        Get
            Return mvarSettings
        End Get
    End Property
    ''' <summary>
    ''' The indexer throws KeyNotFoundException for an absent name, so the empty-string result only
    ''' covers a stored Nothing.
    ''' </summary>
    Public Function GetSetting(ByVal settingName As String) As String
        Dim value As String
        value = mvarSettings(settingName)
        If value IsNot Nothing Then
            Return value
        Else
            Return ""
        End If
    End Function
    Dim strSettingsFileName As String = ""
    Sub New()
        strSettingsFileName = Application.StartupPath & "\settings.txt"
        mvarSettings = New SortedList(Of String, String)
        If IO.File.Exists(strSettingsFileName) Then
            'ensure that the settings file has everything in it that we could need.
            Dim s As IO.StreamReader
            Dim buf As String
            Dim pair As String()
            s = New IO.StreamReader(strSettingsFileName)
            buf = s.ReadLine
            ' EndOfStream is tested before parsing, so the file's last line is read but never
            ' parsed; Save puts END there.
            Do Until s.EndOfStream
                pair = buf.Split("="c)
                ' Lines without exactly one = are skipped, and a key repeated in the file makes
                ' Add throw.
                If pair.Length = 2 Then mvarSettings.Add(pair(0), pair(1))
                buf = s.ReadLine
            Loop
            s.Close()
        End If
        Dim strDefaults As String

        strDefaults = My.Resources.settings
        ' Line feeds are stripped so that carriage returns alone separate the default lines.
        strDefaults = strDefaults.Replace(vbLf, "")
        Dim lines As String() = strDefaults.Split(ControlChars.CrLf)
        Dim line As String
        Dim pair2 As String()

        For Each line In lines
            pair2 = line.Split("="c)
            If pair2.Length = 2 Then
                ' A default is added only when the file did not supply the key, so file Server=A
                ' with default Server=B keeps A.
                If mvarSettings.TryGetValue(pair2(0), Nothing) = False Then
                    mvarSettings.Add(pair2(0), pair2(1))
                End If
            End If
        Next
    End Sub
    Sub Save()
        ' The whole file is rewritten from the list in its sorted key order.
        If IO.File.Exists(strSettingsFileName) Then IO.File.Delete(strSettingsFileName)
        Dim s As New IO.StreamWriter(strSettingsFileName)
        Dim i As Integer
        For i = 0 To mvarSettings.Count - 1
            s.WriteLine(mvarSettings.Keys(i).ToString() & "=" & mvarSettings.Values(i).ToString)
        Next
        s.WriteLine("END")
        s.Close()
    End Sub
    ''' <summary>
    ''' gets a boolean value, stored as 1 or 0
    ''' </summary>
    ''' <param name="name"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetBool(ByVal name As String) As Boolean
        Dim result As String
        result = ""
        ' A missing name and any value other than exactly 1 both give False.
        Return (mvarSettings.TryGetValue(name, result) AndAlso result = "1")

    End Function
    ''' <summary>
    ''' sets the boolean value and marks the file for saving
    ''' </summary>
    ''' <param name="name"></param>
    ''' <param name="value"></param>
    ''' <remarks>Stores the boolean as 1 or 0</remarks>
    Private Sub SetBool(ByVal name As String, ByVal value As Boolean)
        mvarSettings(name) = CStr(IIf(value, "1", "0"))

    End Sub

    Private Function GetString(ByVal name As String) As String
        Dim result As String
        result = ""
        If mvarSettings.TryGetValue(name, result) Then
            Return result
        Else
            Return ""
        End If


    End Function
    Private Sub SetString(ByVal name As String, ByVal value As String)
        mvarSettings(name) = value

    End Sub
    Public Property Server() As String
        Get
            Return GetString("Server")
        End Get
        Set(ByVal value As String)
            SetString("Server", value)
        End Set
    End Property
    Public Property Database() As String
        Get
            Return GetString("Database")
        End Get
        Set(ByVal value As String)
            SetString("Database", value)
        End Set
    End Property
End Class
