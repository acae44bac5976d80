' Runs the Technician sub-element buttons from T3C through T6A. Each Click handler points the
' OleDb select command at one block of Table1 IDs and refills DataSet11. It then lays out and
' shows the test page, with that sub-element's score text box emptied and visible. Each MouseHover
' handler paints its button yellow and appends the button's caption to the form title. Each
' MouseLeave handler colours its button from its score text box and restores the plain section
' title, so those text boxes are state shared between a test run and the button colours. The ID
' blocks run back to back from 119 to 244, so moving one bound means moving its neighbour too.
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Colours the button from the text in T3CTextBox, which is compared as a string, not as a
    ''' number. The exact "100" test must come first: as text, "100" sorts before "90" because '1'
    ''' is less than '9', so it would otherwise land in the pink branch. Traced: "85" sorts below
    ''' "90" and gives light pink, "95" does not and gives light green, and an empty box resets to
    ''' Color.Empty, the control's default look. The bare Catch swallows any exception raised inside
    ''' the Try.
    ''' </summary>
    Private Sub T3CButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T3CButton.MouseLeave
        Try
            If T3CTextBox.Text = "100" Then
                T3CButton.BackColor = Color.LightGreen
            ElseIf T3CTextBox.Text = "" Then
                T3CButton.BackColor = Color.Empty
            ElseIf T3CTextBox.Text < "90" Then
                T3CButton.BackColor = Color.LightPink
            ElseIf T3CTextBox.Text >= "90" Then
                T3CButton.BackColor = Color.LightGreen
            End If
            ' Puts back the plain section title after the matching MouseHover handler appended the
            ' sub-element caption.
            Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads sub-element T3D. The select text is replaced before Fill, so the adapter queries IDs
    ''' 119 through 129 inclusive, which is 11 ID values. That block ends just below T4A's block,
    ''' which starts at 130.
    ''' </summary>
    Private Sub T3DButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T3DButton.Click
        HideTechnicianGrades()
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 119 And 129)"
        ' Clearing first matters because Fill adds rows to the tables already in DataSet11.
        ' Without it, the previous sub-element's rows would stay mixed in with the new ones.
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        ' Layout and the test page come only after the data is loaded, and then the correct and
        ' wrong answer boxes are blanked so the new run starts with empty tallies.
        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' T3DTextBox carries this sub-element's score. Emptying it means that, until a score is
        ' written, the MouseLeave handler gives the button Color.Empty.
        T3DTextBox.Visible = True
        T3DTextBox.Text = ""
        ' QuestionCounter runs after the refill and page setup. Every Click handler in this file
        ' then sets the same menu pair: item 6 enabled and item 7 disabled.
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    ''' <summary>
    ''' Hover feedback that highlights the button and names its sub-element in the form title.
    ''' </summary>
    Private Sub T3DButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T3DButton.MouseHover
        Try
            ' The assignment only runs when the button is not yellow already.
            If Not T3DButton.BackColor.Equals(Color.Yellow) Then
                T3DButton.BackColor = Color.Yellow
            End If

            ' The caption is read from the button's Text when the hover fires, so changing a
            ' caption in the designer changes the title without touching this line.
            Text = "Ham Radio License Complete - Technician Section - Sub-Element  " & T3DButton.Text
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same rule as T3C, driven by T3DTextBox: "100" or text sorting at or above "90" gives light
    ''' green, text sorting below "90" gives light pink, and empty gives the default colour.
    ''' </summary>
    Private Sub T3DButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T3DButton.MouseLeave
        Try
            If T3DTextBox.Text = "100" Then
                T3DButton.BackColor = Color.LightGreen
            ElseIf T3DTextBox.Text = "" Then
                T3DButton.BackColor = Color.Empty
            ElseIf T3DTextBox.Text < "90" Then
                T3DButton.BackColor = Color.LightPink
            ElseIf T3DTextBox.Text >= "90" Then
                T3DButton.BackColor = Color.LightGreen
            End If
            ' Restores the title set by T3DButton_MouseHover.
            Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' T4A queries IDs 130 to 142, which is 13 values, starting right after T3D's 129.
    ''' </summary>
    Private Sub T4AButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T4AButton.Click
        HideTechnicianGrades()
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 130 And 142)"
        ' The dataset is cleared before Fill, as in every Click handler here, so only T4A's rows
        ' remain.
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' Shows and empties T4A's own score box. The other sub-elements' boxes are left to
        ' HideTechnicianGrades.
        T4ATextBox.Visible = True
        T4ATextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    ''' <summary>
    ''' Yellow highlight plus the T4A caption in the title. The colour is only reassigned when the
    ''' button is not yellow already.
    ''' </summary>
    Private Sub T4AButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T4AButton.MouseHover
        Try
            If Not T4AButton.BackColor.Equals(Color.Yellow) Then
                T4AButton.BackColor = Color.Yellow
            End If

            Text = "Ham Radio License Complete - Technician Section - Sub-Element  " & T4AButton.Text
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Example: a score text of "89" sorts below "90" and gives light pink. "90" itself is not
    ''' below it and gives light green.
    ''' </summary>
    Private Sub T4AButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T4AButton.MouseLeave
        Try
            If T4ATextBox.Text = "100" Then
                T4AButton.BackColor = Color.LightGreen
            ElseIf T4ATextBox.Text = "" Then
                T4AButton.BackColor = Color.Empty
            ElseIf T4ATextBox.Text < "90" Then
                T4AButton.BackColor = Color.LightPink
            ElseIf T4ATextBox.Text >= "90" Then
                T4AButton.BackColor = Color.LightGreen
            End If
            Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' T4B queries IDs 143 to 154, which is 12 values, directly after T4A's 142.
    ''' </summary>
    Private Sub T4BButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T4BButton.Click
        HideTechnicianGrades()
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 143 And 154)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' The score box is made visible and emptied before QuestionCounter runs.
        T4BTextBox.Visible = True
        T4BTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    ''' <summary>
    ''' Hover highlight and title caption for T4B.
    ''' </summary>
    Private Sub T4BButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T4BButton.MouseHover
        Try
            If Not T4BButton.BackColor.Equals(Color.Yellow) Then
                T4BButton.BackColor = Color.Yellow
            End If

            Text = "Ham Radio License Complete - Technician Section - Sub-Element  " & T4BButton.Text
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' A single digit such as "9" sorts below "90" because it is a shorter prefix, so it gives
    ''' light pink. "100" is caught by the first equality test instead.
    ''' </summary>
    Private Sub T4BButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T4BButton.MouseLeave
        Try
            If T4BTextBox.Text = "100" Then
                T4BButton.BackColor = Color.LightGreen
            ElseIf T4BTextBox.Text = "" Then
                T4BButton.BackColor = Color.Empty
            ElseIf T4BTextBox.Text < "90" Then
                T4BButton.BackColor = Color.LightPink
            ElseIf T4BTextBox.Text >= "90" Then
                T4BButton.BackColor = Color.LightGreen
            End If
            Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' T4C queries IDs 155 to 164, which is 10 values, following T4B's 154.
    ''' </summary>
    Private Sub T4CButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T4CButton.Click
        HideTechnicianGrades()
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 155 And 164)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' T4C's score box is reset here, so its button drops to the default colour on the next
        ' mouse leave.
        T4CTextBox.Visible = True
        T4CTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    ''' <summary>
    ''' Hover highlight and title caption for T4C.
    ''' </summary>
    Private Sub T4CButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T4CButton.MouseHover
        Try
            If Not T4CButton.BackColor.Equals(Color.Yellow) Then
                T4CButton.BackColor = Color.Yellow
            End If

            Text = "Ham Radio License Complete - Technician Section - Sub-Element  " & T4CButton.Text
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Colours T4C from T4CTextBox by text comparison, with "100" tested ahead of the "90"
    ''' threshold.
    ''' </summary>
    Private Sub T4CButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T4CButton.MouseLeave
        Try
            If T4CTextBox.Text = "100" Then
                T4CButton.BackColor = Color.LightGreen
            ElseIf T4CTextBox.Text = "" Then
                T4CButton.BackColor = Color.Empty
            ElseIf T4CTextBox.Text < "90" Then
                T4CButton.BackColor = Color.LightPink
            ElseIf T4CTextBox.Text >= "90" Then
                T4CButton.BackColor = Color.LightGreen
            End If
            Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' T4D queries IDs 165 to 175, which is 11 values, right after T4C's 164.
    ''' </summary>
    Private Sub T4DButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T4DButton.Click
        HideTechnicianGrades()
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 165 And 175)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' Shows and empties the T4D score box for the fresh run.
        T4DTextBox.Visible = True
        T4DTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    ''' <summary>
    ''' Hover highlight and title caption for T4D.
    ''' </summary>
    Private Sub T4DButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T4DButton.MouseHover
        Try
            If Not T4DButton.BackColor.Equals(Color.Yellow) Then
                T4DButton.BackColor = Color.Yellow
            End If

            Text = "Ham Radio License Complete - Technician Section - Sub-Element  " & T4DButton.Text
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Colours T4D from T4DTextBox. For example, "75" gives light pink and "100" gives light green
    ''' through the first branch.
    ''' </summary>
    Private Sub T4DButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T4DButton.MouseLeave
        Try
            If T4DTextBox.Text = "100" Then
                T4DButton.BackColor = Color.LightGreen
            ElseIf T4DTextBox.Text = "" Then
                T4DButton.BackColor = Color.Empty
            ElseIf T4DTextBox.Text < "90" Then
                T4DButton.BackColor = Color.LightPink
            ElseIf T4DTextBox.Text >= "90" Then
                T4DButton.BackColor = Color.LightGreen
            End If
            Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' T4E queries IDs 176 to 186, which is 11 values, following T4D's 175.
    ''' </summary>
    Private Sub T4EButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T4EButton.Click
        HideTechnicianGrades()
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 176 And 186)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' Shows and empties the T4E score box.
        T4ETextBox.Visible = True
        T4ETextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    ''' <summary>
    ''' Hover highlight and title caption for T4E.
    ''' </summary>
    Private Sub T4EButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T4EButton.MouseHover
        Try
            If Not T4EButton.BackColor.Equals(Color.Yellow) Then
                T4EButton.BackColor = Color.Yellow
            End If

            Text = "Ham Radio License Complete - Technician Section - Sub-Element  " & T4EButton.Text
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Colours T4E from T4ETextBox. An empty box returns the button to Color.Empty.
    ''' </summary>
    Private Sub T4EButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T4EButton.MouseLeave
        Try
            If T4ETextBox.Text = "100" Then
                T4EButton.BackColor = Color.LightGreen
            ElseIf T4ETextBox.Text = "" Then
                T4EButton.BackColor = Color.Empty
            ElseIf T4ETextBox.Text < "90" Then
                T4EButton.BackColor = Color.LightPink
            ElseIf T4ETextBox.Text >= "90" Then
                T4EButton.BackColor = Color.LightGreen
            End If
            Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' T5A queries IDs 187 to 196, which is 10 values, directly after T4E's 186.
    ''' </summary>
    Private Sub T5AButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T5AButton.Click
        HideTechnicianGrades()
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 187 And 196)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' Shows and empties the T5A score box.
        T5ATextBox.Visible = True
        T5ATextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    ''' <summary>
    ''' Hover highlight and title caption for T5A.
    ''' </summary>
    Private Sub T5AButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T5AButton.MouseHover
        Try
            If Not T5AButton.BackColor.Equals(Color.Yellow) Then
                T5AButton.BackColor = Color.Yellow
            End If

            Text = "Ham Radio License Complete - Technician Section - Sub-Element  " & T5AButton.Text
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Colours T5A from T5ATextBox by text comparison. "92" sorts at or above "90" and gives light
    ''' green.
    ''' </summary>
    Private Sub T5AButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T5AButton.MouseLeave
        Try
            If T5ATextBox.Text = "100" Then
                T5AButton.BackColor = Color.LightGreen
            ElseIf T5ATextBox.Text = "" Then
                T5AButton.BackColor = Color.Empty
            ElseIf T5ATextBox.Text < "90" Then
                T5AButton.BackColor = Color.LightPink
            ElseIf T5ATextBox.Text >= "90" Then
                T5AButton.BackColor = Color.LightGreen
            End If
            Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' T5B queries IDs 197 to 207, which is 11 values, following T5A's 196.
    ''' </summary>
    Private Sub T5BButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T5BButton.Click
        HideTechnicianGrades()
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 197 And 207)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' Shows and empties the T5B score box.
        T5BTextBox.Visible = True
        T5BTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    ''' <summary>
    ''' Hover highlight and title caption for T5B.
    ''' </summary>
    Private Sub T5BButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T5BButton.MouseHover
        Try
            If Not T5BButton.BackColor.Equals(Color.Yellow) Then
                T5BButton.BackColor = Color.Yellow
            End If

            Text = "Ham Radio License Complete - Technician Section - Sub-Element  " & T5BButton.Text
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Colours T5B from T5BTextBox, with the same "100", empty, below "90" and at or above "90"
    ''' order.
    ''' </summary>
    Private Sub T5BButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T5BButton.MouseLeave
        Try
            If T5BTextBox.Text = "100" Then
                T5BButton.BackColor = Color.LightGreen
            ElseIf T5BTextBox.Text = "" Then
                T5BButton.BackColor = Color.Empty
            ElseIf T5BTextBox.Text < "90" Then
                T5BButton.BackColor = Color.LightPink
            ElseIf T5BTextBox.Text >= "90" Then
                T5BButton.BackColor = Color.LightGreen
            End If
            Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' T5C queries IDs 208 to 221, which is 14 values, the widest block here, starting after T5B's
    ''' 207.
    ''' </summary>
    Private Sub T5CButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T5CButton.Click
        HideTechnicianGrades()
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 208 And 221)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' Shows and empties the T5C score box.
        T5CTextBox.Visible = True
        T5CTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    ''' <summary>
    ''' Hover highlight and title caption for T5C.
    ''' </summary>
    Private Sub T5CButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T5CButton.MouseHover
        Try
            If Not T5CButton.BackColor.Equals(Color.Yellow) Then
                T5CButton.BackColor = Color.Yellow
            End If

            Text = "Ham Radio License Complete - Technician Section - Sub-Element  " & T5CButton.Text
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Colours T5C from T5CTextBox. "60" sorts below "90" and gives light pink.
    ''' </summary>
    Private Sub T5CButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T5CButton.MouseLeave
        Try
            If T5CTextBox.Text = "100" Then
                T5CButton.BackColor = Color.LightGreen
            ElseIf T5CTextBox.Text = "" Then
                T5CButton.BackColor = Color.Empty
            ElseIf T5CTextBox.Text < "90" Then
                T5CButton.BackColor = Color.LightPink
            ElseIf T5CTextBox.Text >= "90" Then
                T5CButton.BackColor = Color.LightGreen
            End If
            Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' T5D queries IDs 222 to 233, which is 12 values, following T5C's 221.
    ''' </summary>
    Private Sub T5DButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T5DButton.Click
        HideTechnicianGrades()
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 222 And 233)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' Shows and empties the T5D score box.
        T5DTextBox.Visible = True
        T5DTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    ''' <summary>
    ''' Hover highlight and title caption for T5D.
    ''' </summary>
    Private Sub T5DButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T5DButton.MouseHover
        Try
            If Not T5DButton.BackColor.Equals(Color.Yellow) Then
                T5DButton.BackColor = Color.Yellow
            End If

            Text = "Ham Radio License Complete - Technician Section - Sub-Element  " & T5DButton.Text
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Colours T5D from T5DTextBox. Any exception inside the Try is swallowed, and the title line
    ''' after the If is then skipped.
    ''' </summary>
    Private Sub T5DButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T5DButton.MouseLeave
        Try
            If T5DTextBox.Text = "100" Then
                T5DButton.BackColor = Color.LightGreen
            ElseIf T5DTextBox.Text = "" Then
                T5DButton.BackColor = Color.Empty
            ElseIf T5DTextBox.Text < "90" Then
                T5DButton.BackColor = Color.LightPink
            ElseIf T5DTextBox.Text >= "90" Then
                T5DButton.BackColor = Color.LightGreen
            End If
            Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' T6A queries IDs 234 to 244, which is 11 values, the last block in this file, right after
    ''' T5D's 233.
    ''' </summary>
    Private Sub T6AButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T6AButton.Click
        HideTechnicianGrades()
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 234 And 244)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' Shows and empties the T6A score box before the question count and menu state are set.
        T6ATextBox.Visible = True
        T6ATextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    ''' <summary>
    ''' Hover highlight for T6A, with its caption appended to the section title.
    ''' </summary>
    Private Sub T6AButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T6AButton.MouseHover
        Try
            If Not T6AButton.BackColor.Equals(Color.Yellow) Then
                T6AButton.BackColor = Color.Yellow
            End If

            Text = "Ham Radio License Complete - Technician Section - Sub-Element  " & T6AButton.Text
        Catch
        End Try
    End Sub

End Class
