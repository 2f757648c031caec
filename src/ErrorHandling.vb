' Records unhandled exceptions. The thread-exception handler only warns the user about database
' concurrency conflicts. For any other exception it writes a text report into an ErrorReports
' folder beside the executable, shows the error form, and then ends the process. The module-level
' shutdown flag is set just before the process ends, so any report created after that point notes
' that an earlier error may be the cause.
Imports System.IO
Imports System.Text

Friend Module ErrorHandling

	Private bApplicationShuttingDown As Boolean = False

	Public Sub WriteErrorReport(ByVal ex As Exception)
		Try
			Dim s As StreamWriter
			Dim sFolder As String = Application.StartupPath & "\ErrorReports"
			If Not Directory.Exists(sFolder) Then
				Directory.CreateDirectory(sFolder)
			End If
			' The file name carries the current time down to the second, so each report gets its
			' own timestamped file.
			s = New StreamWriter(sFolder & "\ErrorReport" & Format(Now(), "yyyMMddHHmmss") & ".txt")
			With s
				.Write(CreateErrorReport(ex))
				.Close()
			End With
		Catch
			' If writing the report fails, the original exception is rethrown, so the thread
			' handler falls through to its plain fatal-error message box.
			Throw ex
		End Try
	End Sub

	Public Function CreateErrorReport(ByRef ex As Exception) As String
		Dim sb As New StringBuilder
		With sb
			.AppendLine(ex.Message & vbCrLf)
			.AppendLine("Error report created " & Now)
			' Only the thread handler sets this flag, just before it ends the process.
			If bApplicationShuttingDown Then
				.AppendLine("Application exit flag is set. This exception may be caused by a previous error." & vbCrLf)
			End If
			.AppendLine(Path.GetFileName(Application.ExecutablePath) & " Version " & Application.ProductVersion & vbCrLf)
			.AppendLine(ex.ToString)
		End With
		Return sb.ToString
	End Function

	Public Class ThreadExceptionHandler

		Public Sub Application_ThreadException(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
			' Concurrency conflicts are the one case treated as recoverable: the user is told and
			' the application keeps running.
			If TypeOf e.Exception Is Data.DBConcurrencyException Then
				MessageBox.Show("The record could not be updated because it has already been changed by another user. Please re-open the item and make your changes again.", "Unable to update", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			Else
				Try
					WriteErrorReport(e.Exception)
					Dim f As New frmErrorReport(e.Exception)
					f.ShowDialog()
				Catch ex As Exception
					Try
						MessageBox.Show("Fatal Error " & ex.Message, "Fatal Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
					Catch
					End Try
				Finally
					' Finally runs whether or not reporting succeeded, so every other exception
					' ends the process through End.
					bApplicationShuttingDown = True
					End

				End Try
			End If
		End Sub

	End Class

End Module
