''' <summary>
''' Takes a registration key and saves it for GetRegistration; RegistrationSuccessfull or
''' quitProgram tells the caller which way it ended.
''' </summary>
Public Class RegistrationForm

    ''' <summary>
    ''' Writes Register\Register only for a key that the check accepts.
    ''' </summary>
    Private Sub RegisterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterButton.Click
        If KeyAccepted(KeyTextBox.Text.Trim) Then
            ' CreateDirectory is harmless when the folder exists; WriteAllText then replaces any
            ' earlier key.
            Directory.CreateDirectory(AppStartPath & "Register")
            File.WriteAllText(AppStartPath & "Register\Register", KeyTextBox.Text.Trim & vbCrLf)
            RegistrationSuccessfull = True
            Me.Close()
        Else
            MessageBox.Show("The registration key is invalid.  Please check the key and enter it again.", MsgBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub CancelButn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButn.Click
        ' StartForm's Load closes the program when it sees this.
        quitProgram = True
        Me.Close()
    End Sub
End Class
