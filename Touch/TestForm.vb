Imports System.IO
Imports System.Reflection

Public Class TestForm
    Public TestFileName As String
    Public TestTitle As String
    Public TestStartTime As DateTime
    Public lin(500) As String
    Public rSourceBox As String
    Public MaxLines As Integer
    Public NumLines As Integer
    Public TestErrors As Integer = 0
    Public TestKeyStrokes As Integer = 0
    Public NumErrors As Integer = 0
    Public ln As Integer
    Public TotalTestChars As Integer
    Public TestKeyCnt As Integer = 0
    Public finishedToEnd As Boolean

    Private Sub TestForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InBox.Enabled = False
        finishedToEnd = False
        TestMeter.Visible = True
        ListBox1.Enabled = True
        ListBox1.Items.Clear()
        If Directory.Exists(TestsPath) Then
            GetFiles(ListBox1, TestsPath)
        Else
            MessageBox.Show("Tests location " & TestsPath & " not found !!" & "  See your Configuration options and make appropriate corrections to the Tests Path.", "Typing Tests", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        End If
    End Sub

    Private Sub TestForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

    Private Sub CancelTestButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelTestButton.Click
        Me.Close()
    End Sub

    Private Sub FinishButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinishButton.Click
        ' Ignores Finish until at least one key has been released in InBox since the test started.
        If TestKeyCnt = 0 Then Exit Sub
        ' When the test ran to the end, KeyUp has already scored the last line. Otherwise the
        ' partial line is scored only against the source prefix of the same length, so untyped
        ' text is not counted as errors.
        If finishedToEnd = False Then
            TestKeyStrokes += InBox.Text.Length
            Dim sourceTyped As String = SourceBox.Text
            If InBox.Text.Length < SourceBox.Text.Length Then sourceTyped = SourceBox.Text.Substring(0, InBox.Text.Length)
            NumErrors = AnalizeTestLine(sourceTyped, InBox.Text)
            TestErrors += NumErrors
        End If
        TestMeter.Visible = False
        SourceBox.Clear()
        InBox.Clear()
        Dim tWordCount As Integer, tWPM As Integer
        Dim tTestTime As TimeSpan
        Dim tEndTime As DateTime
        ' For example, 250 keystrokes count as 50 words.
        tWordCount = CInt(TestKeyStrokes / 5) ' 5 strokes to one word
        tEndTime = DateAndTime.Now ' the end of test time
        tTestTime = tEndTime.Subtract(TestStartTime)  ' find test duration
        ' TotalMinutes is the whole test time, seconds and hours included. For example, 50 words in
        ' 2 min 30 s gives 50 / 2.5 = 20 WPM.
        tWPM = CInt(tWordCount / tTestTime.TotalMinutes)
        ' For example, 10 errors in 200 keystrokes gives 100 - 5 = 95. With no keystrokes the
        ' divisor is 1, so no errors gives 100.
        Dim tAccuracy As Integer = CInt(Format(100 - TestErrors / Math.Max(TestKeyStrokes, 1) * 100, "###.00"))
        TestResultsForm.TestKeystrokes.Text = CStr(TestKeyStrokes)
        TestResultsForm.TestErrors.Text = CStr(TestErrors)
        TestResultsForm.TestAccuracy.Text = CStr(tAccuracy) & "%"
        TestResultsForm.TestSpeed.Text = CStr(tWPM) & " words per min"
        TestResultsForm.ShowDialog()
        If LoggedIn = True Then
            Dim qString As String = Format(Now, "dd-MM-yyyy,  hh:mm tt") & ",Test:" & TestTitle & "," & CStr(TestKeyStrokes) & "," & CStr(TestErrors) & "," & CStr(tWPM) & "," & CStr(tWPM)
            SaveRecord(DataPath & "Student-" & StudentName, qString)
        End If
        Me.Close()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' TestsPath must end with a path separator for this concatenation to form a path.
        TestFileName = CStr(TestsPath & ListBox1.Items(ListBox1.SelectedIndex))
        Dim tempTest As String = My.Computer.FileSystem.ReadAllText(TestFileName, System.Text.Encoding.ASCII)
        ViewBox.Text = tempTest
        ' The first line is the title and is skipped. With no CRLF, index is -1 and only the first
        ' character is dropped.
        Dim index As Integer = tempTest.IndexOf(vbCrLf)
        WordCountLabel.Text = CStr(wordcount(tempTest.Substring(index + 2))) & " words"
        StartTestButton.Focus()
    End Sub

    Private Sub StartTestButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartTestButton.Click
        ' first Load the Test File
        If ListBox1.SelectedIndex < 0 Then Exit Sub
        InBox.Enabled = True
        ListBox1.Enabled = False
        ' lin is sized from the previewed line count. Only the non-blank lines after the title are
        ' stored, from index 1, so they fit.
        MaxLines = ViewBox.Lines.Length - 1
        ReDim lin(MaxLines)
        Dim tstr As String
        TotalTestChars = 0
        NumLines = 0
        Dim filenumber As Integer = FreeFile() ' get a free file number
        FileOpen(filenumber, TestFileName, OpenMode.Input)
        ' first line is always title
        TestTitle = Trim(LineInput(filenumber))

        While Not EOF(filenumber) ' loop until end of file
            tstr = Trim(LineInput(filenumber)) ' read a line of data
            If tstr.Length > 0 Then
                ' Padding to 70 lets Substring(0, 69) work on short lines. Lines longer than 69
                ' characters are cut.
                tstr += Space(70)
                tstr = Trim(tstr.Substring(0, 69)) ' take the first 69 characters and trim
                TotalTestChars += tstr.Length  ' count total number of characters
                NumLines += 1
                lin(NumLines) = tstr
            End If
        End While

        FileClose(filenumber) ' close the file
        'configure meter
        TestMeter.Maximum = TotalTestChars
        TestMeter.Minimum = 0
        TestMeter.Value = 0
        TestMeter.Visible = True
        ' Set Beginning Values
        TestKeyCnt = 0  'keystroke counter
        TestErrors = 0 ' total errors
        TestStartTime = DateAndTime.Now
        ln = 1 ' set to begining of test
        SourceBox.Text = lin(ln)
        ' rSourceBox keeps the last word with its leading space, e.g. "the quick fox" gives "
        ' fox".
        Dim Spacepos As Integer = SourceBox.Text.LastIndexOf(" ")
        If Spacepos > -1 Then
            rSourceBox = SourceBox.Text.Substring(Spacepos)
        Else
            rSourceBox = SourceBox.Text
        End If
        InBox.Focus()

    End Sub

    Private Sub InBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles InBox.KeyUp
        Dim NextLine As String
        Dim mEndofLine As Boolean

        Select Case e.KeyValue
            Case Keys.Enter ' end of line at Enter
                mEndofLine = True
            Case Else       ' else continue checking the keys
                mEndofLine = False
        End Select

        ' TestKeyCnt counts every key release except Backspace, including Enter and Shift, and
        ' never drops below 0.
        If e.KeyValue = Keys.Back Then
            TestKeyCnt = (TestKeyCnt - 1)
            If TestKeyCnt < 0 Then
                TestKeyCnt = 0
                Exit Sub
            End If
        Else
            TestKeyCnt = (TestKeyCnt + 1)
            ' More key releases than test characters are possible, and a Value above Maximum would
            ' throw.
            If TestKeyCnt <= TestMeter.Maximum Then TestMeter.Value = TestKeyCnt
            Dim SpacePos As Integer = InBox.Text.LastIndexOf(" ")
            If SpacePos > -1 Then
                NextLine = InBox.Text.Substring(SpacePos)
            Else
                NextLine = InBox.Text ' for last line without spaces at end
            End If
            ' A line ends when the last typed word equals the source's last word, when the lengths
            ' match, or on Enter.
            If NextLine = rSourceBox Or InBox.Text.Length = SourceBox.Text.Length Or mEndofLine = True Then 'get next line of text and increment test line at blank space
                NumErrors = AnalizeTestLine(SourceBox.Text, InBox.Text)
                TestErrors += NumErrors
                ' Keystrokes are the characters left on the line, not the key releases.
                TestKeyStrokes += InBox.Text.Length
                InBox.Text = ""
                ln += 1
                ' Setting finishedToEnd stops FinishButton from scoring the now empty line again.
                ' Exit Sub is needed because the form closes inside PerformClick.
                If ln > NumLines Then
                    finishedToEnd = True
                    FinishButton.PerformClick()
                    Exit Sub
                End If
                SourceBox.Text = lin(ln)
                SpacePos = SourceBox.Text.LastIndexOf(" ") ' get next Source check
                If SpacePos > -1 Then
                    rSourceBox = SourceBox.Text.Substring(SpacePos)
                Else
                    rSourceBox = SourceBox.Text
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Scores one line and returns the number of user characters that did not match: the userText
    ''' length minus cMatches. An empty userText returns 0.
    ''' </summary>
    Private Function AnalizeTestLine(ByVal sourceText As String, ByVal userText As String) As Integer
        Dim i As Integer, maxchars As Integer, j As Integer, cMatches As Integer = 0, k As Integer = 0, x As Integer
        Dim NumMistype As Integer
        maxchars = userText.Length
        ' loop through user text string
Loop2:  ' from labeled gotos
        ' Jumping to Loop2 advances both pointers. Jumping to Loop1 advances only the source
        ' pointer, which skips a source character the user left out.
        i += 1 ' increment the position pointer
Loop1:  ' from labeled gotos
        j += 1
        ' above we stagger the user and source string pointers by one character
        ' thus we predispose the cursor to be pointing to the beginning of next word and not the end of the last word.
        ' this allows us to account for most 3-4 letter trasposition errors without any special handling.
        ' water...and watre...would provide "u" "r" "e" "\s" while
        ' water...then watre...provides "\s" "u" "r" "e".
Loop3: ' key check loop
        Do
            ' Scoring stops when either pointer passes the user text length, so source text beyond
            ' what was typed is never counted.
            If i > maxchars Or j > maxchars Then
                Return maxchars - cMatches
            End If
            ' keystroke/char match
            If Mid(userText, i, 1) = Mid(sourceText, j, 1) Then
                ' good stroke
                cMatches += 1
                GoTo Loop2
            End If
            ' checking for first internal letter tx: watre for water
            If sourceText.Length >= j + 1 Then
                If Mid(userText, i + 1, 1) = Mid(sourceText, j + 1, 1) Then
                    ' clear tx error
                    i += 1
                    j += 1
                    cMatches += 1
                    GoTo Loop2
                End If
            End If
            ' mistype error by user or omission by source
            NumMistype += 1
            'if two letters ahead match check for omission else continue checking
            If InStr(j + 1, sourceText, Mid(userText, i, 2), CompareMethod.Binary) > 0 Then GoTo Loop1
            ' if the user's next two letters match sources next letter then a omission was made 
            If InStr(j, sourceText, Mid(userText, i + 1, 2), CompareMethod.Binary) > 0 Then
                i += 1
                NumMistype -= 1
            Else
                x = 0
                Dim y As Integer

                ' Scans ahead in the user text for a two-character run found later in the source.
                ' Code 2 resumes by advancing the source pointer; code 3 rechecks at the current
                ' positions.
                For k = 0 To maxchars - 1
                    y = i + k
                    If InStr(j + 1, sourceText, Mid(userText, y, 2), CompareMethod.Binary) > 0 Then
                        i = y
                        NumMistype -= 1
                        x = 2
                        Exit For
                    ElseIf InStr(j, sourceText, Mid(userText, y, 2), CompareMethod.Binary) > 0 Then
                        i = y
                        NumMistype -= 1
                        x = 3
                        Exit For
                    End If
                Next

                If x > 0 Then
                    Select Case x
                        Case 2
                            GoTo Loop1
                        Case 3
                            GoTo Loop3
                        Case Else
                            Exit Select
                    End Select
                End If

                ' No resync point was found, so the remaining user characters stay unmatched and
                ' count as errors.
                Exit Do
            End If
        Loop
        Return maxchars - cMatches

    End Function

    ''' <summary>
    ''' A word is counted when a character in the range 33 to 127 is followed by a space or CR. "ab
    ''' cd" counts 1, but "ab cd" followed by CRLF counts 2.
    ''' </summary>
    Public Function wordcount(ByVal t As String) As Integer
        Dim i As Integer = 0
        Dim wordct As Integer
        Dim sc As Char
        Dim nsc As Char
        While i <= t.Length - 2
            sc = CChar(t.Substring(i, 1))
            nsc = CChar(t.Substring(i + 1, 1))
            If Asc(sc) >= 33 And Asc(sc) <= 127 Then
                If nsc = Space(1) Or nsc = vbCr Then wordct += 1
            End If
            i += 1
        End While
        Return wordct
    End Function

    Public Function GetResourceContent(ByVal filename As String) As String

        Dim mAssembly As Assembly = Assembly.GetExecutingAssembly()
        Dim sContents As String
        'don't forget to add application name e.g.: namespace.TextFiles.myfile.txt
        Dim s As Stream = mAssembly.GetManifestResourceStream(mAssembly.GetName.Name & "." & filename)
        ' GetManifestResourceStream returns Nothing for an unknown name, and the StreamReader
        ' constructor then throws.
        Dim sr As New StreamReader(s)
        sContents = sr.ReadToEnd
        sr.Close()
        Return sContents

    End Function


End Class
