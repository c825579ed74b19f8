' Edits the Touch.ini settings file in the application's startup folder through a dialog. On load
' it fills the sound and usage-mode lists, then, if the file exists, reads each key through
' GetIniString into the controls. On Save it rewrites the whole file from the controls and closes
' the form. Setting the courses path text fires CoursesPathTextBox_TextChanged, which refills
' CrsListBox through GetFiles, so a course can only be selected after the path is set. The sound
' choice is split between SoundComboBox and SoundFileTextBox, and the combo handler, file picker,
' load and save keep the two in step.
Imports System.IO


Public Class TouchConfigForm
    ''' <summary>
    ''' This is read once when the form is built. SaveButton_Click writes Touch.ini in this folder,
    ''' which is the same folder the Load handler reads from through Application.StartupPath.
    ''' </summary>
    Public appStartPath As String = Application.StartupPath 'Application StartumpPath

    Private Sub TouchConfigForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any runtime error in a step below is passed over and loading moves on to the next
        ' statement, so one bad or missing key does not stop the rest of the form from filling.
        On Error Resume Next

        Dim CourseName As String
        Dim AppPath As String
        Dim IniFileName As String
        Dim strInput As String = ""
        ' Clear all of the fields on the dialog window.
        SoundFileTextBox.Enabled = False
        ' Add values to the Sound Combo Box
        SoundComboBox.Items.Add("Beep1")
        SoundComboBox.Items.Add("Beep2")
        SoundComboBox.Items.Add("Incorrect.wav")

        ' These items must exist before the ini values are applied, since the sound and usage-mode
        ' texts read back are meant to match them.
        UsageModeComboBox.Items.Add("Private")
        UsageModeComboBox.Items.Add("Public")

        ' Read the correct values from Touch.ini

        AppPath = Application.StartupPath
        IniFileName = AppPath & "\Touch.ini"  ' Set Touch.ini path and filename
        ' When Touch.ini is absent, every control keeps its designer default and no course is
        ' selected.
        If File.Exists(IniFileName) Then
            UsageModeComboBox.Text = GetIniString("UsageMode=", IniFileName)
            CourseName = GetIniString("CourseName=", IniFileName)
            ' Val reads the leading number and CInt rounds it, and anything outside 1 to 10 falls
            ' back to 1. For example, "7" gives 7, while "15" and "abc" (where Val gives 0) both
            ' give 1.
            Dim RepeatNumber As Integer = CInt(Val(GetIniString("RepeatNumber=", IniFileName)))
            Select Case RepeatNumber
                Case 1 To 10 : RepeatNumNumericUpDown.Value = RepeatNumber
                Case Else : RepeatNumNumericUpDown.Value = 1
            End Select
            ' Only the first letter counts after upper-casing. "yes" or "y" checks the box, "No"
            ' or any other letter clears it, and an empty or missing value leaves the box as it
            ' was.
            strInput = UCase(GetIniString("BeepOnError=", IniFileName))
            If strInput.Length > 0 Then
                If strInput.Substring(0, 1) = "Y" Then
                    BeepOnErrorCheckBox.Checked = True
                Else
                    BeepOnErrorCheckBox.Checked = False
                End If
            End If

            strInput = UCase(GetIniString("ForceLogin=", IniFileName))
            If strInput.Length > 0 Then
                If strInput.Substring(0, 1) = "Y" Then
                    ForceLoginCheckBox.Checked = True
                Else
                    ForceLoginCheckBox.Checked = False
                End If
            End If

            DataPathTextBox.Text = GetIniString("StudentDataPath=", IniFileName)
            ' A stored value such as Data\ becomes Data, so the text box holds the folder without
            ' its closing separator.
            If DataPathTextBox.Text.Substring(DataPathTextBox.Text.Length() - 1, 1) = "\" Then 'Strip off ending slash (\) if it exists
                DataPathTextBox.Text = DataPathTextBox.Text.Substring(0, DataPathTextBox.Text.Length() - 1)
            End If

            ' Assigning this text fires CoursesPathTextBox_TextChanged. That handler loads
            ' CrsListBox from the folder or, if the folder is missing, shows a message, and the
            ' course selection further down depends on the list being filled here.
            CoursesPathTextBox.Text = GetIniString("CoursesPath=", IniFileName)
            If CoursesPathTextBox.Text.Substring(CoursesPathTextBox.Text.Length() - 1, 1) = "\" Then 'Strip off ending slash (\) if it exists
                CoursesPathTextBox.Text = CoursesPathTextBox.Text.Substring(0, CoursesPathTextBox.Text.Length() - 1)
            End If

            TestsPathTextBox.Text = GetIniString("TestsPath=", IniFileName)
            If TestsPathTextBox.Text.Substring(TestsPathTextBox.Text.Length() - 1, 1) = "\" Then 'Strip of ending slash (\) if it exists
                TestsPathTextBox.Text = TestsPathTextBox.Text.Substring(0, TestsPathTextBox.Text.Length() - 1)
            End If

            ' Known names are matched ignoring case and shown in the list's spelling. Any other
            ' value is treated as a file path: an existing file goes into SoundFileTextBox and
            ' leaves the combo text unset, while a missing one falls back to Beep1.
            Dim SoundString As String = GetIniString("Sound=", IniFileName)
            Select Case SoundString.ToUpper
                Case "BEEP1" : SoundComboBox.Text = "Beep1"
                Case "BEEP2" : SoundComboBox.Text = "Beep2"
                Case "INCORRECT.WAV"
                    SoundComboBox.Text = "Incorrect.wav"
                    ' Keeping Incorrect.wav in the file box as well means Save writes
                    ' Sound=Incorrect.wav through its file-box branch.
                    SoundFileTextBox.Text = SoundString
                Case Else
                    If File.Exists(SoundString) Then  ' save sound file
                        SoundFileTextBox.Text = SoundString
                    Else
                        SoundComboBox.Text = "Beep1"
                    End If
            End Select

            ' Determine proper course name to select with the list box
            Dim CrsSelect As Object
            Dim IndexNo As Integer
            ' The first item whose text equals the stored course name, ignoring case, is located
            ' by FindStringExact and selected. If no item matches, nothing is selected.
            For Each CrsSelect In CrsListBox.Items
                If (CrsSelect.ToString.ToUpper = UCase(CourseName)) Then
                    IndexNo = CrsListBox.FindStringExact(CrsSelect.ToString())
                    If (IndexNo >= 0) Then
                        CrsListBox.SetSelected(IndexNo, True)
                        Exit For
                    End If
                End If
            Next CrsSelect

        End If
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Dim FileNum As Integer
        Dim ini_path As String = appStartPath & "\Touch.ini"

        On Error Resume Next

        ' FreeFile returns an unused file number. Opening in Output mode creates Touch.ini or
        ' empties an existing one, so every key is rewritten below.
        FileNum = FreeFile()
        FileOpen(FileNum, ini_path, OpenMode.Output) 'Open Touch.ini file
        ' A file that cannot be opened is reported and the dialog stays open, so nothing is lost.
        If Err.Number <> 0 Then
            MsgBox(Err.Description, MsgBoxStyle.Exclamation, Text)
            Exit Sub
        End If

        ' Keys are written under one section header in a fixed order, and the apostrophe lines
        ' label the three path keys.
        PrintLine(FileNum, "[Touch Typing Options]")
        PrintLine(FileNum, "UsageMode=" & UsageModeComboBox.Text)
        PrintLine(FileNum, "CourseName=" & CrsListBox.SelectedItem.ToString)
        ' RepeatNumber is written from the control's Decimal value, and Load reads it back through
        ' Val.
        PrintLine(FileNum, "RepeatNumber=" & RepeatNumNumericUpDown.Value.ToString) 'Convert
        If BeepOnErrorCheckBox.Checked Then
            PrintLine(FileNum, "BeepOnError=Y")
        Else
            PrintLine(FileNum, "BeepOnError=N")
        End If
        If ForceLoginCheckBox.Checked Then
            PrintLine(FileNum, "ForceLogin=Y")
        Else
            PrintLine(FileNum, "ForceLogin=N")
        End If

        'From .wav file selection dialog box
        If SoundFileTextBox.Text <> "" Then
            If SoundFileTextBox.Text.ToUpper = "INCORRECT.WAV" Then
                PrintLine(FileNum, "Sound=Incorrect.wav")
            Else
                If (Not SoundFileTextBox.Text = "") And (File.Exists(SoundFileTextBox.Text)) Then
                    ' save sound file
                    PrintLine(FileNum, "Sound=" & SoundFileTextBox.Text)
                Else
                    PrintLine(FileNum, "Sound=Beep2")
                End If
            End If
        Else
            PrintLine(FileNum, "Sound=" & SoundComboBox.Text)
        End If

        PrintLine(FileNum, "'Course Files")
        PrintLine(FileNum, "CoursesPath=" & CoursesPathTextBox.Text)
        PrintLine(FileNum, "'Test Files")
        PrintLine(FileNum, "TestsPath=" & TestsPathTextBox.Text)
        PrintLine(FileNum, "'Student Data Files")
        PrintLine(FileNum, "StudentDataPath=" & DataPathTextBox.Text)

        ' Closing the file number flushes the written lines to disk before the form closes.
        FileClose(FileNum)  ' Write Touch.ini file to disk

        Me.Close() ' Exit Dialog
    End Sub

    Private Sub CancelButn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButn.Click
        ' This closes without writing, so Touch.ini keeps whatever it held when the form opened.
        Me.Close()
    End Sub

    Private Sub CoursesPathButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CoursesPathButton.Click
        Dim fbdresults As DialogResult

        ' FolderBrowserDialog1 is shared by the three path buttons, so each handler sets
        ' SelectedPath and Description itself before showing it. Cancel leaves the text box
        ' unchanged, and a new courses path also refreshes the course list through the TextChanged
        ' handler.
        With FolderBrowserDialog1
            'File Browser Dialog
            .SelectedPath() = CoursesPathTextBox.Text
            .Description() = "Select Location of Course Files"
            fbdresults = .ShowDialog() 'File Select Results File Name

            If fbdresults = Windows.Forms.DialogResult.OK Then
                CoursesPathTextBox.Text = .SelectedPath
            End If
        End With
    End Sub

    Private Sub TestPathButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TestPathButton.Click
        Dim fbdresults As DialogResult

        With FolderBrowserDialog1
            'File Browser Dialog
            .SelectedPath() = TestsPathTextBox.Text
            .Description() = "Select Location of Test Files"
            fbdresults = .ShowDialog() 'File Select Results File Name

            If fbdresults = Windows.Forms.DialogResult.OK Then
                TestsPathTextBox.Text = .SelectedPath
            End If
        End With
    End Sub

    Private Sub DataPathButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataPathButton.Click
        Dim fbdresults As DialogResult

        With FolderBrowserDialog1
            'File Browser Dialog
            .SelectedPath() = DataPathTextBox.Text
            .Description() = "Select Location of Data Files"
            fbdresults = .ShowDialog() 'File Select Results File Name

            If fbdresults = Windows.Forms.DialogResult.OK Then
                DataPathTextBox.Text = .SelectedPath
            End If
        End With
    End Sub

    Private Sub SoundPathButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SoundPathButton.Click
        Try
            With OpenFileDialog1
                'file browser dialog
                .FileName = SoundFileTextBox.Text
                ' The dialog refuses a name that does not exist, so the chosen path is one Save
                ' keeps rather than replacing it with Beep2, as long as the file is still there
                ' when saving.
                .CheckFileExists = True                    'make sure file exists
                .CheckPathExists = True                    'make sure path exists
                .DefaultExt = "wav"                          'default file extension
                .Filter = "wav sound files (*.wav)|*.wav|" & _
                    "All files|*.*"                        'file filter
                .Multiselect = False                       'single file select
                .RestoreDirectory = True                   'restore curr. dir.
                .ShowHelp = True                           'show help button
                .ShowReadOnly = False                      'show readonly box
                .ReadOnlyChecked = False                   'readonly unchecked
                .Title = "Select a wav sound file"         'dialog box title
                .ValidateNames = True                      'validate file name

                'show the dialog box
                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Try
                        'show selected file
                        SoundFileTextBox.Text = .FileName
                        ' Clearing the combo text sends Test Sound to its file branch and leaves
                        ' the file box as the choice Save writes.
                        SoundComboBox.Text = ""
                    Catch exc As Exception
                        Throw exc
                    End Try
                End If
            End With
        Catch exc As Exception
            ' Errors raised while setting up or showing the dialog are reported here instead of
            ' escaping the click handler.
            MsgBox(exc.Message, MsgBoxStyle.Exclamation, Text)
        End Try

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' This restores the defaults: folders under the startup path, Beep2 and COURSE01. Setting
        ' CoursesPathTextBox reloads the course list before the loop below looks for COURSE01,
        ' which is matched ignoring case. If that course is absent, the selection is left as it
        ' was.
        Dim AppPath As String = Application.StartupPath ' Get Application Startup Path

        UsageModeComboBox.Text = "Private"        ' Set Usage to Private
        RepeatNumNumericUpDown.Value = 1          ' Set user defined repeate value to 1
        BeepOnErrorCheckBox.Checked = True        ' Set beep on error to True
        ForceLoginCheckBox.Checked = False        ' Set force login to False
        DataPathTextBox.Text = AppPath & "\Data"  ' Set Data storage path
        CoursesPathTextBox.Text = AppPath & "\Courses"   ' Set Courses path
        TestsPathTextBox.Text = AppPath & "\Tests"       ' Set Tests path
        SoundComboBox.Text = "Beep2"              ' Set Sound to "Beep2"
        ' Determine proper course name to select with the list box
        Dim CrsSelect As Object
        Dim IndexNo As Integer
        For Each CrsSelect In CrsListBox.Items
            If (CrsSelect.ToString.ToUpper = "COURSE01") Then
                IndexNo = CrsListBox.FindStringExact(CrsSelect.ToString())
                If (IndexNo >= 0) Then
                    CrsListBox.SetSelected(IndexNo, True)
                    Exit For
                End If
            End If
        Next CrsSelect
    End Sub

    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseHover
        ' The hand cursor marks the picture as clickable, and the button hover handlers below do
        ' the same for their buttons.
        PictureBox1.Cursor = Cursors.Hand
    End Sub

    Private Sub CoursesPathTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoursesPathTextBox.TextChanged
        ' Load Courses into the CoursesListBox. A path being typed in the box is not reported.
        If System.IO.Directory.Exists(CoursesPathTextBox.Text) Then
            ' GetFiles is given the list box and the folder. It runs on every change that names an
            ' existing folder, including each keystroke that completes a valid path.
            GetFiles(CrsListBox, CoursesPathTextBox.Text)
        ElseIf Not CoursesPathTextBox.Focused Then
            MessageBox.Show("Courses location " & CoursesPathTextBox.Text & " not found !!  See your Configuration options and make appropriate corrections to the Courses Path.", "Typing Courses", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub SoundComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoundComboBox.SelectedIndexChanged
        Dim strSound As String

        ' Picking a built-in beep empties the file box so Save writes the combo text. Picking
        ' Incorrect.wav puts that name in the box, which Save then writes as Sound=Incorrect.wav,
        ' and any other text leaves the box alone.
        strSound = SoundComboBox.Text.ToUpper
        If strSound = "BEEP1" Then
            SoundFileTextBox.Text = ""
        ElseIf strSound = "BEEP2" Then
            SoundFileTextBox.Text = ""
        ElseIf strSound = "INCORRECT.WAV" Then
            SoundFileTextBox.Text = "Incorrect.wav"
        End If
    End Sub

    Private Sub TestSoundButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestSoundButton.Click
        'play the selected sound 
        Dim strSound As String

        ' Beep1 uses the Visual Basic Beep function, Beep2 uses Console.Beep, and Incorrect.wav
        ' plays the embedded resource. Any other combo text, including the empty text left by the
        ' file picker, plays the file box path if that file exists. Errors from playing it are
        ' shown rather than thrown.
        strSound = SoundComboBox.Text.ToUpper
        If strSound = "BEEP1" Then
            Beep()
        ElseIf strSound = "BEEP2" Then
            Console.Beep()
        ElseIf strSound = "INCORRECT.WAV" Then
            My.Computer.Audio.Play(My.Resources.Incorrect, AudioPlayMode.Background)
        Else
            Try
                If (Not SoundFileTextBox.Text = "") And (File.Exists(SoundFileTextBox.Text)) Then
                    My.Computer.Audio.Play(SoundFileTextBox.Text, AudioPlayMode.Background)
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error Playing sound file", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End Try
        End If
    End Sub

    Private Sub TestSoundButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TestSoundButton.MouseHover
        TestSoundButton.Cursor = Cursors.Hand
    End Sub

    Private Sub CoursesPathButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles CoursesPathButton.MouseHover
        CoursesPathButton.Cursor = Cursors.Hand
    End Sub

    Private Sub TestPathButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TestPathButton.MouseHover
        TestPathButton.Cursor = Cursors.Hand
    End Sub

    Private Sub DataPathButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataPathButton.MouseHover
        DataPathButton.Cursor = Cursors.Hand
    End Sub

    Private Sub SoundPathButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles SoundPathButton.MouseHover
        SoundPathButton.Cursor = Cursors.Hand
    End Sub
End Class
