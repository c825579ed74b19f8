Imports Touch

''' <summary>
''' Starts Touch as its program does, through the evaluation gate as an evaluating user, in a
''' program folder with no Touch.ini, registration or student records left by another test.
''' </summary>
Public MustInherit Class TouchSession
    Implements IDisposable

    Protected ReadOnly Folder As String = Application.StartupPath
    Protected ReadOnly IniFile As String = Path.Combine(Folder, "Touch.ini")
    Protected ReadOnly RegisterFolder As String = Path.Combine(Folder, "Register")
    Protected ReadOnly DataFolder As String = Path.Combine(Folder, "Data")

    Public Sub New()
        File.Delete(IniFile)
        If Directory.Exists(RegisterFolder) Then Directory.Delete(RegisterFolder, True)
        If Directory.Exists(DataFolder) Then Directory.Delete(DataFolder, True)
        Directory.CreateDirectory(DataFolder)
        ' the values that a new Touch process starts with, and a new evaluating user
        ExerNum = 0
        StudentName = Nothing
        quitProgram = False
        Touch.My.MySettings.Default.UsageCount1 = 0
        Ui.Messages.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.EndForms(Touch.My.MyProject.Forms)
        Ui.EndForms(TouchConfig.My.MyProject.Forms)
        File.Delete(IniFile)
    End Sub

    ''' <summary>Touch.ini in the program folder as TouchConfig writes it, with the given lines before
    ''' the defaults: the first line of a key is the one read.</summary>
    Protected Sub WriteIni(ByVal ParamArray changes() As String)
        File.WriteAllLines(IniFile, changes.Concat({"UsageMode=Private", "CourseName=Course01", "RepeatNumber=1", "BeepOnError=Y",
                                                    "ForceLogin=N", "Sound=Beep1", "CoursesPath=" & Folder & "\Courses",
                                                    "TestsPath=" & Folder & "\Tests", "StudentDataPath=" & Folder & "\Data"}))
    End Sub

    ''' <summary>Starts Touch, goes on evaluating, then gives the answers to the dialogs that follow.</summary>
    Protected Function Start(ByVal ParamArray answers() As Action(Of Form)) As StartForm
        Ui.Answer(Ui.Click("EvaluateButton"))
        Ui.Answer(answers)
        Dim form As StartForm = Touch.My.MyProject.Forms.StartForm
        form.Show()
        Ui.Settle()
        Return form
    End Function

    ''' <summary>Starts exercise number through the toolbar's Start button.</summary>
    Protected Sub StartExercise(ByVal form As StartForm, ByVal number As Integer)
        Ui.Answer(Ui.Enter("ExNumTextBox", number.ToString, "OKButton"))
        form.StartButton.PerformClick()
        Ui.Settle()
    End Sub

    ''' <summary>Moves the start of the exercise shown back, as if the seconds had passed.</summary>
    Protected Sub StartedSecondsAgo(ByVal form As StartForm, ByVal seconds As Integer)
        GetType(StartForm).GetField("ExStartTime", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(form, Now.AddSeconds(-seconds))
    End Sub

    ''' <summary>Types the text of an exercise, with no line ends: Touch steps over them.</summary>
    Protected Sub TypeText(ByVal form As StartForm, ByVal text As String)
        Ui.Press(form.DisplayExercise, text.Replace(vbCrLf, ""))
    End Sub

    ''' <summary>Runs the message loop until a key's button turns colour, or a second passes.</summary>
    Protected Function TurnsColour(ByVal key As Control, ByVal colour As Color) As Boolean
        Dim until As Date = Now.AddSeconds(1)
        Do Until key.BackColor = colour OrElse Now > until
            Ui.Wait(5)
        Loop
        Return key.BackColor = colour
    End Function

    ''' <summary>Reads StatForm's results into a list and closes it.</summary>
    Protected Function ReadResults(ByVal results As List(Of String)) As Action(Of Form)
        Return Sub(f)
                   Dim stat As StatForm = CType(f, StatForm)
                   results.AddRange({stat.Label1.Text, stat.TotalKeystrokes.Text, stat.numberofErrors.Text, stat.Accuracy.Text,
                                     stat.CurrentSpeed.Text, stat.MaximumSpeed.Text})
                   stat.CloseButton.PerformClick()
               End Sub
    End Function
End Class
