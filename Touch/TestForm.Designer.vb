<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TestForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TestForm))
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CancelTestButton = New System.Windows.Forms.Button
        Me.StartTestButton = New System.Windows.Forms.Button
        Me.InBox = New System.Windows.Forms.TextBox
        Me.SourceBox = New System.Windows.Forms.TextBox
        Me.FinishButton = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.WordCountLabel = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ViewBox = New System.Windows.Forms.TextBox
        Me.TestMeter = New System.Windows.Forms.ProgressBar
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 18
        Me.ListBox1.Location = New System.Drawing.Point(12, 12)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(136, 364)
        Me.ListBox1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.CancelTestButton)
        Me.Panel1.Controls.Add(Me.StartTestButton)
        Me.Panel1.Controls.Add(Me.InBox)
        Me.Panel1.Controls.Add(Me.SourceBox)
        Me.Panel1.Controls.Add(Me.FinishButton)
        Me.Panel1.Location = New System.Drawing.Point(163, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(585, 128)
        Me.Panel1.TabIndex = 1
        '
        'CancelTestButton
        '
        Me.CancelTestButton.Location = New System.Drawing.Point(502, 64)
        Me.CancelTestButton.Name = "CancelTestButton"
        Me.CancelTestButton.Size = New System.Drawing.Size(73, 29)
        Me.CancelTestButton.TabIndex = 7
        Me.CancelTestButton.Text = "Cancel"
        Me.CancelTestButton.UseVisualStyleBackColor = True
        '
        'StartTestButton
        '
        Me.StartTestButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartTestButton.Location = New System.Drawing.Point(15, 98)
        Me.StartTestButton.Name = "StartTestButton"
        Me.StartTestButton.Size = New System.Drawing.Size(134, 25)
        Me.StartTestButton.TabIndex = 5
        Me.StartTestButton.Text = "Begin Selected Test"
        Me.StartTestButton.UseVisualStyleBackColor = True
        '
        'InBox
        '
        Me.InBox.Enabled = False
        Me.InBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InBox.Location = New System.Drawing.Point(16, 64)
        Me.InBox.Name = "InBox"
        Me.InBox.Size = New System.Drawing.Size(481, 26)
        Me.InBox.TabIndex = 1
        '
        'SourceBox
        '
        Me.SourceBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourceBox.Location = New System.Drawing.Point(15, 15)
        Me.SourceBox.Name = "SourceBox"
        Me.SourceBox.ReadOnly = True
        Me.SourceBox.Size = New System.Drawing.Size(481, 26)
        Me.SourceBox.TabIndex = 0
        '
        'FinishButton
        '
        Me.FinishButton.Location = New System.Drawing.Point(502, 15)
        Me.FinishButton.Name = "FinishButton"
        Me.FinishButton.Size = New System.Drawing.Size(73, 29)
        Me.FinishButton.TabIndex = 2
        Me.FinishButton.Text = "Finish Test"
        Me.FinishButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.CadetBlue
        Me.Label1.Location = New System.Drawing.Point(9, 381)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(146, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Click Test Name to Select"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.WordCountLabel)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.ViewBox)
        Me.Panel2.Location = New System.Drawing.Point(163, 146)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(585, 229)
        Me.Panel2.TabIndex = 4
        '
        'WordCountLabel
        '
        Me.WordCountLabel.AutoSize = True
        Me.WordCountLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WordCountLabel.Location = New System.Drawing.Point(512, 15)
        Me.WordCountLabel.Name = "WordCountLabel"
        Me.WordCountLabel.Size = New System.Drawing.Size(50, 15)
        Me.WordCountLabel.TabIndex = 5
        Me.WordCountLabel.Text = "0 words"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.CadetBlue
        Me.Label2.Location = New System.Drawing.Point(12, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "View Test"
        '
        'ViewBox
        '
        Me.ViewBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewBox.ForeColor = System.Drawing.Color.RosyBrown
        Me.ViewBox.Location = New System.Drawing.Point(15, 15)
        Me.ViewBox.Multiline = True
        Me.ViewBox.Name = "ViewBox"
        Me.ViewBox.ReadOnly = True
        Me.ViewBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ViewBox.Size = New System.Drawing.Size(491, 211)
        Me.ViewBox.TabIndex = 0
        '
        'TestMeter
        '
        Me.TestMeter.Location = New System.Drawing.Point(259, 385)
        Me.TestMeter.Name = "TestMeter"
        Me.TestMeter.Size = New System.Drawing.Size(401, 13)
        Me.TestMeter.TabIndex = 6
        Me.TestMeter.Visible = False
        '
        'TestForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 413)
        Me.Controls.Add(Me.TestMeter)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ListBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "TestForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Typing Test"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SourceBox As System.Windows.Forms.TextBox
    Friend WithEvents FinishButton As System.Windows.Forms.Button
    Friend WithEvents InBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ViewBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents StartTestButton As System.Windows.Forms.Button
    Friend WithEvents TestMeter As System.Windows.Forms.ProgressBar
    Friend WithEvents CancelTestButton As System.Windows.Forms.Button
    Friend WithEvents WordCountLabel As System.Windows.Forms.Label
End Class
