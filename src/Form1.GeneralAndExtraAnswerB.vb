Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "General Class Test Answer Processing"
    Private Sub GeneralAnswerBButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneralAnswerBButton.Click
        Try
            ' TotalAnswers goes up before scoring, so the rate computed below already counts this
            ' answer. If a later step throws, the count stays raised even though the question is
            ' not advanced.
            TotalAnswers += 1
            ' This compares the Answer value of the row the binding context is positioned on, so
            ' the position must still be on the question being answered. The comparison is
            ' late-bound because Current is an Object.
            If Me.BindingContext(Me.DataSet11, "Table1.Answer").Current = "B" Then
                CorrectAnswers += 1
                ' The Integer counter is converted implicitly to the text box string.
                TextBoxCorrectAnswers.Text = CorrectAnswers
            Else
                Dim sCorrectAnswer As String
                ' This reads the Answer column again from the same current row, so the message
                ' shows the letter that failed the test above.
                sCorrectAnswer = Me.BindingContext(Me.DataSet11, "Table1.Answer").Current
                ' The box is modal. The wrong count, the group rate and the move to the next
                ' question all wait until the learner clicks OK.
                MessageBox.Show("The Correct Answer is  " & sCorrectAnswer, "Wrong Answer", MessageBoxButtons.OK, MessageBoxIcon.Information)
                WrongAnswers += 1
                TextBoxWrongAnswers.Text = WrongAnswers
            End If
            Dim HitRatePercent As String
            Dim sqno As String
            ' The question number is read before GeneralNextQuestion, so the group is taken from
            ' the question just scored.
            sqno = Me.BindingContext(Me.DataSet11, "Table1.Question Number").Current
            ' Like with a trailing * matches on the three-character prefix only. Every prefix is
            ' distinct, so at most one branch runs and the branch order does not matter. A number
            ' that matches no prefix updates no group box, but the totals above still count it.
            If sqno Like "G1A*" Then
                ' Every branch passes the same session-wide CorrectAnswers and TotalAnswers. Only
                ' the text box that receives the result differs from branch to branch.
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G1ATextBox.Text = HitRatePercent
            ElseIf sqno Like "G1B*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G1BTextBox.Text = HitRatePercent
            ElseIf sqno Like "G1C*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G1CTextBox.Text = HitRatePercent
            ElseIf sqno Like "G1D*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G1DTextBox.Text = HitRatePercent
            ElseIf sqno Like "G1E*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G1ETextBox.Text = HitRatePercent
            ElseIf sqno Like "G2A*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G2ATextBox.Text = HitRatePercent
            ElseIf sqno Like "G2B*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G2BTextBox.Text = HitRatePercent
            ElseIf sqno Like "G2C*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G2CTextBox.Text = HitRatePercent
            ElseIf sqno Like "G2D*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G2DTextBox.Text = HitRatePercent
            ElseIf sqno Like "G2E*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G2ETextBox.Text = HitRatePercent
            ElseIf sqno Like "G2F*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G2FTextBox.Text = HitRatePercent
            ElseIf sqno Like "G3A*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G3ATextBox.Text = HitRatePercent
            ElseIf sqno Like "G3B*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G3BTextBox.Text = HitRatePercent
            ElseIf sqno Like "G3C*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G3CTextBox.Text = HitRatePercent
            ElseIf sqno Like "G4A*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G4ATextBox.Text = HitRatePercent
            ElseIf sqno Like "G4B*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G4BTextBox.Text = HitRatePercent
            ElseIf sqno Like "G4C*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G4CTextBox.Text = HitRatePercent
            ElseIf sqno Like "G4D*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G4DTextBox.Text = HitRatePercent
            ElseIf sqno Like "G4E*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G4ETextBox.Text = HitRatePercent
            ElseIf sqno Like "G5A*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G5ATextBox.Text = HitRatePercent
            ElseIf sqno Like "G5B*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G5BTextBox.Text = HitRatePercent
            ElseIf sqno Like "G5C*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G5CTextBox.Text = HitRatePercent
            ElseIf sqno Like "G6A*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G6ATextBox.Text = HitRatePercent
            ElseIf sqno Like "G6B*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G6BTextBox.Text = HitRatePercent
            ElseIf sqno Like "G6C*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G6CTextBox.Text = HitRatePercent
            ElseIf sqno Like "G7A*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G7ATextBox.Text = HitRatePercent
            ElseIf sqno Like "G7B*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G7BTextBox.Text = HitRatePercent
            ElseIf sqno Like "G8A*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G8ATextBox.Text = HitRatePercent
            ElseIf sqno Like "G8B*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G8BTextBox.Text = HitRatePercent
            ElseIf sqno Like "G9A*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G9ATextBox.Text = HitRatePercent
            ElseIf sqno Like "G9B*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G9BTextBox.Text = HitRatePercent
            ElseIf sqno Like "G9C*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G9CTextBox.Text = HitRatePercent
            ElseIf sqno Like "G9D*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G9DTextBox.Text = HitRatePercent
            ElseIf sqno Like "G0A*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G0ATextBox.Text = HitRatePercent
            ElseIf sqno Like "G0B*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                G0BTextBox.Text = HitRatePercent
            End If
            ' This call is inside the Try. Any exception raised above skips it, and the empty
            ' Catch shows no message, so the same question stays up with the counters already
            ' changed.
            Call GeneralNextQuestion()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Highlights the button while the pointer rests over it. MouseLeave below undoes this.
    ''' </summary>
    Private Sub GeneralAnswerBButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles GeneralAnswerBButton.MouseHover
        ' The colour is only assigned when it is not already yellow, so repeated hover events do
        ' not reassign it.
        If Not GeneralAnswerBButton.BackColor.Equals(Color.Yellow) Then
            GeneralAnswerBButton.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub GeneralAnswerBButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GeneralAnswerBButton.MouseLeave
        ' Color.Empty returns the button to its default or inherited back colour rather than a
        ' fixed one.
        GeneralAnswerBButton.BackColor = Color.Empty
    End Sub
#End Region
#Region "Extra Class Test Answer Processing"
    ''' <summary>
    ''' This handler follows the same flow as GeneralAnswerBButton_Click, but its groups run from
    ''' E1A to E0A and it finishes with ExtraNextQuestion. Both handlers share TotalAnswers,
    ''' CorrectAnswers and WrongAnswers, so answers from either class feed one set of totals.
    ''' </summary>
    Private Sub ExtraAnswerBButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtraAnswerBButton.Click
        Try
            ' As in the General handler, the total rises first, so the hit rate below includes
            ' this answer. An exception later leaves the total raised.
            TotalAnswers += 1
            ' The result depends on the binding context still being positioned on the row of the
            ' question shown.
            If Me.BindingContext(Me.DataSet11, "Table1.Answer").Current = "B" Then
                CorrectAnswers += 1
                TextBoxCorrectAnswers.Text = CorrectAnswers
            Else
                Dim sCorrectAnswer As String
                sCorrectAnswer = Me.BindingContext(Me.DataSet11, "Table1.Answer").Current
                ' The modal box holds back the wrong count, the group rate and ExtraNextQuestion
                ' until it is closed.
                MessageBox.Show("The Correct Answer is  " & sCorrectAnswer, "Wrong Answer", MessageBoxButtons.OK, MessageBoxIcon.Information)
                WrongAnswers += 1
                TextBoxWrongAnswers.Text = WrongAnswers
            End If
            Dim HitRatePercent As String
            Dim sqno As String
            ' The question number is taken before ExtraNextQuestion, so the rate goes to the group
            ' of the question just answered.
            sqno = Me.BindingContext(Me.DataSet11, "Table1.Question Number").Current
            ' The prefix match on three characters selects at most one group box. A number outside
            ' these prefixes changes no group box, but it is still counted in the totals.
            If sqno Like "E1A*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E1ATextBox.Text = HitRatePercent
            ElseIf sqno Like "E1B*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E1BTextBox.Text = HitRatePercent
            ElseIf sqno Like "E1C*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E1CTextBox.Text = HitRatePercent
            ElseIf sqno Like "E1D*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E1DTextBox.Text = HitRatePercent
            ElseIf sqno Like "E1E*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E1ETextBox.Text = HitRatePercent
            ElseIf sqno Like "E1F*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E1FTextBox.Text = HitRatePercent
            ElseIf sqno Like "E2A*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E2ATextBox.Text = HitRatePercent
            ElseIf sqno Like "E2B*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E2BTextBox.Text = HitRatePercent
            ElseIf sqno Like "E2C*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E2CTextBox.Text = HitRatePercent
            ElseIf sqno Like "E2D*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E2DTextBox.Text = HitRatePercent
            ElseIf sqno Like "E2E*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E2ETextBox.Text = HitRatePercent
            ElseIf sqno Like "E3A*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E3ATextBox.Text = HitRatePercent
            ElseIf sqno Like "E3B*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E3BTextBox.Text = HitRatePercent
            ElseIf sqno Like "E3C*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E3CTextBox.Text = HitRatePercent
            ElseIf sqno Like "E4A*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E4ATextBox.Text = HitRatePercent
            ElseIf sqno Like "E4B*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E4BTextBox.Text = HitRatePercent
            ElseIf sqno Like "E4C*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E4CTextBox.Text = HitRatePercent
            ElseIf sqno Like "E4D*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E4DTextBox.Text = HitRatePercent
            ElseIf sqno Like "E4E*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E4ETextBox.Text = HitRatePercent
            ElseIf sqno Like "E5A*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E5ATextBox.Text = HitRatePercent
            ElseIf sqno Like "E5B*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E5BTextBox.Text = HitRatePercent
            ElseIf sqno Like "E5C*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E5CTextBox.Text = HitRatePercent
            ElseIf sqno Like "E5D*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E5DTextBox.Text = HitRatePercent
            ElseIf sqno Like "E6A*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E6ATextBox.Text = HitRatePercent
            ElseIf sqno Like "E6B*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E6BTextBox.Text = HitRatePercent
            ElseIf sqno Like "E6C*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E6CTextBox.Text = HitRatePercent
            ElseIf sqno Like "E6D*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E6DTextBox.Text = HitRatePercent
            ElseIf sqno Like "E6E*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E6ETextBox.Text = HitRatePercent
            ElseIf sqno Like "E6F*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E6FTextBox.Text = HitRatePercent
            ElseIf sqno Like "E7A*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E7ATextBox.Text = HitRatePercent
            ElseIf sqno Like "E7B*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E7BTextBox.Text = HitRatePercent
            ElseIf sqno Like "E7C*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E7CTextBox.Text = HitRatePercent
            ElseIf sqno Like "E7D*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E7DTextBox.Text = HitRatePercent
            ElseIf sqno Like "E7E*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E7ETextBox.Text = HitRatePercent
            ElseIf sqno Like "E7F*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E7FTextBox.Text = HitRatePercent
            ElseIf sqno Like "E7G*" Then
                ' The E7 groups run through H, as do the E9 groups further down. Any new group
                ' letter needs both its own branch and its own text box.
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E7GTextBox.Text = HitRatePercent
            ElseIf sqno Like "E7H*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E7HTextBox.Text = HitRatePercent
            ElseIf sqno Like "E8A*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E8ATextBox.Text = HitRatePercent
            ElseIf sqno Like "E8B*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E8BTextBox.Text = HitRatePercent
            ElseIf sqno Like "E8C*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E8CTextBox.Text = HitRatePercent
            ElseIf sqno Like "E8D*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E8DTextBox.Text = HitRatePercent
            ElseIf sqno Like "E9A*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E9ATextBox.Text = HitRatePercent
            ElseIf sqno Like "E9B*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E9BTextBox.Text = HitRatePercent
            ElseIf sqno Like "E9C*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E9CTextBox.Text = HitRatePercent
            ElseIf sqno Like "E9D*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E9DTextBox.Text = HitRatePercent
            ElseIf sqno Like "E9E*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E9ETextBox.Text = HitRatePercent
            ElseIf sqno Like "E9F*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E9FTextBox.Text = HitRatePercent
            ElseIf sqno Like "E9G*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E9GTextBox.Text = HitRatePercent
            ElseIf sqno Like "E9H*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E9HTextBox.Text = HitRatePercent
            ElseIf sqno Like "E0A*" Then
                HitRatePercent = HitRate(CorrectAnswers, TotalAnswers)
                E0ATextBox.Text = HitRatePercent
            End If
            ' This call is skipped when anything above throws. The empty Catch leaves the current
            ' question in place without a message.
            Call ExtraNextQuestion()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' This is the same hover highlight as on the General button, applied only when the button is
    ''' not already yellow.
    ''' </summary>
    Private Sub ExtraAnswerBButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExtraAnswerBButton.MouseHover
        If Not ExtraAnswerBButton.BackColor.Equals(Color.Yellow) Then
            ExtraAnswerBButton.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub ExtraAnswerBButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExtraAnswerBButton.MouseLeave
        ' Color.Empty restores the default or inherited back colour instead of setting a fixed
        ' one.
        ExtraAnswerBButton.BackColor = Color.Empty
    End Sub
#End Region
End Class
