' Stand-in for the check of a registration key, whose scheme is not known here. Like a licence
' server's stand-in, it accepts no key, so TOUCH always runs as an evaluation copy.
Public Module RegistrationKey

    Public Function KeyAccepted(ByVal Key As String) As Boolean
        Return False
    End Function
End Module
