''' <summary>
''' The registration status of this copy, from the file that RegistrationForm writes.
''' </summary>
Public Class GetRegistration

    ''' <summary>
    ''' Gives "No Registration" when there is no Register\Register file, "Bad Registration" when
    ''' its code is refused, and otherwise the text for the status bar.
    ''' </summary>
    Public Shared Function GetRegistrationcode() As String
        Dim fileName As String = AppStartPath & "Register\Register"
        If Not File.Exists(fileName) Then Return "No Registration"
        Dim Code As String = File.ReadAllText(fileName).Trim
        If Not KeyAccepted(Code) Then Return "Bad Registration"
        Return "Registration Code: " & Code
    End Function
End Class
