<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TouchConfigForm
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

    'This call is required by the Windows Form Designer.
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CancelButn As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents CoursesPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DataPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TestsPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RepeatNumNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BeepOnErrorCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SoundComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TestSoundButton As System.Windows.Forms.Button
    Friend WithEvents CoursesPathButton As System.Windows.Forms.Button
    Friend WithEvents TestPathButton As System.Windows.Forms.Button
    Friend WithEvents DataPathButton As System.Windows.Forms.Button
    Friend WithEvents SoundPathButton As System.Windows.Forms.Button
    Friend WithEvents SoundFileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ForceLoginCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents UsageModeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LineLabel As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CrsListBox As System.Windows.Forms.ListBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TouchConfigForm))
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.CancelButn = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CoursesPathTextBox = New System.Windows.Forms.TextBox()
        Me.TestsPathTextBox = New System.Windows.Forms.TextBox()
        Me.DataPathTextBox = New System.Windows.Forms.TextBox()
        Me.SoundFileTextBox = New System.Windows.Forms.TextBox()
        Me.RepeatNumNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.BeepOnErrorCheckBox = New System.Windows.Forms.CheckBox()
        Me.SoundComboBox = New System.Windows.Forms.ComboBox()
        Me.ForceLoginCheckBox = New System.Windows.Forms.CheckBox()
        Me.UsageModeComboBox = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CrsListBox = New System.Windows.Forms.ListBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DataPathButton = New System.Windows.Forms.Button()
        Me.TestPathButton = New System.Windows.Forms.Button()
        Me.CoursesPathButton = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TestSoundButton = New System.Windows.Forms.Button()
        Me.SoundPathButton = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LineLabel = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        CType(Me.RepeatNumNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SaveButton
        '
        Me.SaveButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SaveButton.Image = CType(resources.GetObject("SaveButton.Image"), System.Drawing.Image)
        Me.SaveButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SaveButton.Location = New System.Drawing.Point(478, 344)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(174, 35)
        Me.SaveButton.TabIndex = 0
        Me.SaveButton.Text = "Save Configuration Options"
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.SaveButton, "Save TOUCH User Configuration Option")
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'CancelButn
        '
        Me.CancelButn.Location = New System.Drawing.Point(658, 344)
        Me.CancelButn.Name = "CancelButn"
        Me.CancelButn.Size = New System.Drawing.Size(88, 35)
        Me.CancelButn.TabIndex = 1
        Me.CancelButn.Text = "Cancel"
        Me.CancelButn.UseVisualStyleBackColor = True
        '
        'CoursesPathTextBox
        '
        Me.CoursesPathTextBox.Location = New System.Drawing.Point(9, 42)
        Me.CoursesPathTextBox.Name = "CoursesPathTextBox"
        Me.CoursesPathTextBox.Size = New System.Drawing.Size(408, 20)
        Me.CoursesPathTextBox.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.CoursesPathTextBox, "Location ofr Typing Courses")
        '
        'TestsPathTextBox
        '
        Me.TestsPathTextBox.Location = New System.Drawing.Point(8, 92)
        Me.TestsPathTextBox.Name = "TestsPathTextBox"
        Me.TestsPathTextBox.Size = New System.Drawing.Size(408, 20)
        Me.TestsPathTextBox.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TestsPathTextBox, "Location of Typing Tests")
        '
        'DataPathTextBox
        '
        Me.DataPathTextBox.Location = New System.Drawing.Point(9, 141)
        Me.DataPathTextBox.Name = "DataPathTextBox"
        Me.DataPathTextBox.Size = New System.Drawing.Size(408, 20)
        Me.DataPathTextBox.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.DataPathTextBox, "Location of Typing Results Data Files")
        '
        'SoundFileTextBox
        '
        Me.SoundFileTextBox.Enabled = False
        Me.SoundFileTextBox.Location = New System.Drawing.Point(270, 217)
        Me.SoundFileTextBox.Name = "SoundFileTextBox"
        Me.SoundFileTextBox.Size = New System.Drawing.Size(473, 20)
        Me.SoundFileTextBox.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.SoundFileTextBox, " Select a sound file (wav) for the third sound option.")
        '
        'RepeatNumNumericUpDown
        '
        Me.RepeatNumNumericUpDown.Location = New System.Drawing.Point(630, 28)
        Me.RepeatNumNumericUpDown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.RepeatNumNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.RepeatNumNumericUpDown.Name = "RepeatNumNumericUpDown"
        Me.RepeatNumNumericUpDown.Size = New System.Drawing.Size(90, 20)
        Me.RepeatNumNumericUpDown.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.RepeatNumNumericUpDown, "The number of times each typing exercise is repeated. Two or three is a reasonable" & _
                " value.")
        Me.RepeatNumNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BeepOnErrorCheckBox
        '
        Me.BeepOnErrorCheckBox.AutoSize = True
        Me.BeepOnErrorCheckBox.Checked = True
        Me.BeepOnErrorCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.BeepOnErrorCheckBox.Location = New System.Drawing.Point(13, 221)
        Me.BeepOnErrorCheckBox.Name = "BeepOnErrorCheckBox"
        Me.BeepOnErrorCheckBox.Size = New System.Drawing.Size(91, 17)
        Me.BeepOnErrorCheckBox.TabIndex = 11
        Me.BeepOnErrorCheckBox.Text = "Beep on Error"
        Me.ToolTip1.SetToolTip(Me.BeepOnErrorCheckBox, "Check this box if you want to be warned when you make a typing error in an exerci" & _
                "se.")
        Me.BeepOnErrorCheckBox.UseVisualStyleBackColor = True
        '
        'SoundComboBox
        '
        Me.SoundComboBox.FormattingEnabled = True
        Me.SoundComboBox.Location = New System.Drawing.Point(106, 220)
        Me.SoundComboBox.Name = "SoundComboBox"
        Me.SoundComboBox.Size = New System.Drawing.Size(100, 21)
        Me.SoundComboBox.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.SoundComboBox, "What sort of sound do you wish to make for keystroke errors. Use the Test Button " & _
                "to test these options")
        '
        'ForceLoginCheckBox
        '
        Me.ForceLoginCheckBox.AutoSize = True
        Me.ForceLoginCheckBox.Checked = True
        Me.ForceLoginCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ForceLoginCheckBox.Location = New System.Drawing.Point(12, 256)
        Me.ForceLoginCheckBox.Name = "ForceLoginCheckBox"
        Me.ForceLoginCheckBox.Size = New System.Drawing.Size(123, 17)
        Me.ForceLoginCheckBox.TabIndex = 19
        Me.ForceLoginCheckBox.Text = "Force User to Log In"
        Me.ToolTip1.SetToolTip(Me.ForceLoginCheckBox, "Force user to log in.  Appropriate for classroom setting.")
        Me.ForceLoginCheckBox.UseVisualStyleBackColor = True
        '
        'UsageModeComboBox
        '
        Me.UsageModeComboBox.FormattingEnabled = True
        Me.UsageModeComboBox.Location = New System.Drawing.Point(630, 87)
        Me.UsageModeComboBox.Name = "UsageModeComboBox"
        Me.UsageModeComboBox.Size = New System.Drawing.Size(90, 21)
        Me.UsageModeComboBox.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.UsageModeComboBox, "Choose Private for home use or Public for classroom use.")
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(12, 310)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(58, 51)
        Me.PictureBox1.TabIndex = 24
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "Click this button to set defaults for all options.")
        '
        'CrsListBox
        '
        Me.CrsListBox.FormattingEnabled = True
        Me.CrsListBox.Location = New System.Drawing.Point(503, 28)
        Me.CrsListBox.Name = "CrsListBox"
        Me.CrsListBox.Size = New System.Drawing.Size(110, 160)
        Me.CrsListBox.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.CrsListBox, "Select a typing course.  Try course01 or course02 to start with.")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Courses Path"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.DataPathButton)
        Me.GroupBox1.Controls.Add(Me.TestPathButton)
        Me.GroupBox1.Controls.Add(Me.CoursesPathButton)
        Me.GroupBox1.Controls.Add(Me.DataPathTextBox)
        Me.GroupBox1.Controls.Add(Me.TestsPathTextBox)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.CoursesPathTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(469, 184)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Location of typing courses, tests and data files"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(421, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 13)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Browse"
        '
        'DataPathButton
        '
        Me.DataPathButton.BackgroundImage = CType(resources.GetObject("DataPathButton.BackgroundImage"), System.Drawing.Image)
        Me.DataPathButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DataPathButton.Location = New System.Drawing.Point(423, 132)
        Me.DataPathButton.Name = "DataPathButton"
        Me.DataPathButton.Size = New System.Drawing.Size(36, 36)
        Me.DataPathButton.TabIndex = 15
        Me.DataPathButton.UseVisualStyleBackColor = True
        '
        'TestPathButton
        '
        Me.TestPathButton.BackgroundImage = CType(resources.GetObject("TestPathButton.BackgroundImage"), System.Drawing.Image)
        Me.TestPathButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TestPathButton.Location = New System.Drawing.Point(423, 83)
        Me.TestPathButton.Name = "TestPathButton"
        Me.TestPathButton.Size = New System.Drawing.Size(36, 36)
        Me.TestPathButton.TabIndex = 15
        Me.TestPathButton.UseVisualStyleBackColor = True
        '
        'CoursesPathButton
        '
        Me.CoursesPathButton.BackgroundImage = CType(resources.GetObject("CoursesPathButton.BackgroundImage"), System.Drawing.Image)
        Me.CoursesPathButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CoursesPathButton.Location = New System.Drawing.Point(423, 35)
        Me.CoursesPathButton.Name = "CoursesPathButton"
        Me.CoursesPathButton.Size = New System.Drawing.Size(36, 36)
        Me.CoursesPathButton.TabIndex = 14
        Me.CoursesPathButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "DataPath"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Tests Path"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(500, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Choose Typing Course"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(620, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Exercise Repeat Number"
        '
        'TestSoundButton
        '
        Me.TestSoundButton.BackgroundImage = CType(resources.GetObject("TestSoundButton.BackgroundImage"), System.Drawing.Image)
        Me.TestSoundButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TestSoundButton.Location = New System.Drawing.Point(211, 202)
        Me.TestSoundButton.Name = "TestSoundButton"
        Me.TestSoundButton.Size = New System.Drawing.Size(53, 44)
        Me.TestSoundButton.TabIndex = 13
        Me.TestSoundButton.UseVisualStyleBackColor = True
        '
        'SoundPathButton
        '
        Me.SoundPathButton.BackgroundImage = CType(resources.GetObject("SoundPathButton.BackgroundImage"), System.Drawing.Image)
        Me.SoundPathButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SoundPathButton.Location = New System.Drawing.Point(665, 243)
        Me.SoundPathButton.Name = "SoundPathButton"
        Me.SoundPathButton.Size = New System.Drawing.Size(78, 36)
        Me.SoundPathButton.TabIndex = 16
        Me.SoundPathButton.Text = "Browse"
        Me.SoundPathButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SoundPathButton.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(267, 199)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 13)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Select Sound File"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(627, 70)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(68, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Usage Mode"
        '
        'LineLabel
        '
        Me.LineLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LineLabel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.LineLabel.Location = New System.Drawing.Point(4, 330)
        Me.LineLabel.Name = "LineLabel"
        Me.LineLabel.Size = New System.Drawing.Size(741, 1)
        Me.LineLabel.TabIndex = 22
        Me.LineLabel.Text = " "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(63, 348)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(95, 13)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "Use default values"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(208, 249)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(62, 13)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "Test Sound"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(103, 205)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(69, 13)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "Select sound"
        '
        'TouchConfigForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(755, 388)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.CrsListBox)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LineLabel)
        Me.Controls.Add(Me.UsageModeComboBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ForceLoginCheckBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.SoundFileTextBox)
        Me.Controls.Add(Me.SoundPathButton)
        Me.Controls.Add(Me.TestSoundButton)
        Me.Controls.Add(Me.SoundComboBox)
        Me.Controls.Add(Me.BeepOnErrorCheckBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.RepeatNumNumericUpDown)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CancelButn)
        Me.Controls.Add(Me.SaveButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "TouchConfigForm"
        Me.Text = "TOUCH Configuration Options"
        CType(Me.RepeatNumNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
