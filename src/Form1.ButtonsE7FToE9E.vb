' Each Extra-section sub-element button here gets up to three handlers: a click that loads a
' fixed, inclusive ID range of Table1 rows into DataSet11 and opens the test page, a hover that
' turns the button yellow and puts the button's text in the window title, and a leave that
' restores the plain title and colours the button from its own score text box. All click handlers
' share one command, adapter and dataset, so each click replaces whatever the previous click
' loaded. The score box that a click empties and shows is the same box the matching leave handler
' reads. So a freshly opened sub-element's button shows no pass or fail colour until text is
' written into that box.
Option Explicit On
Imports System.Data.OleDb
Imports System.IO.Ports

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Restores the plain section title and colours E7FButton from E7FTextBox. The box text is
    ''' compared as a string, not a number, so the order of the branches decides the result. Because
    ''' the Catch is empty, an exception ends the handler with no message and leaves the title
    ''' unchanged.
    ''' </summary>
    Private Sub E7FButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E7FButton.MouseLeave
        Try
            ' This test comes first because a string comparison puts "100" below "90": its first
            ' character '1' sorts before '9'. Without this branch a score of 100 would fall into
            ' the pink case.
            If E7FTextBox.Text = "100" Then
                E7FButton.BackColor = Color.LightGreen
            ElseIf E7FTextBox.Text = "" Then
                E7FButton.BackColor = Color.Empty
            ElseIf E7FTextBox.Text < "90" Then
                E7FButton.BackColor = Color.LightPink
            ElseIf E7FTextBox.Text >= "90" Then
                E7FButton.BackColor = Color.LightGreen
            End If
            ' Drops the " - Sub-Element" suffix that the hover handlers add to the title.
            Me.Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Opens sub-element E7G. It reloads DataSet11 with this sub-element's rows, lays out the test
    ''' page, clears both tallies and sets the menu state.
    ''' </summary>
    Private Sub E7GButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E7GButton.Click
        ' HideExtraGrades runs before E7GTextBox is made visible further down, so that box stays
        ' shown whatever HideExtraGrades hides.
        HideExtraGrades()
        ' BETWEEN includes both ends, so 1390 to 1406 spans 1406 − 1390 + 1 = 17 IDs.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1390 And 1406)"
        ' The dataset is cleared first because Fill adds to the rows already there. Without this,
        ' the previous sub-element's rows would stay mixed in with the new ones.
        DataSet11.Clear()
        ' The query text is replaced just above, before Fill runs, so the page setup and
        ' QuestionCounter below both come after the new rows are in DataSet11.
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        ' Both tallies start empty for the newly loaded sub-element.
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' The box is shown and emptied, so E7GButton_MouseLeave reads "" and clears the button
        ' colour until a score is written here.
        E7GTextBox.Visible = True
        E7GTextBox.Text = ""
        ' QuestionCounter is called last among the data steps, after the fill and the page layout.
        QuestionCounter()
        ' Every sub-element click leaves MenuItem6 enabled and MenuItem7 disabled.
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub
    ''' <summary>
    ''' Highlights E7GButton while the pointer rests on it and appends its text to the title, after
    ''' two spaces.
    ''' </summary>
    Private Sub E7GButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E7GButton.MouseHover
        Try
            ' The Equals check skips the assignment when the button is already yellow.
            If Not E7GButton.BackColor.Equals(Color.Yellow) Then
                E7GButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E7GButton.Text
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Applies the same string-based colouring rules as the E7F leave handler, reading E7GTextBox.
    ''' </summary>
    Private Sub E7GButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E7GButton.MouseLeave
        Try
            ' "100" must stay ahead of the "<" test, since as text it sorts below "90".
            If E7GTextBox.Text = "100" Then
                E7GButton.BackColor = Color.LightGreen
            ElseIf E7GTextBox.Text = "" Then
                E7GButton.BackColor = Color.Empty
            ElseIf E7GTextBox.Text < "90" Then
                E7GButton.BackColor = Color.LightPink
            ElseIf E7GTextBox.Text >= "90" Then
                E7GButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same load sequence as E7G, with E7H's ID range and score box.
    ''' </summary>
    Private Sub E7HButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E7HButton.Click
        HideExtraGrades()
        ' The range 1407 to 1426 covers 20 IDs and starts directly after the E7G range ends at
        ' 1406.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1407 And 1426)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' E7HTextBox is the box that E7HButton_MouseLeave reads for its colour.
        E7HTextBox.Visible = True
        E7HTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub
    ''' <summary>
    ''' The title keeps this button's text until the leave handler resets it.
    ''' </summary>
    Private Sub E7HButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E7HButton.MouseHover
        Try
            If Not E7HButton.BackColor.Equals(Color.Yellow) Then
                E7HButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E7HButton.Text
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Colours E7HButton from E7HTextBox. For example, "89" turns pink and "90" turns green.
    ''' </summary>
    Private Sub E7HButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E7HButton.MouseLeave
        Try
            If E7HTextBox.Text = "100" Then
                E7HButton.BackColor = Color.LightGreen
            ElseIf E7HTextBox.Text = "" Then
                E7HButton.BackColor = Color.Empty
            ElseIf E7HTextBox.Text < "90" Then
                E7HButton.BackColor = Color.LightPink
            ElseIf E7HTextBox.Text >= "90" Then
                E7HButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Opens E8A, replacing any rows loaded by an earlier click.
    ''' </summary>
    Private Sub E8AButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E8AButton.Click
        HideExtraGrades()
        ' The range 1427 to 1441 covers 15 IDs.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1427 And 1441)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' Only E8ATextBox is made visible here, after HideExtraGrades has run.
        E8ATextBox.Visible = True
        E8ATextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub
    Private Sub E8AButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E8AButton.MouseHover
        Try
            If Not E8AButton.BackColor.Equals(Color.Yellow) Then
                E8AButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E8AButton.Text
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same rules for E8A. An empty E8ATextBox clears the colour rather than marking a
    ''' fail.
    ''' </summary>
    Private Sub E8AButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E8AButton.MouseLeave
        Try
            If E8ATextBox.Text = "100" Then
                E8AButton.BackColor = Color.LightGreen
            ElseIf E8ATextBox.Text = "" Then
                E8AButton.BackColor = Color.Empty
            ElseIf E8ATextBox.Text < "90" Then
                E8AButton.BackColor = Color.LightPink
            ElseIf E8ATextBox.Text >= "90" Then
                E8AButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Opens E8B.
    ''' </summary>
    Private Sub E8BButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E8BButton.Click
        HideExtraGrades()
        ' The range 1442 to 1454 covers 13 IDs.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1442 And 1454)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E8BTextBox.Visible = True
        E8BTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub
    Private Sub E8BButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E8BButton.MouseHover
        Try
            If Not E8BButton.BackColor.Equals(Color.Yellow) Then
                E8BButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E8BButton.Text
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' For E8BTextBox, "100" matches the first branch exactly. "99" is not below "90" and ends
    ''' green.
    ''' </summary>
    Private Sub E8BButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E8BButton.MouseLeave
        Try
            If E8BTextBox.Text = "100" Then
                E8BButton.BackColor = Color.LightGreen
            ElseIf E8BTextBox.Text = "" Then
                E8BButton.BackColor = Color.Empty
            ElseIf E8BTextBox.Text < "90" Then
                E8BButton.BackColor = Color.LightPink
            ElseIf E8BTextBox.Text >= "90" Then
                E8BButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Opens E8C.
    ''' </summary>
    Private Sub E8CButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E8CButton.Click
        HideExtraGrades()
        ' The range 1455 to 1469 covers 15 IDs.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1455 And 1469)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E8CTextBox.Visible = True
        E8CTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub
    Private Sub E8CButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E8CButton.MouseHover
        Try
            If Not E8CButton.BackColor.Equals(Color.Yellow) Then
                E8CButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E8CButton.Text
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' For E8C, "70" sorts below "90" and turns the button pink.
    ''' </summary>
    Private Sub E8CButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E8CButton.MouseLeave
        Try
            If E8CTextBox.Text = "100" Then
                E8CButton.BackColor = Color.LightGreen
            ElseIf E8CTextBox.Text = "" Then
                E8CButton.BackColor = Color.Empty
            ElseIf E8CTextBox.Text < "90" Then
                E8CButton.BackColor = Color.LightPink
            ElseIf E8CTextBox.Text >= "90" Then
                E8CButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Opens E8D.
    ''' </summary>
    Private Sub E8DButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E8DButton.Click
        HideExtraGrades()
        ' The range 1470 to 1488 covers 19 IDs.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1470 And 1488)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E8DTextBox.Visible = True
        E8DTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub
    Private Sub E8DButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E8DButton.MouseHover
        Try
            If Not E8DButton.BackColor.Equals(Color.Yellow) Then
                E8DButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E8DButton.Text
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same rules for E8D. The empty-string test comes before "&lt;", because "" would
    ''' also sort below "90".
    ''' </summary>
    Private Sub E8DButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E8DButton.MouseLeave
        Try
            If E8DTextBox.Text = "100" Then
                E8DButton.BackColor = Color.LightGreen
            ElseIf E8DTextBox.Text = "" Then
                E8DButton.BackColor = Color.Empty
            ElseIf E8DTextBox.Text < "90" Then
                E8DButton.BackColor = Color.LightPink
            ElseIf E8DTextBox.Text >= "90" Then
                E8DButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Opens E9A.
    ''' </summary>
    Private Sub E9AButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E9AButton.Click
        HideExtraGrades()
        ' The range 1489 to 1504 covers 16 IDs.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1489 And 1504)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E9ATextBox.Visible = True
        E9ATextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub
    Private Sub E9AButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E9AButton.MouseHover
        Try
            If Not E9AButton.BackColor.Equals(Color.Yellow) Then
                E9AButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E9AButton.Text
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' For E9A, "9" turns pink because it sorts below "90" as a shorter prefix.
    ''' </summary>
    Private Sub E9AButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E9AButton.MouseLeave
        Try
            If E9ATextBox.Text = "100" Then
                E9AButton.BackColor = Color.LightGreen
            ElseIf E9ATextBox.Text = "" Then
                E9AButton.BackColor = Color.Empty
            ElseIf E9ATextBox.Text < "90" Then
                E9AButton.BackColor = Color.LightPink
            ElseIf E9ATextBox.Text >= "90" Then
                E9AButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Opens E9B.
    ''' </summary>
    Private Sub E9BButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E9BButton.Click
        HideExtraGrades()
        ' The range 1505 to 1519 covers 15 IDs.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1505 And 1519)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E9BTextBox.Visible = True
        E9BTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub
    Private Sub E9BButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E9BButton.MouseHover
        Try
            If Not E9BButton.BackColor.Equals(Color.Yellow) Then
                E9BButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E9BButton.Text
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same colouring rules, reading E9BTextBox.
    ''' </summary>
    Private Sub E9BButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E9BButton.MouseLeave
        Try
            If E9BTextBox.Text = "100" Then
                E9BButton.BackColor = Color.LightGreen
            ElseIf E9BTextBox.Text = "" Then
                E9BButton.BackColor = Color.Empty
            ElseIf E9BTextBox.Text < "90" Then
                E9BButton.BackColor = Color.LightPink
            ElseIf E9BTextBox.Text >= "90" Then
                E9BButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Opens E9C.
    ''' </summary>
    Private Sub E9CButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E9CButton.Click
        HideExtraGrades()
        ' The range 1520 to 1536 covers 17 IDs.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1520 And 1536)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E9CTextBox.Visible = True
        E9CTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub
    Private Sub E9CButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E9CButton.MouseHover
        Try
            If Not E9CButton.BackColor.Equals(Color.Yellow) Then
                E9CButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E9CButton.Text
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same rules for E9C. "91" is not below "90" and ends green.
    ''' </summary>
    Private Sub E9CButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E9CButton.MouseLeave
        Try
            If E9CTextBox.Text = "100" Then
                E9CButton.BackColor = Color.LightGreen
            ElseIf E9CTextBox.Text = "" Then
                E9CButton.BackColor = Color.Empty
            ElseIf E9CTextBox.Text < "90" Then
                E9CButton.BackColor = Color.LightPink
            ElseIf E9CTextBox.Text >= "90" Then
                E9CButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Opens E9D.
    ''' </summary>
    Private Sub E9DButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E9DButton.Click
        HideExtraGrades()
        ' The range 1537 to 1551 covers 15 IDs.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1537 And 1551)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E9DTextBox.Visible = True
        E9DTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub
    Private Sub E9DButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E9DButton.MouseHover
        Try
            If Not E9DButton.BackColor.Equals(Color.Yellow) Then
                E9DButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E9DButton.Text
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same colouring rules, reading E9DTextBox.
    ''' </summary>
    Private Sub E9DButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E9DButton.MouseLeave
        Try
            If E9DTextBox.Text = "100" Then
                E9DButton.BackColor = Color.LightGreen
            ElseIf E9DTextBox.Text = "" Then
                E9DButton.BackColor = Color.Empty
            ElseIf E9DTextBox.Text < "90" Then
                E9DButton.BackColor = Color.LightPink
            ElseIf E9DTextBox.Text >= "90" Then
                E9DButton.BackColor = Color.LightGreen
            End If
            Me.Text = "Ham Radio License Complete - Extra Section"
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Opens E9E, the last sub-element in this part of the form.
    ''' </summary>
    Private Sub E9EButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E9EButton.Click
        HideExtraGrades()
        ' The range 1552 to 1564 covers 13 IDs. The eleven ranges here run from 1390 to 1564 with
        ' no gap or overlap, 175 IDs in all.
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1552 And 1564)"
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E9ETextBox.Visible = True
        E9ETextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub
    ''' <summary>
    ''' Highlights E9EButton and appends its text to the title after two spaces, as the other hover
    ''' handlers do.
    ''' </summary>
    Private Sub E9EButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E9EButton.MouseHover
        Try
            If Not E9EButton.BackColor.Equals(Color.Yellow) Then
                E9EButton.BackColor = Color.Yellow
            End If
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E9EButton.Text
        Catch
        End Try
    End Sub

End Class
