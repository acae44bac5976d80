Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps the score text in G5ATextBox to a button colour when the pointer leaves. Exactly "100",
    ''' or text sorting at or after "90", gives light green; empty gives the default look; text
    ''' sorting before "90" gives light pink. Each MouseLeave handler below repeats this mapping for
    ''' its own box and button.
    ''' </summary>
    Private Sub G5AButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G5AButton.MouseLeave
        ' The empty Catch swallows any exception from the colour or caption step, so the handler
        ' returns silently and any assignment already made stays in place.
        Try
            ' Scores are compared as text, not as numbers, so "100" must be caught first. As text,
            ' "100" sorts below "90" because "1" comes before "9", so it would otherwise fall into
            ' the pink branch.
            If G5ATextBox.Text = "100" Then
                G5AButton.BackColor = Color.LightGreen
            ElseIf G5ATextBox.Text = "" Then
                ' Color.Empty drops the explicit colour, so the button goes back to its default
                ' look and the topic reads as untried.
                G5AButton.BackColor = Color.Empty
            ElseIf G5ATextBox.Text < "90" Then
                ' The comparison runs character by character: "89" is pink because '8' sorts
                ' before '9', and "9" is pink too because it is a prefix of "90" and so sorts
                ' first.
                G5AButton.BackColor = Color.LightPink
            ElseIf G5ATextBox.Text >= "90" Then
                ' Reached only when the text is not "100", not empty and not before "90", so this
                ' test always holds here and works as a final else; "95" and "90" both land in it.
                G5AButton.BackColor = Color.LightGreen
            End If

            ' Undoes the sub-element title set on hover.
            Text = "Ham Radio License Complete - General Section"

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Loads one topic's questions and blanks its score state. Each topic Click handler here runs
    ''' the same steps in the same order, and only the ID range and the score box differ, so a
    ''' change to the sequence must be copied into each.
    ''' </summary>
    Private Sub G5BButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G5BButton.Click
        ' Runs before this topic's grade box is made visible below, so whatever it hides, that box
        ' ends up shown.
        HideGeneralGrades()
        ' Between is inclusive at both ends, so 654 to 667 covers 14 IDs. The ranges on the topic
        ' buttons follow on without gaps or overlap, so changing one range means shifting its
        ' neighbours.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 654 And 667)"
        ' Fill adds rows to what the data set already holds, so the previous topic's questions
        ' must be cleared first or they would mix with these.
        DataSet11.Clear()
        ' The command text is replaced before this call, so a Fill that runs OleDbSelectCommand1
        ' loads IDs 654 to 667; with the assignment below Fill, the previous topic's range would
        ' be queried again.
        OleDbDataAdapter1.Fill(DataSet11)
        ' These calls follow Fill, so when they run DataSet11 already holds this topic's rows and
        ' nothing else.
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        ' Both answer tallies start blank for the new run.
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        G5BTextBox.Visible = True
        ' An empty score makes MouseLeave colour this button as untried until a new score is
        ' written.
        G5BTextBox.Text = ""
        ' QuestionCounter comes after the refill and after both tallies and the score box are
        ' blanked, so nothing from the previous run is left when it is called.
        QuestionCounter()
        ' Each topic Click here ends with MenuItem6 enabled and MenuItem7 disabled, whatever their
        ' earlier state.
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' MouseHover fires once the pointer rests on the button rather than on every move, so the
    ''' yellow highlight and longer caption appear after a short pause.
    ''' </summary>
    Private Sub G5BButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G5BButton.MouseHover
        ' Both statements share one Try, so if the colour check threw, the caption would keep its
        ' previous text.
        Try
            ' Hover always shows yellow whatever the score. MouseLeave restores the score colour
            ' afterwards.
            If Not G5BButton.BackColor.Equals(Color.Yellow) Then G5BButton.BackColor = Color.Yellow
            ' The two spaces before the button text are part of the title.
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " + G5BButton.Text

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Reads G5BTextBox, which G5BButton_Click blanks at the start of a run, so leaving the button
    ''' before a new score is written gives the default colour rather than the old result.
    ''' </summary>
    Private Sub G5BButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G5BButton.MouseLeave
        ' A failure while colouring G5BButton is swallowed here, leaving the hover yellow on the
        ' button.
        Try
            ' As in G5AButton_MouseLeave, the "100" and empty checks must stay ahead of the "< 90"
            ' text comparison.
            If G5BTextBox.Text = "100" Then
                G5BButton.BackColor = Color.LightGreen
            ElseIf G5BTextBox.Text = "" Then
                G5BButton.BackColor = Color.Empty
            ElseIf G5BTextBox.Text < "90" Then
                G5BButton.BackColor = Color.LightPink
            ElseIf G5BTextBox.Text >= "90" Then
                G5BButton.BackColor = Color.LightGreen
            End If

            ' Runs after whichever colour branch was taken, so the title reset does not depend on
            ' the score.
            Text = "Ham Radio License Complete - General Section"

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Same sequence as G5BButton_Click, with G5CTextBox as the score box that is shown and
    ''' blanked.
    ''' </summary>
    Private Sub G5CButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G5CButton.Click
        HideGeneralGrades()
        ' IDs 668 to 683 inclusive is 16 IDs, starting right after G5B's 667.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 668 And 683)"
        ' If G5B was the last topic loaded, without this Clear its 14 rows would stay beside these
        ' 16, leaving 30 questions in DataSet11.
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' Visible is set first, then Text, so the G5C box ends up shown and empty, with no earlier
        ' score left in it.
        G5CTextBox.Visible = True
        G5CTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' The caption is built from G5CButton.Text, so relabelling the button changes the title shown
    ''' here with no code change.
    ''' </summary>
    Private Sub G5CButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G5CButton.MouseHover
        Try
            If Not G5CButton.BackColor.Equals(Color.Yellow) Then G5CButton.BackColor = Color.Yellow
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " + G5CButton.Text
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Exactly "90" fails the "&lt; 90" test and passes "&gt;= 90", so a score of 90 counts as
    ''' green, the same as 100.
    ''' </summary>
    Private Sub G5CButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G5CButton.MouseLeave
        Try
            ' As in G5AButton_MouseLeave, the "100" and empty checks must stay ahead of the "< 90"
            ' text comparison.
            If G5CTextBox.Text = "100" Then
                G5CButton.BackColor = Color.LightGreen
            ElseIf G5CTextBox.Text = "" Then
                G5CButton.BackColor = Color.Empty
            ElseIf G5CTextBox.Text < "90" Then
                G5CButton.BackColor = Color.LightPink
            ElseIf G5CTextBox.Text >= "90" Then
                G5CButton.BackColor = Color.LightGreen
            End If

            Text = "Ham Radio License Complete - General Section"

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Starts a G6A run; G6ATextBox is the box this handler shows and blanks, and
    ''' G6AButton_MouseLeave later reads that same box to colour the button.
    ''' </summary>
    Private Sub G6AButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G6AButton.Click
        HideGeneralGrades()
        ' IDs 684 to 696 inclusive is 13 IDs.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 684 And 696)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        G6ATextBox.Visible = True
        G6ATextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' Yellow is applied even when the score is pink or green, so the score colour is hidden until
    ''' the pointer leaves and G6AButton_MouseLeave recomputes it.
    ''' </summary>
    Private Sub G6AButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G6AButton.MouseHover
        Try
            If Not G6AButton.BackColor.Equals(Color.Yellow) Then G6AButton.BackColor = Color.Yellow
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " + G6AButton.Text

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Worked cases for G6ATextBox: "75" gives pink, "92" gives green, "" gives the default colour
    ''' and "100" gives green through the first test.
    ''' </summary>
    Private Sub G6AButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G6AButton.MouseLeave
        Try
            ' As in G5AButton_MouseLeave, the "100" and empty checks must stay ahead of the "< 90"
            ' text comparison.
            If G6ATextBox.Text = "100" Then
                G6AButton.BackColor = Color.LightGreen
            ElseIf G6ATextBox.Text = "" Then
                G6AButton.BackColor = Color.Empty
            ElseIf G6ATextBox.Text < "90" Then
                G6AButton.BackColor = Color.LightPink
            ElseIf G6ATextBox.Text >= "90" Then
                G6AButton.BackColor = Color.LightGreen
            End If

            Text = "Ham Radio License Complete - General Section"

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Starts a G6B run; G6BTextBox is the box shown and blanked, and its old score is gone once
    ''' this handler returns.
    ''' </summary>
    Private Sub G6BButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G6BButton.Click
        HideGeneralGrades()
        ' IDs 697 to 712 inclusive is 16 IDs.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 697 And 712)"
        ' Between matches only IDs that exist in Table1, so if some of 697 to 712 are absent, Fill
        ' loads fewer than 16 rows; the Clear makes sure the count comes from this range alone.
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        G6BTextBox.Visible = True
        G6BTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    Private Sub G6BButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G6BButton.MouseHover
        Try
            If Not G6BButton.BackColor.Equals(Color.Yellow) Then G6BButton.BackColor = Color.Yellow
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " + G6BButton.Text
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Uses the shorter parameter syntax, but the Handles clause, not the parameter list, ties it
    ''' to G6BButton.MouseLeave, so it behaves like the other leave handlers.
    ''' </summary>
    Private Sub G6BButton_MouseLeave(sender As Object, e As EventArgs) Handles G6BButton.MouseLeave
        Try
            ' As in G5AButton_MouseLeave, the "100" and empty checks must stay ahead of the "< 90"
            ' text comparison.
            If G6BTextBox.Text = "100" Then
                G6BButton.BackColor = Color.LightGreen
            ElseIf G6BTextBox.Text = "" Then
                G6BButton.BackColor = Color.Empty
            ElseIf G6BTextBox.Text < "90" Then
                G6BButton.BackColor = Color.LightPink
            ElseIf G6BTextBox.Text >= "90" Then
                G6BButton.BackColor = Color.LightGreen
            End If

            Text = "Ham Radio License Complete - General Section"

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Starts a G6C run; like the others it leaves only G6CTextBox blanked and the two tallies
    ''' empty before QuestionCounter is called.
    ''' </summary>
    Private Sub G6CButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G6CButton.Click
        HideGeneralGrades()
        ' IDs 713 to 724 inclusive is 12 IDs.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 713 And 724)"
        ' If Table1 holds none of IDs 713 to 724, Fill adds no rows and DataSet11 stays empty
        ' after this Clear.
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        G6CTextBox.Visible = True
        G6CTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    Private Sub G6CButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G6CButton.MouseHover
        Try
            If Not G6CButton.BackColor.Equals(Color.Yellow) Then G6CButton.BackColor = Color.Yellow
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " + G6CButton.Text
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Colours G6CButton from G6CTextBox only; no other topic's score affects this button.
    ''' </summary>
    Private Sub G6CButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G6CButton.MouseLeave
        Try
            ' As in G5AButton_MouseLeave, the "100" and empty checks must stay ahead of the "< 90"
            ' text comparison.
            If G6CTextBox.Text = "100" Then
                G6CButton.BackColor = Color.LightGreen
            ElseIf G6CTextBox.Text = "" Then
                G6CButton.BackColor = Color.Empty
            ElseIf G6CTextBox.Text < "90" Then
                G6CButton.BackColor = Color.LightPink
            ElseIf G6CTextBox.Text >= "90" Then
                G6CButton.BackColor = Color.LightGreen
            End If

            Text = "Ham Radio License Complete - General Section"

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Starts a G7A run; at 24 rows it loads twice as many questions as G6C, G8A or G8B.
    ''' </summary>
    Private Sub G7AButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G7AButton.Click
        HideGeneralGrades()
        ' IDs 725 to 748 inclusive is 24 IDs, the widest range here.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 725 And 748)"
        DataSet11.Clear()
        ' After this Fill DataSet11 holds at most 24 rows, whatever size the previous batch had.
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        G7ATextBox.Visible = True
        G7ATextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' Sets the G7A caption from G7AButton.Text and turns the button yellow, leaving G7ATextBox
    ''' untouched.
    ''' </summary>
    Private Sub G7AButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G7AButton.MouseHover
        Try
            If Not G7AButton.BackColor.Equals(Color.Yellow) Then G7AButton.BackColor = Color.Yellow
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " + G7AButton.Text

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Only G7ATextBox.Text is read, so the colour follows whatever text the box holds at the
    ''' moment the pointer leaves.
    ''' </summary>
    Private Sub G7AButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G7AButton.MouseLeave
        Try
            ' As in G5AButton_MouseLeave, the "100" and empty checks must stay ahead of the "< 90"
            ' text comparison.
            If G7ATextBox.Text = "100" Then
                G7AButton.BackColor = Color.LightGreen
            ElseIf G7ATextBox.Text = "" Then
                G7AButton.BackColor = Color.Empty
            ElseIf G7ATextBox.Text < "90" Then
                G7AButton.BackColor = Color.LightPink
            ElseIf G7ATextBox.Text >= "90" Then
                G7AButton.BackColor = Color.LightGreen
            End If

            Text = "Ham Radio License Complete - General Section"

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Starts a G7B run of 14 rows, the same size as G5B and G9A.
    ''' </summary>
    Private Sub G7BButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G7BButton.Click
        HideGeneralGrades()
        ' IDs 749 to 762 inclusive is 14 IDs.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 749 And 762)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        G7BTextBox.Visible = True
        G7BTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    Private Sub G7BButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G7BButton.MouseHover
        Try
            If Not G7BButton.BackColor.Equals(Color.Yellow) Then G7BButton.BackColor = Color.Yellow
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " + G7BButton.Text

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Text such as "09" sorts before "90" and is coloured pink, the same result a numeric test
    ''' would give for 9.
    ''' </summary>
    Private Sub G7BButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G7BButton.MouseLeave
        Try
            ' As in G5AButton_MouseLeave, the "100" and empty checks must stay ahead of the "< 90"
            ' text comparison.
            If G7BTextBox.Text = "100" Then
                G7BButton.BackColor = Color.LightGreen
            ElseIf G7BTextBox.Text = "" Then
                G7BButton.BackColor = Color.Empty
            ElseIf G7BTextBox.Text < "90" Then
                G7BButton.BackColor = Color.LightPink
            ElseIf G7BTextBox.Text >= "90" Then
                G7BButton.BackColor = Color.LightGreen
            End If

            Text = "Ham Radio License Complete - General Section"

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Starts a G8A run; its 12 rows match G8B's count, and the two ranges sit next to each other,
    ''' 763 to 774 then 775 to 786.
    ''' </summary>
    Private Sub G8AButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G8AButton.Click
        HideGeneralGrades()
        ' IDs 763 to 774 inclusive is 12 IDs.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 763 And 774)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        G8ATextBox.Visible = True
        G8ATextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    Private Sub G8AButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G8AButton.MouseHover
        Try
            If Not G8AButton.BackColor.Equals(Color.Yellow) Then G8AButton.BackColor = Color.Yellow
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " + G8AButton.Text

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Because "" is tested before "&lt; 90", an empty G8ATextBox gives the default colour; tested
    ''' later it would sort before "90" and show pink, since empty text sorts before any other.
    ''' </summary>
    Private Sub G8AButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G8AButton.MouseLeave
        Try
            ' As in G5AButton_MouseLeave, the "100" and empty checks must stay ahead of the "< 90"
            ' text comparison.
            If G8ATextBox.Text = "100" Then
                G8AButton.BackColor = Color.LightGreen
            ElseIf G8ATextBox.Text = "" Then
                G8AButton.BackColor = Color.Empty
            ElseIf G8ATextBox.Text < "90" Then
                G8AButton.BackColor = Color.LightPink
            ElseIf G8ATextBox.Text >= "90" Then
                G8AButton.BackColor = Color.LightGreen
            End If

            Text = "Ham Radio License Complete - General Section"

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Starts a G8B run with G8BTextBox as the shown and blanked score box.
    ''' </summary>
    Private Sub G8BButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G8BButton.Click
        HideGeneralGrades()
        ' IDs 775 to 786 inclusive is 12 IDs.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 775 And 786)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        G8BTextBox.Visible = True
        G8BTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    Private Sub G8BButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G8BButton.MouseHover
        Try
            If Not G8BButton.BackColor.Equals(Color.Yellow) Then G8BButton.BackColor = Color.Yellow
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " + G8BButton.Text

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Pink needs text sorting before "90", so a two-digit score from "10" to "89" is pink and "90"
    ''' to "99" is green.
    ''' </summary>
    Private Sub G8BButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G8BButton.MouseLeave
        Try
            ' As in G5AButton_MouseLeave, the "100" and empty checks must stay ahead of the "< 90"
            ' text comparison.
            If G8BTextBox.Text = "100" Then
                G8BButton.BackColor = Color.LightGreen
            ElseIf G8BTextBox.Text = "" Then
                G8BButton.BackColor = Color.Empty
            ElseIf G8BTextBox.Text < "90" Then
                G8BButton.BackColor = Color.LightPink
            ElseIf G8BTextBox.Text >= "90" Then
                G8BButton.BackColor = Color.LightGreen
            End If

            Text = "Ham Radio License Complete - General Section"

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Starts a G9A run with G9ATextBox as the score box; its range ends at 800, one before G9B's.
    ''' </summary>
    Private Sub G9AButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G9AButton.Click
        HideGeneralGrades()
        ' IDs 787 to 800 inclusive is 14 IDs.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 787 And 800)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        G9ATextBox.Visible = True
        G9ATextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' As with the other hovers, only G9AButton changes colour; G9ATextBox is left untouched.
    ''' </summary>
    Private Sub G9AButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G9AButton.MouseHover
        Try
            If Not G9AButton.BackColor.Equals(Color.Yellow) Then G9AButton.BackColor = Color.Yellow
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " + G9AButton.Text
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Leaving resets the caption to the General title, so the Sub-Element caption lasts only while
    ''' the pointer is on G9AButton.
    ''' </summary>
    Private Sub G9AButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G9AButton.MouseLeave
        Try
            ' As in G5AButton_MouseLeave, the "100" and empty checks must stay ahead of the "< 90"
            ' text comparison.
            If G9ATextBox.Text = "100" Then
                G9AButton.BackColor = Color.LightGreen
            ElseIf G9ATextBox.Text = "" Then
                G9AButton.BackColor = Color.Empty
            ElseIf G9ATextBox.Text < "90" Then
                G9AButton.BackColor = Color.LightPink
            ElseIf G9ATextBox.Text >= "90" Then
                G9AButton.BackColor = Color.LightGreen
            End If

            Text = "Ham Radio License Complete - General Section"

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' The Click handlers from G5BButton to here cover IDs 654 to 811 without gaps, 158 IDs in all,
    ''' matching the sum 14+16+13+16+12+24+14+12+12+14+11.
    ''' </summary>
    Private Sub G9BButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G9BButton.Click
        HideGeneralGrades()
        ' IDs 801 to 811 inclusive is 11 IDs, the last range in this chain.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 801 And 811)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        G9BTextBox.Visible = True
        G9BTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' G9BButton_MouseLeave later restores the score colour and the short caption replaced here.
    ''' </summary>
    Private Sub G9BButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G9BButton.MouseHover
        Try
            If Not G9BButton.BackColor.Equals(Color.Yellow) Then G9BButton.BackColor = Color.Yellow
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " + G9BButton.Text

        Catch
        End Try
    End Sub

End Class
