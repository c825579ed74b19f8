Partial Class StartForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StartForm))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewCourseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuName = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExercisesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuStartEx = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNextEx = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuStopEx = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMouseTrainer = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdvOption = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuBeepOnError = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClockOpt = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ConfigurationOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpDocumentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FullDocumentationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutTouchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.StartButton = New System.Windows.Forms.ToolStripButton()
        Me.NextButton = New System.Windows.Forms.ToolStripButton()
        Me.StopButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ShowMe = New System.Windows.Forms.ToolStripButton()
        Me.HelpButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.QuickHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DocumentationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisplayExercise = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.finishTypingButton = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TotErrors = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CurrErrors = New System.Windows.Forms.Label()
        Me.Speed = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Registration = New System.Windows.Forms.StatusStrip()
        Me.RegistrationLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ExNoLabel = New System.Windows.Forms.Label()
        Me.RepeatLabel = New System.Windows.Forms.Label()
        Me.DateTimeLabel = New System.Windows.Forms.Label()
        Me.NameDisplay = New System.Windows.Forms.Label()
        Me.InstructionsTextBox = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.CapsTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ShiftTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ButtonWinappKey = New System.Windows.Forms.Button()
        Me.ButtonMSlogo = New System.Windows.Forms.Button()
        Me.ButtonAltL = New System.Windows.Forms.Button()
        Me.ButtonAltR = New System.Windows.Forms.Button()
        Me.ButtonCtrlR = New System.Windows.Forms.Button()
        Me.ButtonCtrlL = New System.Windows.Forms.Button()
        Me.ButtonSpace = New System.Windows.Forms.Button()
        Me.ButtonShiftL = New System.Windows.Forms.Button()
        Me.ButtonShiftR = New System.Windows.Forms.Button()
        Me.ButtonForwadSlash = New System.Windows.Forms.Button()
        Me.ButtonPeriod = New System.Windows.Forms.Button()
        Me.ButtonComma = New System.Windows.Forms.Button()
        Me.ButtonM = New System.Windows.Forms.Button()
        Me.ButtonN = New System.Windows.Forms.Button()
        Me.ButtonB = New System.Windows.Forms.Button()
        Me.ButtonV = New System.Windows.Forms.Button()
        Me.ButtonC = New System.Windows.Forms.Button()
        Me.ButtonX = New System.Windows.Forms.Button()
        Me.ButtonZ = New System.Windows.Forms.Button()
        Me.ButtonQuote = New System.Windows.Forms.Button()
        Me.ButtonSemiColon = New System.Windows.Forms.Button()
        Me.ButtonL = New System.Windows.Forms.Button()
        Me.ButtonK = New System.Windows.Forms.Button()
        Me.ButtonJ = New System.Windows.Forms.Button()
        Me.ButtonH = New System.Windows.Forms.Button()
        Me.ButtonG = New System.Windows.Forms.Button()
        Me.ButtonF = New System.Windows.Forms.Button()
        Me.ButtonD = New System.Windows.Forms.Button()
        Me.ButtonS = New System.Windows.Forms.Button()
        Me.ButtonA = New System.Windows.Forms.Button()
        Me.ButtonCapsLock = New System.Windows.Forms.Button()
        Me.ButtonCloseSqBracket = New System.Windows.Forms.Button()
        Me.ButtonOpenSqBracket = New System.Windows.Forms.Button()
        Me.ButtonP = New System.Windows.Forms.Button()
        Me.ButtonO = New System.Windows.Forms.Button()
        Me.ButtonI = New System.Windows.Forms.Button()
        Me.ButtonU = New System.Windows.Forms.Button()
        Me.ButtonY = New System.Windows.Forms.Button()
        Me.ButtonT = New System.Windows.Forms.Button()
        Me.ButtonR = New System.Windows.Forms.Button()
        Me.ButtonE = New System.Windows.Forms.Button()
        Me.ButtonEnter = New System.Windows.Forms.Button()
        Me.ButtonBackslash = New System.Windows.Forms.Button()
        Me.Buttontab = New System.Windows.Forms.Button()
        Me.ButtonW = New System.Windows.Forms.Button()
        Me.ButtonQ = New System.Windows.Forms.Button()
        Me.ButtonBackspace = New System.Windows.Forms.Button()
        Me.Buttonequals = New System.Windows.Forms.Button()
        Me.ButtonMinus = New System.Windows.Forms.Button()
        Me.ButtonZero = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Buttontilde = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ButtonNumEnter = New System.Windows.Forms.Button()
        Me.ButtonNum0 = New System.Windows.Forms.Button()
        Me.ButtonNumPeriod = New System.Windows.Forms.Button()
        Me.ButtonNum3 = New System.Windows.Forms.Button()
        Me.ButtonNum1 = New System.Windows.Forms.Button()
        Me.ButtonNum2 = New System.Windows.Forms.Button()
        Me.ButtonNum6 = New System.Windows.Forms.Button()
        Me.ButtonNum5 = New System.Windows.Forms.Button()
        Me.ButtonNum4 = New System.Windows.Forms.Button()
        Me.ButtonNumPlus = New System.Windows.Forms.Button()
        Me.ButtonNum9 = New System.Windows.Forms.Button()
        Me.ButtonNum8 = New System.Windows.Forms.Button()
        Me.ButtonNumMinus = New System.Windows.Forms.Button()
        Me.ButtonNumMult = New System.Windows.Forms.Button()
        Me.ButtonNumDiv = New System.Windows.Forms.Button()
        Me.ButtonNum7 = New System.Windows.Forms.Button()
        Me.ButtonNumLock = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.InitCounterButton = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Registration.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.mnuName, Me.ExercisesToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.TestsToolStripMenuItem, Me.ReportsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1006, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewCourseToolStripMenuItem, Me.ToolStripSeparator3, Me.CloseToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewCourseToolStripMenuItem
        '
        Me.NewCourseToolStripMenuItem.Name = "NewCourseToolStripMenuItem"
        Me.NewCourseToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.NewCourseToolStripMenuItem.Text = "Select New Course"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(169, 6)
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.CloseToolStripMenuItem.Text = "Finish Typing"
        '
        'mnuName
        '
        Me.mnuName.Name = "mnuName"
        Me.mnuName.Size = New System.Drawing.Size(51, 20)
        Me.mnuName.Text = "Name"
        '
        'ExercisesToolStripMenuItem
        '
        Me.ExercisesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuStartEx, Me.mnuNextEx, Me.MnuStopEx, Me.mnuMouseTrainer})
        Me.ExercisesToolStripMenuItem.Name = "ExercisesToolStripMenuItem"
        Me.ExercisesToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.ExercisesToolStripMenuItem.Text = "Exercises"
        '
        'mnuStartEx
        '
        Me.mnuStartEx.Name = "mnuStartEx"
        Me.mnuStartEx.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.mnuStartEx.Size = New System.Drawing.Size(150, 22)
        Me.mnuStartEx.Text = "Start"
        '
        'mnuNextEx
        '
        Me.mnuNextEx.Name = "mnuNextEx"
        Me.mnuNextEx.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.mnuNextEx.Size = New System.Drawing.Size(150, 22)
        Me.mnuNextEx.Text = "Next"
        '
        'MnuStopEx
        '
        Me.MnuStopEx.Name = "MnuStopEx"
        Me.MnuStopEx.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.MnuStopEx.Size = New System.Drawing.Size(150, 22)
        Me.MnuStopEx.Text = "Stop"
        '
        'mnuMouseTrainer
        '
        Me.mnuMouseTrainer.Name = "mnuMouseTrainer"
        Me.mnuMouseTrainer.Size = New System.Drawing.Size(150, 22)
        Me.mnuMouseTrainer.Text = "Mouse Trainer"
        Me.mnuMouseTrainer.Visible = False
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdvOption, Me.MnuBeepOnError, Me.mnuClockOpt, Me.ToolStripSeparator2, Me.ConfigurationOptionsToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'AdvOption
        '
        Me.AdvOption.Name = "AdvOption"
        Me.AdvOption.Size = New System.Drawing.Size(193, 22)
        Me.AdvOption.Text = "Advanced"
        '
        'MnuBeepOnError
        '
        Me.MnuBeepOnError.Name = "MnuBeepOnError"
        Me.MnuBeepOnError.Size = New System.Drawing.Size(193, 22)
        Me.MnuBeepOnError.Text = "Beep on Error"
        '
        'mnuClockOpt
        '
        Me.mnuClockOpt.Name = "mnuClockOpt"
        Me.mnuClockOpt.Size = New System.Drawing.Size(193, 22)
        Me.mnuClockOpt.Text = "Date/Time Clock"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(190, 6)
        '
        'ConfigurationOptionsToolStripMenuItem
        '
        Me.ConfigurationOptionsToolStripMenuItem.Name = "ConfigurationOptionsToolStripMenuItem"
        Me.ConfigurationOptionsToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ConfigurationOptionsToolStripMenuItem.Text = "Configuration Options"
        '
        'TestsToolStripMenuItem
        '
        Me.TestsToolStripMenuItem.Name = "TestsToolStripMenuItem"
        Me.TestsToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.TestsToolStripMenuItem.Text = "Tests"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintPreviewToolStripMenuItem, Me.PrintToolStripMenuItem})
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.ReportsToolStripMenuItem.Text = "Report"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Image = CType(resources.GetObject("PrintPreviewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "Print Preview Report"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.PrintToolStripMenuItem.Text = "Print Report"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpDocumentToolStripMenuItem, Me.FullDocumentationToolStripMenuItem, Me.AboutTouchToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'HelpDocumentToolStripMenuItem
        '
        Me.HelpDocumentToolStripMenuItem.Image = CType(resources.GetObject("HelpDocumentToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HelpDocumentToolStripMenuItem.Name = "HelpDocumentToolStripMenuItem"
        Me.HelpDocumentToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.HelpDocumentToolStripMenuItem.Text = "Quick Help"
        '
        'FullDocumentationToolStripMenuItem
        '
        Me.FullDocumentationToolStripMenuItem.Image = CType(resources.GetObject("FullDocumentationToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FullDocumentationToolStripMenuItem.Name = "FullDocumentationToolStripMenuItem"
        Me.FullDocumentationToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.FullDocumentationToolStripMenuItem.Text = "Full Documentation"
        '
        'AboutTouchToolStripMenuItem
        '
        Me.AboutTouchToolStripMenuItem.Image = CType(resources.GetObject("AboutTouchToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AboutTouchToolStripMenuItem.Name = "AboutTouchToolStripMenuItem"
        Me.AboutTouchToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.AboutTouchToolStripMenuItem.Text = "About Touch"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartButton, Me.NextButton, Me.StopButton, Me.ToolStripSeparator1, Me.ShowMe, Me.HelpButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1006, 54)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'StartButton
        '
        Me.StartButton.AutoSize = False
        Me.StartButton.Image = CType(resources.GetObject("StartButton.Image"), System.Drawing.Image)
        Me.StartButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.StartButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.StartButton.Name = "StartButton"
        Me.StartButton.Size = New System.Drawing.Size(80, 40)
        Me.StartButton.Text = "Start"
        Me.StartButton.ToolTipText = "Start a typing exercise."
        '
        'NextButton
        '
        Me.NextButton.AutoSize = False
        Me.NextButton.Image = My.Resources.Resources.nextExercise
        Me.NextButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NextButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NextButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NextButton.Name = "NextButton"
        Me.NextButton.Size = New System.Drawing.Size(80, 40)
        Me.NextButton.Text = "Next"
        Me.NextButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NextButton.ToolTipText = "Next typing exercise."
        '
        'StopButton
        '
        Me.StopButton.AutoSize = False
        Me.StopButton.Image = CType(resources.GetObject("StopButton.Image"), System.Drawing.Image)
        Me.StopButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.StopButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.StopButton.Name = "StopButton"
        Me.StopButton.Size = New System.Drawing.Size(80, 40)
        Me.StopButton.Text = " Stop"
        Me.StopButton.ToolTipText = " Stop typing exercises."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 54)
        '
        'ShowMe
        '
        Me.ShowMe.AutoSize = False
        Me.ShowMe.Image = CType(resources.GetObject("ShowMe.Image"), System.Drawing.Image)
        Me.ShowMe.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ShowMe.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ShowMe.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ShowMe.Name = "ShowMe"
        Me.ShowMe.Size = New System.Drawing.Size(48, 40)
        Me.ShowMe.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ShowMe.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        Me.ShowMe.ToolTipText = "Show me which fingers to use."
        '
        'HelpButton1
        '
        Me.HelpButton1.AccessibleDescription = "Quick Help"
        Me.HelpButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuickHelpToolStripMenuItem, Me.DocumentationToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpButton1.Image = CType(resources.GetObject("HelpButton1.Image"), System.Drawing.Image)
        Me.HelpButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HelpButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpButton1.Name = "HelpButton1"
        Me.HelpButton1.Size = New System.Drawing.Size(92, 51)
        Me.HelpButton1.Text = "Help"
        '
        'QuickHelpToolStripMenuItem
        '
        Me.QuickHelpToolStripMenuItem.Image = CType(resources.GetObject("QuickHelpToolStripMenuItem.Image"), System.Drawing.Image)
        Me.QuickHelpToolStripMenuItem.Name = "QuickHelpToolStripMenuItem"
        Me.QuickHelpToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.QuickHelpToolStripMenuItem.Text = "Quick Help"
        '
        'DocumentationToolStripMenuItem
        '
        Me.DocumentationToolStripMenuItem.Image = CType(resources.GetObject("DocumentationToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DocumentationToolStripMenuItem.Name = "DocumentationToolStripMenuItem"
        Me.DocumentationToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.DocumentationToolStripMenuItem.Text = "Full Documentation"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = CType(resources.GetObject("AboutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'DisplayExercise
        '
        Me.DisplayExercise.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisplayExercise.Location = New System.Drawing.Point(116, 376)
        Me.DisplayExercise.Multiline = True
        Me.DisplayExercise.Name = "DisplayExercise"
        Me.DisplayExercise.ReadOnly = True
        Me.DisplayExercise.Size = New System.Drawing.Size(488, 118)
        Me.DisplayExercise.TabIndex = 64
        Me.DisplayExercise.Text = "asdf jkl; asdf jkl;"
        Me.DisplayExercise.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CloseButton
        '
        Me.CloseButton.BackgroundImage = CType(resources.GetObject("CloseButton.BackgroundImage"), System.Drawing.Image)
        Me.CloseButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButton.FlatAppearance.BorderSize = 0
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseButton.ForeColor = System.Drawing.Color.White
        Me.CloseButton.Location = New System.Drawing.Point(841, 548)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(140, 48)
        Me.CloseButton.TabIndex = 80
        Me.CloseButton.Text = "Close"
        Me.CloseButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip1.SetToolTip(Me.CloseButton, " ")
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'finishTypingButton
        '
        Me.finishTypingButton.BackgroundImage = CType(resources.GetObject("finishTypingButton.BackgroundImage"), System.Drawing.Image)
        Me.finishTypingButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.finishTypingButton.FlatAppearance.BorderSize = 0
        Me.finishTypingButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.finishTypingButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.finishTypingButton.Location = New System.Drawing.Point(812, 458)
        Me.finishTypingButton.Name = "finishTypingButton"
        Me.finishTypingButton.Size = New System.Drawing.Size(140, 48)
        Me.finishTypingButton.TabIndex = 63
        Me.finishTypingButton.Text = "Close"
        Me.finishTypingButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip1.SetToolTip(Me.finishTypingButton, " ")
        Me.finishTypingButton.UseVisualStyleBackColor = True
        Me.finishTypingButton.Visible = False
        '
        'Timer1
        '
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TotErrors)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.CurrErrors)
        Me.GroupBox1.Controls.Add(Me.Speed)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox1.Location = New System.Drawing.Point(687, 388)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(247, 95)
        Me.GroupBox1.TabIndex = 66
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Performance"
        '
        'TotErrors
        '
        Me.TotErrors.BackColor = System.Drawing.Color.SteelBlue
        Me.TotErrors.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotErrors.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TotErrors.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotErrors.ForeColor = System.Drawing.Color.White
        Me.TotErrors.Location = New System.Drawing.Point(174, 42)
        Me.TotErrors.Name = "TotErrors"
        Me.TotErrors.Size = New System.Drawing.Size(67, 39)
        Me.TotErrors.TabIndex = 5
        Me.TotErrors.Text = "0"
        Me.TotErrors.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(171, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 17)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Total Errors"
        '
        'CurrErrors
        '
        Me.CurrErrors.BackColor = System.Drawing.Color.SteelBlue
        Me.CurrErrors.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrErrors.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrErrors.ForeColor = System.Drawing.Color.White
        Me.CurrErrors.Location = New System.Drawing.Point(97, 42)
        Me.CurrErrors.Name = "CurrErrors"
        Me.CurrErrors.Size = New System.Drawing.Size(58, 39)
        Me.CurrErrors.TabIndex = 4
        Me.CurrErrors.Text = "0"
        Me.CurrErrors.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Speed
        '
        Me.Speed.BackColor = System.Drawing.Color.SteelBlue
        Me.Speed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Speed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Speed.ForeColor = System.Drawing.Color.White
        Me.Speed.Location = New System.Drawing.Point(17, 42)
        Me.Speed.Name = "Speed"
        Me.Speed.Size = New System.Drawing.Size(59, 39)
        Me.Speed.TabIndex = 3
        Me.Speed.Text = "0"
        Me.Speed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(83, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 15)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Current Errors"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(10, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Words/min"
        '
        'Registration
        '
        Me.Registration.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RegistrationLabel})
        Me.Registration.Location = New System.Drawing.Point(0, 623)
        Me.Registration.Name = "Registration"
        Me.Registration.Size = New System.Drawing.Size(1006, 22)
        Me.Registration.TabIndex = 67
        Me.Registration.Text = "Not Licenced"
        '
        'RegistrationLabel
        '
        Me.RegistrationLabel.BackColor = System.Drawing.SystemColors.MenuBar
        Me.RegistrationLabel.BorderStyle = System.Windows.Forms.Border3DStyle.Etched
        Me.RegistrationLabel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.RegistrationLabel.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegistrationLabel.ForeColor = System.Drawing.Color.Gray
        Me.RegistrationLabel.Name = "RegistrationLabel"
        Me.RegistrationLabel.Size = New System.Drawing.Size(991, 17)
        Me.RegistrationLabel.Spring = True
        Me.RegistrationLabel.Text = "Registered to ..."
        '
        'ExNoLabel
        '
        Me.ExNoLabel.BackColor = System.Drawing.Color.SteelBlue
        Me.ExNoLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExNoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExNoLabel.ForeColor = System.Drawing.Color.White
        Me.ExNoLabel.Location = New System.Drawing.Point(15, 76)
        Me.ExNoLabel.Name = "ExNoLabel"
        Me.ExNoLabel.Size = New System.Drawing.Size(165, 19)
        Me.ExNoLabel.TabIndex = 68
        Me.ExNoLabel.Text = "ExNo"
        Me.ExNoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RepeatLabel
        '
        Me.RepeatLabel.BackColor = System.Drawing.Color.SteelBlue
        Me.RepeatLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RepeatLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepeatLabel.ForeColor = System.Drawing.Color.White
        Me.RepeatLabel.Location = New System.Drawing.Point(186, 76)
        Me.RepeatLabel.Name = "RepeatLabel"
        Me.RepeatLabel.Size = New System.Drawing.Size(156, 19)
        Me.RepeatLabel.TabIndex = 69
        Me.RepeatLabel.Text = "Repeat"
        Me.RepeatLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateTimeLabel
        '
        Me.DateTimeLabel.BackColor = System.Drawing.Color.SteelBlue
        Me.DateTimeLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DateTimeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimeLabel.ForeColor = System.Drawing.Color.White
        Me.DateTimeLabel.Location = New System.Drawing.Point(764, 76)
        Me.DateTimeLabel.Name = "DateTimeLabel"
        Me.DateTimeLabel.Size = New System.Drawing.Size(230, 19)
        Me.DateTimeLabel.TabIndex = 70
        Me.DateTimeLabel.Text = "Date Time"
        Me.DateTimeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NameDisplay
        '
        Me.NameDisplay.BackColor = System.Drawing.Color.SteelBlue
        Me.NameDisplay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NameDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameDisplay.ForeColor = System.Drawing.Color.White
        Me.NameDisplay.Location = New System.Drawing.Point(348, 76)
        Me.NameDisplay.Name = "NameDisplay"
        Me.NameDisplay.Size = New System.Drawing.Size(408, 19)
        Me.NameDisplay.TabIndex = 71
        Me.NameDisplay.Text = "Name: Not Given"
        Me.NameDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InstructionsTextBox
        '
        Me.InstructionsTextBox.BackColor = System.Drawing.Color.Azure
        Me.InstructionsTextBox.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InstructionsTextBox.ForeColor = System.Drawing.Color.DarkGreen
        Me.InstructionsTextBox.Location = New System.Drawing.Point(3, 3)
        Me.InstructionsTextBox.Multiline = True
        Me.InstructionsTextBox.Name = "InstructionsTextBox"
        Me.InstructionsTextBox.ReadOnly = True
        Me.InstructionsTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.InstructionsTextBox.Size = New System.Drawing.Size(721, 110)
        Me.InstructionsTextBox.TabIndex = 72
        Me.InstructionsTextBox.Text = "Instructions"
        Me.InstructionsTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Azure
        Me.Panel1.Controls.Add(Me.InstructionsTextBox)
        Me.Panel1.Location = New System.Drawing.Point(51, 498)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(731, 116)
        Me.Panel1.TabIndex = 73
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ButtonWinappKey)
        Me.Panel2.Controls.Add(Me.ButtonMSlogo)
        Me.Panel2.Controls.Add(Me.ButtonAltL)
        Me.Panel2.Controls.Add(Me.ButtonAltR)
        Me.Panel2.Controls.Add(Me.ButtonCtrlR)
        Me.Panel2.Controls.Add(Me.ButtonCtrlL)
        Me.Panel2.Controls.Add(Me.ButtonSpace)
        Me.Panel2.Controls.Add(Me.ButtonShiftL)
        Me.Panel2.Controls.Add(Me.ButtonShiftR)
        Me.Panel2.Controls.Add(Me.ButtonForwadSlash)
        Me.Panel2.Controls.Add(Me.ButtonPeriod)
        Me.Panel2.Controls.Add(Me.ButtonComma)
        Me.Panel2.Controls.Add(Me.ButtonM)
        Me.Panel2.Controls.Add(Me.ButtonN)
        Me.Panel2.Controls.Add(Me.ButtonB)
        Me.Panel2.Controls.Add(Me.ButtonV)
        Me.Panel2.Controls.Add(Me.ButtonC)
        Me.Panel2.Controls.Add(Me.ButtonX)
        Me.Panel2.Controls.Add(Me.ButtonZ)
        Me.Panel2.Controls.Add(Me.ButtonQuote)
        Me.Panel2.Controls.Add(Me.ButtonSemiColon)
        Me.Panel2.Controls.Add(Me.ButtonL)
        Me.Panel2.Controls.Add(Me.ButtonK)
        Me.Panel2.Controls.Add(Me.ButtonJ)
        Me.Panel2.Controls.Add(Me.ButtonH)
        Me.Panel2.Controls.Add(Me.ButtonG)
        Me.Panel2.Controls.Add(Me.ButtonF)
        Me.Panel2.Controls.Add(Me.ButtonD)
        Me.Panel2.Controls.Add(Me.ButtonS)
        Me.Panel2.Controls.Add(Me.ButtonA)
        Me.Panel2.Controls.Add(Me.ButtonCapsLock)
        Me.Panel2.Controls.Add(Me.ButtonCloseSqBracket)
        Me.Panel2.Controls.Add(Me.ButtonOpenSqBracket)
        Me.Panel2.Controls.Add(Me.ButtonP)
        Me.Panel2.Controls.Add(Me.ButtonO)
        Me.Panel2.Controls.Add(Me.ButtonI)
        Me.Panel2.Controls.Add(Me.ButtonU)
        Me.Panel2.Controls.Add(Me.ButtonY)
        Me.Panel2.Controls.Add(Me.ButtonT)
        Me.Panel2.Controls.Add(Me.ButtonR)
        Me.Panel2.Controls.Add(Me.ButtonE)
        Me.Panel2.Controls.Add(Me.ButtonEnter)
        Me.Panel2.Controls.Add(Me.ButtonBackslash)
        Me.Panel2.Controls.Add(Me.Buttontab)
        Me.Panel2.Controls.Add(Me.ButtonW)
        Me.Panel2.Controls.Add(Me.ButtonQ)
        Me.Panel2.Controls.Add(Me.ButtonBackspace)
        Me.Panel2.Controls.Add(Me.Buttonequals)
        Me.Panel2.Controls.Add(Me.ButtonMinus)
        Me.Panel2.Controls.Add(Me.ButtonZero)
        Me.Panel2.Controls.Add(Me.Button9)
        Me.Panel2.Controls.Add(Me.Button8)
        Me.Panel2.Controls.Add(Me.Button7)
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.Buttontilde)
        Me.Panel2.Location = New System.Drawing.Point(8, 106)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(750, 262)
        Me.Panel2.TabIndex = 75
        '
        'ButtonWinappKey
        '
        Me.ButtonWinappKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWinappKey.Image = CType(resources.GetObject("ButtonWinappKey.Image"), System.Drawing.Image)
        Me.ButtonWinappKey.Location = New System.Drawing.Point(596, 211)
        Me.ButtonWinappKey.Name = "ButtonWinappKey"
        Me.ButtonWinappKey.Size = New System.Drawing.Size(54, 42)
        Me.ButtonWinappKey.TabIndex = 121
        Me.ButtonWinappKey.UseVisualStyleBackColor = True
        '
        'ButtonMSlogo
        '
        Me.ButtonMSlogo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMSlogo.Image = CType(resources.GetObject("ButtonMSlogo.Image"), System.Drawing.Image)
        Me.ButtonMSlogo.Location = New System.Drawing.Point(106, 211)
        Me.ButtonMSlogo.Name = "ButtonMSlogo"
        Me.ButtonMSlogo.Size = New System.Drawing.Size(54, 42)
        Me.ButtonMSlogo.TabIndex = 120
        Me.ButtonMSlogo.UseVisualStyleBackColor = True
        '
        'ButtonAltL
        '
        Me.ButtonAltL.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAltL.Location = New System.Drawing.Point(165, 211)
        Me.ButtonAltL.Name = "ButtonAltL"
        Me.ButtonAltL.Size = New System.Drawing.Size(53, 42)
        Me.ButtonAltL.TabIndex = 119
        Me.ButtonAltL.Text = "alt"
        Me.ButtonAltL.UseVisualStyleBackColor = True
        '
        'ButtonAltR
        '
        Me.ButtonAltR.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAltR.Location = New System.Drawing.Point(537, 211)
        Me.ButtonAltR.Name = "ButtonAltR"
        Me.ButtonAltR.Size = New System.Drawing.Size(53, 42)
        Me.ButtonAltR.TabIndex = 118
        Me.ButtonAltR.Text = "alt"
        Me.ButtonAltR.UseVisualStyleBackColor = True
        '
        'ButtonCtrlR
        '
        Me.ButtonCtrlR.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCtrlR.Location = New System.Drawing.Point(654, 211)
        Me.ButtonCtrlR.Name = "ButtonCtrlR"
        Me.ButtonCtrlR.Size = New System.Drawing.Size(90, 42)
        Me.ButtonCtrlR.TabIndex = 117
        Me.ButtonCtrlR.Text = "ctrl"
        Me.ButtonCtrlR.UseVisualStyleBackColor = True
        '
        'ButtonCtrlL
        '
        Me.ButtonCtrlL.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCtrlL.Location = New System.Drawing.Point(4, 211)
        Me.ButtonCtrlL.Name = "ButtonCtrlL"
        Me.ButtonCtrlL.Size = New System.Drawing.Size(90, 42)
        Me.ButtonCtrlL.TabIndex = 116
        Me.ButtonCtrlL.Text = "ctrl"
        Me.ButtonCtrlL.UseVisualStyleBackColor = True
        '
        'ButtonSpace
        '
        Me.ButtonSpace.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSpace.Location = New System.Drawing.Point(224, 211)
        Me.ButtonSpace.Name = "ButtonSpace"
        Me.ButtonSpace.Size = New System.Drawing.Size(307, 42)
        Me.ButtonSpace.TabIndex = 115
        Me.ButtonSpace.Text = "space"
        Me.ButtonSpace.UseVisualStyleBackColor = True
        '
        'ButtonShiftL
        '
        Me.ButtonShiftL.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonShiftL.Location = New System.Drawing.Point(4, 147)
        Me.ButtonShiftL.Name = "ButtonShiftL"
        Me.ButtonShiftL.Size = New System.Drawing.Size(112, 42)
        Me.ButtonShiftL.TabIndex = 114
        Me.ButtonShiftL.Text = "shift"
        Me.ButtonShiftL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonShiftL.UseVisualStyleBackColor = True
        '
        'ButtonShiftR
        '
        Me.ButtonShiftR.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonShiftR.Location = New System.Drawing.Point(608, 147)
        Me.ButtonShiftR.Name = "ButtonShiftR"
        Me.ButtonShiftR.Size = New System.Drawing.Size(136, 42)
        Me.ButtonShiftR.TabIndex = 113
        Me.ButtonShiftR.Text = "shift"
        Me.ButtonShiftR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonShiftR.UseVisualStyleBackColor = True
        '
        'ButtonForwadSlash
        '
        Me.ButtonForwadSlash.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonForwadSlash.Location = New System.Drawing.Point(560, 147)
        Me.ButtonForwadSlash.Name = "ButtonForwadSlash"
        Me.ButtonForwadSlash.Size = New System.Drawing.Size(42, 42)
        Me.ButtonForwadSlash.TabIndex = 112
        Me.ButtonForwadSlash.Text = "/"
        Me.ButtonForwadSlash.UseVisualStyleBackColor = True
        '
        'ButtonPeriod
        '
        Me.ButtonPeriod.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPeriod.Location = New System.Drawing.Point(512, 147)
        Me.ButtonPeriod.Name = "ButtonPeriod"
        Me.ButtonPeriod.Size = New System.Drawing.Size(42, 42)
        Me.ButtonPeriod.TabIndex = 111
        Me.ButtonPeriod.Text = "."
        Me.ButtonPeriod.UseVisualStyleBackColor = True
        '
        'ButtonComma
        '
        Me.ButtonComma.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonComma.Location = New System.Drawing.Point(464, 147)
        Me.ButtonComma.Name = "ButtonComma"
        Me.ButtonComma.Size = New System.Drawing.Size(42, 42)
        Me.ButtonComma.TabIndex = 110
        Me.ButtonComma.Text = ","
        Me.ButtonComma.UseVisualStyleBackColor = True
        '
        'ButtonM
        '
        Me.ButtonM.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonM.Location = New System.Drawing.Point(416, 147)
        Me.ButtonM.Name = "ButtonM"
        Me.ButtonM.Size = New System.Drawing.Size(42, 42)
        Me.ButtonM.TabIndex = 109
        Me.ButtonM.Text = "M"
        Me.ButtonM.UseVisualStyleBackColor = True
        '
        'ButtonN
        '
        Me.ButtonN.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonN.Location = New System.Drawing.Point(368, 147)
        Me.ButtonN.Name = "ButtonN"
        Me.ButtonN.Size = New System.Drawing.Size(42, 42)
        Me.ButtonN.TabIndex = 108
        Me.ButtonN.Text = "N"
        Me.ButtonN.UseVisualStyleBackColor = True
        '
        'ButtonB
        '
        Me.ButtonB.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonB.Location = New System.Drawing.Point(320, 147)
        Me.ButtonB.Name = "ButtonB"
        Me.ButtonB.Size = New System.Drawing.Size(42, 42)
        Me.ButtonB.TabIndex = 107
        Me.ButtonB.Text = "B"
        Me.ButtonB.UseVisualStyleBackColor = True
        '
        'ButtonV
        '
        Me.ButtonV.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonV.Location = New System.Drawing.Point(272, 147)
        Me.ButtonV.Name = "ButtonV"
        Me.ButtonV.Size = New System.Drawing.Size(42, 42)
        Me.ButtonV.TabIndex = 106
        Me.ButtonV.Text = "V"
        Me.ButtonV.UseVisualStyleBackColor = True
        '
        'ButtonC
        '
        Me.ButtonC.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonC.Location = New System.Drawing.Point(224, 147)
        Me.ButtonC.Name = "ButtonC"
        Me.ButtonC.Size = New System.Drawing.Size(42, 42)
        Me.ButtonC.TabIndex = 105
        Me.ButtonC.Text = "C"
        Me.ButtonC.UseVisualStyleBackColor = True
        '
        'ButtonX
        '
        Me.ButtonX.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX.Location = New System.Drawing.Point(176, 147)
        Me.ButtonX.Name = "ButtonX"
        Me.ButtonX.Size = New System.Drawing.Size(42, 42)
        Me.ButtonX.TabIndex = 104
        Me.ButtonX.Text = "X"
        Me.ButtonX.UseVisualStyleBackColor = True
        '
        'ButtonZ
        '
        Me.ButtonZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonZ.Location = New System.Drawing.Point(128, 147)
        Me.ButtonZ.Name = "ButtonZ"
        Me.ButtonZ.Size = New System.Drawing.Size(42, 42)
        Me.ButtonZ.TabIndex = 103
        Me.ButtonZ.Text = "Z"
        Me.ButtonZ.UseVisualStyleBackColor = True
        '
        'ButtonQuote
        '
        Me.ButtonQuote.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonQuote.Location = New System.Drawing.Point(586, 99)
        Me.ButtonQuote.Name = "ButtonQuote"
        Me.ButtonQuote.Size = New System.Drawing.Size(42, 42)
        Me.ButtonQuote.TabIndex = 102
        Me.ButtonQuote.Text = "'"
        Me.ButtonQuote.UseVisualStyleBackColor = True
        '
        'ButtonSemiColon
        '
        Me.ButtonSemiColon.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSemiColon.Location = New System.Drawing.Point(538, 99)
        Me.ButtonSemiColon.Name = "ButtonSemiColon"
        Me.ButtonSemiColon.Size = New System.Drawing.Size(42, 42)
        Me.ButtonSemiColon.TabIndex = 101
        Me.ButtonSemiColon.Text = ";"
        Me.ButtonSemiColon.UseVisualStyleBackColor = True
        '
        'ButtonL
        '
        Me.ButtonL.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonL.Location = New System.Drawing.Point(490, 99)
        Me.ButtonL.Name = "ButtonL"
        Me.ButtonL.Size = New System.Drawing.Size(42, 42)
        Me.ButtonL.TabIndex = 100
        Me.ButtonL.Text = "L"
        Me.ButtonL.UseVisualStyleBackColor = True
        '
        'ButtonK
        '
        Me.ButtonK.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonK.Location = New System.Drawing.Point(442, 99)
        Me.ButtonK.Name = "ButtonK"
        Me.ButtonK.Size = New System.Drawing.Size(42, 42)
        Me.ButtonK.TabIndex = 99
        Me.ButtonK.Text = "K"
        Me.ButtonK.UseVisualStyleBackColor = True
        '
        'ButtonJ
        '
        Me.ButtonJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonJ.Location = New System.Drawing.Point(394, 99)
        Me.ButtonJ.Name = "ButtonJ"
        Me.ButtonJ.Size = New System.Drawing.Size(42, 42)
        Me.ButtonJ.TabIndex = 98
        Me.ButtonJ.Text = "J"
        Me.ButtonJ.UseVisualStyleBackColor = True
        '
        'ButtonH
        '
        Me.ButtonH.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonH.Location = New System.Drawing.Point(346, 99)
        Me.ButtonH.Name = "ButtonH"
        Me.ButtonH.Size = New System.Drawing.Size(42, 42)
        Me.ButtonH.TabIndex = 97
        Me.ButtonH.Text = "H"
        Me.ButtonH.UseVisualStyleBackColor = True
        '
        'ButtonG
        '
        Me.ButtonG.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonG.Location = New System.Drawing.Point(298, 99)
        Me.ButtonG.Name = "ButtonG"
        Me.ButtonG.Size = New System.Drawing.Size(42, 42)
        Me.ButtonG.TabIndex = 96
        Me.ButtonG.Text = "G"
        Me.ButtonG.UseVisualStyleBackColor = True
        '
        'ButtonF
        '
        Me.ButtonF.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonF.Location = New System.Drawing.Point(250, 99)
        Me.ButtonF.Name = "ButtonF"
        Me.ButtonF.Size = New System.Drawing.Size(42, 42)
        Me.ButtonF.TabIndex = 95
        Me.ButtonF.Text = "F"
        Me.ButtonF.UseVisualStyleBackColor = True
        '
        'ButtonD
        '
        Me.ButtonD.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonD.Location = New System.Drawing.Point(202, 99)
        Me.ButtonD.Name = "ButtonD"
        Me.ButtonD.Size = New System.Drawing.Size(42, 42)
        Me.ButtonD.TabIndex = 94
        Me.ButtonD.Text = "D"
        Me.ButtonD.UseVisualStyleBackColor = True
        '
        'ButtonS
        '
        Me.ButtonS.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonS.Location = New System.Drawing.Point(154, 99)
        Me.ButtonS.Name = "ButtonS"
        Me.ButtonS.Size = New System.Drawing.Size(42, 42)
        Me.ButtonS.TabIndex = 93
        Me.ButtonS.Text = "S"
        Me.ButtonS.UseVisualStyleBackColor = True
        '
        'ButtonA
        '
        Me.ButtonA.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonA.Location = New System.Drawing.Point(106, 99)
        Me.ButtonA.Name = "ButtonA"
        Me.ButtonA.Size = New System.Drawing.Size(42, 42)
        Me.ButtonA.TabIndex = 92
        Me.ButtonA.Text = "A"
        Me.ButtonA.UseVisualStyleBackColor = True
        '
        'ButtonCapsLock
        '
        Me.ButtonCapsLock.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCapsLock.Location = New System.Drawing.Point(4, 99)
        Me.ButtonCapsLock.Name = "ButtonCapsLock"
        Me.ButtonCapsLock.Size = New System.Drawing.Size(102, 42)
        Me.ButtonCapsLock.TabIndex = 91
        Me.ButtonCapsLock.Text = "caps lock"
        Me.ButtonCapsLock.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonCapsLock.UseVisualStyleBackColor = True
        '
        'ButtonCloseSqBracket
        '
        Me.ButtonCloseSqBracket.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCloseSqBracket.Location = New System.Drawing.Point(608, 51)
        Me.ButtonCloseSqBracket.Name = "ButtonCloseSqBracket"
        Me.ButtonCloseSqBracket.Size = New System.Drawing.Size(42, 42)
        Me.ButtonCloseSqBracket.TabIndex = 90
        Me.ButtonCloseSqBracket.Text = "]"
        Me.ButtonCloseSqBracket.UseVisualStyleBackColor = True
        '
        'ButtonOpenSqBracket
        '
        Me.ButtonOpenSqBracket.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOpenSqBracket.Location = New System.Drawing.Point(560, 51)
        Me.ButtonOpenSqBracket.Name = "ButtonOpenSqBracket"
        Me.ButtonOpenSqBracket.Size = New System.Drawing.Size(42, 42)
        Me.ButtonOpenSqBracket.TabIndex = 89
        Me.ButtonOpenSqBracket.Text = "["
        Me.ButtonOpenSqBracket.UseVisualStyleBackColor = True
        '
        'ButtonP
        '
        Me.ButtonP.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonP.Location = New System.Drawing.Point(512, 51)
        Me.ButtonP.Name = "ButtonP"
        Me.ButtonP.Size = New System.Drawing.Size(42, 42)
        Me.ButtonP.TabIndex = 88
        Me.ButtonP.Text = "P"
        Me.ButtonP.UseVisualStyleBackColor = True
        '
        'ButtonO
        '
        Me.ButtonO.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonO.Location = New System.Drawing.Point(464, 51)
        Me.ButtonO.Name = "ButtonO"
        Me.ButtonO.Size = New System.Drawing.Size(42, 42)
        Me.ButtonO.TabIndex = 87
        Me.ButtonO.Text = "O"
        Me.ButtonO.UseVisualStyleBackColor = True
        '
        'ButtonI
        '
        Me.ButtonI.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonI.Location = New System.Drawing.Point(416, 51)
        Me.ButtonI.Name = "ButtonI"
        Me.ButtonI.Size = New System.Drawing.Size(42, 42)
        Me.ButtonI.TabIndex = 86
        Me.ButtonI.Text = "I"
        Me.ButtonI.UseVisualStyleBackColor = True
        '
        'ButtonU
        '
        Me.ButtonU.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonU.Location = New System.Drawing.Point(368, 51)
        Me.ButtonU.Name = "ButtonU"
        Me.ButtonU.Size = New System.Drawing.Size(42, 42)
        Me.ButtonU.TabIndex = 85
        Me.ButtonU.Text = "U"
        Me.ButtonU.UseVisualStyleBackColor = True
        '
        'ButtonY
        '
        Me.ButtonY.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonY.Location = New System.Drawing.Point(320, 51)
        Me.ButtonY.Name = "ButtonY"
        Me.ButtonY.Size = New System.Drawing.Size(42, 42)
        Me.ButtonY.TabIndex = 84
        Me.ButtonY.Text = "Y"
        Me.ButtonY.UseVisualStyleBackColor = True
        '
        'ButtonT
        '
        Me.ButtonT.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonT.Location = New System.Drawing.Point(272, 51)
        Me.ButtonT.Name = "ButtonT"
        Me.ButtonT.Size = New System.Drawing.Size(42, 42)
        Me.ButtonT.TabIndex = 83
        Me.ButtonT.Text = "T"
        Me.ButtonT.UseVisualStyleBackColor = True
        '
        'ButtonR
        '
        Me.ButtonR.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonR.Location = New System.Drawing.Point(224, 51)
        Me.ButtonR.Name = "ButtonR"
        Me.ButtonR.Size = New System.Drawing.Size(42, 42)
        Me.ButtonR.TabIndex = 82
        Me.ButtonR.Text = "R"
        Me.ButtonR.UseVisualStyleBackColor = True
        '
        'ButtonE
        '
        Me.ButtonE.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonE.Location = New System.Drawing.Point(176, 51)
        Me.ButtonE.Name = "ButtonE"
        Me.ButtonE.Size = New System.Drawing.Size(42, 42)
        Me.ButtonE.TabIndex = 81
        Me.ButtonE.Text = "E"
        Me.ButtonE.UseVisualStyleBackColor = True
        '
        'ButtonEnter
        '
        Me.ButtonEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEnter.Location = New System.Drawing.Point(634, 99)
        Me.ButtonEnter.Name = "ButtonEnter"
        Me.ButtonEnter.Size = New System.Drawing.Size(110, 42)
        Me.ButtonEnter.TabIndex = 80
        Me.ButtonEnter.Text = "enter"
        Me.ButtonEnter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonEnter.UseVisualStyleBackColor = True
        '
        'ButtonBackslash
        '
        Me.ButtonBackslash.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBackslash.Location = New System.Drawing.Point(656, 51)
        Me.ButtonBackslash.Name = "ButtonBackslash"
        Me.ButtonBackslash.Size = New System.Drawing.Size(88, 42)
        Me.ButtonBackslash.TabIndex = 79
        Me.ButtonBackslash.Text = "\"
        Me.ButtonBackslash.UseVisualStyleBackColor = True
        '
        'Buttontab
        '
        Me.Buttontab.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttontab.Location = New System.Drawing.Point(4, 51)
        Me.Buttontab.Name = "Buttontab"
        Me.Buttontab.Size = New System.Drawing.Size(64, 42)
        Me.Buttontab.TabIndex = 78
        Me.Buttontab.Text = "tab"
        Me.Buttontab.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Buttontab.UseVisualStyleBackColor = True
        '
        'ButtonW
        '
        Me.ButtonW.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonW.Location = New System.Drawing.Point(128, 51)
        Me.ButtonW.Name = "ButtonW"
        Me.ButtonW.Size = New System.Drawing.Size(42, 42)
        Me.ButtonW.TabIndex = 77
        Me.ButtonW.Text = "W"
        Me.ButtonW.UseVisualStyleBackColor = True
        '
        'ButtonQ
        '
        Me.ButtonQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonQ.Location = New System.Drawing.Point(80, 51)
        Me.ButtonQ.Name = "ButtonQ"
        Me.ButtonQ.Size = New System.Drawing.Size(42, 42)
        Me.ButtonQ.TabIndex = 76
        Me.ButtonQ.Text = "Q"
        Me.ButtonQ.UseVisualStyleBackColor = True
        '
        'ButtonBackspace
        '
        Me.ButtonBackspace.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBackspace.Location = New System.Drawing.Point(634, 3)
        Me.ButtonBackspace.Name = "ButtonBackspace"
        Me.ButtonBackspace.Size = New System.Drawing.Size(110, 42)
        Me.ButtonBackspace.TabIndex = 75
        Me.ButtonBackspace.Text = "backspace"
        Me.ButtonBackspace.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonBackspace.UseVisualStyleBackColor = True
        '
        'Buttonequals
        '
        Me.Buttonequals.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonequals.Location = New System.Drawing.Point(586, 3)
        Me.Buttonequals.Name = "Buttonequals"
        Me.Buttonequals.Size = New System.Drawing.Size(42, 42)
        Me.Buttonequals.TabIndex = 74
        Me.Buttonequals.Text = "="
        Me.Buttonequals.UseVisualStyleBackColor = True
        '
        'ButtonMinus
        '
        Me.ButtonMinus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMinus.Location = New System.Drawing.Point(538, 3)
        Me.ButtonMinus.Name = "ButtonMinus"
        Me.ButtonMinus.Size = New System.Drawing.Size(42, 42)
        Me.ButtonMinus.TabIndex = 73
        Me.ButtonMinus.Text = "-"
        Me.ButtonMinus.UseVisualStyleBackColor = True
        '
        'ButtonZero
        '
        Me.ButtonZero.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonZero.Location = New System.Drawing.Point(490, 3)
        Me.ButtonZero.Name = "ButtonZero"
        Me.ButtonZero.Size = New System.Drawing.Size(42, 42)
        Me.ButtonZero.TabIndex = 72
        Me.ButtonZero.Text = "0"
        Me.ButtonZero.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(442, 3)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(42, 42)
        Me.Button9.TabIndex = 71
        Me.Button9.Text = "9"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(394, 3)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(42, 42)
        Me.Button8.TabIndex = 70
        Me.Button8.Text = "8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(346, 3)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(42, 42)
        Me.Button7.TabIndex = 69
        Me.Button7.Text = "7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(298, 3)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(42, 42)
        Me.Button6.TabIndex = 68
        Me.Button6.Text = "6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(250, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(42, 42)
        Me.Button5.TabIndex = 67
        Me.Button5.Text = "5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(202, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(42, 42)
        Me.Button4.TabIndex = 66
        Me.Button4.Text = "4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(154, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(42, 42)
        Me.Button3.TabIndex = 65
        Me.Button3.Text = "3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(106, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(42, 42)
        Me.Button2.TabIndex = 64
        Me.Button2.Text = "2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(58, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(42, 42)
        Me.Button1.TabIndex = 63
        Me.Button1.Text = "1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Buttontilde
        '
        Me.Buttontilde.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttontilde.Location = New System.Drawing.Point(4, 3)
        Me.Buttontilde.Name = "Buttontilde"
        Me.Buttontilde.Size = New System.Drawing.Size(42, 42)
        Me.Buttontilde.TabIndex = 62
        Me.Buttontilde.Text = "`"
        Me.Buttontilde.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.ButtonNumEnter)
        Me.Panel3.Controls.Add(Me.ButtonNum0)
        Me.Panel3.Controls.Add(Me.ButtonNumPeriod)
        Me.Panel3.Controls.Add(Me.ButtonNum3)
        Me.Panel3.Controls.Add(Me.ButtonNum1)
        Me.Panel3.Controls.Add(Me.ButtonNum2)
        Me.Panel3.Controls.Add(Me.ButtonNum6)
        Me.Panel3.Controls.Add(Me.ButtonNum5)
        Me.Panel3.Controls.Add(Me.ButtonNum4)
        Me.Panel3.Controls.Add(Me.ButtonNumPlus)
        Me.Panel3.Controls.Add(Me.ButtonNum9)
        Me.Panel3.Controls.Add(Me.ButtonNum8)
        Me.Panel3.Controls.Add(Me.ButtonNumMinus)
        Me.Panel3.Controls.Add(Me.ButtonNumMult)
        Me.Panel3.Controls.Add(Me.ButtonNumDiv)
        Me.Panel3.Controls.Add(Me.ButtonNum7)
        Me.Panel3.Controls.Add(Me.ButtonNumLock)
        Me.Panel3.Location = New System.Drawing.Point(770, 106)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(224, 260)
        Me.Panel3.TabIndex = 79
        '
        'ButtonNumEnter
        '
        Me.ButtonNumEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNumEnter.Location = New System.Drawing.Point(170, 147)
        Me.ButtonNumEnter.Name = "ButtonNumEnter"
        Me.ButtonNumEnter.Size = New System.Drawing.Size(50, 104)
        Me.ButtonNumEnter.TabIndex = 91
        Me.ButtonNumEnter.Text = "Enter"
        Me.ButtonNumEnter.UseVisualStyleBackColor = True
        '
        'ButtonNum0
        '
        Me.ButtonNum0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNum0.Location = New System.Drawing.Point(3, 209)
        Me.ButtonNum0.Name = "ButtonNum0"
        Me.ButtonNum0.Size = New System.Drawing.Size(105, 42)
        Me.ButtonNum0.TabIndex = 90
        Me.ButtonNum0.Text = "0"
        Me.ButtonNum0.UseVisualStyleBackColor = True
        '
        'ButtonNumPeriod
        '
        Me.ButtonNumPeriod.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNumPeriod.Location = New System.Drawing.Point(114, 209)
        Me.ButtonNumPeriod.Name = "ButtonNumPeriod"
        Me.ButtonNumPeriod.Size = New System.Drawing.Size(50, 42)
        Me.ButtonNumPeriod.TabIndex = 89
        Me.ButtonNumPeriod.Text = "."
        Me.ButtonNumPeriod.UseVisualStyleBackColor = True
        '
        'ButtonNum3
        '
        Me.ButtonNum3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNum3.Location = New System.Drawing.Point(114, 147)
        Me.ButtonNum3.Name = "ButtonNum3"
        Me.ButtonNum3.Size = New System.Drawing.Size(50, 42)
        Me.ButtonNum3.TabIndex = 88
        Me.ButtonNum3.Text = "3"
        Me.ButtonNum3.UseVisualStyleBackColor = True
        '
        'ButtonNum1
        '
        Me.ButtonNum1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNum1.Location = New System.Drawing.Point(3, 147)
        Me.ButtonNum1.Name = "ButtonNum1"
        Me.ButtonNum1.Size = New System.Drawing.Size(50, 42)
        Me.ButtonNum1.TabIndex = 87
        Me.ButtonNum1.Text = "1"
        Me.ButtonNum1.UseVisualStyleBackColor = True
        '
        'ButtonNum2
        '
        Me.ButtonNum2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNum2.Location = New System.Drawing.Point(59, 147)
        Me.ButtonNum2.Name = "ButtonNum2"
        Me.ButtonNum2.Size = New System.Drawing.Size(50, 42)
        Me.ButtonNum2.TabIndex = 86
        Me.ButtonNum2.Text = "2"
        Me.ButtonNum2.UseVisualStyleBackColor = True
        '
        'ButtonNum6
        '
        Me.ButtonNum6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNum6.Location = New System.Drawing.Point(114, 99)
        Me.ButtonNum6.Name = "ButtonNum6"
        Me.ButtonNum6.Size = New System.Drawing.Size(50, 42)
        Me.ButtonNum6.TabIndex = 85
        Me.ButtonNum6.Text = "6"
        Me.ButtonNum6.UseVisualStyleBackColor = True
        '
        'ButtonNum5
        '
        Me.ButtonNum5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNum5.Location = New System.Drawing.Point(59, 99)
        Me.ButtonNum5.Name = "ButtonNum5"
        Me.ButtonNum5.Size = New System.Drawing.Size(50, 42)
        Me.ButtonNum5.TabIndex = 84
        Me.ButtonNum5.Text = "5"
        Me.ButtonNum5.UseVisualStyleBackColor = True
        '
        'ButtonNum4
        '
        Me.ButtonNum4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNum4.Location = New System.Drawing.Point(3, 99)
        Me.ButtonNum4.Name = "ButtonNum4"
        Me.ButtonNum4.Size = New System.Drawing.Size(50, 42)
        Me.ButtonNum4.TabIndex = 83
        Me.ButtonNum4.Text = "4"
        Me.ButtonNum4.UseVisualStyleBackColor = True
        '
        'ButtonNumPlus
        '
        Me.ButtonNumPlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNumPlus.Location = New System.Drawing.Point(170, 51)
        Me.ButtonNumPlus.Name = "ButtonNumPlus"
        Me.ButtonNumPlus.Size = New System.Drawing.Size(50, 90)
        Me.ButtonNumPlus.TabIndex = 82
        Me.ButtonNumPlus.Text = "+"
        Me.ButtonNumPlus.UseVisualStyleBackColor = True
        '
        'ButtonNum9
        '
        Me.ButtonNum9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNum9.Location = New System.Drawing.Point(114, 51)
        Me.ButtonNum9.Name = "ButtonNum9"
        Me.ButtonNum9.Size = New System.Drawing.Size(50, 42)
        Me.ButtonNum9.TabIndex = 81
        Me.ButtonNum9.Text = "9"
        Me.ButtonNum9.UseVisualStyleBackColor = True
        '
        'ButtonNum8
        '
        Me.ButtonNum8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNum8.Location = New System.Drawing.Point(59, 51)
        Me.ButtonNum8.Name = "ButtonNum8"
        Me.ButtonNum8.Size = New System.Drawing.Size(50, 42)
        Me.ButtonNum8.TabIndex = 80
        Me.ButtonNum8.Text = "8"
        Me.ButtonNum8.UseVisualStyleBackColor = True
        '
        'ButtonNumMinus
        '
        Me.ButtonNumMinus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNumMinus.Location = New System.Drawing.Point(170, 3)
        Me.ButtonNumMinus.Name = "ButtonNumMinus"
        Me.ButtonNumMinus.Size = New System.Drawing.Size(50, 42)
        Me.ButtonNumMinus.TabIndex = 79
        Me.ButtonNumMinus.Text = "-"
        Me.ButtonNumMinus.UseVisualStyleBackColor = True
        '
        'ButtonNumMult
        '
        Me.ButtonNumMult.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNumMult.Location = New System.Drawing.Point(114, 3)
        Me.ButtonNumMult.Name = "ButtonNumMult"
        Me.ButtonNumMult.Size = New System.Drawing.Size(50, 42)
        Me.ButtonNumMult.TabIndex = 78
        Me.ButtonNumMult.Text = "*"
        Me.ButtonNumMult.UseVisualStyleBackColor = True
        '
        'ButtonNumDiv
        '
        Me.ButtonNumDiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNumDiv.Location = New System.Drawing.Point(59, 3)
        Me.ButtonNumDiv.Name = "ButtonNumDiv"
        Me.ButtonNumDiv.Size = New System.Drawing.Size(50, 42)
        Me.ButtonNumDiv.TabIndex = 77
        Me.ButtonNumDiv.Text = "/"
        Me.ButtonNumDiv.UseVisualStyleBackColor = True
        '
        'ButtonNum7
        '
        Me.ButtonNum7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNum7.Location = New System.Drawing.Point(3, 51)
        Me.ButtonNum7.Name = "ButtonNum7"
        Me.ButtonNum7.Size = New System.Drawing.Size(50, 42)
        Me.ButtonNum7.TabIndex = 76
        Me.ButtonNum7.Text = "7"
        Me.ButtonNum7.UseVisualStyleBackColor = True
        '
        'ButtonNumLock
        '
        Me.ButtonNumLock.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNumLock.Location = New System.Drawing.Point(3, 3)
        Me.ButtonNumLock.Name = "ButtonNumLock"
        Me.ButtonNumLock.Size = New System.Drawing.Size(50, 42)
        Me.ButtonNumLock.TabIndex = 75
        Me.ButtonNumLock.Text = "Num" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lock"
        Me.ButtonNumLock.UseVisualStyleBackColor = True
        '
        'PrintDocument1
        '
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.ShowIcon = False
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'InitCounterButton
        '
        Me.InitCounterButton.Location = New System.Drawing.Point(801, 568)
        Me.InitCounterButton.Name = "InitCounterButton"
        Me.InitCounterButton.Size = New System.Drawing.Size(34, 28)
        Me.InitCounterButton.TabIndex = 81
        Me.InitCounterButton.Text = "init"
        Me.InitCounterButton.UseVisualStyleBackColor = True
        Me.InitCounterButton.Visible = False
        '
        'StartForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1006, 645)
        Me.Controls.Add(Me.InitCounterButton)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.NameDisplay)
        Me.Controls.Add(Me.DateTimeLabel)
        Me.Controls.Add(Me.RepeatLabel)
        Me.Controls.Add(Me.ExNoLabel)
        Me.Controls.Add(Me.Registration)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DisplayExercise)
        Me.Controls.Add(Me.finishTypingButton)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "StartForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Touch Typing"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Registration.ResumeLayout(False)
        Me.Registration.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
