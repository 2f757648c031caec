' Stand-in for the reports engine's viewer control (CrystalDecisions.Windows.Forms.CrystalReportViewer):
' it renders no layout; it shows the loaded report's name and file, its tables with their locations and
' sign-in, its parameter values and its selection formula, as text.
Imports System.Text
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly lblReport As New Label With {.AutoSize = True, .Location = New System.Drawing.Point(8, 8)}
        Private mReportSource As Object

        Public Sub New()
            AutoScroll = True
            BackColor = System.Drawing.Color.White
            Controls.Add(lblReport)
        End Sub

        Public Property ActiveViewIndex() As Integer
        Public Property DisplayGroupTree() As Boolean = True
        Public Property SelectionFormula() As String = ""
        Public Property ViewTimeSelectionFormula() As String = ""

        ''' <summary>The ReportDocument shown; Nothing empties the viewer.</summary>
        Public Property ReportSource() As Object
            Get
                Return mReportSource
            End Get
            Set(ByVal value As Object)
                mReportSource = value
                lblReport.Text = Describe(TryCast(value, ReportDocument))
            End Set
        End Property

        ''' <summary>
        ''' The text shown for a report, e.g. "Report: Knowledge base article", its file, then one line
        ''' per table ("Kbase at Db.dbo.Kbase (server ..., user ...)"), per parameter value and the formula.
        ''' </summary>
        Private Shared Function Describe(ByVal report As ReportDocument) As String
            If report Is Nothing Then Return ""
            Dim text As New StringBuilder
            text.AppendLine("Report: " & report.ReportName)
            text.AppendLine("File: " & report.ReportFile)
            text.AppendLine()
            text.AppendLine("Tables:")
            For Each table As Table In report.Database.Tables
                Dim line As String = "    " & table.Name & " at " & table.Location
                If table.LogOnInfo IsNot Nothing Then
                    With table.LogOnInfo.ConnectionInfo
                        line &= " (server " & .ServerName & ", database " & .DatabaseName & ", " &
                            If(.IntegratedSecurity, "integrated security", "user " & .UserID) & ")"
                    End With
                End If
                text.AppendLine(line)
            Next
            text.AppendLine()
            text.AppendLine("Parameters:")
            For Each field As ParameterFieldDefinition In report.DataDefinition.ParameterFields
                Dim values As New List(Of String)
                For Each value As CrystalDecisions.Shared.ParameterDiscreteValue In field.CurrentValues.Items
                    values.Add("""" & Convert.ToString(value.Value) & """")
                Next
                text.AppendLine("    " & field.ParameterFieldName & " = " & String.Join(", ", values))
            Next
            text.AppendLine()
            text.AppendLine("Selection formula:")
            text.AppendLine("    " & report.RecordSelectionFormula)
            Return text.ToString()
        End Function
    End Class

End Namespace
