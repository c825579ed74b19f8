<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EvaluationForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Message = New System.Windows.Forms.Label()
        Me.RegisterButton = New System.Windows.Forms.Button()
        Me.EvaluateButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Message
        '
        Me.Message.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.Message.Location = New System.Drawing.Point(12, 12)
        Me.Message.Name = "Message"
        Me.Message.Size = New System.Drawing.Size(410, 90)
        Me.Message.TabIndex = 0
        Me.Message.Text = "This copy of TOUCH is not registered.  You may evaluate it 10 times." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Click Register to enter your Registration Key, or Evaluate to go on evaluating TOUCH."
        '
        'RegisterButton
        '
        Me.RegisterButton.Location = New System.Drawing.Point(236, 112)
        Me.RegisterButton.Name = "RegisterButton"
        Me.RegisterButton.Size = New System.Drawing.Size(90, 32)
        Me.RegisterButton.TabIndex = 1
        Me.RegisterButton.Text = "Register"
        Me.RegisterButton.UseVisualStyleBackColor = True
        '
        'EvaluateButton
        '
        Me.EvaluateButton.Location = New System.Drawing.Point(332, 112)
        Me.EvaluateButton.Name = "EvaluateButton"
        Me.EvaluateButton.Size = New System.Drawing.Size(90, 32)
        Me.EvaluateButton.TabIndex = 2
        Me.EvaluateButton.Text = "Evaluate"
        Me.EvaluateButton.UseVisualStyleBackColor = True
        '
        'EvaluationForm
        '
        Me.AcceptButton = Me.RegisterButton
        Me.ClientSize = New System.Drawing.Size(434, 156)
        Me.ControlBox = False
        Me.Controls.Add(Me.Message)
        Me.Controls.Add(Me.RegisterButton)
        Me.Controls.Add(Me.EvaluateButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "EvaluationForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Evaluating TOUCH"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Message As System.Windows.Forms.Label
    Friend WithEvents RegisterButton As System.Windows.Forms.Button
    Friend WithEvents EvaluateButton As System.Windows.Forms.Button
End Class
