' Wires a font-size menu and the eleven Technician sub-element buttons, T1A through T3C, to shared
' form routines. Each menu item forwards to one of nine SetSizeNFont methods. Each button click
' reloads DataSet11 from Table1 with a fixed, inclusive ID range. It then runs the shared
' page-layout routines, blanks the answer tallies, and shows and empties that button's own score
' text box before QuestionCounter runs. Hover and leave handlers recolor a button and swap the
' window title. Each leave handler picks its color from the same score text box the click handler
' empties, so the two share state through that box.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nine menu items map to SetSize1Font through SetSize9Font, but the item numbers do not follow
    ''' the size order. MenuItem34 is size 1, MenuItem33 size 2, MenuItem16 size 3 and MenuItem5
    ''' size 4, so go by the Handles clause, not the item name, when rewiring one.
    ''' </summary>
    Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click

        SetSize1Font()

    End Sub

    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click

        SetSize2Font()

    End Sub

    Private Sub MenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16.Click

        SetSize3Font()

    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click

        SetSize4Font()

    End Sub

    ''' <summary>
    ''' MenuItem11, MenuItem13, MenuItem21, MenuItem22 and MenuItem23 continue the sequence as sizes
    ''' 5 through 9.
    ''' </summary>
    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click

        SetSize5Font()

    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click

        SetSize6Font()

    End Sub

    Private Sub MenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem21.Click

        SetSize7Font()

    End Sub

    Private Sub MenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem22.Click

        SetSize8Font()

    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click

        SetSize9Font()

    End Sub

    ''' <summary>
    ''' Loads sub-element T1A, the rows with ID 1 to 10 (10 rows), and resets the test page for it.
    ''' Each later sub-element button repeats this exact sequence with its own ID range and its own
    ''' score text box.
    ''' </summary>
    Private Sub T1AButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T1AButton.Click

        ' Runs first, before the query changes, so the grade display is hidden ahead of any
        ' reloading or layout work.
        HideTechnicianGrades()

        ' The adapter uses this SELECT text when Fill runs, so rewriting CommandText here is what
        ' chooses the question range. Between includes both ends.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1 And 10)"
        ' Fill adds rows to whatever tables DataSet11 already holds. Without this Clear, the
        ' previous sub-element's questions would stay alongside the new ones.
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)

        ' These three shared routines run only after the new rows are in DataSet11.
        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()

        ' Both tallies are blanked so no count from the previously loaded sub-element carries
        ' over.
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' T1ATextBox is the score box that T1AButton_MouseLeave reads. Emptying it makes the
        ' button fall back to Color.Empty on the next leave until a new score is written into it.
        T1ATextBox.Visible = True
        T1ATextBox.Text = ""

        ' Called last among the setup steps, after the rows are loaded and the tallies and score
        ' box are cleared.
        QuestionCounter()

        ' MenuItem6 is enabled and MenuItem7 disabled on every sub-element load; each click
        ' handler in this class sets the same pair.
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' Highlights the button in yellow while the pointer rests on it and appends the button caption
    ''' to the window title. The empty Catch discards any exception, so a failure leaves the color
    ''' or title as it was and raises nothing to the user.
    ''' </summary>
    Private Sub T1AButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T1AButton.MouseHover
        Try

            ' Assigns only when the color differs, so repeated hover events do not reassign the
            ' same value.
            If T1AButton.BackColor.Equals(Color.Yellow) = False Then
                T1AButton.BackColor = Color.Yellow
            End If

            ' Two spaces separate the fixed title from the caption; a caption of T1A would produce
            ' a title ending in "Sub-Element  T1A".
            Me.Text = ("Ham Radio License Complete - Technician Section - Sub-Element  " & T1AButton.Text)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the hover yellow with a color derived from the score text in T1ATextBox, then
    ''' restores the base window title.
    ''' </summary>
    Private Sub T1AButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T1AButton.MouseLeave
        Try

            ' The Text values are compared as strings, character by character, so "100" would sort
            ' below "90" and come out pink. Testing for "100" first keeps a perfect score green,
            ' and this check must stay ahead of the comparison.
            If T1ATextBox.Text = "100" Then
                T1AButton.BackColor = Color.LightGreen
            ElseIf T1ATextBox.Text = "" Then
                T1AButton.BackColor = Color.Empty
            Else
                ' Worked cases: "85" < "90" gives pink and "95" >= "90" gives green. "9" is a
                ' prefix of "90" and so sorts below it, which also gives pink.
                If T1ATextBox.Text < "90" Then
                    T1AButton.BackColor = Color.LightPink
                ElseIf T1ATextBox.Text >= "90" Then
                    T1AButton.BackColor = Color.LightGreen
                End If
            End If

            ' The title loses its sub-element suffix here, whichever color branch ran.
            Me.Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Same load sequence as T1A for IDs 11 to 20 (10 rows); the score state lives in T1BTextBox.
    ''' </summary>
    Private Sub T1BButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T1BButton.Click

        HideTechnicianGrades()

        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 11 And 20)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)

        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()

        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        T1BTextBox.Visible = True
        T1BTextBox.Text = ""

        QuestionCounter()

        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' Same hover behavior as T1A, taking the title suffix from T1BButton.Text.
    ''' </summary>
    Private Sub T1BButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T1BButton.MouseHover
        Try

            If T1BButton.BackColor.Equals(Color.Yellow) = False Then
                T1BButton.BackColor = Color.Yellow
            End If

            Me.Text = ("Ham Radio License Complete - Technician Section - Sub-Element  " & T1BButton.Text)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Colors T1BButton from T1BTextBox with the same rules: exactly "100" or any text at or above
    ''' "90" is green, text below "90" is pink, and empty is the default color.
    ''' </summary>
    Private Sub T1BButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T1BButton.MouseLeave
        Try

            If T1BTextBox.Text = "100" Then
                T1BButton.BackColor = Color.LightGreen
            ElseIf T1BTextBox.Text = "" Then
                T1BButton.BackColor = Color.Empty
            Else
                If T1BTextBox.Text < "90" Then
                    T1BButton.BackColor = Color.LightPink
                ElseIf T1BTextBox.Text >= "90" Then
                    T1BButton.BackColor = Color.LightGreen
                End If
            End If

            Me.Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' IDs 21 to 31, so this sub-element loads 11 rows. Each button's range starts one past the
    ''' previous button's upper bound.
    ''' </summary>
    Private Sub T1CButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T1CButton.Click

        HideTechnicianGrades()

        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 21 And 31)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)

        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()

        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        T1CTextBox.Visible = True
        T1CTextBox.Text = ""

        QuestionCounter()

        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' Hover for T1C; any exception is swallowed, as in the other hover handlers.
    ''' </summary>
    Private Sub T1CButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T1CButton.MouseHover
        Try

            If T1CButton.BackColor.Equals(Color.Yellow) = False Then
                T1CButton.BackColor = Color.Yellow
            End If

            Me.Text = ("Ham Radio License Complete - Technician Section - Sub-Element  " & T1CButton.Text)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The "100" test again precedes the string comparison, for the reason given at
    ''' T1AButton_MouseLeave.
    ''' </summary>
    Private Sub T1CButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T1CButton.MouseLeave
        Try

            If T1CTextBox.Text = "100" Then
                T1CButton.BackColor = Color.LightGreen
            ElseIf T1CTextBox.Text = "" Then
                T1CButton.BackColor = Color.Empty
            Else
                If T1CTextBox.Text < "90" Then
                    T1CButton.BackColor = Color.LightPink
                ElseIf T1CTextBox.Text >= "90" Then
                    T1CButton.BackColor = Color.LightGreen
                End If
            End If

            Me.Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' IDs 32 to 43, 12 rows, with the score kept in T1DTextBox.
    ''' </summary>
    Private Sub T1DButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T1DButton.Click

        HideTechnicianGrades()

        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 32 And 43)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)

        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()

        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        T1DTextBox.Visible = True
        T1DTextBox.Text = ""

        QuestionCounter()

        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' Hover for T1D: a yellow highlight and a title suffix from T1DButton.Text.
    ''' </summary>
    Private Sub T1DButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T1DButton.MouseHover
        Try

            If T1DButton.BackColor.Equals(Color.Yellow) = False Then
                T1DButton.BackColor = Color.Yellow
            End If

            Me.Text = ("Ham Radio License Complete - Technician Section - Sub-Element  " & T1DButton.Text)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Derives T1DButton's color from T1DTextBox. For example, "90" itself is not below "90", so it
    ''' falls to the green branch.
    ''' </summary>
    Private Sub T1DButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T1DButton.MouseLeave
        Try

            If T1DTextBox.Text = "100" Then
                T1DButton.BackColor = Color.LightGreen
            ElseIf T1DTextBox.Text = "" Then
                T1DButton.BackColor = Color.Empty
            Else
                If T1DTextBox.Text < "90" Then
                    T1DButton.BackColor = Color.LightPink
                ElseIf T1DTextBox.Text >= "90" Then
                    T1DButton.BackColor = Color.LightGreen
                End If
            End If

            Me.Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' T2A starts at ID 44, one past T1D's upper bound of 43, and covers 10 rows.
    ''' </summary>
    Private Sub T2AButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T2AButton.Click

        HideTechnicianGrades()

        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 44 And 53)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)

        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()

        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        T2ATextBox.Visible = True
        T2ATextBox.Text = ""

        QuestionCounter()

        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' Hover for T2A, same pattern as the T1 buttons.
    ''' </summary>
    Private Sub T2AButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T2AButton.MouseHover
        Try

            If T2AButton.BackColor.Equals(Color.Yellow) = False Then
                T2AButton.BackColor = Color.Yellow
            End If

            Me.Text = ("Ham Radio License Complete - Technician Section - Sub-Element  " & T2AButton.Text)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' A score box holding "100" takes the first branch, and "89" sorts below "90" and turns the
    ''' button pink.
    ''' </summary>
    Private Sub T2AButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T2AButton.MouseLeave
        Try

            If T2ATextBox.Text = "100" Then
                T2AButton.BackColor = Color.LightGreen
            ElseIf T2ATextBox.Text = "" Then
                T2AButton.BackColor = Color.Empty
            Else
                If T2ATextBox.Text < "90" Then
                    T2AButton.BackColor = Color.LightPink
                ElseIf T2ATextBox.Text >= "90" Then
                    T2AButton.BackColor = Color.LightGreen
                End If
            End If

            Me.Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' IDs 54 to 64, 11 rows, scored in T2BTextBox.
    ''' </summary>
    Private Sub T2BButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T2BButton.Click

        HideTechnicianGrades()

        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 54 And 64)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)

        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()

        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        T2BTextBox.Visible = True
        T2BTextBox.Text = ""

        QuestionCounter()

        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' Hover for T2B; the Color.Yellow check avoids reassigning an unchanged color.
    ''' </summary>
    Private Sub T2BButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T2BButton.MouseHover
        Try

            If T2BButton.BackColor.Equals(Color.Yellow) = False Then
                T2BButton.BackColor = Color.Yellow
            End If

            Me.Text = ("Ham Radio License Complete - Technician Section - Sub-Element  " & T2BButton.Text)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Leave for T2B: green, pink or default from T2BTextBox, then the plain title.
    ''' </summary>
    Private Sub T2BButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T2BButton.MouseLeave
        Try

            If T2BTextBox.Text = "100" Then
                T2BButton.BackColor = Color.LightGreen
            ElseIf T2BTextBox.Text = "" Then
                T2BButton.BackColor = Color.Empty
            Else
                If T2BTextBox.Text < "90" Then
                    T2BButton.BackColor = Color.LightPink
                ElseIf T2BTextBox.Text >= "90" Then
                    T2BButton.BackColor = Color.LightGreen
                End If
            End If

            Me.Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' IDs 65 to 76, 12 rows. The Clear before Fill keeps a larger or smaller earlier set from
    ''' leaving stray rows behind.
    ''' </summary>
    Private Sub T2CButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T2CButton.Click

        HideTechnicianGrades()

        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 65 And 76)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)

        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()

        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        T2CTextBox.Visible = True
        T2CTextBox.Text = ""

        QuestionCounter()

        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' Hover for T2C, title suffix from T2CButton.Text.
    ''' </summary>
    Private Sub T2CButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T2CButton.MouseHover
        Try

            If T2CButton.BackColor.Equals(Color.Yellow) = False Then
                T2CButton.BackColor = Color.Yellow
            End If

            Me.Text = ("Ham Radio License Complete - Technician Section - Sub-Element  " & T2CButton.Text)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Leave for T2C: the same three-way choice, driven by T2CTextBox.
    ''' </summary>
    Private Sub T2CButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T2CButton.MouseLeave
        Try

            If T2CTextBox.Text = "100" Then
                T2CButton.BackColor = Color.LightGreen
            ElseIf T2CTextBox.Text = "" Then
                T2CButton.BackColor = Color.Empty
            Else
                If T2CTextBox.Text < "90" Then
                    T2CButton.BackColor = Color.LightPink
                ElseIf T2CTextBox.Text >= "90" Then
                    T2CButton.BackColor = Color.LightGreen
                End If
            End If

            Me.Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' IDs 77 to 87, 11 rows, scored in T2DTextBox.
    ''' </summary>
    Private Sub T2DButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T2DButton.Click

        HideTechnicianGrades()

        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 77 And 87)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)

        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()

        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        T2DTextBox.Visible = True
        T2DTextBox.Text = ""

        QuestionCounter()

        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' Hover for T2D, same pattern.
    ''' </summary>
    Private Sub T2DButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T2DButton.MouseHover
        Try

            If T2DButton.BackColor.Equals(Color.Yellow) = False Then
                T2DButton.BackColor = Color.Yellow
            End If

            Me.Text = ("Ham Radio License Complete - Technician Section - Sub-Element  " & T2DButton.Text)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Leave for T2D; an empty T2DTextBox, as left by its click handler, restores the default
    ''' color.
    ''' </summary>
    Private Sub T2DButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T2DButton.MouseLeave
        Try

            If T2DTextBox.Text = "100" Then
                T2DButton.BackColor = Color.LightGreen
            ElseIf T2DTextBox.Text = "" Then
                T2DButton.BackColor = Color.Empty
            Else
                If T2DTextBox.Text < "90" Then
                    T2DButton.BackColor = Color.LightPink
                ElseIf T2DTextBox.Text >= "90" Then
                    T2DButton.BackColor = Color.LightGreen
                End If
            End If

            Me.Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' T3A begins at 88, directly after T2D's 87, and covers 11 rows.
    ''' </summary>
    Private Sub T3AButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T3AButton.Click

        HideTechnicianGrades()

        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 88 And 98)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)

        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()

        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        T3ATextBox.Visible = True
        T3ATextBox.Text = ""

        QuestionCounter()

        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' Hover for T3A, title suffix from T3AButton.Text.
    ''' </summary>
    Private Sub T3AButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T3AButton.MouseHover
        Try

            If T3AButton.BackColor.Equals(Color.Yellow) = False Then
                T3AButton.BackColor = Color.Yellow
            End If

            Me.Text = ("Ham Radio License Complete - Technician Section - Sub-Element  " & T3AButton.Text)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Leave for T3A: the "100" check, then the empty check, then the string comparison against
    ''' "90", in that order.
    ''' </summary>
    Private Sub T3AButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T3AButton.MouseLeave
        Try

            If T3ATextBox.Text = "100" Then
                T3AButton.BackColor = Color.LightGreen
            ElseIf T3ATextBox.Text = "" Then
                T3AButton.BackColor = Color.Empty
            Else
                If T3ATextBox.Text < "90" Then
                    T3AButton.BackColor = Color.LightPink
                ElseIf T3ATextBox.Text >= "90" Then
                    T3AButton.BackColor = Color.LightGreen
                End If
            End If

            Me.Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' IDs 99 to 108, 10 rows, scored in T3BTextBox.
    ''' </summary>
    Private Sub T3BButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T3BButton.Click

        HideTechnicianGrades()

        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 99 And 108)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)

        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()

        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        T3BTextBox.Visible = True
        T3BTextBox.Text = ""

        QuestionCounter()

        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' Hover for T3B, same pattern as the other sub-element buttons.
    ''' </summary>
    Private Sub T3BButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T3BButton.MouseHover
        Try

            If T3BButton.BackColor.Equals(Color.Yellow) = False Then
                T3BButton.BackColor = Color.Yellow
            End If

            Me.Text = ("Ham Radio License Complete - Technician Section - Sub-Element  " & T3BButton.Text)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Leave for T3B: green, pink or default from T3BTextBox, then the base title is restored.
    ''' </summary>
    Private Sub T3BButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T3BButton.MouseLeave
        Try

            If T3BTextBox.Text = "100" Then
                T3BButton.BackColor = Color.LightGreen
            ElseIf T3BTextBox.Text = "" Then
                T3BButton.BackColor = Color.Empty
            Else
                If T3BTextBox.Text < "90" Then
                    T3BButton.BackColor = Color.LightPink
                ElseIf T3BTextBox.Text >= "90" Then
                    T3BButton.BackColor = Color.LightGreen
                End If
            End If

            Me.Text = "Ham Radio License Complete - Technician Section"
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' IDs 109 to 118, 10 rows. Together the eleven click handlers cover IDs 1 through 118 with no
    ''' gaps or overlaps.
    ''' </summary>
    Private Sub T3CButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T3CButton.Click

        HideTechnicianGrades()

        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 109 And 118)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)

        SetProgramResolution()
        ShowTechnicianTestPage()
        TextBoxLocate()

        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        T3CTextBox.Visible = True
        T3CTextBox.Text = ""

        QuestionCounter()

        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' Hover for T3C: a yellow highlight and a title suffix from T3CButton.Text, with any exception
    ''' ignored.
    ''' </summary>
    Private Sub T3CButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T3CButton.MouseHover
        Try

            If T3CButton.BackColor.Equals(Color.Yellow) = False Then
                T3CButton.BackColor = Color.Yellow
            End If

            Me.Text = ("Ham Radio License Complete - Technician Section - Sub-Element  " & T3CButton.Text)

        Catch
        End Try
    End Sub

End Class
