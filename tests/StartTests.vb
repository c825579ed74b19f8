Imports Touch

''' <summary>
''' Touch's start, its evaluation gate, About, Help, Show Me, the options and the configuration.
''' </summary>
Public Class StartTests
    Inherits TouchSession

    ''' <summary>
    ''' The first start opens registration from the gate, cancels it, goes on evaluating and counts
    ''' one use out of ten. The course title, the welcome text and the default options then show on
    ''' the main form.
    ''' </summary>
    <Fact>
    Public Sub Start_OffersRegistrationGoesOnEvaluatingLoadsTheCourseAndShowsTheWelcome()
        Ui.Answer(Sub(f)
                      ' RegisterButton opens the registration dialog, which the second answer
                      ' cancels; control then returns here to choose Evaluate.
                      Ui.Click("RegisterButton")(f)
                      Ui.Click("EvaluateButton")(f)
                  End Sub, Ui.Click("CancelButn"))
        ' Shown directly rather than through Start, because Start queues its own Evaluate answer
        ' ahead of these.
        Dim form As StartForm = Touch.My.MyProject.Forms.StartForm
        form.Show()
        Ui.Settle()
        Assert.Equal(1, Touch.My.MySettings.Default.UsageCount1)
        Assert.True(Evaluation)
        Assert.StartsWith("Evaluating TOUCH.  You have used this software 1/10 times.", form.RegistrationLabel.Text)
        Assert.Equal("Touch Typing - Using Course01 - Home keys, upper case and numbers", form.Text)
        Assert.StartsWith("Welcome.", form.InstructionsTextBox.Text)
        Assert.True(form.ConfigurationOptionsToolStripMenuItem.Enabled)
        Assert.True(form.MnuBeepOnError.Checked)
    End Sub

    ''' <summary>
    ''' Each of the first ten starts raises the count shown. The eleventh reports the expiry and
    ''' opens registration, where each refused key shows a message. Cancel then closes Touch without
    ''' raising the count.
    ''' </summary>
    <Fact>
    Public Sub Gate_TenStartsRunThenTheKeyIsAskedForRefusedAndCancelCloses()
        For count = 1 To 10
            Dim form = Start()
            Assert.Contains(" " & count & "/10 times.", form.RegistrationLabel.Text)
            form.Close()
        Next
        ' The first OK is for the expiry message, and the last two for the two refusals that the
        ' registration handler brings about.
        Ui.Answer(Ui.OK, Sub(f)
                             Ui.Enter("KeyTextBox", "", "RegisterButton")(f)
                             Ui.Enter("KeyTextBox", "TOUCH-2026-0001", "RegisterButton")(f)
                             Ui.Click("CancelButn")(f)
                         End Sub, Ui.OK, Ui.OK)
        Dim expired As StartForm = Touch.My.MyProject.Forms.StartForm
        expired.Show()
        Ui.Settle()
        Assert.True(expired.IsDisposed)
        Assert.StartsWith("Your evaluation period of 10 attempts has expired.", Ui.Messages(0))
        Assert.StartsWith("The registration key is invalid.", Ui.Messages(1))
        Assert.StartsWith("The registration key is invalid.", Ui.Messages(2))
        ' No refused key leaves a Register folder behind.
        Assert.False(Directory.Exists(RegisterFolder))
        ' The expired start does not raise the count past 10.
        Assert.Equal(10, Touch.My.MySettings.Default.UsageCount1)
    End Sub

    ''' <summary>
    ''' A Register file whose code isn't accepted makes the start show one message and dispose the
    ''' form.
    ''' </summary>
    <Fact>
    Public Sub Gate_ARefusedRegistrationCodeClosesTouch()
        Directory.CreateDirectory(RegisterFolder)
        File.WriteAllText(Path.Combine(RegisterFolder, "Register"), "ABCD-EFGH-IJKL")
        Ui.Answer(Ui.OK)
        Dim form As StartForm = Touch.My.MyProject.Forms.StartForm
        form.Show()
        Ui.Settle()
        Assert.True(form.IsDisposed)
        Assert.StartsWith("The product registration key is invalid.", Ui.Messages.Single)
    End Sub

    ''' <summary>
    ''' Both About items show the registration code line, open registration (answered with Cancel)
    ''' and try to open the link.
    ''' </summary>
    <Fact>
    Public Sub About_ShowsTheEvaluationOpensRegistrationAndTheVendorsAddress()
        Dim form = Start()
        For Each item As ToolStripItem In {form.AboutTouchToolStripMenuItem, form.AboutToolStripMenuItem}
            Dim code As String = Nothing, link As Exception = Nothing
            Ui.Answer(Sub(f)
                          Dim about As AboutForm = CType(f, AboutForm)
                          code = about.RegCodeLabel.Text
                          ' RegisterButton is not visible, so its click is raised through OnClick
                          ' rather than PerformClick.
                          Ui.Raise(about.RegisterButton, "OnClick", EventArgs.Empty)   ' the designer hides it
                          ' The link click throws, and Record.Exception keeps it for the type
                          ' check below.
                          link = Record.Exception(Sub() Ui.Raise(about.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(about.LinkLabel1.Links(0))))
                          about.OKButton.PerformClick()
                      End Sub, Ui.Click("CancelButn"))
            item.PerformClick()
            Ui.Settle()
            Assert.Equal("Registration Code: Evaluation Period Active", code)
            ' Mono starts no opener for a web address: the request reaches it and is refused.
            Assert.IsType(Of ComponentModel.Win32Exception)(link.InnerException)
        Next
    End Sub

    ''' <summary>
    ''' Both help items open the quick help form; the documentation item asks the system to open the
    ''' PDF, and that request throws here.
    ''' </summary>
    <Fact>
    Public Sub Help_ShowsQuickHelpAndAsksTheSystemToOpenTheDocumentation()
        Dim form = Start()
        For Each item As ToolStripItem In {form.HelpDocumentToolStripMenuItem, form.QuickHelpToolStripMenuItem}
            Dim help As String = Nothing
            Ui.Answer(Sub(f)
                          help = CType(f, QuickHelpForm).HelpLabel.Text
                          Ui.Click("OKButton")(f)
                      End Sub)
            item.PerformClick()
            Ui.Settle()
            Assert.StartsWith("Place your fingers on the home keys", help)
        Next
        ' Mono starts no opener for a document: the request for Touch80.pdf reaches it and is refused.
        Assert.True(File.Exists(Path.Combine(Folder, "Touch80.pdf")))
        ' No answer is queued: the exception comes straight out of the click handler.
        Assert.Throws(Of ComponentModel.Win32Exception)(Sub() form.DocumentationToolStripMenuItem.PerformClick())
    End Sub

    ''' <summary>
    ''' Show Me's form starts on page 1. Four Nexts reach page 4 and wrap to 1, and Previous from
    ''' page 1 wraps to 4.
    ''' </summary>
    <Fact>
    Public Sub ShowMe_ShowsFourPagesAndWrapsBothWays()
        Dim form = Start()
        Dim pages As New List(Of Integer)
        Ui.Answer(Sub(f)
                      Dim fingers As ShowFingersForm = CType(f, ShowFingersForm)
                      ' The page number is the position of the visible text box plus one, with 100
                      ' added when the picture is missing, so a page shown without its image
                      ' cannot pass as 1 to 4.
                      Dim page = Function() Array.FindIndex({fingers.TextBox1, fingers.TextBox2, fingers.TextBox3, fingers.TextBox4}, Function(t) t.Visible) + 1 +
                                            If(fingers.PictureBox1.Image Is Nothing, 100, 0)
                      pages.Add(page())
                      For turn = 1 To 4
                          fingers.NextButton.PerformClick()
                          pages.Add(page())
                      Next
                      fingers.PreviousButton.PerformClick()
                      pages.Add(page())
                      fingers.CloseButton.PerformClick()
                  End Sub)
        form.ShowMe.PerformClick()
        Ui.Settle()
        Assert.Equal({1, 2, 3, 4, 1, 4}, pages)
    End Sub

    ''' <summary>
    ''' Each option flips with a click: beep and clock go off and come back on, while Advanced stays
    ''' checked.
    ''' </summary>
    <Fact>
    Public Sub Options_AdvancedBeepOnErrorAndClockToggle()
        Dim form = Start()
        form.AdvOption.PerformClick()
        form.MnuBeepOnError.PerformClick()
        form.mnuClockOpt.PerformClick()
        Assert.True(form.AdvOption.Checked)
        Assert.False(BeepOnError)
        Assert.False(form.DateTimeLabel.Visible)
        form.mnuClockOpt.PerformClick()
        form.MnuBeepOnError.PerformClick()
        Assert.True(BeepOnError)
        Assert.True(form.DateTimeLabel.Visible)
        ' Waits over a second so the clock label has had time to be written before its text is
        ' read.
        Ui.Wait(1100)
        Assert.Contains(Now.Year.ToString, form.DateTimeLabel.Text)
    End Sub

    ''' <summary>
    ''' The menu item starts TouchConfig as its own process; the test finds it by its command line
    ''' and kills it. TouchConfig's form, run in this process, then saves a Touch.ini that the next
    ''' start obeys.
    ''' </summary>
    <Fact>
    Public Sub ConfigurationOptions_StartsTouchConfigWhoseIniIsReadAtTheNextStart()
        Dim form = Start()
        ' Process ids from before the click; any id not in this list afterwards is a process the
        ' click started.
        Dim before = Process.GetProcesses().Select(Function(p) p.Id).ToList()
        form.ConfigurationOptionsToolStripMenuItem.PerformClick()
        Ui.Wait(1000)   ' till the new process runs mono
        Dim started = Process.GetProcesses().Where(Function(p) Not before.Contains(p.Id)).ToList()
        ' /proc/<id>/cmdline holds the command line of a running process on Linux, where a .exe
        ' shows up as an argument.
        Dim runsTouchConfig As Boolean = started.Any(Function(p) File.ReadAllText("/proc/" & p.Id & "/cmdline").Contains("TouchConfig.exe"))
        ' Every new process is killed, found or not, so none outlives the test.
        started.ForEach(Sub(p) p.Kill())
        Assert.True(runsTouchConfig)
        form.Close()

        Dim config As TouchConfig.TouchConfigForm = TouchConfig.My.MyProject.Forms.TouchConfigForm
        config.Show()
        Ui.Raise(config.PictureBox1, "OnClick", EventArgs.Empty)
        config.UsageModeComboBox.Text = "Public"
        config.CrsListBox.SelectedItem = "Course02"
        config.RepeatNumNumericUpDown.Value = 2
        config.SaveButton.PerformClick()
        form = Start()
        ' Public mode turns off both configuration and course change in the main menu.
        Assert.False(form.ConfigurationOptionsToolStripMenuItem.Enabled)
        Assert.False(form.NewCourseToolStripMenuItem.Enabled)
        Assert.Equal("Touch Typing - Using Course02 - Short words", form.Text)
        Assert.Equal(2, RepeatNum)
    End Sub
End Class
