' Places a large set of text boxes at one screen-scaled point, and switches the test page into
' full-screen views of a figure or of CFR text. Each of the three figure handlers and the three
' CFR handlers follows the same order: read the primary screen's working area, call the hide
' routines for its own section (Technician, General or Extra), then stretch its control over that
' area and show it. All six handlers also make BackToQuestionButton visible, so that one button
' serves every enlarged view. TextBoxLocate shares no state with the click handlers; it only
' scales a fixed reference coordinate to the current screen.
Imports HardwareMotherboardID
Imports System.Threading.Thread
Imports System.Globalization.CultureInfo

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '***********************************************************************************************************************
    ' SYSTEM CONFIGURATION
    '***********************************************************************************************************************

#Region "Text Box Placement"
    '
    ' Locate Text Boxes
    '
    Private Sub TextBoxLocate()
        ' Integers hold the scaled point. The right-hand sides below are Double, because "/" in
        ' Visual Basic always divides in floating point. The assignment therefore converts
        ' implicitly, rounding to the nearest whole number with ties going to the even number.
        Dim wkScreenXlocation, wkScreenYlocation As Integer
        ' Scales X = 190 from a 1024-wide reference to the working area's width. At 1024 it stays
        ' 190. At 1920 it is 1920/1024*190 = 1.875*190 = 356.25, stored as 356. At 1366 it is
        ' 253.457..., stored as 253.
        wkScreenXlocation = ((Screen.PrimaryScreen.WorkingArea.Width / 1024) * 190)
        ' Scales Y = 500 from a 768-high reference to the working area's height. The working area
        ' excludes the taskbar, so a 1080-pixel screen with a 40-pixel taskbar gives 1040/768*500
        ' = 677.08, stored as 677. A 768-high area gives exactly 500.
        wkScreenYlocation = ((Screen.PrimaryScreen.WorkingArea.Height / 768) * 500)

        ' Every box below gets this same point, so they all overlap at one spot. Whichever box is
        ' visible is the one seen there. The point is computed once per call, so the method must
        ' run again for new positions to follow a change in the working area.
        T1ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T1ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T1BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T1CTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T1DTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        ' The number of boxes differs per group. For example, T4 runs from A to E while T6 and T8
        ' stop at C and T7 stops at B. A box added to the form needs its own line here to be
        ' moved.
        T2ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T2BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T2CTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T2DTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        T3ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T3BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T3CTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T3DTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        T4ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T4BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T4CTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T4DTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T4ETextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        T5ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T5BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T5CTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T5DTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        T6ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T6BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T6CTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        T7ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T7BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        T8ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T8BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T8CTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        T9ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T9BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T9CTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        T0ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T0BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        T0CTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        ' The G-prefixed boxes receive the identical point. Their letter ranges also vary, from
        ' A–B in G7, G8 and G0 up to A–F in G2.
        G1ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        G1BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        G1CTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        G1DTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        G1ETextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        G2ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        G2BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        G2CTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        G2DTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        G2ETextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        G2FTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        G3ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        G3BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        G3CTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        G4ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        G4BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        G4CTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        G4DTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        G4ETextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        G5ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        G5BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        G5CTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        G6ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        G6BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        G6CTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        G7ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        G7BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        G8ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        G8BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        G9ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        G9BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        G9CTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        G9DTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        G0ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        G0BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        ' The E-prefixed boxes follow the same pattern. E7 and E9 are the longest groups, running
        ' A to H, and E0 has only its A box.
        E1ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E1BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E1CTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E1DTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E1ETextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E1FTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        E2ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E2BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E2CTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E2DTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E2ETextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        E3ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E3BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E3CTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        E4ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E4BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E4CTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E4DTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E4ETextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        E5ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E5BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E5CTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E5DTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        E6ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E6BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E6CTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E6DTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E6ETextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E6FTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        E7ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E7BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E7CTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E7DTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E7ETextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E7FTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E7GTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E7HTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        E8ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E8BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E8CTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E8DTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        E9ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E9BTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E9CTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E9DTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E9ETextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E9FTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E9GTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)
        E9HTextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

        ' E0A is the last box placed. Any box not listed in this method keeps whatever location it
        ' already had.
        E0ATextBox.Location = New Point(wkScreenXlocation, wkScreenYlocation)

    End Sub
#End Region

#Region "View Technician Graphic / Formula on Test Layout Page"
    '
    'View Technician Graphic / Formula on Test Page
    '
    Private Sub TechnicianFigureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TechnicianFigureBox.Click
        ' Working copies of the primary screen's working area, which is the desktop minus taskbars
        ' and docked toolbars. They are read fresh on each click, so a resolution change is picked
        ' up the next time the figure is opened.
        Dim wk_User_Screen_Width As Integer
        Dim wk_User_Screen_Height As Integer
        Dim wk_User_Screen_X_Position As Integer
        Dim wk_User_Screen_Y_Position As Integer

        wk_User_Screen_Width = Screen.PrimaryScreen.WorkingArea.Width
        wk_User_Screen_Height = Screen.PrimaryScreen.WorkingArea.Height
        ' X and Y are not always zero. With the taskbar docked on the left or top, the working
        ' area starts after it. Using them as the location keeps the enlarged figure from starting
        ' under the taskbar.
        wk_User_Screen_X_Position = Screen.PrimaryScreen.WorkingArea.X
        wk_User_Screen_Y_Position = Screen.PrimaryScreen.WorkingArea.Y

        ' Hides the technician question page and grade controls before the figure is enlarged, so
        ' they do not show around or over the full-size picture box.
        HideTechnicianTestPage()
        HideTechnicianGrades()

        ' Location and size together make the picture box cover the whole working area. For
        ' example, a 1920x1040 area at (0,0) gives a box from (0,0) to (1920,1040).
        TechnicianFigureBox.Location = New Point(wk_User_Screen_X_Position, wk_User_Screen_Y_Position)
        TechnicianFigureBox.Size = New Size(wk_User_Screen_Width, wk_User_Screen_Height)
        ' StretchImage fills the box in both directions independently, so an image whose
        ' proportions differ from the working area's proportions is distorted rather than
        ' letterboxed.
        TechnicianFigureBox.SizeMode = PictureBoxSizeMode.StretchImage
        TechnicianFigureBox.Visible = True

        ' The back button is shown only after the figure is in place. All six handlers in this
        ' file set the same button visible.
        BackToQuestionButton.Visible = True

    End Sub

#End Region

#Region "View General Graphic / Formula on Test Layout Page"
    '
    'View General Graphic / Formula on Test Page
    '
    Private Sub GeneralFigureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneralFigureBox.Click
        ' Same sequence as the technician figure handler, applied to GeneralFigureBox. Only the
        ' controls involved differ.
        Dim wk_User_Screen_Width As Integer
        Dim wk_User_Screen_Height As Integer
        Dim wk_User_Screen_X_Position As Integer
        Dim wk_User_Screen_Y_Position As Integer

        wk_User_Screen_Width = Screen.PrimaryScreen.WorkingArea.Width
        wk_User_Screen_Height = Screen.PrimaryScreen.WorkingArea.Height
        wk_User_Screen_X_Position = Screen.PrimaryScreen.WorkingArea.X
        wk_User_Screen_Y_Position = Screen.PrimaryScreen.WorkingArea.Y

        ' The General hide routines are used here, not the Technician ones, so only the general
        ' section's page and grades are cleared before its figure fills the screen.
        HideGeneralTestPage()
        HideGeneralGrades()

        GeneralFigureBox.Location = New Point(wk_User_Screen_X_Position, wk_User_Screen_Y_Position)
        GeneralFigureBox.Size = New Size(wk_User_Screen_Width, wk_User_Screen_Height)
        ' As with the other figures, the image is stretched to the working area's exact size
        ' without keeping its aspect ratio.
        GeneralFigureBox.SizeMode = PictureBoxSizeMode.StretchImage
        GeneralFigureBox.Visible = True

        BackToQuestionButton.Visible = True

    End Sub

#End Region

#Region "View Extra Graphic / Formula on Test Layout Page"
    '
    'View Extra Graphic / Formula on Test Page
    '
    Private Sub ExtraFigureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtraFigureBox.Click
        ' Extra-section counterpart of the two figure handlers above, using ExtraFigureBox and the
        ' Extra hide routines.
        Dim wk_User_Screen_Width As Integer
        Dim wk_User_Screen_Height As Integer
        Dim wk_User_Screen_X_Position As Integer
        Dim wk_User_Screen_Y_Position As Integer

        wk_User_Screen_Width = Screen.PrimaryScreen.WorkingArea.Width
        wk_User_Screen_Height = Screen.PrimaryScreen.WorkingArea.Height
        wk_User_Screen_X_Position = Screen.PrimaryScreen.WorkingArea.X
        wk_User_Screen_Y_Position = Screen.PrimaryScreen.WorkingArea.Y

        ' Clears the extra test page and its grades first, so the enlarged ExtraFigureBox is the
        ' only content left in front apart from the back button.
        HideExtraTestPage()
        HideExtraGrades()

        ExtraFigureBox.Location = New Point(wk_User_Screen_X_Position, wk_User_Screen_Y_Position)
        ExtraFigureBox.Size = New Size(wk_User_Screen_Width, wk_User_Screen_Height)
        ExtraFigureBox.SizeMode = PictureBoxSizeMode.StretchImage
        ExtraFigureBox.Visible = True

        ' Shown last, after the figure is sized and visible, matching the order of the other
        ' handlers.
        BackToQuestionButton.Visible = True

    End Sub

#End Region

#Region "View Technician CFR Text"

    ''' <summary>
    ''' Expands the technician CFR text box to fill the working area, in the same way the figure
    ''' handlers expand their picture boxes. There is no SizeMode step, because the text reflows
    ''' inside the new size instead of being scaled.
    ''' </summary>
    Private Sub TechnicianCFRTextBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TechnicianCFRTextBox.Click

        ' The Catch below is empty, so any exception in these steps is discarded. The steps after
        ' the failing one are then skipped without a message, which can leave the page hidden
        ' while the text box is not yet shown.
        Try

            Dim wk_User_Screen_Width As Integer
            Dim wk_User_Screen_Height As Integer
            Dim wk_User_Screen_X_Position As Integer
            Dim wk_User_Screen_Y_Position As Integer

            wk_User_Screen_Width = Screen.PrimaryScreen.WorkingArea.Width
            wk_User_Screen_Height = Screen.PrimaryScreen.WorkingArea.Height
            wk_User_Screen_X_Position = Screen.PrimaryScreen.WorkingArea.X
            wk_User_Screen_Y_Position = Screen.PrimaryScreen.WorkingArea.Y

            ' The test page and grades are hidden before the text box grows, in the same order
            ' used by the figure handlers.
            HideTechnicianTestPage()
            HideTechnicianGrades()

            TechnicianCFRTextBox.Location = New Point(wk_User_Screen_X_Position, wk_User_Screen_Y_Position)
            TechnicianCFRTextBox.Size = New Size(wk_User_Screen_Width, wk_User_Screen_Height)
            ' Visible is set after the location and size, so the box first appears at full size
            ' rather than at its design-time position.
            TechnicianCFRTextBox.Visible = True

            BackToQuestionButton.Visible = True

        Catch
        End Try
    End Sub

#End Region

#Region "View General CFR Text"

    ''' <summary>
    ''' General-section counterpart of the technician CFR handler, with the same silent Try/Catch
    ''' around all of its steps.
    ''' </summary>
    Private Sub GeneralCFRTextBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneralCFRTextBox.Click
        Try

            Dim wk_User_Screen_Width As Integer
            Dim wk_User_Screen_Height As Integer
            Dim wk_User_Screen_X_Position As Integer
            Dim wk_User_Screen_Y_Position As Integer

            wk_User_Screen_Width = Screen.PrimaryScreen.WorkingArea.Width
            wk_User_Screen_Height = Screen.PrimaryScreen.WorkingArea.Height
            wk_User_Screen_X_Position = Screen.PrimaryScreen.WorkingArea.X
            wk_User_Screen_Y_Position = Screen.PrimaryScreen.WorkingArea.Y

            ' Only the general test page and grades are hidden. The technician and extra sections
            ' are left unchanged by this click.
            HideGeneralTestPage()
            HideGeneralGrades()

            GeneralCFRTextBox.Location = New Point(wk_User_Screen_X_Position, wk_User_Screen_Y_Position)
            GeneralCFRTextBox.Size = New Size(wk_User_Screen_Width, wk_User_Screen_Height)
            GeneralCFRTextBox.Visible = True

            ' The same shared back button is shown here as in the figure views. This is the last
            ' step, so it is skipped if anything earlier throws.
            BackToQuestionButton.Visible = True

        Catch
        End Try
    End Sub

#End Region

#Region "View Extra CFR Text"

    ''' <summary>
    ''' Extra-section counterpart of the two CFR handlers above. It reads the working area again on
    ''' every click rather than reusing stored values.
    ''' </summary>
    Private Sub ExtraCFRTextBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtraCFRTextBox.Click

        Try

            Dim wk_User_Screen_Width As Integer
            Dim wk_User_Screen_Height As Integer
            Dim wk_User_Screen_X_Position As Integer
            Dim wk_User_Screen_Y_Position As Integer

            wk_User_Screen_Width = Screen.PrimaryScreen.WorkingArea.Width
            wk_User_Screen_Height = Screen.PrimaryScreen.WorkingArea.Height
            wk_User_Screen_X_Position = Screen.PrimaryScreen.WorkingArea.X
            wk_User_Screen_Y_Position = Screen.PrimaryScreen.WorkingArea.Y

            ' Calls the Extra hide routines, mirroring the extra figure handler, before enlarging
            ' ExtraCFRTextBox.
            HideExtraTestPage()
            HideExtraGrades()

            ExtraCFRTextBox.Location = New Point(wk_User_Screen_X_Position, wk_User_Screen_Y_Position)
            ExtraCFRTextBox.Size = New Size(wk_User_Screen_Width, wk_User_Screen_Height)
            ' Once visible at full working-area size, the text box covers the section until other
            ' code hides or resizes it.
            ExtraCFRTextBox.Visible = True

            ' As in every handler in this file, the back button is made visible last.
            BackToQuestionButton.Visible = True

        Catch
        End Try
    End Sub

#End Region

End Class
