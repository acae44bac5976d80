''' <summary>
''' Shown after an accepted activation: the product name for a moment, then the main window.
''' </summary>
Public Class Splash
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents ProductLabel As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ProductLabel = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        Me.ProductLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProductLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.ProductLabel.Text = "Ham Radio License Complete"
        Me.ProductLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 2000
        Me.ClientSize = New System.Drawing.Size(480, 160)
        Me.Controls.Add(Me.ProductLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Splash"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ham Radio License Complete"
        Me.ResumeLayout(False)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disabling the timer first keeps a later tick from opening a second main window while
        ' ShowDialog blocks below.
        Timer1.Enabled = False
        Dim MainWindow As New Form1()
        Me.Hide()
        MainWindow.ShowDialog()
        ' This runs only once the main window has been closed.
        Me.Close()
    End Sub
End Class
