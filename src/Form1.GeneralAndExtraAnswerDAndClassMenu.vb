' Scores a press of the D answer button in the General and Extra question sets, and switches the
' form between the Technician, General and Extra sections from the menu. Each Click handler
' follows the same path. It counts the answer and compares the bound Answer value with "D". It
' updates the correct or wrong tally, or shows the right letter. It writes a hit rate into the
' text box chosen by the question-number prefix, then moves on to the next question. TotalAnswers,
' CorrectAnswers and WrongAnswers are form-level counters shared by both handlers, so one running
' tally covers every prefix and both sets. The menu handlers show one section's grade boxes, hide
' the other two, and load that section.
Imports System.Data.OleDb
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub GeneralAnswerDButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneralAnswerDButton.Click
        ' Any exception in the body is swallowed by the empty Catch, so a failure gives the user
        ' no message. Counters already incremented before the failure stay incremented. If the
        ' failure comes before the last step, GeneralNextQuestion is not called, and the same
        ' question stays on screen.
        Try
            ' TotalAnswers is raised before the answer is checked, so it counts every press that
            ' gets this far, right or wrong. It is the denominator later passed to HitRate.
            TotalAnswers = TotalAnswers + 1

            'Determine if right or wrong.
            If BindingContext(DataSet11, "Table1.Answer").Current = "D" Then
                ' The correct and wrong branches each update only their own counter and text box.
                ' Their sum should match TotalAnswers unless an exception skipped a branch after
                ' the increment above.
                CorrectAnswers = CorrectAnswers + 1
                TextBoxCorrectAnswers.Text = CStr(CorrectAnswers)
            Else
                'The answer is displayed if the answer is wrong.
                Dim CorrectChoice As String
                ' The value is read through the same binding as the comparison above, so the
                ' message names whatever letter the current row holds.
                CorrectChoice = CStr(BindingContext(DataSet11, "Table1.Answer").Current)
                ' MessageBox.Show is modal, so the hit rate update and the move to the next
                ' question wait until the user closes this dialog.
                MessageBox.Show("The Correct Answer is  " & CorrectChoice, "Wrong Answer", MessageBoxButtons.OK, MessageBoxIcon.Information)
                WrongAnswers = WrongAnswers + 1
                TextBoxWrongAnswers.Text = CStr(WrongAnswers)
            End If

            'Update Hit Rate
            Dim QuestionNumber As String
            ' The question number comes from the same current row as the answer, so it must be
            ' read before GeneralNextQuestion moves the binding position.
            QuestionNumber = CStr(BindingContext(DataSet11, "Table1.Question Number").Current)

            'Find the correct file.
            If QuestionNumber Like "G1A*" Then
                ' Like with a trailing * matches any question number that begins with the three
                ' letters, so a number such as G2E05 reaches the G2E branch. No two prefixes
                ' overlap, so the order of the branches does not change which box is chosen. A
                ' number matching none of them still counts in the totals but updates no box.
                G1ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G1B*" Then
                G1BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G1C*" Then
                G1CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G1D*" Then
                G1DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G1E*" Then
                G1ETextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G2A*" Then
                G2ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G2B*" Then
                G2BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G2C*" Then
                G2CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G2D*" Then
                G2DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G2E*" Then
                G2ETextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G2F*" Then
                G2FTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G3A*" Then
                G3ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G3B*" Then
                G3BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G3C*" Then
                G3CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G4A*" Then
                G4ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G4B*" Then
                G4BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G4C*" Then
                G4CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G4D*" Then
                G4DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G4E*" Then
                G4ETextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G5A*" Then
                G5ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G5B*" Then
                G5BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G5C*" Then
                G5CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G6A*" Then
                G6ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G6B*" Then
                G6BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G6C*" Then
                G6CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G7A*" Then
                G7ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G7B*" Then
                G7BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G8A*" Then
                G8ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G8B*" Then
                G8BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G9A*" Then
                G9ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G9B*" Then
                G9BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G9C*" Then
                G9CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G9D*" Then
                G9DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G0A*" Then
                G0ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G0B*" Then
                G0BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            End If
            ' The next question is loaded only after scoring and the hit rate update, because both
            ' read the current row that this call moves away from.
            GeneralNextQuestion()
        Catch
        End Try
    End Sub

    Private Sub GeneralAnswerDButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneralAnswerDButton.MouseHover
        ' MouseHover can fire more than once while the pointer stays on the button, and the check
        ' skips reassigning a colour that is already set. The empty Else does nothing.
        If Not GeneralAnswerDButton.BackColor.Equals(Color.Yellow) Then
            GeneralAnswerDButton.BackColor = Color.Yellow
        Else : End If
    End Sub

    Private Sub GeneralAnswerDButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneralAnswerDButton.MouseLeave
        ' Assigning Nothing gives Color.Empty. WinForms then returns the button to its default or
        ' inherited back colour rather than leaving it yellow.
        GeneralAnswerDButton.BackColor = Nothing
    End Sub

    ''' <summary>
    ''' Same scoring flow as the General D button, but for the Extra set. It uses E-prefixed
    ''' question numbers and its own text boxes, and it advances with ExtraNextQuestion. It updates
    ''' the same shared counters and the same correct and wrong text boxes.
    ''' </summary>
    Private Sub ExtraAnswerDButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtraAnswerDButton.Click
        ' As in the General handler, the empty Catch hides any failure. Counters raised before the
        ' failure stay raised, and the question does not advance.
        Try
            ' Counted before the check, so the Extra and General handlers add to one combined
            ' TotalAnswers.
            TotalAnswers = TotalAnswers + 1

            'Determine if right or wrong.
            If BindingContext(DataSet11, "Table1.Answer").Current = "D" Then
                CorrectAnswers = CorrectAnswers + 1
                TextBoxCorrectAnswers.Text = CStr(CorrectAnswers)
            Else
                'The answer is displayed if the answer is wrong.
                Dim CorrectChoice As String
                ' The letter is read again from the binding to build the message, which waits for
                ' the user before scoring continues.
                CorrectChoice = CStr(BindingContext(DataSet11, "Table1.Answer").Current)
                MessageBox.Show("The Correct Answer is  " & CorrectChoice, "Wrong Answer", MessageBoxButtons.OK, MessageBoxIcon.Information)
                WrongAnswers = WrongAnswers + 1
                TextBoxWrongAnswers.Text = CStr(WrongAnswers)
            End If

            'Update Hit Rate
            Dim QuestionNumber As String
            ' Must be read before ExtraNextQuestion changes the current row, or the hit rate would
            ' be filed under the next question's prefix.
            QuestionNumber = CStr(BindingContext(DataSet11, "Table1.Question Number").Current)

            'Find the correct file.
            If QuestionNumber Like "E1A*" Then
                ' The E prefixes are checked the same way as the General ones. Each pattern
                ' matches numbers beginning with those three characters, and unmatched numbers
                ' update no box. The value written is the running rate over every answer so far.
                E1ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E1B*" Then
                E1BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E1C*" Then
                E1CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E1D*" Then
                E1DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E1E*" Then
                E1ETextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E1F*" Then
                E1FTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E2A*" Then
                E2ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E2B*" Then
                E2BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E2C*" Then
                E2CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E2D*" Then
                E2DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E2E*" Then
                E2ETextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E3A*" Then
                E3ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E3B*" Then
                E3BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E3C*" Then
                E3CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E4A*" Then
                E4ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E4B*" Then
                E4BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E4C*" Then
                E4CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E4D*" Then
                E4DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E4E*" Then
                E4ETextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E5A*" Then
                E5ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E5B*" Then
                E5BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E5C*" Then
                E5CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E5D*" Then
                E5DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E6A*" Then
                E6ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E6B*" Then
                E6BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E6C*" Then
                E6CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E6D*" Then
                E6DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E6E*" Then
                E6ETextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E6F*" Then
                E6FTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E7A*" Then
                E7ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E7B*" Then
                E7BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E7C*" Then
                E7CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E7D*" Then
                E7DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E7E*" Then
                E7ETextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E7F*" Then
                E7FTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E7G*" Then
                E7GTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E7H*" Then
                E7HTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E8A*" Then
                E8ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E8B*" Then
                E8BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E8C*" Then
                E8CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E8D*" Then
                E8DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E9A*" Then
                E9ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E9B*" Then
                E9BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E9C*" Then
                E9CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E9D*" Then
                E9DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E9E*" Then
                E9ETextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E9F*" Then
                E9FTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E9G*" Then
                E9GTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E9H*" Then
                E9HTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "E0A*" Then
                E0ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            End If
            ' Called last so the scoring above sees the question that was answered, not the one
            ' being loaded.
            ExtraNextQuestion()
        Catch
        End Try
    End Sub

    Private Sub ExtraAnswerDButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtraAnswerDButton.MouseHover
        ' Same hover highlight as the General D button: yellow is set only when it is not already
        ' the current colour.
        If Not ExtraAnswerDButton.BackColor.Equals(Color.Yellow) Then
            ExtraAnswerDButton.BackColor = Color.Yellow
        Else : End If
    End Sub

    Private Sub ExtraAnswerDButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtraAnswerDButton.MouseLeave
        ' Nothing resets the colour to Color.Empty, so the button goes back to its default look
        ' when the pointer leaves.
        ExtraAnswerDButton.BackColor = Nothing
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        ' The steps show the Technician grade boxes, call GetTextBoxColors, then hide the General
        ' and Extra boxes before SetTechnician runs. Only one section's grade boxes should stay
        ' visible.
        ShowTechnicianGrades()
        GetTextBoxColors()
        HideGeneralGrades()
        HideExtraGrades()
        ' All three section menu handlers disable MenuItem6 in the same way. None of them
        ' re-enables it.
        MenuItem6.Enabled = False
        SetTechnician()
        ' MyBase.Text sets the form's caption, so the title bar names the section now loaded.
        MyBase.Text = "Ham Radio License Complete - Technician Section"
    End Sub

    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        ' The order matches the Technician handler: show this section's boxes, call
        ' GetTextBoxColors, and hide the other two sections before SetGeneral loads the General
        ' section.
        ShowGeneralGrades()
        GetTextBoxColors()
        HideTechnicianGrades()
        HideExtraGrades()
        MenuItem6.Enabled = False
        SetGeneral()
        ' The caption is changed last, after the section has been set up.
        MyBase.Text = "Ham Radio License Complete - General Section"
    End Sub

    Private Sub MenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem28.Click
        ' The order matches the other two handlers: show the Extra boxes, call GetTextBoxColors,
        ' and hide the Technician and General boxes before SetExtra runs.
        ShowExtraGrades()
        GetTextBoxColors()
        HideTechnicianGrades()
        HideGeneralGrades()
        MenuItem6.Enabled = False
        SetExtra()
        ' The caption is set after SetExtra, as in the other section handlers.
        MyBase.Text = "Ham Radio License Complete - Extra Section"
    End Sub


End Class
