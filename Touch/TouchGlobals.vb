''' <summary>
''' Program-wide values of Touch, with the course reader, the on-screen keyboard colours and the
''' student records.
''' </summary>
Public Module TouchGlobals

    Public NL As String = vbCrLf   ' line break in messages
    Public MsgBoxTitle As String = "TOUCH Typing"

    ' options, from the defaults or Touch.ini (StartForm_Load)
    Public AppStartPath, DataPath, CoursesPath, TestsPath As String
    Public UsageMode, CourseName, SoundFile As String
    Public RepeatNum As Integer
    Public BeepOnError, ForceLoginOpt As Boolean

    ' evaluation: the starts with no registration run while the count is not above MaxCount
    Public MaxCount As Integer = 9
    Public Evaluation, quitProgram, RegistrationSuccessfull As Boolean

    ' the course, filled by ReadExercises; exercises are numbered from 1
    Public CourseTitle As String
    Public MaxExerNum As Integer
    Public Exercise(0), DisplayKeys(0), Instructions(0), Feedback(0) As String
    Public UCaseEx(0), Numeric(0) As Boolean

    ' the exercise being typed
    Public ExerNum, ExCount, AscKeyEntered, CurrentWpm As Integer
    Public ShowKeys As String
    Public KeyCount(255), ErrorCount(255) As Integer   ' indexed by character code

    ' the student
    Public StudentName, TmpRecord As String
    Public LoggedIn, StartButtonFlag As Boolean
    Public MessageResult As String   ' "Yes" or "No", set by MessageForm

    ''' <summary>
    ''' Reads a course file: the course title on the first line, then each exercise after a line
    ''' holding only "*". An exercise's lines "Keys=", "Feedback=" and "Instructions=" give its
    ''' guide keys, feedback keys and instructions, "UCase" and "Numeric" set its flags, and every
    ''' other non-blank line is a line of text to type, ended by vbCrLf.
    ''' </summary>
    Public Sub ReadExercises(ByVal FileName As String)
        If Not File.Exists(FileName) Then
            MessageBox.Show("Course file " & FileName & " not found !!  See your Configuration options and make appropriate corrections to the Courses Path and Course Name.", MsgBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim Lines() As String = File.ReadAllLines(FileName)
        MaxExerNum = Array.FindAll(Lines, Function(L) L.Trim = "*").Length
        ReDim Exercise(MaxExerNum), DisplayKeys(MaxExerNum), Instructions(MaxExerNum), Feedback(MaxExerNum)
        ReDim UCaseEx(MaxExerNum), Numeric(MaxExerNum)
        CourseTitle = Lines(0).Trim
        Dim N As Integer = 0
        For Each Line As String In Lines.Skip(1)
            Select Case True
                Case Line.Trim = "*" : N += 1
                Case Line.StartsWith("Keys=") : DisplayKeys(N) = Line.Substring(5)
                Case Line.StartsWith("Feedback=") : Feedback(N) = Line.Substring(9)
                Case Line.StartsWith("Instructions=") : Instructions(N) = Line.Substring(13)
                Case Line.Trim = "UCase" : UCaseEx(N) = True
                Case Line.Trim = "Numeric" : Numeric(N) = True
                Case Line.Trim <> "" : Exercise(N) = Exercise(N) & Line.Trim & vbCrLf
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Colours the on-screen key of each character of keys.
    ''' </summary>
    Public Sub loadGuideKeys(ByVal keys As String, ByVal colour As Color)
        For I As Integer = 1 To Len(keys)
            ShowErrorKey(Mid(keys, I, 1), colour)
        Next
    End Sub

    ''' <summary>
    ''' Gives the on-screen key of each character of keys its normal colour.
    ''' </summary>
    Public Sub unloadGuideKeys(ByVal keys As String)
        loadGuideKeys(keys, Control.DefaultBackColor)
    End Sub

    ''' <summary>
    ''' Colours the buttons of StartForm's keyboard that carry key: a character, or "caps" or
    ''' "shift". In a numeric exercise the digits and the keypad's signs are on the keypad.
    ''' </summary>
    Public Sub ShowErrorKey(ByVal key As String, ByVal colour As Color)
        Dim Keyboard As Panel = StartForm.Panel2
        Select Case key
            Case " " : key = "space"
            Case vbCr : key = "enter"
            Case "caps" : key = "caps lock"
        End Select
        If Numeric(ExerNum) And "0123456789+-*/.".Contains(key) Then Keyboard = StartForm.Panel3
        For Each KeyButton As Control In Keyboard.Controls
            If KeyButton.Text.ToUpper = key.ToUpper Then KeyButton.BackColor = colour
        Next
    End Sub

    ''' <summary>
    ''' Appends a record to a student file, writing the header line first when the file is new.
    ''' </summary>
    Public Sub SaveRecord(ByVal FileName As String, ByVal Record As String)
        If Not File.Exists(FileName) Then
            File.AppendAllText(FileName, "Date,Time,Exercise,Keystrokes,Errors,Speed,MaxSpeed" & vbCrLf)
        End If
        File.AppendAllText(FileName, Record & vbCrLf)
    End Sub

    ''' <summary>
    ''' Counts the occurrences of Find in Text.
    ''' </summary>
    Public Function incount(ByVal Text As String, ByVal Find As String) As Integer
        Return (Len(Text) - Len(Replace(Text, Find, ""))) \ Len(Find)
    End Function

End Module
