' Tracks three view choices for the main form: which license section (Technician, General or
' Extra) is active, the point size of the quiz controls, and whether the Technician question page
' is visible. The check marks on the section and size menu items act as the shared state. The
' setters clear a whole group of items and then check one. The two Determine methods read
' application-settings keys named after those same menu items and replay the choice through the
' setters or the grade-display methods. Most of these methods swallow every exception, so a
' missing or malformed setting just leaves the form as it was.
#Region " Option Statements "

Option Explicit On
Option Strict Off

#End Region

#Region " Imports "

Imports System
Imports System.IO.Path
Imports System.Media.SoundPlayer
Imports Microsoft.VisualBasic.ControlChars
Imports Microsoft.VisualBasic.FileIO
Imports System.Drawing.Color
Imports System.Runtime.InteropServices
Imports Ham_Radio_License_Complete.Form1
Imports System.Net.Mail
Imports System.Globalization.CultureInfo
Imports HardwareMotherboardID
Imports System.Configuration
Imports System.Security.Cryptography.DSACryptoServiceProvider
Imports System.Security.Cryptography.RSACryptoServiceProvider


#End Region

Partial Public Class Form1
	Inherits System.Windows.Forms.Form

#Region " Set Test Type "

	''' <summary>
	''' Each public wrapper exists so callers outside this class can pick a section without seeing
	''' the LastTestOpened enum or the private SetTest.
	''' </summary>
	Public Sub SetTechnician()
		SetTest(LastTestOpened.Technician)
	End Sub

	Public Sub SetGeneral()
		SetTest(LastTestOpened.General)
	End Sub

	Public Sub SetExtra()
		SetTest(LastTestOpened.Extra)
	End Sub

	''' <summary>
	''' Keeps the three section menu items mutually exclusive: all three are unchecked first, then
	''' the one matching Test is checked. A value outside the three cases leaves none checked. Any
	''' exception from the menu items is discarded by the empty Catch.
	''' </summary>
	Private Sub SetTest(ByVal Test As LastTestOpened)

		Try
			' Clearing before the Select Case is what keeps only one section checked. Without it,
			' a previous choice would stay checked next to the new one.
			MenuItem8.Checked = False
			MenuItem19.Checked = False
			MenuItem28.Checked = False

			' The menu item order here (8, 19, 28) matches the setting keys DetermineLastTest
			' reads, so the check state and the saved keys refer to the same items.
			Select Case Test
				Case LastTestOpened.Technician
					MenuItem8.Checked = True
				Case LastTestOpened.General
					MenuItem19.Checked = True
				Case LastTestOpened.Extra
					MenuItem28.Checked = True
			End Select

		Catch

		End Try

	End Sub

#End Region

#Region " Determine Last Test Opened "

	''' <summary>
	''' If they select technician then go to the technician page.
	''' If they select general then go to the general page.
	''' If they select extra then go to the extra page.
	''' </summary>
	Private Sub DetermineLastTest()

		' A missing key makes AppSettingsReader.GetValue throw, and a value that is not a Boolean
		' string makes the CType conversion throw. Either way the empty Catch leaves the grades
		' and the form title untouched.
		Try

			' Setting keys are the menu item names plus ".Checked", the same items SetTest
			' toggles, so the stored values mirror the section check marks.
			Dim appSettings As New System.Configuration.AppSettingsReader

			'Grab the Last changes test in order to open the proper test grades.
			'We could have 3 choices: Technician, General AND/OR Extra 
			Dim mTechnician As String = CType(appSettings.GetValue("MenuItem8.Checked", GetType(String)), String)

			' All three keys are read before any branch runs, so a problem with any one of them
			' aborts the whole method, even if an earlier key would have decided the section.
			Dim mGeneral As String = CType(appSettings.GetValue("MenuItem19.Checked", GetType(String)), String)

			' Precedence is Technician, then General, then Extra. If more than one key reads
			' "True", only the first in that order takes effect, and the other sections are not
			' hidden in that path.
			Dim mExtra As String = CType(appSettings.GetValue("MenuItem28.Checked", GetType(String)), String)

			'If the Technician was set last then determine whether it was checked and if so...
			'open the technician section.
			If CType(mTechnician, Boolean) Then

				'Show the grades for the technician section...
				ShowTechnicianGrades()

				'Update th form title
				Me.Text = "Ham Radio License Complete - Technician Section"

			ElseIf CType(mGeneral, Boolean) Then

				'Show the general grades...
				ShowGeneralGrades()

				'Update the form title
				Me.Text = "Ham Radio License Complete - General Section"

			ElseIf CType(mExtra, Boolean) Then

				'Show the extra grades...
				ShowExtraGrades()

				'update th form title
				Me.Text = "Ham Radio License Complete - Extra Section"

			Else

				'We default everything to technician because it all belongs to that technician section
				ShowTechnicianGrades()

				'Update th form title
				Me.Text = "Ham Radio License Complete - Technician Section"

				'We hide both the General and Extra grades...
				HideGeneralGrades()
				' Only the fallback branch hides the General and Extra grades. The three explicit
				' branches show one section and leave the others as they were.
				HideExtraGrades()

			End If

		Catch
		End Try

	End Sub

#End Region

#Region " Set Font Size "

	''' <summary>
	''' The nine public wrappers map one to one onto FontSize members. The actual point size is the
	''' integer value each member is defined with, not the digit in the wrapper's name.
	''' </summary>
	Public Sub SetSize1Font()

		SetSize(FontSize.Size1)

	End Sub

	Public Sub SetSize2Font()

		SetSize(FontSize.Size2)

	End Sub

	Public Sub SetSize3Font()

		SetSize(FontSize.Size3)

	End Sub

	Public Sub SetSize4Font()

		SetSize(FontSize.Size4)

	End Sub

	Public Sub SetSize5Font()

		SetSize(FontSize.Size5)

	End Sub

	Public Sub SetSize6Font()

		SetSize(FontSize.Size6)

	End Sub

	Public Sub SetSize7Font()

		SetSize(FontSize.Size7)

	End Sub

	Public Sub SetSize8Font()

		SetSize(FontSize.Size8)

	End Sub

	Public Sub SetSize9Font()

		SetSize(FontSize.Size9)

	End Sub

	''' <summary>
	''' Applies one font to every question, answer, score and per-section control, then moves the
	''' size check mark to the matching menu item. There is no Try block here, so any exception goes
	''' back to the caller. When called from DetermineFontCheckState, such an exception is swallowed
	''' there.
	''' </summary>
	Private Sub SetSize(ByVal Size As FontSize)

        ' Resetting this textbox to Courier New 9pt first fixes the family that NewFont borrows on
        ' the next line. The result is always a Courier New family whatever font the textbox had
        ' before, and only the size changes between calls.
        AnswerDTextBox.Font = New Font("Courier New", 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

        'Then we change the Font size to whatever we want
        Dim NewFont As Font = New Font(AnswerDTextBox.Font.FontFamily, CType(Size, Integer))
        ' NewFont takes its size from CType(Size, Integer) in the Font default units of points,
        ' with Regular style. A single Font instance is shared by every control assigned below, so
        ' they all change together.
        LabelQuestionCounter.Font = NewFont
        QuestionTextBox.Font = NewFont
        LabelAnswerA.Font = NewFont
        LabelAnswerB.Font = NewFont
        LabelAnswerC.Font = NewFont
        LabelAnswerD.Font = NewFont
        AnswerATextBox.Font = NewFont
        AnswerBTextBox.Font = NewFont
        AnswerCTextBox.Font = NewFont
        AnswerDTextBox.Font = NewFont
        TechnicianAnswerAButton.Font = NewFont
        TechnicianAnswerBButton.Font = NewFont
        TechnicianAnswerCButton.Font = NewFont
        TechnicianAnswerDButton.Font = NewFont
        GeneralAnswerAButton.Font = NewFont
        GeneralAnswerBButton.Font = NewFont
        GeneralAnswerCButton.Font = NewFont
        GeneralAnswerDButton.Font = NewFont
        ExtraAnswerAButton.Font = NewFont
        ExtraAnswerBButton.Font = NewFont
        ExtraAnswerCButton.Font = NewFont
        ExtraAnswerDButton.Font = NewFont
        LabelCorrectAnswers.Font = NewFont
        LabelWrongAnswers.Font = NewFont
        LabelGrade.Font = NewFont
        TextBoxCorrectAnswers.Font = NewFont
        TextBoxWrongAnswers.Font = NewFont
        BackToQuestionButton.Font = NewFont
        TechnicianCFRTextBox.Font = NewFont
        GeneralCFRTextBox.Font = NewFont
        ExtraCFRTextBox.Font = NewFont
        T1Label.Font = NewFont
        T2Label.Font = NewFont
        T3Label.Font = NewFont
        T4Label.Font = NewFont
        T5Label.Font = NewFont
        T6Label.Font = NewFont
        T7Label.Font = NewFont
        T8Label.Font = NewFont
        T9Label.Font = NewFont
        T0Label.Font = NewFont
        G1Label.Font = NewFont
        G2Label.Font = NewFont
        G3Label.Font = NewFont
        G4Label.Font = NewFont
        G5Label.Font = NewFont
        G6Label.Font = NewFont
        G7Label.Font = NewFont
        G8Label.Font = NewFont
        G9Label.Font = NewFont
        G0Label.Font = NewFont
        E1Label.Font = NewFont
        E2Label.Font = NewFont
        E3Label.Font = NewFont
        E4Label.Font = NewFont
        E5Label.Font = NewFont
        E6Label.Font = NewFont
        E7Label.Font = NewFont
        E8Label.Font = NewFont
        E9Label.Font = NewFont
        E0Label.Font = NewFont
        T1AButton.Font = NewFont
        T1BButton.Font = NewFont
        T1CButton.Font = NewFont
        T1DButton.Font = NewFont
        T2AButton.Font = NewFont
        T2BButton.Font = NewFont
        T2CButton.Font = NewFont
        T2DButton.Font = NewFont
        T3AButton.Font = NewFont
        T3BButton.Font = NewFont
        T3CButton.Font = NewFont
        T3DButton.Font = NewFont
        T4AButton.Font = NewFont
        T4BButton.Font = NewFont
        T4CButton.Font = NewFont
        T4DButton.Font = NewFont
        T4EButton.Font = NewFont
        T5AButton.Font = NewFont
        T5BButton.Font = NewFont
        T5CButton.Font = NewFont
        T5DButton.Font = NewFont
        T6AButton.Font = NewFont
        T6BButton.Font = NewFont
        T6CButton.Font = NewFont
        T7AButton.Font = NewFont
        T7BButton.Font = NewFont
        T8AButton.Font = NewFont
        T8BButton.Font = NewFont
        T8CButton.Font = NewFont
        T9AButton.Font = NewFont
        T9BButton.Font = NewFont
        T9CButton.Font = NewFont
        T0AButton.Font = NewFont
        T0BButton.Font = NewFont
        T0CButton.Font = NewFont
        G1AButton.Font = NewFont
        G1BButton.Font = NewFont
        G1CButton.Font = NewFont
        G1DButton.Font = NewFont
        G1EButton.Font = NewFont
        G2AButton.Font = NewFont
        G2BButton.Font = NewFont
        G2CButton.Font = NewFont
        G2DButton.Font = NewFont
        G2EButton.Font = NewFont
        G2FButton.Font = NewFont
        G3AButton.Font = NewFont
        G3BButton.Font = NewFont
        G3CButton.Font = NewFont
        G4AButton.Font = NewFont
        G4BButton.Font = NewFont
        G4CButton.Font = NewFont
        G4DButton.Font = NewFont
        G4EButton.Font = NewFont
        G5AButton.Font = NewFont
        G5BButton.Font = NewFont
        G5CButton.Font = NewFont
        G6AButton.Font = NewFont
        G6BButton.Font = NewFont
        G6CButton.Font = NewFont
        G7AButton.Font = NewFont
        G7BButton.Font = NewFont
        G8AButton.Font = NewFont
        G8BButton.Font = NewFont
        G9AButton.Font = NewFont
        G9BButton.Font = NewFont
        G9CButton.Font = NewFont
        G9DButton.Font = NewFont
        G0AButton.Font = NewFont
        G0BButton.Font = NewFont
        E1AButton.Font = NewFont
        E1BButton.Font = NewFont
        E1CButton.Font = NewFont
        E1DButton.Font = NewFont
        E1EButton.Font = NewFont
        E1FButton.Font = NewFont
        E2AButton.Font = NewFont
        E2BButton.Font = NewFont
        E2CButton.Font = NewFont
        E2DButton.Font = NewFont
        E2EButton.Font = NewFont
        E3AButton.Font = NewFont
        E3BButton.Font = NewFont
        E3CButton.Font = NewFont
        E4AButton.Font = NewFont
        E4BButton.Font = NewFont
        E4CButton.Font = NewFont
        E4DButton.Font = NewFont
        E4EButton.Font = NewFont
        E5AButton.Font = NewFont
        E5BButton.Font = NewFont
        E5CButton.Font = NewFont
        E5DButton.Font = NewFont
        E6AButton.Font = NewFont
        E6BButton.Font = NewFont
        E6CButton.Font = NewFont
        E6DButton.Font = NewFont
        E6EButton.Font = NewFont
        E6FButton.Font = NewFont
        E7AButton.Font = NewFont
        E7BButton.Font = NewFont
        E7CButton.Font = NewFont
        E7DButton.Font = NewFont
        E7EButton.Font = NewFont
        E7FButton.Font = NewFont
        E7GButton.Font = NewFont
        E7HButton.Font = NewFont
        E8AButton.Font = NewFont
        E8BButton.Font = NewFont
        E8CButton.Font = NewFont
        E8DButton.Font = NewFont
        E9AButton.Font = NewFont
        E9BButton.Font = NewFont
        E9CButton.Font = NewFont
        E9DButton.Font = NewFont
        E9EButton.Font = NewFont
        E9FButton.Font = NewFont
        E9GButton.Font = NewFont
        E9HButton.Font = NewFont
        E0AButton.Font = NewFont
        T1ATextBox.Font = NewFont
        T1BTextBox.Font = NewFont
        T1CTextBox.Font = NewFont
        T1DTextBox.Font = NewFont
        T2ATextBox.Font = NewFont
        T2BTextBox.Font = NewFont
        T2CTextBox.Font = NewFont
        T2DTextBox.Font = NewFont
        T3ATextBox.Font = NewFont
        T3BTextBox.Font = NewFont
        T3CTextBox.Font = NewFont
        T3DTextBox.Font = NewFont
        T4ATextBox.Font = NewFont
        T4BTextBox.Font = NewFont
        T4CTextBox.Font = NewFont
        T4DTextBox.Font = NewFont
        T4ETextBox.Font = NewFont
        T5ATextBox.Font = NewFont
        T5BTextBox.Font = NewFont
        T5CTextBox.Font = NewFont
        T5DTextBox.Font = NewFont
        T6ATextBox.Font = NewFont
        T6BTextBox.Font = NewFont
        T6CTextBox.Font = NewFont
        T7ATextBox.Font = NewFont
        T7BTextBox.Font = NewFont
        T8ATextBox.Font = NewFont
        T8BTextBox.Font = NewFont
        T8CTextBox.Font = NewFont
        T9ATextBox.Font = NewFont
        T9BTextBox.Font = NewFont
        T9CTextBox.Font = NewFont
        T0ATextBox.Font = NewFont
        T0BTextBox.Font = NewFont
        T0CTextBox.Font = NewFont
        G1ATextBox.Font = NewFont
        G1BTextBox.Font = NewFont
        G1CTextBox.Font = NewFont
        G1DTextBox.Font = NewFont
        G1ETextBox.Font = NewFont
        G2ATextBox.Font = NewFont
        G2BTextBox.Font = NewFont
        G2CTextBox.Font = NewFont
        G2DTextBox.Font = NewFont
        G2ETextBox.Font = NewFont
        G2FTextBox.Font = NewFont
        G3ATextBox.Font = NewFont
        G3BTextBox.Font = NewFont
        G3CTextBox.Font = NewFont
        G4ATextBox.Font = NewFont
        G4BTextBox.Font = NewFont
        G4CTextBox.Font = NewFont
        G4DTextBox.Font = NewFont
        G4ETextBox.Font = NewFont
        G5ATextBox.Font = NewFont
        G5BTextBox.Font = NewFont
        G5CTextBox.Font = NewFont
        G6ATextBox.Font = NewFont
        G6BTextBox.Font = NewFont
        G6CTextBox.Font = NewFont
        G7ATextBox.Font = NewFont
        G7BTextBox.Font = NewFont
        G8ATextBox.Font = NewFont
        G8BTextBox.Font = NewFont
        G9ATextBox.Font = NewFont
        G9BTextBox.Font = NewFont
        G9CTextBox.Font = NewFont
        G9DTextBox.Font = NewFont
        G0ATextBox.Font = NewFont
        G0BTextBox.Font = NewFont
        E1ATextBox.Font = NewFont
        E1BTextBox.Font = NewFont
        E1CTextBox.Font = NewFont
        E1DTextBox.Font = NewFont
        E1ETextBox.Font = NewFont
        E1FTextBox.Font = NewFont
        E2ATextBox.Font = NewFont
        E2BTextBox.Font = NewFont
        E2CTextBox.Font = NewFont
        E2DTextBox.Font = NewFont
        E2ETextBox.Font = NewFont
        E3ATextBox.Font = NewFont
        E3BTextBox.Font = NewFont
        E3CTextBox.Font = NewFont
        E4ATextBox.Font = NewFont
        E4BTextBox.Font = NewFont
        E4CTextBox.Font = NewFont
        E4DTextBox.Font = NewFont
        E4ETextBox.Font = NewFont
        E5ATextBox.Font = NewFont
        E5BTextBox.Font = NewFont
        E5CTextBox.Font = NewFont
        E5DTextBox.Font = NewFont
        E6ATextBox.Font = NewFont
        E6BTextBox.Font = NewFont
        E6CTextBox.Font = NewFont
        E6DTextBox.Font = NewFont
        E6ETextBox.Font = NewFont
        E6FTextBox.Font = NewFont
        E7ATextBox.Font = NewFont
        E7BTextBox.Font = NewFont
        E7CTextBox.Font = NewFont
        E7DTextBox.Font = NewFont
        E7ETextBox.Font = NewFont
        E7FTextBox.Font = NewFont
        E7GTextBox.Font = NewFont
        E7HTextBox.Font = NewFont
        E8ATextBox.Font = NewFont
        E8BTextBox.Font = NewFont
        E8CTextBox.Font = NewFont
        E8DTextBox.Font = NewFont
        E9ATextBox.Font = NewFont
        E9BTextBox.Font = NewFont
        E9CTextBox.Font = NewFont
        E9DTextBox.Font = NewFont
        E9ETextBox.Font = NewFont
        E9FTextBox.Font = NewFont
        E9GTextBox.Font = NewFont
        E9HTextBox.Font = NewFont
		E0ATextBox.Font = NewFont

        ' Clears all nine size items so that exactly one is checked after the Select Case. These
        ' are the same items whose ".Checked" keys DetermineFontCheckState reads.
        MenuItem34.Checked = False
        MenuItem33.Checked = False
        MenuItem16.Checked = False
        MenuItem5.Checked = False
        MenuItem11.Checked = False
        MenuItem13.Checked = False
		MenuItem21.Checked = False
		MenuItem22.Checked = False
		MenuItem23.Checked = False

        ' The menu items are not in numeric order: Size1 maps to MenuItem34, Size2 to 33, Size3 to
        ' 16, Size4 to 5, Size5 to 11, Size6 to 13, and Size7 to Size9 to 21, 22 and 23. Changing
        ' a mapping here also requires changing the matching key in DetermineFontCheckState.
        Select Case Size
            Case FontSize.Size1
                MenuItem34.Checked = True
            Case FontSize.Size2
                MenuItem33.Checked = True
            Case FontSize.Size3
                MenuItem16.Checked = True
            Case FontSize.Size4
                MenuItem5.Checked = True
            Case FontSize.Size5
                MenuItem11.Checked = True
            Case FontSize.Size6
                MenuItem13.Checked = True
			Case FontSize.Size7
				MenuItem21.Checked = True
			Case FontSize.Size8
				MenuItem22.Checked = True
			Case FontSize.Size9
				MenuItem23.Checked = True
		End Select

	End Sub

	''' <summary>
	''' Determine the font check state in order to set the font size
	''' </summary>
	Private Sub DetermineFontCheckState()

		' A missing or non-Boolean setting throws and lands in the empty Catch. In that case
		' neither a saved size nor the screen-width fallback is applied.
		Try

			Dim appSettings As New System.Configuration.AppSettingsReader

			'Get the point settings
			Dim Size1Checked As String = CType(appSettings.GetValue("MenuItem34.Checked", GetType(String)), String)
			' The key order here follows the size order (34, 33, 16, 5, 11, 13, 21, 22, 23), which
			' is the same order as the mapping in SetSize.
			Dim Size2Checked As String = CType(appSettings.GetValue("MenuItem33.Checked", GetType(String)), String)
			Dim Size3Checked As String = CType(appSettings.GetValue("MenuItem16.Checked", GetType(String)), String)
			Dim Size4Checked As String = CType(appSettings.GetValue("MenuItem5.Checked", GetType(String)), String)
			Dim Size5Checked As String = CType(appSettings.GetValue("MenuItem11.Checked", GetType(String)), String)
			Dim Size6Checked As String = CType(appSettings.GetValue("MenuItem13.Checked", GetType(String)), String)
			Dim Size7Checked As String = CType(appSettings.GetValue("MenuItem21.Checked", GetType(String)), String)
			Dim Size8Checked As String = CType(appSettings.GetValue("MenuItem22.Checked", GetType(String)), String)
			Dim Size9Checked As String = CType(appSettings.GetValue("MenuItem23.Checked", GetType(String)), String)

			'Get the actual screen width
			Dim width As Integer = Screen.PrimaryScreen.WorkingArea.Width

			' The first key that converts to True wins, checked from Size1 up to Size9. The width
			' fallback runs only when all nine are False.
			If CType(Size1Checked, Boolean) Then
				SetSize(FontSize.Size1)
			ElseIf CType(Size2Checked, Boolean) Then
				SetSize(FontSize.Size2)
			ElseIf CType(Size3Checked, Boolean) Then
				SetSize(FontSize.Size3)
			ElseIf CType(Size4Checked, Boolean) Then
				SetSize(FontSize.Size4)
			ElseIf CType(Size5Checked, Boolean) Then
				SetSize(FontSize.Size5)
			ElseIf CType(Size6Checked, Boolean) Then
				SetSize(FontSize.Size6)
			ElseIf CType(Size7Checked, Boolean) Then
				SetSize(FontSize.Size7)
			ElseIf CType(Size8Checked, Boolean) Then
				SetSize(FontSize.Size8)
			ElseIf CType(Size9Checked, Boolean) Then
				SetSize(FontSize.Size9)

			Else

				' WorkingArea excludes taskbars and covers only the primary monitor. For example,
				' a 1920-wide screen with a 62-pixel side taskbar reports 1858, so it falls into
				' the next branch instead of this one.
				If (width >= 1920) Then

					'Actually opposite of what it says...lol
					SetSize(FontSize.Size3)

				ElseIf (width >= 1600 And width < 1920) Then

					' This branch covers widths 1600 to 1919. For example, a 1680 working area
					' gets Size2.
					SetSize(FontSize.Size2)

				ElseIf (width >= 1360 And width < 1600) Then

					' This branch also uses Size2, so every width from 1360 to 1919 gets the same
					' size. For example, 1440 lands here.
					SetSize(FontSize.Size2)

				ElseIf (width > 1024 And width < 1360) Then

					' This branch covers widths 1025 to 1359 and gets Size3, the same as 1920 and
					' above. For example, 1280 lands here.
					SetSize(FontSize.Size3)

				ElseIf (width = 1024) Then

					' Only a width of exactly 1024 reaches this branch.
					SetSize(FontSize.Size4)

				ElseIf (width >= 800 And width < 1024) Then

					' This covers 800 to 1023. A width below 800 matches no branch, so SetSize is
					' never called and the controls keep their designer fonts with no size item
					' checked.
					SetSize(FontSize.Size7)

				End If

			End If

		Catch

		End Try

	End Sub

#End Region

#Region " Show Technician Test Page "

	''' <summary>
	''' Makes the question, answer and score controls visible, but only the Technician answer
	''' buttons. The General and Extra buttons are not touched, and nothing is hidden, so controls
	''' already showing from another section stay visible.
	''' </summary>
	Private Sub ShowTechnicianTestPage()

		LabelQuestionCounter.Visible = True
		QuestionTextBox.Visible = True
		LabelAnswerA.Visible = True
		LabelAnswerB.Visible = True
		LabelAnswerC.Visible = True
		LabelAnswerD.Visible = True
		AnswerATextBox.Visible = True
		AnswerBTextBox.Visible = True
		AnswerCTextBox.Visible = True
		AnswerDTextBox.Visible = True
		TechnicianAnswerAButton.Visible = True
		TechnicianAnswerBButton.Visible = True
		TechnicianAnswerCButton.Visible = True
		TechnicianAnswerDButton.Visible = True


		' The score labels and correct/wrong textboxes are shown together with the question
		' controls, so results appear as soon as the Technician page opens.
		LabelCorrectAnswers.Visible = True
		LabelWrongAnswers.Visible = True
		LabelGrade.Visible = True
		TextBoxCorrectAnswers.Visible = True
		TextBoxWrongAnswers.Visible = True

	End Sub

#End Region

End Class
