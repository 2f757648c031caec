Imports System.Text.RegularExpressions

Public Class ContHelp

    Private mvarPage As String

    ''' <summary>
    ''' page is the name of a help page shipped beside the program, e.g. "Home.htm".
    ''' </summary>
    Public Sub New(ByVal page As String)
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        mvarPage = page
    End Sub

    ''' <summary>
    ''' Shows the page as text, since the WebBrowser control shows nothing under Mono: paragraphs,
    ''' headings, lists and line breaks start new lines, list items get a dash, other tags are dropped.
    ''' </summary>
    Private Sub ContHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strPage As String = IO.File.ReadAllText(Application.StartupPath & "\" & mvarPage)
        strPage = Regex.Replace(strPage, "<title>.*?</title>|\s+", " ", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        strPage = Regex.Replace(strPage, "\s*<(br|/?p|/?h\d|/?ul|/li)\b[^>]*>\s*", vbCrLf, RegexOptions.IgnoreCase)
        strPage = Regex.Replace(strPage, "<li\b[^>]*>\s*", "  - ", RegexOptions.IgnoreCase)
        strPage = Regex.Replace(Regex.Replace(strPage, "<[^>]*>", ""), "(\r\n){3,}", vbCrLf & vbCrLf)
        txtHelp.Text = System.Web.HttpUtility.HtmlDecode(strPage).Trim
    End Sub

End Class
