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

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim configurationAppSettings As System.Configuration.AppSettingsReader = New System.Configuration.AppSettingsReader()
        Me.MenuItem20 = New System.Windows.Forms.MenuItem()
        Me.MenuItem24 = New System.Windows.Forms.MenuItem()
        Me.MenuItem25 = New System.Windows.Forms.MenuItem()
        Me.MenuItem26 = New System.Windows.Forms.MenuItem()
        Me.MenuItem27 = New System.Windows.Forms.MenuItem()
        Me.E0Label = New System.Windows.Forms.Label()
        Me.MenuItem31 = New System.Windows.Forms.MenuItem()
        Me.E1AButton = New System.Windows.Forms.Button()
        Me.E1BButton = New System.Windows.Forms.Button()
        Me.E1CButton = New System.Windows.Forms.Button()
        Me.E1DButton = New System.Windows.Forms.Button()
        Me.E1EButton = New System.Windows.Forms.Button()
        Me.E1FButton = New System.Windows.Forms.Button()
        Me.E2AButton = New System.Windows.Forms.Button()
        Me.E2BButton = New System.Windows.Forms.Button()
        Me.E2CButton = New System.Windows.Forms.Button()
        Me.E2DButton = New System.Windows.Forms.Button()
        Me.E2EButton = New System.Windows.Forms.Button()
        Me.E3AButton = New System.Windows.Forms.Button()
        Me.E3BButton = New System.Windows.Forms.Button()
        Me.E3CButton = New System.Windows.Forms.Button()
        Me.E4AButton = New System.Windows.Forms.Button()
        Me.E4BButton = New System.Windows.Forms.Button()
        Me.E4CButton = New System.Windows.Forms.Button()
        Me.E4DButton = New System.Windows.Forms.Button()
        Me.E4EButton = New System.Windows.Forms.Button()
        Me.E5AButton = New System.Windows.Forms.Button()
        Me.E5BButton = New System.Windows.Forms.Button()
        Me.E5CButton = New System.Windows.Forms.Button()
        Me.E5DButton = New System.Windows.Forms.Button()
        Me.E6AButton = New System.Windows.Forms.Button()
        Me.E6BButton = New System.Windows.Forms.Button()
        Me.E1ATextBox = New System.Windows.Forms.TextBox()
        Me.E1BTextBox = New System.Windows.Forms.TextBox()
        Me.E1CTextBox = New System.Windows.Forms.TextBox()
        Me.E1DTextBox = New System.Windows.Forms.TextBox()
        Me.E1ETextBox = New System.Windows.Forms.TextBox()
        Me.E1FTextBox = New System.Windows.Forms.TextBox()
        Me.E2ATextBox = New System.Windows.Forms.TextBox()
        Me.E2BTextBox = New System.Windows.Forms.TextBox()
        Me.E2CTextBox = New System.Windows.Forms.TextBox()
        Me.E2DTextBox = New System.Windows.Forms.TextBox()
        Me.E2ETextBox = New System.Windows.Forms.TextBox()
        Me.E3ATextBox = New System.Windows.Forms.TextBox()
        Me.E3BTextBox = New System.Windows.Forms.TextBox()
        Me.E3CTextBox = New System.Windows.Forms.TextBox()
        Me.E4ATextBox = New System.Windows.Forms.TextBox()
        Me.E4BTextBox = New System.Windows.Forms.TextBox()
        Me.E4CTextBox = New System.Windows.Forms.TextBox()
        Me.E4DTextBox = New System.Windows.Forms.TextBox()
        Me.E4ETextBox = New System.Windows.Forms.TextBox()
        Me.E5ATextBox = New System.Windows.Forms.TextBox()
        Me.E5BTextBox = New System.Windows.Forms.TextBox()
        Me.E5CTextBox = New System.Windows.Forms.TextBox()
        Me.E5DTextBox = New System.Windows.Forms.TextBox()
        Me.E6ATextBox = New System.Windows.Forms.TextBox()
        Me.E6BTextBox = New System.Windows.Forms.TextBox()
        Me.E6CButton = New System.Windows.Forms.Button()
        Me.E6DButton = New System.Windows.Forms.Button()
        Me.E6EButton = New System.Windows.Forms.Button()
        Me.E6FButton = New System.Windows.Forms.Button()
        Me.E7AButton = New System.Windows.Forms.Button()
        Me.E7BButton = New System.Windows.Forms.Button()
        Me.E7CButton = New System.Windows.Forms.Button()
        Me.E7DButton = New System.Windows.Forms.Button()
        Me.E7EButton = New System.Windows.Forms.Button()
        Me.E7FButton = New System.Windows.Forms.Button()
        Me.E7GButton = New System.Windows.Forms.Button()
        Me.E7HButton = New System.Windows.Forms.Button()
        Me.E8AButton = New System.Windows.Forms.Button()
        Me.E8BButton = New System.Windows.Forms.Button()
        Me.E8CButton = New System.Windows.Forms.Button()
        Me.E8DButton = New System.Windows.Forms.Button()
        Me.E9AButton = New System.Windows.Forms.Button()
        Me.E9BButton = New System.Windows.Forms.Button()
        Me.E9CButton = New System.Windows.Forms.Button()
        Me.E9DButton = New System.Windows.Forms.Button()
        Me.E9EButton = New System.Windows.Forms.Button()
        Me.E9FButton = New System.Windows.Forms.Button()
        Me.E9GButton = New System.Windows.Forms.Button()
        Me.E9HButton = New System.Windows.Forms.Button()
        Me.E0AButton = New System.Windows.Forms.Button()
        Me.E6CTextBox = New System.Windows.Forms.TextBox()
        Me.E6DTextBox = New System.Windows.Forms.TextBox()
        Me.E6ETextBox = New System.Windows.Forms.TextBox()
        Me.E6FTextBox = New System.Windows.Forms.TextBox()
        Me.E7ATextBox = New System.Windows.Forms.TextBox()
        Me.E7BTextBox = New System.Windows.Forms.TextBox()
        Me.E7CTextBox = New System.Windows.Forms.TextBox()
        Me.E7DTextBox = New System.Windows.Forms.TextBox()
        Me.E7ETextBox = New System.Windows.Forms.TextBox()
        Me.E7FTextBox = New System.Windows.Forms.TextBox()
        Me.E7GTextBox = New System.Windows.Forms.TextBox()
        Me.E7HTextBox = New System.Windows.Forms.TextBox()
        Me.E8ATextBox = New System.Windows.Forms.TextBox()
        Me.E8BTextBox = New System.Windows.Forms.TextBox()
        Me.E8CTextBox = New System.Windows.Forms.TextBox()
        Me.E8DTextBox = New System.Windows.Forms.TextBox()
        Me.E9ATextBox = New System.Windows.Forms.TextBox()
        Me.E9BTextBox = New System.Windows.Forms.TextBox()
        Me.E9CTextBox = New System.Windows.Forms.TextBox()
        Me.E9DTextBox = New System.Windows.Forms.TextBox()
        Me.E9ETextBox = New System.Windows.Forms.TextBox()
        Me.E9FTextBox = New System.Windows.Forms.TextBox()
        Me.E9GTextBox = New System.Windows.Forms.TextBox()
        Me.E9HTextBox = New System.Windows.Forms.TextBox()
        Me.E0ATextBox = New System.Windows.Forms.TextBox()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.DataSet11 = New Ham_Radio_License_Complete.DataSet1()
        Me.QuestionTextBox = New System.Windows.Forms.TextBox()
        Me.AnswerDTextBox = New System.Windows.Forms.TextBox()
        Me.AnswerATextBox = New System.Windows.Forms.TextBox()
        Me.AnswerBTextBox = New System.Windows.Forms.TextBox()
        Me.TechnicianFigureBox = New System.Windows.Forms.PictureBox()
        Me.AnswerCTextBox = New System.Windows.Forms.TextBox()
        Me.TechnicianAnswerDButton = New System.Windows.Forms.Button()
        Me.TechnicianAnswerCButton = New System.Windows.Forms.Button()
        Me.TechnicianAnswerBButton = New System.Windows.Forms.Button()
        Me.LabelGrade = New System.Windows.Forms.Label()
        Me.LabelWrongAnswers = New System.Windows.Forms.Label()
        Me.LabelCorrectAnswers = New System.Windows.Forms.Label()
        Me.TextBoxWrongAnswers = New System.Windows.Forms.TextBox()
        Me.TextBoxCorrectAnswers = New System.Windows.Forms.TextBox()
        Me.LabelAnswerD = New System.Windows.Forms.Label()
        Me.LabelAnswerC = New System.Windows.Forms.Label()
        Me.LabelAnswerB = New System.Windows.Forms.Label()
        Me.LabelAnswerA = New System.Windows.Forms.Label()
        Me.TechnicianCFRTextBox = New System.Windows.Forms.TextBox()
        Me.LabelQuestionCounter = New System.Windows.Forms.Label()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.MenuItem12 = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.MenuItem17 = New System.Windows.Forms.MenuItem()
        Me.MenuItem16 = New System.Windows.Forms.MenuItem()
        Me.MenuItem33 = New System.Windows.Forms.MenuItem()
        Me.MenuItem34 = New System.Windows.Forms.MenuItem()
        Me.T1AButton = New System.Windows.Forms.Button()
        Me.T1BButton = New System.Windows.Forms.Button()
        Me.T1CButton = New System.Windows.Forms.Button()
        Me.T1DButton = New System.Windows.Forms.Button()
        Me.T2AButton = New System.Windows.Forms.Button()
        Me.T2BButton = New System.Windows.Forms.Button()
        Me.T3AButton = New System.Windows.Forms.Button()
        Me.T3BButton = New System.Windows.Forms.Button()
        Me.T4AButton = New System.Windows.Forms.Button()
        Me.T4BButton = New System.Windows.Forms.Button()
        Me.T4CButton = New System.Windows.Forms.Button()
        Me.T5AButton = New System.Windows.Forms.Button()
        Me.T5BButton = New System.Windows.Forms.Button()
        Me.MenuItem8 = New System.Windows.Forms.MenuItem()
        Me.MenuItem19 = New System.Windows.Forms.MenuItem()
        Me.MenuItem28 = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.MenuItem9 = New System.Windows.Forms.MenuItem()
        Me.T5ATextBox = New System.Windows.Forms.TextBox()
        Me.MenuItem10 = New System.Windows.Forms.MenuItem()
        Me.ExtraAnswerAButton = New System.Windows.Forms.Button()
        Me.ExtraAnswerBButton = New System.Windows.Forms.Button()
        Me.MenuItem15 = New System.Windows.Forms.MenuItem()
        Me.ExtraAnswerCButton = New System.Windows.Forms.Button()
        Me.MenuItem14 = New System.Windows.Forms.MenuItem()
        Me.MenuItem23 = New System.Windows.Forms.MenuItem()
        Me.MenuItem22 = New System.Windows.Forms.MenuItem()
        Me.MenuItem21 = New System.Windows.Forms.MenuItem()
        Me.MenuItem13 = New System.Windows.Forms.MenuItem()
        Me.MenuItem11 = New System.Windows.Forms.MenuItem()
        Me.ExtraAnswerDButton = New System.Windows.Forms.Button()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.G1Label = New System.Windows.Forms.Label()
        Me.G2Label = New System.Windows.Forms.Label()
        Me.G3Label = New System.Windows.Forms.Label()
        Me.G4Label = New System.Windows.Forms.Label()
        Me.G5Label = New System.Windows.Forms.Label()
        Me.G6Label = New System.Windows.Forms.Label()
        Me.G7Label = New System.Windows.Forms.Label()
        Me.G8Label = New System.Windows.Forms.Label()
        Me.G9Label = New System.Windows.Forms.Label()
        Me.G1AButton = New System.Windows.Forms.Button()
        Me.G1BButton = New System.Windows.Forms.Button()
        Me.G1CButton = New System.Windows.Forms.Button()
        Me.G1DButton = New System.Windows.Forms.Button()
        Me.G1EButton = New System.Windows.Forms.Button()
        Me.G2AButton = New System.Windows.Forms.Button()
        Me.G2BButton = New System.Windows.Forms.Button()
        Me.G2CButton = New System.Windows.Forms.Button()
        Me.G2DButton = New System.Windows.Forms.Button()
        Me.G2EButton = New System.Windows.Forms.Button()
        Me.G2FButton = New System.Windows.Forms.Button()
        Me.G3AButton = New System.Windows.Forms.Button()
        Me.G3BButton = New System.Windows.Forms.Button()
        Me.G3CButton = New System.Windows.Forms.Button()
        Me.G4AButton = New System.Windows.Forms.Button()
        Me.G4BButton = New System.Windows.Forms.Button()
        Me.G4CButton = New System.Windows.Forms.Button()
        Me.G4DButton = New System.Windows.Forms.Button()
        Me.G4EButton = New System.Windows.Forms.Button()
        Me.G5AButton = New System.Windows.Forms.Button()
        Me.G5BButton = New System.Windows.Forms.Button()
        Me.G5CButton = New System.Windows.Forms.Button()
        Me.G6AButton = New System.Windows.Forms.Button()
        Me.G6BButton = New System.Windows.Forms.Button()
        Me.G6CButton = New System.Windows.Forms.Button()
        Me.G7AButton = New System.Windows.Forms.Button()
        Me.G7BButton = New System.Windows.Forms.Button()
        Me.G8AButton = New System.Windows.Forms.Button()
        Me.G8BButton = New System.Windows.Forms.Button()
        Me.G9AButton = New System.Windows.Forms.Button()
        Me.G9BButton = New System.Windows.Forms.Button()
        Me.G9CButton = New System.Windows.Forms.Button()
        Me.G9DButton = New System.Windows.Forms.Button()
        Me.G0AButton = New System.Windows.Forms.Button()
        Me.G0BButton = New System.Windows.Forms.Button()
        Me.G1ATextBox = New System.Windows.Forms.TextBox()
        Me.G1BTextBox = New System.Windows.Forms.TextBox()
        Me.G1CTextBox = New System.Windows.Forms.TextBox()
        Me.G1DTextBox = New System.Windows.Forms.TextBox()
        Me.G1ETextBox = New System.Windows.Forms.TextBox()
        Me.G2ATextBox = New System.Windows.Forms.TextBox()
        Me.G2BTextBox = New System.Windows.Forms.TextBox()
        Me.G2CTextBox = New System.Windows.Forms.TextBox()
        Me.G2DTextBox = New System.Windows.Forms.TextBox()
        Me.G2ETextBox = New System.Windows.Forms.TextBox()
        Me.G2FTextBox = New System.Windows.Forms.TextBox()
        Me.G3ATextBox = New System.Windows.Forms.TextBox()
        Me.G3BTextBox = New System.Windows.Forms.TextBox()
        Me.G3CTextBox = New System.Windows.Forms.TextBox()
        Me.G4ATextBox = New System.Windows.Forms.TextBox()
        Me.G4BTextBox = New System.Windows.Forms.TextBox()
        Me.G4CTextBox = New System.Windows.Forms.TextBox()
        Me.G4DTextBox = New System.Windows.Forms.TextBox()
        Me.G4ETextBox = New System.Windows.Forms.TextBox()
        Me.G5ATextBox = New System.Windows.Forms.TextBox()
        Me.G5BTextBox = New System.Windows.Forms.TextBox()
        Me.G5CTextBox = New System.Windows.Forms.TextBox()
        Me.G6ATextBox = New System.Windows.Forms.TextBox()
        Me.G6BTextBox = New System.Windows.Forms.TextBox()
        Me.BackToQuestionButton = New System.Windows.Forms.Button()
        Me.G6CTextBox = New System.Windows.Forms.TextBox()
        Me.G7ATextBox = New System.Windows.Forms.TextBox()
        Me.G7BTextBox = New System.Windows.Forms.TextBox()
        Me.G8ATextBox = New System.Windows.Forms.TextBox()
        Me.E1Label = New System.Windows.Forms.Label()
        Me.T5CButton = New System.Windows.Forms.Button()
        Me.G8BTextBox = New System.Windows.Forms.TextBox()
        Me.E2Label = New System.Windows.Forms.Label()
        Me.T6AButton = New System.Windows.Forms.Button()
        Me.G9ATextBox = New System.Windows.Forms.TextBox()
        Me.E3Label = New System.Windows.Forms.Label()
        Me.T6BButton = New System.Windows.Forms.Button()
        Me.G9BTextBox = New System.Windows.Forms.TextBox()
        Me.E4Label = New System.Windows.Forms.Label()
        Me.T6CButton = New System.Windows.Forms.Button()
        Me.G9CTextBox = New System.Windows.Forms.TextBox()
        Me.E5Label = New System.Windows.Forms.Label()
        Me.T7AButton = New System.Windows.Forms.Button()
        Me.G9DTextBox = New System.Windows.Forms.TextBox()
        Me.E6Label = New System.Windows.Forms.Label()
        Me.T7BButton = New System.Windows.Forms.Button()
        Me.G0ATextBox = New System.Windows.Forms.TextBox()
        Me.E7Label = New System.Windows.Forms.Label()
        Me.T8AButton = New System.Windows.Forms.Button()
        Me.G0BTextBox = New System.Windows.Forms.TextBox()
        Me.E8Label = New System.Windows.Forms.Label()
        Me.T8BButton = New System.Windows.Forms.Button()
        Me.G0Label = New System.Windows.Forms.Label()
        Me.E9Label = New System.Windows.Forms.Label()
        Me.T8CButton = New System.Windows.Forms.Button()
        Me.GeneralAnswerAButton = New System.Windows.Forms.Button()
        Me.T9AButton = New System.Windows.Forms.Button()
        Me.GeneralAnswerBButton = New System.Windows.Forms.Button()
        Me.T9BButton = New System.Windows.Forms.Button()
        Me.GeneralAnswerCButton = New System.Windows.Forms.Button()
        Me.T0AButton = New System.Windows.Forms.Button()
        Me.GeneralAnswerDButton = New System.Windows.Forms.Button()
        Me.T0BButton = New System.Windows.Forms.Button()
        Me.GeneralCFRTextBox = New System.Windows.Forms.TextBox()
        Me.T0CButton = New System.Windows.Forms.Button()
        Me.GeneralFigureBox = New System.Windows.Forms.PictureBox()
        Me.ExtraFigureBox = New System.Windows.Forms.PictureBox()
        Me.T1ATextBox = New System.Windows.Forms.TextBox()
        Me.ExtraCFRTextBox = New System.Windows.Forms.TextBox()
        Me.T1BTextBox = New System.Windows.Forms.TextBox()
        Me.T1CTextBox = New System.Windows.Forms.TextBox()
        Me.T1DTextBox = New System.Windows.Forms.TextBox()
        Me.T2CTextBox = New System.Windows.Forms.TextBox()
        Me.T2ATextBox = New System.Windows.Forms.TextBox()
        Me.T2BTextBox = New System.Windows.Forms.TextBox()
        Me.T3ATextBox = New System.Windows.Forms.TextBox()
        Me.T3BTextBox = New System.Windows.Forms.TextBox()
        Me.T4ATextBox = New System.Windows.Forms.TextBox()
        Me.T4BTextBox = New System.Windows.Forms.TextBox()
        Me.T4CTextBox = New System.Windows.Forms.TextBox()
        Me.T5BTextBox = New System.Windows.Forms.TextBox()
        Me.T5CTextBox = New System.Windows.Forms.TextBox()
        Me.T6ATextBox = New System.Windows.Forms.TextBox()
        Me.T6BTextBox = New System.Windows.Forms.TextBox()
        Me.T6CTextBox = New System.Windows.Forms.TextBox()
        Me.T7ATextBox = New System.Windows.Forms.TextBox()
        Me.T7BTextBox = New System.Windows.Forms.TextBox()
        Me.T3DTextBox = New System.Windows.Forms.TextBox()
        Me.T8ATextBox = New System.Windows.Forms.TextBox()
        Me.T8BTextBox = New System.Windows.Forms.TextBox()
        Me.T8CTextBox = New System.Windows.Forms.TextBox()
        Me.T4DTextBox = New System.Windows.Forms.TextBox()
        Me.T4ETextBox = New System.Windows.Forms.TextBox()
        Me.T3CTextBox = New System.Windows.Forms.TextBox()
        Me.T9ATextBox = New System.Windows.Forms.TextBox()
        Me.T9BTextBox = New System.Windows.Forms.TextBox()
        Me.T0ATextBox = New System.Windows.Forms.TextBox()
        Me.T0BTextBox = New System.Windows.Forms.TextBox()
        Me.T0CTextBox = New System.Windows.Forms.TextBox()
        Me.T2DTextBox = New System.Windows.Forms.TextBox()
        Me.T5DTextBox = New System.Windows.Forms.TextBox()
        Me.T9CTextBox = New System.Windows.Forms.TextBox()
        Me.T1Label = New System.Windows.Forms.Label()
        Me.T2Label = New System.Windows.Forms.Label()
        Me.T3Label = New System.Windows.Forms.Label()
        Me.T4Label = New System.Windows.Forms.Label()
        Me.T5Label = New System.Windows.Forms.Label()
        Me.T6Label = New System.Windows.Forms.Label()
        Me.T7Label = New System.Windows.Forms.Label()
        Me.T8Label = New System.Windows.Forms.Label()
        Me.T9Label = New System.Windows.Forms.Label()
        Me.T0Label = New System.Windows.Forms.Label()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.T2CButton = New System.Windows.Forms.Button()
        Me.T2DButton = New System.Windows.Forms.Button()
        Me.T3CButton = New System.Windows.Forms.Button()
        Me.T3DButton = New System.Windows.Forms.Button()
        Me.T4DButton = New System.Windows.Forms.Button()
        Me.T4EButton = New System.Windows.Forms.Button()
        Me.T5DButton = New System.Windows.Forms.Button()
        Me.T9CButton = New System.Windows.Forms.Button()
        Me.TechnicianAnswerAButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem7, Me.MenuItem17, Me.MenuItem3, Me.MenuItem2})
        '
        'MenuItem20
        '
        Me.MenuItem20.Index = 1
        Me.MenuItem20.Text = "Question &Pool Schedule"
        '
        'MenuItem24
        '
        Me.MenuItem24.Index = 4
        Me.MenuItem24.Text = "&About"
        '
        'MenuItem25
        '
        Me.MenuItem25.Index = 5
        Me.MenuItem25.Text = "&Web Site"
        '
        'MenuItem26
        '
        Me.MenuItem26.Index = 6
        Me.MenuItem26.Text = "E-&mail Support"
        '
        'MenuItem27
        '
        Me.MenuItem27.Index = 3
        Me.MenuItem27.Text = "-"
        '
        'MenuItem31
        '
        Me.MenuItem31.Index = 2
        Me.MenuItem31.Text = "&License Agreement"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem6, Me.MenuItem12})
        Me.MenuItem1.Text = "&File"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 0
        Me.MenuItem6.Enabled = False
        Me.MenuItem6.Text = "&Return to Grades"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 1
        Me.MenuItem7.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem8, Me.MenuItem19, Me.MenuItem28})
        Me.MenuItem7.Text = "&Test"
        '
        'MenuItem12
        '
        Me.MenuItem12.Index = 1
        Me.MenuItem12.Text = "E&xit"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 3
        Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem34, Me.MenuItem33, Me.MenuItem16, Me.MenuItem5, Me.MenuItem11, Me.MenuItem13, Me.MenuItem21, Me.MenuItem22, Me.MenuItem23})
        Me.MenuItem3.Text = "Font &Size"
        '
        'MenuItem17
        '
        Me.MenuItem17.Index = 2
        Me.MenuItem17.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem4, Me.MenuItem9, Me.MenuItem10})
        Me.MenuItem17.Text = "&Clear Grades"
        '
        'MenuItem16
        '
        Me.MenuItem16.Index = 2
        Me.MenuItem16.Checked = CType(configurationAppSettings.GetValue("MenuItem16.Checked", GetType(System.Boolean)), Boolean)
        Me.MenuItem16.RadioCheck = True
        Me.MenuItem16.Visible = False
        Me.MenuItem16.Text = "12 Point"
        '
        'MenuItem33
        '
        Me.MenuItem33.Index = 1
        Me.MenuItem33.Checked = CType(configurationAppSettings.GetValue("MenuItem33.Checked", GetType(System.Boolean)), Boolean)
        Me.MenuItem33.RadioCheck = True
        Me.MenuItem33.Visible = False
        Me.MenuItem33.Text = "14 Point"
        '
        'MenuItem34
        '
        Me.MenuItem34.Index = 0
        Me.MenuItem34.Checked = CType(configurationAppSettings.GetValue("MenuItem34.Checked", GetType(System.Boolean)), Boolean)
        Me.MenuItem34.RadioCheck = True
        Me.MenuItem34.Visible = False
        Me.MenuItem34.Text = "16 Point"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 0
        Me.MenuItem8.Checked = CType(configurationAppSettings.GetValue("MenuItem8.Checked", GetType(System.Boolean)), Boolean)
        Me.MenuItem8.RadioCheck = True
        Me.MenuItem8.Text = "&Technician"
        '
        'MenuItem19
        '
        Me.MenuItem19.Index = 1
        Me.MenuItem19.Checked = CType(configurationAppSettings.GetValue("MenuItem19.Checked", GetType(System.Boolean)), Boolean)
        Me.MenuItem19.RadioCheck = True
        Me.MenuItem19.Text = "&General"
        '
        'MenuItem28
        '
        Me.MenuItem28.Index = 2
        Me.MenuItem28.Checked = CType(configurationAppSettings.GetValue("MenuItem28.Checked", GetType(System.Boolean)), Boolean)
        Me.MenuItem28.RadioCheck = True
        Me.MenuItem28.Text = "&Extra"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 0
        Me.MenuItem4.Text = "&Technician"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 1
        Me.MenuItem9.Text = "&General"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 2
        Me.MenuItem10.Text = "&Extra"
        '
        'MenuItem15
        '
        Me.MenuItem15.Index = 0
        Me.MenuItem15.Text = "Part 97 &Rules"
        '
        'MenuItem14
        '
        Me.MenuItem14.Text = "&Technician"
        '
        'MenuItem23
        '
        Me.MenuItem23.Index = 8
        Me.MenuItem23.Checked = CType(configurationAppSettings.GetValue("MenuItem23.Checked", GetType(System.Boolean)), Boolean)
        Me.MenuItem23.RadioCheck = True
        Me.MenuItem23.Visible = False
        Me.MenuItem23.Text = "6 Point"
        '
        'MenuItem22
        '
        Me.MenuItem22.Index = 7
        Me.MenuItem22.Checked = CType(configurationAppSettings.GetValue("MenuItem22.Checked", GetType(System.Boolean)), Boolean)
        Me.MenuItem22.RadioCheck = True
        Me.MenuItem22.Visible = False
        Me.MenuItem22.Text = "7 Point"
        '
        'MenuItem21
        '
        Me.MenuItem21.Index = 6
        Me.MenuItem21.Checked = CType(configurationAppSettings.GetValue("MenuItem21.Checked", GetType(System.Boolean)), Boolean)
        Me.MenuItem21.RadioCheck = True
        Me.MenuItem21.Visible = False
        Me.MenuItem21.Text = "8 Point"
        '
        'MenuItem13
        '
        Me.MenuItem13.Index = 5
        Me.MenuItem13.Checked = CType(configurationAppSettings.GetValue("MenuItem13.Checked", GetType(System.Boolean)), Boolean)
        Me.MenuItem13.RadioCheck = True
        Me.MenuItem13.Visible = False
        Me.MenuItem13.Text = "9 Point"
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 4
        Me.MenuItem11.Checked = CType(configurationAppSettings.GetValue("MenuItem11.Checked", GetType(System.Boolean)), Boolean)
        Me.MenuItem11.RadioCheck = True
        Me.MenuItem11.Visible = False
        Me.MenuItem11.Text = "10 Point"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 3
        Me.MenuItem5.Checked = CType(configurationAppSettings.GetValue("MenuItem5.Checked", GetType(System.Boolean)), Boolean)
        Me.MenuItem5.RadioCheck = True
        Me.MenuItem5.Visible = False
        Me.MenuItem5.Text = "11 Point"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 4
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem15, Me.MenuItem20, Me.MenuItem31, Me.MenuItem27, Me.MenuItem24, Me.MenuItem25, Me.MenuItem26})
        Me.MenuItem2.Text = "&Help"
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Data Source=Questions.db"
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT Table1.* FROM Table1"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table1")})
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet1"
        Me.DataSet11.Locale = New System.Globalization.CultureInfo("en-US")
        '
        'E0Label
        '
        Me.E0Label.Name = "E0Label"
        Me.E0Label.TabIndex = 0
        Me.E0Label.Text = "E0"
        Me.E0Label.Visible = False
        '
        'E1AButton
        '
        Me.E1AButton.Name = "E1AButton"
        Me.E1AButton.TabIndex = 1
        Me.E1AButton.Text = "E1A"
        Me.E1AButton.Visible = False
        '
        'E1BButton
        '
        Me.E1BButton.Name = "E1BButton"
        Me.E1BButton.TabIndex = 2
        Me.E1BButton.Text = "E1B"
        Me.E1BButton.Visible = False
        '
        'E1CButton
        '
        Me.E1CButton.Name = "E1CButton"
        Me.E1CButton.TabIndex = 3
        Me.E1CButton.Text = "E1C"
        Me.E1CButton.Visible = False
        '
        'E1DButton
        '
        Me.E1DButton.Name = "E1DButton"
        Me.E1DButton.TabIndex = 4
        Me.E1DButton.Text = "E1D"
        Me.E1DButton.Visible = False
        '
        'E1EButton
        '
        Me.E1EButton.Name = "E1EButton"
        Me.E1EButton.TabIndex = 5
        Me.E1EButton.Text = "E1E"
        Me.E1EButton.Visible = False
        '
        'E1FButton
        '
        Me.E1FButton.Name = "E1FButton"
        Me.E1FButton.TabIndex = 6
        Me.E1FButton.Text = "E1F"
        Me.E1FButton.Visible = False
        '
        'E2AButton
        '
        Me.E2AButton.Name = "E2AButton"
        Me.E2AButton.TabIndex = 7
        Me.E2AButton.Text = "E2A"
        Me.E2AButton.Visible = False
        '
        'E2BButton
        '
        Me.E2BButton.Name = "E2BButton"
        Me.E2BButton.TabIndex = 8
        Me.E2BButton.Text = "E2B"
        Me.E2BButton.Visible = False
        '
        'E2CButton
        '
        Me.E2CButton.Name = "E2CButton"
        Me.E2CButton.TabIndex = 9
        Me.E2CButton.Text = "E2C"
        Me.E2CButton.Visible = False
        '
        'E2DButton
        '
        Me.E2DButton.Name = "E2DButton"
        Me.E2DButton.TabIndex = 10
        Me.E2DButton.Text = "E2D"
        Me.E2DButton.Visible = False
        '
        'E2EButton
        '
        Me.E2EButton.Name = "E2EButton"
        Me.E2EButton.TabIndex = 11
        Me.E2EButton.Text = "E2E"
        Me.E2EButton.Visible = False
        '
        'E3AButton
        '
        Me.E3AButton.Name = "E3AButton"
        Me.E3AButton.TabIndex = 12
        Me.E3AButton.Text = "E3A"
        Me.E3AButton.Visible = False
        '
        'E3BButton
        '
        Me.E3BButton.Name = "E3BButton"
        Me.E3BButton.TabIndex = 13
        Me.E3BButton.Text = "E3B"
        Me.E3BButton.Visible = False
        '
        'E3CButton
        '
        Me.E3CButton.Name = "E3CButton"
        Me.E3CButton.TabIndex = 14
        Me.E3CButton.Text = "E3C"
        Me.E3CButton.Visible = False
        '
        'E4AButton
        '
        Me.E4AButton.Name = "E4AButton"
        Me.E4AButton.TabIndex = 15
        Me.E4AButton.Text = "E4A"
        Me.E4AButton.Visible = False
        '
        'E4BButton
        '
        Me.E4BButton.Name = "E4BButton"
        Me.E4BButton.TabIndex = 16
        Me.E4BButton.Text = "E4B"
        Me.E4BButton.Visible = False
        '
        'E4CButton
        '
        Me.E4CButton.Name = "E4CButton"
        Me.E4CButton.TabIndex = 17
        Me.E4CButton.Text = "E4C"
        Me.E4CButton.Visible = False
        '
        'E4DButton
        '
        Me.E4DButton.Name = "E4DButton"
        Me.E4DButton.TabIndex = 18
        Me.E4DButton.Text = "E4D"
        Me.E4DButton.Visible = False
        '
        'E4EButton
        '
        Me.E4EButton.Name = "E4EButton"
        Me.E4EButton.TabIndex = 19
        Me.E4EButton.Text = "E4E"
        Me.E4EButton.Visible = False
        '
        'E5AButton
        '
        Me.E5AButton.Name = "E5AButton"
        Me.E5AButton.TabIndex = 20
        Me.E5AButton.Text = "E5A"
        Me.E5AButton.Visible = False
        '
        'E5BButton
        '
        Me.E5BButton.Name = "E5BButton"
        Me.E5BButton.TabIndex = 21
        Me.E5BButton.Text = "E5B"
        Me.E5BButton.Visible = False
        '
        'E5CButton
        '
        Me.E5CButton.Name = "E5CButton"
        Me.E5CButton.TabIndex = 22
        Me.E5CButton.Text = "E5C"
        Me.E5CButton.Visible = False
        '
        'E5DButton
        '
        Me.E5DButton.Name = "E5DButton"
        Me.E5DButton.TabIndex = 23
        Me.E5DButton.Text = "E5D"
        Me.E5DButton.Visible = False
        '
        'E6AButton
        '
        Me.E6AButton.Name = "E6AButton"
        Me.E6AButton.TabIndex = 24
        Me.E6AButton.Text = "E6A"
        Me.E6AButton.Visible = False
        '
        'E6BButton
        '
        Me.E6BButton.Name = "E6BButton"
        Me.E6BButton.TabIndex = 25
        Me.E6BButton.Text = "E6B"
        Me.E6BButton.Visible = False
        '
        'E1ATextBox
        '
        Me.E1ATextBox.ReadOnly = True
        Me.E1ATextBox.Text = CType(configurationAppSettings.GetValue("E1ATextBox.Text", GetType(System.String)), String)
        Me.E1ATextBox.Name = "E1ATextBox"
        Me.E1ATextBox.TabIndex = 26
        Me.E1ATextBox.Visible = False
        '
        'E1BTextBox
        '
        Me.E1BTextBox.ReadOnly = True
        Me.E1BTextBox.Text = CType(configurationAppSettings.GetValue("E1BTextBox.Text", GetType(System.String)), String)
        Me.E1BTextBox.Name = "E1BTextBox"
        Me.E1BTextBox.TabIndex = 27
        Me.E1BTextBox.Visible = False
        '
        'E1CTextBox
        '
        Me.E1CTextBox.ReadOnly = True
        Me.E1CTextBox.Text = CType(configurationAppSettings.GetValue("E1CTextBox.Text", GetType(System.String)), String)
        Me.E1CTextBox.Name = "E1CTextBox"
        Me.E1CTextBox.TabIndex = 28
        Me.E1CTextBox.Visible = False
        '
        'E1DTextBox
        '
        Me.E1DTextBox.ReadOnly = True
        Me.E1DTextBox.Text = CType(configurationAppSettings.GetValue("E1DTextBox.Text", GetType(System.String)), String)
        Me.E1DTextBox.Name = "E1DTextBox"
        Me.E1DTextBox.TabIndex = 29
        Me.E1DTextBox.Visible = False
        '
        'E1ETextBox
        '
        Me.E1ETextBox.ReadOnly = True
        Me.E1ETextBox.Text = CType(configurationAppSettings.GetValue("E1ETextBox.Text", GetType(System.String)), String)
        Me.E1ETextBox.Name = "E1ETextBox"
        Me.E1ETextBox.TabIndex = 30
        Me.E1ETextBox.Visible = False
        '
        'E1FTextBox
        '
        Me.E1FTextBox.ReadOnly = True
        Me.E1FTextBox.Text = CType(configurationAppSettings.GetValue("E1FTextBox.Text", GetType(System.String)), String)
        Me.E1FTextBox.Name = "E1FTextBox"
        Me.E1FTextBox.TabIndex = 31
        Me.E1FTextBox.Visible = False
        '
        'E2ATextBox
        '
        Me.E2ATextBox.ReadOnly = True
        Me.E2ATextBox.Text = CType(configurationAppSettings.GetValue("E2ATextBox.Text", GetType(System.String)), String)
        Me.E2ATextBox.Name = "E2ATextBox"
        Me.E2ATextBox.TabIndex = 32
        Me.E2ATextBox.Visible = False
        '
        'E2BTextBox
        '
        Me.E2BTextBox.ReadOnly = True
        Me.E2BTextBox.Text = CType(configurationAppSettings.GetValue("E2BTextBox.Text", GetType(System.String)), String)
        Me.E2BTextBox.Name = "E2BTextBox"
        Me.E2BTextBox.TabIndex = 33
        Me.E2BTextBox.Visible = False
        '
        'E2CTextBox
        '
        Me.E2CTextBox.ReadOnly = True
        Me.E2CTextBox.Text = CType(configurationAppSettings.GetValue("E2CTextBox.Text", GetType(System.String)), String)
        Me.E2CTextBox.Name = "E2CTextBox"
        Me.E2CTextBox.TabIndex = 34
        Me.E2CTextBox.Visible = False
        '
        'E2DTextBox
        '
        Me.E2DTextBox.ReadOnly = True
        Me.E2DTextBox.Text = CType(configurationAppSettings.GetValue("E2DTextBox.Text", GetType(System.String)), String)
        Me.E2DTextBox.Name = "E2DTextBox"
        Me.E2DTextBox.TabIndex = 35
        Me.E2DTextBox.Visible = False
        '
        'E2ETextBox
        '
        Me.E2ETextBox.ReadOnly = True
        Me.E2ETextBox.Text = CType(configurationAppSettings.GetValue("E2ETextBox.Text", GetType(System.String)), String)
        Me.E2ETextBox.Name = "E2ETextBox"
        Me.E2ETextBox.TabIndex = 36
        Me.E2ETextBox.Visible = False
        '
        'E3ATextBox
        '
        Me.E3ATextBox.ReadOnly = True
        Me.E3ATextBox.Text = CType(configurationAppSettings.GetValue("E3ATextBox.Text", GetType(System.String)), String)
        Me.E3ATextBox.Name = "E3ATextBox"
        Me.E3ATextBox.TabIndex = 37
        Me.E3ATextBox.Visible = False
        '
        'E3BTextBox
        '
        Me.E3BTextBox.ReadOnly = True
        Me.E3BTextBox.Text = CType(configurationAppSettings.GetValue("E3BTextBox.Text", GetType(System.String)), String)
        Me.E3BTextBox.Name = "E3BTextBox"
        Me.E3BTextBox.TabIndex = 38
        Me.E3BTextBox.Visible = False
        '
        'E3CTextBox
        '
        Me.E3CTextBox.ReadOnly = True
        Me.E3CTextBox.Text = CType(configurationAppSettings.GetValue("E3CTextBox.Text", GetType(System.String)), String)
        Me.E3CTextBox.Name = "E3CTextBox"
        Me.E3CTextBox.TabIndex = 39
        Me.E3CTextBox.Visible = False
        '
        'E4ATextBox
        '
        Me.E4ATextBox.ReadOnly = True
        Me.E4ATextBox.Text = CType(configurationAppSettings.GetValue("E4ATextBox.Text", GetType(System.String)), String)
        Me.E4ATextBox.Name = "E4ATextBox"
        Me.E4ATextBox.TabIndex = 40
        Me.E4ATextBox.Visible = False
        '
        'E4BTextBox
        '
        Me.E4BTextBox.ReadOnly = True
        Me.E4BTextBox.Text = CType(configurationAppSettings.GetValue("E4BTextBox.Text", GetType(System.String)), String)
        Me.E4BTextBox.Name = "E4BTextBox"
        Me.E4BTextBox.TabIndex = 41
        Me.E4BTextBox.Visible = False
        '
        'E4CTextBox
        '
        Me.E4CTextBox.ReadOnly = True
        Me.E4CTextBox.Text = CType(configurationAppSettings.GetValue("E4CTextBox.Text", GetType(System.String)), String)
        Me.E4CTextBox.Name = "E4CTextBox"
        Me.E4CTextBox.TabIndex = 42
        Me.E4CTextBox.Visible = False
        '
        'E4DTextBox
        '
        Me.E4DTextBox.ReadOnly = True
        Me.E4DTextBox.Text = CType(configurationAppSettings.GetValue("E4DTextBox.Text", GetType(System.String)), String)
        Me.E4DTextBox.Name = "E4DTextBox"
        Me.E4DTextBox.TabIndex = 43
        Me.E4DTextBox.Visible = False
        '
        'E4ETextBox
        '
        Me.E4ETextBox.ReadOnly = True
        Me.E4ETextBox.Text = CType(configurationAppSettings.GetValue("E4ETextBox.Text", GetType(System.String)), String)
        Me.E4ETextBox.Name = "E4ETextBox"
        Me.E4ETextBox.TabIndex = 44
        Me.E4ETextBox.Visible = False
        '
        'E5ATextBox
        '
        Me.E5ATextBox.ReadOnly = True
        Me.E5ATextBox.Text = CType(configurationAppSettings.GetValue("E5ATextBox.Text", GetType(System.String)), String)
        Me.E5ATextBox.Name = "E5ATextBox"
        Me.E5ATextBox.TabIndex = 45
        Me.E5ATextBox.Visible = False
        '
        'E5BTextBox
        '
        Me.E5BTextBox.ReadOnly = True
        Me.E5BTextBox.Text = CType(configurationAppSettings.GetValue("E5BTextBox.Text", GetType(System.String)), String)
        Me.E5BTextBox.Name = "E5BTextBox"
        Me.E5BTextBox.TabIndex = 46
        Me.E5BTextBox.Visible = False
        '
        'E5CTextBox
        '
        Me.E5CTextBox.ReadOnly = True
        Me.E5CTextBox.Text = CType(configurationAppSettings.GetValue("E5CTextBox.Text", GetType(System.String)), String)
        Me.E5CTextBox.Name = "E5CTextBox"
        Me.E5CTextBox.TabIndex = 47
        Me.E5CTextBox.Visible = False
        '
        'E5DTextBox
        '
        Me.E5DTextBox.ReadOnly = True
        Me.E5DTextBox.Text = CType(configurationAppSettings.GetValue("E5DTextBox.Text", GetType(System.String)), String)
        Me.E5DTextBox.Name = "E5DTextBox"
        Me.E5DTextBox.TabIndex = 48
        Me.E5DTextBox.Visible = False
        '
        'E6ATextBox
        '
        Me.E6ATextBox.ReadOnly = True
        Me.E6ATextBox.Text = CType(configurationAppSettings.GetValue("E6ATextBox.Text", GetType(System.String)), String)
        Me.E6ATextBox.Name = "E6ATextBox"
        Me.E6ATextBox.TabIndex = 49
        Me.E6ATextBox.Visible = False
        '
        'E6BTextBox
        '
        Me.E6BTextBox.ReadOnly = True
        Me.E6BTextBox.Text = CType(configurationAppSettings.GetValue("E6BTextBox.Text", GetType(System.String)), String)
        Me.E6BTextBox.Name = "E6BTextBox"
        Me.E6BTextBox.TabIndex = 50
        Me.E6BTextBox.Visible = False
        '
        'E6CButton
        '
        Me.E6CButton.Name = "E6CButton"
        Me.E6CButton.TabIndex = 51
        Me.E6CButton.Text = "E6C"
        Me.E6CButton.Visible = False
        '
        'E6DButton
        '
        Me.E6DButton.Name = "E6DButton"
        Me.E6DButton.TabIndex = 52
        Me.E6DButton.Text = "E6D"
        Me.E6DButton.Visible = False
        '
        'E6EButton
        '
        Me.E6EButton.Name = "E6EButton"
        Me.E6EButton.TabIndex = 53
        Me.E6EButton.Text = "E6E"
        Me.E6EButton.Visible = False
        '
        'E6FButton
        '
        Me.E6FButton.Name = "E6FButton"
        Me.E6FButton.TabIndex = 54
        Me.E6FButton.Text = "E6F"
        Me.E6FButton.Visible = False
        '
        'E7AButton
        '
        Me.E7AButton.Name = "E7AButton"
        Me.E7AButton.TabIndex = 55
        Me.E7AButton.Text = "E7A"
        Me.E7AButton.Visible = False
        '
        'E7BButton
        '
        Me.E7BButton.Name = "E7BButton"
        Me.E7BButton.TabIndex = 56
        Me.E7BButton.Text = "E7B"
        Me.E7BButton.Visible = False
        '
        'E7CButton
        '
        Me.E7CButton.Name = "E7CButton"
        Me.E7CButton.TabIndex = 57
        Me.E7CButton.Text = "E7C"
        Me.E7CButton.Visible = False
        '
        'E7DButton
        '
        Me.E7DButton.Name = "E7DButton"
        Me.E7DButton.TabIndex = 58
        Me.E7DButton.Text = "E7D"
        Me.E7DButton.Visible = False
        '
        'E7EButton
        '
        Me.E7EButton.Name = "E7EButton"
        Me.E7EButton.TabIndex = 59
        Me.E7EButton.Text = "E7E"
        Me.E7EButton.Visible = False
        '
        'E7FButton
        '
        Me.E7FButton.Name = "E7FButton"
        Me.E7FButton.TabIndex = 60
        Me.E7FButton.Text = "E7F"
        Me.E7FButton.Visible = False
        '
        'E7GButton
        '
        Me.E7GButton.Name = "E7GButton"
        Me.E7GButton.TabIndex = 61
        Me.E7GButton.Text = "E7G"
        Me.E7GButton.Visible = False
        '
        'E7HButton
        '
        Me.E7HButton.Name = "E7HButton"
        Me.E7HButton.TabIndex = 62
        Me.E7HButton.Text = "E7H"
        Me.E7HButton.Visible = False
        '
        'E8AButton
        '
        Me.E8AButton.Name = "E8AButton"
        Me.E8AButton.TabIndex = 63
        Me.E8AButton.Text = "E8A"
        Me.E8AButton.Visible = False
        '
        'E8BButton
        '
        Me.E8BButton.Name = "E8BButton"
        Me.E8BButton.TabIndex = 64
        Me.E8BButton.Text = "E8B"
        Me.E8BButton.Visible = False
        '
        'E8CButton
        '
        Me.E8CButton.Name = "E8CButton"
        Me.E8CButton.TabIndex = 65
        Me.E8CButton.Text = "E8C"
        Me.E8CButton.Visible = False
        '
        'E8DButton
        '
        Me.E8DButton.Name = "E8DButton"
        Me.E8DButton.TabIndex = 66
        Me.E8DButton.Text = "E8D"
        Me.E8DButton.Visible = False
        '
        'E9AButton
        '
        Me.E9AButton.Name = "E9AButton"
        Me.E9AButton.TabIndex = 67
        Me.E9AButton.Text = "E9A"
        Me.E9AButton.Visible = False
        '
        'E9BButton
        '
        Me.E9BButton.Name = "E9BButton"
        Me.E9BButton.TabIndex = 68
        Me.E9BButton.Text = "E9B"
        Me.E9BButton.Visible = False
        '
        'E9CButton
        '
        Me.E9CButton.Name = "E9CButton"
        Me.E9CButton.TabIndex = 69
        Me.E9CButton.Text = "E9C"
        Me.E9CButton.Visible = False
        '
        'E9DButton
        '
        Me.E9DButton.Name = "E9DButton"
        Me.E9DButton.TabIndex = 70
        Me.E9DButton.Text = "E9D"
        Me.E9DButton.Visible = False
        '
        'E9EButton
        '
        Me.E9EButton.Name = "E9EButton"
        Me.E9EButton.TabIndex = 71
        Me.E9EButton.Text = "E9E"
        Me.E9EButton.Visible = False
        '
        'E9FButton
        '
        Me.E9FButton.Name = "E9FButton"
        Me.E9FButton.TabIndex = 72
        Me.E9FButton.Text = "E9F"
        Me.E9FButton.Visible = False
        '
        'E9GButton
        '
        Me.E9GButton.Name = "E9GButton"
        Me.E9GButton.TabIndex = 73
        Me.E9GButton.Text = "E9G"
        Me.E9GButton.Visible = False
        '
        'E9HButton
        '
        Me.E9HButton.Name = "E9HButton"
        Me.E9HButton.TabIndex = 74
        Me.E9HButton.Text = "E9H"
        Me.E9HButton.Visible = False
        '
        'E0AButton
        '
        Me.E0AButton.Name = "E0AButton"
        Me.E0AButton.TabIndex = 75
        Me.E0AButton.Text = "E0A"
        Me.E0AButton.Visible = False
        '
        'E6CTextBox
        '
        Me.E6CTextBox.ReadOnly = True
        Me.E6CTextBox.Text = CType(configurationAppSettings.GetValue("E6CTextBox.Text", GetType(System.String)), String)
        Me.E6CTextBox.Name = "E6CTextBox"
        Me.E6CTextBox.TabIndex = 76
        Me.E6CTextBox.Visible = False
        '
        'E6DTextBox
        '
        Me.E6DTextBox.ReadOnly = True
        Me.E6DTextBox.Text = CType(configurationAppSettings.GetValue("E6DTextBox.Text", GetType(System.String)), String)
        Me.E6DTextBox.Name = "E6DTextBox"
        Me.E6DTextBox.TabIndex = 77
        Me.E6DTextBox.Visible = False
        '
        'E6ETextBox
        '
        Me.E6ETextBox.ReadOnly = True
        Me.E6ETextBox.Text = CType(configurationAppSettings.GetValue("E6ETextBox.Text", GetType(System.String)), String)
        Me.E6ETextBox.Name = "E6ETextBox"
        Me.E6ETextBox.TabIndex = 78
        Me.E6ETextBox.Visible = False
        '
        'E6FTextBox
        '
        Me.E6FTextBox.ReadOnly = True
        Me.E6FTextBox.Text = CType(configurationAppSettings.GetValue("E6FTextBox.Text", GetType(System.String)), String)
        Me.E6FTextBox.Name = "E6FTextBox"
        Me.E6FTextBox.TabIndex = 79
        Me.E6FTextBox.Visible = False
        '
        'E7ATextBox
        '
        Me.E7ATextBox.ReadOnly = True
        Me.E7ATextBox.Text = CType(configurationAppSettings.GetValue("E7ATextBox.Text", GetType(System.String)), String)
        Me.E7ATextBox.Name = "E7ATextBox"
        Me.E7ATextBox.TabIndex = 80
        Me.E7ATextBox.Visible = False
        '
        'E7BTextBox
        '
        Me.E7BTextBox.ReadOnly = True
        Me.E7BTextBox.Text = CType(configurationAppSettings.GetValue("E7BTextBox.Text", GetType(System.String)), String)
        Me.E7BTextBox.Name = "E7BTextBox"
        Me.E7BTextBox.TabIndex = 81
        Me.E7BTextBox.Visible = False
        '
        'E7CTextBox
        '
        Me.E7CTextBox.ReadOnly = True
        Me.E7CTextBox.Text = CType(configurationAppSettings.GetValue("E7CTextBox.Text", GetType(System.String)), String)
        Me.E7CTextBox.Name = "E7CTextBox"
        Me.E7CTextBox.TabIndex = 82
        Me.E7CTextBox.Visible = False
        '
        'E7DTextBox
        '
        Me.E7DTextBox.ReadOnly = True
        Me.E7DTextBox.Text = CType(configurationAppSettings.GetValue("E7DTextBox.Text", GetType(System.String)), String)
        Me.E7DTextBox.Name = "E7DTextBox"
        Me.E7DTextBox.TabIndex = 83
        Me.E7DTextBox.Visible = False
        '
        'E7ETextBox
        '
        Me.E7ETextBox.ReadOnly = True
        Me.E7ETextBox.Text = CType(configurationAppSettings.GetValue("E7ETextBox.Text", GetType(System.String)), String)
        Me.E7ETextBox.Name = "E7ETextBox"
        Me.E7ETextBox.TabIndex = 84
        Me.E7ETextBox.Visible = False
        '
        'E7FTextBox
        '
        Me.E7FTextBox.ReadOnly = True
        Me.E7FTextBox.Text = CType(configurationAppSettings.GetValue("E7FTextBox.Text", GetType(System.String)), String)
        Me.E7FTextBox.Name = "E7FTextBox"
        Me.E7FTextBox.TabIndex = 85
        Me.E7FTextBox.Visible = False
        '
        'E7GTextBox
        '
        Me.E7GTextBox.ReadOnly = True
        Me.E7GTextBox.Text = CType(configurationAppSettings.GetValue("E7GTextBox.Text", GetType(System.String)), String)
        Me.E7GTextBox.Name = "E7GTextBox"
        Me.E7GTextBox.TabIndex = 86
        Me.E7GTextBox.Visible = False
        '
        'E7HTextBox
        '
        Me.E7HTextBox.ReadOnly = True
        Me.E7HTextBox.Text = CType(configurationAppSettings.GetValue("E7HTextBox.Text", GetType(System.String)), String)
        Me.E7HTextBox.Name = "E7HTextBox"
        Me.E7HTextBox.TabIndex = 87
        Me.E7HTextBox.Visible = False
        '
        'E8ATextBox
        '
        Me.E8ATextBox.ReadOnly = True
        Me.E8ATextBox.Text = CType(configurationAppSettings.GetValue("E8ATextBox.Text", GetType(System.String)), String)
        Me.E8ATextBox.Name = "E8ATextBox"
        Me.E8ATextBox.TabIndex = 88
        Me.E8ATextBox.Visible = False
        '
        'E8BTextBox
        '
        Me.E8BTextBox.ReadOnly = True
        Me.E8BTextBox.Text = CType(configurationAppSettings.GetValue("E8BTextBox.Text", GetType(System.String)), String)
        Me.E8BTextBox.Name = "E8BTextBox"
        Me.E8BTextBox.TabIndex = 89
        Me.E8BTextBox.Visible = False
        '
        'E8CTextBox
        '
        Me.E8CTextBox.ReadOnly = True
        Me.E8CTextBox.Text = CType(configurationAppSettings.GetValue("E8CTextBox.Text", GetType(System.String)), String)
        Me.E8CTextBox.Name = "E8CTextBox"
        Me.E8CTextBox.TabIndex = 90
        Me.E8CTextBox.Visible = False
        '
        'E8DTextBox
        '
        Me.E8DTextBox.ReadOnly = True
        Me.E8DTextBox.Text = CType(configurationAppSettings.GetValue("E8DTextBox.Text", GetType(System.String)), String)
        Me.E8DTextBox.Name = "E8DTextBox"
        Me.E8DTextBox.TabIndex = 91
        Me.E8DTextBox.Visible = False
        '
        'E9ATextBox
        '
        Me.E9ATextBox.ReadOnly = True
        Me.E9ATextBox.Text = CType(configurationAppSettings.GetValue("E9ATextBox.Text", GetType(System.String)), String)
        Me.E9ATextBox.Name = "E9ATextBox"
        Me.E9ATextBox.TabIndex = 92
        Me.E9ATextBox.Visible = False
        '
        'E9BTextBox
        '
        Me.E9BTextBox.ReadOnly = True
        Me.E9BTextBox.Text = CType(configurationAppSettings.GetValue("E9BTextBox.Text", GetType(System.String)), String)
        Me.E9BTextBox.Name = "E9BTextBox"
        Me.E9BTextBox.TabIndex = 93
        Me.E9BTextBox.Visible = False
        '
        'E9CTextBox
        '
        Me.E9CTextBox.ReadOnly = True
        Me.E9CTextBox.Text = CType(configurationAppSettings.GetValue("E9CTextBox.Text", GetType(System.String)), String)
        Me.E9CTextBox.Name = "E9CTextBox"
        Me.E9CTextBox.TabIndex = 94
        Me.E9CTextBox.Visible = False
        '
        'E9DTextBox
        '
        Me.E9DTextBox.ReadOnly = True
        Me.E9DTextBox.Text = CType(configurationAppSettings.GetValue("E9DTextBox.Text", GetType(System.String)), String)
        Me.E9DTextBox.Name = "E9DTextBox"
        Me.E9DTextBox.TabIndex = 95
        Me.E9DTextBox.Visible = False
        '
        'E9ETextBox
        '
        Me.E9ETextBox.ReadOnly = True
        Me.E9ETextBox.Text = CType(configurationAppSettings.GetValue("E9ETextBox.Text", GetType(System.String)), String)
        Me.E9ETextBox.Name = "E9ETextBox"
        Me.E9ETextBox.TabIndex = 96
        Me.E9ETextBox.Visible = False
        '
        'E9FTextBox
        '
        Me.E9FTextBox.ReadOnly = True
        Me.E9FTextBox.Text = CType(configurationAppSettings.GetValue("E9FTextBox.Text", GetType(System.String)), String)
        Me.E9FTextBox.Name = "E9FTextBox"
        Me.E9FTextBox.TabIndex = 97
        Me.E9FTextBox.Visible = False
        '
        'E9GTextBox
        '
        Me.E9GTextBox.ReadOnly = True
        Me.E9GTextBox.Text = CType(configurationAppSettings.GetValue("E9GTextBox.Text", GetType(System.String)), String)
        Me.E9GTextBox.Name = "E9GTextBox"
        Me.E9GTextBox.TabIndex = 98
        Me.E9GTextBox.Visible = False
        '
        'E9HTextBox
        '
        Me.E9HTextBox.ReadOnly = True
        Me.E9HTextBox.Text = CType(configurationAppSettings.GetValue("E9HTextBox.Text", GetType(System.String)), String)
        Me.E9HTextBox.Name = "E9HTextBox"
        Me.E9HTextBox.TabIndex = 99
        Me.E9HTextBox.Visible = False
        '
        'E0ATextBox
        '
        Me.E0ATextBox.ReadOnly = True
        Me.E0ATextBox.Text = CType(configurationAppSettings.GetValue("E0ATextBox.Text", GetType(System.String)), String)
        Me.E0ATextBox.Name = "E0ATextBox"
        Me.E0ATextBox.TabIndex = 100
        Me.E0ATextBox.Visible = False
        '
        'QuestionTextBox
        '
        Me.QuestionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Table1.Question"))
        Me.QuestionTextBox.Multiline = True
        Me.QuestionTextBox.ReadOnly = True
        Me.QuestionTextBox.Name = "QuestionTextBox"
        Me.QuestionTextBox.TabIndex = 101
        Me.QuestionTextBox.Visible = False
        '
        'AnswerDTextBox
        '
        Me.AnswerDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Table1.Answer D"))
        Me.AnswerDTextBox.Multiline = True
        Me.AnswerDTextBox.ReadOnly = True
        Me.AnswerDTextBox.Name = "AnswerDTextBox"
        Me.AnswerDTextBox.TabIndex = 102
        Me.AnswerDTextBox.Visible = False
        '
        'AnswerATextBox
        '
        Me.AnswerATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Table1.Answer A"))
        Me.AnswerATextBox.Multiline = True
        Me.AnswerATextBox.ReadOnly = True
        Me.AnswerATextBox.Name = "AnswerATextBox"
        Me.AnswerATextBox.TabIndex = 103
        Me.AnswerATextBox.Visible = False
        '
        'AnswerBTextBox
        '
        Me.AnswerBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Table1.Answer B"))
        Me.AnswerBTextBox.Multiline = True
        Me.AnswerBTextBox.ReadOnly = True
        Me.AnswerBTextBox.Name = "AnswerBTextBox"
        Me.AnswerBTextBox.TabIndex = 104
        Me.AnswerBTextBox.Visible = False
        '
        'TechnicianFigureBox
        '
        Me.TechnicianFigureBox.Name = "TechnicianFigureBox"
        Me.TechnicianFigureBox.TabIndex = 105
        Me.TechnicianFigureBox.Visible = False
        '
        'AnswerCTextBox
        '
        Me.AnswerCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Table1.Answer C"))
        Me.AnswerCTextBox.Multiline = True
        Me.AnswerCTextBox.ReadOnly = True
        Me.AnswerCTextBox.Name = "AnswerCTextBox"
        Me.AnswerCTextBox.TabIndex = 106
        Me.AnswerCTextBox.Visible = False
        '
        'TechnicianAnswerDButton
        '
        Me.TechnicianAnswerDButton.Name = "TechnicianAnswerDButton"
        Me.TechnicianAnswerDButton.TabIndex = 107
        Me.TechnicianAnswerDButton.Text = "D"
        Me.TechnicianAnswerDButton.Visible = False
        '
        'TechnicianAnswerCButton
        '
        Me.TechnicianAnswerCButton.Name = "TechnicianAnswerCButton"
        Me.TechnicianAnswerCButton.TabIndex = 108
        Me.TechnicianAnswerCButton.Text = "C"
        Me.TechnicianAnswerCButton.Visible = False
        '
        'TechnicianAnswerBButton
        '
        Me.TechnicianAnswerBButton.Name = "TechnicianAnswerBButton"
        Me.TechnicianAnswerBButton.TabIndex = 109
        Me.TechnicianAnswerBButton.Text = "B"
        Me.TechnicianAnswerBButton.Visible = False
        '
        'LabelGrade
        '
        Me.LabelGrade.Name = "LabelGrade"
        Me.LabelGrade.TabIndex = 110
        Me.LabelGrade.Text = "Grade"
        Me.LabelGrade.Visible = False
        '
        'LabelWrongAnswers
        '
        Me.LabelWrongAnswers.Name = "LabelWrongAnswers"
        Me.LabelWrongAnswers.TabIndex = 111
        Me.LabelWrongAnswers.Text = "Wrong"
        Me.LabelWrongAnswers.Visible = False
        '
        'LabelCorrectAnswers
        '
        Me.LabelCorrectAnswers.Name = "LabelCorrectAnswers"
        Me.LabelCorrectAnswers.TabIndex = 112
        Me.LabelCorrectAnswers.Text = "Correct"
        Me.LabelCorrectAnswers.Visible = False
        '
        'TextBoxWrongAnswers
        '
        Me.TextBoxWrongAnswers.ReadOnly = True
        Me.TextBoxWrongAnswers.Name = "TextBoxWrongAnswers"
        Me.TextBoxWrongAnswers.TabIndex = 113
        Me.TextBoxWrongAnswers.Visible = False
        '
        'TextBoxCorrectAnswers
        '
        Me.TextBoxCorrectAnswers.ReadOnly = True
        Me.TextBoxCorrectAnswers.Name = "TextBoxCorrectAnswers"
        Me.TextBoxCorrectAnswers.TabIndex = 114
        Me.TextBoxCorrectAnswers.Visible = False
        '
        'LabelAnswerD
        '
        Me.LabelAnswerD.Name = "LabelAnswerD"
        Me.LabelAnswerD.TabIndex = 115
        Me.LabelAnswerD.Text = "D"
        Me.LabelAnswerD.Visible = False
        '
        'LabelAnswerC
        '
        Me.LabelAnswerC.Name = "LabelAnswerC"
        Me.LabelAnswerC.TabIndex = 116
        Me.LabelAnswerC.Text = "C"
        Me.LabelAnswerC.Visible = False
        '
        'LabelAnswerB
        '
        Me.LabelAnswerB.Name = "LabelAnswerB"
        Me.LabelAnswerB.TabIndex = 117
        Me.LabelAnswerB.Text = "B"
        Me.LabelAnswerB.Visible = False
        '
        'LabelAnswerA
        '
        Me.LabelAnswerA.Name = "LabelAnswerA"
        Me.LabelAnswerA.TabIndex = 118
        Me.LabelAnswerA.Text = "A"
        Me.LabelAnswerA.Visible = False
        '
        'TechnicianCFRTextBox
        '
        Me.TechnicianCFRTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Table1.CFR Text"))
        Me.TechnicianCFRTextBox.Multiline = True
        Me.TechnicianCFRTextBox.ReadOnly = True
        Me.TechnicianCFRTextBox.Name = "TechnicianCFRTextBox"
        Me.TechnicianCFRTextBox.TabIndex = 119
        Me.TechnicianCFRTextBox.Visible = False
        '
        'LabelQuestionCounter
        '
        Me.LabelQuestionCounter.Name = "LabelQuestionCounter"
        Me.LabelQuestionCounter.TabIndex = 120
        Me.LabelQuestionCounter.Visible = False
        '
        'T1AButton
        '
        Me.T1AButton.Name = "T1AButton"
        Me.T1AButton.TabIndex = 121
        Me.T1AButton.Text = "T1A"
        Me.T1AButton.Visible = False
        '
        'T1BButton
        '
        Me.T1BButton.Name = "T1BButton"
        Me.T1BButton.TabIndex = 122
        Me.T1BButton.Text = "T1B"
        Me.T1BButton.Visible = False
        '
        'T1CButton
        '
        Me.T1CButton.Name = "T1CButton"
        Me.T1CButton.TabIndex = 123
        Me.T1CButton.Text = "T1C"
        Me.T1CButton.Visible = False
        '
        'T1DButton
        '
        Me.T1DButton.Name = "T1DButton"
        Me.T1DButton.TabIndex = 124
        Me.T1DButton.Text = "T1D"
        Me.T1DButton.Visible = False
        '
        'T2AButton
        '
        Me.T2AButton.Name = "T2AButton"
        Me.T2AButton.TabIndex = 125
        Me.T2AButton.Text = "T2A"
        Me.T2AButton.Visible = False
        '
        'T2BButton
        '
        Me.T2BButton.Name = "T2BButton"
        Me.T2BButton.TabIndex = 126
        Me.T2BButton.Text = "T2B"
        Me.T2BButton.Visible = False
        '
        'T3AButton
        '
        Me.T3AButton.Name = "T3AButton"
        Me.T3AButton.TabIndex = 127
        Me.T3AButton.Text = "T3A"
        Me.T3AButton.Visible = False
        '
        'T3BButton
        '
        Me.T3BButton.Name = "T3BButton"
        Me.T3BButton.TabIndex = 128
        Me.T3BButton.Text = "T3B"
        Me.T3BButton.Visible = False
        '
        'T4AButton
        '
        Me.T4AButton.Name = "T4AButton"
        Me.T4AButton.TabIndex = 129
        Me.T4AButton.Text = "T4A"
        Me.T4AButton.Visible = False
        '
        'T4BButton
        '
        Me.T4BButton.Name = "T4BButton"
        Me.T4BButton.TabIndex = 130
        Me.T4BButton.Text = "T4B"
        Me.T4BButton.Visible = False
        '
        'T4CButton
        '
        Me.T4CButton.Name = "T4CButton"
        Me.T4CButton.TabIndex = 131
        Me.T4CButton.Text = "T4C"
        Me.T4CButton.Visible = False
        '
        'T5AButton
        '
        Me.T5AButton.Name = "T5AButton"
        Me.T5AButton.TabIndex = 132
        Me.T5AButton.Text = "T5A"
        Me.T5AButton.Visible = False
        '
        'T5BButton
        '
        Me.T5BButton.Name = "T5BButton"
        Me.T5BButton.TabIndex = 133
        Me.T5BButton.Text = "T5B"
        Me.T5BButton.Visible = False
        '
        'T5ATextBox
        '
        Me.T5ATextBox.ReadOnly = True
        Me.T5ATextBox.Text = CType(configurationAppSettings.GetValue("T5ATextBox.Text", GetType(System.String)), String)
        Me.T5ATextBox.Name = "T5ATextBox"
        Me.T5ATextBox.TabIndex = 134
        Me.T5ATextBox.Visible = False
        '
        'ExtraAnswerAButton
        '
        Me.ExtraAnswerAButton.Name = "ExtraAnswerAButton"
        Me.ExtraAnswerAButton.TabIndex = 135
        Me.ExtraAnswerAButton.Text = "A"
        Me.ExtraAnswerAButton.Visible = False
        '
        'ExtraAnswerBButton
        '
        Me.ExtraAnswerBButton.Name = "ExtraAnswerBButton"
        Me.ExtraAnswerBButton.TabIndex = 136
        Me.ExtraAnswerBButton.Text = "B"
        Me.ExtraAnswerBButton.Visible = False
        '
        'ExtraAnswerCButton
        '
        Me.ExtraAnswerCButton.Name = "ExtraAnswerCButton"
        Me.ExtraAnswerCButton.TabIndex = 137
        Me.ExtraAnswerCButton.Text = "C"
        Me.ExtraAnswerCButton.Visible = False
        '
        'ExtraAnswerDButton
        '
        Me.ExtraAnswerDButton.Name = "ExtraAnswerDButton"
        Me.ExtraAnswerDButton.TabIndex = 138
        Me.ExtraAnswerDButton.Text = "D"
        Me.ExtraAnswerDButton.Visible = False
        '
        'G1Label
        '
        Me.G1Label.Name = "G1Label"
        Me.G1Label.TabIndex = 139
        Me.G1Label.Text = "G1"
        Me.G1Label.Visible = False
        '
        'G2Label
        '
        Me.G2Label.Name = "G2Label"
        Me.G2Label.TabIndex = 140
        Me.G2Label.Text = "G2"
        Me.G2Label.Visible = False
        '
        'G3Label
        '
        Me.G3Label.Name = "G3Label"
        Me.G3Label.TabIndex = 141
        Me.G3Label.Text = "G3"
        Me.G3Label.Visible = False
        '
        'G4Label
        '
        Me.G4Label.Name = "G4Label"
        Me.G4Label.TabIndex = 142
        Me.G4Label.Text = "G4"
        Me.G4Label.Visible = False
        '
        'G5Label
        '
        Me.G5Label.Name = "G5Label"
        Me.G5Label.TabIndex = 143
        Me.G5Label.Text = "G5"
        Me.G5Label.Visible = False
        '
        'G6Label
        '
        Me.G6Label.Name = "G6Label"
        Me.G6Label.TabIndex = 144
        Me.G6Label.Text = "G6"
        Me.G6Label.Visible = False
        '
        'G7Label
        '
        Me.G7Label.Name = "G7Label"
        Me.G7Label.TabIndex = 145
        Me.G7Label.Text = "G7"
        Me.G7Label.Visible = False
        '
        'G8Label
        '
        Me.G8Label.Name = "G8Label"
        Me.G8Label.TabIndex = 146
        Me.G8Label.Text = "G8"
        Me.G8Label.Visible = False
        '
        'G9Label
        '
        Me.G9Label.Name = "G9Label"
        Me.G9Label.TabIndex = 147
        Me.G9Label.Text = "G9"
        Me.G9Label.Visible = False
        '
        'G1AButton
        '
        Me.G1AButton.Name = "G1AButton"
        Me.G1AButton.TabIndex = 148
        Me.G1AButton.Text = "G1A"
        Me.G1AButton.Visible = False
        '
        'G1BButton
        '
        Me.G1BButton.Name = "G1BButton"
        Me.G1BButton.TabIndex = 149
        Me.G1BButton.Text = "G1B"
        Me.G1BButton.Visible = False
        '
        'G1CButton
        '
        Me.G1CButton.Name = "G1CButton"
        Me.G1CButton.TabIndex = 150
        Me.G1CButton.Text = "G1C"
        Me.G1CButton.Visible = False
        '
        'G1DButton
        '
        Me.G1DButton.Name = "G1DButton"
        Me.G1DButton.TabIndex = 151
        Me.G1DButton.Text = "G1D"
        Me.G1DButton.Visible = False
        '
        'G1EButton
        '
        Me.G1EButton.Name = "G1EButton"
        Me.G1EButton.TabIndex = 152
        Me.G1EButton.Text = "G1E"
        Me.G1EButton.Visible = False
        '
        'G2AButton
        '
        Me.G2AButton.Name = "G2AButton"
        Me.G2AButton.TabIndex = 153
        Me.G2AButton.Text = "G2A"
        Me.G2AButton.Visible = False
        '
        'G2BButton
        '
        Me.G2BButton.Name = "G2BButton"
        Me.G2BButton.TabIndex = 154
        Me.G2BButton.Text = "G2B"
        Me.G2BButton.Visible = False
        '
        'G2CButton
        '
        Me.G2CButton.Name = "G2CButton"
        Me.G2CButton.TabIndex = 155
        Me.G2CButton.Text = "G2C"
        Me.G2CButton.Visible = False
        '
        'G2DButton
        '
        Me.G2DButton.Name = "G2DButton"
        Me.G2DButton.TabIndex = 156
        Me.G2DButton.Text = "G2D"
        Me.G2DButton.Visible = False
        '
        'G2EButton
        '
        Me.G2EButton.Name = "G2EButton"
        Me.G2EButton.TabIndex = 157
        Me.G2EButton.Text = "G2E"
        Me.G2EButton.Visible = False
        '
        'G2FButton
        '
        Me.G2FButton.Name = "G2FButton"
        Me.G2FButton.TabIndex = 158
        Me.G2FButton.Text = "G2F"
        Me.G2FButton.Visible = False
        '
        'G3AButton
        '
        Me.G3AButton.Name = "G3AButton"
        Me.G3AButton.TabIndex = 159
        Me.G3AButton.Text = "G3A"
        Me.G3AButton.Visible = False
        '
        'G3BButton
        '
        Me.G3BButton.Name = "G3BButton"
        Me.G3BButton.TabIndex = 160
        Me.G3BButton.Text = "G3B"
        Me.G3BButton.Visible = False
        '
        'G3CButton
        '
        Me.G3CButton.Name = "G3CButton"
        Me.G3CButton.TabIndex = 161
        Me.G3CButton.Text = "G3C"
        Me.G3CButton.Visible = False
        '
        'G4AButton
        '
        Me.G4AButton.Name = "G4AButton"
        Me.G4AButton.TabIndex = 162
        Me.G4AButton.Text = "G4A"
        Me.G4AButton.Visible = False
        '
        'G4BButton
        '
        Me.G4BButton.Name = "G4BButton"
        Me.G4BButton.TabIndex = 163
        Me.G4BButton.Text = "G4B"
        Me.G4BButton.Visible = False
        '
        'G4CButton
        '
        Me.G4CButton.Name = "G4CButton"
        Me.G4CButton.TabIndex = 164
        Me.G4CButton.Text = "G4C"
        Me.G4CButton.Visible = False
        '
        'G4DButton
        '
        Me.G4DButton.Name = "G4DButton"
        Me.G4DButton.TabIndex = 165
        Me.G4DButton.Text = "G4D"
        Me.G4DButton.Visible = False
        '
        'G4EButton
        '
        Me.G4EButton.Name = "G4EButton"
        Me.G4EButton.TabIndex = 166
        Me.G4EButton.Text = "G4E"
        Me.G4EButton.Visible = False
        '
        'G5AButton
        '
        Me.G5AButton.Name = "G5AButton"
        Me.G5AButton.TabIndex = 167
        Me.G5AButton.Text = "G5A"
        Me.G5AButton.Visible = False
        '
        'G5BButton
        '
        Me.G5BButton.Name = "G5BButton"
        Me.G5BButton.TabIndex = 168
        Me.G5BButton.Text = "G5B"
        Me.G5BButton.Visible = False
        '
        'G5CButton
        '
        Me.G5CButton.Name = "G5CButton"
        Me.G5CButton.TabIndex = 169
        Me.G5CButton.Text = "G5C"
        Me.G5CButton.Visible = False
        '
        'G6AButton
        '
        Me.G6AButton.Name = "G6AButton"
        Me.G6AButton.TabIndex = 170
        Me.G6AButton.Text = "G6A"
        Me.G6AButton.Visible = False
        '
        'G6BButton
        '
        Me.G6BButton.Name = "G6BButton"
        Me.G6BButton.TabIndex = 171
        Me.G6BButton.Text = "G6B"
        Me.G6BButton.Visible = False
        '
        'G6CButton
        '
        Me.G6CButton.Name = "G6CButton"
        Me.G6CButton.TabIndex = 172
        Me.G6CButton.Text = "G6C"
        Me.G6CButton.Visible = False
        '
        'G7AButton
        '
        Me.G7AButton.Name = "G7AButton"
        Me.G7AButton.TabIndex = 173
        Me.G7AButton.Text = "G7A"
        Me.G7AButton.Visible = False
        '
        'G7BButton
        '
        Me.G7BButton.Name = "G7BButton"
        Me.G7BButton.TabIndex = 174
        Me.G7BButton.Text = "G7B"
        Me.G7BButton.Visible = False
        '
        'G8AButton
        '
        Me.G8AButton.Name = "G8AButton"
        Me.G8AButton.TabIndex = 175
        Me.G8AButton.Text = "G8A"
        Me.G8AButton.Visible = False
        '
        'G8BButton
        '
        Me.G8BButton.Name = "G8BButton"
        Me.G8BButton.TabIndex = 176
        Me.G8BButton.Text = "G8B"
        Me.G8BButton.Visible = False
        '
        'G9AButton
        '
        Me.G9AButton.Name = "G9AButton"
        Me.G9AButton.TabIndex = 177
        Me.G9AButton.Text = "G9A"
        Me.G9AButton.Visible = False
        '
        'G9BButton
        '
        Me.G9BButton.Name = "G9BButton"
        Me.G9BButton.TabIndex = 178
        Me.G9BButton.Text = "G9B"
        Me.G9BButton.Visible = False
        '
        'G9CButton
        '
        Me.G9CButton.Name = "G9CButton"
        Me.G9CButton.TabIndex = 179
        Me.G9CButton.Text = "G9C"
        Me.G9CButton.Visible = False
        '
        'G9DButton
        '
        Me.G9DButton.Name = "G9DButton"
        Me.G9DButton.TabIndex = 180
        Me.G9DButton.Text = "G9D"
        Me.G9DButton.Visible = False
        '
        'G0AButton
        '
        Me.G0AButton.Name = "G0AButton"
        Me.G0AButton.TabIndex = 181
        Me.G0AButton.Text = "G0A"
        Me.G0AButton.Visible = False
        '
        'G0BButton
        '
        Me.G0BButton.Name = "G0BButton"
        Me.G0BButton.TabIndex = 182
        Me.G0BButton.Text = "G0B"
        Me.G0BButton.Visible = False
        '
        'G1ATextBox
        '
        Me.G1ATextBox.ReadOnly = True
        Me.G1ATextBox.Text = CType(configurationAppSettings.GetValue("G1ATextBox.Text", GetType(System.String)), String)
        Me.G1ATextBox.Name = "G1ATextBox"
        Me.G1ATextBox.TabIndex = 183
        Me.G1ATextBox.Visible = False
        '
        'G1BTextBox
        '
        Me.G1BTextBox.ReadOnly = True
        Me.G1BTextBox.Text = CType(configurationAppSettings.GetValue("G1BTextBox.Text", GetType(System.String)), String)
        Me.G1BTextBox.Name = "G1BTextBox"
        Me.G1BTextBox.TabIndex = 184
        Me.G1BTextBox.Visible = False
        '
        'G1CTextBox
        '
        Me.G1CTextBox.ReadOnly = True
        Me.G1CTextBox.Text = CType(configurationAppSettings.GetValue("G1CTextBox.Text", GetType(System.String)), String)
        Me.G1CTextBox.Name = "G1CTextBox"
        Me.G1CTextBox.TabIndex = 185
        Me.G1CTextBox.Visible = False
        '
        'G1DTextBox
        '
        Me.G1DTextBox.ReadOnly = True
        Me.G1DTextBox.Text = CType(configurationAppSettings.GetValue("G1DTextBox.Text", GetType(System.String)), String)
        Me.G1DTextBox.Name = "G1DTextBox"
        Me.G1DTextBox.TabIndex = 186
        Me.G1DTextBox.Visible = False
        '
        'G1ETextBox
        '
        Me.G1ETextBox.ReadOnly = True
        Me.G1ETextBox.Text = CType(configurationAppSettings.GetValue("G1ETextBox.Text", GetType(System.String)), String)
        Me.G1ETextBox.Name = "G1ETextBox"
        Me.G1ETextBox.TabIndex = 187
        Me.G1ETextBox.Visible = False
        '
        'G2ATextBox
        '
        Me.G2ATextBox.ReadOnly = True
        Me.G2ATextBox.Text = CType(configurationAppSettings.GetValue("G2ATextBox.Text", GetType(System.String)), String)
        Me.G2ATextBox.Name = "G2ATextBox"
        Me.G2ATextBox.TabIndex = 188
        Me.G2ATextBox.Visible = False
        '
        'G2BTextBox
        '
        Me.G2BTextBox.ReadOnly = True
        Me.G2BTextBox.Text = CType(configurationAppSettings.GetValue("G2BTextBox.Text", GetType(System.String)), String)
        Me.G2BTextBox.Name = "G2BTextBox"
        Me.G2BTextBox.TabIndex = 189
        Me.G2BTextBox.Visible = False
        '
        'G2CTextBox
        '
        Me.G2CTextBox.ReadOnly = True
        Me.G2CTextBox.Text = CType(configurationAppSettings.GetValue("G2CTextBox.Text", GetType(System.String)), String)
        Me.G2CTextBox.Name = "G2CTextBox"
        Me.G2CTextBox.TabIndex = 190
        Me.G2CTextBox.Visible = False
        '
        'G2DTextBox
        '
        Me.G2DTextBox.ReadOnly = True
        Me.G2DTextBox.Text = CType(configurationAppSettings.GetValue("G2DTextBox.Text", GetType(System.String)), String)
        Me.G2DTextBox.Name = "G2DTextBox"
        Me.G2DTextBox.TabIndex = 191
        Me.G2DTextBox.Visible = False
        '
        'G2ETextBox
        '
        Me.G2ETextBox.ReadOnly = True
        Me.G2ETextBox.Text = CType(configurationAppSettings.GetValue("G2ETextBox.Text", GetType(System.String)), String)
        Me.G2ETextBox.Name = "G2ETextBox"
        Me.G2ETextBox.TabIndex = 192
        Me.G2ETextBox.Visible = False
        '
        'G2FTextBox
        '
        Me.G2FTextBox.ReadOnly = True
        Me.G2FTextBox.Text = CType(configurationAppSettings.GetValue("G2FTextBox.Text", GetType(System.String)), String)
        Me.G2FTextBox.Name = "G2FTextBox"
        Me.G2FTextBox.TabIndex = 193
        Me.G2FTextBox.Visible = False
        '
        'G3ATextBox
        '
        Me.G3ATextBox.ReadOnly = True
        Me.G3ATextBox.Text = CType(configurationAppSettings.GetValue("G3ATextBox.Text", GetType(System.String)), String)
        Me.G3ATextBox.Name = "G3ATextBox"
        Me.G3ATextBox.TabIndex = 194
        Me.G3ATextBox.Visible = False
        '
        'G3BTextBox
        '
        Me.G3BTextBox.ReadOnly = True
        Me.G3BTextBox.Text = CType(configurationAppSettings.GetValue("G3BTextBox.Text", GetType(System.String)), String)
        Me.G3BTextBox.Name = "G3BTextBox"
        Me.G3BTextBox.TabIndex = 195
        Me.G3BTextBox.Visible = False
        '
        'G3CTextBox
        '
        Me.G3CTextBox.ReadOnly = True
        Me.G3CTextBox.Text = CType(configurationAppSettings.GetValue("G3CTextBox.Text", GetType(System.String)), String)
        Me.G3CTextBox.Name = "G3CTextBox"
        Me.G3CTextBox.TabIndex = 196
        Me.G3CTextBox.Visible = False
        '
        'G4ATextBox
        '
        Me.G4ATextBox.ReadOnly = True
        Me.G4ATextBox.Text = CType(configurationAppSettings.GetValue("G4ATextBox.Text", GetType(System.String)), String)
        Me.G4ATextBox.Name = "G4ATextBox"
        Me.G4ATextBox.TabIndex = 197
        Me.G4ATextBox.Visible = False
        '
        'G4BTextBox
        '
        Me.G4BTextBox.ReadOnly = True
        Me.G4BTextBox.Text = CType(configurationAppSettings.GetValue("G4BTextBox.Text", GetType(System.String)), String)
        Me.G4BTextBox.Name = "G4BTextBox"
        Me.G4BTextBox.TabIndex = 198
        Me.G4BTextBox.Visible = False
        '
        'G4CTextBox
        '
        Me.G4CTextBox.ReadOnly = True
        Me.G4CTextBox.Text = CType(configurationAppSettings.GetValue("G4CTextBox.Text", GetType(System.String)), String)
        Me.G4CTextBox.Name = "G4CTextBox"
        Me.G4CTextBox.TabIndex = 199
        Me.G4CTextBox.Visible = False
        '
        'G4DTextBox
        '
        Me.G4DTextBox.ReadOnly = True
        Me.G4DTextBox.Text = CType(configurationAppSettings.GetValue("G4DTextBox.Text", GetType(System.String)), String)
        Me.G4DTextBox.Name = "G4DTextBox"
        Me.G4DTextBox.TabIndex = 200
        Me.G4DTextBox.Visible = False
        '
        'G4ETextBox
        '
        Me.G4ETextBox.ReadOnly = True
        Me.G4ETextBox.Text = CType(configurationAppSettings.GetValue("G4ETextBox.Text", GetType(System.String)), String)
        Me.G4ETextBox.Name = "G4ETextBox"
        Me.G4ETextBox.TabIndex = 201
        Me.G4ETextBox.Visible = False
        '
        'G5ATextBox
        '
        Me.G5ATextBox.ReadOnly = True
        Me.G5ATextBox.Text = CType(configurationAppSettings.GetValue("G5ATextBox.Text", GetType(System.String)), String)
        Me.G5ATextBox.Name = "G5ATextBox"
        Me.G5ATextBox.TabIndex = 202
        Me.G5ATextBox.Visible = False
        '
        'G5BTextBox
        '
        Me.G5BTextBox.ReadOnly = True
        Me.G5BTextBox.Text = CType(configurationAppSettings.GetValue("G5BTextBox.Text", GetType(System.String)), String)
        Me.G5BTextBox.Name = "G5BTextBox"
        Me.G5BTextBox.TabIndex = 203
        Me.G5BTextBox.Visible = False
        '
        'G5CTextBox
        '
        Me.G5CTextBox.ReadOnly = True
        Me.G5CTextBox.Text = CType(configurationAppSettings.GetValue("G5CTextBox.Text", GetType(System.String)), String)
        Me.G5CTextBox.Name = "G5CTextBox"
        Me.G5CTextBox.TabIndex = 204
        Me.G5CTextBox.Visible = False
        '
        'G6ATextBox
        '
        Me.G6ATextBox.ReadOnly = True
        Me.G6ATextBox.Text = CType(configurationAppSettings.GetValue("G6ATextBox.Text", GetType(System.String)), String)
        Me.G6ATextBox.Name = "G6ATextBox"
        Me.G6ATextBox.TabIndex = 205
        Me.G6ATextBox.Visible = False
        '
        'G6BTextBox
        '
        Me.G6BTextBox.ReadOnly = True
        Me.G6BTextBox.Text = CType(configurationAppSettings.GetValue("G6BTextBox.Text", GetType(System.String)), String)
        Me.G6BTextBox.Name = "G6BTextBox"
        Me.G6BTextBox.TabIndex = 206
        Me.G6BTextBox.Visible = False
        '
        'BackToQuestionButton
        '
        Me.BackToQuestionButton.Name = "BackToQuestionButton"
        Me.BackToQuestionButton.TabIndex = 207
        Me.BackToQuestionButton.Text = "Back to Question"
        Me.BackToQuestionButton.Visible = False
        '
        'G6CTextBox
        '
        Me.G6CTextBox.ReadOnly = True
        Me.G6CTextBox.Text = CType(configurationAppSettings.GetValue("G6CTextBox.Text", GetType(System.String)), String)
        Me.G6CTextBox.Name = "G6CTextBox"
        Me.G6CTextBox.TabIndex = 208
        Me.G6CTextBox.Visible = False
        '
        'G7ATextBox
        '
        Me.G7ATextBox.ReadOnly = True
        Me.G7ATextBox.Text = CType(configurationAppSettings.GetValue("G7ATextBox.Text", GetType(System.String)), String)
        Me.G7ATextBox.Name = "G7ATextBox"
        Me.G7ATextBox.TabIndex = 209
        Me.G7ATextBox.Visible = False
        '
        'G7BTextBox
        '
        Me.G7BTextBox.ReadOnly = True
        Me.G7BTextBox.Text = CType(configurationAppSettings.GetValue("G7BTextBox.Text", GetType(System.String)), String)
        Me.G7BTextBox.Name = "G7BTextBox"
        Me.G7BTextBox.TabIndex = 210
        Me.G7BTextBox.Visible = False
        '
        'G8ATextBox
        '
        Me.G8ATextBox.ReadOnly = True
        Me.G8ATextBox.Text = CType(configurationAppSettings.GetValue("G8ATextBox.Text", GetType(System.String)), String)
        Me.G8ATextBox.Name = "G8ATextBox"
        Me.G8ATextBox.TabIndex = 211
        Me.G8ATextBox.Visible = False
        '
        'E1Label
        '
        Me.E1Label.Name = "E1Label"
        Me.E1Label.TabIndex = 212
        Me.E1Label.Text = "E1"
        Me.E1Label.Visible = False
        '
        'T5CButton
        '
        Me.T5CButton.Name = "T5CButton"
        Me.T5CButton.TabIndex = 213
        Me.T5CButton.Text = "T5C"
        Me.T5CButton.Visible = False
        '
        'G8BTextBox
        '
        Me.G8BTextBox.ReadOnly = True
        Me.G8BTextBox.Text = CType(configurationAppSettings.GetValue("G8BTextBox.Text", GetType(System.String)), String)
        Me.G8BTextBox.Name = "G8BTextBox"
        Me.G8BTextBox.TabIndex = 214
        Me.G8BTextBox.Visible = False
        '
        'E2Label
        '
        Me.E2Label.Name = "E2Label"
        Me.E2Label.TabIndex = 215
        Me.E2Label.Text = "E2"
        Me.E2Label.Visible = False
        '
        'T6AButton
        '
        Me.T6AButton.Name = "T6AButton"
        Me.T6AButton.TabIndex = 216
        Me.T6AButton.Text = "T6A"
        Me.T6AButton.Visible = False
        '
        'G9ATextBox
        '
        Me.G9ATextBox.ReadOnly = True
        Me.G9ATextBox.Text = CType(configurationAppSettings.GetValue("G9ATextBox.Text", GetType(System.String)), String)
        Me.G9ATextBox.Name = "G9ATextBox"
        Me.G9ATextBox.TabIndex = 217
        Me.G9ATextBox.Visible = False
        '
        'E3Label
        '
        Me.E3Label.Name = "E3Label"
        Me.E3Label.TabIndex = 218
        Me.E3Label.Text = "E3"
        Me.E3Label.Visible = False
        '
        'T6BButton
        '
        Me.T6BButton.Name = "T6BButton"
        Me.T6BButton.TabIndex = 219
        Me.T6BButton.Text = "T6B"
        Me.T6BButton.Visible = False
        '
        'G9BTextBox
        '
        Me.G9BTextBox.ReadOnly = True
        Me.G9BTextBox.Text = CType(configurationAppSettings.GetValue("G9BTextBox.Text", GetType(System.String)), String)
        Me.G9BTextBox.Name = "G9BTextBox"
        Me.G9BTextBox.TabIndex = 220
        Me.G9BTextBox.Visible = False
        '
        'E4Label
        '
        Me.E4Label.Name = "E4Label"
        Me.E4Label.TabIndex = 221
        Me.E4Label.Text = "E4"
        Me.E4Label.Visible = False
        '
        'T6CButton
        '
        Me.T6CButton.Name = "T6CButton"
        Me.T6CButton.TabIndex = 222
        Me.T6CButton.Text = "T6C"
        Me.T6CButton.Visible = False
        '
        'G9CTextBox
        '
        Me.G9CTextBox.ReadOnly = True
        Me.G9CTextBox.Text = CType(configurationAppSettings.GetValue("G9CTextBox.Text", GetType(System.String)), String)
        Me.G9CTextBox.Name = "G9CTextBox"
        Me.G9CTextBox.TabIndex = 223
        Me.G9CTextBox.Visible = False
        '
        'E5Label
        '
        Me.E5Label.Name = "E5Label"
        Me.E5Label.TabIndex = 224
        Me.E5Label.Text = "E5"
        Me.E5Label.Visible = False
        '
        'T7AButton
        '
        Me.T7AButton.Name = "T7AButton"
        Me.T7AButton.TabIndex = 225
        Me.T7AButton.Text = "T7A"
        Me.T7AButton.Visible = False
        '
        'G9DTextBox
        '
        Me.G9DTextBox.ReadOnly = True
        Me.G9DTextBox.Text = CType(configurationAppSettings.GetValue("G9DTextBox.Text", GetType(System.String)), String)
        Me.G9DTextBox.Name = "G9DTextBox"
        Me.G9DTextBox.TabIndex = 226
        Me.G9DTextBox.Visible = False
        '
        'E6Label
        '
        Me.E6Label.Name = "E6Label"
        Me.E6Label.TabIndex = 227
        Me.E6Label.Text = "E6"
        Me.E6Label.Visible = False
        '
        'T7BButton
        '
        Me.T7BButton.Name = "T7BButton"
        Me.T7BButton.TabIndex = 228
        Me.T7BButton.Text = "T7B"
        Me.T7BButton.Visible = False
        '
        'G0ATextBox
        '
        Me.G0ATextBox.ReadOnly = True
        Me.G0ATextBox.Text = CType(configurationAppSettings.GetValue("G0ATextBox.Text", GetType(System.String)), String)
        Me.G0ATextBox.Name = "G0ATextBox"
        Me.G0ATextBox.TabIndex = 229
        Me.G0ATextBox.Visible = False
        '
        'E7Label
        '
        Me.E7Label.Name = "E7Label"
        Me.E7Label.TabIndex = 230
        Me.E7Label.Text = "E7"
        Me.E7Label.Visible = False
        '
        'T8AButton
        '
        Me.T8AButton.Name = "T8AButton"
        Me.T8AButton.TabIndex = 231
        Me.T8AButton.Text = "T8A"
        Me.T8AButton.Visible = False
        '
        'G0BTextBox
        '
        Me.G0BTextBox.ReadOnly = True
        Me.G0BTextBox.Text = CType(configurationAppSettings.GetValue("G0BTextBox.Text", GetType(System.String)), String)
        Me.G0BTextBox.Name = "G0BTextBox"
        Me.G0BTextBox.TabIndex = 232
        Me.G0BTextBox.Visible = False
        '
        'E8Label
        '
        Me.E8Label.Name = "E8Label"
        Me.E8Label.TabIndex = 233
        Me.E8Label.Text = "E8"
        Me.E8Label.Visible = False
        '
        'T8BButton
        '
        Me.T8BButton.Name = "T8BButton"
        Me.T8BButton.TabIndex = 234
        Me.T8BButton.Text = "T8B"
        Me.T8BButton.Visible = False
        '
        'G0Label
        '
        Me.G0Label.Name = "G0Label"
        Me.G0Label.TabIndex = 235
        Me.G0Label.Text = "G0"
        Me.G0Label.Visible = False
        '
        'E9Label
        '
        Me.E9Label.Name = "E9Label"
        Me.E9Label.TabIndex = 236
        Me.E9Label.Text = "E9"
        Me.E9Label.Visible = False
        '
        'T8CButton
        '
        Me.T8CButton.Name = "T8CButton"
        Me.T8CButton.TabIndex = 237
        Me.T8CButton.Text = "T8C"
        Me.T8CButton.Visible = False
        '
        'GeneralAnswerAButton
        '
        Me.GeneralAnswerAButton.Name = "GeneralAnswerAButton"
        Me.GeneralAnswerAButton.TabIndex = 238
        Me.GeneralAnswerAButton.Text = "A"
        Me.GeneralAnswerAButton.Visible = False
        '
        'T9AButton
        '
        Me.T9AButton.Name = "T9AButton"
        Me.T9AButton.TabIndex = 239
        Me.T9AButton.Text = "T9A"
        Me.T9AButton.Visible = False
        '
        'GeneralAnswerBButton
        '
        Me.GeneralAnswerBButton.Name = "GeneralAnswerBButton"
        Me.GeneralAnswerBButton.TabIndex = 240
        Me.GeneralAnswerBButton.Text = "B"
        Me.GeneralAnswerBButton.Visible = False
        '
        'T9BButton
        '
        Me.T9BButton.Name = "T9BButton"
        Me.T9BButton.TabIndex = 241
        Me.T9BButton.Text = "T9B"
        Me.T9BButton.Visible = False
        '
        'GeneralAnswerCButton
        '
        Me.GeneralAnswerCButton.Name = "GeneralAnswerCButton"
        Me.GeneralAnswerCButton.TabIndex = 242
        Me.GeneralAnswerCButton.Text = "C"
        Me.GeneralAnswerCButton.Visible = False
        '
        'T0AButton
        '
        Me.T0AButton.Name = "T0AButton"
        Me.T0AButton.TabIndex = 243
        Me.T0AButton.Text = "T0A"
        Me.T0AButton.Visible = False
        '
        'GeneralAnswerDButton
        '
        Me.GeneralAnswerDButton.Name = "GeneralAnswerDButton"
        Me.GeneralAnswerDButton.TabIndex = 244
        Me.GeneralAnswerDButton.Text = "D"
        Me.GeneralAnswerDButton.Visible = False
        '
        'T0BButton
        '
        Me.T0BButton.Name = "T0BButton"
        Me.T0BButton.TabIndex = 245
        Me.T0BButton.Text = "T0B"
        Me.T0BButton.Visible = False
        '
        'GeneralCFRTextBox
        '
        Me.GeneralCFRTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Table1.CFR Text"))
        Me.GeneralCFRTextBox.Multiline = True
        Me.GeneralCFRTextBox.ReadOnly = True
        Me.GeneralCFRTextBox.Name = "GeneralCFRTextBox"
        Me.GeneralCFRTextBox.TabIndex = 246
        Me.GeneralCFRTextBox.Visible = False
        '
        'T0CButton
        '
        Me.T0CButton.Name = "T0CButton"
        Me.T0CButton.TabIndex = 247
        Me.T0CButton.Text = "T0C"
        Me.T0CButton.Visible = False
        '
        'GeneralFigureBox
        '
        Me.GeneralFigureBox.Name = "GeneralFigureBox"
        Me.GeneralFigureBox.TabIndex = 248
        Me.GeneralFigureBox.Visible = False
        '
        'ExtraFigureBox
        '
        Me.ExtraFigureBox.Name = "ExtraFigureBox"
        Me.ExtraFigureBox.TabIndex = 249
        Me.ExtraFigureBox.Visible = False
        '
        'T1ATextBox
        '
        Me.T1ATextBox.ReadOnly = True
        Me.T1ATextBox.Text = CType(configurationAppSettings.GetValue("T1ATextBox.Text", GetType(System.String)), String)
        Me.T1ATextBox.Name = "T1ATextBox"
        Me.T1ATextBox.TabIndex = 250
        Me.T1ATextBox.Visible = False
        '
        'ExtraCFRTextBox
        '
        Me.ExtraCFRTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataSet11, "Table1.CFR Text"))
        Me.ExtraCFRTextBox.Multiline = True
        Me.ExtraCFRTextBox.ReadOnly = True
        Me.ExtraCFRTextBox.Name = "ExtraCFRTextBox"
        Me.ExtraCFRTextBox.TabIndex = 251
        Me.ExtraCFRTextBox.Visible = False
        '
        'T1BTextBox
        '
        Me.T1BTextBox.ReadOnly = True
        Me.T1BTextBox.Text = CType(configurationAppSettings.GetValue("T1BTextBox.Text", GetType(System.String)), String)
        Me.T1BTextBox.Name = "T1BTextBox"
        Me.T1BTextBox.TabIndex = 252
        Me.T1BTextBox.Visible = False
        '
        'T1CTextBox
        '
        Me.T1CTextBox.ReadOnly = True
        Me.T1CTextBox.Text = CType(configurationAppSettings.GetValue("T1CTextBox.Text", GetType(System.String)), String)
        Me.T1CTextBox.Name = "T1CTextBox"
        Me.T1CTextBox.TabIndex = 253
        Me.T1CTextBox.Visible = False
        '
        'T1DTextBox
        '
        Me.T1DTextBox.ReadOnly = True
        Me.T1DTextBox.Text = CType(configurationAppSettings.GetValue("T1DTextBox.Text", GetType(System.String)), String)
        Me.T1DTextBox.Name = "T1DTextBox"
        Me.T1DTextBox.TabIndex = 254
        Me.T1DTextBox.Visible = False
        '
        'T2CTextBox
        '
        Me.T2CTextBox.ReadOnly = True
        Me.T2CTextBox.Text = CType(configurationAppSettings.GetValue("T2CTextBox.Text", GetType(System.String)), String)
        Me.T2CTextBox.Name = "T2CTextBox"
        Me.T2CTextBox.TabIndex = 255
        Me.T2CTextBox.Visible = False
        '
        'T2ATextBox
        '
        Me.T2ATextBox.ReadOnly = True
        Me.T2ATextBox.Text = CType(configurationAppSettings.GetValue("T2ATextBox.Text", GetType(System.String)), String)
        Me.T2ATextBox.Name = "T2ATextBox"
        Me.T2ATextBox.TabIndex = 256
        Me.T2ATextBox.Visible = False
        '
        'T2BTextBox
        '
        Me.T2BTextBox.ReadOnly = True
        Me.T2BTextBox.Text = CType(configurationAppSettings.GetValue("T2BTextBox.Text", GetType(System.String)), String)
        Me.T2BTextBox.Name = "T2BTextBox"
        Me.T2BTextBox.TabIndex = 257
        Me.T2BTextBox.Visible = False
        '
        'T3ATextBox
        '
        Me.T3ATextBox.ReadOnly = True
        Me.T3ATextBox.Text = CType(configurationAppSettings.GetValue("T3ATextBox.Text", GetType(System.String)), String)
        Me.T3ATextBox.Name = "T3ATextBox"
        Me.T3ATextBox.TabIndex = 258
        Me.T3ATextBox.Visible = False
        '
        'T3BTextBox
        '
        Me.T3BTextBox.ReadOnly = True
        Me.T3BTextBox.Text = CType(configurationAppSettings.GetValue("T3BTextBox.Text", GetType(System.String)), String)
        Me.T3BTextBox.Name = "T3BTextBox"
        Me.T3BTextBox.TabIndex = 259
        Me.T3BTextBox.Visible = False
        '
        'T4ATextBox
        '
        Me.T4ATextBox.ReadOnly = True
        Me.T4ATextBox.Text = CType(configurationAppSettings.GetValue("T4ATextBox.Text", GetType(System.String)), String)
        Me.T4ATextBox.Name = "T4ATextBox"
        Me.T4ATextBox.TabIndex = 260
        Me.T4ATextBox.Visible = False
        '
        'T4BTextBox
        '
        Me.T4BTextBox.ReadOnly = True
        Me.T4BTextBox.Text = CType(configurationAppSettings.GetValue("T4BTextBox.Text", GetType(System.String)), String)
        Me.T4BTextBox.Name = "T4BTextBox"
        Me.T4BTextBox.TabIndex = 261
        Me.T4BTextBox.Visible = False
        '
        'T4CTextBox
        '
        Me.T4CTextBox.ReadOnly = True
        Me.T4CTextBox.Text = CType(configurationAppSettings.GetValue("T4CTextBox.Text", GetType(System.String)), String)
        Me.T4CTextBox.Name = "T4CTextBox"
        Me.T4CTextBox.TabIndex = 262
        Me.T4CTextBox.Visible = False
        '
        'T5BTextBox
        '
        Me.T5BTextBox.ReadOnly = True
        Me.T5BTextBox.Text = CType(configurationAppSettings.GetValue("T5BTextBox.Text", GetType(System.String)), String)
        Me.T5BTextBox.Name = "T5BTextBox"
        Me.T5BTextBox.TabIndex = 263
        Me.T5BTextBox.Visible = False
        '
        'T5CTextBox
        '
        Me.T5CTextBox.ReadOnly = True
        Me.T5CTextBox.Text = CType(configurationAppSettings.GetValue("T5CTextBox.Text", GetType(System.String)), String)
        Me.T5CTextBox.Name = "T5CTextBox"
        Me.T5CTextBox.TabIndex = 264
        Me.T5CTextBox.Visible = False
        '
        'T6ATextBox
        '
        Me.T6ATextBox.ReadOnly = True
        Me.T6ATextBox.Text = CType(configurationAppSettings.GetValue("T6ATextBox.Text", GetType(System.String)), String)
        Me.T6ATextBox.Name = "T6ATextBox"
        Me.T6ATextBox.TabIndex = 265
        Me.T6ATextBox.Visible = False
        '
        'T6BTextBox
        '
        Me.T6BTextBox.ReadOnly = True
        Me.T6BTextBox.Text = CType(configurationAppSettings.GetValue("T6BTextBox.Text", GetType(System.String)), String)
        Me.T6BTextBox.Name = "T6BTextBox"
        Me.T6BTextBox.TabIndex = 266
        Me.T6BTextBox.Visible = False
        '
        'T6CTextBox
        '
        Me.T6CTextBox.ReadOnly = True
        Me.T6CTextBox.Text = CType(configurationAppSettings.GetValue("T6CTextBox.Text", GetType(System.String)), String)
        Me.T6CTextBox.Name = "T6CTextBox"
        Me.T6CTextBox.TabIndex = 267
        Me.T6CTextBox.Visible = False
        '
        'T7ATextBox
        '
        Me.T7ATextBox.ReadOnly = True
        Me.T7ATextBox.Text = CType(configurationAppSettings.GetValue("T7ATextBox.Text", GetType(System.String)), String)
        Me.T7ATextBox.Name = "T7ATextBox"
        Me.T7ATextBox.TabIndex = 268
        Me.T7ATextBox.Visible = False
        '
        'T7BTextBox
        '
        Me.T7BTextBox.ReadOnly = True
        Me.T7BTextBox.Text = CType(configurationAppSettings.GetValue("T7BTextBox.Text", GetType(System.String)), String)
        Me.T7BTextBox.Name = "T7BTextBox"
        Me.T7BTextBox.TabIndex = 269
        Me.T7BTextBox.Visible = False
        '
        'T3DTextBox
        '
        Me.T3DTextBox.ReadOnly = True
        Me.T3DTextBox.Text = CType(configurationAppSettings.GetValue("T3DTextBox.Text", GetType(System.String)), String)
        Me.T3DTextBox.Name = "T3DTextBox"
        Me.T3DTextBox.TabIndex = 270
        Me.T3DTextBox.Visible = False
        '
        'T8ATextBox
        '
        Me.T8ATextBox.ReadOnly = True
        Me.T8ATextBox.Text = CType(configurationAppSettings.GetValue("T8ATextBox.Text", GetType(System.String)), String)
        Me.T8ATextBox.Name = "T8ATextBox"
        Me.T8ATextBox.TabIndex = 271
        Me.T8ATextBox.Visible = False
        '
        'T8BTextBox
        '
        Me.T8BTextBox.ReadOnly = True
        Me.T8BTextBox.Text = CType(configurationAppSettings.GetValue("T8BTextBox.Text", GetType(System.String)), String)
        Me.T8BTextBox.Name = "T8BTextBox"
        Me.T8BTextBox.TabIndex = 272
        Me.T8BTextBox.Visible = False
        '
        'T8CTextBox
        '
        Me.T8CTextBox.ReadOnly = True
        Me.T8CTextBox.Text = CType(configurationAppSettings.GetValue("T8CTextBox.Text", GetType(System.String)), String)
        Me.T8CTextBox.Name = "T8CTextBox"
        Me.T8CTextBox.TabIndex = 273
        Me.T8CTextBox.Visible = False
        '
        'T4DTextBox
        '
        Me.T4DTextBox.ReadOnly = True
        Me.T4DTextBox.Text = CType(configurationAppSettings.GetValue("T4DTextBox.Text", GetType(System.String)), String)
        Me.T4DTextBox.Name = "T4DTextBox"
        Me.T4DTextBox.TabIndex = 274
        Me.T4DTextBox.Visible = False
        '
        'T4ETextBox
        '
        Me.T4ETextBox.ReadOnly = True
        Me.T4ETextBox.Text = CType(configurationAppSettings.GetValue("T4ETextBox.Text", GetType(System.String)), String)
        Me.T4ETextBox.Name = "T4ETextBox"
        Me.T4ETextBox.TabIndex = 275
        Me.T4ETextBox.Visible = False
        '
        'T3CTextBox
        '
        Me.T3CTextBox.ReadOnly = True
        Me.T3CTextBox.Text = CType(configurationAppSettings.GetValue("T3CTextBox.Text", GetType(System.String)), String)
        Me.T3CTextBox.Name = "T3CTextBox"
        Me.T3CTextBox.TabIndex = 276
        Me.T3CTextBox.Visible = False
        '
        'T9ATextBox
        '
        Me.T9ATextBox.ReadOnly = True
        Me.T9ATextBox.Text = CType(configurationAppSettings.GetValue("T9ATextBox.Text", GetType(System.String)), String)
        Me.T9ATextBox.Name = "T9ATextBox"
        Me.T9ATextBox.TabIndex = 277
        Me.T9ATextBox.Visible = False
        '
        'T9BTextBox
        '
        Me.T9BTextBox.ReadOnly = True
        Me.T9BTextBox.Text = CType(configurationAppSettings.GetValue("T9BTextBox.Text", GetType(System.String)), String)
        Me.T9BTextBox.Name = "T9BTextBox"
        Me.T9BTextBox.TabIndex = 278
        Me.T9BTextBox.Visible = False
        '
        'T0ATextBox
        '
        Me.T0ATextBox.ReadOnly = True
        Me.T0ATextBox.Text = CType(configurationAppSettings.GetValue("T0ATextBox.Text", GetType(System.String)), String)
        Me.T0ATextBox.Name = "T0ATextBox"
        Me.T0ATextBox.TabIndex = 279
        Me.T0ATextBox.Visible = False
        '
        'T0BTextBox
        '
        Me.T0BTextBox.ReadOnly = True
        Me.T0BTextBox.Text = CType(configurationAppSettings.GetValue("T0BTextBox.Text", GetType(System.String)), String)
        Me.T0BTextBox.Name = "T0BTextBox"
        Me.T0BTextBox.TabIndex = 280
        Me.T0BTextBox.Visible = False
        '
        'T0CTextBox
        '
        Me.T0CTextBox.ReadOnly = True
        Me.T0CTextBox.Text = CType(configurationAppSettings.GetValue("T0CTextBox.Text", GetType(System.String)), String)
        Me.T0CTextBox.Name = "T0CTextBox"
        Me.T0CTextBox.TabIndex = 281
        Me.T0CTextBox.Visible = False
        '
        'T2DTextBox
        '
        Me.T2DTextBox.ReadOnly = True
        Me.T2DTextBox.Text = CType(configurationAppSettings.GetValue("T2DTextBox.Text", GetType(System.String)), String)
        Me.T2DTextBox.Name = "T2DTextBox"
        Me.T2DTextBox.TabIndex = 282
        Me.T2DTextBox.Visible = False
        '
        'T5DTextBox
        '
        Me.T5DTextBox.ReadOnly = True
        Me.T5DTextBox.Text = CType(configurationAppSettings.GetValue("T5DTextBox.Text", GetType(System.String)), String)
        Me.T5DTextBox.Name = "T5DTextBox"
        Me.T5DTextBox.TabIndex = 283
        Me.T5DTextBox.Visible = False
        '
        'T9CTextBox
        '
        Me.T9CTextBox.ReadOnly = True
        Me.T9CTextBox.Text = CType(configurationAppSettings.GetValue("T9CTextBox.Text", GetType(System.String)), String)
        Me.T9CTextBox.Name = "T9CTextBox"
        Me.T9CTextBox.TabIndex = 284
        Me.T9CTextBox.Visible = False
        '
        'T1Label
        '
        Me.T1Label.Name = "T1Label"
        Me.T1Label.TabIndex = 285
        Me.T1Label.Text = "T1"
        Me.T1Label.Visible = False
        '
        'T2Label
        '
        Me.T2Label.Name = "T2Label"
        Me.T2Label.TabIndex = 286
        Me.T2Label.Text = "T2"
        Me.T2Label.Visible = False
        '
        'T3Label
        '
        Me.T3Label.Name = "T3Label"
        Me.T3Label.TabIndex = 287
        Me.T3Label.Text = "T3"
        Me.T3Label.Visible = False
        '
        'T4Label
        '
        Me.T4Label.Name = "T4Label"
        Me.T4Label.TabIndex = 288
        Me.T4Label.Text = "T4"
        Me.T4Label.Visible = False
        '
        'T5Label
        '
        Me.T5Label.Name = "T5Label"
        Me.T5Label.TabIndex = 289
        Me.T5Label.Text = "T5"
        Me.T5Label.Visible = False
        '
        'T6Label
        '
        Me.T6Label.Name = "T6Label"
        Me.T6Label.TabIndex = 290
        Me.T6Label.Text = "T6"
        Me.T6Label.Visible = False
        '
        'T7Label
        '
        Me.T7Label.Name = "T7Label"
        Me.T7Label.TabIndex = 291
        Me.T7Label.Text = "T7"
        Me.T7Label.Visible = False
        '
        'T8Label
        '
        Me.T8Label.Name = "T8Label"
        Me.T8Label.TabIndex = 292
        Me.T8Label.Text = "T8"
        Me.T8Label.Visible = False
        '
        'T9Label
        '
        Me.T9Label.Name = "T9Label"
        Me.T9Label.TabIndex = 293
        Me.T9Label.Text = "T9"
        Me.T9Label.Visible = False
        '
        'T0Label
        '
        Me.T0Label.Name = "T0Label"
        Me.T0Label.TabIndex = 294
        Me.T0Label.Text = "T0"
        Me.T0Label.Visible = False
        '
        'T2CButton
        '
        Me.T2CButton.Name = "T2CButton"
        Me.T2CButton.TabIndex = 295
        Me.T2CButton.Text = "T2C"
        Me.T2CButton.Visible = False
        '
        'T2DButton
        '
        Me.T2DButton.Name = "T2DButton"
        Me.T2DButton.TabIndex = 296
        Me.T2DButton.Text = "T2D"
        Me.T2DButton.Visible = False
        '
        'T3CButton
        '
        Me.T3CButton.Name = "T3CButton"
        Me.T3CButton.TabIndex = 297
        Me.T3CButton.Text = "T3C"
        Me.T3CButton.Visible = False
        '
        'T3DButton
        '
        Me.T3DButton.Name = "T3DButton"
        Me.T3DButton.TabIndex = 298
        Me.T3DButton.Text = "T3D"
        Me.T3DButton.Visible = False
        '
        'T4DButton
        '
        Me.T4DButton.Name = "T4DButton"
        Me.T4DButton.TabIndex = 299
        Me.T4DButton.Text = "T4D"
        Me.T4DButton.Visible = False
        '
        'T4EButton
        '
        Me.T4EButton.Name = "T4EButton"
        Me.T4EButton.TabIndex = 300
        Me.T4EButton.Text = "T4E"
        Me.T4EButton.Visible = False
        '
        'T5DButton
        '
        Me.T5DButton.Name = "T5DButton"
        Me.T5DButton.TabIndex = 301
        Me.T5DButton.Text = "T5D"
        Me.T5DButton.Visible = False
        '
        'T9CButton
        '
        Me.T9CButton.Name = "T9CButton"
        Me.T9CButton.TabIndex = 302
        Me.T9CButton.Text = "T9C"
        Me.T9CButton.Visible = False
        '
        'TechnicianAnswerAButton
        '
        Me.TechnicianAnswerAButton.Name = "TechnicianAnswerAButton"
        Me.TechnicianAnswerAButton.TabIndex = 303
        Me.TechnicianAnswerAButton.Text = "A"
        Me.TechnicianAnswerAButton.Visible = False
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.BackToQuestionButton)
        Me.Controls.Add(Me.E0Label)
        Me.Controls.Add(Me.E1AButton)
        Me.Controls.Add(Me.E1BButton)
        Me.Controls.Add(Me.E1CButton)
        Me.Controls.Add(Me.E1DButton)
        Me.Controls.Add(Me.E1EButton)
        Me.Controls.Add(Me.E1FButton)
        Me.Controls.Add(Me.E2AButton)
        Me.Controls.Add(Me.E2BButton)
        Me.Controls.Add(Me.E2CButton)
        Me.Controls.Add(Me.E2DButton)
        Me.Controls.Add(Me.E2EButton)
        Me.Controls.Add(Me.E3AButton)
        Me.Controls.Add(Me.E3BButton)
        Me.Controls.Add(Me.E3CButton)
        Me.Controls.Add(Me.E4AButton)
        Me.Controls.Add(Me.E4BButton)
        Me.Controls.Add(Me.E4CButton)
        Me.Controls.Add(Me.E4DButton)
        Me.Controls.Add(Me.E4EButton)
        Me.Controls.Add(Me.E5AButton)
        Me.Controls.Add(Me.E5BButton)
        Me.Controls.Add(Me.E5CButton)
        Me.Controls.Add(Me.E5DButton)
        Me.Controls.Add(Me.E6AButton)
        Me.Controls.Add(Me.E6BButton)
        Me.Controls.Add(Me.E1ATextBox)
        Me.Controls.Add(Me.E1BTextBox)
        Me.Controls.Add(Me.E1CTextBox)
        Me.Controls.Add(Me.E1DTextBox)
        Me.Controls.Add(Me.E1ETextBox)
        Me.Controls.Add(Me.E1FTextBox)
        Me.Controls.Add(Me.E2ATextBox)
        Me.Controls.Add(Me.E2BTextBox)
        Me.Controls.Add(Me.E2CTextBox)
        Me.Controls.Add(Me.E2DTextBox)
        Me.Controls.Add(Me.E2ETextBox)
        Me.Controls.Add(Me.E3ATextBox)
        Me.Controls.Add(Me.E3BTextBox)
        Me.Controls.Add(Me.E3CTextBox)
        Me.Controls.Add(Me.E4ATextBox)
        Me.Controls.Add(Me.E4BTextBox)
        Me.Controls.Add(Me.E4CTextBox)
        Me.Controls.Add(Me.E4DTextBox)
        Me.Controls.Add(Me.E4ETextBox)
        Me.Controls.Add(Me.E5ATextBox)
        Me.Controls.Add(Me.E5BTextBox)
        Me.Controls.Add(Me.E5CTextBox)
        Me.Controls.Add(Me.E5DTextBox)
        Me.Controls.Add(Me.E6ATextBox)
        Me.Controls.Add(Me.E6BTextBox)
        Me.Controls.Add(Me.E6CButton)
        Me.Controls.Add(Me.E6DButton)
        Me.Controls.Add(Me.E6EButton)
        Me.Controls.Add(Me.E6FButton)
        Me.Controls.Add(Me.E7AButton)
        Me.Controls.Add(Me.E7BButton)
        Me.Controls.Add(Me.E7CButton)
        Me.Controls.Add(Me.E7DButton)
        Me.Controls.Add(Me.E7EButton)
        Me.Controls.Add(Me.E7FButton)
        Me.Controls.Add(Me.E7GButton)
        Me.Controls.Add(Me.E7HButton)
        Me.Controls.Add(Me.E8AButton)
        Me.Controls.Add(Me.E8BButton)
        Me.Controls.Add(Me.E8CButton)
        Me.Controls.Add(Me.E8DButton)
        Me.Controls.Add(Me.E9AButton)
        Me.Controls.Add(Me.E9BButton)
        Me.Controls.Add(Me.E9CButton)
        Me.Controls.Add(Me.E9DButton)
        Me.Controls.Add(Me.E9EButton)
        Me.Controls.Add(Me.E9FButton)
        Me.Controls.Add(Me.E9GButton)
        Me.Controls.Add(Me.E9HButton)
        Me.Controls.Add(Me.E0AButton)
        Me.Controls.Add(Me.E6CTextBox)
        Me.Controls.Add(Me.E6DTextBox)
        Me.Controls.Add(Me.E6ETextBox)
        Me.Controls.Add(Me.E6FTextBox)
        Me.Controls.Add(Me.E7ATextBox)
        Me.Controls.Add(Me.E7BTextBox)
        Me.Controls.Add(Me.E7CTextBox)
        Me.Controls.Add(Me.E7DTextBox)
        Me.Controls.Add(Me.E7ETextBox)
        Me.Controls.Add(Me.E7FTextBox)
        Me.Controls.Add(Me.E7GTextBox)
        Me.Controls.Add(Me.E7HTextBox)
        Me.Controls.Add(Me.E8ATextBox)
        Me.Controls.Add(Me.E8BTextBox)
        Me.Controls.Add(Me.E8CTextBox)
        Me.Controls.Add(Me.E8DTextBox)
        Me.Controls.Add(Me.E9ATextBox)
        Me.Controls.Add(Me.E9BTextBox)
        Me.Controls.Add(Me.E9CTextBox)
        Me.Controls.Add(Me.E9DTextBox)
        Me.Controls.Add(Me.E9ETextBox)
        Me.Controls.Add(Me.E9FTextBox)
        Me.Controls.Add(Me.E9GTextBox)
        Me.Controls.Add(Me.E9HTextBox)
        Me.Controls.Add(Me.E0ATextBox)
        Me.Controls.Add(Me.QuestionTextBox)
        Me.Controls.Add(Me.AnswerDTextBox)
        Me.Controls.Add(Me.AnswerATextBox)
        Me.Controls.Add(Me.AnswerBTextBox)
        Me.Controls.Add(Me.TechnicianFigureBox)
        Me.Controls.Add(Me.AnswerCTextBox)
        Me.Controls.Add(Me.TechnicianAnswerDButton)
        Me.Controls.Add(Me.TechnicianAnswerCButton)
        Me.Controls.Add(Me.TechnicianAnswerBButton)
        Me.Controls.Add(Me.LabelGrade)
        Me.Controls.Add(Me.LabelWrongAnswers)
        Me.Controls.Add(Me.LabelCorrectAnswers)
        Me.Controls.Add(Me.TextBoxWrongAnswers)
        Me.Controls.Add(Me.TextBoxCorrectAnswers)
        Me.Controls.Add(Me.LabelAnswerD)
        Me.Controls.Add(Me.LabelAnswerC)
        Me.Controls.Add(Me.LabelAnswerB)
        Me.Controls.Add(Me.LabelAnswerA)
        Me.Controls.Add(Me.TechnicianCFRTextBox)
        Me.Controls.Add(Me.LabelQuestionCounter)
        Me.Controls.Add(Me.T1AButton)
        Me.Controls.Add(Me.T1BButton)
        Me.Controls.Add(Me.T1CButton)
        Me.Controls.Add(Me.T1DButton)
        Me.Controls.Add(Me.T2AButton)
        Me.Controls.Add(Me.T2BButton)
        Me.Controls.Add(Me.T3AButton)
        Me.Controls.Add(Me.T3BButton)
        Me.Controls.Add(Me.T4AButton)
        Me.Controls.Add(Me.T4BButton)
        Me.Controls.Add(Me.T4CButton)
        Me.Controls.Add(Me.T5AButton)
        Me.Controls.Add(Me.T5BButton)
        Me.Controls.Add(Me.T5ATextBox)
        Me.Controls.Add(Me.ExtraAnswerAButton)
        Me.Controls.Add(Me.ExtraAnswerBButton)
        Me.Controls.Add(Me.ExtraAnswerCButton)
        Me.Controls.Add(Me.ExtraAnswerDButton)
        Me.Controls.Add(Me.G1Label)
        Me.Controls.Add(Me.G2Label)
        Me.Controls.Add(Me.G3Label)
        Me.Controls.Add(Me.G4Label)
        Me.Controls.Add(Me.G5Label)
        Me.Controls.Add(Me.G6Label)
        Me.Controls.Add(Me.G7Label)
        Me.Controls.Add(Me.G8Label)
        Me.Controls.Add(Me.G9Label)
        Me.Controls.Add(Me.G1AButton)
        Me.Controls.Add(Me.G1BButton)
        Me.Controls.Add(Me.G1CButton)
        Me.Controls.Add(Me.G1DButton)
        Me.Controls.Add(Me.G1EButton)
        Me.Controls.Add(Me.G2AButton)
        Me.Controls.Add(Me.G2BButton)
        Me.Controls.Add(Me.G2CButton)
        Me.Controls.Add(Me.G2DButton)
        Me.Controls.Add(Me.G2EButton)
        Me.Controls.Add(Me.G2FButton)
        Me.Controls.Add(Me.G3AButton)
        Me.Controls.Add(Me.G3BButton)
        Me.Controls.Add(Me.G3CButton)
        Me.Controls.Add(Me.G4AButton)
        Me.Controls.Add(Me.G4BButton)
        Me.Controls.Add(Me.G4CButton)
        Me.Controls.Add(Me.G4DButton)
        Me.Controls.Add(Me.G4EButton)
        Me.Controls.Add(Me.G5AButton)
        Me.Controls.Add(Me.G5BButton)
        Me.Controls.Add(Me.G5CButton)
        Me.Controls.Add(Me.G6AButton)
        Me.Controls.Add(Me.G6BButton)
        Me.Controls.Add(Me.G6CButton)
        Me.Controls.Add(Me.G7AButton)
        Me.Controls.Add(Me.G7BButton)
        Me.Controls.Add(Me.G8AButton)
        Me.Controls.Add(Me.G8BButton)
        Me.Controls.Add(Me.G9AButton)
        Me.Controls.Add(Me.G9BButton)
        Me.Controls.Add(Me.G9CButton)
        Me.Controls.Add(Me.G9DButton)
        Me.Controls.Add(Me.G0AButton)
        Me.Controls.Add(Me.G0BButton)
        Me.Controls.Add(Me.G1ATextBox)
        Me.Controls.Add(Me.G1BTextBox)
        Me.Controls.Add(Me.G1CTextBox)
        Me.Controls.Add(Me.G1DTextBox)
        Me.Controls.Add(Me.G1ETextBox)
        Me.Controls.Add(Me.G2ATextBox)
        Me.Controls.Add(Me.G2BTextBox)
        Me.Controls.Add(Me.G2CTextBox)
        Me.Controls.Add(Me.G2DTextBox)
        Me.Controls.Add(Me.G2ETextBox)
        Me.Controls.Add(Me.G2FTextBox)
        Me.Controls.Add(Me.G3ATextBox)
        Me.Controls.Add(Me.G3BTextBox)
        Me.Controls.Add(Me.G3CTextBox)
        Me.Controls.Add(Me.G4ATextBox)
        Me.Controls.Add(Me.G4BTextBox)
        Me.Controls.Add(Me.G4CTextBox)
        Me.Controls.Add(Me.G4DTextBox)
        Me.Controls.Add(Me.G4ETextBox)
        Me.Controls.Add(Me.G5ATextBox)
        Me.Controls.Add(Me.G5BTextBox)
        Me.Controls.Add(Me.G5CTextBox)
        Me.Controls.Add(Me.G6ATextBox)
        Me.Controls.Add(Me.G6BTextBox)
        Me.Controls.Add(Me.G6CTextBox)
        Me.Controls.Add(Me.G7ATextBox)
        Me.Controls.Add(Me.G7BTextBox)
        Me.Controls.Add(Me.G8ATextBox)
        Me.Controls.Add(Me.E1Label)
        Me.Controls.Add(Me.T5CButton)
        Me.Controls.Add(Me.G8BTextBox)
        Me.Controls.Add(Me.E2Label)
        Me.Controls.Add(Me.T6AButton)
        Me.Controls.Add(Me.G9ATextBox)
        Me.Controls.Add(Me.E3Label)
        Me.Controls.Add(Me.T6BButton)
        Me.Controls.Add(Me.G9BTextBox)
        Me.Controls.Add(Me.E4Label)
        Me.Controls.Add(Me.T6CButton)
        Me.Controls.Add(Me.G9CTextBox)
        Me.Controls.Add(Me.E5Label)
        Me.Controls.Add(Me.T7AButton)
        Me.Controls.Add(Me.G9DTextBox)
        Me.Controls.Add(Me.E6Label)
        Me.Controls.Add(Me.T7BButton)
        Me.Controls.Add(Me.G0ATextBox)
        Me.Controls.Add(Me.E7Label)
        Me.Controls.Add(Me.T8AButton)
        Me.Controls.Add(Me.G0BTextBox)
        Me.Controls.Add(Me.E8Label)
        Me.Controls.Add(Me.T8BButton)
        Me.Controls.Add(Me.G0Label)
        Me.Controls.Add(Me.E9Label)
        Me.Controls.Add(Me.T8CButton)
        Me.Controls.Add(Me.GeneralAnswerAButton)
        Me.Controls.Add(Me.T9AButton)
        Me.Controls.Add(Me.GeneralAnswerBButton)
        Me.Controls.Add(Me.T9BButton)
        Me.Controls.Add(Me.GeneralAnswerCButton)
        Me.Controls.Add(Me.T0AButton)
        Me.Controls.Add(Me.GeneralAnswerDButton)
        Me.Controls.Add(Me.T0BButton)
        Me.Controls.Add(Me.GeneralCFRTextBox)
        Me.Controls.Add(Me.T0CButton)
        Me.Controls.Add(Me.GeneralFigureBox)
        Me.Controls.Add(Me.ExtraFigureBox)
        Me.Controls.Add(Me.T1ATextBox)
        Me.Controls.Add(Me.ExtraCFRTextBox)
        Me.Controls.Add(Me.T1BTextBox)
        Me.Controls.Add(Me.T1CTextBox)
        Me.Controls.Add(Me.T1DTextBox)
        Me.Controls.Add(Me.T2CTextBox)
        Me.Controls.Add(Me.T2ATextBox)
        Me.Controls.Add(Me.T2BTextBox)
        Me.Controls.Add(Me.T3ATextBox)
        Me.Controls.Add(Me.T3BTextBox)
        Me.Controls.Add(Me.T4ATextBox)
        Me.Controls.Add(Me.T4BTextBox)
        Me.Controls.Add(Me.T4CTextBox)
        Me.Controls.Add(Me.T5BTextBox)
        Me.Controls.Add(Me.T5CTextBox)
        Me.Controls.Add(Me.T6ATextBox)
        Me.Controls.Add(Me.T6BTextBox)
        Me.Controls.Add(Me.T6CTextBox)
        Me.Controls.Add(Me.T7ATextBox)
        Me.Controls.Add(Me.T7BTextBox)
        Me.Controls.Add(Me.T3DTextBox)
        Me.Controls.Add(Me.T8ATextBox)
        Me.Controls.Add(Me.T8BTextBox)
        Me.Controls.Add(Me.T8CTextBox)
        Me.Controls.Add(Me.T4DTextBox)
        Me.Controls.Add(Me.T4ETextBox)
        Me.Controls.Add(Me.T3CTextBox)
        Me.Controls.Add(Me.T9ATextBox)
        Me.Controls.Add(Me.T9BTextBox)
        Me.Controls.Add(Me.T0ATextBox)
        Me.Controls.Add(Me.T0BTextBox)
        Me.Controls.Add(Me.T0CTextBox)
        Me.Controls.Add(Me.T2DTextBox)
        Me.Controls.Add(Me.T5DTextBox)
        Me.Controls.Add(Me.T9CTextBox)
        Me.Controls.Add(Me.T1Label)
        Me.Controls.Add(Me.T2Label)
        Me.Controls.Add(Me.T3Label)
        Me.Controls.Add(Me.T4Label)
        Me.Controls.Add(Me.T5Label)
        Me.Controls.Add(Me.T6Label)
        Me.Controls.Add(Me.T7Label)
        Me.Controls.Add(Me.T8Label)
        Me.Controls.Add(Me.T9Label)
        Me.Controls.Add(Me.T0Label)
        Me.Controls.Add(Me.T2CButton)
        Me.Controls.Add(Me.T2DButton)
        Me.Controls.Add(Me.T3CButton)
        Me.Controls.Add(Me.T3DButton)
        Me.Controls.Add(Me.T4DButton)
        Me.Controls.Add(Me.T4EButton)
        Me.Controls.Add(Me.T5DButton)
        Me.Controls.Add(Me.T9CButton)
        Me.Controls.Add(Me.TechnicianAnswerAButton)
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Ham Radio License Complete"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
