''' <summary>
''' The main window, Form1, started as the program starts it, on settings changed as a save
''' would leave them.
''' </summary>
Public Class MainWindowTests
    ''' <summary>
    ''' Modal.StartedMainWindow takes settings as name and value pairs. Here T1A gets 95, T1B gets
    ''' 80, and T1C has no saved score.
    ''' </summary>
    <Fact>
    Public Sub StartUpColoursEachButtonBySavedScore()
        Dim main As Form1 = Modal.StartedMainWindow("T1ATextBox.Text", "95", "T1BTextBox.Text", "80")
        Assert.Equal("95", main.T1ATextBox.Text)
        ' These lines pin the colouring: a score of 95 gives LightGreen, 80 gives LightPink, and a
        ' box with no score keeps the system Control colour.
        Assert.Equal(Color.LightGreen, main.T1AButton.BackColor)
        Assert.Equal(Color.LightPink, main.T1BButton.BackColor)
        Assert.Equal(SystemColors.Control, main.T1CButton.BackColor)
        Assert.True(main.T1AButton.Visible)
        Assert.False(main.G1AButton.Visible)
        ' No section setting is given, so Technician is the section shown at start, and the window
        ' fills the primary screen's working area.
        Assert.Equal("Ham Radio License Complete - Technician Section", main.Text)
        Assert.Equal(Screen.PrimaryScreen.WorkingArea.Size, main.Size)
        main.Close()
    End Sub

    <Fact>
    Public Sub ChoosingGeneralShowsOnlyItsButtons()
        Dim main As Form1 = Modal.StartedMainWindow()
        ' MenuItem19 switches to General. The checks cover an item of the new section, items of
        ' the other two sections, and the tick moving off MenuItem8.
        main.MenuItem19.PerformClick()
        Assert.True(main.G1AButton.Visible)
        Assert.True(main.G0BTextBox.Visible)
        Assert.False(main.T1AButton.Visible)
        Assert.False(main.E1AButton.Visible)
        Assert.True(main.MenuItem19.Checked)
        Assert.False(main.MenuItem8.Checked)
        Assert.Equal("Ham Radio License Complete - General Section", main.Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub ASizeItemSetsTheSizeAndTicksOnlyItself()
        ' MenuItem33 starts ticked so the test can see that choosing another size clears its tick.
        Dim main As Form1 = Modal.StartedMainWindow("MenuItem33.Checked", "True")
        Assert.True(main.MenuItem33.Checked)
        main.MenuItem5.PerformClick()
        ' Both the question text and the answer buttons must take the 11-point size.
        Assert.Equal(11.0F, main.QuestionTextBox.Font.Size)
        Assert.Equal(11.0F, main.TechnicianAnswerAButton.Font.Size)
        Assert.True(main.MenuItem5.Checked)
        Assert.False(main.MenuItem33.Checked)
        Assert.Equal("Medium", main.MenuItem5.Text)
        Assert.True(main.MenuItem5.Visible)
        main.Close()
    End Sub

    <Fact>
    Public Sub ClearGradesEmptiesTheClassOnlyWhenAnsweredYes()
        Dim main As Form1 = Modal.StartedMainWindow("T1ATextBox.Text", "95", "G1ATextBox.Text", "80")
        ' Modal.Answering runs the action and passes each message box it opens to the second
        ' delegate. Answering No must leave every grade in place.
        Modal.Answering(Sub() main.MenuItem4.PerformClick(), Sub(box) box.DialogResult = DialogResult.No)
        Assert.Equal("95", main.T1ATextBox.Text)
        Modal.Answering(Sub() main.MenuItem4.PerformClick(), Sub(box) box.DialogResult = DialogResult.Yes)
        Assert.Equal("", main.T1ATextBox.Text)
        Assert.Equal(SystemColors.Control, main.T1AButton.BackColor)
        ' Yes clears only the Technician grades, and the General score of 80 survives.
        Assert.Equal("80", main.G1ATextBox.Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub ReturnToGradesAbandonsTheTestAndSavesTheSettings()
        Dim main As Form1 = Modal.StartedMainWindow("T1ATextBox.Text", "95", "T2ATextBox.Text", "80")
        main.T1AButton.PerformClick()
        main.TechnicianAnswerAButton.PerformClick()
        ' The first T1A question's stored answer must be A for the box to read 100, that is
        ' HitRate(1, 1). This value replaces the saved 95 at once.
        Assert.Equal("100", main.T1ATextBox.Text)
        main.MenuItem6.PerformClick()
        ' Abandoning the test empties T1A's box instead of restoring 95, and that empty value is
        ' what gets saved.
        Assert.Equal("", main.T1ATextBox.Text)
        Assert.True(main.T1AButton.Visible)
        Assert.False(main.QuestionTextBox.Visible)
        Assert.Equal("", Modal.SavedSetting("T1ATextBox.Text"))
        Assert.Equal("80", Modal.SavedSetting("T2ATextBox.Text"))
        Assert.Equal("True", Modal.SavedSetting("MenuItem8.Checked"))
        ' With the settings file deleted, the next save must report its failure in exactly one
        ' message box rather than throw.
        IO.File.Delete(Modal.SavedSettingsFile)
        main.T1AButton.PerformClick()
        Dim boxes = Modal.Answering(Sub() main.MenuItem6.PerformClick(), Sub(box) box.Close())
        Assert.Contains("could not save the grades and settings", Modal.MessageText(boxes.Single()))
        main.Close()
    End Sub

    <Fact>
    Public Sub ExitSavesTheSettingsThatTheNextStartRestores()
        Modal.StartWithSettings("E1ATextBox.Text", "95")
        Dim trial As New Form2()
        trial.Show()
        ' Form2's unregbutton opens the main window modally. The delegate works inside it: it
        ' picks Extra with MenuItem28 and a size with MenuItem11, then exits with MenuItem12,
        ' which saves.
        Modal.Answering(Sub() trial.unregbutton.PerformClick(),
            Sub(window)
                Dim main As Form1 = DirectCast(window, Form1)
                main.MenuItem28.PerformClick()
                main.MenuItem11.PerformClick()
                main.MenuItem12.PerformClick()
            End Sub)
        Assert.Equal("True", Modal.SavedSetting("MenuItem28.Checked"))
        Assert.Equal("False", Modal.SavedSetting("MenuItem8.Checked"))
        Assert.Equal("95", Modal.SavedSetting("E1ATextBox.Text"))
        Modal.StartWithSavedSettings()
        Dim restarted As New Form1()
        restarted.Show()
        ' The restarted window must restore the section, the score colour for 95 and the tick on
        ' MenuItem11, which sets the 10-point font.
        Assert.True(restarted.E1AButton.Visible)
        Assert.Equal(Color.LightGreen, restarted.E1AButton.BackColor)
        Assert.Equal("Ham Radio License Complete - Extra Section", restarted.Text)
        Assert.True(restarted.MenuItem11.Checked)
        Assert.Equal(10.0F, restarted.QuestionTextBox.Font.Size)
        restarted.Close()
        ' In the second round, with the file gone, Exit must report the failed save in one box.
        IO.File.Delete(Modal.SavedSettingsFile)
        Dim boxes As List(Of Form) = Nothing
        Dim again As New Form2()
        again.Show()
        Modal.Answering(Sub() again.unregbutton.PerformClick(),
            Sub(window) boxes = Modal.Answering(Sub() DirectCast(window, Form1).MenuItem12.PerformClick(), Sub(box) box.Close()))
        Assert.Contains("could not save the grades and settings", Modal.MessageText(boxes.Single()))
    End Sub

    <Fact>
    Public Sub HoveringASubElementButtonNamesItAndLeavingRestoresIt()
        Dim main As Form1 = Modal.StartedMainWindow("T1ATextBox.Text", "95")
        ' Raise is given the name of the protected On method to call, since a hover cannot be
        ' produced with PerformClick.
        Modal.Raise(main.T1AButton, "OnMouseHover")
        Assert.Equal(Color.Yellow, main.T1AButton.BackColor)
        Assert.Equal("Ham Radio License Complete - Technician Section - Sub-Element  T1A", main.Text)
        Modal.Raise(main.T1AButton, "OnMouseLeave")
        ' Leaving restores the score colour for 95, not the default colour, and drops the
        ' sub-element from the title.
        Assert.Equal(Color.LightGreen, main.T1AButton.BackColor)
        Assert.Equal("Ham Radio License Complete - Technician Section", main.Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub HelpItemsOpenTheirWindows()
        Dim main As Form1 = Modal.StartedMainWindow()
        Dim titles As New Dictionary(Of MenuItem, String) From {
            {main.MenuItem20, "Question Pool Schedule"},
            {main.MenuItem31, "End User License Agreement"},
            {main.MenuItem24, "About Ham Radio License Complete"}}
        For Each item As KeyValuePair(Of MenuItem, String) In titles
            ' Each help item must open exactly one window, which is closed at once before its
            ' caption is compared.
            Dim opened = Modal.Answering(Sub() item.Key.PerformClick(), Sub(window) window.Close())
            Assert.Equal(item.Value, opened.Single().Text)
        Next
        main.Close()
    End Sub

    <Fact>
    Public Sub Part97RulesHandsTheCfrFileToTheBrowserAndWarnsWhenItIsMissing()
        Dim main As Form1 = Modal.StartedMainWindow()
        Dim cfr As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CFR")
        Dim boxes As List(Of Form)
        ' Moving the CFR folder aside makes the rules file missing. The Finally moves it back even
        ' if the click throws, so later steps still find it.
        IO.Directory.Move(cfr, cfr & ".away")
        Try
            boxes = Modal.Answering(Sub() main.MenuItem15.PerformClick(), Sub(box) box.Close())
        Finally
            IO.Directory.Move(cfr & ".away", cfr)
        End Try
        Assert.Equal("Warning", boxes.Single().Text)
        ' Modal.BrowserOpened collects the names handed to the browser. With the folder back, no
        ' box may appear and the only name is title_47.htm inside CFR.
        Dim opened As String() = Modal.BrowserOpened(Sub() boxes = Modal.Answering(Sub() main.MenuItem15.PerformClick(), Sub(box) box.Close()))
        Assert.Empty(boxes)
        Assert.Equal(New String() {IO.Path.Combine(cfr, "title_47.htm")}, opened)
        main.Close()
    End Sub

    <Theory>
    <InlineData(7, 10, "70")>
    <InlineData(2, 3, "67")>
    <InlineData(1, 8, "13")>
    Public Sub HitRateIsTheWholePercentage(ByVal correct As Integer, ByVal total As Integer, ByVal rate As String)
        Dim main As New Form1()
        ' HitRate is private, so it is reached through reflection and its result is compared as a
        ' string. The cases show that 2 of 3 (66.7%) gives 67 and 1 of 8 (12.5%) gives 13, so a
        ' half is not rounded to even.
        Assert.Equal(rate, GetType(Form1).GetMethod("HitRate", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main, New Object() {correct, total}))
    End Sub
End Class
