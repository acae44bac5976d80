' Stand-in for the HardwareMotherboardID library, which reads the board's serial number from the
' device. Here the board's ID is this machine's own ID, /etc/machine-id.
Namespace Global.HardwareMotherboardID.nsMotherBoardID

    Public Class MotherBoardID
        Public Shared Function GetMotherBoardID() As String
            Return IO.File.ReadAllText("/etc/machine-id")
        End Function
    End Class

End Namespace
