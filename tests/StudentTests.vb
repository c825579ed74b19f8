Imports Touch

''' <summary>
''' Touch's students: the name and its last record, forced login, records, typing tests and the
''' printed report.
''' </summary>
Public Class StudentTests
    Inherits TouchSession

    ''' <summary>
    ''' The first line of every student file; records follow it, one per stopped exercise or
    ''' finished test.
    ''' </summary>
    Private Const Header As String = "Date,Time,Exercise,Keystrokes,Errors,Speed,MaxSpeed"

    Private Function LogIn(ByVal name As String) As Action(Of Form)
        Return Ui.Enter("NameTextBox", name, "OKButton")
    End Function

    ''' <summary>Closes the print preview once its pages are drawn, or after five seconds.</summary>
    Private Function ClosePreviewWhen(ByVal drawn As Func(Of Boolean)) As Action(Of Form)
        ' Polls every 20 ms and closes after at most five seconds either way, so a preview that
        ' never finishes drawing can't hang the test; the page assertions then show the failure.
        Return Sub(f)
                   Dim until As Date = Now.AddSeconds(5)
                   Do Until drawn() OrElse Now > until
                       Ui.Wait(20)
                   Loop
                   f.Close()
               End Sub
    End Function

    Private Function ReadLastResults(ByVal shown As List(Of String)) As Action(Of Form)
        Return Sub(f)
                   shown.Add(CType(f, LastResultsForm).ResultsLabel.Text)
                   Ui.Click("OKButton")(f)
               End Sub
    End Function

    ''' <summary>
    ''' Logging in shows the student's last complete exercise record and carries on at that
    ''' exercise. Cancel leaves no one logged in, and a blank name is refused.
    ''' </summary>
    <Fact>
    Public Sub Name_LogsInShowsTheLastValidRecordAndCarriesOnThere()
        ' The last line has only four fields and the one before is a test record, so the record
        ' expected below is the second data line.
        File.WriteAllLines(Path.Combine(DataFolder, "Student-Ann"), {Header,
                           "01-12-2026, 09:10 AM,3,120,6,14,16",
                           "02-12-2026, 10:20 AM,2,240,12,18,22",
                           "03-12-2026,  11:30 AM,Test:Home Keys Test,56,1,20,20",
                           "04-12-2026, 12:00 PM,4,100"})
        Dim form = Start()
        StartExercise(form, 4)
        Ui.Answer(Ui.Click("CancelButn"))
        form.mnuName.PerformClick()
        Ui.Settle()
        Assert.False(LoggedIn)
        Assert.Equal("Name: Not Given", form.NameDisplay.Text)

        Dim shown As New List(Of String)
        ' A name of one space counts as no name: its message takes the Ui.OK, and the login that
        ' follows takes the last-results form.
        Ui.Answer(Sub(f)
                      Ui.Enter("NameTextBox", " ", "OKButton")(f)
                      LogIn("Ann")(f)
                  End Sub, Ui.OK, ReadLastResults(shown))
        form.mnuName.PerformClick()
        Ui.Settle()
        Assert.Equal("Please enter your name.", Ui.Messages.Single)
        Assert.True(LoggedIn)
        Assert.Equal("Name: Ann", form.NameDisplay.Text)
        Assert.Equal("Date: 02-12-2026" & NL & "Time: 10:20 AM" & NL & "Exercise: 2" & NL & "Keystrokes: 240" & NL &
                     "Errors: 12" & NL & "Speed: 18 words per min" & NL & "Maximum speed: 22 words per min", shown.Single)
        Assert.Equal(2, ExerNum)
        Assert.Equal(Exercise(2), form.DisplayExercise.Text)
        ' Switching to exercise 2 must clear the keypad keys lit by exercise 4.
        Assert.Equal(Control.DefaultBackColor, form.ButtonNum0.BackColor)   ' exercise 4's keys are put out
    End Sub

    ''' <summary>
    ''' With ForceLogin=Y, Next is refused until a name is given, and Start asks for the name before
    ''' the exercise number. A later login moves to that student's last exercise.
    ''' </summary>
    <Fact>
    Public Sub ForceLogin_NextIsRefusedAndStartAsksForTheNameFirst()
        WriteIni("ForceLogin=Y")
        Dim form = Start()
        Ui.Answer(Ui.OK)
        form.NextButton.PerformClick()
        Ui.Settle()
        Assert.StartsWith("You are required to enter your name", Ui.Messages.Single)
        ' The refusal leaves ExerNum at its starting value of 0.
        Assert.Equal(0, ExerNum)
        Ui.Answer(LogIn("Bob"), Ui.Enter("ExNumTextBox", "3", "OKButton"))
        form.StartButton.PerformClick()
        Ui.Settle()
        Assert.Equal("Name: Bob", form.NameDisplay.Text)
        Assert.Equal(Exercise(3), form.DisplayExercise.Text)

        File.WriteAllLines(Path.Combine(DataFolder, "Student-Al"), {Header, "02-12-2026, 10:20 AM,2,240,12,18,22"})
        Ui.Answer(LogIn("Al"), Ui.Click("OKButton"))
        form.mnuName.PerformClick()
        Ui.Settle()
        Assert.Equal(Exercise(2), form.DisplayExercise.Text)   ' carries on at Al's exercise
    End Sub

    ''' <summary>
    ''' Each stopped exercise appends one record under a single header. Its fields are keystrokes,
    ''' errors, speed and 0 as the maximum, and logging in again shows the newest record.
    ''' </summary>
    <Fact>
    Public Sub Records_EachStoppedExerciseIsAddedAfterOneHeaderAndReadBack()
        Dim form = Start(), studentFile As String = Path.Combine(DataFolder, "Student-Cy")
        Ui.Answer(LogIn("Cy"))
        form.mnuName.PerformClick()
        ' "asdx" strikes x where f is expected, giving the one error in the second record.
        For Each keys In {"asdf", "asdx"}
            StartExercise(form, 1)
            StartedSecondsAgo(form, 30)   ' 1 word in half a minute: 2 wpm
            Ui.Press(form.DisplayExercise, keys)
            Ui.Answer(ReadResults(New List(Of String)))
            form.StopButton.PerformClick()
            Ui.Settle()
        Next
        Dim lines() As String = File.ReadAllLines(studentFile)
        ' One header line and two records: the header is written once, not per record.
        Assert.Equal(3, lines.Length)
        Assert.Equal(Header, lines(0))
        Assert.Matches("^\d\d-\d\d-\d{4}, \d\d:\d\d [AP]M,1,4,0,2,0$", lines(1))
        Assert.Matches("^\d\d-\d\d-\d{4}, \d\d:\d\d [AP]M,1,4,1,2,0$", lines(2))

        Dim shown As New List(Of String)
        Ui.Answer(LogIn("Cy"), ReadLastResults(shown))
        form.mnuName.PerformClick()
        Ui.Settle()
        Assert.Contains("Errors: 1" & NL, shown.Single)
    End Sub

    ''' <summary>
    ''' A typing test shows its text and word count, scores each line on Enter and shows its
    ''' results. It also saves a record under "Test:" followed by the test's title. A second run
    ''' with nothing typed scores zeros.
    ''' </summary>
    <Fact>
    Public Sub TypingTest_PreviewsScoresEachLineAndSavesATestRecord()
        Dim form = Start()
        Ui.Answer(LogIn("Dee"))
        form.mnuName.PerformClick()
        Dim preview As String = Nothing, words As String = Nothing, listed As String() = Nothing
        Dim errorsByLine As New List(Of Integer), results As New List(Of String)
        Dim readResults As Action(Of Form) = Sub(f)
                                                 Dim result As TestResultsForm = CType(f, TestResultsForm)
                                                 results.AddRange({result.TestKeystrokes.Text, result.TestErrors.Text, result.TestAccuracy.Text, result.TestSpeed.Text})
                                                 result.OKButton.PerformClick()
                                             End Sub
        Ui.Answer(Sub(f)
                      Dim test As TestForm = CType(f, TestForm)
                      listed = test.ListBox1.Items.Cast(Of String).OrderBy(Function(t) t).ToArray()
                      test.ListBox1.SelectedItem = "HomeKeysTest"
                      Assert.Equal("HomeKeysTest", test.ListBox1.SelectedItem)
                      preview = test.ViewBox.Text
                      words = test.WordCountLabel.Text
                      test.StartTestButton.PerformClick()
                      ' Set after StartTestButton, so the start time written by the click is
                      ' replaced rather than replacing this one.
                      test.TestStartTime = Now.AddSeconds(-115)   ' as if begun 1 min 55 s ago
                      For Each typed In {"all lads ask dad for a salab", "a sad lass has a glass flask"}
                          ' Errors so far, read before each line: 0 before the first and 1 after
                          ' it.
                          errorsByLine.Add(test.TestErrors)
                          test.InBox.Text = typed
                          Ui.Raise(test.InBox, "OnKeyUp", New KeyEventArgs(Keys.Enter))
                      Next
                  End Sub, readResults)
        form.TestsToolStripMenuItem.PerformClick()
        Ui.Settle()
        Ui.Answer(Sub(f)
                      Dim test As TestForm = CType(f, TestForm)
                      test.ListBox1.SelectedItem = "HomeKeysTest"
                      test.StartTestButton.PerformClick()
                      ' Enter on an empty line adds no keystrokes, so Finish reports a test with
                      ' none.
                      Ui.Raise(test.InBox, "OnKeyUp", New KeyEventArgs(Keys.Enter))   ' Enter on an empty line, then Finish
                      test.FinishButton.PerformClick()
                  End Sub, readResults)
        form.TestsToolStripMenuItem.PerformClick()
        Ui.Settle()
        Assert.Equal({"HomeKeysTest", "QuickFoxTest"}, listed)
        Assert.Equal(File.ReadAllText(Path.Combine(Folder, "Tests", "HomeKeysTest")), preview)
        Assert.Equal("14 words", words)
        Assert.Equal({0, 1}, errorsByLine)
        ' 28 + 28 typed characters give 56 keystrokes, and Enter is not one; 55 of 56 right is
        ' 98.2%, shown as 98%. With no keystrokes, accuracy shows 100% and speed 0.
        Assert.Equal({"56", "1", "98%", "6 words per min", "0", "0", "100%", "0 words per min"}, results)   ' 11 words in 1 min 55 s
        Dim records() As String = File.ReadAllLines(Path.Combine(DataFolder, "Student-Dee"))
        ' Test records use two spaces before the time and the test's title rather than its file
        ' name; speed and maximum speed are both 6.
        Assert.Matches("^\d\d-\d\d-\d{4},  \d\d:\d\d [AP]M,Test:Home Keys Test,56,1,6,6$", records(1))
        Assert.EndsWith(",Test:Home Keys Test,0,0,0,0", records(2))
    End Sub

    ''' <summary>
    ''' 45 records fill two printed pages, and the test record with no keystrokes is drawn like the
    ''' others. A student with no file gets a message instead of a preview.
    ''' </summary>
    <Fact>
    Public Sub PrintPreview_DrawsTwoPagesForFortyFiveRecordsAndNothingForNone()
        ' n Mod 5 + 1 cycles the exercise numbers through 1 to 5 across the 44 exercise records.
        File.WriteAllLines(Path.Combine(DataFolder, "Student-Eve"), {Header}.Concat(
                           Enumerable.Range(1, 44).Select(Function(n) "01-12-2026, 09:10 AM," & (n Mod 5 + 1) & ",200,10,20,24")).
                           Concat({"01-12-2026, 09:20 AM,Test:Home Keys Test,0,0,0,0"}))   ' a test finished with no keystrokes
        Dim form = Start()
        Dim pages As New List(Of Boolean)
        ' Added after the form's own PrintPage handler, so each HasMorePages read here is the
        ' value that handler has already set.
        AddHandler form.PrintDocument1.PrintPage, Sub(sender, e) pages.Add(e.HasMorePages)
        Ui.Answer(LogIn("Eve"), ClosePreviewWhen(Function() pages.Count >= 2))
        form.PrintPreviewToolStripMenuItem.PerformClick()
        Ui.Settle()
        Assert.Equal({True, False}, pages)

        ' Set directly to a name with no student file, without going through the login dialog.
        StudentName = "Zed"
        Ui.Answer(Ui.OK)
        form.PrintPreviewToolStripMenuItem.PerformClick()
        Ui.Settle()
        Assert.Equal("Student has no typing data.  There is nothing to report.", Ui.Messages.Single)
    End Sub

    ''' <summary>
    ''' Print after a preview still draws the page again and hands a new job to the printer.
    ''' </summary>
    <Fact>
    Public Sub Print_SendsTheReportToThePrinterAlsoAfterAPreview()
        File.WriteAllLines(Path.Combine(DataFolder, "Student-Flo"), {Header, "01-12-2026, 09:10 AM,1,200,10,20,24"})
        Dim form = Start()
        Dim pages As Integer = 0
        AddHandler form.PrintDocument1.PrintPage, Sub(sender, e) pages += 1
        Ui.Answer(LogIn("Flo"), ClosePreviewWhen(Function() pages > 0))
        form.PrintPreviewToolStripMenuItem.PerformClick()
        Ui.Settle()
        Dim newest As Integer = NewestPrintJob()
        ' Reset so that only the pages drawn for the printer are counted.
        pages = 0
        ' The OK answers the print dialog.
        Ui.Answer(Ui.Click("OK"))
        form.PrintToolStripMenuItem.PerformClick()
        Ui.Settle()
        Assert.Equal(1, pages)
        Assert.True(NewestPrintJob() > newest)
    End Sub

    ''' <summary>The number of the newest job that the PDF printer of CUPS has taken, or 0.</summary>
    Private Function NewestPrintJob() As Integer
        ' Lists every job, finished or not, of the CUPS queue named PDF; each line starts with the
        ' job id, such as "PDF-12".
        Dim lpstat As Process = Process.Start(New ProcessStartInfo("lpstat", "-W all -o PDF") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim listed As String = lpstat.StandardOutput.ReadToEnd()
        lpstat.WaitForExit()
        ' "PDF-12 ..." gives 12; with no lines DefaultIfEmpty gives 0, so Max doesn't throw on an
        ' empty sequence.
        Return listed.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(job) CInt(job.Split(" "c)(0).Substring("PDF-".Length))).DefaultIfEmpty(0).Max()
    End Function
End Class
