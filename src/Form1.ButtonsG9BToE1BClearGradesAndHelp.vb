' Handles sub-element buttons for part of the General and Extra sections, the menu commands that
' wipe one class's grades, and several help commands. Each sub-element Click handler hides the
' grade panel, points the shared select command at a fixed range of Table1 question IDs, refills
' DataSet11 through OleDbDataAdapter1, calls the form's page-setup helpers, and blanks that
' sub-element's score box. Hover and leave handlers work as a pair: hover paints the button yellow
' and names the sub-element in the caption, and leave repaints it from the score in the matching
' text box and restores the section caption. The clear-grades commands blank every score box of
' one class only after a Yes in a warning box, then call GetTextBoxColors. The help commands open
' a local page, build read-only text dialogs at run time, or hand a web or mail address to the
' shell.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses the button color from the score text left in G9BTextBox: green for a full or passing
    ''' score, pink below the threshold, and no color when no score exists yet; all tests compare
    ''' text, not numbers.
    ''' </summary>
    Private Sub G9BButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G9BButton.MouseLeave
        Try
            ' "100" is tested first because, compared as text, it sorts before "90" ('1' is below
            ' '9') and would otherwise fall into the pink branch.
            If G9BTextBox.Text = "100" Then
                G9BButton.BackColor = Color.LightGreen
            ElseIf G9BTextBox.Text = "" Then
                ' Color.Empty drops the custom back color, so a sub-element with no score shows
                ' the button's default look.
                G9BButton.BackColor = Color.Empty
            ElseIf G9BTextBox.Text < "90" Then
                ' Example: "85" sorts below "90" character by character and turns the button light
                ' pink, while "95" fails this test and reaches the green branch.
                G9BButton.BackColor = Color.LightPink
            ElseIf G9BTextBox.Text >= "90" Then
                ' After the "<" test fails, this ">=" test holds for every remaining non-empty
                ' text, such as "90" or "95".
                G9BButton.BackColor = Color.LightGreen
            End If

            ' Puts back the section caption that the hover handler extended with the sub-element
            ' name.
            Me.Text = "Ham Radio License Complete - General Section"

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Opens the General test page for this sub-element; the same sequence appears in each
    ''' sub-element Click handler, with only the ID range and score box changing.
    ''' </summary>
    Private Sub G9CButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles G9CButton.Click
        HideGeneralGrades()
        ' BETWEEN includes both bounds, so IDs 812 to 832 give 21 questions; G9D starts at 833, so
        ' neighbouring sub-elements share no question.
        Me.OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 812 And 832)"
        ' Fill adds rows to what the dataset already holds, so clearing first keeps questions from
        ' the previously opened sub-element out of this run.
        Me.DataSet11.Clear()
        Me.OleDbDataAdapter1.Fill(Me.DataSet11)
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        ' The correct and wrong answer counters start blank for the new run.
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' Showing and emptying the score box means that until a new score is written, the leave
        ' handler reads "" and gives the button no color.
        G9CTextBox.Visible = True
        G9CTextBox.Text = ""
        ' QuestionCounter runs only after the dataset has been refilled and the answer boxes
        ' reset.
        QuestionCounter()
        ' MenuItem6 is switched on and MenuItem7 off while a test page is open; the grade-view
        ' handlers below switch MenuItem6 off again.
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub

    ''' <summary>
    ''' Marks the button under the mouse in yellow, assigning the color only when it is not yellow
    ''' already.
    ''' </summary>
    Private Sub G9CButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G9CButton.MouseHover
        Try
            If G9CButton.BackColor.Equals(Color.Yellow) = False Then
                G9CButton.BackColor = Color.Yellow
            End If

            ' The caption gains the button's own text after the section name, so it names
            ' whichever sub-element the mouse is over.
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " & G9CButton.Text

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Uses the same rules as the G9B handler but reads G9CTextBox: "100" green, "" no color, below
    ''' "90" as text pink, anything else green.
    ''' </summary>
    Private Sub G9CButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G9CButton.MouseLeave
        Try
            If G9CTextBox.Text = "100" Then
                G9CButton.BackColor = Color.LightGreen
            ElseIf G9CTextBox.Text = "" Then
                G9CButton.BackColor = Color.Empty
            ElseIf G9CTextBox.Text < "90" Then
                G9CButton.BackColor = Color.LightPink
            ElseIf G9CTextBox.Text >= "90" Then
                G9CButton.BackColor = Color.LightGreen
            End If

            Me.Text = "Ham Radio License Complete - General Section"

        Catch

        End Try

    End Sub


    ''' <summary>
    ''' G9D follows the G9C sequence with its own ID range and score box.
    ''' </summary>
    Private Sub G9DButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles G9DButton.Click
        HideGeneralGrades()
        ' IDs 833 to 844 inclusive give 12 questions, starting right after G9C's 832.
        Me.OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 833 And 844)"
        Me.DataSet11.Clear()
        Me.OleDbDataAdapter1.Fill(Me.DataSet11)
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' Blanking G9DTextBox here is what makes the G9D button lose its color on the next mouse
        ' leave.
        G9DTextBox.Visible = True
        G9DTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' Same hover behavior as G9C, naming G9D in the caption.
    ''' </summary>
    Private Sub G9DButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G9DButton.MouseHover
        Try
            If G9DButton.BackColor.Equals(Color.Yellow) = False Then
                G9DButton.BackColor = Color.Yellow
            End If

            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " & G9DButton.Text

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Colors the G9D button from G9DTextBox with the same text comparisons, "100" checked before
    ''' "&lt; 90".
    ''' </summary>
    Private Sub G9DButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G9DButton.MouseLeave
        Try
            If G9DTextBox.Text = "100" Then
                G9DButton.BackColor = Color.LightGreen
            ElseIf G9DTextBox.Text = "" Then
                G9DButton.BackColor = Color.Empty
            ElseIf G9DTextBox.Text < "90" Then
                G9DButton.BackColor = Color.LightPink
            ElseIf G9DTextBox.Text >= "90" Then
                G9DButton.BackColor = Color.LightGreen
            End If

            Me.Text = "Ham Radio License Complete - General Section"

        Catch

        End Try

    End Sub


    ''' <summary>
    ''' Opens the General test page for G0A.
    ''' </summary>
    Private Sub G0AButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles G0AButton.Click
        HideGeneralGrades()
        ' IDs 845 to 859 inclusive give 15 questions, continuing from G9D's 844.
        Me.OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 845 And 859)"
        Me.DataSet11.Clear()
        Me.OleDbDataAdapter1.Fill(Me.DataSet11)
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        G0ATextBox.Visible = True
        G0ATextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' Same hover behavior as the other General buttons, naming G0A.
    ''' </summary>
    Private Sub G0AButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G0AButton.MouseHover
        Try
            If G0AButton.BackColor.Equals(Color.Yellow) = False Then
                G0AButton.BackColor = Color.Yellow
            End If

            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " & G0AButton.Text

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Colors the G0A button from G0ATextBox by the same score rules.
    ''' </summary>
    Private Sub G0AButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G0AButton.MouseLeave
        Try
            If G0ATextBox.Text = "100" Then
                G0AButton.BackColor = Color.LightGreen
            ElseIf G0ATextBox.Text = "" Then
                G0AButton.BackColor = Color.Empty
            ElseIf G0ATextBox.Text < "90" Then
                G0AButton.BackColor = Color.LightPink
            ElseIf G0ATextBox.Text >= "90" Then
                G0AButton.BackColor = Color.LightGreen
            End If

            Me.Text = "Ham Radio License Complete - General Section"

        Catch

        End Try

    End Sub


    ''' <summary>
    ''' Opens the General test page for G0B.
    ''' </summary>
    Private Sub G0BButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles G0BButton.Click
        HideGeneralGrades()
        ' IDs 860 to 873 inclusive give 14 questions; the Extra section's E1A range picks up at
        ' 874.
        Me.OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 860 And 873)"
        Me.DataSet11.Clear()
        Me.OleDbDataAdapter1.Fill(Me.DataSet11)
        SetProgramResolution()
        ShowGeneralTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        G0BTextBox.Visible = True
        G0BTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' Same hover behavior, naming G0B.
    ''' </summary>
    Private Sub G0BButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G0BButton.MouseHover
        Try
            If G0BButton.BackColor.Equals(Color.Yellow) = False Then
                G0BButton.BackColor = Color.Yellow
            End If

            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " & G0BButton.Text

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Colors the G0B button from G0BTextBox by the same score rules.
    ''' </summary>
    Private Sub G0BButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G0BButton.MouseLeave
        Try
            If G0BTextBox.Text = "100" Then
                G0BButton.BackColor = Color.LightGreen
            ElseIf G0BTextBox.Text = "" Then
                G0BButton.BackColor = Color.Empty
            ElseIf G0BTextBox.Text < "90" Then
                G0BButton.BackColor = Color.LightPink
            ElseIf G0BTextBox.Text >= "90" Then
                G0BButton.BackColor = Color.LightGreen
            End If

            Me.Text = "Ham Radio License Complete - General Section"

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Wipes all 35 Technician score boxes, T1A through T0C, but only after the user confirms in a
    ''' warning box.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        Dim Message As String
        Dim Style As MsgBoxStyle
        Dim Title As String
        Dim Response As MsgBoxResult

        ' Chr(13) & Chr(10) is a CR LF line break, and the extra vbLf adds one more line feed
        ' before the question text.
        Message = "You are about to clear all previous test grades" & Chr(13) & Chr(10) & vbLf
        Message = Message + "are you sure you want to continue?"
        ' The flags are combined by addition: Critical shows the stop icon, YesNo limits the
        ' answers, and DefaultButton2 makes No the default, so pressing Enter leaves the grades
        ' untouched.
        Style = MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2
        Title = "Warning"
        Response = MsgBox(Message, Style, Title)
        ' Any answer other than Yes leaves every box as it was.
        If Response = MsgBoxResult.Yes Then
            T1ATextBox.Text = ""
            T1BTextBox.Text = ""
            T1CTextBox.Text = ""
            T1DTextBox.Text = ""

            T2ATextBox.Text = ""
            T2BTextBox.Text = ""
            T2CTextBox.Text = ""
            T2DTextBox.Text = ""

            T3ATextBox.Text = ""
            T3BTextBox.Text = ""
            T3CTextBox.Text = ""
            T3DTextBox.Text = ""

            T4ATextBox.Text = ""
            T4BTextBox.Text = ""
            T4CTextBox.Text = ""
            T4DTextBox.Text = ""
            T4ETextBox.Text = ""

            T5ATextBox.Text = ""
            T5BTextBox.Text = ""
            T5CTextBox.Text = ""
            T5DTextBox.Text = ""

            T6ATextBox.Text = ""
            T6BTextBox.Text = ""
            T6CTextBox.Text = ""

            T7ATextBox.Text = ""
            T7BTextBox.Text = ""

            T8ATextBox.Text = ""
            T8BTextBox.Text = ""
            T8CTextBox.Text = ""

            T9ATextBox.Text = ""
            T9BTextBox.Text = ""
            T9CTextBox.Text = ""

            T0ATextBox.Text = ""
            T0BTextBox.Text = ""
            T0CTextBox.Text = ""

        End If
        ' GetTextBoxColors runs on both paths, whether the boxes were cleared or left alone.
        GetTextBoxColors()
    End Sub

    ''' <summary>
    ''' Same confirmation flow as the Technician command, wiping the 35 General score boxes, G1A
    ''' through G0B.
    ''' </summary>
    Private Sub MenuItem9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
        Dim Message As String
        Dim Style As MsgBoxStyle
        Dim Title As String
        Dim Response As MsgBoxResult

        Message = "You are about to clear all previous test grades" & Chr(13) & Chr(10) & vbLf
        Message = Message + "are you sure you want to continue?"
        Style = MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2
        Title = "Warning"
        Response = MsgBox(Message, Style, Title)
        If Response = MsgBoxResult.Yes Then
            G1ATextBox.Text = ""
            G1BTextBox.Text = ""
            G1CTextBox.Text = ""
            G1DTextBox.Text = ""
            G1ETextBox.Text = ""

            G2ATextBox.Text = ""
            G2BTextBox.Text = ""
            G2CTextBox.Text = ""
            G2DTextBox.Text = ""
            G2ETextBox.Text = ""
            G2FTextBox.Text = ""

            G3ATextBox.Text = ""
            G3BTextBox.Text = ""
            G3CTextBox.Text = ""

            G4ATextBox.Text = ""
            G4BTextBox.Text = ""
            G4CTextBox.Text = ""
            G4DTextBox.Text = ""
            G4ETextBox.Text = ""

            G5ATextBox.Text = ""
            G5BTextBox.Text = ""
            G5CTextBox.Text = ""

            G6ATextBox.Text = ""
            G6BTextBox.Text = ""
            G6CTextBox.Text = ""

            G7ATextBox.Text = ""
            G7BTextBox.Text = ""

            G8ATextBox.Text = ""
            G8BTextBox.Text = ""

            ' G9B, G9C, G9D, G0A and G0B are the boxes read by the leave handlers above, so after
            ' clearing, those buttons lose their color on the next mouse leave.
            G9ATextBox.Text = ""
            G9BTextBox.Text = ""
            G9CTextBox.Text = ""
            G9DTextBox.Text = ""

            G0ATextBox.Text = ""
            G0BTextBox.Text = ""

        End If
        GetTextBoxColors()
    End Sub

    ''' <summary>
    ''' Same confirmation flow again, wiping the 50 Extra score boxes, E1A through E0A.
    ''' </summary>
    Private Sub MenuItem10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim Message As String
        Dim Style As MsgBoxStyle
        Dim Title As String
        Dim Response As MsgBoxResult

        Message = "You are about to clear all previous test grades" & Chr(13) & Chr(10) & vbLf
        Message = Message + "are you sure you want to continue?"
        Style = MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2
        Title = "Warning"
        Response = MsgBox(Message, Style, Title)
        If Response = MsgBoxResult.Yes Then
            ' E1A and E1B are the boxes read by the E1A leave handler below and the E1B score
            ' logic.
            E1ATextBox.Text = ""
            E1BTextBox.Text = ""
            E1CTextBox.Text = ""
            E1DTextBox.Text = ""
            E1ETextBox.Text = ""
            E1FTextBox.Text = ""

            E2ATextBox.Text = ""
            E2BTextBox.Text = ""
            E2CTextBox.Text = ""
            E2DTextBox.Text = ""
            E2ETextBox.Text = ""

            E3ATextBox.Text = ""
            E3BTextBox.Text = ""
            E3CTextBox.Text = ""

            E4ATextBox.Text = ""
            E4BTextBox.Text = ""
            E4CTextBox.Text = ""
            E4DTextBox.Text = ""
            E4ETextBox.Text = ""

            E5ATextBox.Text = ""
            E5BTextBox.Text = ""
            E5CTextBox.Text = ""
            E5DTextBox.Text = ""

            E6ATextBox.Text = ""
            E6BTextBox.Text = ""
            E6CTextBox.Text = ""
            E6DTextBox.Text = ""
            E6ETextBox.Text = ""
            E6FTextBox.Text = ""

            E7ATextBox.Text = ""
            E7BTextBox.Text = ""
            E7CTextBox.Text = ""
            E7DTextBox.Text = ""
            E7ETextBox.Text = ""
            E7FTextBox.Text = ""
            E7GTextBox.Text = ""
            E7HTextBox.Text = ""

            E8ATextBox.Text = ""
            E8BTextBox.Text = ""
            E8CTextBox.Text = ""
            E8DTextBox.Text = ""

            E9ATextBox.Text = ""
            E9BTextBox.Text = ""
            E9CTextBox.Text = ""
            E9DTextBox.Text = ""
            E9ETextBox.Text = ""
            E9FTextBox.Text = ""
            E9GTextBox.Text = ""
            E9HTextBox.Text = ""

            E0ATextBox.Text = ""


        End If
        GetTextBoxColors()
    End Sub

    ''' <summary>
    ''' Switches the grade view to Technician: its panel is shown and recolored, the General and
    ''' Extra panels are hidden, and MenuItem6 is turned off, undoing what the sub-element Click
    ''' handlers set.
    ''' </summary>
    Private Sub MenuItem14_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ShowTechnicianGrades()
        GetTextBoxColors()
        HideGeneralGrades()
        HideExtraGrades()
        MenuItem6.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern for the General grades, hiding the Technician and Extra panels.
    ''' </summary>
    Private Sub MenuItem29_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ShowGeneralGrades()
        GetTextBoxColors()
        HideTechnicianGrades()
        HideExtraGrades()
        MenuItem6.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern for the Extra grades, hiding the Technician and General panels.
    ''' </summary>
    Private Sub MenuItem30_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ShowExtraGrades()
        GetTextBoxColors()
        HideTechnicianGrades()
        HideGeneralGrades()
        MenuItem6.Enabled = False

    End Sub

    ''' <summary>
    ''' Opens a local regulations page stored in a CFR folder beside the running executable.
    ''' </summary>
    Private Sub MenuItem15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem15.Click
        Try
            Dim fileName As String = "title_47"
            Dim asm As Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly
            ' The folder comes from the executing assembly's location, so the lookup does not
            ' depend on the current working directory.
            Dim path As String = IO.Path.GetDirectoryName(asm.Location)
            ' For an install folder <dir>, the target is <dir>\CFR\title_47.htm; Process.Start
            ' opens it with whatever program is registered for .htm files.
            Process.Start(path & "\CFR\" & fileName & ".htm")
        Catch

            ' Any exception from building the path or starting the process lands here and is
            ' reported as a missing CFR file.
            Dim x As String = "   The program could not find the CFR file." & Chr(13) & Chr(10)
            x = x & "You must reinstall the program to view the CFR."
            MessageBox.Show(x, "Warning", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a modal dialog at run time that lists the question-pool facts for the three license
    ''' classes.
    ''' </summary>
    Private Sub MenuItem20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem20.Click
        Dim ScheduleForm As New Form
        Dim Textbox1 As New TextBox
        ScheduleForm.Text = "Question Pool Schedule"
        ScheduleForm.HelpButton = False
        ' A fixed border with no maximize or minimize box keeps the dialog at the 500 by 300 size
        ' set below.
        ScheduleForm.FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D
        ScheduleForm.MaximizeBox = False
        ScheduleForm.MinimizeBox = False
        ScheduleForm.StartPosition = FormStartPosition.CenterScreen
        ScheduleForm.Size = New Size(500, 300)
        ScheduleForm.Controls.Add(Textbox1)
        ' The text is one string joined with CR LF pairs; runs of two or three pairs make the
        ' blank lines between the three pool sections.
        Textbox1.Text = "Technician Class Question Pool, " & " Element 2" & Chr(13) & Chr(10) & Chr(13) & Chr(10) _
        & "There are 392 questions in this question pool. There are no graphics files required for this " _
        & "question pool. This question pool became effective for examinations given on or after " _
        & "July 1, 2006  and was revised February 23, 2007 to reflect changes to the new " _
        & "licensing requirements. This question pool is valid until June 30, 2010" _
        & Chr(13) & Chr(10) & Chr(13) & Chr(10) & Chr(13) & Chr(10) _
        & "General Class Question Pool, " & " Element 3" & Chr(13) & Chr(10) & Chr(13) & Chr(10) _
        & "There are 484 questions in this question pool. There is 1 graphics file required for this " _
        & "question pool. This question pool became effective for examinations given on or after " _
        & "July 1, 2007  and was revised February 23, 2007 to reflect changes to the new " _
        & "licensing requirements. This question pool is valid until June 30, 2011" _
        & Chr(13) & Chr(10) & Chr(13) & Chr(10) & Chr(13) & Chr(10) _
        & "Extra Class Question Pool, " & " Element 4" & Chr(13) & Chr(10) & Chr(13) & Chr(10) _
        & "There are 738 questions in this question pool.  There are 12 graphics files required for " _
        & "this question pool. This question pool became effective for examinations given on or after " _
        & "July 1, 2008. This question pool is valid until June 30, 2012" _
        & Chr(13) & Chr(10) & Chr(13) & Chr(10) & ""

        Textbox1.WordWrap = True
        Textbox1.BackColor = Color.White
        Textbox1.ForeColor = Color.Black
        Textbox1.Location = New Point(10, 10)
        Textbox1.BorderStyle = BorderStyle.None
        ' ReadOnly together with TabStop off makes the box a display-only text area that Tab never
        ' lands on.
        Textbox1.ReadOnly = True
        Textbox1.Visible = True
        ' The vertical scroll bar reaches text that does not fit in the 250-pixel-high box.
        Textbox1.ScrollBars = ScrollBars.Vertical
        ' Multiline must be on for the CR LF breaks, word wrap and scroll bar to take effect.
        Textbox1.Multiline = True
        Textbox1.TabStop = False
        ' CType(0, Byte) fills the gdiCharSet argument of this Font constructor.
        Textbox1.Font = New Font("Courier New", 10, FontStyle.Regular, GraphicsUnit.Point, _
            CType(0, Byte))
        Textbox1.Size = New Size(480, 250)
        ' ShowDialog blocks until the user closes the dialog, so the form and the font are
        ' released only after it is gone.
        ScheduleForm.ShowDialog()
        ScheduleForm.Dispose()
        Textbox1.Font.Dispose()
    End Sub

    ''' <summary>
    ''' Builds an About dialog the same way as the schedule dialog, with a 12-point font, a 5-pixel
    ''' margin and no scroll bar.
    ''' </summary>
    Private Sub MenuItem24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Dim AboutHRLC As New Form
        Dim Textbox1 As New TextBox
        AboutHRLC.Text = "About Ham Radio License Complete"
        AboutHRLC.HelpButton = False
        AboutHRLC.FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D
        AboutHRLC.MaximizeBox = False
        AboutHRLC.MinimizeBox = False
        AboutHRLC.StartPosition = FormStartPosition.CenterScreen
        AboutHRLC.Size = New Size(500, 300)
        AboutHRLC.Controls.Add(Textbox1)
        Textbox1.Text = "Ham Radio License Complete" & Chr(13) & Chr(10) & "Version 1.5" & Chr(13) & Chr(10) _
        & Chr(13) & Chr(10) & "Copyright ©  2008  Contoso Corp." & Chr(13) & Chr(10) _
        & "All Rights Reserved" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Warning: This computer program " _
        & "is protected by copyright law and international treaties. Unauthorized reproduction or distribution of this " _
        & "program, or any portion of it, may result in severe civil and criminal penalties, and will be " _
        & "prosecuted to the maximum extent possible under the law."
        Textbox1.WordWrap = True
        Textbox1.BackColor = Color.White
        Textbox1.ForeColor = Color.Black
        Textbox1.Location = New Point(5, 5)
        Textbox1.BorderStyle = BorderStyle.None
        Textbox1.ReadOnly = True
        Textbox1.Visible = True
        Textbox1.Multiline = True
        Textbox1.TabStop = False
        Textbox1.Font = New Font("Courier New", 12, FontStyle.Regular, GraphicsUnit.Point, _
            CType(0, Byte))
        Textbox1.Size = New Size(480, 260)
        ' Modal, like the schedule dialog; disposal follows once it closes.
        AboutHRLC.ShowDialog()
        AboutHRLC.Dispose()
        Textbox1.Font.Dispose()


    End Sub

    ''' <summary>
    ''' Hands a web address to the shell, which opens it in the default browser.
    ''' </summary>
    Private Sub MenuItem25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem25.Click
        Process.Start("http://www.contoso.example")
    End Sub

    ''' <summary>
    ''' A mailto address makes the shell open the default mail program with a new message to the
    ''' support address.
    ''' </summary>
    Private Sub MenuItem26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Process.Start("mailto:support@contoso.example")
    End Sub


    ''' <summary>
    ''' Opens the Extra test page for E1A, using HideExtraGrades and ShowExtraTestPage where the
    ''' General handlers use their General counterparts.
    ''' </summary>
    Private Sub E1AButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E1AButton.Click
        HideExtraGrades()
        ' IDs 874 to 886 inclusive give 13 questions, continuing right after G0B's 873.
        Me.OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 874 And 886)"
        Me.DataSet11.Clear()
        Me.OleDbDataAdapter1.Fill(Me.DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' Blanking E1ATextBox gives the E1A button no color on the next leave until a new score
        ' arrives.
        E1ATextBox.Visible = True
        E1ATextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub


    ''' <summary>
    ''' Hover for the Extra section, so the caption names the Extra section before the sub-element
    ''' text.
    ''' </summary>
    Private Sub E1AButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E1AButton.MouseHover
        Try
            If E1AButton.BackColor.Equals(Color.Yellow) = False Then
                E1AButton.BackColor = Color.Yellow
            End If

            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E1AButton.Text

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Colors the E1A button from E1ATextBox by the same text rules, then restores the Extra
    ''' section caption.
    ''' </summary>
    Private Sub E1AButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles E1AButton.MouseLeave
        Try
            If E1ATextBox.Text = "100" Then
                E1AButton.BackColor = Color.LightGreen
            ElseIf E1ATextBox.Text = "" Then
                E1AButton.BackColor = Color.Empty
            ElseIf E1ATextBox.Text < "90" Then
                E1AButton.BackColor = Color.LightPink
            ElseIf E1ATextBox.Text >= "90" Then
                E1AButton.BackColor = Color.LightGreen
            End If

            Me.Text = "Ham Radio License Complete - Extra Section"

        Catch

        End Try

    End Sub


    ''' <summary>
    ''' Opens the Extra test page for E1B.
    ''' </summary>
    Private Sub E1BButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E1BButton.Click
        HideExtraGrades()
        ' IDs 887 to 899 inclusive give 13 questions, continuing from E1A's 886.
        Me.OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 887 And 899)"
        Me.DataSet11.Clear()
        Me.OleDbDataAdapter1.Fill(Me.DataSet11)
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E1BTextBox.Visible = True
        E1BTextBox.Text = ""
        QuestionCounter()
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False
    End Sub


    ''' <summary>
    ''' Same Extra hover behavior, naming E1B in the caption.
    ''' </summary>
    Private Sub E1BButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles E1BButton.MouseHover
        Try
            If E1BButton.BackColor.Equals(Color.Yellow) = False Then
                E1BButton.BackColor = Color.Yellow
            End If

            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E1BButton.Text

        Catch

        End Try

    End Sub

End Class
