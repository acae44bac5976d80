' Handles clicks and pointer movement for the General-section sub-element buttons G2D through G5A
' on the main form. Each click handler puts an inclusive ID range of Table1 into the shared select
' command, refills DataSet11 through OleDbDataAdapter1, and prepares the test page. It then blanks
' the correct and wrong tallies and the button's own grade box, and switches MenuItem6 and
' MenuItem7. Hovering paints a button yellow and names its sub-element in the window title. A
' MouseLeave handler repaints the button from the grade text in its paired text box and restores
' the plain section title. Because every click handler reuses the same command, adapter and data
' set, each click replaces whatever an earlier click loaded.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recolors the button when the pointer leaves it, choosing from the grade string in
    ''' G2DTextBox. The grade is compared as text, not as a number, so the order of the tests
    ''' matters. Any exception is discarded by the empty Catch, leaving whatever color and title
    ''' were already set.
    ''' </summary>
    Private Sub G2DButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G2DButton.MouseLeave
        Try
            ' A perfect score is tested first because, compared character by character, "100"
            ' sorts below "90" and would otherwise land in the pink branch.
            If G2DTextBox.Text = "100" Then
                G2DButton.BackColor = System.Drawing.Color.LightGreen
            ElseIf G2DTextBox.Text = "" Then
                G2DButton.BackColor = System.Drawing.Color.Empty
            ElseIf G2DTextBox.Text < "90" Then
                G2DButton.BackColor = System.Drawing.Color.LightPink
            ElseIf G2DTextBox.Text >= "90" Then
                G2DButton.BackColor = System.Drawing.Color.LightGreen
            End If
            ' Puts back the section title that the MouseHover handlers replace with a sub-element
            ' title.
            Me.Text = "Ham Radio License Complete - General Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Starts a G2E quiz by loading its questions, laying out the test page and resetting the
    ''' tallies. The load comes before SetProgramResolution, ShowGeneralTestPage, TextBoxLocate and
    ''' QuestionCounter, so each of them runs with the new rows already in DataSet11.
    ''' </summary>
    Private Sub G2EButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G2EButton.Click
        ' Called first, before this sub-element's own grade box is made visible again further
        ' down.
        HideGeneralGrades()
        ' BETWEEN includes both ends, so IDs 505 to 515 give up to 11 question rows. The next
        ' button's range starts at 516, so no row belongs to two sub-elements.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 505 And 515)"
        ' Fill adds rows to tables the data set already holds. Clearing it first keeps questions
        ' from a previously chosen sub-element out of this quiz.
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        ' Blanks the running correct and wrong tallies so the new quiz starts from nothing.
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' Shows this sub-element's grade box and empties it. An empty text is what makes
        ' G2EButton_MouseLeave reset the button to its default color instead of green or pink.
        G2ETextBox.Visible = True
        G2ETextBox.Text = ""
        QuestionCounter()
        ' Every sub-element click switches these two items the same way, enabling MenuItem6 and
        ' disabling MenuItem7.
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    ''' <summary>
    ''' Highlights the button under the pointer and names its sub-element in the title bar. Any
    ''' exception is discarded by the empty Catch.
    ''' </summary>
    Private Sub G2EButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G2EButton.MouseHover
        Try
            ' Yellow replaces any grade color while the pointer is over the button. The matching
            ' MouseLeave handler puts the grade color back.
            If Not Me.G2EButton.BackColor.Equals(Color.Yellow) Then
                Me.G2EButton.BackColor = Color.Yellow
            End If
            ' The caption is appended after two spaces. A caption of G2E would give "Ham Radio
            ' License Complete - General Section - Sub-Element  G2E".
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " + G2EButton.Text
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same color rule as the G2D handler, but read from G2ETextBox, the box that G2EButton_Click
    ''' blanks when this sub-element is loaded.
    ''' </summary>
    Private Sub G2EButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G2EButton.MouseLeave
        Try
            If G2ETextBox.Text = "100" Then
                G2EButton.BackColor = System.Drawing.Color.LightGreen
            ElseIf G2ETextBox.Text = "" Then
                G2EButton.BackColor = System.Drawing.Color.Empty
            ElseIf G2ETextBox.Text < "90" Then
                G2EButton.BackColor = System.Drawing.Color.LightPink
            ElseIf G2ETextBox.Text >= "90" Then
                G2EButton.BackColor = System.Drawing.Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - General Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads sub-element G2F in the same sequence as G2E, with its own ID range and grade box.
    ''' </summary>
    Private Sub G2FButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G2FButton.Click
        HideGeneralGrades()
        ' IDs 516 through 526 inclusive give 11 rows, following directly on from G2E's last ID,
        ' 515.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 516 And 526)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' Until a new grade is written into G2FTextBox, leaving G2FButton resets the button to its
        ' default color.
        G2FTextBox.Visible = True
        G2FTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    ''' <summary>
    ''' The yellow set here lasts until G2FButton_MouseLeave recolors the button from G2FTextBox.
    ''' </summary>
    Private Sub G2FButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G2FButton.MouseHover
        Try
            If Not Me.G2FButton.BackColor.Equals(Color.Yellow) Then
                Me.G2FButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " + G2FButton.Text
        Catch
        End Try
    End Sub

    Private Sub G2FButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G2FButton.MouseLeave
        Try
            ' An exact "100" is checked before the text-ordered tests. A grade such as "89" then
            ' sorts below "90" and turns pink.
            If G2FTextBox.Text = "100" Then
                G2FButton.BackColor = System.Drawing.Color.LightGreen
            ElseIf G2FTextBox.Text = "" Then
                G2FButton.BackColor = System.Drawing.Color.Empty
            ElseIf G2FTextBox.Text < "90" Then
                G2FButton.BackColor = System.Drawing.Color.LightPink
            ElseIf G2FTextBox.Text >= "90" Then
                G2FButton.BackColor = System.Drawing.Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - General Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads sub-element G3A. It has the widest range of this group.
    ''' </summary>
    Private Sub G3AButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G3AButton.Click
        HideGeneralGrades()
        ' IDs 527 to 545 inclusive give 19 rows.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 527 And 545)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' G3ATextBox is the box G3AButton_MouseLeave reads. Clearing it here means the button
        ' shows its default color until a grade is written.
        G3ATextBox.Visible = True
        G3ATextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub G3AButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G3AButton.MouseHover
        Try
            ' Yellow stays until the G3A MouseLeave handler recolors from the grade box.
            If Not Me.G3AButton.BackColor.Equals(Color.Yellow) Then
                Me.G3AButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " + G3AButton.Text
        Catch
        End Try
    End Sub

    Private Sub G3AButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G3AButton.MouseLeave
        Try
            ' Same ordering as the other leave handlers: "100", then empty, then below "90", then
            ' the rest.
            If G3ATextBox.Text = "100" Then
                G3AButton.BackColor = System.Drawing.Color.LightGreen
            ElseIf G3ATextBox.Text = "" Then
                G3AButton.BackColor = System.Drawing.Color.Empty
            ElseIf G3ATextBox.Text < "90" Then
                G3AButton.BackColor = System.Drawing.Color.LightPink
            ElseIf G3ATextBox.Text >= "90" Then
                G3AButton.BackColor = System.Drawing.Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - General Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads sub-element G3B with its own ID range and grade box.
    ''' </summary>
    Private Sub G3BButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G3BButton.Click
        HideGeneralGrades()
        ' IDs 546 to 559 inclusive give 14 rows, starting one past G3A's 545.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 546 And 559)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' Resets G3BTextBox so the button's next MouseLeave falls into the empty-grade branch.
        G3BTextBox.Visible = True
        G3BTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub G3BButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G3BButton.MouseHover
        Try
            If Not Me.G3BButton.BackColor.Equals(Color.Yellow) Then
                Me.G3BButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " + G3BButton.Text
        Catch
        End Try
    End Sub

    Private Sub G3BButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G3BButton.MouseLeave
        Try
            ' Reads G3BTextBox, the box G3BButton_Click blanks, so an unfinished quiz leaves the
            ' button at its default color.
            If G3BTextBox.Text = "100" Then
                G3BButton.BackColor = System.Drawing.Color.LightGreen
            ElseIf G3BTextBox.Text = "" Then
                G3BButton.BackColor = System.Drawing.Color.Empty
            ElseIf G3BTextBox.Text < "90" Then
                G3BButton.BackColor = System.Drawing.Color.LightPink
            ElseIf G3BTextBox.Text >= "90" Then
                G3BButton.BackColor = System.Drawing.Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - General Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads sub-element G3C, refilling the shared data set.
    ''' </summary>
    Private Sub G3CButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G3CButton.Click
        HideGeneralGrades()
        ' IDs 560 to 573 inclusive give 14 rows.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 560 And 573)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        G3CTextBox.Visible = True
        G3CTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub G3CButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G3CButton.MouseHover
        Try
            If Not Me.G3CButton.BackColor.Equals(Color.Yellow) Then
                Me.G3CButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " + G3CButton.Text
        Catch
        End Try
    End Sub

    Private Sub G3CButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G3CButton.MouseLeave
        Try
            ' A grade of "92" in G3CTextBox is not "100", not empty and not below "90" as text, so
            ' it reaches the last branch and turns green.
            If G3CTextBox.Text = "100" Then
                G3CButton.BackColor = System.Drawing.Color.LightGreen
            ElseIf G3CTextBox.Text = "" Then
                G3CButton.BackColor = System.Drawing.Color.Empty
            ElseIf G3CTextBox.Text < "90" Then
                G3CButton.BackColor = System.Drawing.Color.LightPink
            ElseIf G3CTextBox.Text >= "90" Then
                G3CButton.BackColor = System.Drawing.Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - General Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads sub-element G4A, replacing the rows of any earlier sub-element.
    ''' </summary>
    Private Sub G4AButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G4AButton.Click
        HideGeneralGrades()
        ' IDs 574 to 586 inclusive give 13 rows.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 574 And 586)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' G4ATextBox is made visible and emptied, so the button's next MouseLeave resets it to the
        ' default color.
        G4ATextBox.Visible = True
        G4ATextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub G4AButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G4AButton.MouseHover
        Try
            If Not Me.G4AButton.BackColor.Equals(Color.Yellow) Then
                Me.G4AButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " + G4AButton.Text
        Catch
        End Try
    End Sub

    Private Sub G4AButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G4AButton.MouseLeave
        Try
            ' Colors G4AButton from G4ATextBox using the same branch order as the handlers above.
            If G4ATextBox.Text = "100" Then
                G4AButton.BackColor = System.Drawing.Color.LightGreen
            ElseIf G4ATextBox.Text = "" Then
                G4AButton.BackColor = System.Drawing.Color.Empty
            ElseIf G4ATextBox.Text < "90" Then
                G4AButton.BackColor = System.Drawing.Color.LightPink
            ElseIf G4ATextBox.Text >= "90" Then
                G4AButton.BackColor = System.Drawing.Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - General Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads sub-element G4B.
    ''' </summary>
    Private Sub G4BButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G4BButton.Click
        HideGeneralGrades()
        ' IDs 587 to 602 inclusive give 16 rows, the second-largest range here after G3A's 19.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 587 And 602)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        G4BTextBox.Visible = True
        G4BTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub G4BButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G4BButton.MouseHover
        Try
            If Not Me.G4BButton.BackColor.Equals(Color.Yellow) Then
                Me.G4BButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " + G4BButton.Text
        Catch
        End Try
    End Sub

    Private Sub G4BButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G4BButton.MouseLeave
        Try
            ' A grade of "75" in G4BTextBox sorts below "90" and shows pink. An empty box shows
            ' the default color.
            If G4BTextBox.Text = "100" Then
                G4BButton.BackColor = System.Drawing.Color.LightGreen
            ElseIf G4BTextBox.Text = "" Then
                G4BButton.BackColor = System.Drawing.Color.Empty
            ElseIf G4BTextBox.Text < "90" Then
                G4BButton.BackColor = System.Drawing.Color.LightPink
            ElseIf G4BTextBox.Text >= "90" Then
                G4BButton.BackColor = System.Drawing.Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - General Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads sub-element G4C.
    ''' </summary>
    Private Sub G4CButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G4CButton.Click
        HideGeneralGrades()
        ' IDs 603 to 615 inclusive give 13 rows.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 603 And 615)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        G4CTextBox.Visible = True
        G4CTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub G4CButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G4CButton.MouseHover
        Try
            If Not Me.G4CButton.BackColor.Equals(Color.Yellow) Then
                Me.G4CButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " + G4CButton.Text
        Catch
        End Try
    End Sub

    Private Sub G4CButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G4CButton.MouseLeave
        Try
            If G4CTextBox.Text = "100" Then
                G4CButton.BackColor = System.Drawing.Color.LightGreen
            ElseIf G4CTextBox.Text = "" Then
                G4CButton.BackColor = System.Drawing.Color.Empty
            ElseIf G4CTextBox.Text < "90" Then
                G4CButton.BackColor = System.Drawing.Color.LightPink
            ElseIf G4CTextBox.Text >= "90" Then
                G4CButton.BackColor = System.Drawing.Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - General Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads sub-element G4D.
    ''' </summary>
    Private Sub G4DButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G4DButton.Click
        HideGeneralGrades()
        ' IDs 616 to 626 inclusive give 11 rows.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 616 And 626)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' Clears the G4D grade so the button reverts to its default color on the next MouseLeave.
        G4DTextBox.Visible = True
        G4DTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub G4DButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G4DButton.MouseHover
        Try
            If Not Me.G4DButton.BackColor.Equals(Color.Yellow) Then
                Me.G4DButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " + G4DButton.Text
        Catch
        End Try
    End Sub

    Private Sub G4DButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G4DButton.MouseLeave
        Try
            If G4DTextBox.Text = "100" Then
                G4DButton.BackColor = System.Drawing.Color.LightGreen
            ElseIf G4DTextBox.Text = "" Then
                G4DButton.BackColor = System.Drawing.Color.Empty
            ElseIf G4DTextBox.Text < "90" Then
                G4DButton.BackColor = System.Drawing.Color.LightPink
            ElseIf G4DTextBox.Text >= "90" Then
                G4DButton.BackColor = System.Drawing.Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - General Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads sub-element G4E.
    ''' </summary>
    Private Sub G4EButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G4EButton.Click
        HideGeneralGrades()
        ' IDs 627 to 639 inclusive give 13 rows, ending one below G5A's first ID.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 627 And 639)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        G4ETextBox.Visible = True
        G4ETextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub G4EButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G4EButton.MouseHover
        Try
            If Not Me.G4EButton.BackColor.Equals(Color.Yellow) Then
                Me.G4EButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " + G4EButton.Text
        Catch
        End Try
    End Sub

    Private Sub G4EButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G4EButton.MouseLeave
        Try
            ' Branch order matches the other leave handlers, with G4ETextBox supplying the grade
            ' string.
            If G4ETextBox.Text = "100" Then
                G4EButton.BackColor = System.Drawing.Color.LightGreen
            ElseIf G4ETextBox.Text = "" Then
                G4EButton.BackColor = System.Drawing.Color.Empty
            ElseIf G4ETextBox.Text < "90" Then
                G4EButton.BackColor = System.Drawing.Color.LightPink
            ElseIf G4ETextBox.Text >= "90" Then
                G4EButton.BackColor = System.Drawing.Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - General Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads sub-element G5A, the last range in this group.
    ''' </summary>
    Private Sub G5AButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G5AButton.Click
        HideGeneralGrades()
        ' IDs 640 to 653 inclusive give 14 rows. This closes the unbroken run of IDs that began at
        ' 505 with G2E.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 640 And 653)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' Shows G5ATextBox and empties it, as every click handler here does for its own grade box.
        G5ATextBox.Visible = True
        G5ATextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    Private Sub G5AButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G5AButton.MouseHover
        Try
            ' Applies the yellow highlight in the same way as the other hover handlers, writing
            ' BackColor only when it is not yet yellow.
            If Not Me.G5AButton.BackColor.Equals(Color.Yellow) Then
                Me.G5AButton.BackColor = Color.Yellow
            End If
            ' Names the G5A sub-element in the title, using the button's caption after two spaces.
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " + G5AButton.Text
        Catch
        End Try
    End Sub

End Class
