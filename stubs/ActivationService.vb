' Stand-in for the vendor's activation service, which checks a user name and activation key
' against its records. That service cannot be had here, so this stand-in refuses every key.
Public Class ActivationService
    Public Shared Function Activate(ByVal userName As String, ByVal activationKey As String) As Boolean
        Return False
    End Function
End Class
