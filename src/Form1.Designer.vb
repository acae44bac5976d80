Partial Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents QuestionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AnswerDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AnswerATextBox As System.Windows.Forms.TextBox
    Friend WithEvents AnswerBTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TechnicianFigureBox As System.Windows.Forms.PictureBox
    Friend WithEvents AnswerCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TechnicianAnswerDButton As System.Windows.Forms.Button
    Friend WithEvents TechnicianAnswerCButton As System.Windows.Forms.Button
    Friend WithEvents TechnicianAnswerBButton As System.Windows.Forms.Button
    Friend WithEvents LabelGrade As System.Windows.Forms.Label
    Friend WithEvents LabelWrongAnswers As System.Windows.Forms.Label
    Friend WithEvents LabelCorrectAnswers As System.Windows.Forms.Label
    Friend WithEvents TextBoxWrongAnswers As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCorrectAnswers As System.Windows.Forms.TextBox
    Friend WithEvents LabelAnswerD As System.Windows.Forms.Label
    Friend WithEvents LabelAnswerC As System.Windows.Forms.Label
    Friend WithEvents LabelAnswerB As System.Windows.Forms.Label
    Friend WithEvents LabelAnswerA As System.Windows.Forms.Label
    Friend WithEvents TechnicianCFRTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LabelQuestionCounter As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem17 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem33 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem34 As System.Windows.Forms.MenuItem
    Friend WithEvents T1AButton As System.Windows.Forms.Button
    Friend WithEvents T1BButton As System.Windows.Forms.Button
    Friend WithEvents T1CButton As System.Windows.Forms.Button
    Friend WithEvents T1DButton As System.Windows.Forms.Button
    Friend WithEvents T2AButton As System.Windows.Forms.Button
    Friend WithEvents T2BButton As System.Windows.Forms.Button
    Friend WithEvents T3AButton As System.Windows.Forms.Button
    Friend WithEvents T3BButton As System.Windows.Forms.Button
    Friend WithEvents T4AButton As System.Windows.Forms.Button
    Friend WithEvents T4BButton As System.Windows.Forms.Button
    Friend WithEvents T4CButton As System.Windows.Forms.Button
    Friend WithEvents T5AButton As System.Windows.Forms.Button
    Friend WithEvents T5BButton As System.Windows.Forms.Button

End Class
