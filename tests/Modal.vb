Imports System.Configuration
Imports System.Reflection

''' <summary>
''' Drives the program's windows as a user would: answers the modal windows a step opens, raises
''' the events a mouse raises, and changes the settings file that a start reads.
''' </summary>
Friend Module Modal
    ''' <summary>
    ''' Runs a step, handing each modal window it opens (message box or dialog), in the order they
    ''' open, to the next handler; a timer ticks inside their modal loops.
    ''' </summary>
    Friend Function Answering(ByVal stepToRun As Action, ByVal ParamArray handlers() As Action(Of Form)) As List(Of Form)
        Dim seen As New List(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim handled As New List(Of Form)
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick, Sub()
                                   Dim opened As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Visible AndAlso Not seen.Contains(f))
                                   If opened Is Nothing Then Return
                                   seen.Add(opened)
                                   handled.Add(opened)
                                   timer.Stop()
                                   handlers(Math.Min(handled.Count, handlers.Length) - 1)(opened)
                                   timer.Start()
                               End Sub
        timer.Start()
        Try
            stepToRun()
        Finally
            timer.Dispose()
        End Try
        Return handled
    End Function

    ''' <summary>
    ''' The text of a message box, as Mono keeps it.
    ''' </summary>
    Friend Function MessageText(ByVal box As Form) As String
        Return CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
    End Function

    ''' <summary>
    ''' Runs a step with BROWSER pointed at a script that records what it is handed, and gives
    ''' what the browser was handed, once it has been (ten seconds at the most).
    ''' </summary>
    Friend Function BrowserOpened(ByVal stepToRun As Action) As String()
        Dim record As String = IO.Path.GetTempFileName()
        Dim browser As String = record & ".sh"
        IO.File.WriteAllText(browser, "#!/bin/sh" & vbLf & "echo ""$1"" >> " & record & vbLf)
        Shell("chmod +x " & browser, AppWinStyle.Hide, True)
        Environment.SetEnvironmentVariable("BROWSER", browser)
        stepToRun()
        Dim deadline As Date = Date.Now.AddSeconds(10)
        Do While New IO.FileInfo(record).Length = 0 AndAlso Date.Now < deadline
            Threading.Thread.Sleep(50)
        Loop
        Return IO.File.ReadAllLines(record)
    End Function

    Friend Sub Raise(ByVal target As Control, ByVal onEvent As String)
        GetType(Control).GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {EventArgs.Empty})
    End Sub

    Private ReadOnly SettingsFile As String = AppDomain.CurrentDomain.SetupInformation.ConfigurationFile
    Private ReadOnly OriginalSettings As String = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ProgramSettings.config"))
    Friend ReadOnly SavedSettingsFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Ham Radio License Complete.exe.config")

    ''' <summary>
    ''' Starts from the program's own App.config with these key and value pairs changed, as a
    ''' start after a save would find it.
    ''' </summary>
    Friend Sub StartWithSettings(ByVal ParamArray keysAndValues() As String)
        IO.File.WriteAllText(SettingsFile, OriginalSettings)
        IO.File.WriteAllText(SavedSettingsFile, OriginalSettings)
        Dim settings As New Xml.XmlDocument()
        settings.Load(SettingsFile)
        For i As Integer = 0 To keysAndValues.Length - 1 Step 2
            settings.SelectSingleNode("//add[@key='" & keysAndValues(i) & "']").Attributes("value").Value = keysAndValues(i + 1)
        Next
        settings.Save(SettingsFile)
        Restart()
    End Sub

    ''' <summary>
    ''' The main window, started as the program starts it, on these changed settings.
    ''' </summary>
    Friend Function StartedMainWindow(ByVal ParamArray keysAndValues() As String) As Form1
        StartWithSettings(keysAndValues)
        Dim main As New Form1()
        main.Show()
        Return main
    End Function

    ''' <summary>
    ''' Starts from the settings file that the program saved beside its exe.
    ''' </summary>
    Friend Sub StartWithSavedSettings()
        IO.File.Copy(SavedSettingsFile, SettingsFile, True)
        Restart()
    End Sub

    ''' <summary>
    ''' Makes the settings be read anew, as a new start reads them; Mono's RefreshSection does not.
    ''' </summary>
    Private Sub Restart()
        Dim system As Object = GetType(ConfigurationManager).GetField("configSystem", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        system.GetType().GetField("cfg", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(system, Nothing)
    End Sub

    Friend Function SavedSetting(ByVal key As String) As String
        Dim settings As New Xml.XmlDocument()
        settings.Load(SavedSettingsFile)
        Return settings.SelectSingleNode("//add[@key='" & key & "']").Attributes("value").Value
    End Function
End Module
