''' <summary>
''' The About box opened from the trial screen.
''' </summary>
Public Class About
    Inherits System.Windows.Forms.Form

    Friend WithEvents ProductLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Set as both AcceptButton and CancelButton, so Enter and Escape both press it, returning
    ''' DialogResult.OK.
    ''' </summary>
    Friend WithEvents OKButton As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.ProductLabel = New System.Windows.Forms.Label()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.ProductLabel.Location = New System.Drawing.Point(16, 16)
        Me.ProductLabel.Size = New System.Drawing.Size(288, 72)
        Me.ProductLabel.Text = "Ham Radio License Complete" & vbCrLf & "Version 1.5" & vbCrLf & vbCrLf & "Copyright ©  2008  Contoso Corp."
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OKButton.Location = New System.Drawing.Point(224, 96)
        Me.OKButton.Size = New System.Drawing.Size(80, 28)
        Me.OKButton.Text = "OK"
        Me.AcceptButton = Me.OKButton
        Me.CancelButton = Me.OKButton
        Me.ClientSize = New System.Drawing.Size(320, 136)
        Me.Controls.Add(Me.ProductLabel)
        Me.Controls.Add(Me.OKButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About Ham Radio License Complete"
        Me.ResumeLayout(False)
    End Sub
End Class
