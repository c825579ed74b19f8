<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EnterExNumForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ExNumTextBox = New System.Windows.Forms.TextBox()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.CancelButn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Exercise number"
        '
        'ExNumTextBox
        '
        Me.ExNumTextBox.Location = New System.Drawing.Point(120, 15)
        Me.ExNumTextBox.Name = "ExNumTextBox"
        Me.ExNumTextBox.Size = New System.Drawing.Size(60, 20)
        Me.ExNumTextBox.TabIndex = 1
        '
        'OKButton
        '
        Me.OKButton.Location = New System.Drawing.Point(40, 50)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 28)
        Me.OKButton.TabIndex = 2
        Me.OKButton.Text = "OK"
        Me.OKButton.UseVisualStyleBackColor = True
        '
        'CancelButn
        '
        Me.CancelButn.Location = New System.Drawing.Point(121, 50)
        Me.CancelButn.Name = "CancelButn"
        Me.CancelButn.Size = New System.Drawing.Size(75, 28)
        Me.CancelButn.TabIndex = 3
        Me.CancelButn.Text = "Cancel"
        Me.CancelButn.UseVisualStyleBackColor = True
        '
        'EnterExNumForm
        '
        Me.AcceptButton = Me.OKButton
        Me.ClientSize = New System.Drawing.Size(210, 90)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ExNumTextBox)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.CancelButn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "EnterExNumForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Start Exercise"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ExNumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents CancelButn As System.Windows.Forms.Button
End Class
