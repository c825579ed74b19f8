Imports Touch

''' <summary>
''' Touch's courses and typing exercises: start, type, stop, next, new course and finish.
''' </summary>
Public Class ExerciseTests
    Inherits TouchSession

    ''' <summary>
    ''' Start with no Touch.ini reads the default course, and five exercises come from it; the flags
    ''' arrays are indexed by exercise number. A second start, with Touch.ini naming a course file
    ''' that isn't there, shows one message and still opens the main form.
    ''' </summary>
    <Fact>
    Public Sub ReadExercises_ReadsTheShippedCourseAndReportsAMissingOne()
        Start()
        Assert.Equal(5, MaxExerNum)
        ' Each exercise keeps the line end that follows its last line, so a one-line exercise ends
        ' in vbCrLf.
        Assert.Equal("asdf jkl; asdf jkl;" & vbCrLf, Exercise(1))
        Assert.Equal("glad flag; ask dad;" & vbCrLf & "a sad lad has a flask;" & vbCrLf & "half a glass; all fall;" & vbCrLf, Exercise(2))
        ' DisplayKeys holds every key the exercise uses; Feedback holds only the keys it is judged
        ' on, which later appear in the "striking the gh keys well" question.
        Assert.Equal("asdfghjkl;", DisplayKeys(2))
        Assert.Equal("gh", Feedback(2))
        Assert.StartsWith("Reach for G", Instructions(2))
        ' Index 0 is unused, so six flags cover exercises 1 to 5: here only exercise 3 is upper
        ' case.
        Assert.Equal({False, False, False, True, False, False}, UCaseEx)
        ' Only exercise 4 is numeric, which is why the keypad tests below use it.
        Assert.Equal({False, False, False, False, True, False}, Numeric)
        ' Ends the forms of the first start so that the next Start gets a fresh StartForm from
        ' My.Forms instead of the one already shown.
        Ui.EndForms(Touch.My.MyProject.Forms)

        ' WriteIni puts this line before the default CourseName=Course01, and the first line of a
        ' key is the one read, so Course09 wins.
        WriteIni("CourseName=Course09")
        ' The single Ui.OK answers the course-not-found message.
        Dim form = Start(Ui.OK)
        Assert.StartsWith("Course file " & Folder & "\Courses\Course09 not found", Ui.Messages.Single)
        Assert.True(form.Visible)
    End Sub

    ''' <summary>
    ''' The number dialog refuses an empty entry, a non-number and the numbers just outside 1 to
    ''' MaxExerNum (0 and 6), then accepts 2. Later showings of the dialog keep the last number
    ''' selected, so a typed digit replaces it.
    ''' </summary>
    <Fact>
    Public Sub Start_RefusesBadNumbersThenShowsTheExerciseAndItsKeys()
        Dim form = Start()
        ' One handler drives the number dialog through all five entries; each of the four refusals
        ' opens a message, and the four Ui.OK answers close them in turn.
        Ui.Answer(Sub(f)
                      For Each entry In {"", "two", "0", "6"}
                          Ui.Enter("ExNumTextBox", entry, "OKButton")(f)
                      Next
                      Ui.Enter("ExNumTextBox", "2", "OKButton")(f)
                  End Sub, Ui.OK, Ui.OK, Ui.OK, Ui.OK)
        form.mnuStartEx.PerformClick()
        Ui.Settle()
        ' The message is the same for every refusal, and its bounds come from MaxExerNum, which is
        ' 5 here.
        Assert.Equal(Enumerable.Repeat("Please enter an exercise number from 1 to 5.", 4), Ui.Messages)
        Assert.Equal(" Exercise No: 2 of 5", form.ExNoLabel.Text)
        Assert.Equal(" Repeat No: 1", form.RepeatLabel.Text)
        Assert.Equal(Exercise(2), form.DisplayExercise.Text)
        Assert.Equal(Instructions(2), form.InstructionsTextBox.Text)
        ' Exercise 2 begins "glad", so G is the key to strike first.
        Assert.Equal(Color.YellowGreen, form.ButtonG.BackColor)   ' the first key
        Assert.Equal(Color.Yellow, form.ButtonH.BackColor)        ' the exercise's keys
        Assert.Equal(Color.Yellow, form.ButtonSemiColon.BackColor)
        Assert.Equal(Control.DefaultBackColor, form.ButtonQ.BackColor)

        For Each typed In {"3", "4"}                  ' typed, then Return: the next showing has it selected
            Ui.Answer(Sub(f)
                          ' The number box must already have focus when the dialog opens, or the
                          ' typed digit would go elsewhere.
                          Dim box As TextBox = CType(Ui.Find(f, "ExNumTextBox"), TextBox)
                          Assert.Same(box, f.ActiveControl)
                          ' SelectedText replaces the selection, so with "2" still selected typing
                          ' "3" gives "3", not "23".
                          box.SelectedText = typed
                          Ui.Raise(f, "ProcessDialogKey", Keys.Enter)
                      End Sub)
            form.StartButton.PerformClick()
            Ui.Settle()
            Assert.Equal(CInt(typed), ExerNum)
        Next
    End Sub

    ''' <summary>
    ''' In Course02, exercise 1 starts with a capital I. A wrong-case key flashes both Shift keys
    ''' and is not an error, a wrong key is an error charged to the expected key, and neither moves
    ''' the cursor.
    ''' </summary>
    <Fact>
    Public Sub Typing_RightWrongAndWrongCaseKeys()
        WriteIni("CourseName=Course02")
        Dim form = Start()
        StartExercise(form, 1)                   ' "It is the tie; ..."
        Ui.Press(form.DisplayExercise, "i")      ' lower case for "I"
        Assert.Equal("Press and hold the left Shift Key to capitalize the I key.", form.InstructionsTextBox.Text)
        Assert.Equal("0", form.CurrErrors.Text)
        ' And, not AndAlso, so both Shift buttons are waited on even if the left one fails.
        Assert.True(TurnsColour(form.ButtonShiftL, Color.Red) And TurnsColour(form.ButtonShiftR, Color.Red))
        Ui.Press(form.DisplayExercise, "I")
        Assert.Equal(1, form.DisplayExercise.SelectionStart)
        Assert.Equal(Color.YellowGreen, form.ButtonT.BackColor)
        ' x where t is expected: ErrorCount is indexed by the expected key's code, so the error
        ' goes to t, not x.
        Ui.Press(form.DisplayExercise, "x")
        Assert.Equal("1", form.CurrErrors.Text)
        Assert.Equal("1", form.TotErrors.Text)
        Assert.Equal(1, ErrorCount(Asc("t")))
        Assert.Equal(1, form.DisplayExercise.SelectionStart)
        ' The key wrongly struck is the one that flashes red.
        Assert.True(TurnsColour(form.ButtonX, Color.Red))
        Ui.Press(form.DisplayExercise, "t")
        Assert.Equal("0", form.Speed.Text)       ' speed shows from the fifth key
        StartedSecondsAgo(form, 20)
        ' The fifth press counts i, I, x, t and this space, so wrong and wrong-case keys are
        ' keystrokes too; only counting the three right keys would give 0.6 words, or 1.8 a
        ' minute, not 3.
        Ui.Press(form.DisplayExercise, " ")
        Assert.Equal("3", form.Speed.Text)       ' 5 keys = 1 word, in 20 s: 1 / (1/3)
        Assert.Equal(3, form.DisplayExercise.SelectionStart)
    End Sub

    ''' <summary>
    ''' With RepeatNumber=2 the text must be typed twice. Line ends are stepped over, and the cursor
    ''' returns to 0 between passes. After the last pass, no errors on the feedback keys lead to a
    ''' question, whose Yes moves on to exercise 3.
    ''' </summary>
    <Fact>
    Public Sub Typing_StepsOverLineEndsRepeatsAndGoesOnWhenTheFeedbackKeysGoWell()
        WriteIni("RepeatNumber=2")
        Dim form = Start()
        StartExercise(form, 2)
        Dim lines() As String = Exercise(2).Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
        TypeText(form, lines(0))
        ' Typing the first line without its line end leaves the cursor two characters past it:
        ' Touch steps over the vbCrLf itself.
        Assert.Equal(lines(0).Length + 2, form.DisplayExercise.SelectionStart)
        ' The second line begins with a, so A is the next key.
        Assert.Equal(Color.YellowGreen, form.ButtonA.BackColor)
        TypeText(form, lines(1) & lines(2))
        Assert.Equal(" Repeat No: 1", form.RepeatLabel.Text)
        Assert.Equal(0, form.DisplayExercise.SelectionStart)
        Dim results As New List(Of String)
        Dim question As String = Nothing
        ' The first answer reads the results form, and the second reads the feedback question and
        ' answers Yes.
        Ui.Answer(ReadResults(results), Sub(f)
                                            question = CType(f, MessageForm).Message.Text
                                            Ui.Click("YesButton")(f)
                                        End Sub)
        TypeText(form, Exercise(2))
        Ui.Settle()
        ' Both passes of the text with line ends removed, since line ends are not keystrokes.
        Dim keys As Integer = 2 * Exercise(2).Replace(vbCrLf, "").Length
        Assert.Equal({"Results for Exercise Number 2", keys.ToString, "0", "100%"}, results.Take(4))
        Assert.StartsWith("You are striking the gh keys well.", question)
        Assert.Equal(3, ExerNum)
        Assert.Equal(Exercise(3), form.DisplayExercise.Text)

        ' Exercise 3 is upper case, so capitals are typed here.
        Ui.Press(form.DisplayExercise, "AL")
        Ui.Answer(ReadResults(New List(Of String)))   ' a stop before the end asks nothing
        form.StopButton.PerformClick()
        Ui.Settle()
        Assert.Equal(3, ExerNum)
    End Sub

    ''' <summary>
    ''' Stopping partway shows the results for the keys struck so far, clears the display and keeps
    ''' the exercise number.
    ''' </summary>
    <Fact>
    Public Sub Stop_ShowsTheResultsOfTheExercise()
        Dim form = Start()
        StartExercise(form, 1)
        StartedSecondsAgo(form, 40)
        ' Against "asdf jkl;" the two x are wrong where a space is expected, and the rest are
        ' right: 10 keys, 2 errors, 8 of 10 right gives 80%, and 10 / 5 = 2 words in 40 s gives 3
        ' a minute.
        Ui.Press(form.DisplayExercise, "asdfxx jkl")
        Dim results As New List(Of String)
        Ui.Answer(ReadResults(results))
        form.MnuStopEx.PerformClick()
        Ui.Settle()
        Assert.Equal({"Results for Exercise Number 1", "10", "2", "80%", "3 words per min"}, results.Take(5))   ' 2 words in 40 s
        ' Stop clears the displayed exercise but keeps ExerNum.
        Assert.Equal("", form.DisplayExercise.Text)
        Assert.Equal(1, ExerNum)
    End Sub

    ''' <summary>
    ''' With one repeat, the end of the text brings results and then a question. Many errors, or
    ''' errors on one key, lead to a repeat when Yes is answered, and No goes on to the next
    ''' exercise.
    ''' </summary>
    <Fact>
    Public Sub Stop_AfterTheLastRepeatRepeatsOnManyErrorsOrAProblemKey()
        Dim form = Start()
        StartExercise(form, 1)
        ' The 19 characters of exercise 1 with no line end; 50 + 19 gives the 69 keys below.
        Dim text As String = Exercise(1).Replace(vbCrLf, "")
        Dim message As String = Nothing
        Ui.Answer(ReadResults(New List(Of String)), Ui.Click("YesButton"))
        Ui.Press(form.DisplayExercise, New String("x"c, 50))   ' 50 errors in 69 keys
        TypeText(form, text)
        Ui.Settle()
        ' Yes on the repeat question keeps exercise 1 and shows its text again.
        Assert.Equal(1, ExerNum)
        Assert.Equal(text & vbCrLf, form.DisplayExercise.Text)

        Ui.Answer(ReadResults(New List(Of String)), Sub(f)
                                                         message = CType(f, MessageForm).Message.Text
                                                         Ui.Click("YesButton")(f)
                                                     End Sub)
        ' Only the second run of the text is counted here: 20 keys with one error are few, but the
        ' error falls on a, which the text holds just twice.
        Ui.Press(form.DisplayExercise, "x")                    ' 1 error on "a", struck twice
        TypeText(form, text)
        Ui.Settle()
        Assert.StartsWith("You seem to be having problems with the a key.", message)
        Assert.Equal(1, ExerNum)
        ' The repeat starts again from the first character.
        Assert.Equal(0, form.DisplayExercise.SelectionStart)

        ' Answering No to the same kind of question moves on to exercise 2.
        Ui.Answer(ReadResults(New List(Of String)), Ui.Click("NoButton"))
        Ui.Press(form.DisplayExercise, "x")
        TypeText(form, text)
        Ui.Settle()
        Assert.Equal(2, ExerNum)
    End Sub

    ''' <summary>
    ''' Next and its menu item both step to the following exercise, clearing the next-key highlight,
    ''' and from the last exercise wrap to the first.
    ''' </summary>
    <Fact>
    Public Sub Next_GoesToTheNextExerciseAndWrapsAfterTheLast()
        Dim form = Start()
        StartExercise(form, 4)
        Ui.Press(form.DisplayExercise, "456")
        Assert.Equal(Color.YellowGreen, form.ButtonSpace.BackColor)
        form.NextButton.PerformClick()
        Assert.Equal(Control.DefaultBackColor, form.ButtonSpace.BackColor)   ' the next key is put out
        ' From exercise 5, the last, Next wraps round to exercise 1.
        form.NextButton.PerformClick()
        Assert.Equal(1, ExerNum)
        form.mnuNextEx.PerformClick()
        Assert.Equal(2, ExerNum)
        Assert.Equal(Exercise(2), form.DisplayExercise.Text)
    End Sub

    ''' <summary>
    ''' A numeric exercise lights the keypad, not the top row of digits, and the guide moves on as
    ''' keys are struck. Caps Lock flashes red while CapsTimer runs.
    ''' </summary>
    <Fact>
    Public Sub GuideKeys_LightTheKeypadInANumericExerciseAndFlashCaps()
        Dim form = Start()
        StartExercise(form, 4)
        Assert.Equal(Color.YellowGreen, form.ButtonNum4.BackColor)
        Assert.Equal(Color.Yellow, form.ButtonNum0.BackColor)
        Assert.Equal(Control.DefaultBackColor, form.Button4.BackColor)
        Ui.Press(form.DisplayExercise, "4")
        Assert.Equal(Control.DefaultBackColor, form.ButtonNum4.BackColor)
        Assert.Equal(Color.YellowGreen, form.ButtonNum5.BackColor)
        ' CapsTimer is switched on directly, so the flash is tested apart from whatever starts it.
        form.CapsTimer.Enabled = True
        Assert.True(TurnsColour(form.ButtonCapsLock, Color.Red))
    End Sub

    ''' <summary>
    ''' Cancel in the course dialog keeps the current course. Choosing another course reloads
    ''' everything: title, exercise 1 and the key colours.
    ''' </summary>
    <Fact>
    Public Sub NewCourse_LoadsTheChosenCourseOrKeepsTheOldOne()
        Dim form = Start()
        StartExercise(form, 4)
        Ui.Answer(Ui.Click("CancelButn"))
        form.NewCourseToolStripMenuItem.PerformClick()
        Ui.Settle()
        Assert.Equal("Course01", CourseName)
        Dim listed As String() = Nothing
        Ui.Answer(Sub(f)
                      Dim courses As ListBox = CType(Ui.Find(f, "CourseListBox"), ListBox)
                      ' Sorted first, so the check doesn't depend on the order the list box fills
                      ' in.
                      listed = courses.Items.Cast(Of String).OrderBy(Function(c) c).ToArray()
                      courses.SelectedItem = "Course02"
                      Ui.Click("OKButton")(f)
                  End Sub)
        form.NewCourseToolStripMenuItem.PerformClick()
        Ui.Settle()
        Assert.Equal({"Course01", "Course02"}, listed)
        Assert.Equal("Touch Typing - Using Course02 - Short words", form.Text)
        Assert.Equal(1, ExerNum)
        Assert.Equal("It is the tie; let the kite sit;" & vbCrLf, form.DisplayExercise.Text)
        ' Exercise 4 of Course01 lit keypad 0; loading the new course must clear it.
        Assert.Equal(Control.DefaultBackColor, form.ButtonNum0.BackColor)   ' Course01's keys are put out
    End Sub

    ''' <summary>
    ''' Finishing while an exercise is shown asks first, and No keeps Touch open; with no exercise
    ''' shown, Touch closes with no question.
    ''' </summary>
    <Fact>
    Public Sub Finish_AsksWhileAnExerciseIsShownAndClosesAtOnceOtherwise()
        Dim form = Start()
        StartExercise(form, 1)
        Dim question As String = Nothing
        Ui.Answer(Sub(f)
                      question = CType(f, MessageForm).Message.Text
                      Ui.Click("NoButton")(f)
                  End Sub, Ui.Click("YesButton"))
        form.CloseToolStripMenuItem.PerformClick()
        Assert.False(form.IsDisposed)
        Assert.Equal(NL & "Do you really wish to finish your touch typing exercises ?", question)
        form.CloseButton.PerformClick()
        Ui.Settle()
        Assert.True(form.IsDisposed)

        ' A new start with no exercise chosen: no answer is queued, so any question would be left
        ' unanswered.
        form = Start()
        form.CloseButton.PerformClick()
        Ui.Settle()
        Assert.True(form.IsDisposed)
    End Sub
End Class
