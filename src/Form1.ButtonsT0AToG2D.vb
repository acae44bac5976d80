Imports System
Imports System.Runtime.InteropServices
Imports System.IO.Directory
Imports System.IO.File
Imports System.Reflection.Assembly
Imports System.Media.SoundPlayer
Imports System.Data.SqlClient
Imports HardwareMotherboardID

Partial Public Class Form1

    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs when the pointer leaves T0AButton. It replaces the yellow hover colour with a colour
    ''' chosen from the score text in T0ATextBox, then puts back the Technician section title.
    ''' </summary>
    Private Sub T0AButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T0AButton.MouseLeave

        ' The Catch is empty, so if anything below throws, the handler returns quietly and the
        ' button keeps whatever colour it had at that moment.
        Try

            'This area changes the button color to reflect the score on the test that is selected

            'This is a 100% score
            If T0ATextBox.Text = "100" Then

                ' "100" has to be tested before the comparisons below. Those compare text, not
                ' numbers, and "100" sorts below "90" character by character because '1' comes
                ' before '9'. Without this branch a perfect score would turn pink.
                T0AButton.BackColor = Color.LightGreen

                'No score has been taken for the test
            Else
                ' An empty box means no score yet. The Click handler for this sub-element blanks
                ' its box when the test starts.
                If T0ATextBox.Text = "" Then
                    ' Color.Empty makes the button fall back to its default background, which
                    ' undoes the yellow.
                    T0AButton.BackColor = Color.Empty
                Else
                    'This is a score below 90%
                    If T0ATextBox.Text < "90" Then
                        ' Text comparison gives the right answer for whole scores from 0 to 99
                        ' written without padding. "85", "5" and "9" are below "90" and go pink,
                        ' while "90" and "95" are not.
                        T0AButton.BackColor = Color.LightPink
                        'This is a score above 90%
                    Else
                        If T0ATextBox.Text >= "90" Then

                            ' A score of 90 to 99 gets the same green as a score of 100.
                            T0AButton.BackColor = Color.LightGreen
                        End If
                    End If
                End If
            End If

            'Changes the software title back to normal when the cursor is not hovering over the button
            Me.Text = "Ham Radio License Complete - Technician Section"

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Loads the T0B questions and opens the Technician test page. The steps run in a fixed order:
    ''' hide the grades, set the query, load the rows, set the resolution, show the page, then fill
    ''' the question boxes from the rows just loaded.
    ''' </summary>
    Private Sub T0BButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles T0BButton.Click


        'This is an instruction to close the sub-elements that are included at the Technician section
        HideTechnicianGrades()

        'This is an instruction for the OleDbSelectCommand1 and OleDbDtaAdapter1 to store the ID characters equal or between 370 and 380 inside of "Table1" from Database_2101-T.mdb
        'The stored data is the Technician sub-element T0B questions and their corresponsing answers and figures
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 370 And 380)"
        ' Fill adds rows to what the DataSet already holds, so clearing first keeps questions from
        ' a previously chosen sub-element out of this test.
        DataSet11.Clear()
        ' The new CommandText has to be in place before Fill runs. Between includes both ends, so
        ' IDs 370 to 380 give at most 11 questions. T0C's range starts at 381, so the two sets do
        ' not overlap.
        OleDbDataAdapter1.Fill(DataSet11)

        'This is an instruction to change the program default screen resolution to 1024 x 768. This resolution is the best fit for the computer screen in order to avoid being on the screen's edge by accident
        SetProgramResolution()

        'This instruction is a module placed in the General Declaration area of this form, which opens the Technician Test page, including its resources 
        ShowTechnicianTestPage()

        'This instruction is a module placed in the General Declaration area of this form, which fills up the textboxes that includes the questions and answers contained in the Database
        TextBoxLocate()

        'These instructions set the Textboxes to blank so the numbers of wrong and correct answers do not appear on the screen until a question has been answered
        TextBoxCorrectAnswers.Text = ""
        ' The grade box T0BTextBox is blanked a few lines below. From then on T0BButton_MouseLeave
        ' reads it as "no score" and gives the button its default colour until a new score is
        ' written.
        TextBoxWrongAnswers.Text = ""

        'This makes visible the userform for the MessageBox T0BTextBox
        'This textbox is a user's window to be visualized which says how many total questions are in the test and which will appear in question and answer order
        'The source for this userform's code is a module located as a general declaration in another section near the beginning
        T0BTextBox.Visible = True
        'This function sets to null the text in the visible textbox
        'These module is the source for this userform's code
        T0BTextBox.Text = ""

        'This instruction is a module located as a general declaration in the "Form1" at the "End Namespace" section
        'This module turns on the function of an ellipse positioned on the button's bottom right corner position showing the number of the question being answered at the moment
        QuestionCounter()

        'This sets visible the RED letter recorder that keeps track of the wrong questions's numbers
        MenuItem6.Enabled = True
        ' Every sub-element Click shown here ends with MenuItem6 enabled and MenuItem7 disabled.
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' MouseHover fires once after the pointer has rested on the button, not the moment it enters.
    ''' The yellow and the longer title therefore appear after a short pause, and
    ''' T0BButton_MouseLeave undoes both.
    ''' </summary>
    Private Sub T0BButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T0BButton.MouseHover

        ' The Catch is empty, so a failure here leaves the colour and the title as they were.
        Try

            'This area changes the button color to YELLOW when the mouse's cursor hovers over it

            'It also changes the software important title to include the test's name when the cursor is hovering over the button

            If Not T0BButton.BackColor.Equals(Color.Yellow) Then
                ' The score colour is not saved before it is replaced with yellow. MouseLeave
                ' rebuilds it from T0BTextBox instead.
                T0BButton.BackColor = Color.Yellow
            End If

            ' The title is built from the button's caption, so renaming the button changes the
            ' title as well. There are two spaces before the caption in the title text.

            'This line adds the sub-element's name which is currently hovered with a mouse to the software's title
            Me.Text = "Ham Radio License Complete - Technician Section - Sub-Element  " & T0BButton.Text

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Same rule as T0AButton_MouseLeave, reading T0BTextBox. The order "100", then empty, then the
    ''' text comparisons must be kept.
    ''' </summary>
    Private Sub T0BButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T0BButton.MouseLeave

        ' The Catch is empty, so any failure leaves the button colour as it was at that point.
        Try

            'This area changes the button color to reflect the score on the test that is selected

            'This is a 100% score
            If T0BTextBox.Text = "100" Then

                ' "100" is caught here because, as text, it would compare below "90" in the branch
                ' further down.
                T0BButton.BackColor = Color.LightGreen

                'No score has been taken for the test
            Else
                ' Empty means the test has not been scored since T0BButton_Click blanked the box.
                If T0BTextBox.Text = "" Then
                    ' Color.Empty gives the button its default background again.
                    T0BButton.BackColor = Color.Empty
                Else
                    'This is a score below 90%
                    If T0BTextBox.Text < "90" Then
                        ' Whole scores from 0 to 99 compare correctly as text. For example, "89"
                        ' goes pink and "90" does not.
                        T0BButton.BackColor = Color.LightPink
                        'This is a score above 90%
                    Else
                        If T0BTextBox.Text >= "90" Then

                            T0BButton.BackColor = Color.LightGreen
                        End If
                    End If
                End If
            End If

            'Changes the software title back to normal when the cursor is not hovering over the button
            Me.Text = "Ham Radio License Complete - Technician Section"

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Loads the T0C questions and opens the Technician test page, in the same order as the other
    ''' sub-element Click handlers.
    ''' </summary>
    Private Sub T0CButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles T0CButton.Click

        ' *** These are instructions to start the test
        'Each button that starts or is part of a sub test has this set of commands in its Click action in order to activate its test selection

        'This is an instruction to close the sub-elements that are included at the Technician section
        HideTechnicianGrades()


        'This is an instruction for the OleDbSelectCommand1 and OleDbDtaAdapter1 to store the ID characters equal or between 381 and 391 inside of "Table1" from Database_2101-T.mdb
        'The stored data is the Technician sub-element T0C questions and their corresponsing answers and figures
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 381 And 391)"
        ' Clearing before Fill keeps only this sub-element's rows in DataSet11.
        DataSet11.Clear()
        ' IDs 381 to 391 inclusive give at most 11 questions. The range starts one past T0B's 380
        ' and ends one before G1A's 392.
        OleDbDataAdapter1.Fill(DataSet11)

        'This is an instruction to change the program default screen resolution to 1024 x 768. This resolution is the best fit for the computer screen in order to avoid being on the screen's edge by accident
        SetProgramResolution()

        'This instruction is a module placed in the General Declaration area of this form, which opens the Technician Test page, including its resources 
        ShowTechnicianTestPage()

        'This instruction is a module placed in the General Declaration area of this form, which fills up the textboxes that includes the questions and answers contained in the Database
        TextBoxLocate()

        'These instructions set the Textboxes to blank so the numbers of wrong and correct answers do not appear on the screen until a question has been answered
        TextBoxCorrectAnswers.Text = ""
        ' T0CTextBox is blanked below, so T0CButton shows its default colour on leave until a new
        ' score is written.
        TextBoxWrongAnswers.Text = ""

        'This makes visible the userform for the MessageBox T0CTextBox
        'This textbox is a user's window to be visualized which says how many total questions are in the test and which will appear in question and answer order
        'The source for this userform's code is a module located as a general declaration in another section near the beginning
        T0CTextBox.Visible = True
        'This function sets to null the text in the visible textbox
        'These module is the source for this userform's code
        T0CTextBox.Text = ""

        'This instruction is a module located as a general declaration in the "Form1" at the "End Namespace" section
        'This module turns on the function of an ellipse positioned on the button's bottom right corner position showing the number of the question being answered at the moment
        QuestionCounter()

        'This sets visible the RED letter recorder that keeps track of the wrong questions's numbers
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' Runs once after the pointer rests on T0CButton. T0CButton_MouseLeave restores both the
    ''' colour and the title.
    ''' </summary>
    Private Sub T0CButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles T0CButton.MouseHover

        Try
            'This area changes the button color to yellow
            If Not T0CButton.BackColor.Equals(Color.Yellow) Then

                ' The score colour is not kept. Leaving the button recomputes it from T0CTextBox.
                T0CButton.BackColor = Color.Yellow
            End If

            'This line adds the sub-element's name which is currently hovered with a mouse to the software's title
            Me.Text = "Ham Radio License Complete - Technician Section - Sub-Element  " & T0CButton.Text


        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Colour comes from T0CTextBox: "100" is green, empty is default, text below "90" is pink,
    ''' anything else is green.
    ''' </summary>
    Private Sub T0CButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T0CButton.MouseLeave

        Try

            'This area changes the button color to reflect the score on the test that is selected

            'This is a 100% score
            If T0CTextBox.Text = "100" Then

                ' Tested first because "100" sorts below "90" as text.
                T0CButton.BackColor = Color.LightGreen

                'No score has been taken for the test
            Else
                If T0CTextBox.Text = "" Then
                    ' Empty means no score yet, and it restores the default background.
                    T0CButton.BackColor = Color.Empty
                Else
                    'This is a score below 90%
                    If T0CTextBox.Text < "90" Then
                        ' This is correct for unpadded whole scores from 0 to 99.
                        T0CButton.BackColor = Color.LightPink
                        'This is a score above 90%
                    Else
                        If T0CTextBox.Text >= "90" Then

                            T0CButton.BackColor = Color.LightGreen
                        End If
                    End If
                End If
            End If

            'Changes the software title back to normal when the cursor is not hovering over the button
            Me.Text = "Ham Radio License Complete - Technician Section"

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Loads the G1A questions and opens the General test page. It hides the General grades rather
    ''' than the Technician ones, so the Hide and Show calls must stay in the same section.
    ''' </summary>
    Private Sub G1AButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles G1AButton.Click


        'This is an instruction to close the sub-elements that are included at the General section
        HideGeneralGrades()

        'This is an instruction for the OleDbSelectCommand1 and OleDbDtaAdapter1 to store the ID characters equal or between 392 and 407 inside of "Table1" from Database_2101-T.mdb
        'The stored data is the General sub-element G1A questions and their corresponsing answers and figures
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 392 And 407)"
        ' Fill adds to the existing rows, so the previous sub-element's questions are cleared
        ' first.
        DataSet11.Clear()
        ' IDs 392 to 407 inclusive give at most 16 questions. Ranges next to it are 381–391 and
        ' 408–420.
        OleDbDataAdapter1.Fill(DataSet11)

        'This is an instruction to change the program default screen resolution to 1024 x 768. This resolution is the best fit for the computer screen in order to avoid being on the screen's edge by accident
        SetProgramResolution()

        'This instruction is a module placed in the General Declaration area of this form, which opens the General Test page, including its resources 
        ShowGeneralTestPage()

        'This instruction is a module placed in the General Declaration area of this form, which fills up the textboxes that includes the questions and answers contained in the Database
        TextBoxLocate()


        'These instructions set the Textboxes to blank so the numbers of wrong and correct answers do not appear on the screen until a question has been answered
        TextBoxCorrectAnswers.Text = ""
        ' G1ATextBox is blanked below. G1AButton_MouseLeave then treats it as "no score".
        TextBoxWrongAnswers.Text = ""


        'This makes visible the userform for the MessageBox G1ATextBox
        'This textbox is a user's window to be visualized which says how many total questions are in the test and which will appear in question and answer order
        'The source for this userform's code is a module located as a general declaration in another section near the beginning
        G1ATextBox.Visible = True
        'This function sets to null the text in the visible textbox
        'These module is the source for this userform's code
        G1ATextBox.Text = ""

        'This instruction is a module located as a general declaration in the "Form1" at the "End Namespace" section
        'This module turns on the function of an ellipse positioned on the button's bottom right corner position showing the number of the question being answered at the moment
        QuestionCounter()

        'This sets visible the RED letter recorder that keeps track of the wrong questions's numbers
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub


    ''' <summary>
    ''' Fires after the pointer rests on G1AButton. The title names the General section, matching
    ''' the text that G1AButton_MouseLeave restores.
    ''' </summary>
    Private Sub G1AButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G1AButton.MouseHover

        Try
            'This area changes the button color to Yellow
            If Not G1AButton.BackColor.Equals(Color.Yellow) Then

                ' Yellow overwrites the score colour, and leaving the button rebuilds it from
                ' G1ATextBox.
                G1AButton.BackColor = Color.Yellow
            End If

            'This line adds the sub-element's name which is currently hovered with a mouse to the software's title
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " & G1AButton.Text

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Colour comes from G1ATextBox with the same ordered tests as the Technician buttons. The
    ''' title goes back to the General section text.
    ''' </summary>
    Private Sub G1AButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G1AButton.MouseLeave

        Try

            'This area changes the button color to reflect the score on the test that is selected

            'This is a 100% score
            If G1ATextBox.Text = "100" Then

                ' "100" is handled before the text comparison, which would rank it below "90".
                G1AButton.BackColor = Color.LightGreen

                'No score has been taken for the test
            Else
                If G1ATextBox.Text = "" Then
                    ' An empty grade box gives the button its default background.
                    G1AButton.BackColor = Color.Empty
                Else
                    'This is a score below 90%
                    If G1ATextBox.Text < "90" Then
                        ' Text comparison orders unpadded scores from 0 to 99 correctly. "75" goes
                        ' pink.
                        G1AButton.BackColor = Color.LightPink
                        'This is a score above 90%
                    Else
                        If G1ATextBox.Text >= "90" Then

                            G1AButton.BackColor = Color.LightGreen
                        End If
                    End If
                End If
            End If

            'Changes the software title back to normal when the cursor is not hovering over the button
            Me.Text = "Ham Radio License Complete - General Section"

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Loads the G1B questions and opens the General test page.
    ''' </summary>
    Private Sub G1BButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles G1BButton.Click


        'This is an instruction to close the sub-elements that are included at the General section
        HideGeneralGrades()

        'This is an instruction for the OleDbSelectCommand1 and OleDbDtaAdapter1 to store the ID characters equal or between 408 and 420 inside of "Table1" from Database_2101-T.mdb
        'The stored data is the General sub-element G1B questions and their corresponsing answers and figures
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 408 And 420)"
        ' Clearing before Fill stops rows from the previous sub-element being kept.
        DataSet11.Clear()
        ' IDs 408 to 420 inclusive give at most 13 questions. This is contiguous with G1A
        ' (392–407) and G1C (421–432).
        OleDbDataAdapter1.Fill(DataSet11)

        'This is an instruction to change the program default screen resolution to 1024 x 768. This resolution is the best fit for the computer screen in order to avoid being on the screen's edge by accident
        SetProgramResolution()

        'This instruction is a module placed in the General Declaration area of this form, which opens the General Test page, including its resources 
        ShowGeneralTestPage()

        'This instruction is a module placed in the General Declaration area of this form, which fills up the textboxes that includes the questions and answers contained in the Database
        TextBoxLocate()

        'These instructions set the Textboxes to blank so the numbers of wrong and correct answers do not appear on the screen until a question has been answered
        TextBoxCorrectAnswers.Text = ""
        ' G1BTextBox is blanked below. Until a score is written, G1BButton_MouseLeave gives the
        ' button its default colour.
        TextBoxWrongAnswers.Text = ""

        'This makes visible the userform for the MessageBox G1BTextBox
        'This textbox is a user's window to be visualized which says how many total questions are in the test and which will appear in question and answer order
        'The source for this userform's code is a module located as a general declaration in another section near the beginning
        G1BTextBox.Visible = True
        'This function sets to null the text in the visible textbox
        'These module is the source for this userform's code
        G1BTextBox.Text = ""

        'This instruction is a module located as a general declaration in the "Form1" at the "End Namespace" section
        'This module turns on the function of an ellipse positioned on the button's bottom right corner position showing the number of the question being answered at the moment
        QuestionCounter()

        'This sets visible the RED letter recorder that keeps track of the wrong questions's numbers
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub


    ''' <summary>
    ''' Fires after the pointer rests on G1BButton. G1BButton_MouseLeave undoes the colour and the
    ''' title.
    ''' </summary>
    Private Sub G1BButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G1BButton.MouseHover

        Try
            'This area changes the button color to Yellow
            If Not G1BButton.BackColor.Equals(Color.Yellow) Then

                G1BButton.BackColor = Color.Yellow
            End If

            'This line adds the sub-element's name which is currently hovered with a mouse to the software's title
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " & G1BButton.Text

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Colour comes from G1BTextBox: "100" green, empty default, below "90" pink, otherwise green.
    ''' </summary>
    Private Sub G1BButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G1BButton.MouseLeave

        Try

            'This area changes the button color to reflect the score on the test that is selected

            'This is a 100% score
            If G1BTextBox.Text = "100" Then

                ' Checked first because "100" sorts below "90" as text.
                G1BButton.BackColor = Color.LightGreen

                'No score has been taken for the test
            Else
                If G1BTextBox.Text = "" Then
                    G1BButton.BackColor = Color.Empty
                Else
                    'This is a score below 90%
                    If G1BTextBox.Text < "90" Then
                        ' This is correct for unpadded whole scores from 0 to 99.
                        G1BButton.BackColor = Color.LightPink
                        'This is a score above 90%
                    Else
                        If G1BTextBox.Text >= "90" Then

                            G1BButton.BackColor = Color.LightGreen
                        End If
                    End If
                End If
            End If

            'Changes the software title back to normal when the cursor is not hovering over the button
            Me.Text = "Ham Radio License Complete - General Section"

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Loads the G1C questions and opens the General test page.
    ''' </summary>
    Private Sub G1CButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles G1CButton.Click


        'This is an instruction to close the sub-elements that are included at the General section
        HideGeneralGrades()

        'This is an instruction for the OleDbSelectCommand1 and OleDbDtaAdapter1 to store the ID characters equal or between 421 and 432 inside of "Table1" from Database_2101-T.mdb
        'The stored data is the General sub-element G1C questions and their corresponsing answers and figures
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 421 And 432)"
        ' DataSet11 is emptied so that only the G1C rows remain after Fill.
        DataSet11.Clear()
        ' IDs 421 to 432 inclusive give at most 12 questions.
        OleDbDataAdapter1.Fill(DataSet11)

        'This is an instruction to change the program default screen resolution to 1024 x 768. This resolution is the best fit for the computer screen in order to avoid being on the screen's edge by accident
        SetProgramResolution()

        'This instruction is a module placed in the General Declaration area of this form, which opens the General Test page, including its resources 
        ShowGeneralTestPage()

        'This instruction is a module placed in the General Declaration area of this form, which fills up the textboxes that includes the questions and answers contained in the Database
        TextBoxLocate()

        'These instructions set the Textboxes to blank so the numbers of wrong and correct answers do not appear on the screen until a question has been answered
        TextBoxCorrectAnswers.Text = ""
        ' G1CTextBox is blanked below, and an empty box means "no score" to G1CButton_MouseLeave.
        TextBoxWrongAnswers.Text = ""

        'This makes visible the userform for the MessageBox G1CTextBox
        'This textbox is a user's window to be visualized which says how many total questions are in the test and which will appear in question and answer order
        'The source for this userform's code is a module located as a general declaration in another section near the beginning
        G1CTextBox.Visible = True
        'This function sets to null the text in the visible textbox
        'These module is the source for this userform's code
        G1CTextBox.Text = ""

        'This instruction is a module located as a general declaration in the "Form1" at the "End Namespace" section
        'This module turns on the function of an ellipse positioned on the button's bottom right corner position showing the number of the question being answered at the moment
        QuestionCounter()

        'This sets visible the RED letter recorder that keeps track of the wrong questions's numbers
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' Fires after the pointer rests on G1CButton. The colour and the title are restored on leave.
    ''' </summary>
    Private Sub G1CButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G1CButton.MouseHover

        Try
            'This area changes the button color to Yellow
            If Not G1CButton.BackColor.Equals(Color.Yellow) Then

                G1CButton.BackColor = Color.Yellow
            End If

            'This line adds the sub-element's name which is currently hovered with a mouse to the software's title
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " & G1CButton.Text

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Colour comes from G1CTextBox using the same ordered tests. "100" must stay first.
    ''' </summary>
    Private Sub G1CButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G1CButton.MouseLeave

        Try

            'This area changes the button color to reflect the score on the test that is selected

            'This is a 100% score
            If G1CTextBox.Text = "100" Then

                G1CButton.BackColor = Color.LightGreen

                'No score has been taken for the test
            Else
                If G1CTextBox.Text = "" Then
                    G1CButton.BackColor = Color.Empty
                Else
                    'This is a score below 90%
                    If G1CTextBox.Text < "90" Then
                        ' Text comparison is correct here for unpadded scores from 0 to 99.
                        G1CButton.BackColor = Color.LightPink
                        'This is a score above 90%
                    Else
                        If G1CTextBox.Text >= "90" Then

                            G1CButton.BackColor = Color.LightGreen
                        End If
                    End If
                End If
            End If

            'Changes the software title back to normal when the cursor is not hovering over the button
            Me.Text = "Ham Radio License Complete - General Section"

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Loads the G1D questions and opens the General test page.
    ''' </summary>
    Private Sub G1DButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles G1DButton.Click


        'This is an instruction to close the sub-elements that are included at the General section
        HideGeneralGrades()

        'This is an instruction for the OleDbSelectCommand1 and OleDbDtaAdapter1 to store the ID characters equal or between 433 and 445 inside of "Table1" from Database_2101-T.mdb
        'The stored data is the General sub-element G1D questions and their corresponsing answers and figures
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 433 And 445)"
        ' Clearing first keeps rows from an earlier sub-element out of the test.
        DataSet11.Clear()
        ' IDs 433 to 445 inclusive give at most 13 questions.
        OleDbDataAdapter1.Fill(DataSet11)

        'This is an instruction to change the program default screen resolution to 1024 x 768. This resolution is the best fit for the computer screen in order to avoid being on the screen's edge by accident
        SetProgramResolution()

        'This instruction is a module placed in the General Declaration area of this form, which opens the General Test page, including its resources 
        ShowGeneralTestPage()

        'This instruction is a module placed in the General Declaration area of this form, which fills up the textboxes that includes the questions and answers contained in the Database
        TextBoxLocate()

        'These instructions set the Textboxes to blank so the numbers of wrong and correct answers do not appear on the screen until a question has been answered
        TextBoxCorrectAnswers.Text = ""
        ' G1DTextBox is blanked below, so G1DButton shows its default colour on leave.
        TextBoxWrongAnswers.Text = ""

        'This makes visible the userform for the MessageBox G1DTextBox
        'This textbox is a user's window to be visualized which says how many total questions are in the test and which will appear in question and answer order
        'The source for this userform's code is a module located as a general declaration in another section near the beginning
        G1DTextBox.Visible = True
        'This function sets to null the text in the visible textbox
        'These module is the source for this userform's code
        G1DTextBox.Text = ""

        'This instruction is a module located as a general declaration in the "Form1" at the "End Namespace" section
        'This module turns on the function of an ellipse positioned on the button's bottom right corner position showing the number of the question being answered at the moment
        QuestionCounter()

        'This sets visible the RED letter recorder that keeps track of the wrong questions's numbers
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' Fires after the pointer rests on G1DButton. G1DButton_MouseLeave reverses it.
    ''' </summary>
    Private Sub G1DButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G1DButton.MouseHover

        Try
            'This area changes the button color to Yellow
            'It also changes the software important title to include the test's name when the cursor is hovering over the button
            If Not G1DButton.BackColor.Equals(Color.Yellow) Then

                G1DButton.BackColor = Color.Yellow
            End If

            'This line adds the sub-element's name which is currently hovered with a mouse to the software's title
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " & G1DButton.Text

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Colour comes from G1DTextBox. "100" is tested before the text comparisons.
    ''' </summary>
    Private Sub G1DButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G1DButton.MouseLeave

        Try

            'This area changes the button color to reflect the score on the test that is selected

            'This is a 100% score
            If G1DTextBox.Text = "100" Then

                G1DButton.BackColor = Color.LightGreen

                'No score has been taken for the test
            Else
                If G1DTextBox.Text = "" Then
                    G1DButton.BackColor = Color.Empty
                Else
                    'This is a score below 90%
                    If G1DTextBox.Text < "90" Then
                        ' This is correct for unpadded whole scores from 0 to 99.
                        G1DButton.BackColor = Color.LightPink
                        'This is a score above 90%
                    Else
                        If G1DTextBox.Text >= "90" Then

                            G1DButton.BackColor = Color.LightGreen
                        End If
                    End If
                End If
            End If

            'Changes the software title back to normal when the cursor is not hovering over the button
            Me.Text = "Ham Radio License Complete - General Section"

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Loads the G1E questions and opens the General test page.
    ''' </summary>
    Private Sub G1EButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles G1EButton.Click


        'This is an instruction to close the sub-elements that are included at the General section
        HideGeneralGrades()

        'This is an instruction for the OleDbSelectCommand1 and OleDbDtaAdapter1 to store the ID characters equal or between 446 and 455 inside of "Table1" from Database_2101-T.mdb
        'The stored data is the General sub-element G1E questions and their corresponsing answers and figures
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 446 And 455)"
        ' Fill would otherwise add to the rows already loaded.
        DataSet11.Clear()
        ' IDs 446 to 455 inclusive give at most 10 questions.
        OleDbDataAdapter1.Fill(DataSet11)

        'This is an instruction to change the program default screen resolution to 1024 x 768. This resolution is the best fit for the computer screen in order to avoid being on the screen's edge by accident
        SetProgramResolution()

        'This instruction is a module placed in the General Declaration area of this form, which opens the General Test page, including its resources 
        ShowGeneralTestPage()

        'This instruction is a module placed in the General Declaration area of this form, which fills up the textboxes that includes the questions and answers contained in the Database
        TextBoxLocate()

        'These instructions set the Textboxes to blank so the numbers of wrong and correct answers do not appear on the screen until a question has been answered
        TextBoxCorrectAnswers.Text = ""
        ' G1ETextBox is blanked below, and empty means "no score" on leave.
        TextBoxWrongAnswers.Text = ""

        'This makes visible the userform for the MessageBox G1ETextBox
        'This textbox is a user's window to be visualized which says how many total questions are in the test and which will appear in question and answer order
        'The source for this userform's code is a module located as a general declaration in another section near the beginning
        G1ETextBox.Visible = True
        'This function sets to null the text in the visible textbox
        'These module is the source for this userform's code
        G1ETextBox.Text = ""

        'This instruction is a module located as a general declaration in the "Form1" at the "End Namespace" section
        'This module turns on the function of an ellipse positioned on the button's bottom right corner position showing the number of the question being answered at the moment
        QuestionCounter()

        'This sets visible the RED letter recorder that keeps track of the wrong questions's numbers
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' Fires after the pointer rests on G1EButton. It is undone in G1EButton_MouseLeave.
    ''' </summary>
    Private Sub G1EButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G1EButton.MouseHover

        Try

            'This area changes the button color to Yellow
            'It also changes the software important title to include the test's name when the cursor is hovering over the button

            If Not G1EButton.BackColor.Equals(Color.Yellow) Then

                G1EButton.BackColor = Color.Yellow
            End If

            'This line adds the sub-element's name which is currently hovered with a mouse to the software's title
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " & G1EButton.Text

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Colour comes from G1ETextBox with "100" tested first.
    ''' </summary>
    Private Sub G1EButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G1EButton.MouseLeave

        Try

            'This area changes the button color to reflect the score on the test that is selected

            'This is a 100% score
            If G1ETextBox.Text = "100" Then

                G1EButton.BackColor = Color.LightGreen

                'No score has been taken for the test
            Else
                If G1ETextBox.Text = "" Then
                    G1EButton.BackColor = Color.Empty
                Else
                    'This is a score below 90%
                    If G1ETextBox.Text < "90" Then
                        ' This is correct for unpadded whole scores from 0 to 99.
                        G1EButton.BackColor = Color.LightPink
                        'This is a score above 90%
                    Else
                        If G1ETextBox.Text >= "90" Then

                            G1EButton.BackColor = Color.LightGreen
                        End If
                    End If
                End If
            End If

            'Changes the software title back to normal when the cursor is not hovering over the button
            Me.Text = "Ham Radio License Complete - General Section"

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Loads the G2A questions and opens the General test page.
    ''' </summary>
    Private Sub G2AButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles G2AButton.Click


        'This is an instruction to close the sub-elements that are included at the General section
        HideGeneralGrades()

        'This is an instruction for the OleDbSelectCommand1 and OleDbDtaAdapter1 to store the ID characters equal or between 456 and 468 inside of "Table1" from Database_2101-T.mdb
        'The stored data is the General sub-element G2A questions and their corresponsing answers and figures
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 456 And 468)"
        ' Clearing first keeps only G2A rows after Fill.
        DataSet11.Clear()
        ' IDs 456 to 468 inclusive give at most 13 questions.
        OleDbDataAdapter1.Fill(DataSet11)

        'This is an instruction to change the program default screen resolution to 1024 x 768. This resolution is the best fit for the computer screen in order to avoid being on the screen's edge by accident
        SetProgramResolution()

        'This instruction is a module placed in the General Declaration area of this form, which opens the General Test page, including its resources 
        ShowGeneralTestPage()

        'This instruction is a module placed in the General Declaration area of this form, which fills up the textboxes that includes the questions and answers contained in the Database
        TextBoxLocate()

        'These instructions set the Textboxes to blank so the numbers of wrong and correct answers do not appear on the screen until a question has been answered
        TextBoxCorrectAnswers.Text = ""
        ' G2ATextBox is blanked below, so G2AButton gets its default colour on leave.
        TextBoxWrongAnswers.Text = ""

        'This makes visible the userform for the MessageBox G2ATextBox
        'This textbox is a user's window to be visualized which says how many total questions are in the test and which will appear in question and answer order
        'The source for this userform's code is a module located as a general declaration in another section near the beginning
        G2ATextBox.Visible = True
        'This function sets to null the text in the visible textbox
        'These module is the source for this userform's code
        G2ATextBox.Text = ""

        'This instruction is a module located as a general declaration in the "Form1" at the "End Namespace" section
        'This module turns on the function of an ellipse positioned on the button's bottom right corner position showing the number of the question being answered at the moment
        QuestionCounter()

        'This sets visible the RED letter recorder that keeps track of the wrong questions's numbers
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' Fires after the pointer rests on G2AButton. It is undone in G2AButton_MouseLeave.
    ''' </summary>
    Private Sub G2AButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G2AButton.MouseHover

        Try
            'This area changes the button color to Yellow
            If Not G2AButton.BackColor.Equals(Color.Yellow) Then

                G2AButton.BackColor = Color.Yellow
            End If

            'This line adds the sub-element's name which is currently hovered with a mouse to the software's title
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " & G2AButton.Text

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Colour comes from G2ATextBox with "100" tested first.
    ''' </summary>
    Private Sub G2AButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G2AButton.MouseLeave

        Try

            'This area changes the button color to reflect the score on the test that is selected

            'This is a 100% score
            If G2ATextBox.Text = "100" Then

                G2AButton.BackColor = Color.LightGreen

                'No score has been taken for the test
            Else
                If G2ATextBox.Text = "" Then
                    G2AButton.BackColor = Color.Empty
                Else
                    'This is a score below 90%
                    If G2ATextBox.Text < "90" Then
                        ' This is correct for unpadded whole scores from 0 to 99.
                        G2AButton.BackColor = Color.LightPink
                        'This is a score above 90%
                    Else
                        If G2ATextBox.Text >= "90" Then

                            G2AButton.BackColor = Color.LightGreen
                        End If
                    End If
                End If
            End If

            'Changes the software title back to normal when the cursor is not hovering over the button
            Me.Text = "Ham Radio License Complete - General Section"

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Loads the G2B questions and opens the General test page.
    ''' </summary>
    Private Sub G2BButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles G2BButton.Click


        'This is an instruction to close the sub-elements that are included at the General section
        HideGeneralGrades()

        'This is an instruction for the OleDbSelectCommand1 and OleDbDtaAdapter1 to store the ID characters equal or between 469 and 481  inside of "Table1" from Database_2101-T.mdb
        'The stored data is the General sub-element G2B questions and their corresponsing answers and figures
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 469 And 481)"
        ' Fill adds to existing rows, so clear them first.
        DataSet11.Clear()
        ' IDs 469 to 481 inclusive give at most 13 questions.
        OleDbDataAdapter1.Fill(DataSet11)

        'This is an instruction to change the program default screen resolution to 1024 x 768. This resolution is the best fit for the computer screen in order to avoid being on the screen's edge by accident
        SetProgramResolution()

        'This instruction is a module placed in the General Declaration area of this form, which opens the General Test page, including its resources 
        ShowGeneralTestPage()

        'This instruction is a module placed in the General Declaration area of this form, which fills up the textboxes that includes the questions and answers contained in the Database
        TextBoxLocate()

        'These instructions set the Textboxes to blank so the numbers of wrong and correct answers do not appear on the screen until a question has been answered
        TextBoxCorrectAnswers.Text = ""
        ' G2BTextBox is blanked below, and empty means "no score" on leave.
        TextBoxWrongAnswers.Text = ""

        'This makes visible the userform for the MessageBox G2BTextBox
        'This textbox is a user's window to be visualized which says how many total questions are in the test and which will appear in question and answer order
        'The source for this userform's code is a module located as a general declaration in another section near the beginning
        G2BTextBox.Visible = True
        'This function sets to null the text in the visible textbox
        'These module is the source for this userform's code
        G2BTextBox.Text = ""

        'This instruction is a module located as a general declaration in the "Form1" at the "End Namespace" section
        'This module turns on the function of an ellipse positioned on the button's bottom right corner position showing the number of the question being answered at the moment
        QuestionCounter()

        'This sets visible the RED letter recorder that keeps track of the wrong questions's numbers
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub


    ''' <summary>
    ''' Fires after the pointer rests on G2BButton. It is undone in G2BButton_MouseLeave.
    ''' </summary>
    Private Sub G2BButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G2BButton.MouseHover

        Try
            'This area changes the button color to Yellow
            If Not G2BButton.BackColor.Equals(Color.Yellow) Then

                G2BButton.BackColor = Color.Yellow
            End If

            'This line adds the sub-element's name which is currently hovered with a mouse to the software's title
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " & G2BButton.Text

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Colour comes from G2BTextBox with "100" tested first.
    ''' </summary>
    Private Sub G2BButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G2BButton.MouseLeave

        Try

            'This area changes the button color to reflect the score on the test that is selected

            'This is a 100% score
            If G2BTextBox.Text = "100" Then

                G2BButton.BackColor = Color.LightGreen

                'No score has been taken for the test
            Else
                If G2BTextBox.Text = "" Then
                    G2BButton.BackColor = Color.Empty
                Else
                    'This is a score below 90%
                    If G2BTextBox.Text < "90" Then
                        ' This is correct for unpadded whole scores from 0 to 99.
                        G2BButton.BackColor = Color.LightPink
                        'This is a score above 90%
                    Else
                        If G2BTextBox.Text >= "90" Then

                            G2BButton.BackColor = Color.LightGreen
                        End If
                    End If
                End If
            End If

            'Changes the software title back to normal when the cursor is not hovering over the button
            Me.Text = "Ham Radio License Complete - General Section"

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Loads the G2C questions and opens the General test page.
    ''' </summary>
    Private Sub G2CButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles G2CButton.Click


        'This is an instruction to close the sub-elements that are included at the General section
        HideGeneralGrades()

        'This is an instruction for the OleDbSelectCommand1 and OleDbDtaAdapter1 to store the ID characters equal or between 482 and 492 inside of "Table1" from Database_2101-T.mdb
        'The stored data is the General sub-element G2C questions and their corresponsing answers and figures
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 482 And 492)"
        ' Clearing first keeps only the G2C rows.
        DataSet11.Clear()
        ' IDs 482 to 492 inclusive give at most 11 questions.
        OleDbDataAdapter1.Fill(DataSet11)

        'This is an instruction to change the program default screen resolution to 1024 x 768. This resolution is the best fit for the computer screen in order to avoid being on the screen's edge by accident
        SetProgramResolution()

        'This instruction is a module placed in the General Declaration area of this form, which opens the General Test page, including its resources 
        ShowGeneralTestPage()

        'This instruction is a module placed in the General Declaration area of this form, which fills up the textboxes that includes the questions and answers contained in the Database
        TextBoxLocate()

        'These instructions set the Textboxes to blank so the numbers of wrong and correct answers do not appear on the screen until a question has been answered
        TextBoxCorrectAnswers.Text = ""
        ' G2CTextBox is blanked below, and empty means "no score" on leave.
        TextBoxWrongAnswers.Text = ""

        'This makes visible the userform for the MessageBox G2CTextBox
        'This textbox is a user's window to be visualized which says how many total questions are in the test and which will appear in question and answer order
        'The source for this userform's code is a module located as a general declaration in another section near the beginning
        G2CTextBox.Visible = True
        'This function sets to null the text in the visible textbox
        'These module is the source for this userform's code
        G2CTextBox.Text = ""

        'This instruction is a module located as a general declaration in the "Form1" at the "End Namespace" section
        'This module turns on the function of an ellipse positioned on the button's bottom right corner position showing the number of the question being answered at the moment
        QuestionCounter()

        'This sets visible the RED letter recorder that keeps track of the wrong questions's numbers
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' Fires after the pointer rests on G2CButton. It is undone in G2CButton_MouseLeave.
    ''' </summary>
    Private Sub G2CButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G2CButton.MouseHover

        Try
            'This area changes the button color to Yellow
            If Not G2CButton.BackColor.Equals(Color.Yellow) Then

                G2CButton.BackColor = Color.Yellow
            End If

            'This line adds the sub-element's name which is currently hovered with a mouse to the software's title
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " & G2CButton.Text

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Colour comes from G2CTextBox with "100" tested first.
    ''' </summary>
    Private Sub G2CButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles G2CButton.MouseLeave

        Try

            'This area changes the button color to reflect the score on the test that is selected

            'This is a 100% score
            If G2CTextBox.Text = "100" Then

                G2CButton.BackColor = Color.LightGreen

                'No score has been taken for the test
            Else
                If G2CTextBox.Text = "" Then
                    G2CButton.BackColor = Color.Empty
                Else
                    'This is a score below 90%
                    If G2CTextBox.Text < "90" Then
                        ' This is correct for unpadded whole scores from 0 to 99.
                        G2CButton.BackColor = Color.LightPink
                        'This is a score above 90%
                    Else
                        If G2CTextBox.Text >= "90" Then

                            G2CButton.BackColor = Color.LightGreen
                        End If
                    End If
                End If
            End If

            'Changes the software title back to normal when the cursor is not hovering over the button
            Me.Text = "Ham Radio License Complete - General Section"

        Catch

        End Try

    End Sub


    ''' <summary>
    ''' Loads the G2D questions and opens the General test page.
    ''' </summary>
    Private Sub G2DButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles G2DButton.Click


        'This is an instruction to close the sub-elements that are included at the General section
        HideGeneralGrades()

        'This is an instruction for the OleDbSelectCommand1 and OleDbDtaAdapter1 to store the ID characters equal or between 493 and 504 inside of "Table1" from Database_2101-T.mdb
        'The stored data is the General sub-element G2D questions and their corresponsing answers and figures 
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 493 And 504)"
        ' Clearing first keeps only the G2D rows after Fill.
        DataSet11.Clear()
        ' IDs 493 to 504 inclusive give at most 12 questions. The range starts one past G2C's 492.
        OleDbDataAdapter1.Fill(DataSet11)

        'This is an instruction to change the program default screen resolution to 1024 x 768. This resolution is the best fit for the computer screen in order to avoid being on the screen's edge by accident
        SetProgramResolution()

        'This instruction is a module placed in the General Declaration area of this form, which opens the General Test page, including its resources 
        ShowGeneralTestPage()

        'This instruction is a module placed in the General Declaration area of this form, which fills up the textboxes that includes the questions and answers contained in the Database
        TextBoxLocate()

        'These instructions set the Textboxes to blank so the numbers of wrong and correct answers do not appear on the screen until a question has been answered
        TextBoxCorrectAnswers.Text = ""
        ' G2DTextBox is blanked below, ready for a new score.
        TextBoxWrongAnswers.Text = ""

        'This makes visible the userform for the MessageBox G2DTextBox
        'This textbox is a user's window to be visualized which says how many total questions are in the test and which will appear in question and answer order
        'The source for this userform's code is a module located as a general declaration in another section near the beginning
        G2DTextBox.Visible = True
        'This function sets to null the text in the visible textbox
        'These module is the source for this userform's code
        G2DTextBox.Text = ""

        'This instruction is a module located as a general declaration in the "Form1" at the "End Namespace" section
        'This module turns on the function of an ellipse positioned on the button's bottom right corner position showing the number of the question being answered at the moment
        QuestionCounter()

        'This sets visible the RED letter recorder that keeps track of the wrong questions's numbers
        MenuItem6.Enabled = True
        MenuItem7.Enabled = False

    End Sub

    ''' <summary>
    ''' Fires once after the pointer rests on G2DButton. It turns the button yellow and adds its
    ''' caption to the General section title.
    ''' </summary>
    Private Sub G2DButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles G2DButton.MouseHover

        Try
            'This area changes the button color to Yellow
            If Not G2DButton.BackColor.Equals(Color.Yellow) Then

                G2DButton.BackColor = Color.Yellow
            End If

            'This line adds the sub-element's name which is currently hovered with a mouse to the software's title
            Me.Text = "Ham Radio License Complete - General Section - Sub-Element  " & G2DButton.Text

        Catch

        End Try

    End Sub

End Class
