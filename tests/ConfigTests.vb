Imports TouchConfig

''' <summary>
''' TouchConfig's jobs, each through TouchConfigForm as the program shows it, on a Touch.ini in
''' the program folder.
''' </summary>
Public Class ConfigTests
    Implements IDisposable

    ''' <summary>
    ''' Folder is the program folder, so IniFile is the same Touch.ini path that the form's load and
    ''' save build from Application.StartupPath.
    ''' </summary>
    Private ReadOnly Folder As String = Application.StartupPath
    Private ReadOnly IniFile As String = Path.Combine(Folder, "Touch.ini")

    ''' <summary>
    ''' xUnit makes a new instance for each test, so this runs before every test. With Touch.ini
    ''' deleted, a test that writes no lines opens the form with no file, and every field keeps its
    ''' designer value.
    ''' </summary>
    Public Sub New()
        File.Delete(IniFile)
        Ui.Messages.Clear()
    End Sub

    ''' <summary>
    ''' Runs after each test and deletes Touch.ini again, so a file saved by one test never reaches
    ''' the next.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.EndForms(TouchConfig.My.MyProject.Forms)
        File.Delete(IniFile)
    End Sub

    ''' <summary>
    ''' Lines are written only when at least one is given, so Open() keeps whatever file the test
    ''' set up, or none. The form is the default instance, and its Load reads Touch.ini when it is
    ''' first shown.
    ''' </summary>
    Private Function Open(ByVal ParamArray iniLines() As String) As TouchConfigForm
        If iniLines.Length > 0 Then File.WriteAllLines(IniFile, iniLines)
        Dim form As TouchConfigForm = TouchConfig.My.MyProject.Forms.TouchConfigForm
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub Open_ReadsTheShippedTouchIniIntoTheFieldsAndSelectsTheCourse()
        ' The shipped file holds relative paths such as ".\Courses", and the loader keeps them as
        ' written because none ends with a backslash.
        File.Copy(Path.Combine(Folder, "Shipped", "Touch.ini"), IniFile)
        Dim form = Open()
        Ui.Settle()
        Assert.Equal("Private", form.UsageModeComboBox.Text)
        Assert.Equal(1D, form.RepeatNumNumericUpDown.Value)
        Assert.True(form.BeepOnErrorCheckBox.Checked)
        Assert.False(form.ForceLoginCheckBox.Checked)
        Assert.Equal("Beep1", form.SoundComboBox.Text)
        Assert.Equal(".\Courses", form.CoursesPathTextBox.Text)
        Assert.Equal(".\Tests", form.TestsPathTextBox.Text)
        Assert.Equal(".\Data", form.DataPathTextBox.Text)
        ' Directory.GetFiles returns files in no fixed order, so the names are sorted before the
        ' comparison.
        Assert.Equal({"Course01", "Course02"}, form.CrsListBox.Items.Cast(Of String).OrderBy(Function(s) s))
        Assert.Equal("Course01", form.CrsListBox.SelectedItem)
    End Sub

    <Fact>
    Public Sub Open_FirstLineOfAKeyOutOfRangeRepeatEmptyFlagAndSoundFileRules()
        Dim wav As String = Path.Combine(Folder, "Chime.wav")
        File.WriteAllBytes(wav, New Byte() {0})
        ' RepeatNumber=11 is outside 1 to 10, so it falls back to 1. "No" does not start with Y,
        ' so BeepOnError is cleared. The second UsageMode line is never read, because GetIniString
        ' stops at the first match.
        Dim form = Open("UsageMode=Public", "CourseName=course02", "RepeatNumber=11", "BeepOnError=No", "ForceLogin=",
                        "Sound=" & wav, "CoursesPath=" & Folder & "\Courses\", "UsageMode=Private")
        Ui.Settle()
        Assert.Equal("Public", form.UsageModeComboBox.Text)   ' the first of two UsageMode lines
        Assert.Equal(1D, form.RepeatNumNumericUpDown.Value)
        Assert.False(form.BeepOnErrorCheckBox.Checked)
        Assert.True(form.ForceLoginCheckBox.Checked)   ' an empty value keeps the default
        ' Chime.wav is a one-byte file. Only its existence matters, since the loader keeps any
        ' Sound path for which File.Exists is true.
        Assert.Equal(wav, form.SoundFileTextBox.Text)
        Assert.Equal(Folder & "\Courses", form.CoursesPathTextBox.Text)   ' trailing backslash dropped
        ' "course02" selects the listed "Course02" because the match ignores case.
        Assert.Equal("Course02", form.CrsListBox.SelectedItem)
        ' With no TestsPath line, GetIniString returns Nothing rather than an empty string.
        Assert.Null(GetIniString("TestsPath=", IniFile))
    End Sub

    <Fact>
    Public Sub Picture_SetsEveryFieldToItsDefault()
        Dim form = Open()
        ' Each field is first moved away from its default, so every assert below shows that the
        ' picture click reset it.
        form.UsageModeComboBox.Text = "Public"
        form.RepeatNumNumericUpDown.Value = 5
        form.ForceLoginCheckBox.Checked = True
        form.BeepOnErrorCheckBox.Checked = False
        Ui.Raise(form.PictureBox1, "OnClick", EventArgs.Empty)
        Ui.Settle()
        Assert.Equal("Private", form.UsageModeComboBox.Text)
        Assert.Equal(1D, form.RepeatNumNumericUpDown.Value)
        Assert.True(form.BeepOnErrorCheckBox.Checked)
        Assert.False(form.ForceLoginCheckBox.Checked)
        Assert.Equal(Folder & "\Data", form.DataPathTextBox.Text)
        Assert.Equal(Folder & "\Courses", form.CoursesPathTextBox.Text)
        Assert.Equal(Folder & "\Tests", form.TestsPathTextBox.Text)
        Assert.Equal("Beep2", form.SoundComboBox.Text)
        ' Course01 can be selected only because the reset's new courses path refilled the list,
        ' through TextChanged, from a folder holding that file.
        Assert.Equal("Course01", form.CrsListBox.SelectedItem)
    End Sub

    <Fact>
    Public Sub Save_WritesEveryFieldInTheFormTouchReadsAndCloses()
        Dim form = Open()
        Ui.Raise(form.PictureBox1, "OnClick", EventArgs.Empty)
        form.RepeatNumNumericUpDown.Value = 4
        form.ForceLoginCheckBox.Checked = True
        ' Save builds its path from appStartPath, and Load does not, so only Save is sent to a
        ' folder that does not exist. FileOpen fails, and Save reports the error and returns
        ' before closing.
        form.appStartPath = Path.Combine(Folder, "Missing")   ' a program folder that cannot be written
        Ui.Answer(Ui.OK)
        form.SaveButton.PerformClick()
        Ui.Settle()
        Assert.Contains("Touch.ini", Ui.Messages.Single)
        Assert.False(form.IsDisposed)
        form.appStartPath = Folder
        form.SaveButton.PerformClick()
        Ui.Settle()
        ' Closing a form that was opened with Show also disposes it.
        Assert.True(form.IsDisposed)
        ' The reset left the file box empty, so Sound comes from the combo box as Beep2. The
        ' CourseName line is written only because the reset selected a course.
        Assert.Equal({"[Touch Typing Options]", "UsageMode=Private", "CourseName=Course01", "RepeatNumber=4",
                      "BeepOnError=Y", "ForceLogin=Y", "Sound=Beep2", "'Course Files", "CoursesPath=" & Folder & "\Courses",
                      "'Test Files", "TestsPath=" & Folder & "\Tests", "'Student Data Files", "StudentDataPath=" & Folder & "\Data"},
                     File.ReadAllLines(IniFile))
    End Sub

    <Fact>
    Public Sub Cancel_ClosesAndWritesNothing()
        Dim form = Open()
        Ui.Raise(form.PictureBox1, "OnClick", EventArgs.Empty)
        ' Cancel never writes, so the Touch.ini deleted by the constructor must still be absent.
        form.CancelButn.PerformClick()
        Ui.Settle()
        Assert.True(form.IsDisposed)
        Assert.False(File.Exists(IniFile))
    End Sub

    <Fact>
    Public Sub FolderAndSoundButtons_PickAFolderAndAWavFile()
        Dim wav As String = Path.Combine(Folder, "Chime.wav")
        File.WriteAllBytes(wav, New Byte() {0})
        Dim form = Open()
        For Each pick In {New With {.Button = form.CoursesPathButton, .Box = form.CoursesPathTextBox, .Folder = "Courses"},
                          New With {.Button = form.TestPathButton, .Box = form.TestsPathTextBox, .Folder = "Tests"},
                          New With {.Button = form.DataPathButton, .Box = form.DataPathTextBox, .Folder = "Courses"}}
            ' Each box is set first because its button seeds the dialog's SelectedPath from that
            ' box's text.
            pick.Box.Text = Folder
            Ui.Answer(Ui.PickFolder(Path.Combine(Folder, pick.Folder)))
            pick.Button.PerformClick()
            Ui.Settle()
            Assert.Equal(Path.Combine(Folder, pick.Folder), pick.Box.Text)
        Next
        Ui.Answer(Sub(f)
                      f.Controls.OfType(Of ComboBox).First(Function(c) c.Location.Y = f.Controls.OfType(Of Label).First(Function(l) l.Text = "File name:").Location.Y).Text = wav
                      Ui.Click("Open")(f)
                  End Sub)
        form.SoundPathButton.PerformClick()
        Ui.Settle()
        Assert.Equal(wav, form.SoundFileTextBox.Text)
        ' Picking a file blanks the combo box, which sends both Save and Test Sound to the file
        ' path.
        Assert.Equal("", form.SoundComboBox.Text)
    End Sub

    <Fact>
    Public Sub NewCoursesPath_RefillsTheListOrSaysItIsNotFound()
        Dim other As String = Path.Combine(Folder, "OtherCourses")
        Directory.CreateDirectory(other)
        ' The file has no extension. GetFiles lists every file, so it appears as "Typing3".
        File.WriteAllText(Path.Combine(other, "Typing3"), "Typing3")
        Dim form = Open()
        ' Moving from the default folder to another one shows that the list is cleared and
        ' refilled, not added to.
        form.CoursesPathTextBox.Text = Folder & "\Courses"
        form.CoursesPathTextBox.Text = other
        Assert.Equal({"Typing3"}, form.CrsListBox.Items.Cast(Of String))
        Ui.Answer(Ui.OK)
        ' The box has no focus here, so the missing folder is reported.
        form.CoursesPathTextBox.Text = Folder & "\Missing"
        Ui.Settle()
        Assert.StartsWith("Courses location " & Folder & "\Missing not found", Ui.Messages.Single)
        ' With focus in the box, typed partial paths such as Folder & "\C" are not reported. The
        ' list refills each time the text names an existing folder.
        form.CoursesPathTextBox.Focus()
        form.CoursesPathTextBox.Text = Folder
        For Each typed As Char In "\Courses"   ' typed in the box: the paths on the way are not reported
            form.CoursesPathTextBox.AppendText(typed)
        Next
        Ui.Settle()
        Assert.Equal({"Course01", "Course02"}, form.CrsListBox.Items.Cast(Of String).OrderBy(Function(s) s))
        Assert.Single(Ui.Messages)
    End Sub

    <Fact>
    Public Sub TestSound_PlaysEachSoundAndTheChosenFile()
        Dim wav As String = Path.Combine(Folder, "Chosen.wav")
        ' The embedded Incorrect sound is copied to disk so that the file branch of Test Sound has
        ' a real wav to play.
        Using stream = TouchConfig.My.Resources.Incorrect, copy = File.Create(wav)
            stream.CopyTo(copy)
        End Using
        Dim form = Open()
        For Each sound In {"Beep1", "Beep2", "Incorrect.wav"}
            form.SoundComboBox.Text = sound
            form.TestSoundButton.PerformClick()
        Next
        form.SoundFileTextBox.Text = wav
        ' A blank combo box sends Test Sound to its file branch, which plays the file only if it
        ' exists.
        form.SoundComboBox.Text = ""
        form.TestSoundButton.PerformClick()
        ' There are no asserts, so the test passes as long as none of the clicks throws.
        Ui.Settle()
    End Sub
End Class
