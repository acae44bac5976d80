' Two event handlers of the partial Form1 class, one for returning to a question and one for
' starting the form. BackToQuestionButton_Click reads the current "Question Number" from the
' Table1 binding of DataSet11. It reveals the one text box whose name matches the number's first
' three characters, then shows the Technician, General or Extra test page according to the first
' letter. Finally it re-applies resolution and text box placement and hides its own button.
' Form1_Load fills the primary screen's working area, then runs its setup helpers in a fixed
' order. Both handlers swallow every exception, so a failure keeps the steps already done and
' silently skips the rest.
#Region " Option Declarations "

Option Explicit On
Option Strict On

#End Region

#Region " Imports "

Imports System
Imports System.Media.SystemSounds

Imports Microsoft.Win32
Imports System.Type
Imports System.Data.SqlClient

Imports System.exception
Imports System.Windows.Forms.Clipboard
Imports System.Net.webclient
Imports System.security.permissions
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Timers

#End Region

#Region " Form1 "

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Methods "

#Region " BackToQuestionButton_Click "

    ''' <summary>
    ''' Reacts to the back-to-question button. The question number chooses both which text box
    ''' becomes visible and which test page is shown.
    ''' </summary>
    Private Sub BackToQuestionButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BackToQuestionButton.Click

        ' The Catch and Finally blocks are empty, so any exception below ends the handler quietly
        ' with no message. The button then stays visible, and no page switch, resolution or
        ' location step runs after the failing line.
        Try

            ' BindingContext with a data source and a "Table.Column" path gives the binding
            ' manager for that column, and Current is the column's value in the row now selected.
            ' CStr turns it into a string; a DBNull value makes CStr throw, which lands in the
            ' empty Catch.
            Dim QuestionNumber As String = CStr(BindingContext(DataSet11, "Table1.Question Number").Current)

            ' Like with a trailing * matches any string that starts with the given three
            ' characters, including the bare prefix itself. For example "T1A05" and "T1A" both
            ' match "T1A*". The chain stops at the first match, so one click makes at most one
            ' text box visible.
            If QuestionNumber Like "T1A*" Then
                ' Only Visible = True is ever assigned in this chain, so boxes revealed by earlier
                ' clicks are left as they were.
                T1ATextBox.Visible = True
            ElseIf QuestionNumber Like "T1B*" Then
                T1BTextBox.Visible = True
            ElseIf QuestionNumber Like "T1C*" Then
                T1CTextBox.Visible = True
            ElseIf QuestionNumber Like "T1D*" Then
                T1DTextBox.Visible = True

            ElseIf QuestionNumber Like "T2A*" Then
                ' Groups have different sizes. T2 has A to D, T4 has A to E, and T6, T8, T9 and T0
                ' stop at C. A number such as "T6D01" therefore matches no branch and reveals
                ' nothing, though the page switch below still runs.
                T2ATextBox.Visible = True
            ElseIf QuestionNumber Like "T2B*" Then
                T2BTextBox.Visible = True
            ElseIf QuestionNumber Like "T2C*" Then
                T2CTextBox.Visible = True
            ElseIf QuestionNumber Like "T2D*" Then
                T2DTextBox.Visible = True


            ElseIf QuestionNumber Like "T3A*" Then
                T3ATextBox.Visible = True
            ElseIf QuestionNumber Like "T3B*" Then
                T3BTextBox.Visible = True
            ElseIf QuestionNumber Like "T3C*" Then
                T3CTextBox.Visible = True
            ElseIf QuestionNumber Like "T3D*" Then
                T3DTextBox.Visible = True


            ElseIf QuestionNumber Like "T4A*" Then
                T4ATextBox.Visible = True
            ElseIf QuestionNumber Like "T4B*" Then
                T4BTextBox.Visible = True
            ElseIf QuestionNumber Like "T4C*" Then
                T4CTextBox.Visible = True
            ElseIf QuestionNumber Like "T4D*" Then
                T4DTextBox.Visible = True
            ElseIf QuestionNumber Like "T4E*" Then
                T4ETextBox.Visible = True


            ElseIf QuestionNumber Like "T5A*" Then
                T5ATextBox.Visible = True
            ElseIf QuestionNumber Like "T5B*" Then
                T5BTextBox.Visible = True
            ElseIf QuestionNumber Like "T5C*" Then
                T5CTextBox.Visible = True
            ElseIf QuestionNumber Like "T5D*" Then
                T5DTextBox.Visible = True


            ElseIf QuestionNumber Like "T6A*" Then
                T6ATextBox.Visible = True
            ElseIf QuestionNumber Like "T6B*" Then
                T6BTextBox.Visible = True
            ElseIf QuestionNumber Like "T6C*" Then
                T6CTextBox.Visible = True


            ElseIf QuestionNumber Like "T7A*" Then
                T7ATextBox.Visible = True
            ElseIf QuestionNumber Like "T7B*" Then
                T7BTextBox.Visible = True


            ElseIf QuestionNumber Like "T8A*" Then
                T8ATextBox.Visible = True
            ElseIf QuestionNumber Like "T8B*" Then
                T8BTextBox.Visible = True
            ElseIf QuestionNumber Like "T8C*" Then
                T8CTextBox.Visible = True

            ElseIf QuestionNumber Like "T9A*" Then
                T9ATextBox.Visible = True
            ElseIf QuestionNumber Like "T9B*" Then
                T9BTextBox.Visible = True
            ElseIf QuestionNumber Like "T9C*" Then
                T9CTextBox.Visible = True


            ElseIf QuestionNumber Like "T0A*" Then
                ' The T0 branches come after T9, so the digit 0 sits in the last position of the
                ' series. The order makes no difference to matching because the prefixes never
                ' overlap.
                T0ATextBox.Visible = True
            ElseIf QuestionNumber Like "T0B*" Then
                T0BTextBox.Visible = True
            ElseIf QuestionNumber Like "T0C*" Then
                T0CTextBox.Visible = True


            ElseIf QuestionNumber Like "G1A*" Then
                ' The G series follows the same three-character scheme. Its groups run up to F in
                ' G2, but only to B in G7, G8 and G0.
                G1ATextBox.Visible = True
            ElseIf QuestionNumber Like "G1B*" Then
                G1BTextBox.Visible = True
            ElseIf QuestionNumber Like "G1C*" Then
                G1CTextBox.Visible = True
            ElseIf QuestionNumber Like "G1D*" Then
                G1DTextBox.Visible = True
            ElseIf QuestionNumber Like "G1E*" Then
                G1ETextBox.Visible = True


            ElseIf QuestionNumber Like "G2A*" Then
                G2ATextBox.Visible = True
            ElseIf QuestionNumber Like "G2B*" Then
                G2BTextBox.Visible = True
            ElseIf QuestionNumber Like "G2C*" Then
                G2CTextBox.Visible = True
            ElseIf QuestionNumber Like "G2D*" Then
                G2DTextBox.Visible = True
            ElseIf QuestionNumber Like "G2E*" Then
                G2ETextBox.Visible = True
            ElseIf QuestionNumber Like "G2F*" Then
                G2FTextBox.Visible = True


            ElseIf QuestionNumber Like "G3A*" Then
                G3ATextBox.Visible = True
            ElseIf QuestionNumber Like "G3B*" Then
                G3BTextBox.Visible = True
            ElseIf QuestionNumber Like "G3C*" Then
                G3CTextBox.Visible = True


            ElseIf QuestionNumber Like "G4A*" Then
                G4ATextBox.Visible = True
            ElseIf QuestionNumber Like "G4B*" Then
                G4BTextBox.Visible = True
            ElseIf QuestionNumber Like "G4C*" Then
                G4CTextBox.Visible = True
            ElseIf QuestionNumber Like "G4D*" Then
                G4DTextBox.Visible = True
            ElseIf QuestionNumber Like "G4E*" Then
                G4ETextBox.Visible = True


            ElseIf QuestionNumber Like "G5A*" Then
                G5ATextBox.Visible = True
            ElseIf QuestionNumber Like "G5B*" Then
                G5BTextBox.Visible = True
            ElseIf QuestionNumber Like "G5C*" Then
                G5CTextBox.Visible = True


            ElseIf QuestionNumber Like "G6A*" Then
                G6ATextBox.Visible = True
            ElseIf QuestionNumber Like "G6B*" Then
                G6BTextBox.Visible = True
            ElseIf QuestionNumber Like "G6C*" Then
                G6CTextBox.Visible = True


            ElseIf QuestionNumber Like "G7A*" Then
                G7ATextBox.Visible = True
            ElseIf QuestionNumber Like "G7B*" Then
                G7BTextBox.Visible = True


            ElseIf QuestionNumber Like "G8A*" Then
                G8ATextBox.Visible = True
            ElseIf QuestionNumber Like "G8B*" Then
                G8BTextBox.Visible = True


            ElseIf QuestionNumber Like "G9A*" Then
                G9ATextBox.Visible = True
            ElseIf QuestionNumber Like "G9B*" Then
                G9BTextBox.Visible = True
            ElseIf QuestionNumber Like "G9C*" Then
                G9CTextBox.Visible = True
            ElseIf QuestionNumber Like "G9D*" Then
                G9DTextBox.Visible = True


            ElseIf QuestionNumber Like "G0A*" Then
                G0ATextBox.Visible = True
            ElseIf QuestionNumber Like "G0B*" Then
                G0BTextBox.Visible = True

                '*************************************************************

            ElseIf QuestionNumber Like "E1A*" Then
                E1ATextBox.Visible = True
            ElseIf QuestionNumber Like "E1B*" Then
                E1BTextBox.Visible = True
            ElseIf QuestionNumber Like "E1C*" Then
                E1CTextBox.Visible = True
            ElseIf QuestionNumber Like "E1D*" Then
                E1DTextBox.Visible = True
            ElseIf QuestionNumber Like "E1E*" Then
                E1ETextBox.Visible = True
            ElseIf QuestionNumber Like "E1F*" Then
                E1FTextBox.Visible = True


            ElseIf QuestionNumber Like "E2A*" Then
                E2ATextBox.Visible = True
            ElseIf QuestionNumber Like "E2B*" Then
                E2BTextBox.Visible = True
            ElseIf QuestionNumber Like "E2C*" Then
                E2CTextBox.Visible = True
            ElseIf QuestionNumber Like "E2D*" Then
                E2DTextBox.Visible = True
            ElseIf QuestionNumber Like "E2E*" Then
                E2ETextBox.Visible = True


            ElseIf QuestionNumber Like "E3A*" Then
                E3ATextBox.Visible = True
            ElseIf QuestionNumber Like "E3B*" Then
                E3BTextBox.Visible = True
            ElseIf QuestionNumber Like "E3C*" Then
                E3CTextBox.Visible = True


            ElseIf QuestionNumber Like "E4A*" Then
                E4ATextBox.Visible = True
            ElseIf QuestionNumber Like "E4B*" Then
                E4BTextBox.Visible = True
            ElseIf QuestionNumber Like "E4C*" Then
                E4CTextBox.Visible = True
            ElseIf QuestionNumber Like "E4D*" Then
                E4DTextBox.Visible = True
            ElseIf QuestionNumber Like "E4E*" Then
                E4ETextBox.Visible = True


            ElseIf QuestionNumber Like "E5A*" Then
                E5ATextBox.Visible = True
            ElseIf QuestionNumber Like "E5B*" Then
                E5BTextBox.Visible = True
            ElseIf QuestionNumber Like "E5C*" Then
                E5CTextBox.Visible = True
            ElseIf QuestionNumber Like "E5D*" Then
                E5DTextBox.Visible = True


            ElseIf QuestionNumber Like "E6A*" Then
                E6ATextBox.Visible = True
            ElseIf QuestionNumber Like "E6B*" Then
                E6BTextBox.Visible = True
            ElseIf QuestionNumber Like "E6C*" Then
                E6CTextBox.Visible = True
            ElseIf QuestionNumber Like "E6D*" Then
                E6DTextBox.Visible = True
            ElseIf QuestionNumber Like "E6E*" Then
                E6ETextBox.Visible = True
            ElseIf QuestionNumber Like "E6F*" Then
                E6FTextBox.Visible = True

            ElseIf QuestionNumber Like "E7A*" Then
                E7ATextBox.Visible = True
            ElseIf QuestionNumber Like "E7B*" Then
                E7BTextBox.Visible = True
            ElseIf QuestionNumber Like "E7C*" Then
                E7CTextBox.Visible = True
            ElseIf QuestionNumber Like "E7D*" Then
                E7DTextBox.Visible = True
            ElseIf QuestionNumber Like "E7E*" Then
                E7ETextBox.Visible = True
            ElseIf QuestionNumber Like "E7F*" Then
                E7FTextBox.Visible = True
            ElseIf QuestionNumber Like "E7G*" Then
                E7GTextBox.Visible = True
            ElseIf QuestionNumber Like "E7H*" Then
                E7HTextBox.Visible = True

            ElseIf QuestionNumber Like "E8A*" Then
                E8ATextBox.Visible = True
            ElseIf QuestionNumber Like "E8B*" Then
                E8BTextBox.Visible = True
            ElseIf QuestionNumber Like "E8C*" Then
                E8CTextBox.Visible = True
            ElseIf QuestionNumber Like "E8D*" Then
                E8DTextBox.Visible = True


            ElseIf QuestionNumber Like "E9A*" Then
                E9ATextBox.Visible = True
            ElseIf QuestionNumber Like "E9B*" Then
                E9BTextBox.Visible = True
            ElseIf QuestionNumber Like "E9C*" Then
                E9CTextBox.Visible = True
            ElseIf QuestionNumber Like "E9D*" Then
                E9DTextBox.Visible = True
            ElseIf QuestionNumber Like "E9E*" Then
                E9ETextBox.Visible = True
            ElseIf QuestionNumber Like "E9F*" Then
                E9FTextBox.Visible = True
            ElseIf QuestionNumber Like "E9G*" Then
                E9GTextBox.Visible = True
            ElseIf QuestionNumber Like "E9H*" Then
                E9HTextBox.Visible = True

                '*************************************************************

            ElseIf QuestionNumber Like "E0A*" Then
                ' This is the last branch. A number that starts with no listed prefix, such as
                ' "E0B12" or an empty string, leaves every text box unchanged.
                E0ATextBox.Visible = True
            End If

            ' Each * matches zero or more characters, so "T***" behaves like "T*" and accepts any
            ' value whose first character is T. For example "T3C07" shows the technician page. A
            ' value whose first letter is not T, G or E shows no page but still reaches the
            ' resolution steps below.
            If QuestionNumber Like "T***" Then

                ' The page is shown first, and then the helper for that test type's current text
                ' boxes runs. Both calls are made for every T-prefixed number, whether or not a
                ' text box branch above matched.
                ShowTechnicianTestPage()
                TechnicianCurrentTextBoxes()

            ElseIf QuestionNumber Like "G***" Then
                ShowGeneralTestPage()
                GeneralCurrentTextBoxes()

            ElseIf QuestionNumber Like "E***" Then
                ShowExtraTestPage()
                ExtraCurrentTextBoxes()


            End If

            ' These run for every question number that gets this far, including ones that matched
            ' neither a text box nor a page. The text box placement follows the resolution
            ' setting.
            SetProgramResolution()
            TextBoxLocate()

            ' The button hides itself only after every step above has finished without throwing.
            BackToQuestionButton.Visible = False

        Catch

        Finally

        End Try

    End Sub

#End Region

#Region " Form1_Load "

    ''' <summary>
    ''' Startup handler. It sizes the window first, then calls the setup helpers in sequence, and it
    ''' disables MenuItem6 last.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' As in the button handler, the empty Catch hides failures. If any helper throws, every
        ' later helper is skipped and MenuItem6 stays enabled.
        Try

            Dim cW As Integer 'Primary screen width.
            Dim cH As Integer 'Primary screen height.
            Dim sX As Integer 'Primary screen X coordinates.
            Dim sY As Integer 'Primary screen Y coordinates.

            ' WorkingArea leaves out docked bars such as the taskbar, so it can be smaller than
            ' the screen bounds. For example, a 1920x1080 screen with a 40-pixel taskbar along the
            ' bottom gives 1920x1040 at (0, 0). A taskbar on the top or left side makes sY or sX
            ' nonzero.
            cW = Screen.PrimaryScreen.WorkingArea.Width
            cH = Screen.PrimaryScreen.WorkingArea.Height
            sX = Screen.PrimaryScreen.WorkingArea.X
            sY = Screen.PrimaryScreen.WorkingArea.Y

            ' Width and Height are set before Location, so the form is moved to the working area's
            ' top-left corner after it has been resized to fill it.
            Me.Width = cW
            Me.Height = cH
            Me.Location = New System.Drawing.Point(sX, sY)

            ' DetermineLastTest runs before SetProgramResolution and the other helpers, so it is
            ' the first setup step after the window has been sized.
            DetermineLastTest()

            ' SetProgramResolution runs here at load and again in BackToQuestionButton_Click, so
            ' both the first layout and the return to a question go through it.
            SetProgramResolution()
            DetermineFontCheckState()
            GetGrades()
            MenuItemSelect()

            ' This is only reached when every helper above returned normally. That is the one path
            ' on which the menu item is disabled.
            MenuItem6.Enabled = False

        Catch

        Finally

        End Try

    End Sub

#End Region

#End Region

End Class

#End Region
