' Replacement for the RichTextBoxPrintCtrl control: a RichTextBox that prints a range of its text on a
' page (Print, drawn with the control's font and colour inside the page margins) and whose Find selects
' the match, as the callers expect (Mono's RichTextBox.Find only returns the index).
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Global.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl

    Public Class RichTextBoxPrintCtrl
        Inherits RichTextBox

        ''' <summary>
        ''' Draws the text from charFrom up to (not including) charTo inside e.MarginBounds, as many whole
        ''' lines as fit, and returns the index of the first character not drawn. Example: a 5000-character
        ''' text of which 2100 fit on the page returns 2100. At least one character is taken per page, so
        ''' a loop calling it until the result reaches the end always ends.
        ''' </summary>
        Public Function Print(ByVal charFrom As Integer, ByVal charTo As Integer, ByVal e As PrintPageEventArgs) As Integer
            Dim all As String = Text
            Dim last As Integer = Math.Min(charTo, all.Length)
            If charFrom >= last Then Return Math.Max(charFrom, last)

            Dim rest As String = all.Substring(charFrom, last - charFrom)
            Dim bounds As New RectangleF(e.MarginBounds.X, e.MarginBounds.Y, e.MarginBounds.Width, e.MarginBounds.Height)
            Using format As New StringFormat(StringFormatFlags.LineLimit)
                Dim fitted As Integer, lines As Integer
                e.Graphics.MeasureString(rest, Font, bounds.Size, format, fitted, lines)
                fitted = Math.Max(1, Math.Min(fitted, rest.Length))
                Using brush As New SolidBrush(ForeColor)
                    e.Graphics.DrawString(rest.Substring(0, fitted), Font, brush, bounds, format)
                End Using
                Return charFrom + fitted
            End Using
        End Function

        ''' <summary>
        ''' Finds str in the text, selects it and returns its index, or -1 when it is not there. Example:
        ''' in "Dear &lt;Name&gt;", Find("&lt;Name&gt;") returns 5 and selects those 6 characters, so
        ''' setting SelectedText replaces them.
        ''' </summary>
        Public Shadows Function Find(ByVal str As String) As Integer
            Dim index As Integer = MyBase.Find(str)
            If index >= 0 Then [Select](index, str.Length)
            Return index
        End Function
    End Class

End Namespace
