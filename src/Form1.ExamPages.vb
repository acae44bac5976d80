' Switches the shared exam screen between the General, Extra and Technician question sets by
' toggling control visibility. The question box, the four answer labels and text boxes, and the
' correct/wrong tallies are one set of controls used by every exam. Only the four answer buttons,
' the CFR text box and the figure box belong to a single exam. Show methods reveal the shared set
' plus that exam's buttons, while hide methods conceal the shared set, that exam's buttons, CFR
' box and figure box, then call GetGrades. Because the shared controls are common, the current
' page should be hidden before another is shown, or two button sets would be visible together.
Imports System.Data.OleDb
Imports System.Drawing.Imaging
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Leaves the General CFR text box and figure box as they were; only HideGeneralTestPage turns
    ''' them off.
    ''' </summary>
    Private Sub ShowGeneralTestPage()
        Me.LabelQuestionCounter.Visible = True
        Me.QuestionTextBox.Visible = True
        Me.LabelAnswerA.Visible = True
        Me.LabelAnswerB.Visible = True
        Me.LabelAnswerC.Visible = True
        Me.LabelAnswerD.Visible = True
        Me.AnswerATextBox.Visible = True
        Me.AnswerBTextBox.Visible = True
        Me.AnswerCTextBox.Visible = True
        Me.AnswerDTextBox.Visible = True
        ' These four answer buttons are the only difference from ShowExtraTestPage; the rest of
        ' the body is identical.
        Me.GeneralAnswerAButton.Visible = True
        Me.GeneralAnswerBButton.Visible = True
        Me.GeneralAnswerCButton.Visible = True
        Me.GeneralAnswerDButton.Visible = True
        Me.LabelCorrectAnswers.Visible = True
        Me.LabelWrongAnswers.Visible = True
        Me.LabelGrade.Visible = True
        Me.TextBoxCorrectAnswers.Visible = True
        Me.TextBoxWrongAnswers.Visible = True
    End Sub
    ''' <summary>
    ''' Mirrors ShowGeneralTestPage but reveals the Extra answer buttons, and does not touch the
    ''' Extra CFR text box or figure box.
    ''' </summary>
    Private Sub ShowExtraTestPage()
        Me.LabelQuestionCounter.Visible = True
        Me.QuestionTextBox.Visible = True
        Me.LabelAnswerA.Visible = True
        Me.LabelAnswerB.Visible = True
        Me.LabelAnswerC.Visible = True
        Me.LabelAnswerD.Visible = True
        Me.AnswerATextBox.Visible = True
        Me.AnswerBTextBox.Visible = True
        Me.AnswerCTextBox.Visible = True
        Me.AnswerDTextBox.Visible = True
        Me.ExtraAnswerAButton.Visible = True
        Me.ExtraAnswerBButton.Visible = True
        Me.ExtraAnswerCButton.Visible = True
        Me.ExtraAnswerDButton.Visible = True
        Me.LabelCorrectAnswers.Visible = True
        Me.LabelWrongAnswers.Visible = True
        Me.LabelGrade.Visible = True
        Me.TextBoxCorrectAnswers.Visible = True
        Me.TextBoxWrongAnswers.Visible = True
    End Sub
    ''' <summary>
    ''' Turns off more than a show method turns on, since it also hides the CFR text box and figure
    ''' box for this exam.
    ''' </summary>
    Private Sub HideTechnicianTestPage()
        Me.LabelQuestionCounter.Visible = False
        Me.QuestionTextBox.Visible = False
        Me.LabelAnswerA.Visible = False
        Me.LabelAnswerB.Visible = False
        Me.LabelAnswerC.Visible = False
        Me.LabelAnswerD.Visible = False
        Me.AnswerATextBox.Visible = False
        Me.AnswerBTextBox.Visible = False
        Me.AnswerCTextBox.Visible = False
        Me.AnswerDTextBox.Visible = False
        Me.TechnicianAnswerAButton.Visible = False
        Me.TechnicianAnswerBButton.Visible = False
        Me.TechnicianAnswerCButton.Visible = False
        Me.TechnicianAnswerDButton.Visible = False
        Me.LabelCorrectAnswers.Visible = False
        Me.LabelWrongAnswers.Visible = False
        Me.LabelGrade.Visible = False
        Me.TextBoxCorrectAnswers.Visible = False
        Me.TextBoxWrongAnswers.Visible = False
        Me.TechnicianCFRTextBox.Visible = False
        Me.TechnicianFigureBox.Visible = False
        ' GetGrades is called last, once every exam control is hidden. The General and Extra hide
        ' methods end the same way.
        GetGrades()
    End Sub
    Private Sub HideGeneralTestPage()
        Me.LabelQuestionCounter.Visible = False
        Me.QuestionTextBox.Visible = False
        Me.LabelAnswerA.Visible = False
        Me.LabelAnswerB.Visible = False
        Me.LabelAnswerC.Visible = False
        Me.LabelAnswerD.Visible = False
        Me.AnswerATextBox.Visible = False
        Me.AnswerBTextBox.Visible = False
        Me.AnswerCTextBox.Visible = False
        Me.AnswerDTextBox.Visible = False
        Me.GeneralAnswerAButton.Visible = False
        Me.GeneralAnswerBButton.Visible = False
        Me.GeneralAnswerCButton.Visible = False
        Me.GeneralAnswerDButton.Visible = False
        Me.LabelCorrectAnswers.Visible = False
        Me.LabelWrongAnswers.Visible = False
        Me.LabelGrade.Visible = False
        Me.TextBoxCorrectAnswers.Visible = False
        Me.TextBoxWrongAnswers.Visible = False
        ' The CFR text box and figure box are hidden here even though ShowGeneralTestPage never
        ' makes them visible.
        Me.GeneralCFRTextBox.Visible = False
        Me.GeneralFigureBox.Visible = False
        GetGrades()
    End Sub
    Private Sub HideExtraTestPage()
        Me.LabelQuestionCounter.Visible = False
        Me.QuestionTextBox.Visible = False
        Me.LabelAnswerA.Visible = False
        Me.LabelAnswerB.Visible = False
        Me.LabelAnswerC.Visible = False
        Me.LabelAnswerD.Visible = False
        Me.AnswerATextBox.Visible = False
        Me.AnswerBTextBox.Visible = False
        Me.AnswerCTextBox.Visible = False
        Me.AnswerDTextBox.Visible = False
        Me.ExtraAnswerAButton.Visible = False
        Me.ExtraAnswerBButton.Visible = False
        Me.ExtraAnswerCButton.Visible = False
        Me.ExtraAnswerDButton.Visible = False
        Me.LabelCorrectAnswers.Visible = False
        Me.LabelWrongAnswers.Visible = False
        Me.LabelGrade.Visible = False
        Me.TextBoxCorrectAnswers.Visible = False
        Me.TextBoxWrongAnswers.Visible = False
        ' As with the other exams, the CFR text box and figure box are cleared from view before
        ' GetGrades runs.
        Me.ExtraCFRTextBox.Visible = False
        Me.ExtraFigureBox.Visible = False
        GetGrades()
    End Sub
End Class
