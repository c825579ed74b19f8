<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QuickHelpForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.HelpLabel = New System.Windows.Forms.Label()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'HelpLabel
        '
        Me.HelpLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.HelpLabel.Location = New System.Drawing.Point(12, 12)
        Me.HelpLabel.Name = "HelpLabel"
        Me.HelpLabel.Size = New System.Drawing.Size(470, 250)
        Me.HelpLabel.TabIndex = 0
        Me.HelpLabel.Text = "Place your fingers on the home keys: A S D F and J K L ;." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Click Start, enter an exercise number and type the highlighted text without looking at the keyboard. " & _
            "The next key to press is shown in green on the keyboard; a wrong key flashes red." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Next goes on to the next exercise, Stop shows your results." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Enter your name (Name menu) to keep records of your exercises and tests, and print them from the Reports menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Show Me shows which fingers to use."
        '
        'OKButton
        '
        Me.OKButton.Location = New System.Drawing.Point(392, 270)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(90, 32)
        Me.OKButton.TabIndex = 1
        Me.OKButton.Text = "OK"
        Me.OKButton.UseVisualStyleBackColor = True
        '
        'QuickHelpForm
        '
        Me.AcceptButton = Me.OKButton
        Me.ClientSize = New System.Drawing.Size(494, 314)
        Me.Controls.Add(Me.HelpLabel)
        Me.Controls.Add(Me.OKButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "QuickHelpForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "TOUCH Quick Help"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HelpLabel As System.Windows.Forms.Label
    Friend WithEvents OKButton As System.Windows.Forms.Button
End Class
