' Handles the "A" answer buttons for the technician and general question sets. A click counts the
' answer, compares the Answer field of the current Table1 row with "A", and updates the correct or
' wrong tally. It then writes a HitRate figure into the text box for the question's group prefix
' and moves on through TechnicianNextQuestion or GeneralNextQuestion. Both click handlers add to
' the same TotalAnswers, CorrectAnswers and WrongAnswers fields, so figures from the two sets mix
' in one running count. Hover and leave handlers show a yellow highlight while the pointer is over
' a button.
Imports System
Imports System.Math
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.DateAndTime
Imports System.ComponentModel
Partial Public Class Form1

    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "


#End Region


    ''' <summary>
    ''' Scores a technician question answered "A". The order of steps matters: count, compare,
    ''' report, update the group box, then advance.
    ''' </summary>
    Private Sub TechnicianAnswerAButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TechnicianAnswerAButton.Click

        ' The empty Catch swallows any exception, such as a missing current row or a null Answer.
        ' Every step after the failing one is skipped, including TechnicianNextQuestion, so the
        ' same question stays on screen.
        Try

            ' The total goes up before the comparison, so it still counts this answer if a later
            ' step throws. After three clicks with two right, TotalAnswers is 3 and CorrectAnswers
            ' is 2.
            TotalAnswers = TotalAnswers + 1

            ' BindingContext with the path "Table1.Answer" yields a manager whose Current is the
            ' Answer value of the row Table1 is positioned on. The comparison with "A" depends on
            ' late binding of that value.
            If Me.BindingContext(DataSet11, "Table1.Answer").Current = "A" Then
                CorrectAnswers = CorrectAnswers + 1
                ' The Integer counter is converted implicitly to text for display.
                TextBoxCorrectAnswers.Text = CorrectAnswers
            Else
                ' The stored letter is read again to tell the user the right choice. The message
                ' box is modal, so the next question is not loaded until it is dismissed.
                Dim CorrectChoice As String = Me.BindingContext(DataSet11, "Table1.Answer").Current
                MessageBox.Show("The Correct Answer is  " & CorrectChoice, "Wrong Answer", MessageBoxButtons.OK, MessageBoxIcon.Information)
                WrongAnswers = WrongAnswers + 1
                TextBoxWrongAnswers.Text = WrongAnswers
            End If


            ' The question number is read from the same current row, while the answered question
            ' is still current. Its leading letters select which group box gets updated.
            Dim QuestionNumber As String = Me.BindingContext(DataSet11, "Table1.Question Number").Current

            ' Like with a trailing * matches any number starting with that prefix; for example
            ' "T1A07" updates T1ATextBox. Only the first matching branch runs, and a number with
            ' no listed prefix updates no group box. The value comes from the session-wide
            ' counters, not per-group ones. After 2 right out of 3, the group box gets HitRate(2,
            ' 3) whichever group the question belongs to.
            If QuestionNumber Like "T1A*" Then
                T1ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T1B*" Then
                T1BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T1C*" Then
                T1CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T1D*" Then
                T1DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T2A*" Then
                T2ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T2B*" Then
                T2BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T2C*" Then
                T2CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T2D*" Then
                T2DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T3A*" Then
                T3ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T3B*" Then
                T3BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T3C*" Then
                T3CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T3D*" Then
                T3DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T4A*" Then
                T4ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T4B*" Then
                T4BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T4C*" Then
                T4CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T4D*" Then
                T4DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T4E*" Then
                T4ETextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T5A*" Then
                T5ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T5B*" Then
                T5BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T5C*" Then
                T5CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T5D*" Then
                T5DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T6A*" Then
                T6ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T6B*" Then
                T6BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T6C*" Then
                T6CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T7A*" Then
                T7ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T7B*" Then
                T7BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T8A*" Then
                T8ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T8B*" Then
                T8BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T8C*" Then
                T8CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T9A*" Then
                T9ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T9B*" Then
                T9BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T9C*" Then
                T9CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T0A*" Then
                T0ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T0B*" Then
                T0BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            ElseIf QuestionNumber Like "T0C*" Then
                T0CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            End If

            ' Advances to the next technician question only after scoring and display are
            ' finished.
            TechnicianNextQuestion()
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Highlights the technician "A" button while the pointer rests on it.
    ''' </summary>
    Private Sub TechnicianAnswerAButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TechnicianAnswerAButton.MouseHover
        If TechnicianAnswerAButton.BackColor.Equals(Drawing.Color.Yellow) = False Then 'workaround for button back color
            TechnicianAnswerAButton.BackColor = Color.Yellow
        End If
    End Sub

    ''' <summary>
    ''' Color.Empty clears the explicit back color, so the button goes back to its default look when
    ''' the pointer leaves.
    ''' </summary>
    Private Sub TechnicianAnswerAButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TechnicianAnswerAButton.MouseLeave
        TechnicianAnswerAButton.BackColor = Drawing.Color.Empty
    End Sub

    ''' <summary>
    ''' Scores a general question answered "A". Its steps match the technician handler, but it uses
    ''' G-prefixed group boxes and calls GeneralNextQuestion. The counters it updates are the same
    ''' fields the technician handler uses.
    ''' </summary>
    Private Sub GeneralAnswerAButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneralAnswerAButton.Click

        ' As in the technician handler, any exception ends the handler silently and the question
        ' does not advance.
        Try
            ' Counting happens first, so TotalAnswers includes this answer even when the
            ' comparison or display fails later.
            TotalAnswers = TotalAnswers + 1
            ' Reads the Answer field of the current Table1 row and compares it with "A".
            If Me.BindingContext(DataSet11, "Table1.Answer").Current = "A" Then
                CorrectAnswers = CorrectAnswers + 1
                TextBoxCorrectAnswers.Text = CorrectAnswers
            Else
                ' Shows the stored correct letter in a modal box before the wrong tally is raised
                ' and displayed.
                Dim CorrectChoice As String = Me.BindingContext(DataSet11, "Table1.Answer").Current
                MessageBox.Show("The Correct Answer is  " & CorrectChoice, "Wrong Answer", MessageBoxButtons.OK, MessageBoxIcon.Information)
                WrongAnswers = WrongAnswers + 1
                TextBoxWrongAnswers.Text = WrongAnswers
            End If

            ' Read while the answered row is still current, so the prefix belongs to the question
            ' just scored.
            Dim QuestionNumber As String = Me.BindingContext(DataSet11, "Table1.Question Number").Current

            ' The first prefix match picks the box; for example "G2F03" updates G2FTextBox.
            ' Numbers matching no listed prefix leave every group box unchanged. The figure
            ' written is HitRate of the shared running totals, not a per-group rate.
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

            ' Called last, so the general set advances only after the answer has been scored and
            ' displayed.
            GeneralNextQuestion()
        Catch
        End Try

    End Sub


    ''' <summary>
    ''' Same hover highlight as the technician button. Back color is set only when it is not already
    ''' yellow.
    ''' </summary>
    Private Sub GeneralAnswerAButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles GeneralAnswerAButton.MouseHover
        If GeneralAnswerAButton.BackColor.Equals(Drawing.Color.Yellow) = False Then 'workaround for button back color
            GeneralAnswerAButton.BackColor = Color.Yellow
        End If
    End Sub


    ''' <summary>
    ''' Clears the highlight by returning to the default back color.
    ''' </summary>
    Private Sub GeneralAnswerAButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GeneralAnswerAButton.MouseLeave
        GeneralAnswerAButton.BackColor = Drawing.Color.Empty
    End Sub


End Class
