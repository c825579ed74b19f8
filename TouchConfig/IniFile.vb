''' <summary>
''' Touch.ini and folder helpers, compiled by both TouchConfig and Touch.
''' </summary>
Public Module IniFile

    Public Sub GetFiles(ByVal lb As System.Windows.Forms.ListBox, ByVal Path As String)
        Dim sFile As String
        Dim IndexNo As Integer

        ' Lists every file in the folder, with no extension filter and no subfolders.
        Dim arrFiles() As String = System.IO.Directory.GetFiles(Path)

        ' Clearing the list also drops the current course selection.
        lb.Items.Clear()

        With lb
            ' Load all Course file names into the ListBox Control
            For Each sFile In arrFiles
                ' Strip off path information
                IndexNo = sFile.LastIndexOfAny("\/".ToCharArray)  ' Find last occurence ot file path delimiter
                ' Add File Name to list box
                lb.Items.Add(sFile.Substring(IndexNo + 1))
            Next
        End With

    End Sub
    Public Function GetIniString(ByVal StringID As String, ByVal filename As String) As String
        ' This function searches the given TOUCH.INI file for the string defined by StringID
        ' It returns the value after the equal sign of StringID.
        ' If StringID is not found, it returns a NULL (Nothing) value
        Dim TextLine As String
        Dim FileNum As Integer
        Dim retValue As Object = Nothing

        If File.Exists(filename) Then
            FileNum = FreeFile()
            FileOpen(FileNum, filename, OpenMode.Input)

            ' Read data from Touch.ini file

            While (Not EOF(FileNum))
                ' Padding to 80 spaces lets Substring(0, StringID.Length) run even on short or
                ' empty lines, for keys up to 80 characters. Trim then removes the padding. For
                ' example, "Sound=Beep1" with key "Sound=" gives "Beep1".
                TextLine = LineInput(FileNum) & Space(80)
                ' test whether string StringID is present in TextLine
                If UCase(TextLine.Substring(0, StringID.Length)) = UCase(StringID) Then
                    ' Parse the data value of this line
                    retValue = Trim(TextLine.Substring(StringID.Length))
                    ' Only the first matching line counts, so later duplicates of a key are
                    ' ignored.
                    Exit While  ' exit at first occurence of StringID
                End If
            End While

            FileClose(FileNum)
        End If
        Return CStr(retValue)
    End Function

End Module
