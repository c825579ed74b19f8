<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MessageForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Message = New System.Windows.Forms.Label()
        Me.YesButton = New System.Windows.Forms.Button()
        Me.NoButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Message
        '
        Me.Message.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.Message.Location = New System.Drawing.Point(12, 12)
        Me.Message.Name = "Message"
        Me.Message.Size = New System.Drawing.Size(410, 90)
        Me.Message.TabIndex = 0
        '
        'YesButton
        '
        Me.YesButton.Location = New System.Drawing.Point(236, 112)
        Me.YesButton.Name = "YesButton"
        Me.YesButton.Size = New System.Drawing.Size(90, 32)
        Me.YesButton.TabIndex = 1
        Me.YesButton.Text = "Yes"
        Me.YesButton.UseVisualStyleBackColor = True
        '
        'NoButton
        '
        Me.NoButton.Location = New System.Drawing.Point(332, 112)
        Me.NoButton.Name = "NoButton"
        Me.NoButton.Size = New System.Drawing.Size(90, 32)
        Me.NoButton.TabIndex = 2
        Me.NoButton.Text = "No"
        Me.NoButton.UseVisualStyleBackColor = True
        '
        'MessageForm
        '
        Me.AcceptButton = Me.YesButton
        Me.ClientSize = New System.Drawing.Size(434, 156)
        Me.ControlBox = False
        Me.Controls.Add(Me.Message)
        Me.Controls.Add(Me.YesButton)
        Me.Controls.Add(Me.NoButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "MessageForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "TOUCH"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Message As System.Windows.Forms.Label
    Friend WithEvents YesButton As System.Windows.Forms.Button
    Friend WithEvents NoButton As System.Windows.Forms.Button
End Class
