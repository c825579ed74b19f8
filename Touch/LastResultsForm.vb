Public Class LastResultsForm

    ''' <summary>
    ''' Shows the student's last record (TmpRecord: date, time, exercise, keystrokes, errors, speed,
    ''' maximum speed) and carries on at its exercise.
    ''' </summary>
    Private Sub LastResultsForm_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        Dim S() As String = TmpRecord.Split(","c)
        ResultsLabel.Text = "Date: " & S(0).Trim & NL & "Time: " & S(1).Trim & NL & _
                            "Exercise: " & S(2).Trim & NL & "Keystrokes: " & S(3).Trim & NL & _
                            "Errors: " & S(4).Trim & NL & "Speed: " & S(5).Trim & " words per min" & NL & _
                            "Maximum speed: " & S(6).Trim & " words per min"
        ExerNum = CInt(S(2))
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
