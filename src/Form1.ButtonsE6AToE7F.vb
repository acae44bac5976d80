' Event handlers on Form1 for the Extra-section sub-element buttons E6A through E7F. A click loads
' one sub-element's questions: it empties the shared DataSet11, refills it through
' OleDbDataAdapter1 with a query limited to that sub-element's block of Table1 IDs, and runs the
' form's shared helpers. It also empties the correct and wrong answer boxes and shows a blank
' grade box for that sub-element. Hovering paints the button yellow and adds its caption to the
' window title, while leaving recolours it from the text in its grade box and restores the plain
' title. The ID blocks run back to back from 1227 to 1389, so no two sub-elements overlap.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Timers
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recolours the button from the grade text in E6ATextBox and puts back the plain title; every
    ''' leave handler in this file follows the same pattern for its own box.
    ''' </summary>
    Private Sub E6AButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E6AButton.MouseLeave
        Try
            ' The grade is compared as text, not as a number, so "100" sorts below "90". It is
            ' matched exactly first so that a perfect score turns green instead of falling into
            ' the pink branch.
            If E6ATextBox.Text = "100" Then
                E6AButton.BackColor = Color.LightGreen
            ElseIf E6ATextBox.Text = "" Then
                ' Color.Empty returns the button to its default background, which is how a
                ' sub-element with no grade yet is shown.
                E6AButton.BackColor = Color.Empty
            ElseIf E6ATextBox.Text < "90" Then
                E6AButton.BackColor = Color.LightPink
            ElseIf E6ATextBox.Text >= "90" Then
                E6AButton.BackColor = Color.LightGreen
            End If
            ' Restoring the bare title removes the " - Sub-Element" suffix that the hover handler
            ' added.
            Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads the E6B questions and resets the answer tallies. Nothing here catches exceptions, so
    ''' if Fill throws, the helpers and resets after it do not run.
    ''' </summary>
    Private Sub E6BButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E6BButton.Click
        HideExtraGrades()
        ' BETWEEN is inclusive, so this selects IDs 1227 through 1240, at most 14 questions. The
        ' next button's block starts at 1241.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1227 And 1240)"
        ' Fill adds rows to whatever the dataset already holds, so it is emptied first. Without
        ' this, the previous sub-element's questions would stay mixed in with the new ones.
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        ' Both tallies start empty for the newly loaded set of questions.
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E6BTextBox.Visible = True
        ' An empty grade makes E6BButton_MouseLeave pick Color.Empty until a score is written into
        ' this box.
        E6BTextBox.Text = ""
        QuestionCounter()
        ' Every sub-element click in this file enables MenuItem6 and disables MenuItem7, leaving
        ' the two menu items in opposite states.
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub E6BButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E6BButton.MouseHover
        Try
            ' An already-yellow button is left untouched; the colour is written only when it
            ' differs.
            If Not E6BButton.BackColor.Equals(Color.Yellow) Then
                E6BButton.BackColor = Color.Yellow
            End If
            ' The topic name comes from the button's own caption, so relabelling the button also
            ' changes the title.
            ' Two spaces come before the topic name. The leave handlers reset the title to the
            ' part before " - Sub-Element".
            Text = "Ham Radio License Complete - Extra Section" & " - Sub-Element  " & E6BButton.Text
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same grading as the other leave handlers, read from E6BTextBox: exactly "100" is green,
    ''' empty is default, and anything else is compared as text against "90".
    ''' </summary>
    Private Sub E6BButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E6BButton.MouseLeave
        Try
            If E6BTextBox.Text = "100" Then
                E6BButton.BackColor = Color.LightGreen
            ElseIf E6BTextBox.Text = "" Then
                E6BButton.BackColor = Color.Empty
            ElseIf E6BTextBox.Text < "90" Then
                E6BButton.BackColor = Color.LightPink
            ElseIf E6BTextBox.Text >= "90" Then
                E6BButton.BackColor = Color.LightGreen
            End If
            Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads the E6C questions by the same sequence as the other click handlers.
    ''' </summary>
    Private Sub E6CButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E6CButton.Click
        HideExtraGrades()
        ' Selects IDs 1241 through 1251 inclusive, up to 11 questions, continuing straight on from
        ' the E6B block that ends at 1240.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1241 And 1251)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E6CTextBox.Visible = True
        ' A new attempt always starts from an empty grade, even if the box held a score from an
        ' earlier run.
        E6CTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub E6CButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E6CButton.MouseHover
        Try
            ' Equals compares the whole Color value, so only a button that is not already exactly
            ' yellow is repainted.
            If Not E6CButton.BackColor.Equals(Color.Yellow) Then
                E6CButton.BackColor = Color.Yellow
            End If
            ' With a caption of "E6C", for example, the title becomes the base title followed by "
            ' - Sub-Element  E6C".
            Text = "Ham Radio License Complete - Extra Section" & " - Sub-Element  " & E6CButton.Text
        Catch
        End Try
    End Sub

    Private Sub E6CButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E6CButton.MouseLeave
        Try
            ' As in every leave handler here, the exact "100" test must stay ahead of the "< 90"
            ' test, or a perfect score would turn pink.
            If E6CTextBox.Text = "100" Then
                E6CButton.BackColor = Color.LightGreen
            ElseIf E6CTextBox.Text = "" Then
                E6CButton.BackColor = Color.Empty
            ElseIf E6CTextBox.Text < "90" Then
                E6CButton.BackColor = Color.LightPink
            ElseIf E6CTextBox.Text >= "90" Then
                E6CButton.BackColor = Color.LightGreen
            End If
            ' Runs after the colour branches, so the title is restored whichever colour was
            ' chosen.
            Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads the E6D questions.
    ''' </summary>
    Private Sub E6DButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E6DButton.Click
        HideExtraGrades()
        ' Selects IDs 1252 through 1269, at most 18 questions, the largest block among the E6
        ' buttons in this file.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1252 And 1269)"
        DataSet11.Clear()
        ' The query text was replaced two lines earlier, so this fill reads only the E6D block
        ' into the emptied dataset.
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E6DTextBox.Visible = True
        E6DTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub E6DButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E6DButton.MouseHover
        Try
            If Not E6DButton.BackColor.Equals(Color.Yellow) Then
                E6DButton.BackColor = Color.Yellow
            End If
            ' The caption is read at hover time rather than fixed, so the title always matches
            ' what the button currently shows.
            Text = "Ham Radio License Complete - Extra Section" & " - Sub-Element  " & E6DButton.Text
        Catch
        End Try
    End Sub

    Private Sub E6DButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E6DButton.MouseLeave
        Try
            If E6DTextBox.Text = "100" Then
                E6DButton.BackColor = Color.LightGreen
            ElseIf E6DTextBox.Text = "" Then
                E6DButton.BackColor = Color.Empty
            ElseIf E6DTextBox.Text < "90" Then
                E6DButton.BackColor = Color.LightPink
            ElseIf E6DTextBox.Text >= "90" Then
                E6DButton.BackColor = Color.LightGreen
            End If
            Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads the E6E questions.
    ''' </summary>
    Private Sub E6EButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E6EButton.Click
        HideExtraGrades()
        ' Selects IDs 1270 through 1282, up to 13 questions.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1270 And 1282)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E6ETextBox.Visible = True
        E6ETextBox.Text = ""
        ' QuestionCounter runs after the dataset holds the new rows and after the tally boxes have
        ' been emptied.
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub E6EButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E6EButton.MouseHover
        Try
            ' Yellow marks the button under the pointer; the matching leave handler replaces it
            ' with a grade colour.
            If Not E6EButton.BackColor.Equals(Color.Yellow) Then
                E6EButton.BackColor = Color.Yellow
            End If
            Text = "Ham Radio License Complete - Extra Section" & " - Sub-Element  " & E6EButton.Text
        Catch
        End Try
    End Sub

    Private Sub E6EButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E6EButton.MouseLeave
        Try
            ' Grade text comes from E6ETextBox, which the E6E click handler empties when a new
            ' attempt begins.
            If E6ETextBox.Text = "100" Then
                E6EButton.BackColor = Color.LightGreen
            ElseIf E6ETextBox.Text = "" Then
                E6EButton.BackColor = Color.Empty
            ElseIf E6ETextBox.Text < "90" Then
                E6EButton.BackColor = Color.LightPink
            ElseIf E6ETextBox.Text >= "90" Then
                E6EButton.BackColor = Color.LightGreen
            End If
            Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads the E6F questions.
    ''' </summary>
    Private Sub E6FButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E6FButton.Click
        HideExtraGrades()
        ' Selects IDs 1283 through 1297, up to 15 questions, which closes the E6 blocks; E7A picks
        ' up at 1298.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1283 And 1297)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E6FTextBox.Visible = True
        ' Cleared in the same step that makes it visible, so a stale score never shows beside the
        ' new questions.
        E6FTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub E6FButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E6FButton.MouseHover
        Try
            If Not E6FButton.BackColor.Equals(Color.Yellow) Then
                E6FButton.BackColor = Color.Yellow
            End If
            ' The two spaces before the caption are part of the title as built here.
            Text = "Ham Radio License Complete - Extra Section" & " - Sub-Element  " & E6FButton.Text
        Catch
        End Try
    End Sub

    Private Sub E6FButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E6FButton.MouseLeave
        Try
            ' Grades of "90" or more, and exactly "100", both end green, so a passing score looks
            ' the same whatever its value.
            If E6FTextBox.Text = "100" Then
                E6FButton.BackColor = Color.LightGreen
            ElseIf E6FTextBox.Text = "" Then
                E6FButton.BackColor = Color.Empty
            ElseIf E6FTextBox.Text < "90" Then
                E6FButton.BackColor = Color.LightPink
            ElseIf E6FTextBox.Text >= "90" Then
                E6FButton.BackColor = Color.LightGreen
            End If
            Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads the E7A questions.
    ''' </summary>
    Private Sub E7AButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E7AButton.Click
        HideExtraGrades()
        ' Selects IDs 1298 through 1310 inclusive, at most 13 questions.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1298 And 1310)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E7ATextBox.Visible = True
        E7ATextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub E7AButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E7AButton.MouseHover
        Try
            If Not E7AButton.BackColor.Equals(Color.Yellow) Then
                E7AButton.BackColor = Color.Yellow
            End If
            ' The base text is the same literal that the leave handlers write back, so hover and
            ' leave stay in step only while both strings match.
            Text = "Ham Radio License Complete - Extra Section" & " - Sub-Element  " & E7AButton.Text
        Catch
        End Try
    End Sub

    Private Sub E7AButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E7AButton.MouseLeave
        Try
            ' Reads E7ATextBox, the grade box that E7AButton_Click shows and empties.
            If E7ATextBox.Text = "100" Then
                E7AButton.BackColor = Color.LightGreen
            ElseIf E7ATextBox.Text = "" Then
                E7AButton.BackColor = Color.Empty
            ElseIf E7ATextBox.Text < "90" Then
                E7AButton.BackColor = Color.LightPink
            ElseIf E7ATextBox.Text >= "90" Then
                E7AButton.BackColor = Color.LightGreen
            End If
            Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads the E7B questions.
    ''' </summary>
    Private Sub E7BButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E7BButton.Click
        HideExtraGrades()
        ' Selects IDs 1311 through 1330, up to 20 questions, the widest range queried in this
        ' file.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1311 And 1330)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E7BTextBox.Visible = True
        ' Emptied so that the leave handler shows the default colour until a grade is written.
        E7BTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub E7BButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E7BButton.MouseHover
        Try
            If Not E7BButton.BackColor.Equals(Color.Yellow) Then
                E7BButton.BackColor = Color.Yellow
            End If
            ' Any exception while setting the colour or title is caught and ignored, leaving
            ' whatever had already been applied.
            Text = "Ham Radio License Complete - Extra Section" & " - Sub-Element  " & E7BButton.Text
        Catch
        End Try
    End Sub

    Private Sub E7BButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E7BButton.MouseLeave
        Try
            ' Same decision order as the other leave handlers: exact "100", then empty, then a
            ' text comparison with "90".
            If E7BTextBox.Text = "100" Then
                E7BButton.BackColor = Color.LightGreen
            ElseIf E7BTextBox.Text = "" Then
                E7BButton.BackColor = Color.Empty
            ElseIf E7BTextBox.Text < "90" Then
                E7BButton.BackColor = Color.LightPink
            ElseIf E7BTextBox.Text >= "90" Then
                E7BButton.BackColor = Color.LightGreen
            End If
            Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads the E7C questions.
    ''' </summary>
    Private Sub E7CButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E7CButton.Click
        HideExtraGrades()
        ' Selects IDs 1331 through 1344, at most 14 questions.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1331 And 1344)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E7CTextBox.Visible = True
        ' A new attempt resets the grade box to empty.
        E7CTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub E7CButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E7CButton.MouseHover
        Try
            If Not E7CButton.BackColor.Equals(Color.Yellow) Then
                E7CButton.BackColor = Color.Yellow
            End If
            ' The title shows the E7C caption while the pointer rests on the button.
            Text = "Ham Radio License Complete - Extra Section" & " - Sub-Element  " & E7CButton.Text
        Catch
        End Try
    End Sub

    Private Sub E7CButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E7CButton.MouseLeave
        Try
            ' "100" is tested first because, as text, it would otherwise compare below "90".
            If E7CTextBox.Text = "100" Then
                E7CButton.BackColor = Color.LightGreen
            ElseIf E7CTextBox.Text = "" Then
                E7CButton.BackColor = Color.Empty
            ElseIf E7CTextBox.Text < "90" Then
                E7CButton.BackColor = Color.LightPink
            ElseIf E7CTextBox.Text >= "90" Then
                E7CButton.BackColor = Color.LightGreen
            End If
            Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads the E7D questions.
    ''' </summary>
    Private Sub E7DButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E7DButton.Click
        HideExtraGrades()
        ' Selects IDs 1345 through 1361, up to 17 questions.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1345 And 1361)"
        DataSet11.Clear()
        ' DataSet11 was emptied on the line before, so after this fill it holds only the E7D rows.
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E7DTextBox.Visible = True
        E7DTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub E7DButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E7DButton.MouseHover
        Try
            If Not E7DButton.BackColor.Equals(Color.Yellow) Then
                E7DButton.BackColor = Color.Yellow
            End If
            ' The hover title for E7D is built from the button's own caption.
            Text = "Ham Radio License Complete - Extra Section" & " - Sub-Element  " & E7DButton.Text
        Catch
        End Try
    End Sub

    Private Sub E7DButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E7DButton.MouseLeave
        Try
            If E7DTextBox.Text = "100" Then
                E7DButton.BackColor = Color.LightGreen
            ElseIf E7DTextBox.Text = "" Then
                E7DButton.BackColor = Color.Empty
            ElseIf E7DTextBox.Text < "90" Then
                ' For example, "70" compares below "90" and turns pink.
                E7DButton.BackColor = Color.LightPink
            ElseIf E7DTextBox.Text >= "90" Then
                E7DButton.BackColor = Color.LightGreen
            End If
            Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads the E7E questions.
    ''' </summary>
    Private Sub E7EButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E7EButton.Click
        HideExtraGrades()
        ' Selects IDs 1362 through 1376, up to 15 questions.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1362 And 1376)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E7ETextBox.Visible = True
        ' Emptied alongside the correct and wrong tallies, so all three counters start from blank.
        E7ETextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub E7EButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E7EButton.MouseHover
        Try
            If Not E7EButton.BackColor.Equals(Color.Yellow) Then
                E7EButton.BackColor = Color.Yellow
            End If
            ' The hover title for E7E uses the same pattern as the other buttons.
            Text = "Ham Radio License Complete - Extra Section" & " - Sub-Element  " & E7EButton.Text
        Catch
        End Try
    End Sub

    Private Sub E7EButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E7EButton.MouseLeave
        Try
            If E7ETextBox.Text = "100" Then
                E7EButton.BackColor = Color.LightGreen
            ElseIf E7ETextBox.Text = "" Then
                E7EButton.BackColor = Color.Empty
            ElseIf E7ETextBox.Text < "90" Then
                E7EButton.BackColor = Color.LightPink
            ElseIf E7ETextBox.Text >= "90" Then
                ' Text such as "92" compares at or above "90" and turns green.
                E7EButton.BackColor = Color.LightGreen
            End If
            Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads the E7F questions.
    ''' </summary>
    Private Sub E7FButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E7FButton.Click
        HideExtraGrades()
        ' Selects IDs 1377 through 1389, up to 13 questions, the highest IDs queried by any
        ' handler in this file.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1377 And 1389)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E7FTextBox.Visible = True
        ' Starts E7F with an empty grade in its box.
        E7FTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub E7FButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E7FButton.MouseHover
        Try
            If Not E7FButton.BackColor.Equals(Color.Yellow) Then
                E7FButton.BackColor = Color.Yellow
            End If
            ' Shows the E7F caption in the title while the pointer is over the button.
            Text = "Ham Radio License Complete - Extra Section" & " - Sub-Element  " & E7FButton.Text
        Catch
        End Try
    End Sub

End Class
