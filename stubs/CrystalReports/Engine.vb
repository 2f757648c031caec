' Stand-in for the reports engine (CrystalDecisions.CrystalReports.Engine): it renders nothing. Load
' reads a report file written as plain "Key: value" lines (Report: the report's name, Parameter: a
' parameter field, Table: a database table), and the document keeps the parameter values, log-on
' information, table locations and selection formula the program sets, for CrystalReportViewer to show.
Imports System.Collections.ObjectModel
Imports System.IO

Namespace Global.CrystalDecisions.CrystalReports.Engine

    ''' <summary>A report loaded from its file.</summary>
    Public Class ReportDocument
        Inherits System.ComponentModel.Component
        Friend ReportName As String = ""
        Friend ReportFile As String = ""
        Private mDataDefinition As New DataDefinition(New List(Of ParameterFieldDefinition))
        Private mDatabase As New Database(New List(Of Table))

        ''' <summary>
        ''' Reads the report file. Example: the line "Table: get_calls_all;1" gives one table of that
        ''' name. A missing file, or a line that is not "Key: value" with a known key, fails the load.
        ''' </summary>
        Public Sub Load(ByVal filename As String)
            If Not File.Exists(filename) Then Throw New IOException("Load report failed: " & filename & " was not found.")
            Dim fields As New List(Of ParameterFieldDefinition), tables As New List(Of Table), name As String = ""
            For Each line As String In File.ReadAllLines(filename)
                If line.Trim() = "" Then Continue For
                Dim colon As Integer = line.IndexOf(":"c)
                Dim key As String = If(colon > 0, line.Substring(0, colon).Trim(), "")
                Dim value As String = If(colon > 0, line.Substring(colon + 1).Trim(), "")
                Select Case key
                    Case "Report" : name = value
                    Case "Parameter" : fields.Add(New ParameterFieldDefinition(value))
                    Case "Table" : tables.Add(New Table(value))
                    Case Else : Throw New IOException("Load report failed: " & filename & " is not a report file (line """ & line & """).")
                End Select
            Next
            ReportName = name
            ReportFile = filename
            mDataDefinition = New DataDefinition(fields)
            mDatabase = New Database(tables)
            RecordSelectionFormula = ""
        End Sub

        ''' <summary>Unloads the report: the document is as new, with no file.</summary>
        Public Sub Close()
            ReportName = ""
            ReportFile = ""
            mDataDefinition = New DataDefinition(New List(Of ParameterFieldDefinition))
            mDatabase = New Database(New List(Of Table))
            RecordSelectionFormula = ""
        End Sub

        Public ReadOnly Property DataDefinition() As DataDefinition
            Get
                Return mDataDefinition
            End Get
        End Property

        Public ReadOnly Property Database() As Database
            Get
                Return mDatabase
            End Get
        End Property

        Public Property RecordSelectionFormula() As String = ""
    End Class

    Public Class DataDefinition
        Friend Sub New(ByVal fields As List(Of ParameterFieldDefinition))
            ParameterFields = New ParameterFieldDefinitions(fields)
        End Sub

        Public ReadOnly Property ParameterFields() As ParameterFieldDefinitions
    End Class

    Public Class ParameterFieldDefinitions
        Inherits ReadOnlyCollection(Of ParameterFieldDefinition)

        Friend Sub New(ByVal fields As List(Of ParameterFieldDefinition))
            MyBase.New(fields)
        End Sub
    End Class

    ''' <summary>
    ''' A parameter field. CurrentValues hands out a copy of the applied values; only
    ''' ApplyCurrentValues changes them, so "a=1&amp;b=2" read, added and applied in turn gives 1, 2.
    ''' </summary>
    Public Class ParameterFieldDefinition
        Private ReadOnly mName As String
        Private mValues As New CrystalDecisions.Shared.ParameterValues

        Friend Sub New(ByVal name As String)
            mName = name
        End Sub

        Public ReadOnly Property ParameterFieldName() As String
            Get
                Return mName
            End Get
        End Property

        Public ReadOnly Property CurrentValues() As CrystalDecisions.Shared.ParameterValues
            Get
                Return mValues.Copy()
            End Get
        End Property

        Public Sub ApplyCurrentValues(ByVal currentValues As CrystalDecisions.Shared.ParameterValues)
            mValues = currentValues.Copy()
        End Sub
    End Class

    Public Class Database
        Friend Sub New(ByVal tables As List(Of Table))
            Me.Tables = New Tables(tables)
        End Sub

        Public ReadOnly Property Tables() As Tables
    End Class

    Public Class Tables
        Inherits ReadOnlyCollection(Of Table)

        Friend Sub New(ByVal tables As List(Of Table))
            MyBase.New(tables)
        End Sub
    End Class

    ''' <summary>A table of the report; its Location starts as its name, e.g. "Kbase".</summary>
    Public Class Table
        Private ReadOnly mName As String
        Friend LogOnInfo As CrystalDecisions.Shared.TableLogOnInfo

        Friend Sub New(ByVal name As String)
            mName = name
            Location = name
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return mName
            End Get
        End Property

        Public Property Location() As String

        ''' <summary>Keeps a copy of the sign-in details as they are now.</summary>
        Public Sub ApplyLogOnInfo(ByVal logOnInfo As CrystalDecisions.Shared.TableLogOnInfo)
            Me.LogOnInfo = logOnInfo.Copy()
        End Sub
    End Class

End Namespace
