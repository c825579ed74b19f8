''' <summary>
''' Shows the registration state on load: when a Register file exists under the app start path, the
''' first 16 characters of its first line become the displayed code and the registration controls
''' are disabled; otherwise an evaluation notice may appear. OK closes the form, Register opens the
''' registration dialog modally, and the link opens a web address through the shell.
''' </summary>
Public Class AboutForm

    ' Determines copyright info etc.

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    Private Sub AboutForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim fileNumber As Integer
        Dim line As String
        Dim fileName As String = AppStartPath & "Register\Register"
        line = ""

        ' Check existence, open if possible
        fileNumber = FreeFile()
        If System.IO.File.Exists(fileName) Then
            FileOpen(fileNumber, fileName, OpenMode.Input)
            ' Padding with 16 spaces keeps Substring(0, 16) from throwing on a short line; for
            ' example, "AB12" becomes 20 characters, and Trim then drops the padding.
            line = LineInput(fileNumber) & Space(16)
            RegCodeLabel.Text = "Registration Code: " + line.Substring(0, 16).Trim()
            FileClose(fileNumber)
            RegisterButton.Enabled = False
            Label6.Enabled = False
        Else
            ' Outside evaluation with no file, the label keeps whatever text it already had.
            If Evaluation Then
                RegCodeLabel.Text = "Registration Code: Evaluation Period Active"
            End If
        End If

    End Sub

    Private Sub RegisterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterButton.Click
        RegistrationForm.ShowDialog()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("www.vendor-site.example")
    End Sub
End Class
