Option Strict Off
Option Explicit On

Imports System.IO
Partial Public Class StartForm
    Inherits System.Windows.Forms.Form

    Private Sub StartForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Lock key states changed by exercises are handed back on every close, including a close
        ' from Load.
        RestoreKeystates()

    End Sub
    Private Sub StartForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Registration As String
        Dim IniFileName As String
        Dim TmpString As String
        Dim TmpNum As Integer
        Dim NumUsage As Integer
        Dim EvalMsg As String
        Dim msg As String
        LoggedIn = False

        ' Set Defaults
        UsageMode = "Private"
        CourseName = "Course01"
        RepeatNum = 1 ' Default
        BeepOnError = True ' Default
        ForceLoginOpt = False ' Default
        AppStartPath = Application.StartupPath + "\" ' gets the path none folders
        DataPath = Application.StartupPath & "\Data\"
        CoursesPath = Application.StartupPath & "\Courses\"
        TestsPath = Application.StartupPath & "\Tests\"
        SoundFile = "Beep1" ' default
        IniFileName = AppStartPath & "Touch.ini"

        ' Without Touch.ini the defaults set above stay in force.
        If IO.File.Exists(IniFileName) Then
            ' Only "Public" disables configuration and new courses. Any other value leaves them
            ' enabled.
            UsageMode = GetIniString("UsageMode=", IniFileName) ' Private or Public
            Select Case UsageMode
                Case "Public"
                    ConfigurationOptionsToolStripMenuItem.Enabled = False
                    NewCourseToolStripMenuItem.Enabled = False
            End Select

            CourseName = GetIniString("CourseName=", IniFileName)
            ' Val gives 0 for text that is not a number, so a missing or invalid RepeatNumber
            ' falls back to 1. So does any value outside 1 to 10.
            TmpNum = Val(GetIniString("RepeatNumber=", IniFileName))
            Select Case TmpNum
                Case 1 To 10
                    RepeatNum = TmpNum
                Case Else
                    RepeatNum = 1 ' default
            End Select

            ' Only the first letter counts. A value starting with "Y" turns the option on, any
            ' other text turns it off, and an empty value keeps the default.
            TmpString = UCase(GetIniString("BeepOnError=", IniFileName))
            If TmpString.Length > 0 Then
                If TmpString.Substring(0, 1) = "Y" Then
                    BeepOnError = True
                Else
                    BeepOnError = False
                End If
            End If

            TmpString = UCase(GetIniString("ForceLogin=", IniFileName))
            If TmpString.Length > 0 Then
                If TmpString.Substring(0, 1) = "Y" Then
                    ForceLoginOpt = True
                Else
                    ForceLoginOpt = False
                End If
            End If

            DataPath = GetIniString("StudentDataPath=", IniFileName) & "\"
            CoursesPath = GetIniString("CoursesPath=", IniFileName) & "\"
            TestsPath = GetIniString("TestsPath=", IniFileName) & "\"
            SoundFile = GetIniString("Sound=", IniFileName)
            Select Case SoundFile.ToUpper
                Case "BEEP1"
                    SoundID = SoundOptions.Beep ' default
                Case "BEEP2"
                    SoundID = SoundOptions.ConsoleBeep
                Case "INCORRECT.WAV"
                    SoundID = SoundOptions.WavFile

                ' A name that matches none of the built-in ones is used as a wav file path if that
                ' file exists. Otherwise the plain beep is used.
                Case Else ' might be a pathname to *.wav file
                    If IO.File.Exists(SoundFile) Then
                        SoundID = SoundOptions.WavFile
                    Else
                        SoundID = SoundOptions.Beep
                    End If
            End Select
        End If
        If BeepOnError Then
            MnuBeepOnError.Checked = True
        Else
            MnuBeepOnError.Checked = False
        End If

evrnm:
        ' Status is read again after every pass through the expired-evaluation branch. The
        ' registration dialog therefore keeps reappearing until a key is accepted or the user
        ' quits.
        Registration = GetRegistration.GetRegistrationcode()
        Select Case Registration

            Case "No Registration"
                NumUsage = My.Settings.UsageCount1
                If NumUsage > MaxCount Then ' evaluation exceeded, no registration key 
                    msg = "Your evaluation period of 10 attempts has expired."
                    msg = msg + " You can obtain a Registration Key by purchasing XXXXXXXX."
                    MessageBox.Show(msg, MsgBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    RegistrationForm.ShowDialog()
                    ' If user presses cancel on Registration form
                    If quitProgram Then
                        Close() ' close if user aborts!
                        Exit Sub
                    End If
                Else

                    ' The form is shown first so that it is visible behind the evaluation dialog.
                    Show()
                    EvaluationForm.ShowDialog()
                    If RegistrationSuccessfull Then
                        ' After a successful registration the code is read again, so the status
                        ' bar shows it instead of "No Registration".
                        Registration = GetRegistration.GetRegistrationcode()
                        Exit Select
                    Else
                        Evaluation = True
                        EvalMsg = "Evaluating TOUCH.  You have used this software "
                        EvalMsg = EvalMsg + (NumUsage + 1).ToString + "/10 times."
                        EvalMsg = EvalMsg + " Purchase TOUCH to get a Registration Key at www.typing-tutor.example"
                        ' From here Registration holds the evaluation message, which becomes the
                        ' status bar text.
                        Registration = EvalMsg ' replace "No Registration" with evalMsg !!!!
                        ' Every evaluation start that does not end in registration raises the
                        ' usage count and saves it.
                        NumUsage += 1
                        My.Settings.UsageCount1 = NumUsage
                        My.Settings.Save()
                        Exit Select
                    End If

                End If
                ' Only the expired branch reaches this line. The other branch always leaves the
                ' Select.
                GoTo evrnm ' re-read registration status!

            Case "Bad Registration"
                msg = "The product registration key is invalid." & _
                      "  Please purchase TOUCH" & _
                      " and obtain a valid registration key."
                MessageBox.Show(msg, MsgBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' An invalid key ends the program. Exit Sub stops the rest of Load from running on
                ' a closing form.
                Close() ' close if user aborts!
                Exit Sub
        End Select

        RegistrationLabel.Text = Registration
        RegistrationLabel.Width = Width

        DateTimeLabel.Visible = True
        mnuClockOpt.Checked = True
        AdvOption.Checked = False

        ReadExercises(CoursesPath & CourseName)

        DisplayExercise.Text = ""
        initTyping()
        InstructionsTextBox.Text = "Welcome." + NL + NL
        InstructionsTextBox.Text = InstructionsTextBox.Text + "To select a typing exercise click the Start Button.  For more information click on 'Help'." + NL
        InstructionsTextBox.Visible = True
        InstructionsTextBox.BorderStyle = BorderStyle.None
        ' The Caps Lock and Num Lock states are recorded here, before any exercise changes them.
        If My.Computer.Keyboard.CapsLock Then
            initCapsLockState = "ON"
        Else
            initCapsLockState = "OFF"
        End If

        If My.Computer.Keyboard.NumLock Then
            InitNumLockState = "ON"
        Else
            InitNumLockState = "OFF"
        End If

    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        CloseButton.PerformClick()
    End Sub

    ''' <summary>
    ''' Clicking the instructions returns focus to the exercise box, so key presses keep reaching
    ''' its KeyPress handler.
    ''' </summary>
    Private Sub InstructionsTextBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InstructionsTextBox.MouseDown
        DisplayExercise.Focus()
    End Sub

    Private Sub StartExercise()

        Dim K As Integer

        ' Past the last exercise the number wraps to 1, and an empty exercise text also falls back
        ' to 1. Exercise(1) must not be empty, because Substring(0, 1) below needs at least one
        ' character.
        If ExerNum > MaxExerNum Then ' when the last exercise is completed
            ExerNum = 1 ' start from beginning
        End If

        ' make sure Exercise(ExerNum) is not null !!!!
        If Exercise(ExerNum) = "" Then
            ExerNum = 1
        End If

        ' StartFlag 4, 5 or 6 starts an exercise afresh and resets the start time, counters,
        ' repeat count and position. StartFlag 3 is a repeat: errors, keystrokes and start time
        ' carry over, and the caller must reset CharCount first.
        Select Case StartFlag

            Case 4, 5, 6 ' start or Next
                ExLength = Len(Exercise(ExerNum))
                ExStartTime = Now

                ExCount = RepeatNum
                Keystrokes = 0
                ExerciseErrors = 0
                CurrErrors.Text = "0"
                CharCount = 0 ' postion in exercise
                ShowKeys = Trim(DisplayKeys(ExerNum))
                If AdvOption.Checked = False Then
                    loadGuideKeys(ShowKeys, Color.Yellow)
                End If

                Select Case Instructions(ExerNum)
                    Case Is <> Nothing
                        InstructionsTextBox.Text = Instructions(ExerNum)
                    Case Else
                        InstructionsTextBox.Text = ""
                End Select

                ' Per-key counts are cleared only for codes 0 to 128.
                For K = 0 To 128
                    KeyCount(K) = 0 ' Total number of times the key was pressed
                    ErrorCount(K) = 0
                Next K
            Case 3
        End Select

        ExNoLabel.Text = " Exercise No: " & ExerNum.ToString & " of " & MaxExerNum.ToString

        RepeatLabel.Text = " Repeat No: " & ExCount
        DisplayExercise.Enabled = True
        DisplayExercise.Visible = True
        ExerciseChar = Exercise(ExerNum).Substring(0, 1)
        If AdvOption.Checked = False Then
            loadGuideKeys(ExerciseChar, Color.YellowGreen)
        End If

        DisplayExercise.Text = Exercise(ExerNum)
        DisplayExercise.Focus()
        DisplayExercise.SelectionStart = CharCount
        DisplayExercise.SelectionLength = 1
        ' Caps Lock is switched on for upper-case exercises and off otherwise. Num Lock follows
        ' the numeric flag the same way.
        If UCaseEx(ExerNum) Then
            SetCapsLockKey(True)
        Else : SetCapsLockKey(False)
        End If
        If Numeric(ExerNum) Then ' turn num keys on 
            SetNumLockKey(True)
        Else
            SetNumLockKey(False)
        End If
    End Sub

    ''' <summary>
    ''' A click would move the caret, so the selection is put back on the current character to keep
    ''' the highlight in step.
    ''' </summary>
    Private Sub DisplayExercise_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DisplayExercise.MouseDown
        DisplayExercise.SelectionStart = CharCount
        DisplayExercise.SelectionLength = 1
    End Sub
    Private Sub DisplayExercise_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DisplayExercise.MouseUp
        DisplayExercise.SelectionStart = CharCount
        DisplayExercise.SelectionLength = 1
    End Sub

    Private Sub DisplayExercise_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DisplayExercise.KeyPress

        ExerciseChar = Exercise(ExerNum).Substring(CharCount, 1)
        Keystrokes = Keystrokes + 1
        TotalKeyStrokes = TotalKeyStrokes + 1

        ' On the first key press the instructions are cleared, and the yellow guide keys for the
        ' exercise give way to the single next-key highlight.
        If Keystrokes = 1 Then ' blank instructions on first keypress
            InstructionsTextBox.Text = ""
            unloadGuideKeys(ShowKeys)
            If AdvOption.Checked = False Then
                loadGuideKeys(ExerciseChar, Color.YellowGreen)
            End If
        End If

        keyEntered = e.KeyChar
        ' e.keyCode returns UCase A - Z and not LCase a - z
        ' e.KeyChar returns LCase a - z

        ' is key or char entered UCase & capslock is on???
        If UCaseEx(ExerNum) = True Then
            ' In upper-case exercises the typed key is converted before the comparison, so a
            ' lower-case press is accepted as correct.
            keyEntered = keyEntered.ToUpper
        End If


        AscKeyEntered = Asc(keyEntered)

        DisplayExercise.Focus()
        DisplayExercise.SelectionStart = CharCount
        DisplayExercise.SelectionLength = 1

        ' Where an upper-case letter is expected, a character code exactly 32 above it is taken as
        ' its lower-case form. It beeps and gives a Shift hint, but counts no error and does not
        ' advance, so the same character must be typed again.
        If AscKeyEntered - Asc(ExerciseChar) = 32 And Char.IsUpper(ExerciseChar, 0) Then ' is key in wrong case = LCase or UCase
            If BeepOnError Then
                makeSound()
            End If
            ' IndexOf returns -1 for characters not in this list. Listed keys get a hint for the
            ' right Shift key, and all others get one for the left.
            Select Case "QWERTY~ASDFG~ZXCVB".IndexOf(ExerciseChar)
                Case Is > -1 ' find which side of location R shift/ or L shift
                    InstructionsTextBox.Text = "Press and hold the right Shift Key to capitalize the " + ExerciseChar + " key."
                Case Else
                    InstructionsTextBox.Text = "Press and hold the left Shift Key to capitalize the " + ExerciseChar + " key."
            End Select
            ShiftTimer.Enabled = True
            Exit Sub

        ElseIf AscKeyEntered - Asc(ExerciseChar) = -32 Then ' is key in wrong case = LCase or UCase
            If BeepOnError Then
                makeSound()
            End If
            If My.Computer.Keyboard.CapsLock Then
                InstructionsTextBox.Text = "Please remove Caps Lock by pressing the Caps Lock key once." ' only if ON!!!!'
                CapsTimer.Enabled = True
            End If
            Exit Sub

        ElseIf keyEntered <> ExerciseChar Then ' key pressed != exercise character
            ExerciseErrors = ExerciseErrors + 1
            TotalErrors = TotalErrors + 1
            CurrErrors.Text = ExerciseErrors.ToString
            TotErrors.Text = TotalErrors.ToString
            ' ErrorCount and KeyCount are indexed by character code. A missed carriage return is
            ' counted only in the totals.
            If ExerciseChar <> vbCr Then ' return key 
                ErrorCount(Asc(ExerciseChar)) = ErrorCount(Asc(ExerciseChar)) + 1
            End If

            If BeepOnError Then
                makeSound()
            End If

            ' Without the advanced option the cursor stays on the missed character until it is
            ' typed correctly. NextKeyFlag 0 keeps ShowNextKey from running.
            If AdvOption.Checked = False Then
                NextKeyFlag = 0
                Timer1.Enabled = True ' leave current key on...
            End If
            ' With the advanced option a wrong key still advances the position, the same way a
            ' correct key does.
            If AdvOption.Checked Then
                NextKeyFlag = -1
                Select Case Exercise(ExerNum).Substring(CharCount + 1, 1)
                    Case vbCr ' are we out of step on cr (new line)
                        ' Same line-end skip as for a correct key, so the position stays in step
                        ' after a miss.
                        CharCount = CharCount + 2 '  ' go to line below 1st char
                        NewLineFlag = True
                End Select
                CharCount = CharCount + 1 ' keep in step!

            End If

        Else ' The key pressed equals the exercise character
            NextKeyFlag = -1
            ' Only correct presses are added to KeyCount.
            KeyCount(AscKeyEntered) = KeyCount(AscKeyEntered) + 1
            unloadGuideKeys(ExerciseChar)
            Select Case Exercise(ExerNum).Substring(CharCount + 1, 1)
                Case vbCr ' are we out of step on cr (new line)
                    ' When the next character is a carriage return, CharCount skips the CR and LF
                    ' as well as the typed character, so Enter is never typed. For "ab" & vbCrLf &
                    ' "cd", typing "b" at index 1 moves CharCount from 1 to 4, the "c".
                    CharCount = CharCount + 2 '  ' go to line below 1st char
                    NewLineFlag = True
            End Select

            CharCount = CharCount + 1 ' keep in step!

        End If

        ' Speed is shown only from the fifth keystroke on. Keystrokes counts every press,
        ' including wrong ones.
        If Keystrokes > 4 Then ' after a set number of keystrokes
            Dim ElapsedMinutes As Double
            ' TotalMinutes is the whole elapsed time, seconds and hours included.
            ElapsedMinutes = (Now - ExStartTime).TotalMinutes

            Dim KS As Integer
            KS = Keystrokes / 5
            ' Keystrokes count as words at five per word. For example, 60 keystrokes in half a
            ' minute give KS = 12, and 12 / 0.5 = 24 wpm.
            CurrentWpm = KS / ElapsedMinutes
            If CurrentWpm > MaxWpm Then
                MaxWpm = CurrentWpm
            End If
            Speed.Text = CurrentWpm.ToString
        End If

        ' Reaching ExLength means the last character was typed. On the final repeat StartFlag is
        ' set to 4 and the exercise is stopped through the Stop menu item. Otherwise the exercise
        ' restarts as a repeat with StartFlag 3.
        If CharCount = ExLength Then ' finished a exercise ?
            If ExCount = 1 Then ' last of repeats
                StartFlag = 4
                NextEx = True ' flag to go back to start of next exercise

                MnuStopEx.PerformClick()

            Else ' not last of repeats
                ' decrement exercise repeat count
                ExCount = ExCount - 1 ' decrement exercise repeat count 
                ' start repeat exercise
                CharCount = 0
                StartFlag = 3
                StartExercise()

            End If
        End If

        If NextKeyFlag = -1 Then
            ShowNextKey()
        End If

    End Sub

    Private Sub ShowNextKey()

        ExerciseChar = Exercise(ExerNum).Substring(CharCount, 1)
        If AdvOption.Checked = False Then
            loadGuideKeys(ExerciseChar, Color.YellowGreen)
        End If
        DisplayExercise.Focus()
        If NewLineFlag Then
            DisplayExercise.SelectionStart = CharCount
            DisplayExercise.SelectionLength = 1
            NewLineFlag = False
        Else
            DisplayExercise.SelectionStart = CharCount
            DisplayExercise.SelectionLength = 1
        End If

    End Sub

    Private Sub StartToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuStartEx.Click
        ' A login that is required goes through the Start button, which asks for the name first.
        If ForceLoginOpt And Not LoggedIn Then
            StartButton.PerformClick()
            Exit Sub
        End If
        EnterExNumForm.ShowDialog()

        StartFlag = 5
        StartExercise()

    End Sub

    Private Sub NextToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuNextEx.Click
        NextButton.PerformClick()
    End Sub

    Private Sub MnuStopEx_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuStopEx.Click
        StopButton.PerformClick()
    End Sub

    Private Sub AdvOption_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AdvOption.Click
        If AdvOption.Checked = False Then
            AdvOption.Checked = True
        Else
            AdvOption.Checked = False
        End If
    End Sub

    Private Sub MnuBeepOnError_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuBeepOnError.Click
        If MnuBeepOnError.Checked Then
            MnuBeepOnError.Checked = False
            BeepOnError = False
        Else
            MnuBeepOnError.Checked = True
            BeepOnError = True
        End If
    End Sub

    Private Sub mnuClockOpt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuClockOpt.Click
        If mnuClockOpt.Checked = False Then
            DateTimeLabel.Visible = True
            mnuClockOpt.Checked = True
        Else
            DateTimeLabel.Visible = False
            mnuClockOpt.Checked = False
        End If
    End Sub

    Private Sub ConfigurationOptionsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConfigurationOptionsToolStripMenuItem.Click
        If IO.File.Exists(AppStartPath & "TouchConfig.exe") Then
            Process.Start(AppStartPath & "TouchConfig.exe")
        Else
            MessageBox.Show("TouchConfig.exe not found !!!" + NL + _
                            "Should be in the same folder as Touch.exe.  It has probably been moved to some other location!", _
                            "File not found", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub mnuName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuName.Click
        NameForm.ShowDialog() ' enter the student name !!!!!
        If LoggedIn Then ' has the user succsssfully logged in?
            Dim LastRecord As String
            LastRecord = ""
            StudentFileName = DataPath + "Student-" + StudentName ' look for student file using name entered by user
            If IO.File.Exists(StudentFileName) Then ' if student file exists !!!
                StudentFilNum = FreeFile()
                FileOpen(StudentFilNum, StudentFileName, OpenMode.Input)
                Dim Stringbuffer As String
                Stringbuffer = LineInput(StudentFilNum) ' skip header line
                Dim myResult() As String
                ' Later valid records replace earlier ones, so LastRecord ends as the last line
                ' with exactly six commas (seven fields) and a numeric third field.
                Do Until EOF(StudentFilNum)
                    Stringbuffer = LineInput(StudentFilNum) ' read student last results record
                    ' issue is to read the last record written 
                    ' but ignore invalid records which should never be written to the file !
                    If incount(Stringbuffer, ",") = 6 Then ' if there are 6 commas it is a valid record
                        myResult = Stringbuffer.ToString.Split(CChar(","))
                        If IsNumeric(myResult(2)) Then ' the exercise number in the string is valid
                            LastRecord = Stringbuffer ' aseign last valid instance to lastrecord
                        End If
                    End If ' there are no commas in this record or other checks fail
                Loop

                FileClose(StudentFilNum)

            End If
            If LastRecord.Length > 0 Then
                TmpRecord = LastRecord
                unloadGuideKeys(ShowKeys) ' while ExerNum still names the exercise shown
                unloadGuideKeys(ExerciseChar)
                LastResultsForm.ShowDialog()
                ' StartButtonFlag is set when the login came from the Start button. The exercise
                ' is then started there instead of here, so it does not start twice.
                If StartButtonFlag = False Then
                    If ExerNum > 0 Then ' exercise were performed
                        StartFlag = 5
                        StartExercise()
                    End If

                End If
            End If
        End If

    End Sub

    Private Sub StartButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StartButton.Click
        ' whether ForceLogin or not
        If ForceLoginOpt And Not LoggedIn Then
            StartButtonFlag = True ' ensure the start excercise following log in is started by the user clicking the start button...!
            mnuName.PerformClick()
            StartButtonFlag = False
            If Not LoggedIn Then ' can only happen if user clicks cancel on the login form!!!!
                Exit Sub
            Else
                If ExerNum > 0 Then ' exercise no entered

                    StartButtonFlag = False
                    StartFlag = 5
                    StartExercise()
                    Exit Sub
                End If
            End If
        End If
        ' The guide-key highlights of the previous exercise are cleared before a new one is
        ' chosen.
        unloadGuideKeys(ShowKeys)
        unloadGuideKeys(ExerciseChar)


        EnterExNumForm.ShowDialog()

        StartFlag = 5
        StartExercise()


    End Sub

    Private Sub NextButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NextButton.Click
        Dim msg As String
        ' When login is required, Next is refused until a name is entered.
        If ForceLoginOpt And Not LoggedIn Then
            msg = "You are required to enter your name to enable 'TOUCH' to maintain records of your typing exercises. " + NL + _
            "Please enter your name."
            MessageBox.Show(msg, MsgBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        unloadGuideKeys(ShowKeys)
        unloadGuideKeys(ExerciseChar)
        StartFlag = 4
        ' StartExercise wraps a number past the last exercise back to 1.
        ExerNum = ExerNum + 1
        StartExercise()
    End Sub

End Class
