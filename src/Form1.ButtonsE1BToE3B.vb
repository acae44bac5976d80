' Handles the mouse events of the Extra section's sub-element buttons from E1B through E3B. Each
' click handler runs the same fixed sequence. It hides the grades, reloads DataSet11 with one
' contiguous block of question IDs, rebuilds the test page, clears the answer tallies, shows and
' empties that button's grade text box, recounts the questions and switches MenuItem6 on and
' MenuItem7 off. Hover paints a button yellow and adds its caption to the window title. Leave
' repaints the button from the text in its paired grade text box and restores the plain section
' title. The ID blocks follow one another without gaps or overlaps, from 900 for E1C up to 1050
' for E3B.
Imports System.Drawing.Drawing2D
Imports System.ComponentModel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "General Section"

#Region "Extra Section"


#Region "Exame Questions"

    ''' <summary>
    ''' Recolors E1BButton from the text in E1BTextBox when the pointer leaves, replacing any hover
    ''' highlight. The text box is the only state this handler reads. Any exception inside the Try
    ''' is discarded, and the handler simply returns.
    ''' </summary>
    Private Sub E1BButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E1BButton.MouseLeave
        'if leave button depress it again.
        Try


            ' These tests compare strings, not numbers, so their order matters. "100" is checked
            ' first because as text it sorts below "90" and would otherwise turn pink. Worked
            ' cases: "85" < "90" gives LightPink, "95" >= "90" gives LightGreen, and "9" sorts
            ' below "90" (it is a shorter prefix), so it also gives LightPink.
            If E1BTextBox.Text = "100" Then

                E1BButton.BackColor = Color.LightGreen
            ElseIf E1BTextBox.Text = "" Then
                ' An empty box means no grade yet, which is the state a click leaves it in.
                ' Color.Empty drops the custom color, so the button shows its default background.
                E1BButton.BackColor = Color.Empty
            ElseIf E1BTextBox.Text < "90" Then
                E1BButton.BackColor = Color.LightPink
            ElseIf E1BTextBox.Text >= "90" Then
                ' For any non-empty text, either the < test or the >= test holds, so one branch
                ' always assigns a color.
                E1BButton.BackColor = Color.LightGreen
            End If


            ' The title is reset after the color is set, so no hover caption stays once the
            ' pointer has gone.
            Me.Text = "Ham Radio License Complete - Extra Section"

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Starts the E1C question run. The steps must stay in this order: hide grades, clear and
    ''' reload the data, lay out the page, reset the tallies and the grade box, then count the
    ''' questions.
    ''' </summary>
    Private Sub E1CButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E1CButton.Click

        ' The grades are hidden before the new question set is loaded, so the previous results are
        ' not left on screen.
        HideExtraGrades()


        ' Between is inclusive at both ends, so this block covers IDs 900 through 909, which is up
        ' to ten questions.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 900 And 909)"
        ' Fill adds rows to tables that already hold data, so the dataset is cleared first.
        ' Without this, the previous sub-element's questions would remain alongside the new ones.
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        ' The layout calls come only after Fill, so the page is built around the newly loaded
        ' rows.
        SetProgramResolution()
        ShowExtraTestPage()

        TextBoxLocate()

        ' Both answer tallies start empty for each new run of questions.
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""

        ' The grade box is shown but emptied, so leaving this button now takes the Color.Empty
        ' branch until a score is written into the box.
        E1CTextBox.Visible = True
        E1CTextBox.Text = ""

        ' The counter runs after the data is loaded and the tallies are cleared.
        QuestionCounter()

        ' Each click turns MenuItem6 on and MenuItem7 off. Nothing in this file switches them
        ' back.
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

        'seeave tests button disabled until finished.

    End Sub

    ''' <summary>
    ''' Highlights the button and names its sub-element in the window title while the pointer rests
    ''' on it.
    ''' </summary>
    Private Sub E1CButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E1CButton.MouseHover
        Try
            ' Yellow is assigned only when the button is not already yellow, so repeated hover
            ' events leave the color alone.
            If E1CButton.BackColor.Equals(Color.Yellow) = False Then

                E1CButton.BackColor = Color.Yellow
            End If

            ' The button caption is appended after two spaces. The leave handler sets the title
            ' back without it.
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " + E1CButton.Text
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Same grading colors as the other leave handlers, driven here by E1CTextBox.
    ''' </summary>
    Private Sub E1CButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E1CButton.MouseLeave
        'if leave button depress it again.
        Try


            ' "100" must be matched exactly before the string comparisons. As text it is less than
            ' "90" and would fall into the pink branch.
            If E1CTextBox.Text = "100" Then

                E1CButton.BackColor = Color.LightGreen
            ElseIf E1CTextBox.Text = "" Then
                E1CButton.BackColor = Color.Empty
            ElseIf E1CTextBox.Text < "90" Then
                E1CButton.BackColor = Color.LightPink
            ElseIf E1CTextBox.Text >= "90" Then
                E1CButton.BackColor = Color.LightGreen
            End If


            Me.Text = "Ham Radio License Complete - Extra Section"

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same setup as E1C. Only the ID range and the grade box differ.
    ''' </summary>
    Private Sub E1DButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E1DButton.Click

        HideExtraGrades()

        ' 910 to 921 inclusive is twelve IDs, starting one past E1C's last ID.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 910 And 921)"

        ' Cleared first for the same reason as in every click handler here: Fill would otherwise
        ' keep the earlier rows.
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()

        ShowExtraTestPage()

        TextBoxLocate()

        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""

        ' E1DTextBox is the box that E1DButton's leave handler reads, so emptying it resets the
        ' button to its default color on the next leave.
        E1DTextBox.Visible = True
        E1DTextBox.Text = ""

        QuestionCounter()

        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

        'seeave tests button disabled until finished.

    End Sub
    Private Sub E1DButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E1DButton.MouseHover
        Try
            ' The check skips the assignment when the button is already yellow.
            If E1DButton.BackColor.Equals(Color.Yellow) = False Then

                E1DButton.BackColor = Color.Yellow
            End If

            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " + E1DButton.Text
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Recolors E1DButton from E1DTextBox and restores the section title.
    ''' </summary>
    Private Sub E1DButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E1DButton.MouseLeave
        'if leave button depress it again.
        Try


            ' For example, "89" gives LightPink, "90" gives LightGreen and "" gives Color.Empty.
            If E1DTextBox.Text = "100" Then

                E1DButton.BackColor = Color.LightGreen
            ElseIf E1DTextBox.Text = "" Then
                E1DButton.BackColor = Color.Empty
            ElseIf E1DTextBox.Text < "90" Then
                E1DButton.BackColor = Color.LightPink
            ElseIf E1DTextBox.Text >= "90" Then
                E1DButton.BackColor = Color.LightGreen
            End If


            Me.Text = "Ham Radio License Complete - Extra Section"

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Loads the E1E block with the same ordered setup steps as the other click handlers.
    ''' </summary>
    Private Sub E1EButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E1EButton.Click

        HideExtraGrades()

        ' 922 to 941 inclusive is twenty IDs, starting right after E1D's last ID, 921.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 922 And 941)"


        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()

        ShowExtraTestPage()

        TextBoxLocate()

        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""

        ' After this line the grade box holds an empty string, which the leave handler maps to
        ' Color.Empty.
        E1ETextBox.Visible = True
        E1ETextBox.Text = ""

        QuestionCounter()

        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

        'seeave tests button disabled until finished.

    End Sub

    Private Sub E1EButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E1EButton.MouseHover
        Try
            ' Hover only raises the highlight. The leave handler decides the lasting color.
            If E1EButton.BackColor.Equals(Color.Yellow) = False Then

                E1EButton.BackColor = Color.Yellow
            End If

            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " + E1EButton.Text
        Catch
        End Try

    End Sub

    Private Sub E1EButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E1EButton.MouseLeave
        'if leave button depress it again.
        Try


            ' Because the comparison is textual, "100" reaches green only through this exact-match
            ' test.
            If E1ETextBox.Text = "100" Then

                E1EButton.BackColor = Color.LightGreen
            ElseIf E1ETextBox.Text = "" Then
                E1EButton.BackColor = Color.Empty
            ElseIf E1ETextBox.Text < "90" Then
                E1EButton.BackColor = Color.LightPink
            ElseIf E1ETextBox.Text >= "90" Then
                E1EButton.BackColor = Color.LightGreen
            End If


            Me.Text = "Ham Radio License Complete - Extra Section"

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Loads the E1F block. The order is the same: clear, fill, then lay out the page.
    ''' </summary>
    Private Sub E1FButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E1FButton.Click

        HideExtraGrades()

        ' 942 to 958 inclusive is seventeen IDs.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 942 And 958)"

        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()


        ShowExtraTestPage()

        TextBoxLocate()

        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""

        ' E1FTextBox is paired with E1FButton's leave handler.
        E1FTextBox.Visible = True
        E1FTextBox.Text = ""

        QuestionCounter()

        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

        'seeave tests button disabled until finished.

    End Sub
    Private Sub E1FButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E1FButton.MouseHover
        Try
            ' The highlight is set only when the button is not already yellow.
            If E1FButton.BackColor.Equals(Color.Yellow) = False Then

                E1FButton.BackColor = Color.Yellow
            End If

            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " + E1FButton.Text
        Catch
        End Try

    End Sub

    Private Sub E1FButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E1FButton.MouseLeave
        'if leave button depress it again.
        Try


            ' As in the other leave handlers: exact "100", then empty, then below or at least "90"
            ' by string order.
            If E1FTextBox.Text = "100" Then

                E1FButton.BackColor = Color.LightGreen
            ElseIf E1FTextBox.Text = "" Then
                E1FButton.BackColor = Color.Empty
            ElseIf E1FTextBox.Text < "90" Then
                E1FButton.BackColor = Color.LightPink
            ElseIf E1FTextBox.Text >= "90" Then
                E1FButton.BackColor = Color.LightGreen
            End If


            Me.Text = "Ham Radio License Complete - Extra Section"

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Loads the first E2 block with the same ordered setup steps.
    ''' </summary>
    Private Sub E2AButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E2AButton.Click

        HideExtraGrades()

        ' 959 to 972 inclusive is fourteen IDs. The E2 block starts right after E1F's last ID,
        ' 958.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 959 And 972)"

        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)

        SetProgramResolution()

        ShowExtraTestPage()

        TextBoxLocate()

        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""

        ' The grade box is emptied so that this button's leave handler shows the default color
        ' until a grade is written.
        E2ATextBox.Visible = True
        E2ATextBox.Text = ""

        QuestionCounter()

        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

        'seeave tests button disabled until finished.

    End Sub
    Private Sub E2AButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E2AButton.MouseHover
        Try
            ' The highlight is set only when the button is not already yellow.
            If E2AButton.BackColor.Equals(Color.Yellow) = False Then

                E2AButton.BackColor = Color.Yellow
            End If

            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " + E2AButton.Text
        Catch
        End Try

    End Sub

    Private Sub E2AButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E2AButton.MouseLeave
        'if leave button depress it again.
        Try


            ' A two-digit grade such as "75" sorts below "90" and gives LightPink.
            If E2ATextBox.Text = "100" Then

                E2AButton.BackColor = Color.LightGreen
            ElseIf E2ATextBox.Text = "" Then
                E2AButton.BackColor = Color.Empty
            ElseIf E2ATextBox.Text < "90" Then
                E2AButton.BackColor = Color.LightPink
            ElseIf E2ATextBox.Text >= "90" Then
                E2AButton.BackColor = Color.LightGreen
            End If


            Me.Text = "Ham Radio License Complete - Extra Section"

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Loads the E2B block. The dataset is cleared before it is filled, as in every click handler
    ''' here.
    ''' </summary>
    Private Sub E2BButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E2BButton.Click

        HideExtraGrades()

        ' 973 to 993 inclusive is twenty-one IDs, the largest block in this file.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 973 And 993)"

        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)

        SetProgramResolution()

        ShowExtraTestPage()

        TextBoxLocate()

        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""

        ' E2BTextBox is paired with E2BButton's leave handler.
        E2BTextBox.Visible = True
        E2BTextBox.Text = ""

        QuestionCounter()

        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

        'seeave tests button disabled until finished.

    End Sub
    Private Sub E2BButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E2BButton.MouseHover
        Try
            ' The highlight is set only when the button is not already yellow.
            If E2BButton.BackColor.Equals(Color.Yellow) = False Then

                E2BButton.BackColor = Color.Yellow
            End If

            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " + E2BButton.Text
        Catch
        End Try

    End Sub

    Private Sub E2BButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E2BButton.MouseLeave
        'if leave button depress it again.
        Try


            ' "100" is tested before the string comparisons, because as text it sorts below "90".
            If E2BTextBox.Text = "100" Then

                E2BButton.BackColor = Color.LightGreen
            ElseIf E2BTextBox.Text = "" Then
                E2BButton.BackColor = Color.Empty
            ElseIf E2BTextBox.Text < "90" Then
                E2BButton.BackColor = Color.LightPink
            ElseIf E2BTextBox.Text >= "90" Then
                E2BButton.BackColor = Color.LightGreen
            End If


            Me.Text = "Ham Radio License Complete - Extra Section"

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Loads the E2C block with the same ordered setup steps.
    ''' </summary>
    Private Sub E2CButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E2CButton.Click

        HideExtraGrades()

        ' 994 to 1005 inclusive is twelve IDs.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 994 And 1005)"

        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)

        SetProgramResolution()

        ShowExtraTestPage()

        TextBoxLocate()

        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""

        ' The emptied box makes the next leave restore the default color.
        E2CTextBox.Visible = True
        E2CTextBox.Text = ""

        QuestionCounter()

        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

        'seeave tests button disabled until finished.

    End Sub
    Private Sub E2CButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E2CButton.MouseHover
        Try
            ' The highlight is set only when the button is not already yellow.
            If E2CButton.BackColor.Equals(Color.Yellow) = False Then

                E2CButton.BackColor = Color.Yellow
            End If

            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " + E2CButton.Text
        Catch
        End Try

    End Sub
    Private Sub E2CButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E2CButton.MouseLeave
        'if leave button depress it again.
        Try


            ' A single-digit grade such as "7" sorts below "90" as text and gives LightPink.
            If E2CTextBox.Text = "100" Then

                E2CButton.BackColor = Color.LightGreen
            ElseIf E2CTextBox.Text = "" Then
                E2CButton.BackColor = Color.Empty
            ElseIf E2CTextBox.Text < "90" Then
                E2CButton.BackColor = Color.LightPink
            ElseIf E2CTextBox.Text >= "90" Then
                E2CButton.BackColor = Color.LightGreen
            End If


            Me.Text = "Ham Radio License Complete - Extra Section"

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Loads the E2D block with the same ordered setup steps.
    ''' </summary>
    Private Sub E2DButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E2DButton.Click

        HideExtraGrades()

        ' 1006 to 1016 inclusive is eleven IDs.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1006 And 1016)"

        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)


        SetProgramResolution()

        ShowExtraTestPage()

        TextBoxLocate()

        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""

        ' E2DTextBox is paired with E2DButton's leave handler.
        E2DTextBox.Visible = True
        E2DTextBox.Text = ""

        QuestionCounter()

        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

        'seeave tests button disabled until finished.

    End Sub
    Private Sub E2DButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E2DButton.MouseHover
        Try
            ' The highlight is set only when the button is not already yellow.
            If E2DButton.BackColor.Equals(Color.Yellow) = False Then

                E2DButton.BackColor = Color.Yellow
            End If

            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " + E2DButton.Text
        Catch
        End Try

    End Sub

    Private Sub E2DButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E2DButton.MouseLeave
        'if leave button depress it again.
        Try


            ' One of the two comparison branches always applies to non-empty text, so the color is
            ' always reset here.
            If E2DTextBox.Text = "100" Then

                E2DButton.BackColor = Color.LightGreen
            ElseIf E2DTextBox.Text = "" Then
                E2DButton.BackColor = Color.Empty
            ElseIf E2DTextBox.Text < "90" Then
                E2DButton.BackColor = Color.LightPink
            ElseIf E2DTextBox.Text >= "90" Then
                E2DButton.BackColor = Color.LightGreen
            End If


            Me.Text = "Ham Radio License Complete - Extra Section"

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Loads the E2E block with the same ordered setup steps.
    ''' </summary>
    Private Sub E2EButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E2EButton.Click

        HideExtraGrades()

        ' 1017 to 1028 inclusive is twelve IDs.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1017 And 1028)"


        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()


        ShowExtraTestPage()

        TextBoxLocate()

        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""

        ' Emptying the box resets this button's leave color to the default.
        E2ETextBox.Visible = True
        E2ETextBox.Text = ""

        QuestionCounter()

        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

        'seeave tests button disabled until finished.

    End Sub
    Private Sub E2EButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E2EButton.MouseHover
        Try
            ' The highlight is set only when the button is not already yellow.
            If E2EButton.BackColor.Equals(Color.Yellow) = False Then

                E2EButton.BackColor = Color.Yellow
            End If

            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " + E2EButton.Text
        Catch
        End Try

    End Sub

    Private Sub E2EButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E2EButton.MouseLeave
        'if leave button depress it again.
        Try


            ' For example, "92" is at least "90" as text and gives LightGreen.
            If E2ETextBox.Text = "100" Then

                E2EButton.BackColor = Color.LightGreen
            ElseIf E2ETextBox.Text = "" Then
                E2EButton.BackColor = Color.Empty
            ElseIf E2ETextBox.Text < "90" Then
                E2EButton.BackColor = Color.LightPink
            ElseIf E2ETextBox.Text >= "90" Then
                E2EButton.BackColor = Color.LightGreen
            End If


            Me.Text = "Ham Radio License Complete - Extra Section"

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Loads the first E3 block with the same ordered setup steps.
    ''' </summary>
    Private Sub E3AButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E3AButton.Click

        HideExtraGrades()

        ' 1029 to 1039 inclusive is eleven IDs, starting right after E2E's last ID, 1028.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1029 And 1039)"


        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)


        SetProgramResolution()

        ShowExtraTestPage()

        TextBoxLocate()

        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""

        ' E3ATextBox is paired with E3AButton's leave handler.
        E3ATextBox.Visible = True
        E3ATextBox.Text = ""

        QuestionCounter()

        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

        'seeave tests button disabled until finished.

    End Sub
    Private Sub E3AButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E3AButton.MouseHover
        Try
            ' The highlight is set only when the button is not already yellow.
            If E3AButton.BackColor.Equals(Color.Yellow) = False Then

                E3AButton.BackColor = Color.Yellow
            End If

            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " + E3AButton.Text
        Catch
        End Try

    End Sub

    Private Sub E3AButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E3AButton.MouseLeave
        'if leave button depress it again.
        Try


            ' The exact "100" test comes first. After that, the string tests split the text at
            ' "90".
            If E3ATextBox.Text = "100" Then

                E3AButton.BackColor = Color.LightGreen
            ElseIf E3ATextBox.Text = "" Then
                E3AButton.BackColor = Color.Empty
            ElseIf E3ATextBox.Text < "90" Then
                E3AButton.BackColor = Color.LightPink
            ElseIf E3ATextBox.Text >= "90" Then
                E3AButton.BackColor = Color.LightGreen
            End If


            Me.Text = "Ham Radio License Complete - Extra Section"

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Loads the E3B block with the same ordered setup steps.
    ''' </summary>
    Private Sub E3BButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E3BButton.Click

        HideExtraGrades()

        ' 1040 to 1050 inclusive is eleven IDs, the last block in this file.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1040 And 1050)"


        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)


        SetProgramResolution()

        ShowExtraTestPage()

        TextBoxLocate()

        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""

        ' After this line E3BTextBox holds an empty string.
        E3BTextBox.Visible = True
        E3BTextBox.Text = ""

        QuestionCounter()

        MenuItem6.Enabled = True
        ' As in every click handler here, MenuItem7 stays off after the run starts.
        MenuItem7.Enabled = False

        'seeave tests button disabled until finished.

    End Sub
    Private Sub E3BButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E3BButton.MouseHover
        Try
            ' The highlight is set only when the button is not already yellow.
            If E3BButton.BackColor.Equals(Color.Yellow) = False Then

                E3BButton.BackColor = Color.Yellow
            End If

            ' The caption is appended after two spaces to the section title.
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " + E3BButton.Text
        Catch
        End Try

    End Sub


#End Region

#End Region

#End Region

End Class
