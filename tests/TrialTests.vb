Imports Microsoft.Win32

''' <summary>
''' The trial screen, Form2, on this test run's own registry.
''' </summary>
Public Class TrialTests
    ''' <summary>
    ''' The trial record in this test run's registry, emptied; the key is spelled as the program
    ''' spells it.
    ''' </summary>
    Private Shared Function ClearedTrialRecord() As RegistryKey
        ' A Form2 is built only to read the subkey name. CreateSubKey opens the key under
        ' HKLM\Software if it exists and creates it if not.
        Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey("Software", True).CreateSubKey(New Form2().RegSubKeyName)
        ' Each value is deleted but the key itself is kept, so Form2 finds no trial record.
        For Each name As String In key.GetValueNames()
            key.DeleteValue(name)
        Next
        Return key
    End Function

    ''' <summary>
    ''' Stores a start date shifted by the given days from today, encrypted as the program stores it.
    ''' </summary>
    Private Shared Sub StoreStartDate(ByVal daysFromToday As Integer)
        Dim start As Date = Date.Now.AddDays(daysFromToday)
        Dim crypt As New Form2()
        Dim key As RegistryKey = ClearedTrialRecord()
        ' The day goes in UserSettings, the month in operatingsystem and the year in GUID, each as
        ' encrypted text.
        key.SetValue("UserSettings", crypt.Encrypt(CStr(start.Day)))
        key.SetValue("operatingsystem", crypt.Encrypt(CStr(start.Month)))
        key.SetValue("GUID", crypt.Encrypt(CStr(start.Year)))
        ' Closing the key before any Form2 reads it keeps the values from being held back in the
        ' open handle.
        key.Close()
    End Sub

    Private Shared Function Stored(ByVal name As String) As String
        ' The "" default lets a test show that a value was never written.
        Return Registry.LocalMachine.OpenSubKey("Software").OpenSubKey(New Form2().RegSubKeyName).GetValue(name, "").ToString()
    End Function

    <Fact>
    Public Sub FirstStartStoresTheEncryptedDateAndShowsTheDaysRemaining()
        ClearedTrialRecord().Close()
        Dim trial As New Form2()
        ' Show runs the form's load, which writes the start date because none is stored.
        trial.Show()
        ' The stored day differs from its plain text but decrypts back to it, so it is kept
        ' encrypted.
        Assert.NotEqual(CStr(Date.Now.Day), Stored("UserSettings"))
        Assert.Equal(CStr(Date.Now.Day), trial.Decrypt(Stored("UserSettings")))
        Assert.Equal(CStr(Date.Now.Month), trial.Decrypt(Stored("operatingsystem")))
        Assert.Equal(CStr(Date.Now.Year), trial.Decrypt(Stored("GUID")))
        Assert.Equal("You have 1 days remaining to activate the software.", trial.TrialText.Text)
        Assert.True(trial.unregbutton.Enabled)
        trial.Close()
    End Sub

    <Theory>
    <InlineData(-3)>
    <InlineData(5)>
    Public Sub AStartDatePastTheTrialOrAfterTodayLocksTheProgram(ByVal daysFromToday As Integer)
        ' With -3 the start lies past the trial; with 5 it lies after today. Either way the trial
        ' screen locks.
        StoreStartDate(daysFromToday)
        Dim trial As New Form2()
        trial.Show()
        Assert.False(trial.unregbutton.Enabled)
        ' The lock is recorded as "1" under Enable.
        Assert.Equal("1", Stored("Enable"))
        trial.Close()
    End Sub

    <Fact>
    Public Sub ContinueWithoutActivationOpensTheMainWindow()
        StoreStartDate(0)
        Dim trial As New Form2()
        trial.Show()
        ' The handler closes the main window as soon as it opens, so the click returns.
        Dim opened = Modal.Answering(Sub() trial.unregbutton.PerformClick(), Sub(main) main.Close())
        Assert.IsType(Of Form1)(opened.Single())
        Assert.False(trial.Visible)
        trial.Close()
    End Sub

    <Fact>
    Public Sub AnActivationKeyIsRefusedAndNothingIsStored()
        StoreStartDate(0)
        Dim trial As New Form2()
        trial.Show()
        ' The inner handler runs inside a lambda, so it passes the message out through this
        ' variable.
        Dim refusal As String = Nothing
        ' The outer timer is stopped while its handler runs, so the nested Answering's own timer
        ' is the one that catches the refusal box.
        Dim opened = Modal.Answering(Sub() trial.unlockbutton.PerformClick(),
            Sub(window)
                Dim activation As register = DirectCast(window, register)
                activation.UserNameTextBox.Text = "Test Operator"
                activation.KeyTextBox.Text = "ABCD1234EFGH5678"
                Modal.Answering(Sub() activation.ActivateButton.PerformClick(),
                    Sub(box)
                        refusal = Modal.MessageText(box)
                        box.Close()
                    End Sub)
                ' A refused key leaves the activation window open.
                Assert.True(activation.Visible)
                activation.Close()
            End Sub)
        ' Closing register ends the program: the quit it posts is taken here, as the program's loop would.
        Application.DoEvents()
        Assert.IsType(Of register)(opened.Single())
        Assert.Equal("The activation key was not accepted.", refusal)
        ' After a refusal, none of the three activation values is written.
        Assert.Equal("", Stored("USERID"))
        Assert.Equal("", Stored("LOCALPATH"))
        Assert.Equal("", Stored("CompID"))
    End Sub

    <Fact>
    Public Sub PurchaseHandsTheStoreAddressToTheBrowser()
        StoreStartDate(0)
        Dim trial As New Form2()
        trial.Show()
        ' The script sees exactly one argument, the store address, so the record holds that one
        ' line.
        Assert.Equal(New String() {trial.BuyNowURL}, Modal.BrowserOpened(Sub() trial.buybutton.PerformClick()))
        Assert.True(trial.Visible)
        trial.Close()
    End Sub

    <Fact>
    Public Sub TheAboutPictureOpensAbout()
        StoreStartDate(0)
        Dim trial As New Form2()
        trial.Show()
        ' About is clicked through Raise, which calls its protected OnClick.
        Dim opened = Modal.Answering(Sub() Modal.Raise(trial.About, "OnClick"), Sub(about) about.Close())
        Assert.IsType(Of About)(opened.Single())
        trial.Close()
    End Sub
End Class
