' Grades a quiz answer when the user picks choice C on the Extra set or choice D on the Technician
' set, and highlights those two buttons in yellow while the pointer hovers over them. Each click
' handler compares its letter with the Answer field of the current Table1 row bound through
' DataSet11. It then updates the shared CorrectAnswers, WrongAnswers and TotalAnswers counters and
' their text boxes. Next it reads the row's Question Number to choose which group text box
' receives HitRate of the running totals. Only after all of this does it call ExtraNextQuestion or
' TechnicianNextQuestion, so every read of the current row refers to the question just answered.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Data.OleDb

Partial Public Class Form1
	Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Grades choice C against the current Extra question. Option Strict Off lets the Object
    ''' returned by Current be compared with a string and passed around without explicit casts.
    ''' </summary>
    Private Sub ExtraAnswerCButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtraAnswerCButton.Click

        ' The empty Catch swallows any exception from grading, lookup or advancing. Counter
        ' changes made before the failure are kept, and the form stays on the same question.
        Try
            ' Incremented before grading so that HitRate below includes this answer. For example,
            ' with 3 correct of 4 before a correct click, HitRate receives (4, 5).
            TotalAnswers = TotalAnswers + 1

            Dim CorrectChoice As String

            ' Current is the Answer value of the row that the DataSet11 Table1 binding is
            ' positioned on. It is compared with "C" through late binding.
            If BindingContext(DataSet11, "Table1.Answer").Current = "C" Then

                CorrectAnswers = CorrectAnswers + 1

                TextBoxCorrectAnswers.Text = CStr(CorrectAnswers)

            Else

                ' The stored letter is fetched only on the wrong branch, where it is shown to the
                ' user.
                CorrectChoice = CStr(BindingContext(DataSet11, "Table1.Answer").Current)
                ' MessageBox.Show is modal, so the wrong-answer count and the move to the next
                ' question wait until the user closes the box.
                MessageBox.Show("The Correct Answer is " & " " & CorrectChoice, "Wrong Answer", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' For a wrong answer, CorrectAnswers stays the same while TotalAnswers has already
                ' grown, so the ratio passed to HitRate falls, e.g. from (4, 5) to (4, 6).
                WrongAnswers = WrongAnswers + 1
                TextBoxWrongAnswers.Text = CStr(WrongAnswers)

            End If

            Dim QuestionNumber As String

            ' Read while the binding still points at the answered row, because its prefix decides
            ' which group box is updated.
            QuestionNumber = CStr(BindingContext(DataSet11, "Table1.Question Number").Current)


            ' Like with a trailing * is a prefix test, so a number such as "E1A05" matches here.
            ' The branches are tried in order and the first match wins. A number that matches none
            ' of them updates no group box but is still counted and still advances. Every branch
            ' writes the overall running totals, not a tally kept per group.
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

            ' Advancing comes last so the reads above stay on the answered row. Called earlier,
            ' the hit rate would land in the next question's group box.
            ExtraNextQuestion()

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Highlights the button while the pointer rests on it. Yellow is assigned only when it isn't
    ''' already set, so repeated hover events leave the color alone.
    ''' </summary>
    Private Sub ExtraAnswerCButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtraAnswerCButton.MouseHover

        If ExtraAnswerCButton.BackColor.Equals(Color.Yellow) = False Then
            ExtraAnswerCButton.BackColor = Color.Yellow

        End If

    End Sub

    Private Sub ExtraAnswerCButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtraAnswerCButton.MouseLeave

        ' Color.Empty clears the explicit BackColor, so the button shows its default background
        ' again and the hover highlight is undone.
        ExtraAnswerCButton.BackColor = Color.Empty

    End Sub

    ''' <summary>
    ''' Follows the same grading flow as the Extra C handler, except that "D" is the correct letter,
    ''' the group prefixes start with T, and it advances with TechnicianNextQuestion.
    ''' </summary>
    Private Sub TechnicianAnswerDButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TechnicianAnswerDButton.Click

        ' As in the Extra handler, a swallowed exception keeps any counter changes already made
        ' and leaves the Technician question where it was.
        Try

            ' Both handlers update the same TotalAnswers, CorrectAnswers and WrongAnswers fields,
            ' so Technician answers also move the ratio that later appears in the Extra group
            ' boxes, and the reverse.
            TotalAnswers = TotalAnswers + 1

            Dim CorrectChoice As String

            ' If the stored answer is "B", this branch fails, the message shows "B", and only
            ' WrongAnswers grows.
            If BindingContext(DataSet11, "Table1.Answer").Current = "D" Then

                CorrectAnswers = CorrectAnswers + 1

                TextBoxCorrectAnswers.Text = CStr(CorrectAnswers)

            Else

                CorrectChoice = CStr(BindingContext(DataSet11, "Table1.Answer").Current)
                MessageBox.Show("The Correct Answer is " & " " & CorrectChoice, "Wrong Answer", MessageBoxButtons.OK, MessageBoxIcon.Information)
                WrongAnswers = WrongAnswers + 1
                TextBoxWrongAnswers.Text = CStr(WrongAnswers)

            End If

            Dim QuestionNumber As String

            ' Must be read before TechnicianNextQuestion moves the binding, for the same reason as
            ' in the Extra handler.
            QuestionNumber = CStr(BindingContext(DataSet11, "Table1.Question Number").Current)


            ' Prefix matching works as in the Extra handler: the first matching T prefix wins, and
            ' an unmatched number updates no group box.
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

            ' Called only after the counters and group box are updated. Any exception raised
            ' before this point skips it, so the question is not advanced.
            TechnicianNextQuestion()

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Uses the same highlight rule as the Extra C button: yellow is set only when the button isn't
    ''' yellow already.
    ''' </summary>
    Private Sub TechnicianAnswerDButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TechnicianAnswerDButton.MouseHover

        If TechnicianAnswerDButton.BackColor.Equals(Color.Yellow) = False Then
            TechnicianAnswerDButton.BackColor = Color.Yellow

        End If

    End Sub

    Private Sub TechnicianAnswerDButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TechnicianAnswerDButton.MouseLeave

        ' Resetting to Color.Empty restores the button's default background after the hover
        ' highlight.
        TechnicianAnswerDButton.BackColor = Color.Empty

    End Sub

End Class
