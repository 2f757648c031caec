''' <summary>
''' Loads a Crystal Reports file from the given path and shows it in rptViewer. Before showing it,
''' the code fills in parameter values from an ampersand-separated string and points every report
''' table at the server and database held by frmMain.Your, using the login from the settings
''' connection string. It can also set a record selection formula. The function returns True once
''' the report is shown; on any exception it shows the message and returns the default False.
''' </summary>
Public Class ContReportView

    Friend Function ViewReport(ByVal sReportName As String, Optional ByVal sSelectionFormula As String = "", Optional ByVal param As String = "") As Boolean

        Dim rptDoc As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim tbLConInfo As New CrystalDecisions.Shared.TableLogOnInfo
        Dim strParams() As String, strParam() As String, i As Integer, elmnt As Integer
        Dim m_curParamFieldValues As CrystalDecisions.Shared.ParameterValues
        Dim m_curParamFieldDiscVal As New CrystalDecisions.Shared.ParameterDiscreteValue
        Dim rptD As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Try
            rptDoc.Load(sReportName)

            elmnt = rptDoc.DataDefinition.ParameterFields.Count

            ' A single parameter field whose name contains a dot is treated as having no
            ' parameters, so no values from param are applied to it.
            If elmnt = 1 Then
                If InStr(rptDoc.DataDefinition.ParameterFields(0).ParameterFieldName, ".", CompareMethod.Text) > 0 Then elmnt = 0
            End If
            If elmnt > 0 And Trim(param) <> "" Then
                ' The param string has the form "name=value&name=value". Splitting on only the
                ' first "=" keeps later "=" inside the value, so "id=5&x=a=b" yields the values
                ' "5" and "a=b". The name part is not used.
                strParams = param.Split("&")

                For i = 0 To UBound(strParams)
                    If InStr(strParams(i), "=") > 0 Then
                        strParam = strParams(i).Split(New Char() {"="c}, 2)

                        m_curParamFieldDiscVal.Value = strParam(1)
                        ' Each value is added to the current values of the first parameter field
                        ' and then applied to it.
                        m_curParamFieldValues = rptDoc.DataDefinition.ParameterFields(0).CurrentValues
                        m_curParamFieldValues.Add(m_curParamFieldDiscVal)
                        rptDoc.DataDefinition.ParameterFields(0).ApplyCurrentValues(m_curParamFieldValues)
                    End If
                Next i
            End If
            tbLConInfo.ConnectionInfo.IntegratedSecurity = True
            tbLConInfo.ConnectionInfo.ServerName = frmMain.Your.Server
            tbLConInfo.ConnectionInfo.DatabaseName = frmMain.Your.Database
            tbLConInfo.ConnectionInfo.IntegratedSecurity = False
            ' The program's own login, from the Database1ConnectionString setting.
            Dim csbLogin As New SqlClient.SqlConnectionStringBuilder(My.Settings.Database1ConnectionString)
            tbLConInfo.ConnectionInfo.UserID = csbLogin.UserID
            tbLConInfo.ConnectionInfo.Password = csbLogin.Password

            For elmnt = 0 To rptDoc.Database.Tables.Count - 1
                rptDoc.Database.Tables(elmnt).ApplyLogOnInfo(tbLConInfo)
                ' Each table is qualified with the target database and the dbo schema. For
                ' example, a database Sales and a table Orders give the location
                ' "Sales.dbo.Orders".
                rptDoc.Database.Tables(elmnt).Location = tbLConInfo.ConnectionInfo.DatabaseName & ".dbo." & rptDoc.Database.Tables(elmnt).Name
            Next elmnt

            If sSelectionFormula.Length > 0 Then
                rptDoc.RecordSelectionFormula = rptDoc.RecordSelectionFormula
            End If
            If sSelectionFormula <> "" Then
                rptDoc.RecordSelectionFormula = sSelectionFormula
            End If
            ' Whatever document the viewer held before is taken out of the viewer first and only
            ' then closed and disposed. This way the viewer never points at a disposed document.
            Dim oldDoc As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(rptViewer.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            rptViewer.ReportSource = Nothing
            If oldDoc IsNot Nothing Then
                oldDoc.Close()
                oldDoc.Dispose()
            End If
            rptViewer.ReportSource = rptDoc
            rptViewer.Show()
            Return True
        Catch exp As Exception
            ' On failure the newly loaded document is released. Control then leaves the function
            ' without a Return, so the result is False.
            rptDoc.Close()
            rptDoc.Dispose()
            MsgBox(exp.Message)
        Finally
            rptD.Dispose()
        End Try
    End Function
End Class
