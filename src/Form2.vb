Imports Microsoft.Win32
Imports Ham_Radio_License_Complete.Encryption
Imports HardwareMotherboardID.nsMotherBoardID

Public Class Form2
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "
    '*************************************************************************************
    '*****  YOU CAN EDIT THIS VARIABLES TO SUIT YOUR TRIAL REQUIREMENTS. *****************
    '*** THESE VARIABLES CONTROL HOW LONG THE TRIAL LASTS FOR. **********************
    '*** THE BUYNOWURL IS THE PAGE THAT CONTAINS YOUR PAYMENT FACILITY. ***********
    '*** THE REGSUBKEYNAME IS THE REGISTRY KEY THAT CONTAINS TRIAL INFORMATN. *****
    '*** SILENTSTART EXPLAINS ITSELF. **************************************************
    '*** SUPPORTME INDICATESIF YOU WANT TO GIVE THE NAG. **************************
    '*** CREATEKEYS TELLS THE STARTUP ROUTINE TO CREATE THE KEYS IF THEY DON'T ALREADY EXIST. ***
    '*** IF THIS IS SET TO FALSE AND THE KEYS DON'T EXIST, AN ERROR IS GENERATED ADVISING YOU
    '*****  THAT THE REGISTRY WAS TAMPERED WITH AND THE PROGRAM IS SHUTTING DOWN. ********
    '*** ENCRYPTIONS SETTING DECIDE WHETHER YOUR REGISTRY KEYS ARE ENCRYPTED OR NOT. *****
    '*************************************************************************************
    Public TrialPeriod As Integer = 1 ' ***** THIS IS THE AMOUNT OF TIME IN DAYS THE USER HAS TO TRY OUT YOUR SOFTWARE!!!! 
    Public BuyNowURL As String = "http://www.store.example/index.php?main_page=product_info&cPath=1&products_id=4"
    Public RegSubKeyName As String = "Sample Vendor, LLC\\Ham Radio License Complete\\" ' ************ INSERT YOUR COMPANY NAME AND  PRODUCT TITLE!!!!!!!!!!
    ''' <summary>
    ''' Shared by Encrypt and Decrypt. Values stored under a different key no longer decrypt.
    ''' </summary>
    Dim key As New Encryption.Data("YOUR_ENCRYPTION_KEY")
    Public SilentStart As Boolean = False  ' ********** CHANGE THIS TO TRUE IF YOU DO NOT WANT TO DISPLAY THE FORM DURING TRIAL PERIOD!!!!!
    Public SupportMe As Boolean = True ' ******* CHANGE THIS TO TRUE WHEN DISTRIBUTING IF YOU REQUIRE REGISTRATION!!!!!!!
    Public CreateKeys As Boolean = True ' ******* CHANGE THIS TO FALSE TO STOP KEY AUTO-CREATION - THIS WILL TIE IN TO YOUR SUBSCRIPTION!!!! (i.e. created when note is activated.)
    Public EncryptKeys As Boolean = True ' **** SET THIS TO TRUE IF YOU WANT TO ENCRYPT THE REGISTRY KEY. - IF SO YOU MUST DO THE SAME IN REGISTRY CHECKING AND SAVING.
    Public ProgressBarStartingX As Integer = 8
    Public ProgressBarStartingY As Integer = 120
    ''' <summary>
    ''' Width 624 and the starting point (8, 120) match the designer bounds of
    ''' TrialPeriodDisplay.
    ''' </summary>
    Public ProgressBarWidth As Integer = 312 * 2
    Public ProgressBarHeight As Integer = 32
    Public hash As New Hash(Hash.Provider.SHA512)
    Public InTrial As Boolean = True
    Public FullVersion As Boolean = False
    Public UsedTrialDays As String = ""
    ''' <summary>
    ''' RN and RC are filled from the decrypted USERID and LOCALPATH values and passed to
    ''' LoadProgramReg.
    ''' </summary>
    Public RN = ""
    Public RC = ""

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
#Region "Return License Details"

#End Region
#Region "Return License"
    Public Sub LoadProgramUnreg(ByVal DaysUsed As String)
        ' ********************************************************************
        ' ***     THIS WILL LAUNCH YOUR APPLICATION (UNREGISTERED MODE) WITHOUT ACTIVATION
        ' ***     AREA TO LAUNCH PROGRAM GOES HERE!                           *** 
        ' ********************************************************************
        Dim NewSplash As New Form1()
        ' ShowDialog blocks until the launched form closes, and this form stays hidden
        ' meanwhile.
        Me.Hide()
        NewSplash.ShowDialog() ' ********* ShowDialog** Keeps user from messing with other Forms that may be loaded in your app until this form closes (MUCH NICER for testing)
    End Sub
    Public Sub LoadProgramReg(ByVal UserName As String, ByVal SerialNumber As String)
        ' ********************************************************************
        ' ***     THIS WILL LAUNCH YOUR APPLICATION                       *** 
        ' ********************************************************************
        SerialNumber = SerialNumber.Insert(4, "-")
        SerialNumber = SerialNumber.Insert(8, "-")
        SerialNumber = SerialNumber.Insert(12, "-")
        Dim NewSplash As New Splash()
        Me.Hide()
        NewSplash.ShowDialog()
    End Sub
#End Region

#End Region

#Region "Check the Registry for the start date and compare to current date"
    Public Sub FillBar(ByVal DaysUsed As Integer, ByVal TotalDays As Integer)
        If TotalDays < 0 Then
            MsgBox("An error has occurred!" & vbCr & vbCr & "The author has alloted you a trial period less than zero days, which is impossible. Please contact the author and tell him/her of this error.")
            Application.Exit()
        End If
        ' Past or at the end of the trial, the used bar fills the full width and the remaining
        ' bar is hidden.
        If DaysUsed > TotalDays Then
            TrialText.Text = "Software activation grace period has expired!"
            UsedTrialBar.Size = New Size(ProgressBarWidth, ProgressBarHeight)
            UsedTrialBar.Location = New Point(ProgressBarStartingX, ProgressBarStartingY)
            TrialPeriodDisplay.Visible = False
            Exit Sub
        End If
        If DaysUsed = TotalDays Then
            TrialText.Text = "You must activate the software today to continue using without interuption!"
            UsedTrialBar.Size = New Size(ProgressBarWidth, ProgressBarHeight)
            UsedTrialBar.Location = New Point(ProgressBarStartingX, ProgressBarStartingY)
            TrialPeriodDisplay.Visible = False
            Exit Sub
        End If
        Dim tmpCal As Object
        tmpCal = DaysUsed / TotalDays

        ' With width 624, 7 days and 3 used, each day is about 89.14 px. The used bar is 267
        ' px, and the remaining bar starts at x 275 and is 357 px wide.
        TrialPeriodDisplay.Size = New Size((ProgressBarWidth / TotalDays) * (TotalDays - DaysUsed), ProgressBarHeight)
        TrialPeriodDisplay.Location = New Point(ProgressBarStartingX + (ProgressBarWidth / TotalDays) * (DaysUsed), ProgressBarStartingY)
        TrialText.Text = "You have " & CStr(TotalDays - DaysUsed) & " days remaining to activate the software."
        UsedTrialBar.Size = New Size((ProgressBarWidth / TotalDays) * DaysUsed, ProgressBarHeight)
    End Sub
    Public Structure CurrentDate
        Dim Day As String
        Dim Month As String
        Dim Year As String
    End Structure
    ''' <summary>
    ''' Stores today's day, month and year as three separate values, encrypted when EncryptKeys
    ''' is set. Any exception, such as lacking write access to HKLM, is swallowed and nothing is
    ''' written.
    ''' </summary>
    Public Sub CreateRegKeys()
        Dim DT As New CurrentDate()
        Try
            DT.Day = CStr(Date.Now.Day)
            DT.Month = CStr(Date.Now.Month)
            DT.Year = CStr(Date.Now.Year)
            If EncryptKeys Then
                DT.Day = Encrypt(DT.Day)
                DT.Month = Encrypt(DT.Month)
                DT.Year = Encrypt(DT.Year)
            End If
            Dim MyReg As RegistryKey
            MyReg = Registry.LocalMachine.OpenSubKey("Software", True)
            MyReg = MyReg.CreateSubKey(RegSubKeyName) ' ******* PUT THE NAME OF YOUR APPLICATION AS THE REGISTRY KEY!! Should stay the same as the initial registry key entries.
            ' These value names must match the reads in Form2_Load.
            MyReg.SetValue("UserSettings", DT.Day) ' ******* THESE REGISTRY ENTRIES SHOULD REFLECT YOUR OWN APPLICATION SETTINGS!!! But not be tooVERY specific or too vague. *********
            MyReg.SetValue("operatingsystem", DT.Month)
            MyReg.SetValue("GUID", DT.Year)
            MyReg.Close()
        Catch ex As Exception
        End Try

    End Sub
    Public Function DiffDate(ByVal OrigDay As String, ByVal OrigMonth As String, ByVal OrigYear As String)
        Try
            Dim vDate
            ' The order is month/day/year. CDate reads it under the current culture, and any
            ' failure falls to the Catch and counts as zero days used.
            Dim NewDate As Object = OrigMonth & "/" & OrigDay & "/" & OrigYear
            ' DateDiff counts calendar-day boundaries crossed, not 24-hour spans: a
            ' late-evening first run counts as 1 the next morning.
            vDate = DateDiff(DateInterval.Day, CDate(NewDate), Date.Now)
            DiffDate = vDate
            Exit Function
        Catch ex As Exception
            DiffDate = 0
            Exit Function
        End Try
    End Function

#End Region

#Region "Functions that shouldn't need to be changed"

#Region "Calculate difference between two dates, orig date from registry, cdate from system clock"
    Public Function Encrypt(ByVal text As String)
        Dim sym As New Encryption.Symmetric(Encryption.Symmetric.Provider.Rijndael, True)
        Dim data As New Encryption.Data(text)
        Dim encrypted As Encryption.Data = sym.Encrypt(data, key)
        Encrypt = encrypted.ToHex()
    End Function
    ''' <summary>
    ''' The empty Catch leaves the result Nothing on bad hex or a wrong key.
    ''' </summary>
    Public Function Decrypt(ByVal hexstream As String)
        Try
            Dim sym As New Encryption.Symmetric(Encryption.Symmetric.Provider.Rijndael, True)
            Dim encrypted As New Encryption.Data
            encrypted.Hex = hexstream
            Dim decrypted As Encryption.Data = sym.Decrypt(encrypted, key)
            Decrypt = decrypted.ToString()
        Catch
        End Try
    End Function
    ''' <summary>
    ''' Uses the key from register, the form opened by Activate Software, so values written
    ''' there can be read here.
    ''' </summary>
    Public Function DecryptU(ByVal hexstream As String)
        Try
            Dim crpU As New register
            Dim sym As New Encryption.Symmetric(Encryption.Symmetric.Provider.Rijndael, True)
            Dim encrypted As New Encryption.Data
            encrypted.Hex = hexstream
            Dim decrypted As Encryption.Data = sym.Decrypt(encrypted, crpU.skey)
            DecryptU = decrypted.ToString()
        Catch
        End Try
    End Function
    Public Function EncryptU(ByVal text As String)
        Dim crpU As New register
        Dim sym As New Encryption.Symmetric(Encryption.Symmetric.Provider.Rijndael, True)
        Dim data As New Encryption.Data(text)
        Dim encrypted As Encryption.Data = sym.Encrypt(data, crpU.skey)
        EncryptU = encrypted.ToHex()
    End Function

#End Region
#End Region
#Region "Form Handling Functions"
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim CreateKeys As Boolean = True
        Dim StrUsDate As String, StrUsMonth As String, StrUsYear As String
        Dim MyReg As RegistryKey
        MyReg = Registry.LocalMachine.OpenSubKey("Software", True)
        MyReg = MyReg.CreateSubKey(RegSubKeyName)
        ' CreateSubKey above guarantees the key exists, so this read-only open does not return
        ' Nothing.
        MyReg = Registry.LocalMachine.OpenSubKey("Software\\" & RegSubKeyName)
        ' Missing values default to "", which is how a first run is detected.
        StrUsDate = MyReg.GetValue("UserSettings", "").ToString
        StrUsMonth = MyReg.GetValue("operatingsystem", "").ToString
        StrUsYear = MyReg.GetValue("GUID", "").ToString
        Dim sysGUID As String = MyReg.GetValue("USERID", "").ToString ' ******* THIS IS THE ENCRYPTED USERNAME LOCATION. ********
        Dim UserLoc As String = MyReg.GetValue("LOCALPATH", "").ToString
        Dim CompID As String = MyReg.GetValue("CompID", "").ToString ' ********** THIS IS THE ENCRYPTED GUID FOR THE SYSTEM - REQUIRED FOR CONNECTION. ***************
        Dim UseEnable As String = MyReg.GetValue("Enable", "").ToString
        MyReg.Close() ' ******** CLOSE THE REGISTRY ONCE YOU HAVE THE VARIABLES ENTERED! *************
        Select Case Me.CreateKeys ' ******* CREATE THE KEYS IF THEY DON'T EXIST. ******************
            Case False
                If StrUsDate = "" Then ' .. = to whatever you created in your CreateRegKeys
                    MsgBox("The registration information has been tampered with, and the program has been shut down.", MsgBoxStyle.Critical, "Tamper Error!")
                    Application.Exit()
                    Exit Sub
                End If
            ' This compares against the local CreateKeys declared in this method, which is
            ' always True, so this branch runs whenever the field is True.
            Case CreateKeys
                If StrUsDate = "" Then ' .... = to whatever you created in your CreateRegKeys
                    CreateRegKeys()
                End If
        End Select
        If EncryptKeys = True Then
            StrUsDate = Decrypt(StrUsDate)
            StrUsMonth = Decrypt(StrUsMonth)
            StrUsYear = Decrypt(StrUsYear)
        End If
        UsedTrialDays = DiffDate(StrUsDate, StrUsMonth, StrUsYear)
        FillBar(DiffDate(StrUsDate, StrUsMonth, StrUsYear), TrialPeriod)
        ' The comparison is strict, so on the last day (used = period) continuing without
        ' activation is still allowed, matching FillBar's "activate today" text.
        If DiffDate(StrUsDate, StrUsMonth, StrUsYear) > TrialPeriod Then
            unregbutton.Enabled = False
            InTrial = False
            MyReg = Registry.LocalMachine.OpenSubKey("Software", True)
            MyReg = MyReg.CreateSubKey(RegSubKeyName)
            MyReg.SetValue("Enable", "1")
            MyReg.Close()
        End If
        ' Skips the check when no start date was read, since CDate cannot parse "//".
        If StrUsMonth <> "" Then
            Dim shortDate As String = StrUsMonth & "/" & StrUsDate & "/" & StrUsYear
            ' A current date earlier than the stored first-run date means the clock was turned
            ' back. The persisted "Enable" flag keeps the lock after the clock is restored.
            If Date.Now < CDate(shortDate) Then
                unregbutton.Enabled = False
                InTrial = False
                MyReg = Registry.LocalMachine.OpenSubKey("Software", True)
                MyReg = MyReg.CreateSubKey(RegSubKeyName)
                MyReg.SetValue("Enable", "1")
                MyReg.Close()
            End If
        End If
        ' UseEnable was read before this load wrote "1", so a flag set below takes full effect
        ' on the next start. The warning shows only when FillBar took its in-trial branch,
        ' which leaves TrialPeriodDisplay visible.
        If UseEnable = "1" Then
            unregbutton.Enabled = False
            InTrial = False
            If TrialPeriodDisplay.Visible = True Then
                MsgBox("The system clock has been manually changed, and the application has been locked out to prevent unauthorized access!", MsgBoxStyle.Critical, "Tamper Warning!")
            End If
        End If
        If SupportMe = False Then
            About.Visible = False
        Else
            About.Visible = True
        End If
        If sysGUID <> "" Then
            RN = DecryptU(sysGUID)
            RC = DecryptU(UserLoc)
            Dim ckUname As String = sysGUID
            ' Keeps the first 16 characters of the encrypted USERID hex. Remove throws if
            ' sysGUID is shorter than 16.
            ckUname = ckUname.Remove(16, ckUname.Length - 16)
            If ckUname = DecryptU(UserLoc) Then
                ' Activation holds only if this machine's motherboard ID, encrypted with the
                ' register key, equals the stored CompID hex. This ties the activation to the
                ' hardware.
                If EncryptU(MotherBoardID.GetMotherBoardID.Trim.ToString) = CompID Then
                    InTrial = False
                    FullVersion = True
                    MyReg = Registry.LocalMachine.OpenSubKey("Software", True)
                    MyReg = MyReg.CreateSubKey(RegSubKeyName)
                    ' A valid activation clears the lockout flag, so it overrides a trial
                    ' expiry or clock rollback recorded earlier in this same load.
                    MyReg.SetValue("Enable", "")
                    MyReg.Close()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The timer (1 ms, enabled in the designer) runs this once after Load. It is disabled
    ''' first because the modal dialogs opened below pump messages and would let it tick again.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        If FullVersion = True Then
            Me.Hide()
            LoadProgramReg(RN, RC)
        Else
            If InTrial = True Then
                ' When SilentStart is False, the form stays up and the user chooses a button.
                If SilentStart = True Then
                    Me.Hide()
                    LoadProgramUnreg(UsedTrialDays)
                End If
            End If
        End If
    End Sub


    Private Sub exitbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitbutton.Click
        Application.Exit()
    End Sub


    Private Sub buybutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buybutton.Click
        System.Diagnostics.Process.Start(BuyNowURL)
    End Sub

    Private Sub unlockbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles unlockbutton.Click
        Dim vReg As New register()
        Me.Hide()
        vReg.ShowDialog()
    End Sub

    Private Sub unregbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles unregbutton.Click
        Me.Hide()
        LoadProgramUnreg(UsedTrialDays)
    End Sub

    Private Sub About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles About.Click
        Dim NewAbout As New About
        NewAbout.ShowDialog()
    End Sub
#End Region

End Class
