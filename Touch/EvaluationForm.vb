''' <summary>
''' Offers registration or continued evaluation; StartForm's Load checks RegistrationSuccessfull
''' afterwards to tell which was taken.
''' </summary>
Public Class EvaluationForm

    Private Sub RegisterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterButton.Click
        RegistrationForm.ShowDialog()
        ' Otherwise this form stays open for another choice.
        If RegistrationSuccessfull Then Me.Close()
    End Sub

    Private Sub EvaluateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EvaluateButton.Click
        Me.Close()
    End Sub
End Class
