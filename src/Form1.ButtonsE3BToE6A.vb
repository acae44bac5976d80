' Handles clicks and mouse movement for a run of Extra-section sub-element buttons on the main
' form, from E3B through E6A. A click loads that sub-element's questions: it points
' OleDbSelectCommand1 at a fixed ID range of Table1, empties and refills DataSet11, runs the
' form's shared page-setup helpers in a fixed order, and resets the answer tallies and that
' sub-element's text box. Hovering turns a button yellow and shows its caption in the window
' title. Leaving recolors the button from the text in its box and restores the plain title. Every
' handler works on the same command, dataset, tally boxes and menu items, so each click replaces
' whatever the previous sub-element loaded.
Imports System.Math
Imports System.Data.OleDb


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks the button color from E3BTextBox, testing in order. Exactly "100" gives light green.
    ''' Empty gives Color.Empty, so the button falls back to its default look. Any other text is
    ''' ordered against "90" as a string, character by character, not as a number: "85" is pink
    ''' because "8" sorts before "9", and "95" is green. The "100" test has to come first, because
    ''' as text "100" sorts before "90" and would otherwise land in the pink branch.
    ''' </summary>
    Private Sub E3BButton_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles E3BButton.MouseLeave
        ' The empty Catch below drops any exception. The color and title then stay as they were
        ' when it was thrown.
        Try
            If E3BTextBox.Text = "100" Then
                E3BButton.BackColor = Color.LightGreen
            ElseIf E3BTextBox.Text = "" Then
                E3BButton.BackColor = Color.Empty
            ElseIf E3BTextBox.Text < "90" Then
                E3BButton.BackColor = Color.LightPink
            ElseIf E3BTextBox.Text >= "90" Then
                E3BButton.BackColor = Color.LightGreen
            End If
            ' The title is reset after the color, giving back the plain section name without the
            ' sub-element caption that the hover handler added.
            Me.Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Loads sub-element E3C. Between is inclusive, so IDs 1051 to 1064 give at most 1064 - 1051 +
    ''' 1 = 14 questions.
    ''' </summary>
    Private Sub E3CButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles E3CButton.Click
        ' Runs before anything else in the handler, and before this sub-element's box is made
        ' visible further down.
        HideExtraGrades()
        ' Reset datagrid SQL Data
        OleDbSelectCommand1.CommandText = ("SELECT Table1.* From Table1 Where (ID Between 1051 And 1064)")
        ' Data adapter fill.
        DataSet11.Clear()
        ' DataSet11 was cleared just above, so the fill holds only this range. Fill adds rows to
        ' tables that already exist, so without the Clear the previous sub-element's questions
        ' would remain mixed in.
        OleDbDataAdapter1.Fill(DataSet11)
        ' The same three setup calls run in this same order, after the fill, in every click
        ' handler here.
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        ' Both tallies are blanked so counts from an earlier sub-element do not carry into this
        ' one.
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' Only this sub-element's box is shown and emptied. While it stays empty, the MouseLeave
        ' handler gives the button Color.Empty instead of a pass or fail color.
        E3CTextBox.Visible = True
        E3CTextBox.Text = ""
        ' Called after the tallies and the box are reset.
        QuestionCounter()
        ' Every click handler here leaves MenuItem6 enabled and MenuItem7 disabled, whatever state
        ' the menus were in before.
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub
    ''' <summary>
    ''' BackColor is only written when it is not already yellow, so repeated hover events do not
    ''' reassign it. The title gets the button's own caption after two spaces.
    ''' </summary>
    Private Sub E3CButton_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles E3CButton.MouseHover
        Try
            If Not E3CButton.BackColor.Equals(Color.Yellow) Then
                E3CButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E3CButton.Text
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same ordered tests as the other MouseLeave handlers, against E3CTextBox. Right after
    ''' E3CButton_Click blanks that box, leaving gives Color.Empty unless other code has filled the
    ''' box in.
    ''' </summary>
    Private Sub E3CButton_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles E3CButton.MouseLeave
        Try
            If E3CTextBox.Text = "100" Then
                E3CButton.BackColor = Color.LightGreen
            ElseIf E3CTextBox.Text = "" Then
                E3CButton.BackColor = Color.Empty
            ElseIf E3CTextBox.Text < "90" Then
                E3CButton.BackColor = Color.LightPink
            ElseIf E3CTextBox.Text >= "90" Then
                E3CButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads E4A from IDs 1065 to 1076, up to 12 questions. The range starts right after E3C's
    ''' 1064, so the ranges in this file sit end to end with no gap or overlap. Moving one bound
    ''' means moving its neighbor's too.
    ''' </summary>
    Private Sub E4AButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles E4AButton.Click
        HideExtraGrades()
        ' Reset datagrid SQL Data
        OleDbSelectCommand1.CommandText = ("SELECT Table1.* From Table1 Where (ID Between 1065 And 1076)")
        ' Data adapter fill.
        DataSet11.Clear()
        ' Replaces E3C's or any earlier rows, because the dataset was emptied first.
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E4ATextBox.Visible = True
        E4ATextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub
    ''' <summary>
    ''' The title is rebuilt from the fixed prefix each time rather than appended to, so repeated
    ''' hovers never stack captions.
    ''' </summary>
    Private Sub E4AButton_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles E4AButton.MouseHover
        Try
            If Not E4AButton.BackColor.Equals(Color.Yellow) Then
                E4AButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E4AButton.Text
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Only the exact text "100" matches the first test; "100.0" or " 100" fall through to the
    ''' string comparison against "90". E4ATextBox is read as text only, and nothing here parses it.
    ''' </summary>
    Private Sub E4AButton_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles E4AButton.MouseLeave
        Try
            If E4ATextBox.Text = "100" Then
                E4AButton.BackColor = Color.LightGreen
            ElseIf E4ATextBox.Text = "" Then
                E4AButton.BackColor = Color.Empty
            ElseIf E4ATextBox.Text < "90" Then
                E4AButton.BackColor = Color.LightPink
            ElseIf E4ATextBox.Text >= "90" Then
                E4AButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads E4B from IDs 1077 to 1093, up to 17 questions, starting one past E4A's upper bound.
    ''' </summary>
    Private Sub E4BButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles E4BButton.Click
        HideExtraGrades()
        ' Reset datagrid SQL Data
        OleDbSelectCommand1.CommandText = ("SELECT Table1.* From Table1 Where (ID Between 1077 And 1093)")
        ' Data adapter fill.
        DataSet11.Clear()
        ' The query text is a fixed string with no parameters, so each refill reads exactly the
        ' same range.
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E4BTextBox.Visible = True
        E4BTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub
    ''' <summary>
    ''' Writes the same yellow and title format as every other hover handler, using E4BButton's
    ''' caption.
    ''' </summary>
    Private Sub E4BButton_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles E4BButton.MouseHover
        Try
            If Not E4BButton.BackColor.Equals(Color.Yellow) Then
                E4BButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E4BButton.Text
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' E4BTextBox decides the color. An empty box clears it back to Color.Empty rather than leaving
    ''' the yellow from the hover.
    ''' </summary>
    Private Sub E4BButton_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles E4BButton.MouseLeave
        Try
            If E4BTextBox.Text = "100" Then
                E4BButton.BackColor = Color.LightGreen
            ElseIf E4BTextBox.Text = "" Then
                E4BButton.BackColor = Color.Empty
            ElseIf E4BTextBox.Text < "90" Then
                E4BButton.BackColor = Color.LightPink
            ElseIf E4BTextBox.Text >= "90" Then
                E4BButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads E4C from IDs 1094 to 1108, up to 15 questions.
    ''' </summary>
    Private Sub E4CButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles E4CButton.Click
        HideExtraGrades()
        ' Reset datagrid SQL Data
        OleDbSelectCommand1.CommandText = ("SELECT Table1.* From Table1 Where (ID Between 1094 And 1108)")
        ' Data adapter fill.
        DataSet11.Clear()
        ' Filled after the command text was set above, so this fill reads the E4C range.
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E4CTextBox.Visible = True
        E4CTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub
    ''' <summary>
    ''' Leaves E4CButton yellow until MouseLeave recolors it.
    ''' </summary>
    Private Sub E4CButton_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles E4CButton.MouseHover
        Try
            If Not E4CButton.BackColor.Equals(Color.Yellow) Then
                E4CButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E4CButton.Text
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' A box reading "100" takes the first branch. The later &gt;= "90" branch also yields light
    ''' green, so both routes give the same color.
    ''' </summary>
    Private Sub E4CButton_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles E4CButton.MouseLeave
        Try
            If E4CTextBox.Text = "100" Then
                E4CButton.BackColor = Color.LightGreen
            ElseIf E4CTextBox.Text = "" Then
                E4CButton.BackColor = Color.Empty
            ElseIf E4CTextBox.Text < "90" Then
                E4CButton.BackColor = Color.LightPink
            ElseIf E4CTextBox.Text >= "90" Then
                E4CButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads E4D from IDs 1109 to 1122, up to 14 questions.
    ''' </summary>
    Private Sub E4DButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles E4DButton.Click
        HideExtraGrades()
        ' Reset datagrid SQL Data
        OleDbSelectCommand1.CommandText = ("SELECT Table1.* From Table1 Where (ID Between 1109 And 1122)")
        ' Data adapter fill.
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' E4DTextBox is made visible here. The other sub-elements' boxes are not touched by this
        ' handler.
        E4DTextBox.Visible = True
        E4DTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub
    ''' <summary>
    ''' The caption shown comes from E4DButton.Text at hover time, so renaming the button's text
    ''' changes the title too.
    ''' </summary>
    Private Sub E4DButton_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles E4DButton.MouseHover
        Try
            If Not E4DButton.BackColor.Equals(Color.Yellow) Then
                E4DButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E4DButton.Text
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Each branch sets a color; text that matches none of the four tests leaves the yellow from
    ''' hovering in place.
    ''' </summary>
    Private Sub E4DButton_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles E4DButton.MouseLeave
        Try
            If E4DTextBox.Text = "100" Then
                E4DButton.BackColor = Color.LightGreen
            ElseIf E4DTextBox.Text = "" Then
                E4DButton.BackColor = Color.Empty
            ElseIf E4DTextBox.Text < "90" Then
                E4DButton.BackColor = Color.LightPink
            ElseIf E4DTextBox.Text >= "90" Then
                E4DButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads E4E from IDs 1123 to 1136, up to 14 questions.
    ''' </summary>
    Private Sub E4EButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles E4EButton.Click
        HideExtraGrades()
        ' Reset datagrid SQL Data
        OleDbSelectCommand1.CommandText = ("SELECT Table1.* From Table1 Where (ID Between 1123 And 1136)")
        ' Data adapter fill.
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' Emptied along with being shown, so a result from an earlier attempt at E4E is discarded
        ' on each click.
        E4ETextBox.Visible = True
        E4ETextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub
    ''' <summary>
    ''' Yellow marks the button under the pointer until MouseLeave repaints it from its box.
    ''' </summary>
    Private Sub E4EButton_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles E4EButton.MouseHover
        Try
            If Not E4EButton.BackColor.Equals(Color.Yellow) Then
                E4EButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E4EButton.Text
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' E4ETextBox is compared as text: "89" sorts before "90" and goes pink, while "92" goes green.
    ''' </summary>
    Private Sub E4EButton_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles E4EButton.MouseLeave
        Try
            If E4ETextBox.Text = "100" Then
                E4EButton.BackColor = Color.LightGreen
            ElseIf E4ETextBox.Text = "" Then
                E4EButton.BackColor = Color.Empty
            ElseIf E4ETextBox.Text < "90" Then
                E4EButton.BackColor = Color.LightPink
            ElseIf E4ETextBox.Text >= "90" Then
                E4EButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads E5A from IDs 1137 to 1153, up to 17 questions.
    ''' </summary>
    Private Sub E5AButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles E5AButton.Click
        HideExtraGrades()
        ' Reset datagrid SQL Data
        OleDbSelectCommand1.CommandText = ("SELECT Table1.* From Table1 Where (ID Between 1137 And 1153)")
        ' Data adapter fill.
        DataSet11.Clear()
        ' DataSet11 now holds only E5A's rows.
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E5ATextBox.Visible = True
        E5ATextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub
    ''' <summary>
    ''' Works with E5AButton_MouseLeave below, which undoes both the color and the title.
    ''' </summary>
    Private Sub E5AButton_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles E5AButton.MouseHover
        Try
            If Not E5AButton.BackColor.Equals(Color.Yellow) Then
                E5AButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E5AButton.Text
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same ordering rules. An empty E5ATextBox returns the button to Color.Empty, its default
    ''' look.
    ''' </summary>
    Private Sub E5AButton_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles E5AButton.MouseLeave
        Try
            If E5ATextBox.Text = "100" Then
                E5AButton.BackColor = Color.LightGreen
            ElseIf E5ATextBox.Text = "" Then
                E5AButton.BackColor = Color.Empty
            ElseIf E5ATextBox.Text < "90" Then
                E5AButton.BackColor = Color.LightPink
            ElseIf E5ATextBox.Text >= "90" Then
                E5AButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads E5B from IDs 1154 to 1166, up to 13 questions.
    ''' </summary>
    Private Sub E5BButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles E5BButton.Click
        HideExtraGrades()
        ' Reset datagrid SQL Data
        OleDbSelectCommand1.CommandText = ("SELECT Table1.* From Table1 Where (ID Between 1154 And 1166)")
        ' Data adapter fill.
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E5BTextBox.Visible = True
        E5BTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        ' MenuItem7 is turned off on every sub-element load. Nothing in this file turns it back
        ' on.
        MenuItem7.Enabled = False
    End Sub
    ''' <summary>
    ''' Puts "Sub-Element" and E5BButton's caption after the section name.
    ''' </summary>
    Private Sub E5BButton_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles E5BButton.MouseHover
        Try
            If Not E5BButton.BackColor.Equals(Color.Yellow) Then
                E5BButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E5BButton.Text
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' E5BTextBox text of "100" is matched exactly before the string ordering tests against "90"
    ''' run.
    ''' </summary>
    Private Sub E5BButton_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles E5BButton.MouseLeave
        Try
            If E5BTextBox.Text = "100" Then
                E5BButton.BackColor = Color.LightGreen
            ElseIf E5BTextBox.Text = "" Then
                E5BButton.BackColor = Color.Empty
            ElseIf E5BTextBox.Text < "90" Then
                E5BButton.BackColor = Color.LightPink
            ElseIf E5BTextBox.Text >= "90" Then
                E5BButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads E5C from IDs 1167 to 1189, up to 23 questions, the widest range in this file.
    ''' </summary>
    Private Sub E5CButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles E5CButton.Click
        HideExtraGrades()
        ' Reset datagrid SQL Data
        OleDbSelectCommand1.CommandText = ("SELECT Table1.* From Table1 Where (ID Between 1167 And 1189)")
        ' Data adapter fill.
        DataSet11.Clear()
        ' A larger fill than the other sub-elements' because of the wider range. It is still
        ' cleared first, so no earlier rows stay.
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E5CTextBox.Visible = True
        E5CTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub
    ''' <summary>
    ''' Yellow is set only when not already yellow.
    ''' </summary>
    Private Sub E5CButton_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles E5CButton.MouseHover
        Try
            If Not E5CButton.BackColor.Equals(Color.Yellow) Then
                E5CButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E5CButton.Text
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' E5CTextBox text below "90" in string order, such as "75", shows pink.
    ''' </summary>
    Private Sub E5CButton_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles E5CButton.MouseLeave
        Try
            If E5CTextBox.Text = "100" Then
                E5CButton.BackColor = Color.LightGreen
            ElseIf E5CTextBox.Text = "" Then
                E5CButton.BackColor = Color.Empty
            ElseIf E5CTextBox.Text < "90" Then
                E5CButton.BackColor = Color.LightPink
            ElseIf E5CTextBox.Text >= "90" Then
                E5CButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads E5D from IDs 1190 to 1208, up to 19 questions.
    ''' </summary>
    Private Sub E5DButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles E5DButton.Click
        HideExtraGrades()
        ' Reset datagrid SQL Data
        OleDbSelectCommand1.CommandText = ("SELECT Table1.* From Table1 Where (ID Between 1190 And 1208)")
        ' Data adapter fill.
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' Visible and blank after the click; the MouseLeave handler then gives E5DButton
        ' Color.Empty.
        E5DTextBox.Visible = True
        E5DTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub
    ''' <summary>
    ''' Rebuilds the title around E5DButton's caption each time it fires.
    ''' </summary>
    Private Sub E5DButton_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles E5DButton.MouseHover
        Try
            If Not E5DButton.BackColor.Equals(Color.Yellow) Then
                E5DButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E5DButton.Text
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' "90" itself passes the &gt;= "90" test and turns the button light green.
    ''' </summary>
    Private Sub E5DButton_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles E5DButton.MouseLeave
        Try
            If E5DTextBox.Text = "100" Then
                E5DButton.BackColor = Color.LightGreen
            ElseIf E5DTextBox.Text = "" Then
                E5DButton.BackColor = Color.Empty
            ElseIf E5DTextBox.Text < "90" Then
                E5DButton.BackColor = Color.LightPink
            ElseIf E5DTextBox.Text >= "90" Then
                E5DButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads E6A from IDs 1209 to 1226, up to 18 questions, starting one past E5D's 1208.
    ''' </summary>
    Private Sub E6AButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles E6AButton.Click
        HideExtraGrades()
        ' Reset datagrid SQL Data
        OleDbSelectCommand1.CommandText = ("SELECT Table1.* From Table1 Where (ID Between 1209 And 1226)")
        ' Data adapter fill.
        DataSet11.Clear()
        ' Follows the same clear-then-fill order as every other click handler.
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' E6ATextBox is shown and cleared for a fresh attempt.
        E6ATextBox.Visible = True
        E6ATextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub
    ''' <summary>
    ''' Same hover behavior as the others, using E6AButton's caption.
    ''' </summary>
    Private Sub E6AButton_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles E6AButton.MouseHover
        Try
            If Not E6AButton.BackColor.Equals(Color.Yellow) Then
                E6AButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E6AButton.Text
        Catch
        End Try
    End Sub
End Class
