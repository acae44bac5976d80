Imports Microsoft.Win32

Public Class TrialTests
    <Fact>
    Public Sub FirstStartStoresTheEncryptedDateAndShowsTheDaysRemaining()
        Registry.LocalMachine.OpenSubKey("Software", True).DeleteSubKeyTree("Sample Vendor, LLC", False)
        Dim trial As New Form2()
        trial.Show()
        Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Sample Vendor, LLC\Ham Radio License Complete")
        Dim stored As String = key.GetValue("UserSettings", "").ToString()
        Assert.NotEqual(CStr(Date.Now.Day), stored)
        Assert.Equal(CStr(Date.Now.Day), trial.Decrypt(stored))
        Assert.Equal("You have 1 days remaining to activate the software.", trial.TrialText.Text)
        trial.Close()
    End Sub
End Class
