''' <summary>
''' Defines the database options a wizard step can report. Clicking either Next or Finish closes the
''' form, and other steps read their results after that.
''' </summary>
Public Class ConfigWizardBase

    Public Enum DatabaseChoice

        NoChoice
        CreateBlank
        CreateDemo
        UseExisting
        Upgrade

    End Enum

#Region " Event Handlers "
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Me.Close()
    End Sub

    Private Sub btnFinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinish.Click
        Me.Close()
    End Sub

#End Region
End Class
