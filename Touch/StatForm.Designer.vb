<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StatForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TotalKeystrokes = New System.Windows.Forms.Label()
        Me.numberofErrors = New System.Windows.Forms.Label()
        Me.Accuracy = New System.Windows.Forms.Label()
        Me.CurrentSpeed = New System.Windows.Forms.Label()
        Me.MaximumSpeed = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.AliceBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(511, 60)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Typing Results"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(412, 290)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(79, 39)
        Me.CloseButton.TabIndex = 3
        Me.CloseButton.Text = "OK"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.SteelBlue
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(43, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(230, 28)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Number of  Keystrokes ="
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.SteelBlue
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(43, 124)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(230, 28)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Number of Errors ="
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.SteelBlue
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(43, 152)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(230, 28)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Accuracy ="
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.SteelBlue
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(43, 180)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(230, 28)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Typing Speed ="
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TotalKeystrokes
        '
        Me.TotalKeystrokes.BackColor = System.Drawing.Color.SteelBlue
        Me.TotalKeystrokes.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalKeystrokes.ForeColor = System.Drawing.Color.White
        Me.TotalKeystrokes.Location = New System.Drawing.Point(270, 96)
        Me.TotalKeystrokes.Name = "TotalKeystrokes"
        Me.TotalKeystrokes.Size = New System.Drawing.Size(150, 28)
        Me.TotalKeystrokes.TabIndex = 9
        Me.TotalKeystrokes.Text = " "
        Me.TotalKeystrokes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numberofErrors
        '
        Me.numberofErrors.BackColor = System.Drawing.Color.SteelBlue
        Me.numberofErrors.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numberofErrors.ForeColor = System.Drawing.Color.White
        Me.numberofErrors.Location = New System.Drawing.Point(270, 124)
        Me.numberofErrors.Name = "numberofErrors"
        Me.numberofErrors.Size = New System.Drawing.Size(150, 28)
        Me.numberofErrors.TabIndex = 10
        Me.numberofErrors.Text = " "
        Me.numberofErrors.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Accuracy
        '
        Me.Accuracy.BackColor = System.Drawing.Color.SteelBlue
        Me.Accuracy.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Accuracy.ForeColor = System.Drawing.Color.White
        Me.Accuracy.Location = New System.Drawing.Point(270, 152)
        Me.Accuracy.Name = "Accuracy"
        Me.Accuracy.Size = New System.Drawing.Size(150, 28)
        Me.Accuracy.TabIndex = 11
        Me.Accuracy.Text = " "
        Me.Accuracy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CurrentSpeed
        '
        Me.CurrentSpeed.BackColor = System.Drawing.Color.SteelBlue
        Me.CurrentSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentSpeed.ForeColor = System.Drawing.Color.White
        Me.CurrentSpeed.Location = New System.Drawing.Point(270, 180)
        Me.CurrentSpeed.Name = "CurrentSpeed"
        Me.CurrentSpeed.Size = New System.Drawing.Size(150, 28)
        Me.CurrentSpeed.TabIndex = 12
        Me.CurrentSpeed.Text = " "
        Me.CurrentSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MaximumSpeed
        '
        Me.MaximumSpeed.BackColor = System.Drawing.Color.SteelBlue
        Me.MaximumSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximumSpeed.ForeColor = System.Drawing.Color.White
        Me.MaximumSpeed.Location = New System.Drawing.Point(270, 208)
        Me.MaximumSpeed.Name = "MaximumSpeed"
        Me.MaximumSpeed.Size = New System.Drawing.Size(150, 28)
        Me.MaximumSpeed.TabIndex = 25
        Me.MaximumSpeed.Text = " "
        Me.MaximumSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.SteelBlue
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(43, 208)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(230, 28)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Maximum Speed ="
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StatForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(511, 344)
        Me.Controls.Add(Me.MaximumSpeed)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CurrentSpeed)
        Me.Controls.Add(Me.Accuracy)
        Me.Controls.Add(Me.numberofErrors)
        Me.Controls.Add(Me.TotalKeystrokes)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.SteelBlue
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "StatForm"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Typing Results"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TotalKeystrokes As System.Windows.Forms.Label
    Friend WithEvents numberofErrors As System.Windows.Forms.Label
    Friend WithEvents Accuracy As System.Windows.Forms.Label
    Friend WithEvents CurrentSpeed As System.Windows.Forms.Label
    Friend WithEvents MaximumSpeed As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
