' Handles clicks and hover effects for two answer buttons of a quiz form: the A button for Extra
' questions and the B button for Technician questions. A click compares the button's letter with
' the Answer column of the current Table1 row bound through DataSet11. It then updates the
' form-level TotalAnswers, CorrectAnswers and WrongAnswers counters and their text boxes, and
' shows the correct letter on a miss. Next it picks a section text box from the prefix of the
' current row's Question Number and writes HitRate of the running counters into it. Finally it
' calls ExtraNextQuestion or TechnicianNextQuestion to move on. Hovering turns the button yellow,
' and leaving it restores the default colour.
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports System.Math
Imports Microsoft.Win32
Imports System.Object
Imports System.Array
Imports System.Security.Cryptography

Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Buttons"

#Region "EXTRA Answer Buttons & Timers"

    ''' <summary>
    ''' Scores a click on A against the current Extra question, refreshes the matching section's
    ''' hit-rate box, then advances to the next Extra question.
    ''' </summary>
    Private Sub ExtraAnswerAButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtraAnswerAButton.Click

        ' Any exception in the block is caught and discarded, so the steps after the failing line
        ' are skipped, including the call that loads the next question.
        Try

            ' Incremented before scoring so that the total already includes this answer when
            ' HitRate is called below.
            TotalAnswers += 1

            ' Current is the Answer value of the row the DataSet11 binding is positioned on. The
            ' test is a plain text match, so only a stored value of exactly "A" counts as correct.
            If BindingContext(DataSet11, "Table1.Answer").Current = "A" Then
                CorrectAnswers += 1
                TextBoxCorrectAnswers.Text = CStr(CorrectAnswers)

            Else
                Dim CorrectChoice As String = BindingContext(DataSet11, "Table1.Answer").Current
                ' The message box is modal, so the following steps and the move to the next
                ' question wait until the user dismisses it.
                MessageBox.Show("The Correct Answer is  " & CorrectChoice, "Wrong Answer", MessageBoxButtons.OK, MessageBoxIcon.Information)

                WrongAnswers += 1
                TextBoxWrongAnswers.Text = CStr(WrongAnswers)
            End If


            ' Read before ExtraNextQuestion runs, so this is the number of the question just
            ' answered rather than the next one.
            Dim QuestionNumber As String = BindingContext(DataSet11, "Table1.Question Number").Current

            ' Select Case True tests each Case in order and runs only the first one that is true.
            ' A Like pattern ending in * matches any text starting with that prefix, so a number
            ' such as "E4C07" updates E4CTextBox. A number matching none of the prefixes updates
            ' no box.
            Select Case True ' Starts the select structure.
                Case QuestionNumber Like "E1A*"
                    ' The same overall counters are used for every section, so the figure written
                    ' into a section's box reflects all answers given so far, not just this
                    ' section's. For example, after 3 correct out of 4 answers, HitRate receives
                    ' (3, 4) whichever box it goes to.
                    E1ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E1B*"
                    E1BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E1C*"
                    E1CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E1D*"
                    E1DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E1E*"
                    E1ETextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E1F*"
                    E1FTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E2A*"
                    E2ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E2B*"
                    E2BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E2C*"
                    E2CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E2D*"
                    E2DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E2E*"
                    E2ETextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E3A*"
                    E3ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E3B*"
                    E3BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E3C*"
                    E3CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E4A*"
                    E4ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E4B*"
                    E4BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E4C*"
                    E4CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E4D*"
                    E4DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E4E*"
                    E4ETextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E5A*"
                    E5ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E5B*"
                    E5BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E5C*"
                    E5CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E5D*"
                    E5DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E6A*"
                    E6ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E6B*"
                    E6BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E6C*"
                    E6CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E6D*"
                    E6DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E6E*"
                    E6ETextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E6F*"
                    E6FTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E7A*"
                    E7ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E7B*"
                    E7BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E7C*"
                    E7CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E7D*"
                    E7DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E7E*"
                    E7ETextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E7F*"
                    E7FTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E7G*"
                    E7GTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E7H*"
                    E7HTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E8A*"
                    E8ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E8B*"
                    E8BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E8C*"
                    E8CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E8D*"
                    E8DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E9A*"
                    E9ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E9B*"
                    E9BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E9C*"
                    E9CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E9D*"
                    E9DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E9E*"
                    E9ETextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E9F*"
                    E9FTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E9G*"
                    E9GTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E9H*"
                    E9HTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "E0A*"
                    E0ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            End Select

            ' Called only after the counters and text boxes are updated, so moving the binding to
            ' another row does not affect the values already read.
            ExtraNextQuestion()


        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Highlights the A button while the pointer rests over it.
    ''' </summary>
    Private Sub ExtraAnswerAButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtraAnswerAButton.MouseHover


        ' Skips the assignment when the button is already yellow, since MouseHover can fire again
        ' while the pointer stays over the button.
        If Not ExtraAnswerAButton.BackColor.Equals(Color.Yellow) Then

            ExtraAnswerAButton.BackColor = Color.Yellow

        End If
    End Sub
    Private Sub ExtraAnswerAButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtraAnswerAButton.MouseLeave

        ' Assigning Color.Empty removes the explicit back colour, so the button reverts to its
        ' default appearance instead of a fixed colour.
        ExtraAnswerAButton.BackColor = Color.Empty
    End Sub

#End Region

#Region "Technician Answer B Buttons"

    ''' <summary>
    ''' Works the same way as the Extra A handler, but for the Technician pool: B is the letter that
    ''' counts as correct, and TechnicianNextQuestion advances.
    ''' </summary>
    Private Sub TechnicianAnswerBButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TechnicianAnswerBButton.Click
        Try

            ' Counted first so that HitRate below sees a total that includes this answer.
            TotalAnswers = TotalAnswers + 1

            ' Correct only when the current row's Answer value is exactly "B"; any other value,
            ' including another letter, takes the wrong-answer branch.
            If BindingContext(DataSet11, "Table1.Answer").Current = "B" Then
                CorrectAnswers = CorrectAnswers + 1
                ' The integer counter is converted to text implicitly when assigned to Text; the
                ' result matches the CStr conversion used in the Extra handler.
                TextBoxCorrectAnswers.Text = CorrectAnswers

            Else
                Dim CorrectChoice As String = BindingContext(DataSet11, "Table1.Answer").Current
                ' Shows the stored correct letter and blocks until dismissed, so the next question
                ' appears only after the user closes the dialog.
                MessageBox.Show("The Correct Answer is  " & CorrectChoice, "Wrong Answer", MessageBoxButtons.OK, MessageBoxIcon.Information)

                WrongAnswers = WrongAnswers + 1
                TextBoxWrongAnswers.Text = WrongAnswers
            End If


            ' Captured before TechnicianNextQuestion changes the current row. Its prefix, such as
            ' "T5C" in "T5C12", selects which Technician section box receives the rate.
            Dim QuestionNumber As String = BindingContext(DataSet11, "Table1.Question Number").Current
            ' Only the first matching prefix is applied. Question numbers outside the listed
            ' T-prefixes leave every section box unchanged, although the counters above have
            ' already been updated.
            Select Case True ' Starts the select structure.
                Case QuestionNumber Like "T1A*"
                    ' Each section box receives HitRate of the shared running counters, not of
                    ' counts kept for that section alone.
                    T1ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T1B*"
                    T1BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T1C*"
                    T1CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T1D*"
                    T1DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T2A*"
                    T2ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T2B*"
                    T2BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T2C*"
                    T2CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T2D*"
                    T2DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T3A*"
                    T3ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T3B*"
                    T3BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T3C*"
                    T3CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T3D*"
                    T3DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T4A*"
                    T4ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T4B*"
                    T4BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T4C*"
                    T4CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T4D*"
                    T4DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T4E*"
                    T4ETextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T5A*"
                    T5ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T5B*"
                    T5BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T5C*"
                    T5CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T5D*"
                    T5DTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T6A*"
                    T6ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T6B*"
                    T6BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T6C*"
                    T6CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T7A*"
                    T7ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T7B*"
                    T7BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T8A*"
                    T8ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T8B*"
                    T8BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T8C*"
                    T8CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T9A*"
                    T9ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T9B*"
                    T9BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T9C*"
                    T9CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T0A*"
                    T0ATextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T0B*"
                    T0BTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
                Case QuestionNumber Like "T0C*"
                    T0CTextBox.Text = HitRate(CorrectAnswers, TotalAnswers)
            End Select


            ' Runs only when no exception occurred earlier in the Try block; otherwise the same
            ' question stays current.
            TechnicianNextQuestion()


        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Highlights the B button while the pointer rests over it.
    ''' </summary>
    Private Sub TechnicianAnswerBButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TechnicianAnswerBButton.MouseHover


        ' Avoids reassigning the colour on repeated hover events while the button is already
        ' yellow.
        If Not TechnicianAnswerBButton.BackColor.Equals(Color.Yellow) Then

            TechnicianAnswerBButton.BackColor = Color.Yellow

        End If

    End Sub

    ''' <summary>
    ''' Clears the highlight by setting Color.Empty, so the button falls back to its default back
    ''' colour.
    ''' </summary>
    Private Sub TechnicianAnswerBButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TechnicianAnswerBButton.MouseLeave

        TechnicianAnswerBButton.BackColor = Color.Empty


    End Sub

#End Region

#End Region

End Class
