' Each sub-element button on the Technician section drives one practice set. A click replaces the
' query text on OleDbSelectCommand1 with a fixed, inclusive ID range of Table1, empties DataSet11
' and refills it through OleDbDataAdapter1, then clears the answer tallies and shows the button's
' paired score text box empty. Hovering paints the button yellow and adds its caption to the form
' title. Leaving restores the base title and recolours the button from the text in its paired box,
' so a button's colour depends on what was last written into that box. Every click handler sets
' MenuItem6 and MenuItem7 to the same state.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks the button colour from the text in T6ATextBox, not from a number. The text is compared
    ''' as a string, so the branch order matters: "100" sorts below "90" as text and would turn pink
    ''' if it were not tested first.
    ''' </summary>
    Private Sub T6AButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T6AButton.MouseLeave
        Try

            ' Matched exactly before the ordered comparisons, because "100" < "90" is true when
            ' compared as strings.
            If T6ATextBox.Text = "100" Then
                T6AButton.BackColor = Color.LightGreen
            ElseIf T6ATextBox.Text = "" Then
                T6AButton.BackColor = Color.Empty
            ElseIf T6ATextBox.Text < "90" Then
                T6AButton.BackColor = Color.LightPink
            ElseIf T6ATextBox.Text >= "90" Then
                T6AButton.BackColor = Color.LightGreen
            End If
            ' Undoes the sub-element suffix that the hover handlers append to the form title.
            Me.Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Loads sub-element T6B's questions and resets the test page. The grades are hidden first, and
    ''' the query text is replaced before the dataset is cleared and refilled.
    ''' </summary>
    Private Sub T6BButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T6BButton.Click
        HideTechnicianGrades()
        ' BETWEEN includes both ends, so this selects IDs 245 through 254, which is ten IDs. The
        ' next handler's range starts at 255, so the sets do not overlap.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 245 And 254)"
        ' Fill adds rows to what the dataset already holds, so clearing first keeps rows from a
        ' previously chosen range from staying alongside the new ones.
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()
        ' Both answer tallies start empty for the newly loaded set.
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' T6BTextBox is the box that T6BButton_MouseLeave reads. Setting it empty here means
        ' leaving the button gives Color.Empty until a score is written into it.
        T6BTextBox.Visible = True
        T6BTextBox.Text = ""
        QuestionCounter()
        ' Every click handler in this section ends with this same menu state: MenuItem6 enabled
        ' and MenuItem7 disabled.
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub
  
    ''' <summary>
    ''' Marks the button under the cursor and names its sub-element in the form title. MouseLeave
    ''' undoes both.
    ''' </summary>
    Private Sub T6BButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T6BButton.MouseHover
        Try
            ' The colour is assigned only when it is not already yellow, so a repeated hover does
            ' not set it again.
            If Not T6BButton.BackColor.Equals(Color.Yellow) Then
                T6BButton.BackColor = Color.Yellow
            End If

            ' Appends the button's own caption, so the title always names whichever button is
            ' hovered.
            Me.Text = "Ham Radio License Complete - Technician Section" & " - " & "Sub-Element " & " " & T6BButton.Text

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same colour rules as T6AButton_MouseLeave, read from T6BTextBox. "100" is tested
    ''' before the string comparisons because as text it sorts below "90".
    ''' </summary>
    Private Sub T6BButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T6BButton.MouseLeave
        Try

            If T6BTextBox.Text = "100" Then
                T6BButton.BackColor = Color.LightGreen
            ElseIf T6BTextBox.Text = "" Then
                T6BButton.BackColor = Color.Empty
            ElseIf T6BTextBox.Text < "90" Then
                T6BButton.BackColor = Color.LightPink
            ElseIf T6BTextBox.Text >= "90" Then
                T6BButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Loads sub-element T6C the same way as T6BButton_Click, differing only in the ID range and
    ''' the text box it shows.
    ''' </summary>
    Private Sub T6CButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T6CButton.Click
        HideTechnicianGrades()
        ' Inclusive range 255 to 265, which is eleven IDs, continuing directly after T6B's 254.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 255 And 265)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        T6CTextBox.Visible = True
        T6CTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub T6CButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T6CButton.MouseHover
        Try
            If Not T6CButton.BackColor.Equals(Color.Yellow) Then
                T6CButton.BackColor = Color.Yellow
            End If

            Me.Text = "Ham Radio License Complete - Technician Section" & " - " & "Sub-Element " & " " & T6CButton.Text

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Colours T6CButton from T6CTextBox's text. Empty gives the default colour, text below "90"
    ''' gives pink, and "100" or text at or above "90" gives green.
    ''' </summary>
    Private Sub T6CButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T6CButton.MouseLeave
        Try

            If T6CTextBox.Text = "100" Then
                T6CButton.BackColor = Color.LightGreen
            ElseIf T6CTextBox.Text = "" Then
                T6CButton.BackColor = Color.Empty
            ElseIf T6CTextBox.Text < "90" Then
                T6CButton.BackColor = Color.LightPink
            ElseIf T6CTextBox.Text >= "90" Then
                T6CButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Loads sub-element T7A, following the same sequence as the other click handlers.
    ''' </summary>
    Private Sub T7AButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T7AButton.Click
        HideTechnicianGrades()
        ' IDs 266 to 276 inclusive, eleven in all, starting one past T6C's last ID.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 266 And 276)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        T7ATextBox.Visible = True
        T7ATextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub T7AButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T7AButton.MouseHover
        Try
            If Not T7AButton.BackColor.Equals(Color.Yellow) Then
                T7AButton.BackColor = Color.Yellow
            End If

            Me.Text = "Ham Radio License Complete - Technician Section" & " - " & "Sub-Element " & " " & T7AButton.Text

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same threshold logic as the other leave handlers, applied to T7ATextBox: "80" gives pink,
    ''' "92" gives green.
    ''' </summary>
    Private Sub T7AButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T7AButton.MouseLeave
        Try

            If T7ATextBox.Text = "100" Then
                T7AButton.BackColor = Color.LightGreen
            ElseIf T7ATextBox.Text = "" Then
                T7AButton.BackColor = Color.Empty
            ElseIf T7ATextBox.Text < "90" Then
                T7AButton.BackColor = Color.LightPink
            ElseIf T7ATextBox.Text >= "90" Then
                T7AButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try
    End Sub
    Private Sub T7BButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T7BButton.Click
        HideTechnicianGrades()
        ' IDs 277 to 287 inclusive, eleven in all, adjoining T7A's range.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 277 And 287)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        T7BTextBox.Visible = True
        T7BTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub T7BButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T7BButton.MouseHover
        Try
            If Not T7BButton.BackColor.Equals(Color.Yellow) Then
                T7BButton.BackColor = Color.Yellow
            End If

            Me.Text = "Ham Radio License Complete - Technician Section" & " - " & "Sub-Element " & " " & T7BButton.Text

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Recolours T7BButton from T7BTextBox. Because the comparison is textual, only the exact
    ''' string "100" reaches green through the first branch.
    ''' </summary>
    Private Sub T7BButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T7BButton.MouseLeave
        Try

            If T7BTextBox.Text = "100" Then
                T7BButton.BackColor = Color.LightGreen
            ElseIf T7BTextBox.Text = "" Then
                T7BButton.BackColor = Color.Empty
            ElseIf T7BTextBox.Text < "90" Then
                T7BButton.BackColor = Color.LightPink
            ElseIf T7BTextBox.Text >= "90" Then
                T7BButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Loads sub-element T8A, following the same sequence as the other click handlers.
    ''' </summary>
    Private Sub T8AButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T8AButton.Click
        HideTechnicianGrades()
        ' IDs 288 to 299 inclusive, which is twelve rows' worth of IDs, starting one past 287.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 288 And 299)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        T8ATextBox.Visible = True
        T8ATextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub T8AButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T8AButton.MouseHover
        Try
            If Not T8AButton.BackColor.Equals(Color.Yellow) Then
                T8AButton.BackColor = Color.Yellow
            End If

            Me.Text = "Ham Radio License Complete - Technician Section" & " - " & "Sub-Element " & " " & T8AButton.Text

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Colour rules as in T6AButton_MouseLeave, read from T8ATextBox.
    ''' </summary>
    Private Sub T8AButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T8AButton.MouseLeave
        Try

            If T8ATextBox.Text = "100" Then
                T8AButton.BackColor = Color.LightGreen
            ElseIf T8ATextBox.Text = "" Then
                T8AButton.BackColor = Color.Empty
            ElseIf T8ATextBox.Text < "90" Then
                T8AButton.BackColor = Color.LightPink
            ElseIf T8ATextBox.Text >= "90" Then
                T8AButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try
    End Sub
    Private Sub T8BButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T8BButton.Click
        HideTechnicianGrades()
        ' IDs 300 to 310 inclusive, eleven in all. Since 300 follows 299, T8A and T8B neither
        ' overlap nor leave a gap.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 300 And 310)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        T8BTextBox.Visible = True
        T8BTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub T8BButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T8BButton.MouseHover
        Try
            If Not T8BButton.BackColor.Equals(Color.Yellow) Then
                T8BButton.BackColor = Color.Yellow
            End If

            Me.Text = "Ham Radio License Complete - Technician Section" & " - " & "Sub-Element " & " " & T8BButton.Text

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Recolours T8BButton from T8BTextBox using the same string-ordered thresholds.
    ''' </summary>
    Private Sub T8BButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T8BButton.MouseLeave
        Try

            If T8BTextBox.Text = "100" Then
                T8BButton.BackColor = Color.LightGreen
            ElseIf T8BTextBox.Text = "" Then
                T8BButton.BackColor = Color.Empty
            ElseIf T8BTextBox.Text < "90" Then
                T8BButton.BackColor = Color.LightPink
            ElseIf T8BTextBox.Text >= "90" Then
                T8BButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try
    End Sub
    Private Sub T8CButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T8CButton.Click
        HideTechnicianGrades()
        ' IDs 311 to 321 inclusive, eleven in all, adjoining T8B's range.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 311 And 321)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        T8CTextBox.Visible = True
        T8CTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub T8CButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T8CButton.MouseHover
        Try
            If Not T8CButton.BackColor.Equals(Color.Yellow) Then
                T8CButton.BackColor = Color.Yellow
            End If

            Me.Text = "Ham Radio License Complete - Technician Section" & " - " & "Sub-Element " & " " & T8CButton.Text

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same colour rules for T8CButton, read from T8CTextBox. An empty box, such as one just reset
    ''' by T8CButton_Click, gives the default colour.
    ''' </summary>
    Private Sub T8CButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T8CButton.MouseLeave
        Try

            If T8CTextBox.Text = "100" Then
                T8CButton.BackColor = Color.LightGreen
            ElseIf T8CTextBox.Text = "" Then
                T8CButton.BackColor = Color.Empty
            ElseIf T8CTextBox.Text < "90" Then
                T8CButton.BackColor = Color.LightPink
            ElseIf T8CTextBox.Text >= "90" Then
                T8CButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try
    End Sub
    Private Sub T9AButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T9AButton.Click
        HideTechnicianGrades()
        ' IDs 322 to 333 inclusive, twelve in all, continuing from 321.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 322 And 333)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        T9ATextBox.Visible = True
        T9ATextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub T9AButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T9AButton.MouseHover
        Try
            If Not T9AButton.BackColor.Equals(Color.Yellow) Then
                T9AButton.BackColor = Color.Yellow
            End If

            Me.Text = "Ham Radio License Complete - Technician Section" & " - " & "Sub-Element " & " " & T9AButton.Text

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Recolours T9AButton from T9ATextBox. The exact string "100" is tested before the string
    ''' ordering is applied.
    ''' </summary>
    Private Sub T9AButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T9AButton.MouseLeave
        Try

            If T9ATextBox.Text = "100" Then
                T9AButton.BackColor = Color.LightGreen
            ElseIf T9ATextBox.Text = "" Then
                T9AButton.BackColor = Color.Empty
            ElseIf T9ATextBox.Text < "90" Then
                T9AButton.BackColor = Color.LightPink
            ElseIf T9ATextBox.Text >= "90" Then
                T9AButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try
    End Sub
    Private Sub T9BButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T9BButton.Click
        HideTechnicianGrades()
        ' IDs 334 to 344 inclusive, eleven in all, adjoining T9A's range.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 334 And 344)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        T9BTextBox.Visible = True
        T9BTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub T9BButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T9BButton.MouseHover
        Try
            If Not T9BButton.BackColor.Equals(Color.Yellow) Then
                T9BButton.BackColor = Color.Yellow
            End If

            Me.Text = "Ham Radio License Complete - Technician Section" & " - " & "Sub-Element " & " " & T9BButton.Text

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same thresholds applied to T9BTextBox: "70" gives pink, "90" gives green.
    ''' </summary>
    Private Sub T9BButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T9BButton.MouseLeave
        Try

            If T9BTextBox.Text = "100" Then
                T9BButton.BackColor = Color.LightGreen
            ElseIf T9BTextBox.Text = "" Then
                T9BButton.BackColor = Color.Empty
            ElseIf T9BTextBox.Text < "90" Then
                T9BButton.BackColor = Color.LightPink
            ElseIf T9BTextBox.Text >= "90" Then
                T9BButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try
    End Sub
    Private Sub T9CButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T9CButton.Click
        HideTechnicianGrades()
        ' IDs 345 to 356 inclusive, twelve in all, continuing from 344.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 345 And 356)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        T9CTextBox.Visible = True
        T9CTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub T9CButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T9CButton.MouseHover
        Try
            If Not T9CButton.BackColor.Equals(Color.Yellow) Then
                T9CButton.BackColor = Color.Yellow
            End If

            Me.Text = "Ham Radio License Complete - Technician Section" & " - " & "Sub-Element " & " " & T9CButton.Text

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Recolours T9CButton from T9CTextBox using the same branch order as the other leave handlers.
    ''' </summary>
    Private Sub T9CButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T9CButton.MouseLeave
        Try

            If T9CTextBox.Text = "100" Then
                T9CButton.BackColor = Color.LightGreen
            ElseIf T9CTextBox.Text = "" Then
                T9CButton.BackColor = Color.Empty
            ElseIf T9CTextBox.Text < "90" Then
                T9CButton.BackColor = Color.LightPink
            ElseIf T9CTextBox.Text >= "90" Then
                T9CButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Loads sub-element T0A, following the same sequence as the other click handlers.
    ''' </summary>
    Private Sub T0AButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T0AButton.Click
        HideTechnicianGrades()
        ' IDs 357 to 369 inclusive, thirteen in all, the widest range here, starting one past
        ' T9C's 356.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 357 And 369)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        T0ATextBox.Visible = True
        T0ATextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    ''' <summary>
    ''' Highlights T0AButton and names its caption in the form title, exactly as the other hover
    ''' handlers do.
    ''' </summary>
    Private Sub T0AButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T0AButton.MouseHover
        Try
            If Not T0AButton.BackColor.Equals(Color.Yellow) Then
                T0AButton.BackColor = Color.Yellow
            End If

            Me.Text = "Ham Radio License Complete - Technician Section" & " - " & "Sub-Element " & " " & T0AButton.Text

        Catch
        End Try
    End Sub

End Class
