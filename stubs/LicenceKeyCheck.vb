' Stand-in for Roar, the last step of the program's licence-key check, which is in no file and
' can't be worked out. It refuses every key: no key can match, so the program stays unregistered.

Namespace Global.eU3mJmDIOjkJ7KSDjm
    Friend Module LicenceKeyCheck
        Friend Function Roar(ByVal key As Object) As String
            Return Nothing
        End Function
    End Module
End Namespace
