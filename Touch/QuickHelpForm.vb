''' <summary>
''' Shows quick help; the OK button just closes the form.
''' </summary>
Public Class QuickHelpForm

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
