Imports System.Data.OleDb
Imports HM = HardwareMotherboardID

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The MenuItem fields use the older System.Windows.Forms.MenuItem type, whose Click event is
    ''' what a Handles clause would name. The numbers in the names skip values (2, 4, 5, 8 and
    ''' onward to 28) and say nothing about where an entry sits in a menu, so find the one you need
    ''' by its Text, not by its number.
    ''' </summary>
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem19 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem28 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' T5ATextBox sits among the menu fields, but the order of field declarations has no effect on
    ''' layout, tab order or event wiring. It belongs with T5BTextBox, T5CTextBox and T5DTextBox,
    ''' further down.
    ''' </summary>
    Friend WithEvents T5ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The answer buttons come in sets of four, A to D, for each of the Technician, General and
    ''' Extra groups. Each set has its own figure box and CFR text box. A new answer control
    ''' must be declared in the set it belongs to, or handlers written for that set will not see
    ''' it.
    ''' </summary>
    Friend WithEvents ExtraAnswerAButton As System.Windows.Forms.Button
    ''' <summary>
    ''' Because each answer field is declared WithEvents, assigning a different Button to it moves
    ''' every Handles-clause handler to the new button, and setting it to Nothing unhooks them.
    ''' Until a field is assigned it is Nothing, and reading its members then throws a
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents ExtraAnswerBButton As System.Windows.Forms.Button
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents ExtraAnswerCButton As System.Windows.Forms.Button
    Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem23 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem22 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' ExtraAnswerDButton completes the A to D run for the Extra set. The four fields are spread
    ''' between menu declarations, so search by name rather than by position when changing them.
    ''' </summary>
    Friend WithEvents ExtraAnswerDButton As System.Windows.Forms.Button
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The labels, buttons and text boxes share name stems, such as G1Label, G1AButton and
    ''' G1ATextBox. Renaming one member of such a group without the others breaks any code that
    ''' matches them by name.
    ''' </summary>
    Friend WithEvents G1Label As System.Windows.Forms.Label
    ''' <summary>
    ''' The G labels run G1 through G9 and then G0 rather than G10. Code that builds a name as "G"
    ''' &amp; n &amp; "Label" must use n = 0 for the tenth label, since "G" &amp; 10 &amp; "Label"
    ''' gives G10Label, which is not declared.
    ''' </summary>
    Friend WithEvents G2Label As System.Windows.Forms.Label
    Friend WithEvents G3Label As System.Windows.Forms.Label
    Friend WithEvents G4Label As System.Windows.Forms.Label
    Friend WithEvents G5Label As System.Windows.Forms.Label
    Friend WithEvents G6Label As System.Windows.Forms.Label
    Friend WithEvents G7Label As System.Windows.Forms.Label
    Friend WithEvents G8Label As System.Windows.Forms.Label
    Friend WithEvents G9Label As System.Windows.Forms.Label
    ''' <summary>
    ''' The number of button letters differs from stem to stem: G1 has A to E (five), G2 has A to F
    ''' (six), G3, G5 and G6 have three, and G7, G8 and G0 have two. Code that assumes a fixed count
    ''' of letters per stem will either skip buttons or ask for names that do not exist.
    ''' </summary>
    Friend WithEvents G1AButton As System.Windows.Forms.Button
    Friend WithEvents G1BButton As System.Windows.Forms.Button
    Friend WithEvents G1CButton As System.Windows.Forms.Button
    Friend WithEvents G1DButton As System.Windows.Forms.Button
    Friend WithEvents G1EButton As System.Windows.Forms.Button
    Friend WithEvents G2AButton As System.Windows.Forms.Button
    Friend WithEvents G2BButton As System.Windows.Forms.Button
    Friend WithEvents G2CButton As System.Windows.Forms.Button
    Friend WithEvents G2DButton As System.Windows.Forms.Button
    Friend WithEvents G2EButton As System.Windows.Forms.Button
    Friend WithEvents G2FButton As System.Windows.Forms.Button
    Friend WithEvents G3AButton As System.Windows.Forms.Button
    Friend WithEvents G3BButton As System.Windows.Forms.Button
    Friend WithEvents G3CButton As System.Windows.Forms.Button
    Friend WithEvents G4AButton As System.Windows.Forms.Button
    Friend WithEvents G4BButton As System.Windows.Forms.Button
    Friend WithEvents G4CButton As System.Windows.Forms.Button
    Friend WithEvents G4DButton As System.Windows.Forms.Button
    Friend WithEvents G4EButton As System.Windows.Forms.Button
    Friend WithEvents G5AButton As System.Windows.Forms.Button
    Friend WithEvents G5BButton As System.Windows.Forms.Button
    Friend WithEvents G5CButton As System.Windows.Forms.Button
    Friend WithEvents G6AButton As System.Windows.Forms.Button
    Friend WithEvents G6BButton As System.Windows.Forms.Button
    Friend WithEvents G6CButton As System.Windows.Forms.Button
    Friend WithEvents G7AButton As System.Windows.Forms.Button
    Friend WithEvents G7BButton As System.Windows.Forms.Button
    Friend WithEvents G8AButton As System.Windows.Forms.Button
    Friend WithEvents G8BButton As System.Windows.Forms.Button
    Friend WithEvents G9AButton As System.Windows.Forms.Button
    Friend WithEvents G9BButton As System.Windows.Forms.Button
    Friend WithEvents G9CButton As System.Windows.Forms.Button
    Friend WithEvents G9DButton As System.Windows.Forms.Button
    Friend WithEvents G0AButton As System.Windows.Forms.Button
    Friend WithEvents G0BButton As System.Windows.Forms.Button
    ''' <summary>
    ''' Every G button declared here has a text box with the same stem and letter, from G1AButton
    ''' and G1ATextBox through G0BButton and G0BTextBox. Adding a letter to a stem therefore means
    ''' adding both fields, so that the pairing still holds.
    ''' </summary>
    Friend WithEvents G1ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents G1BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents G1CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents G1DTextBox As System.Windows.Forms.TextBox
    Friend WithEvents G1ETextBox As System.Windows.Forms.TextBox
    Friend WithEvents G2ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents G2BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents G2CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents G2DTextBox As System.Windows.Forms.TextBox
    Friend WithEvents G2ETextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' G2FTextBox is the only F letter in the whole form, matching G2FButton. It makes stem G2 the
    ''' longest row.
    ''' </summary>
    Friend WithEvents G2FTextBox As System.Windows.Forms.TextBox
    Friend WithEvents G3ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents G3BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents G3CTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' G4 has five letters, A to E, in both its buttons and its text boxes. The same stem therefore
    ''' takes five of each.
    ''' </summary>
    Friend WithEvents G4ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents G4BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents G4CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents G4DTextBox As System.Windows.Forms.TextBox
    Friend WithEvents G4ETextBox As System.Windows.Forms.TextBox
    Friend WithEvents G5ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents G5BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents G5CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents G6ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents G6BTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' BackToQuestionButton is declared apart from the answer sets. Its handler, not any answer
    ''' button, decides what earlier question is shown.
    ''' </summary>
    Friend WithEvents BackToQuestionButton As System.Windows.Forms.Button
    ''' <summary>
    ''' G6CTextBox is declared after BackToQuestionButton, and G6ATextBox and G6BTextBox come before
    ''' it. All three still form one row, since declaration order carries no meaning here.
    ''' </summary>
    Friend WithEvents G6CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents G7ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents G7BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents G8ATextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The E labels declared run E1 to E9 and are interleaved with T buttons and G text boxes.
    ''' Apart from these labels, the E stems have no buttons or text boxes among these fields.
    ''' </summary>
    Friend WithEvents E1Label As System.Windows.Forms.Label
    ''' <summary>
    ''' Every T button declared in this class has a text box with the same stem and letter. For
    ''' example, T5CButton pairs with T5CTextBox and T9CButton with T9CTextBox.
    ''' </summary>
    Friend WithEvents T5CButton As System.Windows.Forms.Button
    Friend WithEvents G8BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E2Label As System.Windows.Forms.Label
    Friend WithEvents T6AButton As System.Windows.Forms.Button
    Friend WithEvents G9ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents E3Label As System.Windows.Forms.Label
    Friend WithEvents T6BButton As System.Windows.Forms.Button
    Friend WithEvents G9BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E4Label As System.Windows.Forms.Label
    Friend WithEvents T6CButton As System.Windows.Forms.Button
    Friend WithEvents G9CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E5Label As System.Windows.Forms.Label
    Friend WithEvents T7AButton As System.Windows.Forms.Button
    Friend WithEvents G9DTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E6Label As System.Windows.Forms.Label
    Friend WithEvents T7BButton As System.Windows.Forms.Button
    Friend WithEvents G0ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents E7Label As System.Windows.Forms.Label
    Friend WithEvents T8AButton As System.Windows.Forms.Button
    Friend WithEvents G0BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E8Label As System.Windows.Forms.Label
    Friend WithEvents T8BButton As System.Windows.Forms.Button
    Friend WithEvents G0Label As System.Windows.Forms.Label
    Friend WithEvents E9Label As System.Windows.Forms.Label
    Friend WithEvents T8CButton As System.Windows.Forms.Button
    ''' <summary>
    ''' The four General answer buttons are separate WithEvents fields. One Sub can serve the whole
    ''' set by listing GeneralAnswerAButton.Click through GeneralAnswerDButton.Click in its Handles
    ''' clause and telling the buttons apart by its sender argument.
    ''' </summary>
    Friend WithEvents GeneralAnswerAButton As System.Windows.Forms.Button
    Friend WithEvents T9AButton As System.Windows.Forms.Button
    Friend WithEvents GeneralAnswerBButton As System.Windows.Forms.Button
    Friend WithEvents T9BButton As System.Windows.Forms.Button
    Friend WithEvents GeneralAnswerCButton As System.Windows.Forms.Button
    Friend WithEvents T0AButton As System.Windows.Forms.Button
    Friend WithEvents GeneralAnswerDButton As System.Windows.Forms.Button
    Friend WithEvents T0BButton As System.Windows.Forms.Button
    ''' <summary>
    ''' GeneralCFRTextBox and ExtraCFRTextBox are ordinary TextBox fields. Anything that fills one
    ''' and not the other leaves the two sets showing different states.
    ''' </summary>
    Friend WithEvents GeneralCFRTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T0CButton As System.Windows.Forms.Button
    ''' <summary>
    ''' GeneralFigureBox and ExtraFigureBox are PictureBox controls. Assigning a new Image to a
    ''' PictureBox does not dispose the image it replaces, so code that loads a figure for each
    ''' question has to release old images itself.
    ''' </summary>
    Friend WithEvents GeneralFigureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ExtraFigureBox As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The T text boxes cover stems T1 to T9 and T0, with T4 taking A to E, T1, T2, T3 and T5
    ''' taking A to D, T6, T8, T9 and T0 taking A to C, and T7 taking A and B. Their declarations
    ''' are not in stem order, for example T3DTextBox follows T7BTextBox.
    ''' </summary>
    Friend WithEvents T1ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExtraCFRTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T1BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T1CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T1DTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T2CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T2ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents T2BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T3ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents T3BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T4ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents T4BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T4CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T5BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T5CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T6ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents T6BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T6CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T7ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents T7BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T3DTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T8ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents T8BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T8CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T4DTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T4ETextBox As System.Windows.Forms.TextBox
    Friend WithEvents T3CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T9ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents T9BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T0ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents T0BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T0CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T2DTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T5DTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T9CTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The T labels follow the same tenth-stem rule as the G labels, ending with T0Label rather
    ''' than T10Label. Code looping over stems has to map 10 to 0 in the same way.
    ''' </summary>
    Friend WithEvents T1Label As System.Windows.Forms.Label
    Friend WithEvents T2Label As System.Windows.Forms.Label
    Friend WithEvents T3Label As System.Windows.Forms.Label
    Friend WithEvents T4Label As System.Windows.Forms.Label
    Friend WithEvents T5Label As System.Windows.Forms.Label
    Friend WithEvents T6Label As System.Windows.Forms.Label
    Friend WithEvents T7Label As System.Windows.Forms.Label
    Friend WithEvents T8Label As System.Windows.Forms.Label
    Friend WithEvents T9Label As System.Windows.Forms.Label
    Friend WithEvents T0Label As System.Windows.Forms.Label
    ''' <summary>
    ''' MenuItem2 is declared among the T fields, away from the other menu items. Like them it is a
    ''' WithEvents MenuItem, so its Click handler is bound through a Handles clause.
    ''' </summary>
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' These T buttons continue the stems started above: T2C and T2D, T3C and T3D, T4D and T4E, T5D
    ''' and T9C. Each one has its text box of the same name, such as T4EButton with T4ETextBox.
    ''' </summary>
    Friend WithEvents T2CButton As System.Windows.Forms.Button
    Friend WithEvents T2DButton As System.Windows.Forms.Button
    Friend WithEvents T3CButton As System.Windows.Forms.Button
    Friend WithEvents T3DButton As System.Windows.Forms.Button
    Friend WithEvents T4DButton As System.Windows.Forms.Button
    Friend WithEvents T4EButton As System.Windows.Forms.Button
    Friend WithEvents T5DButton As System.Windows.Forms.Button
    Friend WithEvents T9CButton As System.Windows.Forms.Button
    ''' <summary>
    ''' TechnicianAnswerAButton is named in the same pattern as GeneralAnswerAButton and
    ''' ExtraAnswerAButton. A handler meant for all three sets' A answers would list each of these
    ''' Click events.
    ''' </summary>
    Friend WithEvents TechnicianAnswerAButton As System.Windows.Forms.Button


#End Region

End Class
