' Grades a click on answer choice C in two quiz modes, one whose question numbers start with T and
' one whose numbers start with G. Each click handler reads the Answer and Question Number fields
' of the row that the form's BindingContext currently selects in DataSet11. It then updates the
' shared TotalAnswers, CorrectAnswers and WrongAnswers counters and shows them in text boxes. Next
' it writes HitRate of the running counts into the section text box chosen by the question
' number's three-character prefix, and finally calls TechnicianNextQuestion or
' GeneralNextQuestion. The hover and leave handlers give each C button a yellow highlight while
' the mouse rests on it.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Technician Answer Button"

    ''' <summary>
    ''' Both bound fields are read before TechnicianNextQuestion runs, so the grading and the
    ''' section box both refer to the question the user has just answered.
    ''' </summary>
    Private Sub TechnicianAnswerCButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TechnicianAnswerCButton.Click
        Try
            ' Counting the click before grading means HitRate below gets counts that already
            ' include this answer: on a fourth click that is correct, after two earlier correct
            ' answers, it receives (3, 4).
            TotalAnswers += 1
            ' Current yields the Answer value of the row at the binding's current position. Only a
            ' value equal to "C" takes the correct path, and any other stored letter is treated as
            ' wrong.
            If BindingContext(DataSet11, "Table1.Answer").Current = "C" Then 'correct answer 
                CorrectAnswers += 1
                TextBoxCorrectAnswers.Text = CorrectAnswers
            Else
                ' The stored letter is shown rather than the clicked one, so the message names the
                ' right choice.
                Dim CorrectChoice As String = BindingContext(DataSet11, "Table1.Answer").Current
                ' MessageBox.Show is modal, so WrongAnswers, the section box and the next question
                ' are updated only after the user closes the box.
                MessageBox.Show("The Correct Answer is  " + CorrectChoice, "Wrong Answer", MessageBoxButtons.OK, MessageBoxIcon.Information)
                WrongAnswers = WrongAnswers + 1
                TextBoxWrongAnswers.Text = WrongAnswers
            End If
            ' This is read from the same current row as the answer, and only its prefix is used to
            ' pick a section box.
            Dim QuestionNumber As String = BindingContext(DataSet11, "Table1.Question Number").Current
            ' Like with a trailing * matches any number that begins with the prefix, so "T3B07"
            ' matches "T3B*" and updates T3BTextBox. The prefixes don't overlap, so at most one
            ' branch runs, and a number that matches none updates no section box but still
            ' advances.
            If QuestionNumber Like "T1A*" Then
                ' The rate is built from every answer counted so far, not only from T1A questions,
                ' so this box shows the overall rate as of the last T1A answer.
                Me.T1ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T1B*" Then
                Me.T1BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T1C*" Then
                Me.T1CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T1D*" Then
                Me.T1DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T2A*" Then
                Me.T2ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T2B*" Then
                Me.T2BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T2C*" Then
                Me.T2CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T2D*" Then
                Me.T2DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T3A*" Then
                Me.T3ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T3B*" Then
                Me.T3BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T3C*" Then
                Me.T3CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T3D*" Then
                Me.T3DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T4A*" Then
                Me.T4ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T4B*" Then
                Me.T4BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T4C*" Then
                Me.T4CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T4D*" Then
                Me.T4DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T4E*" Then
                Me.T4ETextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T5A*" Then
                Me.T5ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T5B*" Then
                Me.T5BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T5C*" Then
                Me.T5CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T5D*" Then
                Me.T5DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T6A*" Then
                Me.T6ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T6B*" Then
                Me.T6BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T6C*" Then
                Me.T6CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T7A*" Then
                Me.T7ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T7B*" Then
                Me.T7BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T8A*" Then
                Me.T8ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T8B*" Then
                Me.T8BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T8C*" Then
                Me.T8CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T9A*" Then
                Me.T9ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T9B*" Then
                Me.T9BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T9C*" Then
                Me.T9CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T0A*" Then
                Me.T0ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T0B*" Then
                Me.T0BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T0C*" Then
                Me.T0CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            End If
            ' This runs after all grading and display updates. If anything above throws, the empty
            ' Catch skips this call and the question does not advance, although TotalAnswers may
            ' already have been raised.
            TechnicianNextQuestion()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The colour check skips a repeat assignment when the button is already yellow.
    ''' </summary>
    Private Sub TechnicianAnswerCButton_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles TechnicianAnswerCButton.MouseHover
        If TechnicianAnswerCButton.BackColor.Equals(Color.Yellow) = False Then
            TechnicianAnswerCButton.BackColor = Color.Yellow
        End If
    End Sub

    Private Sub TechnicianAnswerCButton_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles TechnicianAnswerCButton.MouseLeave
        ' Color.Empty clears the explicit colour, so the button falls back to its inherited
        ' default instead of staying yellow.
        TechnicianAnswerCButton.BackColor = Color.Empty
    End Sub

#End Region

#Region "General Answer Button"

    ''' <summary>
    ''' This follows the same flow as the Technician C handler, with the same modal wrong-answer
    ''' message and empty Catch, but it matches G-prefixed question numbers and advances with
    ''' GeneralNextQuestion.
    ''' </summary>
    Private Sub GeneralAnswerCButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GeneralAnswerCButton.Click
        Try
            TotalAnswers += 1
            ' The comparison and the counter updates match the Technician handler. Both handlers
            ' share CorrectAnswers, WrongAnswers and TotalAnswers. ClearQuestionCounter zeroes them
            ' when a test ends or is abandoned, so they hold only the current sub-element's answers.
            If BindingContext(DataSet11, "Table1.Answer").Current = "C" Then 'correct answer 
                CorrectAnswers += 1
                TextBoxCorrectAnswers.Text = CorrectAnswers
            Else
                Dim CorrectChoice As String = BindingContext(DataSet11, "Table1.Answer").Current
                ' The user must dismiss this box before WrongAnswers and its text box change.
                MessageBox.Show("The Correct Answer is  " + CorrectChoice, "Wrong Answer", MessageBoxButtons.OK, MessageBoxIcon.Information)
                WrongAnswers = WrongAnswers + 1
                TextBoxWrongAnswers.Text = WrongAnswers
            End If
            ' This is read from the answered row before GeneralNextQuestion runs, just like the
            ' answer letter.
            Dim QuestionNumber As String = BindingContext(DataSet11, "Table1.Question Number").Current
            ' The G sections differ from the T ones: G1 and G4 run to E, G2 runs to F, and G0
            ' stops at B. Each prefix still maps to its own box, so "G2F03" updates G2FTextBox.
            If QuestionNumber Like "G1A*" Then
                ' As in the Technician handler, the value passed is the overall running rate, not
                ' a rate for this section alone.
                Me.G1ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G1B*" Then
                Me.G1BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G1C*" Then
                Me.G1CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G1D*" Then
                Me.G1DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G1E*" Then
                Me.G1ETextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G2A*" Then
                Me.G2ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G2B*" Then
                Me.G2BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G2C*" Then
                Me.G2CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G2D*" Then
                Me.G2DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G2E*" Then
                Me.G2ETextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G2F*" Then
                Me.G2FTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G3A*" Then
                Me.G3ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G3B*" Then
                Me.G3BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G3C*" Then
                Me.G3CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G4A*" Then
                Me.G4ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G4B*" Then
                Me.G4BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G4C*" Then
                Me.G4CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G4D*" Then
                Me.G4DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G4E*" Then
                Me.G4ETextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G5A*" Then
                Me.G5ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G5B*" Then
                Me.G5BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G5C*" Then
                Me.G5CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G6A*" Then
                Me.G6ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G6B*" Then
                Me.G6BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G6C*" Then
                Me.G6CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G7A*" Then
                Me.G7ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G7B*" Then
                Me.G7BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G8A*" Then
                Me.G8ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G8B*" Then
                Me.G8BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G9A*" Then
                Me.G9ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G9B*" Then
                Me.G9BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G9C*" Then
                Me.G9CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G9D*" Then
                Me.G9DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G0A*" Then
                Me.G0ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "G0B*" Then
                Me.G0BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            End If
            ' This is skipped when an exception reaches the empty Catch, which leaves the current
            ' question in place.
            GeneralNextQuestion()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The yellow hover highlight matches the Technician C button.
    ''' </summary>
    Private Sub GeneralAnswerCButton_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles GeneralAnswerCButton.MouseHover
        If GeneralAnswerCButton.BackColor.Equals(Color.Yellow) = False Then
            GeneralAnswerCButton.BackColor = Color.Yellow
        End If
    End Sub

    Private Sub GeneralAnswerCButton_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles GeneralAnswerCButton.MouseLeave
        ' The button returns to its inherited default colour when the mouse leaves.
        GeneralAnswerCButton.BackColor = Color.Empty
    End Sub

#End Region

End Class
