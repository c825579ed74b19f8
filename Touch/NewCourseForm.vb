''' <summary>
''' Lists the available courses and hands the choice back in CourseName, which is empty when the
''' user cancels or picks nothing.
''' </summary>
Public Class NewCourseForm

    Private Sub NewCourseForm_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        ' Runs on each showing, not only the first, so the list reflects CoursesPath whenever the
        ' dialog opens.
        GetFiles(CourseListBox, CoursesPath)
    End Sub

    ''' <summary>
    ''' Sets CourseName to the chosen course, or to "" when none is chosen.
    ''' </summary>
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        If CourseListBox.SelectedIndex < 0 Then
            CourseName = ""
        Else
            CourseName = CourseListBox.SelectedItem.ToString
        End If
        Me.Close()
    End Sub

    Private Sub CancelButn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButn.Click
        CourseName = ""
        Me.Close()
    End Sub
End Class
