' Handles the Extra-section sub-element buttons E9E through E0A on the main form, and shows the
' licence agreement in its own window. Each sub-element Click puts a fixed ID range into the
' select command's text, reloads DataSet11 with those rows, rebuilds the test page, resets the
' answer tallies and clears that sub-element's score box before counting questions. Hover and
' leave handlers share the form caption and the button colour: yellow while hovered, then on leave
' a colour picked from whatever score text sits in the matching text box. A menu handler builds a
' modal read-only window at runtime for the agreement text, and two enums of sizes and test levels
' close the file.
Imports System



Imports System.Data.SqlClient

Imports System.Drawing.Color

Imports System.Drawing.Font

Imports System.Drawing.FontStyle

Imports Microsoft.Win32

Imports System.Windows.Forms


Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region

#Region " Methods Section "

#Region " Test Start Methods "


#Region " Section E9E Start Methods "

    ''' <summary>
    ''' Restores the E9E button when the mouse leaves, colouring it from the score text in
    ''' E9ETextBox: green for a pass, pink for a fail, default for no score.
    ''' </summary>
    Private Sub E9EButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles E9EButton.MouseLeave

        Try
            ' Text and the literals are both strings, so the tests below compare character by
            ' character, not as numbers. "100" sorts below "90" because '1' comes before '9', so
            ' this exact check must run first or a perfect score would turn pink.
            If E9ETextBox.Text = "100" Then
                ' Set button color code below
                E9EButton.BackColor = Color.LightGreen
            Else
                ' An empty box means no score has been recorded for this sub-element; Color.Empty
                ' gives the button back its default background.
                If E9ETextBox.Text = "" Then
                    E9EButton.BackColor = Color.Empty
                Else
                    ' Worked cases of the text comparison: "85" < "90" gives pink, "95" >= "90"
                    ' gives green, and "9" < "90" because a shorter prefix sorts first, so it also
                    ' gives pink.
                    If E9ETextBox.Text < "90" Then
                        E9EButton.BackColor = Color.LightPink
                    Else
                        ' This test is the exact complement of the one above, so any non-empty
                        ' text other than "100" ends in pink or green and never leaves the hover
                        ' yellow in place.
                        If E9ETextBox.Text >= "90" Then
                            E9EButton.BackColor = Color.LightGreen

                        End If
                    End If
                End If
            End If

            ' Drops the sub-element number that the hover handler added to the caption.
            Me.Text = "Ham Radio License Complete - Extra Section"

        Catch
            ' Handle unknown errors.

        End Try

    End Sub

#End Region

#Region " Section E9F Start Methods "

    ''' <summary>
    ''' Loads the E9F questions and resets the Extra test page for a new attempt at this
    ''' sub-element.
    ''' </summary>
    Private Sub E9FButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles E9FButton.Click

        'Set a Filter

        HideExtraGrades()

        'Sub Element E9F Selection
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1565 And 1580)"
        ' Fill adds rows to the tables already in the DataSet, so without this Clear the previous
        ' sub-element's questions would stay mixed in with the new ones.
        DataSet11.Clear()
        ' The command text was changed just above, so the rows fetched here are IDs 1565 to 1580.
        ' Between is inclusive, which gives up to 16 questions.
        OleDbDataAdapter1.Fill(DataSet11)

        ' These layout calls run only after the new rows are in DataSet11, so they see this
        ' sub-element's data rather than the previous one.
        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        ' Empties the running right and wrong tallies so counts from an earlier test do not carry
        ' over.
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        ' The score box is shown and then emptied, so the leave handler falls back to the default
        ' colour until a new score is written.
        E9FTextBox.Visible = True

        ' Remove previous Score from Score Box
        E9FTextBox.Text = ""

        ' Runs last, after the data load and the display resets.
        Call QuestionCounter()

        ' Every sub-element Click in this file sets this same pair: MenuItem6 enabled and
        ' MenuItem7 disabled.
        MenuItem6.Enabled = True

        MenuItem7.Enabled = False


    End Sub

    ''' <summary>
    ''' Highlights the E9F button while the pointer rests on it and puts its sub-element into the
    ''' form caption.
    ''' </summary>
    Private Sub E9FButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles E9FButton.MouseHover

        Try
            ' The colour is only assigned when it is not already yellow, so a repeated hover
            ' leaves the button untouched.
            If E9FButton.BackColor.Equals(Color.Yellow) = False Then
                E9FButton.BackColor = Color.Yellow
            End If

            '**** Below Sets the Form Caption to include the Selected Sub Element
            ' The button text is used as the sub-element number, so renaming the button changes
            ' the caption too.
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E9FButton.Text

        Catch
            ' Handle unknown errors.
        End Try

    End Sub

    ''' <summary>
    ''' Same colouring rule as E9E, driven by E9FTextBox, which the E9F Click clears.
    ''' </summary>
    Private Sub E9FButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles E9FButton.MouseLeave

        Try

            ' The "100" check must stay ahead of the "<" test, because "100" sorts below "90" as
            ' text.
            If E9FTextBox.Text = "100" Then
                ' Set button color code below
                E9FButton.BackColor = Color.LightGreen
            Else
                If E9FTextBox.Text = "" Then
                    E9FButton.BackColor = Color.Empty
                Else
                    ' A score of "89" gives pink and "90" gives green; "90" is not less than
                    ' itself, so exactly 90 is counted as a pass.
                    If E9FTextBox.Text < "90" Then
                        E9FButton.BackColor = Color.LightPink
                    Else
                        If E9FTextBox.Text >= "90" Then
                            E9FButton.BackColor = Color.LightGreen


                        End If
                    End If
                End If
            End If

            ' Brings the caption back to the plain section title that was set before the hover.
            Me.Text = "Ham Radio License Complete - Extra Section"

        Catch
            ' Handle unknown errors.

        End Try
    End Sub

#End Region

#Region " Section E9G Start Methods "

    ''' <summary>
    ''' Loads the E9G questions and resets the page the same way as the E9F Click.
    ''' </summary>
    Private Sub E9GButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles E9GButton.Click

        'Set a Filter

        HideExtraGrades()

        'Sub Element E9G Selection
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1581 And 1591)"
        ' Clear before Fill for the same reason as E9F: otherwise rows from the last sub-element
        ' would remain in the DataSet.
        DataSet11.Clear()
        ' Reads IDs 1581 to 1591 inclusive, up to 11 rows. The range starts right after E9F's
        ' upper bound of 1580, so the two sub-elements share no rows.
        OleDbDataAdapter1.Fill(DataSet11)

        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E9GTextBox.Visible = True

        ' Remove previous Score from Score Box
        E9GTextBox.Text = ""

        ' The count comes after the reload and after E9GTextBox is cleared.
        Call QuestionCounter()

        MenuItem6.Enabled = True

        MenuItem7.Enabled = False


    End Sub

    ''' <summary>
    ''' Turns the E9G button yellow and shows its text in the caption while hovered.
    ''' </summary>
    Private Sub E9GButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles E9GButton.MouseHover

        Try
            If E9GButton.BackColor.Equals(Color.Yellow) = False Then
                E9GButton.BackColor = Color.Yellow
            End If

            '**** Below Sets the Form Caption to include the Selected Sub Element
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E9GButton.Text

        Catch
            ' Handle unknown errors.
        End Try

    End Sub

    ''' <summary>
    ''' Colours the E9G button from E9GTextBox: "100" gives green, empty gives the default, and any
    ''' other text is compared to "90" as a string.
    ''' </summary>
    Private Sub E9GButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles E9GButton.MouseLeave

        Try
            If E9GTextBox.Text = "100" Then
                ' Set button color code below
                E9GButton.BackColor = Color.LightGreen
            Else
                If E9GTextBox.Text = "" Then
                    E9GButton.BackColor = Color.Empty
                Else
                    If E9GTextBox.Text < "90" Then
                        E9GButton.BackColor = Color.LightPink
                    Else
                        If E9GTextBox.Text >= "90" Then
                            E9GButton.BackColor = Color.LightGreen

                        End If
                    End If
                End If
            End If

            ' The caption is reset even when the colour branch chose nothing new.
            Me.Text = "Ham Radio License Complete - Extra Section"

        Catch
            ' Handle unknown errors.

        End Try
    End Sub

#End Region

#Region " Section E9H Start Methods "

    ''' <summary>
    ''' Loads the E9H questions and resets the page for a fresh attempt.
    ''' </summary>
    Private Sub E9HButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles E9HButton.Click

        'Set a Filter

        HideExtraGrades()

        'Sub Element E9H Selection
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1592 And 1603)"
        DataSet11.Clear()
        ' Reads IDs 1592 to 1603 inclusive, up to 12 rows, continuing on from E9G's 1591.
        OleDbDataAdapter1.Fill(DataSet11)

        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E9HTextBox.Visible = True

        ' Remove previous Score from Score Box
        E9HTextBox.Text = ""

        ' This is called once the E9H rows are loaded and the tallies and score box are empty.
        Call QuestionCounter()

        MenuItem6.Enabled = True

        MenuItem7.Enabled = False


    End Sub

    ''' <summary>
    ''' Hover highlight and caption update for E9H, the same as the other sub-elements.
    ''' </summary>
    Private Sub E9HButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles E9HButton.MouseHover

        Try
            If E9HButton.BackColor.Equals(Color.Yellow) = False Then
                E9HButton.BackColor = Color.Yellow
            End If

            '**** Below Sets the Form Caption to include the Selected Sub Element
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E9HButton.Text

        Catch
            ' Handle unknown errors.
        End Try

    End Sub

    ''' <summary>
    ''' Colours the E9H button from E9HTextBox. For example, "75" sorts before "90" and gives pink,
    ''' while "100" is caught by its own check and gives green.
    ''' </summary>
    Private Sub E9HButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles E9HButton.MouseLeave

        Try
            If E9HTextBox.Text = "100" Then
                ' Set button color code below
                E9HButton.BackColor = Color.LightGreen
            Else
                If E9HTextBox.Text = "" Then
                    E9HButton.BackColor = Color.Empty
                Else
                    If E9HTextBox.Text < "90" Then
                        E9HButton.BackColor = Color.LightPink
                    Else
                        If E9HTextBox.Text >= "90" Then
                            E9HButton.BackColor = Color.LightGreen

                        End If
                    End If
                End If
            End If

            ' Restores the section caption after the hover changed it.
            Me.Text = "Ham Radio License Complete - Extra Section"

        Catch
            ' Handle unknown errors.

        End Try
    End Sub

#End Region


#Region " Section E0A Start Methods "

    ''' <summary>
    ''' Loads the E0A questions, which pick up from the E9 group's last range.
    ''' </summary>
    Private Sub E0AButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles E0AButton.Click

        'Set a Filter

        HideExtraGrades()

        'Sub Element E0A Selection
        OleDbSelectCommand1.CommandText = "SELECT Table1.* From Table1 Where (ID Between 1604 And 1614)"
        DataSet11.Clear()
        ' Reads IDs 1604 to 1614 inclusive, up to 11 rows, starting right after E9H's 1603.
        OleDbDataAdapter1.Fill(DataSet11)

        SetProgramResolution()
        ShowExtraTestPage()
        TextBoxLocate()
        TextBoxCorrectAnswers.Text = ""
        TextBoxWrongAnswers.Text = ""
        E0ATextBox.Visible = True

        ' Remove previous Score from Score Box
        E0ATextBox.Text = ""

        ' The count runs after E0ATextBox is made visible and emptied.
        Call QuestionCounter()

        MenuItem6.Enabled = True

        MenuItem7.Enabled = False


    End Sub

    ''' <summary>
    ''' Highlights the E0A button and shows its text in the form caption.
    ''' </summary>
    Private Sub E0AButton_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) _
       Handles E0AButton.MouseHover

        Try
            If E0AButton.BackColor.Equals(Color.Yellow) = False Then
                E0AButton.BackColor = Color.Yellow
            End If

            '**** Below Sets the Form Caption to include the Selected Sub Element
            Me.Text = "Ham Radio License Complete - Extra Section - Sub-Element  " & E0AButton.Text

        Catch
            ' Handle unknown errors.
        End Try

    End Sub

    ''' <summary>
    ''' Colours the E0A button from E0ATextBox, using the same string-based pass and fail tests as
    ''' the E9 buttons.
    ''' </summary>
    Private Sub E0AButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles E0AButton.MouseLeave

        Try
            If E0ATextBox.Text = "100" Then
                ' Set button color code below
                E0AButton.BackColor = Color.LightGreen
            Else
                If E0ATextBox.Text = "" Then
                    E0AButton.BackColor = Color.Empty
                Else
                    If E0ATextBox.Text < "90" Then
                        E0AButton.BackColor = Color.LightPink
                    Else
                        If E0ATextBox.Text >= "90" Then
                            E0AButton.BackColor = Color.LightGreen

                        End If
                    End If
                End If
            End If

            ' Returns the caption to the plain Extra-section title.
            Me.Text = "Ham Radio License Complete - Extra Section"

        Catch
            ' Handle unknown errors.

        End Try
    End Sub

#End Region
#End Region

#End Region

    ''' <summary>
    ''' Builds a new form and text box on every click and shows the agreement in them, so no
    ''' designer controls are needed for this window.
    ''' </summary>
    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Dim frmDisplayMsg As New System.Windows.Forms.Form()
        Dim txtMsg As New System.Windows.Forms.TextBox()
        ' The whole text is one constant built with &. A blank line (two vbCrLf) separates the
        ' sections, and a single vbCrLf puts each heading on its own line above its paragraph.
        Const MSG_TEXT As String = _
          "End User License Agreement" _
          & vbCrLf & vbCrLf _
          & "BrileTo, LLC licenses this software product to you subject to the terms contained in this end user license agreement (agreement). Read the terms and conditions of this agreement carefully before installing, copying and using this computer software and the accompanying documentation (the software). The software is copyrighted and it is licensed to you under this agreement, not sold to you. By installing, copying or otherwise using the software, you agree to be bound by the terms of this EULA. If you are not willing to be bound by the terms of this license agreement, do not install, copy or use the software." _
            & vbCrLf _
            & vbCrLf _
          & "This EULA is a legal agreement concerning the software between you, as either an individual or a single business entity, and BrileTo, LLC. This agreement supersedes and replaces any prior proposal, representation, or understanding you may have had with BrileTo, LLC relating to the software." _
          & vbCrLf _
          & vbCrLf _
          & "Grant of License" _
          & vbCrLf _
          & "BrileTo, LLC hereby grants to you, and you accept, a limited, nonexclusive license to use the Software in machine-readable, object code form only as authorized in this Agreement. For purposes of this Agreement, the Software includes any updates, enhancements, modifications, revisions, or additions to the Software made by BrileTo, LLC and made available to end-users through BrileTo’s web site. Notwithstanding the foregoing, BrileTo, LLC shall be under no obligation to provide any updates, enhancements, modifications, revisions, or additions to the Software." _
          & vbCrLf _
          & vbCrLf _
          & "Scope of Use" _
          & vbCrLf _
          & "You may use one copy of the Software registered on a single personal computer owned, leased, or otherwise controlled by you, at a single time. For purposes of this Agreement, use of the Software means loading the Software into the temporary or permanent memory of a computer. Installation of the Software on a network server solely for distribution to other computers is not use of the Software, and is permitted, as long as you have purchased a copy for each computer to which the Software is distributed. The Software may not be used on or distributed to a greater number of computers than you have purchased copies. If you use or distribute the Software to multiple users, you must ensure that the number of users does not exceed the number of copies you have obtained, or you will be in breach of this Agreement." _
          & vbCrLf _
          & vbCrLf _
          & "License Limitations And Confidentiality" _
          & vbCrLf _
          & "You may not reverse engineer, decompile, disassemble, or otherwise translate the Software you have obtained. You may not modify or adapt the Software that you have obtained in any way. You may not copy the Software except for backup or archival purposes. You may not remove any titles, trademarks or trade names, copyright notices, legends, or other proprietary markings on the Software or Documentation. Except as authorized in this Section, no copies of the Software or Documentation or any portions thereof may be made by you or any person under your authority or control. You shall permit only authorized users, who possess rightfully, obtained purchased copies, to use the Software or to view the Documentation. Except as expressly authorized by this Agreement, you shall not make available the Software or Documentation to any third party. You will use your best efforts to cooperate with and assist BrileTo, LLC in identifying and preventing any unauthorized use, copying, or disclosure of the Software, Documentation, or any portion thereof. You may not disclose the results of any benchmark test of the Software to any third party." _
          & vbCrLf _
          & vbCrLf _
          & "Term, Termination" _
          & vbCrLf _
          & "This Agreement is effective upon your acceptance of the Agreement during the installation of the Software. This Agreement shall continue in effect until terminated. BrileTo, LLC may terminate this Agreement if you breach any term of the Agreement. Upon termination of the Agreement by BrileTo, LLC, you agree to destroy the Software, Documentation and all backup copies thereof." _
          & vbCrLf _
          & vbCrLf _
          & "United States Government Restricted Rights" _
          & vbCrLf _
          & "The Software and Documentation are provided with Restricted Rights. Use, duplication, or disclosure by the government is subject to restrictions as set forth in subparagraph (c)(f)(ii) of the Rights in Technical Data and Computer Software clause at DFARS 252.227-7013 or subparagraphs (c) (1) and (2) of the Commercial Computer Software-Restricted Rights at 48 C.F.R. S:52.227-19, as applicable." _
          & vbCrLf _
          & vbCrLf _
          & "Limited Warranty" _
          & vbCrLf _
          & "BrileTo, LLC warrants for a period of 90 days from the date of purchase (referred to as the Warranty Period) that the media on which the Software is delivered will be free from defects in material and workmanship. BrileTo, LLC does not warrant uninterrupted or error-free operation of the Software." _
          & vbCrLf _
          & vbCrLf _
          & "Disclaimer" _
          & vbCrLf _
          & "The software and documentation are licensed as is, and BrileTo, LLC disclaims any and all other warranties, whether express or implied, including, without limitation, any implied warranties of merchantability or fitness for a particular purpose, to the extent authorized by law. Without limitation of the foregoing, BrileTo, LLC expressly does not warrants that the software will meet your requirements or that operation of the software will be uninterrupted or error free. You assume responsibility for selecting the software to achieve your intended results, and for the results obtained from your use of the software. You shall bear the entire risk as to the quality and the performance of the software." _
          & vbCrLf _
          & vbCrLf _
          & "Limitation of Liability" _
          & vbCrLf _
          & "BrileTo, LLC cumulative liability to you or any party related to you for any loss or damages resulting from any claims, demands, or actions arising out of or relating to this agreement, including without limitation BrileTo’s intellectual property indemnification obligations, in no event shall exceed the amount of license fees paid to BrileTo, LLC by you under this agreement. This limitation applies to all causes of action or claims in the aggregate, including, without limitation, breach of contract, breach of warranty, indemnity, negligence, strict liability, misrepresentation, and other torts. In no event shall BrileTo, LLC be liable to you or any party related to you for any indirect, incidental, consequential, special, exemplary, or punitive damages or lost profits, even if BrileTo, LLC has been advised of the possibility of such damages." _
          & vbCrLf _
          & vbCrLf _
          & "Third-Party Software Licenses" _
          & vbCrLf _
          & "The software allows running of several operating systems together with their applications simultaneously on one physical computer. BrileTo, LLC does not provide you with any such licenses. It is solely your responsibility to obtain any such operating system licenses as well as any other third-party software licenses." _
          & vbCrLf _
          & vbCrLf _
          & "Governing Law and Choice of Forum" _
          & vbCrLf _
          & "This agreement shall be governed by and interpreted in accordance with the laws of the State of Louisiana, without regard to the conflicts of law rules thereof. Any claim or dispute arising in connection with this EULA shall be resolved in the federal or state courts situated within the Western District of Louisiana. To the maximum extent permitted by law, you hereby consent to the jurisdiction and venue of such courts and waive any objections to the jurisdiction or venue of such courts." _
           & vbCrLf _
           & vbCrLf _
          & "Copyright © 2007 - 2008 BrileTo, LLC. All rights reserved." _
          & vbCrLf
        frmDisplayMsg.Text = "End User License Agreement"

        'Added so Form is not resized for larger font size
        frmDisplayMsg.HelpButton = False
        ' A fixed border with no maximize or minimize box keeps the window at the size set below,
        ' so the text box placed inside it keeps fitting.
        frmDisplayMsg.FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D
        frmDisplayMsg.MaximizeBox = False
        frmDisplayMsg.MinimizeBox = False
        frmDisplayMsg.StartPosition = FormStartPosition.CenterScreen

        ' The window is 500 by 300 and the text box is 480 by 250 at (10, 10), which leaves
        ' 10-pixel margins and room for the title bar and border.
        frmDisplayMsg.Size = New System.Drawing.Size(500, 300)
        frmDisplayMsg.Controls.Add(txtMsg)
        ' The text box is filled after it is added to the form; it is not shown until ShowDialog
        ' runs.
        txtMsg.Text = MSG_TEXT
        txtMsg.WordWrap = True
        txtMsg.BackColor = Color.White
        txtMsg.ForeColor = Color.Black
        ' Placed 10 pixels in from the top-left corner of the window's client area.
        txtMsg.Location = New System.Drawing.Point(10, 10)
        txtMsg.BorderStyle = Windows.Forms.BorderStyle.None
        ' Read-only with TabStop off, so the text can be scrolled and selected but not edited, and
        ' the box is skipped by the Tab key.
        txtMsg.ReadOnly = True
        txtMsg.Visible = True
        txtMsg.ScrollBars = Windows.Forms.ScrollBars.Vertical
        ' A single-line TextBox ignores WordWrap and vertical ScrollBars, so Multiline is what
        ' lets the long paragraphs wrap and scroll. All of these properties are set before the
        ' window is shown.
        txtMsg.Multiline = True
        txtMsg.TabStop = False
        ' A fixed-width 10-point Courier New font; the last argument is GDI character set 0.
        txtMsg.Font = New System.Drawing.Font("Courier New", 10, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

        txtMsg.Size = New System.Drawing.Size(480, 250)
        ' ShowDialog is modal, so this handler does not return until the user closes the agreement
        ' window.
        frmDisplayMsg.ShowDialog()
    End Sub

    ''' <summary>
    ''' Ordered from largest to smallest: Size1 is 16, and each later member is smaller, ending with
    ''' Size9 at 6. Size4 and Size5 differ by 1, not 2.
    ''' </summary>
    Public Enum FontSize
        Size1 = 16
        Size2 = 14
        Size3 = 12
        Size4 = 11
        Size5 = 10
        Size6 = 9
        Size7 = 8
        Size8 = 7
        Size9 = 6
    End Enum

    ''' <summary>
    ''' With no values given, the members take 0, 1 and 2 in the order listed.
    ''' </summary>
    Public Enum LastTestOpened
        Technician
        General
        Extra
    End Enum

End Class
