''' <summary>
''' When Next is clicked, records which radio button is checked: CreateBlank or UseExisting, or
''' NoChoice if neither is. Callers read the result through the read-only UserChoice property.
''' </summary>
Public Class ConfigWizChooseDatabase

    Private mvarUserChoice As DatabaseChoice
    Public ReadOnly Property UserChoice() As DatabaseChoice
        Get
            Return mvarUserChoice
        End Get
    End Property


#Region " Event  Handlers "

    Private Sub btnNext_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        mvarUserChoice = DatabaseChoice.NoChoice
        If radioBlankDatabase.Checked Then
            mvarUserChoice = DatabaseChoice.CreateBlank
        ElseIf radioUseExistingDatabase.Checked Then
            mvarUserChoice = DatabaseChoice.UseExisting
        End If
    End Sub

#End Region

End Class
