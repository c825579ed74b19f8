Public Class EnterExNumForm

    ''' <summary>
    ''' Each showing puts the focus in the box with its text selected, so that typing replaces it.
    ''' </summary>
    Private Sub EnterExNumForm_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        ActiveControl = ExNumTextBox
        ExNumTextBox.SelectAll()
    End Sub

    ''' <summary>
    ''' Takes the exercise number into ExerNum; a number outside 1 to MaxExerNum is refused.
    ''' </summary>
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Dim Number As Integer
        If Integer.TryParse(ExNumTextBox.Text, Number) AndAlso Number >= 1 AndAlso Number <= MaxExerNum Then
            ExerNum = Number
            Me.Close()
        Else
            MessageBox.Show("Please enter an exercise number from 1 to " & MaxExerNum.ToString & ".", MsgBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            ExNumTextBox.Focus()
        End If
    End Sub

    Private Sub CancelButn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButn.Click
        Me.Close()
    End Sub
End Class
