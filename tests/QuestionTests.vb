''' <summary>
''' Sub-element tests, run on the sample questions of Questions.db: T1A01-03 (answers A, C, B;
''' the first with CFR text, the third with a figure), G1A01-03 (A, B, D), E1A01-03 (B, C, A).
''' </summary>
Public Class QuestionTests
    <Fact>
    Public Sub ASubElementButtonLoadsItsQuestions()
        ' StartedMainWindow with no pairs rewrites the settings file from ProgramSettings.config
        ' and forces it to be read again, so a save made by an earlier test cannot change where
        ' this one starts.
        Dim main As Form1 = Modal.StartedMainWindow()
        main.T1AButton.PerformClick()
        ' Assert.Equal compares the sequences in order, so the rows must arrive in the order 1, 2,
        ' 3.
        Assert.Equal(New Integer() {1, 2, 3}, main.DataSet11.Tables("Table1").Rows.Cast(Of DataRow).Select(Function(row) CInt(row("ID"))))
        ' The counter shows the question's code, four spaces, then its place among the
        ' sub-element's questions.
        Assert.Equal("T1A01    Question 1 of 3", main.LabelQuestionCounter.Text)
        Assert.Equal("Which agency regulates the Amateur Radio Service in the United States?", main.QuestionTextBox.Text)
        Assert.Equal("The Department of Commerce", main.AnswerBTextBox.Text)
        ' T1A01 carries CFR text and no figure, so only the CFR box shows.
        Assert.True(main.TechnicianCFRTextBox.Visible)
        Assert.StartsWith("97.1", main.TechnicianCFRTextBox.Text)
        Assert.False(main.TechnicianFigureBox.Visible)
        ' While a sub-element is being asked, its button is hidden and MenuItem7 is disabled; the
        ' last-question test sees both come back.
        Assert.False(main.T1AButton.Visible)
        Assert.False(main.MenuItem7.Enabled)
        main.Close()
    End Sub

    ''' <summary>
    ''' Each class's four answer buttons, on the first question of its sub-element; classIndex is
    ''' the class's place in the Test menu.
    ''' </summary>
    <Theory>
    <InlineData(0, "T1A", "Technician", "A", "A")>
    <InlineData(0, "T1A", "Technician", "B", "A")>
    <InlineData(0, "T1A", "Technician", "C", "A")>
    <InlineData(0, "T1A", "Technician", "D", "A")>
    <InlineData(1, "G1A", "General", "A", "A")>
    <InlineData(1, "G1A", "General", "B", "A")>
    <InlineData(1, "G1A", "General", "C", "A")>
    <InlineData(1, "G1A", "General", "D", "A")>
    <InlineData(2, "E1A", "Extra", "A", "B")>
    <InlineData(2, "E1A", "Extra", "B", "B")>
    <InlineData(2, "E1A", "Extra", "C", "B")>
    <InlineData(2, "E1A", "Extra", "D", "B")>
    Public Sub AnAnswerIsCountedAndTheNextQuestionFollows(ByVal classIndex As Integer, ByVal subElement As String, ByVal testClass As String, ByVal letter As String, ByVal rightLetter As String)
        Dim main As Form1 = Modal.StartedMainWindow()
        ' MenuItems(1) is the Test menu, and classIndex picks the class in it; clicking it
        ' switches which answer buttons and sub-element buttons the names below find.
        main.Menu.MenuItems(1).MenuItems(classIndex).PerformClick()
        ' Controls looks the name up, for example "G1AButton"; an unknown name gives Nothing, and
        ' the click then throws.
        DirectCast(main.Controls(subElement & "Button"), Button).PerformClick()
        Dim answer As Button = DirectCast(main.Controls(testClass & "Answer" & letter & "Button"), Button)
        ' Only a wrong answer opens a message box; the handler closes it so the click can return,
        ' and boxes lists every box that opened.
        Dim boxes = Modal.Answering(Sub() answer.PerformClick(), Sub(box) box.Close())
        ' Each sub-element has a score box named after it, for example "E1ATextBox".
        Dim score As String = main.Controls(subElement & "TextBox").Text
        If letter = rightLetter Then
            Assert.Empty(boxes)
            Assert.Equal("1", main.TextBoxCorrectAnswers.Text)
            ' One right out of one answered gives 100.
            Assert.Equal("100", score)
        Else
            ' Single also fails unless exactly one box opened; the message has two spaces before
            ' the letter.
            Assert.Equal("The Correct Answer is  " & rightLetter, Modal.MessageText(boxes.Single()))
            Assert.Equal("1", main.TextBoxWrongAnswers.Text)
            Assert.Equal("0", score)
        End If
        ' The next question follows whether the answer was right or wrong, for example "E1A02
        ' Question 2 of 3".
        Assert.Equal(subElement & "02    Question 2 of 3", main.LabelQuestionCounter.Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub AfterTheLastQuestionTheGradesReturnColouredByTheScore()
        Dim main As Form1 = Modal.StartedMainWindow()
        main.T1AButton.PerformClick()
        ' Answers A, D and B against the right answers A, C and B give two right out of three; 2/3
        ' is 66.7, and the score box shows 67.
        Modal.Answering(Sub()
                            main.TechnicianAnswerAButton.PerformClick()
                            main.TechnicianAnswerDButton.PerformClick()
                            main.TechnicianAnswerBButton.PerformClick()
                        End Sub, Sub(box) box.Close())
        Assert.Equal("67", main.T1ATextBox.Text)
        Assert.True(main.T1AButton.Visible)
        ' At that score, the returned button is coloured LightPink.
        Assert.Equal(Color.LightPink, main.T1AButton.BackColor)
        Assert.False(main.QuestionTextBox.Visible)
        Assert.Equal("0", main.TextBoxCorrectAnswers.Text)
        Assert.True(main.MenuItem7.Enabled)
        Assert.False(main.MenuItem6.Enabled)
        Assert.Equal("Ham Radio License Complete - Technician Section", main.Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub TheCfrTextAndTheFigureOpenOverTheWindowAndBackToQuestionReturns()
        Dim main As Form1 = Modal.StartedMainWindow()
        ' An enlarged CFR box or figure must fill the primary screen's working area.
        Dim wholeWindow As Size = Screen.PrimaryScreen.WorkingArea.Size
        main.T1AButton.PerformClick()
        ' A TextBox has no PerformClick, so Raise calls its protected OnClick.
        Modal.Raise(main.TechnicianCFRTextBox, "OnClick")
        Assert.Equal(wholeWindow, main.TechnicianCFRTextBox.Size)
        Assert.False(main.QuestionTextBox.Visible)
        Assert.True(main.BackToQuestionButton.Visible)
        ' The child at the button's centre is the button itself, so it lies above the enlarged box
        ' and can still be clicked.
        Assert.Same(main.BackToQuestionButton, main.GetChildAtPoint(Center(main.BackToQuestionButton)))
        main.BackToQuestionButton.PerformClick()
        Assert.True(main.QuestionTextBox.Visible)
        Assert.False(main.BackToQuestionButton.Visible)
        Assert.NotEqual(wholeWindow, main.TechnicianCFRTextBox.Size)
        ' Reading the CFR text does not move on to another question.
        Assert.Equal("T1A01    Question 1 of 3", main.LabelQuestionCounter.Text)

        ' A is right for T1A01 and C is right for T1A02, so neither click opens a box, and the
        ' window reaches T1A03, which has a figure.
        main.TechnicianAnswerAButton.PerformClick()
        Assert.False(main.TechnicianFigureBox.Visible)
        main.TechnicianAnswerCButton.PerformClick()
        Assert.True(main.TechnicianFigureBox.Visible)
        Assert.NotNull(main.TechnicianFigureBox.Image)
        Assert.False(main.TechnicianCFRTextBox.Visible)
        Modal.Raise(main.TechnicianFigureBox, "OnClick")
        Assert.Equal(wholeWindow, main.TechnicianFigureBox.Size)
        Assert.False(main.QuestionTextBox.Visible)
        Assert.Same(main.BackToQuestionButton, main.GetChildAtPoint(Center(main.BackToQuestionButton)))
        main.BackToQuestionButton.PerformClick()
        Assert.True(main.QuestionTextBox.Visible)
        ' The figure stays visible after the return because question 3 has one.
        Assert.True(main.TechnicianFigureBox.Visible)
        Assert.NotEqual(wholeWindow, main.TechnicianFigureBox.Size)
        Assert.Equal("T1A03    Question 3 of 3", main.LabelQuestionCounter.Text)
        main.Close()
    End Sub

    Private Shared Function Center(ByVal target As Control) As Point
        ' Integer division: Left 10 and Width 75 give x = 10 + 37 = 47.
        Return New Point(target.Left + target.Width \ 2, target.Top + target.Height \ 2)
    End Function
End Class
