Public Class NameForm

    ''' <summary>
    ''' A name logs the student in and shows it on StartForm; an empty name is refused.
    ''' </summary>
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        If NameTextBox.Text.Trim = "" Then
            MessageBox.Show("Please enter your name.", MsgBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            NameTextBox.Focus()
        Else
            StudentName = NameTextBox.Text.Trim
            LoggedIn = True
            StartForm.NameDisplay.Text = "Name: " & StudentName
            Me.Close()
        End If
    End Sub

    Private Sub CancelButn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButn.Click
        Me.Close()
    End Sub
End Class
