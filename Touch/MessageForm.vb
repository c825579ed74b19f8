''' <summary>
''' Asks a yes-or-no question, storing "Yes" or "No" in MessageResult; closing the window another
''' way leaves it as it was.
''' </summary>
Public Class MessageForm

    Private Sub YesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YesButton.Click
        MessageResult = "Yes"
        Me.Close()
    End Sub

    Private Sub NoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoButton.Click
        MessageResult = "No"
        Me.Close()
    End Sub
End Class
