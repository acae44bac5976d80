' Steps through the rows of Table1 in DataSet11 using the form's BindingContext, one question at a
' time, for three test sections. A next-question routine either moves the shared Table1 position
' forward by one or, on the last row, switches the form to that section's grade view.
' QuestionCounter runs after each move to refresh the counter label. It then sends the first
' letter of the question number to a section routine that shows or hides that section's citation
' box and illustration. The answer counters that are cleared here are shared with grading code
' elsewhere in the form.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Hides "

    ''' <summary>
    ''' Hides every control of the Extra grade display: the ten labels E0 to E9 and, for each group,
    ''' its buttons and the text boxes that pair with them letter for letter. E1 and E6 run A–F, E7
    ''' and E9 run A–H, and E0 has only A. A control added to a group needs a line in both the
    ''' button block and the text box block, or it will stay visible.
    ''' </summary>
    Private Sub HideExtraGrades()
        E1Label.Visible = False
        E2Label.Visible = False
        E3Label.Visible = False
        E4Label.Visible = False
        E5Label.Visible = False
        E6Label.Visible = False
        E7Label.Visible = False
        E8Label.Visible = False
        E9Label.Visible = False
        E0Label.Visible = False

        E1AButton.Visible = False
        E1BButton.Visible = False
        E1CButton.Visible = False
        E1DButton.Visible = False
        E1EButton.Visible = False
        E1FButton.Visible = False

        E2AButton.Visible = False
        E2BButton.Visible = False
        E2CButton.Visible = False
        E2DButton.Visible = False
        E2EButton.Visible = False

        E3AButton.Visible = False
        E3BButton.Visible = False
        E3CButton.Visible = False

        E4AButton.Visible = False
        E4BButton.Visible = False
        E4CButton.Visible = False
        E4DButton.Visible = False
        E4EButton.Visible = False

        E5AButton.Visible = False
        E5BButton.Visible = False
        E5CButton.Visible = False
        E5DButton.Visible = False

        E6AButton.Visible = False
        E6BButton.Visible = False
        E6CButton.Visible = False
        E6DButton.Visible = False
        E6EButton.Visible = False
        E6FButton.Visible = False

        E7AButton.Visible = False
        E7BButton.Visible = False
        E7CButton.Visible = False
        E7DButton.Visible = False
        E7EButton.Visible = False
        E7FButton.Visible = False
        E7GButton.Visible = False
        E7HButton.Visible = False

        E8AButton.Visible = False
        E8BButton.Visible = False
        E8CButton.Visible = False
        E8DButton.Visible = False

        E9AButton.Visible = False
        E9BButton.Visible = False
        E9CButton.Visible = False
        E9DButton.Visible = False
        E9EButton.Visible = False
        E9FButton.Visible = False
        E9GButton.Visible = False
        E9HButton.Visible = False

        E0AButton.Visible = False

        E1ATextBox.Visible = False
        E1BTextBox.Visible = False
        E1CTextBox.Visible = False
        E1DTextBox.Visible = False
        E1ETextBox.Visible = False
        E1FTextBox.Visible = False

        E2ATextBox.Visible = False
        E2BTextBox.Visible = False
        E2CTextBox.Visible = False
        E2DTextBox.Visible = False
        E2ETextBox.Visible = False

        E3ATextBox.Visible = False
        E3BTextBox.Visible = False
        E3CTextBox.Visible = False

        E4ATextBox.Visible = False
        E4BTextBox.Visible = False
        E4CTextBox.Visible = False
        E4DTextBox.Visible = False
        E4ETextBox.Visible = False

        E5ATextBox.Visible = False
        E5BTextBox.Visible = False
        E5CTextBox.Visible = False
        E5DTextBox.Visible = False

        E6ATextBox.Visible = False
        E6BTextBox.Visible = False
        E6CTextBox.Visible = False
        E6DTextBox.Visible = False
        E6ETextBox.Visible = False
        E6FTextBox.Visible = False

        E7ATextBox.Visible = False
        E7BTextBox.Visible = False
        E7CTextBox.Visible = False
        E7DTextBox.Visible = False
        E7ETextBox.Visible = False
        E7FTextBox.Visible = False
        E7GTextBox.Visible = False
        E7HTextBox.Visible = False

        E8ATextBox.Visible = False
        E8BTextBox.Visible = False
        E8CTextBox.Visible = False
        E8DTextBox.Visible = False

        E9ATextBox.Visible = False
        E9BTextBox.Visible = False
        E9CTextBox.Visible = False
        E9DTextBox.Visible = False
        E9ETextBox.Visible = False
        E9FTextBox.Visible = False
        E9GTextBox.Visible = False
        E9HTextBox.Visible = False

        E0ATextBox.Visible = False

    End Sub

#End Region

#Region "Question Counter variable"


    ''' <summary>
    ''' Sets the Technician citation box and picture box for the current row. The two Try blocks are
    ''' independent, so a failure reading CFR Text is ignored silently and does not stop the
    ''' illustration step.
    ''' </summary>
    Private Sub TechnicianCurrentTextBoxes()
        Try
            ' The column-level binding returns the CFR Text field of the row at Table1's current
            ' position. DBNull means the question has no citation, so the box is hidden.
            If Me.BindingContext(DataSet11, "Table1.CFR Text").Current Is DBNull.Value Then
                TechnicianCFRTextBox.Visible = False
            Else
                TechnicianCFRTextBox.Visible = True
            End If
        Catch

        End Try

        Try
            ' When Illustration is null, the picture box is only hidden. Its Image is left as it
            ' was.
            If Me.BindingContext(DataSet11, "Table1.Illustration").Current Is DBNull.Value Then
                TechnicianFigureBox.Visible = False
            Else
                'get the current illustration bound to the current row
                TechnicianFigureBox.Visible = True
                Dim currentillustration As String = _
                        CStr(Me.BindingContext(DataSet11, "Table1.Illustration").Current)

                'Next two lines allow for illustrations to be found wherever program is installed
                Dim thisAssembly As System.Reflection.Assembly
                thisAssembly = System.Reflection.Assembly.GetExecutingAssembly()
                Dim strPath As String = thisAssembly.Location
                Dim strDir As String
                strDir = IO.Path.GetDirectoryName(strPath)

                ' The stored name carries no extension. With the assembly in C:\App and an
                ' Illustration value of Fig1, the file loaded is C:\App\Illustrations\Fig1.gif.
                TechnicianFigureBox.Image = Image.FromFile(IO.Path.Combine(strDir, "Illustrations", currentillustration + ".gif"))
            End If
        Catch
            ' Control reaches this point if reading the field, converting it with CStr or loading
            ' the file throws. The warning then appears each time such a question is displayed.
            Dim message As String
            message = "   The program could not find the current illustration." + Chr(13) + Chr(10) + _
                      "You must reinstall the program to view the illustrations."
            MessageBox.Show(message, "Warning", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as the Technician routine, but driving GeneralCFRTextBox and GeneralFigureBox. A
    ''' change to the illustration lookup has to be made in all three copies.
    ''' </summary>
    Private Sub GeneralCurrentTextBoxes()
        Try
            If Me.BindingContext(DataSet11, "Table1.CFR Text").Current Is DBNull.Value Then
                GeneralCFRTextBox.Visible = False
            Else
                GeneralCFRTextBox.Visible = True
            End If
        Catch

        End Try

        Try
            If Me.BindingContext(DataSet11, "Table1.Illustration").Current Is DBNull.Value Then
                GeneralFigureBox.Visible = False
            Else
                'get the current illustration bound to the current row
                GeneralFigureBox.Visible = True
                Dim currentillustration As String = _
                        CStr(Me.BindingContext(DataSet11, "Table1.Illustration").Current)

                'Next two lines allow for illustrations to be found wherever program is installed
                Dim thisAssembly As System.Reflection.Assembly
                thisAssembly = System.Reflection.Assembly.GetExecutingAssembly()
                Dim strPath As String = thisAssembly.Location
                Dim strDir As String
                strDir = IO.Path.GetDirectoryName(strPath)

                GeneralFigureBox.Image = Image.FromFile(IO.Path.Combine(strDir, "Illustrations", currentillustration + ".gif"))
            End If
        Catch
            Dim message As String
            message = "   The program could not find the current illustration." + Chr(13) + Chr(10) + _
                        "You must reinstall the program to view the illustrations."
            MessageBox.Show(message, "Warning", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as the Technician routine, but driving ExtraCFRTextBox and ExtraFigureBox.
    ''' </summary>
    Private Sub ExtraCurrentTextBoxes()
        Try
            If Me.BindingContext(DataSet11, "Table1.CFR Text").Current Is DBNull.Value Then
                ExtraCFRTextBox.Visible = False
            Else
                ExtraCFRTextBox.Visible = True
            End If
        Catch

        End Try

        Try
            If Me.BindingContext(DataSet11, "Table1.Illustration").Current Is DBNull.Value Then
                ExtraFigureBox.Visible = False
            Else
                'get the current illustration bound to the current row
                ExtraFigureBox.Visible = True
                Dim currentillustration As String = _
                        CStr(Me.BindingContext(DataSet11, "Table1.Illustration").Current)

                'Next two lines allow for illustrations to be found wherever program is installed
                Dim thisAssembly As System.Reflection.Assembly
                thisAssembly = System.Reflection.Assembly.GetExecutingAssembly()
                Dim strPath As String = thisAssembly.Location
                Dim strDir As String
                strDir = IO.Path.GetDirectoryName(strPath)

                ExtraFigureBox.Image = Image.FromFile(IO.Path.Combine(strDir, "Illustrations", currentillustration + ".gif"))
            End If
        Catch
            Dim message As String
            message = "   The program could not find the current illustration." + Chr(13) + Chr(10) + _
                        "You must reinstall the program to view the illustrations."
            MessageBox.Show(message, "Warning", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Refreshes the counter label from the current Table1 position and then updates the
    ''' section-specific boxes. Any exception is caught and ignored, so a failure here never reaches
    ''' the next-question routines.
    ''' </summary>
    Private Sub QuestionCounter()
        Try

            Dim QuestionsTotal As Integer = Me.BindingContext(DataSet11, "Table1").Count()
            ' Position is zero-based, so adding 1 gives the number shown. For example, Position 4
            ' with Count 35 gives question 5 of 35.
            Dim QuestionsCounted As Integer = Me.BindingContext(DataSet11, "Table1").Position() + 1
            Dim CurrentNumber As String = CStr(Me.BindingContext(DataSet11, "Table1.Question Number").Current)

            ' With question number T1A05 at Position 4 of 35 rows, the label reads "T1A05
            ' Question 5 of 35", with four spaces after the number.
            LabelQuestionCounter.Text = _
            CurrentNumber & _
            "    " & _
            "Question " & _
            QuestionsCounted.ToString & _
            " of " & _
            QuestionsTotal.ToString

            ' In a Like pattern each * matches zero or more characters, so "T***" matches any
            ' number that begins with T, including "T" alone. A number starting with any other
            ' letter updates the label but changes no citation or figure boxes.
            If CurrentNumber Like "T***" Then
                TechnicianCurrentTextBoxes()

            ElseIf CurrentNumber Like "G***" Then
                GeneralCurrentTextBoxes()

            ElseIf CurrentNumber Like "E***" Then
                ExtraCurrentTextBoxes()

            End If

        Catch

        End Try

    End Sub
    ''' <summary>
    ''' Zeroes the three answer counters and writes the wrong and correct counts to their text
    ''' boxes. TotalAnswers is reset but has no box updated here.
    ''' </summary>
    Public Sub ClearQuestionCounter()

        TotalAnswers = 0            'Set answer counter to zero
        CorrectAnswers = 0          'Set counter to zero to track correct answers
        WrongAnswers = 0            'Set counter to zero to track incorrect answers


        TextBoxWrongAnswers.Text = CStr(WrongAnswers)
        TextBoxCorrectAnswers.Text = CStr(CorrectAnswers)


    End Sub


    ''' <summary>
    ''' Sets the window title from the current question number. Each branch tests a three-character
    ''' Technician sub-element prefix and copies the text of the button with the same letters, so
    ''' the title always matches that button. The first matching branch wins, and an exception
    ''' leaves the title unchanged.
    ''' </summary>
    Private Sub GetMeText()
        Try
            Dim CurrentNumber As String = CStr(Me.BindingContext(DataSet11, "Table1.Question Number").Current)

            If CurrentNumber Like "T1A*" Then
                ' For question T1A05 the title becomes "Sub-Element ", then a second space, then
                ' T1AButton.Text.
                Me.Text = "Sub-Element " & " " & T1AButton.Text

            ElseIf CurrentNumber Like "T1B*" Then
                Me.Text = "Sub-Element " & " " & T1BButton.Text

            ElseIf CurrentNumber Like "T1C*" Then
                Me.Text = "Sub-Element " & " " & T1CButton.Text

            ElseIf CurrentNumber Like "T1D*" Then
                Me.Text = "Sub-Element " & " " & T1DButton.Text

            ElseIf CurrentNumber Like "T2A*" Then
                Me.Text = "Sub-Element " & " " & T2AButton.Text

            ElseIf CurrentNumber Like "T2B*" Then
                Me.Text = "Sub-Element " & " " & T2BButton.Text

            ElseIf CurrentNumber Like "T2C*" Then
                Me.Text = "Sub-Element " & " " & T2CButton.Text

            ElseIf CurrentNumber Like "T2D*" Then
                Me.Text = "Sub-Element " & " " & T2DButton.Text

            ElseIf CurrentNumber Like "T3A*" Then
                Me.Text = "Sub-Element " & " " & T3AButton.Text

            ElseIf CurrentNumber Like "T3B*" Then
                Me.Text = "Sub-Element " & " " & T3BButton.Text

            ElseIf CurrentNumber Like "T3C*" Then
                Me.Text = "Sub-Element " & " " & T3CButton.Text

            ElseIf CurrentNumber Like "T3D*" Then
                Me.Text = "Sub-Element " & " " & T3DButton.Text

            ElseIf CurrentNumber Like "T4A*" Then
                Me.Text = "Sub-Element " & " " & T4AButton.Text

            ElseIf CurrentNumber Like "T4B*" Then
                Me.Text = "Sub-Element " & " " & T4BButton.Text

            ElseIf CurrentNumber Like "T4C*" Then
                Me.Text = "Sub-Element " & " " & T4CButton.Text

            ElseIf CurrentNumber Like "T4D*" Then
                Me.Text = "Sub-Element " & " " & T4DButton.Text

            ElseIf CurrentNumber Like "T4E*" Then
                Me.Text = "Sub-Element " & " " & T4EButton.Text

            ElseIf CurrentNumber Like "T5A*" Then
                Me.Text = "Sub-Element " & " " & T5AButton.Text

            ElseIf CurrentNumber Like "T5B*" Then
                Me.Text = "Sub-Element " & " " & T5BButton.Text

            ElseIf CurrentNumber Like "T5C*" Then
                Me.Text = "Sub-Element " & " " & T5CButton.Text

            ElseIf CurrentNumber Like "T5D*" Then
                Me.Text = "Sub-Element " & " " & T5DButton.Text

            ElseIf CurrentNumber Like "T6A*" Then
                Me.Text = "Sub-Element " & " " & T6AButton.Text

            ElseIf CurrentNumber Like "T6B*" Then
                Me.Text = "Sub-Element " & " " & T6BButton.Text

            ElseIf CurrentNumber Like "T6C*" Then
                Me.Text = "Sub-Element " & " " & T6CButton.Text

            ElseIf CurrentNumber Like "T7A*" Then
                Me.Text = "Sub-Element " & " " & T7AButton.Text

            ElseIf CurrentNumber Like "T7B*" Then
                Me.Text = "Sub-Element " & " " & T7BButton.Text

            ElseIf CurrentNumber Like "T8A*" Then
                Me.Text = "Sub-Element " & " " & T8AButton.Text

            ElseIf CurrentNumber Like "T8B*" Then
                Me.Text = "Sub-Element " & " " & T8BButton.Text

            ElseIf CurrentNumber Like "T8C*" Then
                Me.Text = "Sub-Element " & " " & T8CButton.Text

            ElseIf CurrentNumber Like "T9A*" Then
                Me.Text = "Sub-Element " & " " & T9AButton.Text

            ElseIf CurrentNumber Like "T9B*" Then
                Me.Text = "Sub-Element " & " " & T9BButton.Text

            ElseIf CurrentNumber Like "T9C*" Then
                Me.Text = "Sub-Element " & " " & T9CButton.Text

            ElseIf CurrentNumber Like "T0A*" Then
                Me.Text = "Sub-Element " & " " & T0AButton.Text

            ElseIf CurrentNumber Like "T0B*" Then
                Me.Text = "Sub-Element " & " " & T0BButton.Text

            ElseIf CurrentNumber Like "T0C*" Then
                Me.Text = "Sub-Element " & " " & T0CButton.Text
            Else
                ' Any number without a listed Technician prefix lands here and gets the Technician
                ' completion title. That includes General and Extra numbers.
                Me.Text = "Ham Radio License Complete - Technician Section"
            End If

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Moves to the next Technician question, or ends the test when the current row is the last
    ''' one. With Count 35, Position 33 gives QuestionsCounted 34, so the position moves to 34 and
    ''' the label reads 35 of 35. On the next call QuestionsCounted is 35, which equals the total,
    ''' so the grades are shown instead of moving. Exceptions are caught and ignored.
    ''' </summary>
    Private Sub TechnicianNextQuestion()
        Try

            Dim QuestionsTotal As Integer = Me.BindingContext(DataSet11, "Table1").Count()
            Dim QuestionsCounted As Integer = Me.BindingContext(DataSet11, "Table1").Position() + 1

            ' With an empty table, Position is -1, so 0 equals 0 and the grades are shown at once.
            If QuestionsCounted = QuestionsTotal Then

                ' The test page is hidden before the grade view is shown. ClearQuestionCounter
                ' runs only after GetGrades and ShowTechnicianGrades, so the counters are zeroed
                ' only once those calls have finished.
                HideTechnicianTestPage()        'Hide unwanted labels and textboxes
                SetProgramResolution()

                GetGrades()
                ShowTechnicianGrades()

                ClearQuestionCounter()

                ' The two menu items are toggled only on completion; moving to the next question
                ' leaves them as they are.
                MenuItem6.Enabled = False
                MenuItem7.Enabled = True

                ' Set after the grade calls so that this title replaces any title set earlier.
                Me.Text = "Ham Radio License Complete - Technician Section"

            Else
                ' The position is moved before QuestionCounter runs, so the label, citation box
                ' and illustration all come from the new row.
                Me.BindingContext(DataSet11, "Table1").Position += 1
                QuestionCounter()
            End If

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' General counterpart of TechnicianNextQuestion. Only the page hide, grade display and title
    ''' differ.
    ''' </summary>
    Private Sub GeneralNextQuestion()
        Try

            Dim QuestionsTotal As Integer = Me.BindingContext(DataSet11, "Table1").Count()
            Dim QuestionsCounted As Integer = Me.BindingContext(DataSet11, "Table1").Position() + 1

            If QuestionsCounted = QuestionsTotal Then

                HideGeneralTestPage()   'Hide unwanted labels and textboxes

                SetProgramResolution()

                GetGrades()

                ShowGeneralGrades()

                ClearQuestionCounter()

                MenuItem6.Enabled = False
                MenuItem7.Enabled = True

                Me.Text = "Ham Radio License Complete - General Section"

            Else
                Me.BindingContext(DataSet11, "Table1").Position += 1
                QuestionCounter()
            End If

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Extra counterpart of TechnicianNextQuestion. Only the page hide, grade display and title
    ''' differ.
    ''' </summary>
    Private Sub ExtraNextQuestion()
        Try

            Dim QuestionsTotal As Integer = Me.BindingContext(DataSet11, "Table1").Count()
            Dim QuestionsCounted As Integer = Me.BindingContext(DataSet11, "Table1").Position() + 1

            If QuestionsCounted = QuestionsTotal Then

                HideExtraTestPage()         'Hide unwanted labels and textboxes

                SetProgramResolution()

                GetGrades()
                ShowExtraGrades()

                ClearQuestionCounter()

                MenuItem6.Enabled = False
                MenuItem7.Enabled = True

                Me.Text = "Ham Radio License Complete - Extra Section"

            Else
                Me.BindingContext(DataSet11, "Table1").Position += 1
                QuestionCounter()
            End If

        Catch

        End Try
    End Sub

#End Region

End Class
