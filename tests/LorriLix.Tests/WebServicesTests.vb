Imports System.Diagnostics

' Starts the web-service stand-in (stubs/WebServices) on a free port of 127.0.0.1 with a fresh data folder.
Public Class WebServicesFixture
    Implements IDisposable

    ''' <summary>
    ''' Chosen once per fixture, so a Stop then Start reuses the port that NewFeedback puts in its
    ''' URL.
    ''' </summary>
    Public ReadOnly Port As Integer = SqlServerFixture.FreePort()
    ''' <summary>
    ''' Kept across restarts; only Dispose deletes it.
    ''' </summary>
    Public ReadOnly DataFolder As String = Path.Combine(Path.GetTempPath(), "lorrilix-ws-" & Guid.NewGuid().ToString("N"))
    Private standIn As Process

    Public Sub New()
        Start()
    End Sub

    Public Sub Start()
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WebServices.exe")
        Dim info As New ProcessStartInfo("mono", String.Format("""{0}"" --port {1} --data ""{2}""", exe, Port, DataFolder))
        info.UseShellExecute = False
        ' Redirected so Start can block on the first output line before any test connects.
        info.RedirectStandardOutput = True
        standIn = Process.Start(info)
        ' It writes its first line once it listens.
        If standIn.StandardOutput.ReadLine() Is Nothing Then Throw New InvalidOperationException("The web-service stand-in did not start.")
    End Sub

    ''' <summary>
    ''' Waiting for exit ensures the process is gone before the caller goes on; Start then replaces
    ''' standIn.
    ''' </summary>
    Public Sub [Stop]()
        standIn.Kill()
        standIn.WaitForExit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        [Stop]()
        Directory.Delete(DataFolder, True)
    End Sub
End Class

''' <summary>
''' xUnit builds one fixture for all tests in this collection, before the first and disposed after
''' the last.
''' </summary>
<CollectionDefinition("WebServices")>
Public Class WebServicesCollection
    Implements ICollectionFixture(Of WebServicesFixture)
End Class

<Collection("WebServices")>
Public Class WebServicesTests
    Private ReadOnly fixture As WebServicesFixture

    Public Sub New(ByVal fixture As WebServicesFixture)
        Me.fixture = fixture
    End Sub

    Private Function NewFeedback() As LorriLix.jalrobexfeedback.Feedback
        Dim proxy As New LorriLix.jalrobexfeedback.Feedback()
        ' Points the proxy at the fixture's port instead of its built-in address.
        proxy.Url = "http://127.0.0.1:" & fixture.Port & "/Feedback.asmx"
        Return proxy
    End Function

    <Fact>
    Public Sub StoppedServiceRaisesWebException()
        ' frmFeedBack and frmErrorReport catch exactly this and report the send as failed.
        fixture.Stop()
        Try
            ' The argument values do not matter; with nothing listening, the call cannot connect.
            Assert.Throws(Of System.Net.WebException)(Function() NewFeedback().LeaveFeedback("", "c", "n", "p", "e", "x", "s", "yes"))
        Finally
            ' Runs even when the assertion fails, so later tests in the collection find the
            ' service running again.
            fixture.Start()
        End Try
    End Sub
End Class
