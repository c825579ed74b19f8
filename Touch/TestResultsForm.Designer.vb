<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TestResultsForm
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.TestSpeed = New System.Windows.Forms.Label
        Me.TestAccuracy = New System.Windows.Forms.Label
        Me.TestErrors = New System.Windows.Forms.Label
        Me.TestKeystrokes = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.OKButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.AliceBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(1, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(511, 60)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Test Results"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestSpeed
        '
        Me.TestSpeed.BackColor = System.Drawing.Color.SteelBlue
        Me.TestSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestSpeed.ForeColor = System.Drawing.Color.White
        Me.TestSpeed.Location = New System.Drawing.Point(273, 160)
        Me.TestSpeed.Name = "TestSpeed"
        Me.TestSpeed.Size = New System.Drawing.Size(150, 28)
        Me.TestSpeed.TabIndex = 22
        Me.TestSpeed.Text = " "
        Me.TestSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TestAccuracy
        '
        Me.TestAccuracy.BackColor = System.Drawing.Color.SteelBlue
        Me.TestAccuracy.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestAccuracy.ForeColor = System.Drawing.Color.White
        Me.TestAccuracy.Location = New System.Drawing.Point(273, 132)
        Me.TestAccuracy.Name = "TestAccuracy"
        Me.TestAccuracy.Size = New System.Drawing.Size(150, 28)
        Me.TestAccuracy.TabIndex = 21
        Me.TestAccuracy.Text = " "
        Me.TestAccuracy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TestErrors
        '
        Me.TestErrors.BackColor = System.Drawing.Color.SteelBlue
        Me.TestErrors.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestErrors.ForeColor = System.Drawing.Color.White
        Me.TestErrors.Location = New System.Drawing.Point(273, 104)
        Me.TestErrors.Name = "TestErrors"
        Me.TestErrors.Size = New System.Drawing.Size(150, 28)
        Me.TestErrors.TabIndex = 20
        Me.TestErrors.Text = " "
        Me.TestErrors.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TestKeystrokes
        '
        Me.TestKeystrokes.BackColor = System.Drawing.Color.SteelBlue
        Me.TestKeystrokes.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestKeystrokes.ForeColor = System.Drawing.Color.White
        Me.TestKeystrokes.Location = New System.Drawing.Point(273, 76)
        Me.TestKeystrokes.Name = "TestKeystrokes"
        Me.TestKeystrokes.Size = New System.Drawing.Size(150, 28)
        Me.TestKeystrokes.TabIndex = 19
        Me.TestKeystrokes.Text = " "
        Me.TestKeystrokes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.SteelBlue
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(46, 160)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(230, 28)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = " Speed ="
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.SteelBlue
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(46, 132)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(230, 28)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Accuracy ="
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.SteelBlue
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(46, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(230, 28)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Number of Errors ="
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.SteelBlue
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(46, 76)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(230, 28)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Total Keystrokes ="
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OKButton
        '
        Me.OKButton.Location = New System.Drawing.Point(393, 230)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(86, 39)
        Me.OKButton.TabIndex = 23
        Me.OKButton.Text = "OK"
        Me.OKButton.UseVisualStyleBackColor = True
        '
        'TestResultsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(511, 297)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.TestSpeed)
        Me.Controls.Add(Me.TestAccuracy)
        Me.Controls.Add(Me.TestErrors)
        Me.Controls.Add(Me.TestKeystrokes)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.SteelBlue
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "TestResultsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TestResultsForm"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TestSpeed As System.Windows.Forms.Label
    Friend WithEvents TestAccuracy As System.Windows.Forms.Label
    Friend WithEvents TestErrors As System.Windows.Forms.Label
    Friend WithEvents TestKeystrokes As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents OKButton As System.Windows.Forms.Button
End Class
