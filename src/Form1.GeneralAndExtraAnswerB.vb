' Scores a click on answer button B in two quiz modes, one for the General question set and one
' for the Extra set, each driven by the current row of Table1 in DataSet11 through the form's
' BindingContext. A click compares that row's Answer column with "B", adds to the form-wide
' TotalAnswers, CorrectAnswers or WrongAnswers counters, and mirrors them into the counter text
' boxes; on a miss it shows the right letter in a message box. It then writes
' HitRate(CorrectAnswers, TotalAnswers) into the text box whose name matches the first three
' characters of the row's Question Number. Only after that does it call GeneralNextQuestion or
' ExtraNextQuestion to move on. The hover handlers only recolour the buttons and share no state
' with the scoring.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "General Class Test Answer Processing"
    ''' <summary>
    ''' Both Answer and Question Number come from whatever row the Table1 binding position is on
    ''' when the click arrives. That row must stay put until scoring is done, which is why
    ''' GeneralNextQuestion is called last.
    ''' </summary>
    Private Sub GeneralAnswerBButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneralAnswerBButton.Click
        ' The empty Catch swallows any exception from the bound reads, the counter updates,
        ' HitRate or GeneralNextQuestion. Counters already incremented stay incremented, and if
        ' the failure comes before the final call the quiz stays on the same question with no
        ' message.
        Try
            ' Counted before the answer is checked, so TotalAnswers already includes this click
            ' when it reaches HitRate below; the fifth click makes it 5 whether or not B is right.
            TotalAnswers += 1
            ' Current yields the current row's Answer field as an Object, compared with the
            ' literal "B" under the Option Compare setting in effect. Any other value, including a
            ' lowercase b under binary comparison, takes the wrong-answer branch.
            If Me.BindingContext(Me.DataSet11, "Table1.Answer").Current = "B" Then
                CorrectAnswers += 1
                TextBoxCorrectAnswers.Text = CorrectAnswers
            Else
                Dim CorrectChoice As String
                ' The bound value is read a second time here and converted implicitly to String
                ' for the message.
                CorrectChoice = Me.BindingContext(Me.DataSet11, "Table1.Answer").Current
                ' The box is modal, so the wrong-answer count and the move to the next question
                ' wait until the user dismisses it.
                MessageBox.Show("The Correct Answer is  " & CorrectChoice, "Wrong Answer", MessageBoxButtons.OK, MessageBoxIcon.Information)
                WrongAnswers += 1
                TextBoxWrongAnswers.Text = WrongAnswers
            End If
            Dim QuestionNumber As String
            ' Read after scoring but before GeneralNextQuestion, so it still belongs to the
            ' question just answered.
            QuestionNumber = Me.BindingContext(Me.DataSet11, "Table1.Question Number").Current
            ' Like with a trailing * tests only the three-character prefix, and the prefixes are
            ' all distinct, so a number matches at most one of them; a number that starts with
            ' none of them updates no section box. Each box gets the running overall totals, not a
            ' per-section tally: with 6 of 9 correct before a right answer to a question starting
            ' G2C, HitRate(7, 10) goes to G2CTextBox.
            If QuestionNumber Like "G1A*" Then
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
            ' Advances only after every update above has finished, so the next question's row
            ' never feeds into scoring this one.
            Call GeneralNextQuestion()
        Catch
        End Try
    End Sub
    Private Sub GeneralAnswerBButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles GeneralAnswerBButton.MouseHover
        ' Skips reassigning the colour on repeated hover events while the pointer stays over the
        ' button.
        If Not GeneralAnswerBButton.BackColor.Equals(Color.Yellow) Then
            GeneralAnswerBButton.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub GeneralAnswerBButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GeneralAnswerBButton.MouseLeave
        ' Color.Empty clears the explicit colour, so the button falls back to its default back
        ' colour instead of staying yellow.
        GeneralAnswerBButton.BackColor = Color.Empty
    End Sub
#End Region
#Region "Extra Class Test Answer Processing"
    ''' <summary>
    ''' Follows the same steps as GeneralAnswerBButton_Click for the Extra set and updates the same
    ''' counters. General and Extra clicks therefore feed one running total here.
    ''' </summary>
    Private Sub ExtraAnswerBButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtraAnswerBButton.Click
        ' As in the General handler, any failure is silently dropped. When it happens before
        ' ExtraNextQuestion, the Extra quiz does not advance.
        Try
            TotalAnswers += 1
            ' A match on "B" is the only way a click counts as correct; on a miss, the letter
            ' shown is the stored Answer value itself.
            If Me.BindingContext(Me.DataSet11, "Table1.Answer").Current = "B" Then
                CorrectAnswers += 1
                TextBoxCorrectAnswers.Text = CorrectAnswers
            Else
                Dim CorrectChoice As String
                CorrectChoice = Me.BindingContext(Me.DataSet11, "Table1.Answer").Current
                MessageBox.Show("The Correct Answer is  " & CorrectChoice, "Wrong Answer", MessageBoxButtons.OK, MessageBoxIcon.Information)
                WrongAnswers += 1
                TextBoxWrongAnswers.Text = WrongAnswers
            End If
            Dim QuestionNumber As String
            QuestionNumber = Me.BindingContext(Me.DataSet11, "Table1.Question Number").Current
            ' Every prefix here starts with E, so a question number beginning G1A, for example,
            ' matches nothing and only the counters change. E7 and E9 run up to H, while E0 has
            ' only A.
            If QuestionNumber Like "E1A*" Then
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
            ' Called last for the same reason as GeneralNextQuestion: the row must still be the
            ' answered one while scoring runs.
            Call ExtraNextQuestion()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same hover highlight as the General button, tied only to the Extra button.
    ''' </summary>
    Private Sub ExtraAnswerBButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExtraAnswerBButton.MouseHover
        If Not ExtraAnswerBButton.BackColor.Equals(Color.Yellow) Then
            ExtraAnswerBButton.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub ExtraAnswerBButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExtraAnswerBButton.MouseLeave
        ' Restores the default back colour when the pointer leaves, undoing the yellow set on
        ' hover.
        ExtraAnswerBButton.BackColor = Color.Empty
    End Sub
#End Region
End Class
