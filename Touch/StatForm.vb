''' <summary>
''' Form whose CloseButton click handler closes the form itself.
''' </summary>
Public Class StatForm
    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()

    End Sub
End Class
