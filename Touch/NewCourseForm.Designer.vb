<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewCourseForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CourseListBox = New System.Windows.Forms.ListBox()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.CancelButn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'CourseListBox
        '
        Me.CourseListBox.Location = New System.Drawing.Point(12, 12)
        Me.CourseListBox.Name = "CourseListBox"
        Me.CourseListBox.Size = New System.Drawing.Size(200, 160)
        Me.CourseListBox.TabIndex = 0
        '
        'OKButton
        '
        Me.OKButton.Location = New System.Drawing.Point(56, 182)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 28)
        Me.OKButton.TabIndex = 1
        Me.OKButton.Text = "OK"
        Me.OKButton.UseVisualStyleBackColor = True
        '
        'CancelButn
        '
        Me.CancelButn.Location = New System.Drawing.Point(137, 182)
        Me.CancelButn.Name = "CancelButn"
        Me.CancelButn.Size = New System.Drawing.Size(75, 28)
        Me.CancelButn.TabIndex = 2
        Me.CancelButn.Text = "Cancel"
        Me.CancelButn.UseVisualStyleBackColor = True
        '
        'NewCourseForm
        '
        Me.AcceptButton = Me.OKButton
        Me.ClientSize = New System.Drawing.Size(224, 222)
        Me.ControlBox = False
        Me.Controls.Add(Me.CourseListBox)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.CancelButn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "NewCourseForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Select New Course"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CourseListBox As System.Windows.Forms.ListBox
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents CancelButn As System.Windows.Forms.Button
End Class
