' Ends a typing exercise and manages the form's menus, printing and lock keys. StopButton_Click
' computes speed and accuracy, shows them in StatForm, appends a comma-separated line to the
' student file when logged in, and then chooses to repeat or advance by setting StartFlag before
' calling StartExercise. The three timers flash a wrong key with a default, red, default sequence,
' each keeping its own step counter. Print preview and print both reload the student file into the
' shared record list, and PrintPage then reads that list across pages using static counters.
Option Strict On
Option Explicit On 

Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Media
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.Strings

Partial Public Class StartForm
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Compared against SoundID in makeSound; with no explicit values the members are numbered from
  ''' 0, so Beep is 0 and WavFile is 3.
  ''' </summary>
  Private Enum SoundOptions
    Beep
    ConsoleBeep
    userFrequency
    WavFile
  End Enum


  ''' <summary>
  ''' Closes out the exercise that is running. It is called with the session counters (Keystrokes,
  ''' ExerciseErrors, ExStartTime, KeyCount, ErrorCount) still holding this exercise's values, and
  ''' it decides what StartExercise runs next.
  ''' </summary>
  Private Sub StopButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopButton.Click
    Dim I As Integer
    Dim RD As Double
    Dim RR As Double
    Dim J As Integer
    Dim NextKey As String
    Dim Msg As String
    Dim Repeatex As Boolean
    Dim Accuracy As Integer
    Dim FeedbackKeys As String

    'turn off all key highlightings (if any)
    Repeatex = False
    ' Highlights are cleared before the Keystrokes check, so pressing Stop before typing still
    ' removes them.
    unloadGuideKeys(ShowKeys)
    unloadGuideKeys(Me.ExerciseChar)

    'check if exercise was run
    If Keystrokes = 0 Then Exit Sub

    'analysis of results of session
    FeedbackKeys = LTrim(Feedback(ExerNum))
    ' Stays empty unless a feedback key's error ratio sets a new maximum in the loop below.
    NextKey = ""

    'show typing statistics
    Dim CurrentSpeed As Integer
    Dim TypingPeriod As TimeSpan
    Dim CurrTime As Date
    Dim NumberOfWords As Integer

    ' Counts a word as five keystrokes, rounded, e.g. 52 keystrokes give 10.4, which becomes 10
    ' words.
    NumberOfWords = CInt(Keystrokes / 5)
    CurrTime = Now
    TypingPeriod = CurrTime.Subtract(ExStartTime)
    ' Adds whole seconds to the session total, which initTyping resets to zero.
    TotalTypingTime = TotalTypingTime + CInt(TypingPeriod.TotalSeconds)

    ' TotalMinutes is the whole time, seconds and hours included. E.g. 50 words in 2 min 30 s
    ' gives 50 / 2.5 = 20 wpm; 10 words in 30 s gives 20 wpm.
    CurrentSpeed = CInt(NumberOfWords / TypingPeriod.TotalMinutes)
    ' Error percentage is taken from 100 and rounded to a whole percent, e.g. 10 errors in 200
    ' keystrokes give 100 - 5 = 95.
    Accuracy = CInt(Format(100 - ExerciseErrors / Keystrokes * 100, "###.00"))
    StatForm.Label1.Text = "Results for Exercise Number " & ExerNum.ToString
    StatForm.TotalKeystrokes.Text = Keystrokes.ToString
    StatForm.numberofErrors.Text = ExerciseErrors.ToString
    StatForm.Accuracy.Text = Accuracy.ToString & "%"
    StatForm.CurrentSpeed.Text = CurrentSpeed.ToString & " words per min"
    StatForm.MaximumSpeed.Text = MaxWpm.ToString & " words per min"

    'blank the textbox
    DisplayExercise.Text = ""

    'show the results
    StatForm.CloseButton.Visible = True
    ' Modal, so the record is saved and the advice is given only after the student closes the
    ' statistics.
    StatForm.ShowDialog()

    'only update data file if logged in
    If (LoggedIn) Then
      'record info in the student file
      Dim TypeRecord As String

      ' The comma inside the date format splits date and time into two fields, giving seven fields
      ' in all: date, time, exercise, keystrokes, errors, speed and max speed, which PrintPage
      ' reads as S(0) to S(6).
      TypeRecord = Format(Now, "dd-MM-yyyy, hh:mm tt") & "," & ExerNum.ToString & "," & Keystrokes.ToString & "," & _
                                                   ExerciseErrors.ToString & "," & CurrentSpeed.ToString & "," & _
                                                   MaxWpm.ToString

      ' The same file name is rebuilt in both print handlers, so these three places must stay in
      ' step.
      SaveRecord(DataPath & "Student-" & StudentName, TypeRecord)
    End If

    ' Advice and advancing happen only when NextEx is already set. It is cleared at once, so it is
    ' True afterwards only if the student chose to go on.
    If NextEx Then
      'whether student wants to repeat current or move on to next

      NextEx = False
      ' More than 70 percent errors forces a repeat without a choice, e.g. 15 errors in 20
      ' keystrokes give 0.75.
      If ExerciseErrors / Keystrokes > 0.7 Then
        Msg = "You seem to be having problems with this exercise." & NL & NL
        Msg = Msg & "Please repeat this exercise!"
        MessageForm.Message.Text = Msg

        ' MessageForm is shared, so it is set up here as a single OK box and then put back to Yes
        ' and No for later callers.
        MessageForm.YesButton.Text = "OK"
        MessageForm.NoButton.Visible = False
        MessageForm.ShowDialog()
        MessageForm.YesButton.Text = "Yes"
        MessageForm.NoButton.Visible = True

        Repeatex = True
        NextEx = False
      Else
        ' check the keys
        If Len(FeedbackKeys) <> 0 Then
          ' RR holds the highest error ratio found so far. RD is overwritten before it is
          ' compared.
          RR = 0
          RD = 1
          For I = 1 To Len(FeedbackKeys)
            ' The character code indexes KeyCount and ErrorCount. Control codes up to 31 are
            ' skipped, and keys never struck are skipped so the division cannot be by zero.
            J = Asc(Mid$(FeedbackKeys, I, 1))
            If KeyCount(J) > 0 And J > 31 Then
              RD = ErrorCount(J) / KeyCount(J)
              ' A strict comparison keeps the first key on a tie, e.g. for feedback keys "fj" both
              ' at 0.3, NextKey is "f".
              If RD > RR Then
                RR = RD
                NextKey = Mid$(FeedbackKeys, I, 1)
              End If
            End If
          Next

          ' More than 20 percent errors on one key offers a repeat, e.g. 3 errors in 10 strikes of
          ' that key give 0.3.
          If RR > 0.2 Then
            ' student having trouble with this key
            Msg = "You seem to be having problems with the " & NextKey & " key." & NL
            Msg = Msg & "Would you like to repeat this exercise? "
            MessageForm.Message.Text = Msg
            MessageForm.ShowDialog()
            ' MessageResult is the answer recorded by MessageForm. Only "Yes" counts as yes.
            If MessageResult = "Yes" Then
              Repeatex = True
              NextEx = False
            Else
              Repeatex = False
              NextEx = True
            End If
          ElseIf Len(FeedbackKeys) <> 0 Then
            ' student need to improve
            Dim char1, Msg2 As String
            ' Reached when no feedback key goes above 0.2. The student is praised for every
            ' feedback key and asked whether to advance, and the wording is singular or plural.
            If Len(FeedbackKeys) = 1 Then
              char1 = " key well."
            Else
              char1 = " keys well."
            End If
            Msg2 = "You are striking the " & FeedbackKeys & char1 & NL
            Msg2 = Msg2 & "Would you like to continue to the next exercise? "
            MessageForm.Message.Text = Msg2
            MessageForm.ShowDialog()
            If MessageResult = "Yes" Then
              NextEx = True
            Else
              NextEx = False
            End If
          Else
            NextEx = True
          End If
        End If
      End If

      ' Advancing moves ExerNum on and sets StartFlag to 4, and a repeat sets it to 6. If neither
      ' flag is set, StartFlag keeps its current value when StartExercise is called.
      If NextEx Then
        ExerNum = ExerNum + 1
        StartFlag = 4
        NextEx = False
      Else
        If Repeatex Then StartFlag = 6
      End If

      StartExercise()
    End If

  End Sub

  ''' <summary>
  ''' Each tick moves one step through default, red, default for the key named in keyEntered. The
  ''' Static counter lasts between ticks, and the timer turns itself off after the third step.
  ''' </summary>
  Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    ' this sub deals with key errors detected in charhandler
    ' the sequence is black, red, black..
    'flash red so that user sees key is wrong
    Static FlashStep As Integer
    Select Case FlashStep
      Case 0
        ShowErrorKey(Me.keyEntered, DefaultBackColor)
      Case 1
        ShowErrorKey(Me.keyEntered, Color.Red)
      Case 2
        ShowErrorKey(Me.keyEntered, DefaultBackColor)
        ' Setting -1 followed by the increment below brings the step back to 0, ready for the next
        ' time the timer is enabled.
        FlashStep = -1
        Timer1.Enabled = False
    End Select

    FlashStep = FlashStep + 1

  End Sub

  ''' <summary>
  ''' Refreshes the clock label on every tick with the current date and time in the local format.
  ''' </summary>
  Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

    'this function just handles the system date and time display
    DateTimeLabel.Text = " " & CStr(Now)

  End Sub

  ''' <summary>
  ''' Same three-tick flash as Timer1_Tick but always for the "caps" key. It has its own Static
  ''' counter, so it runs apart from the other timers.
  ''' </summary>
  Private Sub CapsTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CapsTimer.Tick

    'deals with special key errors (caps)
    'the sequence is black, red, black..
    'flash red so that user sees key is wrong
    Dim ErrorKeyName As String
    Static FlashStep As Integer

    ErrorKeyName = "caps"
    Select Case FlashStep
      Case 0
        ShowErrorKey(ErrorKeyName, DefaultBackColor)
      Case 1
        ShowErrorKey(ErrorKeyName, Color.Red)
      Case 2
        ShowErrorKey(ErrorKeyName, DefaultBackColor)
        FlashStep = -1
        Me.CapsTimer.Enabled = False
    End Select
    FlashStep = FlashStep + 1

  End Sub

  ''' <summary>
  ''' Same three-tick flash, for the "shift" key, with its own Static counter.
  ''' </summary>
  Private Sub ShiftTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShiftTimer.Tick

    ' this sub deals with special key errors (shift)
    'the sequence is black, red, black..
    'flash red so that user sees key is wrong

    Dim ErrorKeyName As String
    Static FlashStep As Integer
    ErrorKeyName = "shift"
    Select Case FlashStep
      Case 0
        ShowErrorKey(ErrorKeyName, DefaultBackColor)
      Case 1
        ShowErrorKey(ErrorKeyName, Color.Red)
      Case 2
        ShowErrorKey(ErrorKeyName, DefaultBackColor)
        FlashStep = -1
        ShiftTimer.Enabled = False
    End Select
    FlashStep = FlashStep + 1
  End Sub



  ''' <summary>
  ''' Plays the error sound chosen by SoundID. A value that matches no member plays nothing.
  ''' </summary>
  Private Sub makeSound()
    ' this subroutine makes sounds based on users selection

    Select Case SoundID

      'SystemSound 
      Case SoundOptions.Beep
        My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)

        'Console.Beep
      Case SoundOptions.ConsoleBeep
        Console.Beep()

        'User selected Console.Beep(frequency, duration)
      Case SoundOptions.userFrequency
        Dim n As String
        Dim iPosition As Integer
        Dim Duration As Integer
        Dim Frequency As Integer

        ' After the first five characters, SoundFile must hold "frequency,duration", e.g.
        ' "800,200" beeps at 800 Hz for 200 ms. With no comma there is no sound, and text that is
        ' not a number makes CInt throw.
        n = SoundFile.Substring(5)
        iPosition = n.IndexOf(",")
        If iPosition > -1 Then
          Frequency = CInt(n.Substring(0, iPosition))
          Duration = CInt(n.Substring(iPosition + 1))
          Console.Beep(Frequency, Duration)
        End If

        'WavFile 
      Case SoundOptions.WavFile
        Dim S As String

        ' The name is compared in upper case, so any casing of that name plays the embedded
        ' resource. Any other value is played as a file path, and Background mode returns without
        ' waiting.
        S = SoundFile.ToUpper
        If S = "INCORRECT.WAV" Then
          My.Computer.Audio.Play(My.Resources.Incorrect, AudioPlayMode.Background)
        Else
          My.Computer.Audio.Play(SoundFile, AudioPlayMode.Background)
        End If
    End Select

  End Sub

  ''' <summary>
  ''' NewCourseForm sets CourseName. An empty name after the dialog means no course was chosen, so
  ''' the previous name is put back.
  ''' </summary>
  Private Sub NewCourseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewCourseToolStripMenuItem.Click
    Dim CurrentCourse As String

    'display new course form for input of new course name
    CurrentCourse = CourseName
    NewCourseForm.ShowDialog()

    If CourseName = "" Then
      CourseName = CurrentCourse
    Else
      ' A new course clears the highlights, loads its exercises, resets the session totals and
      ' restarts at exercise 1 with StartFlag 5.
      unloadGuideKeys(ShowKeys)
      unloadGuideKeys(ExerciseChar)
      ' read new course
      ReadExercises(CoursesPath & CourseName)
      DisplayExercise.Text = ""
      ExerNum = 1
      initTyping()
      StartFlag = 5
      StartExercise()
    End If

  End Sub

  ''' <summary>
  ''' Lock keys go back to their starting states before the test dialog opens.
  ''' </summary>
  Private Sub TestsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestsToolStripMenuItem.Click
    'restore capslock & NumLock before testing
    RestoreKeystates()
    TestForm.ShowDialog()
  End Sub

  Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click
    'check to see if name has been entered
    If Not LoggedIn Then
      ' Prompts for a name when not logged in, because StudentName is part of the file name below.
      NameForm.ShowDialog()
    End If

    Dim NoRecords As Boolean = True
    'print the Student "record"
    StudentFileName = DataPath & "Student-" & StudentName
    Try
      If File.Exists(StudentFileName) Then
        ' Cleared first so repeated previews do not add duplicate rows. The first line is skipped
        ' as a header, so a file with only a header still counts as having no records.
        record.Clear()
        Dim sr As StreamReader
        sr = New StreamReader(StudentFileName)

        'read the header, discard information
        sr.ReadLine()
        While sr.EndOfStream = False
          record.Add(sr.ReadLine)
          NoRecords = False
        End While
        sr.Close()
      End If
    Catch ex As Exception
      Dim Msg As String
      Msg = "Unable to open file " & StudentFileName
      MessageBox.Show(Msg, MsgBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
      Exit Sub
    End Try

    If NoRecords Then
      Dim Msg As String
      Msg = "Student has no typing data.  There is nothing to report."
      MessageBox.Show(Msg, MsgBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
      Exit Sub
    End If

    ' fix defaults to A4 portrait
    Try
      Dim settings As New PrinterSettings
      Dim psA4 As PaperSize
      psA4 = Nothing
      ' Takes the first paper size whose name contains "A4".
      For Each ps As PaperSize In settings.PaperSizes
        If ps.PaperName.Contains("A4") Then
          psA4 = ps
          Exit For
        End If
      Next

      PrintDocument1.DefaultPageSettings.PaperSize = psA4
      PrintDocument1.DefaultPageSettings.Landscape = False

      'Set the properties of the print preview dialog instance.
      PrintPreviewDialog1.Width = 800
      PrintPreviewDialog1.Height = 600
      PrintPreviewDialog1.Top = 10
      PrintPreviewDialog1.Left = 10

      'Set the document property to the PrintDocument for 
      'which the page settings should be used.
      PrintPreviewDialog1.Document = PrintDocument1

      'Call the showdialog to display the print preview dialog.
      PrintDocument1.PrintController = New StandardPrintController()
      PrintPreviewDialog1.ShowDialog()
    Catch ex As Exception
      MessageBox.Show(ex.Message, MsgBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Try

  End Sub

  ''' <summary>
  ''' Loads the same records as the preview, but only after the printer dialog returns OK. Any
  ''' exception in the whole sequence is shown in a message box.
  ''' </summary>
  Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click

    Try
      'check to see if name has been entered
      If Not LoggedIn Then
        NameForm.ShowDialog()
      End If

      ' Set the document property to the PrintDocument for 
      ' which the page settings should be used.
      PrintDialog1.Document = PrintDocument1
      If PrintDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

        'print the Student "record"
        StudentFileName = DataPath & "Student-" & StudentName
        Dim NoRecords As Boolean = True
        Dim sr As StreamReader
        If File.Exists(StudentFileName) Then
          record.Clear()
          sr = New StreamReader(StudentFileName)

          'read the header, discard information
          sr.ReadLine()
          While sr.EndOfStream = False
            record.Add(sr.ReadLine)
            NoRecords = False
          End While
          sr.Close()
        End If

        If NoRecords Then
          Dim Msg As String
          Msg = "Student has no typing data.  There is nothing to report."
          MessageBox.Show(Msg, MsgBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
          Exit Sub
        End If

        PrintDocument1.PrintController = New StandardPrintController()
        PrintDocument1.Print()
      End If
    Catch ex As Exception
      MessageBox.Show(ex.Message, MsgBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Try

  End Sub

  ''' <summary>
  ''' Called once for each page. The Static i and PageNo keep their values between calls, so each
  ''' page goes on from the next unprinted record, and both are reset after the last page.
  ''' </summary>
  Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As PrintPageEventArgs) Handles PrintDocument1.PrintPage

    Dim printFont As New System.Drawing.Font("Arial", 11)
    Dim myBrush As Brush = Brushes.Black

    Dim ReportStartMarginLeft As Integer = Me.PrintDocument1.DefaultPageSettings.Margins.Left
    Dim ReportStartMarginTop As Integer = Me.PrintDocument1.DefaultPageSettings.Margins.Top
    Dim ReportLayoutHeight As Integer = Me.PrintDocument1.DefaultPageSettings.PaperSize.Height - _
                                        Me.PrintDocument1.DefaultPageSettings.Margins.Top - _
                                        Me.PrintDocument1.DefaultPageSettings.Margins.Bottom
    Dim ReportLayoutWidth As Integer = Me.PrintDocument1.DefaultPageSettings.PaperSize.Width - _
                                       Me.PrintDocument1.DefaultPageSettings.Margins.Left - _
                                       Me.PrintDocument1.DefaultPageSettings.Margins.Right

    Dim LayoutRectangle As Rectangle = New Rectangle(ReportStartMarginLeft, ReportStartMarginTop, ReportLayoutWidth, ReportLayoutHeight)

    Dim numberofRecords As Integer = 0
    Dim yPos As Integer
    ' Headings and columns use fixed X positions, and the data rows below use matching offsets.
    e.Graphics.DrawString("Typing Report for " & StudentName, New System.Drawing.Font("Arial", 18), Brushes.Blue, 80, 50)
    e.Graphics.DrawString(Format(Now, "Long Date"), New System.Drawing.Font("Arial", 11), Brushes.Blue, 550, 60)

    e.Graphics.DrawString("Key", printFont, myBrush, 50 + 320, 100)
    e.Graphics.DrawString("Percent", printFont, myBrush, 60 + 450, 100)
    e.Graphics.DrawString("Speed", printFont, myBrush, 60 + 550, 100)
    e.Graphics.DrawString("Max Speed", printFont, myBrush, 60 + 630, 100)

    e.Graphics.DrawString("Date                Time", printFont, myBrush, 70, 120)
    e.Graphics.DrawString("Exercise No.", printFont, myBrush, 50 + 200, 120)
    e.Graphics.DrawString("Strokes", printFont, myBrush, 50 + 310, 120)
    e.Graphics.DrawString("Errors", printFont, myBrush, 50 + 390, 120)
    e.Graphics.DrawString("Success", printFont, myBrush, 50 + 460, 120)
    e.Graphics.DrawString("   wpm", printFont, myBrush, 60 + 540, 120)
    e.Graphics.DrawString("   wpm", printFont, myBrush, 60 + 630, 120)

    e.Graphics.DrawLine(New Pen(Color.Black, 2), 50, 140, 780, 140)
    yPos = 150

    ' Static initialisers run only once. After that the values carry over from one page and one
    ' print job to the next, until the reset at the end.
    Static PageNo As Integer = 1
    Static i As Integer = 0

    Dim record1 As String

    While i < record.Count
      record1 = record.Item(i).ToString
      Dim S() As String = record1.Split(","c)
      Dim accuracy As Integer

      i = i + 1
      numberofRecords = numberofRecords + 1
      ' E.g. 200 strokes and 10 errors give 95. A test with no strokes is divided by 1 and gives 100.
      accuracy = CInt(Format(100 - (100 * Val(S(4)) / Math.Max(Val(S(3)), 1)), "###.00"))

      e.Graphics.DrawString(S(0) & ", " & S(1), printFont, myBrush, 50, yPos)
      Dim title As String
      title = S(2) & Space(5)
      ' Padding with five spaces lets Substring(0, 5) run on short names. Test entries are padded
      ' or cut to 16 characters and drawn at 250, and other entries are drawn at 260.
      If title.Substring(0, 5) = "Test:" Then
        title = title & Space(16)
        title = title.Substring(0, 16)
        e.Graphics.DrawString(title, printFont, myBrush, 50 + 200, yPos)
      Else
        e.Graphics.DrawString(S(2), printFont, myBrush, 50 + 210, yPos)
      End If


      e.Graphics.DrawString(S(3), printFont, myBrush, 50 + 330, yPos)
      e.Graphics.DrawString(S(4), printFont, myBrush, 50 + 410, yPos)
      e.Graphics.DrawString(accuracy.ToString, printFont, myBrush, 60 + 460, yPos)
      e.Graphics.DrawString(S(5), printFont, myBrush, 60 + 570, yPos)
      e.Graphics.DrawString(S(6), printFont, myBrush, 60 + 650, yPos)
      ' Each row is the font height plus 3 units tall. The gray rule is drawn 3 units above the
      ' new position, just under the row.
      yPos = CInt(yPos + printFont.GetHeight(e.Graphics) + 3)
      e.Graphics.DrawLine(Pens.Gray, 50, yPos - 3, 780, yPos - 3)
      ' After 44 rows the page gets its footer, and HasMorePages makes the framework call this
      ' handler again, which then starts at record i.
      If numberofRecords = 44 Then
        e.Graphics.DrawString("Page " & PageNo.ToString, printFont, myBrush, 60 + 650, _
        Me.PrintDocument1.DefaultPageSettings.PaperSize.Height - 70)
        numberofRecords = 0 ' reset
        PageNo = PageNo + 1
        e.HasMorePages = True
        Exit Sub
      End If
    End While

    Try
      e.Graphics.DrawString("Page " & PageNo.ToString, printFont, myBrush, 60 + 650, _
        Me.PrintDocument1.DefaultPageSettings.PaperSize.Height - 70)
      e.HasMorePages = False
      ' Resetting here lets the next preview or print start again at record 0 on page 1.
      PageNo = 1
      i = 0
    Catch ex As Exception
      MessageBox.Show(ex.Message)
    End Try

  End Sub

  Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
    ' Closes at once when no exercise text is shown. Otherwise it asks first and puts focus back
    ' on the exercise if the answer is not "Yes".
    If DisplayExercise.Text.Trim = "" Then
      Close()
    Else
      MessageForm.Message.Text = NL & "Do you really wish to finish your touch typing exercises ?"
      MessageForm.ShowDialog()
      If MessageResult = "Yes" Then
        Close()
      Else
        DisplayExercise.Focus()
      End If
    End If
  End Sub

  ''' <summary>
  ''' Resets the totals for a new session, reloads ExCount from RepeatNum and puts CourseTitle in
  ''' the form caption.
  ''' </summary>
  Private Sub initTyping()

    'initialize various counts and variables at start of session
    TotalKeyStrokes = 0
    TotalErrors = 0
    TotalTypingTime = 0
    ExCount = RepeatNum
    Me.Text = "Touch Typing - Using " & CourseTitle
  End Sub

  ''' <summary>
  ''' Sends a synthesised key press and release only when the state from GetKeyState, taken as a
  ''' Boolean, differs from newState, so calling it again with the same value does nothing.
  ''' </summary>
  Public Sub SetCapsLockKey(ByVal newState As Boolean)

    'restores capslock key
    If (CBool(GetKeyState(VK_CAPITAL)) <> newState) Then

      'toggle on
      keybd_event(VK_CAPITAL, 0, 0, 0)

      'toggle off
      keybd_event(VK_CAPITAL, 0, KEYEVENTF_KEYUP, 0)

    End If
  End Sub

  Public Sub SetNumLockKey(ByVal newState As Boolean)

    'restores Numlock key
    If (CBool(GetKeyState(VK_NUMLOCK)) <> newState) Then

      'toggle on
      keybd_event(VK_NUMLOCK, 0, 0, 0)

      'toggle off
      keybd_event(VK_NUMLOCK, 0, KEYEVENTF_KEYUP, 0)

    End If
  End Sub

  ''' <summary>
  ''' Any stored value other than "ON" is treated as off for both lock keys.
  ''' </summary>
  Public Sub RestoreKeystates()
    'restores the lock keystates to initial values

    If initCapsLockState = "ON" Then
      SetCapsLockKey(True)
    Else
      SetCapsLockKey(False)
    End If

    If InitNumLockState = "ON" Then
      SetNumLockKey(True)
    Else
      SetNumLockKey(False)
    End If

  End Sub

  Private Sub HelpDocumentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpDocumentToolStripMenuItem.Click
    QuickHelpForm.ShowDialog()
  End Sub

  Private Sub QuickHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuickHelpToolStripMenuItem.Click
    QuickHelpForm.ShowDialog()
  End Sub

  ''' <summary>
  ''' Opens the PDF with the program the shell links to that file type. Nothing happens if the file
  ''' is missing.
  ''' </summary>
  Private Sub FullDocumentationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullDocumentationToolStripMenuItem.Click
    ' read the pdf
    If File.Exists(AppStartPath & "Touch80.pdf") Then
      Process.Start(AppStartPath & "Touch80.pdf")
    End If
  End Sub
  ''' <summary>
  ''' Reuses the full documentation handler through PerformClick, so both menu items behave alike.
  ''' </summary>
  Private Sub DocumentationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DocumentationToolStripMenuItem.Click
    ' open the full documentation
    FullDocumentationToolStripMenuItem.PerformClick()
  End Sub
  Private Sub AboutTouchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutTouchToolStripMenuItem.Click
    AboutForm.ShowDialog()
  End Sub

  Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
    AboutForm.ShowDialog()
  End Sub

  Private Sub finishTypingButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles finishTypingButton.MouseHover
    finishTypingButton.Cursor = Cursors.Hand
  End Sub

  Private Sub ShowMe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowMe.Click

    ' freestyle keyboard and fingers
    ShowFingersForm.ShowDialog()

  End Sub

  ''' <summary>
  ''' Sets the stored usage counter to zero and saves the settings at once, so the reset lasts after
  ''' a restart.
  ''' </summary>
  Private Sub InitCounterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InitCounterButton.Click

    ' reset the counter
    My.Settings.UsageCount1 = 0
    My.Settings.Save()

  End Sub

End Class
