Imports Microsoft.Win32
Imports HardwareMotherboardID.nsMotherBoardID

''' <summary>
''' Activate Software: takes the user name and activation key and asks the vendor's activation
''' service. On acceptance it stores what Form2_Load checks and ends the program, so that the next
''' start runs that check. Closing it without an activation ends the program, as Form2 is hidden.
''' </summary>
Public Class register
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The key Form2's EncryptU and DecryptU use for the activation record.
    ''' </summary>
    Public skey As New Encryption.Data("YOUR_REGISTRATION_KEY")

    Friend WithEvents UserNameLabel As System.Windows.Forms.Label
    Friend WithEvents UserNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KeyLabel As System.Windows.Forms.Label
    Friend WithEvents KeyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ActivateButton As System.Windows.Forms.Button
    Friend WithEvents CancelActivationButton As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.UserNameLabel = New System.Windows.Forms.Label()
        Me.UserNameTextBox = New System.Windows.Forms.TextBox()
        Me.KeyLabel = New System.Windows.Forms.Label()
        Me.KeyTextBox = New System.Windows.Forms.TextBox()
        Me.ActivateButton = New System.Windows.Forms.Button()
        Me.CancelActivationButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.UserNameLabel.Location = New System.Drawing.Point(16, 16)
        Me.UserNameLabel.Size = New System.Drawing.Size(120, 20)
        Me.UserNameLabel.Text = "User Name:"
        Me.UserNameTextBox.Location = New System.Drawing.Point(140, 16)
        Me.UserNameTextBox.Size = New System.Drawing.Size(220, 20)
        Me.UserNameTextBox.TabIndex = 0
        Me.KeyLabel.Location = New System.Drawing.Point(16, 48)
        Me.KeyLabel.Size = New System.Drawing.Size(120, 20)
        Me.KeyLabel.Text = "Activation Key:"
        Me.KeyTextBox.Location = New System.Drawing.Point(140, 48)
        Me.KeyTextBox.Size = New System.Drawing.Size(220, 20)
        Me.KeyTextBox.TabIndex = 1
        Me.ActivateButton.Location = New System.Drawing.Point(140, 84)
        Me.ActivateButton.Size = New System.Drawing.Size(104, 28)
        Me.ActivateButton.TabIndex = 2
        Me.ActivateButton.Text = "Activate"
        Me.CancelActivationButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelActivationButton.Location = New System.Drawing.Point(256, 84)
        Me.CancelActivationButton.Size = New System.Drawing.Size(104, 28)
        Me.CancelActivationButton.TabIndex = 3
        Me.CancelActivationButton.Text = "Cancel"
        Me.AcceptButton = Me.ActivateButton
        Me.CancelButton = Me.CancelActivationButton
        Me.ClientSize = New System.Drawing.Size(380, 128)
        Me.Controls.Add(Me.UserNameLabel)
        Me.Controls.Add(Me.UserNameTextBox)
        Me.Controls.Add(Me.KeyLabel)
        Me.Controls.Add(Me.KeyTextBox)
        Me.Controls.Add(Me.ActivateButton)
        Me.Controls.Add(Me.CancelActivationButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "register"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Activate Software"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Private Sub ActivateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivateButton.Click
        ' Nothing is written unless the activation service accepts the user name and key. On a
        ' refusal the form stays open so the user can try again.
        If Not ActivationService.Activate(UserNameTextBox.Text, KeyTextBox.Text) Then
            MessageBox.Show("The activation key was not accepted.", "Activation", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' This Form2 instance is used only for EncryptU and RegSubKeyName, and is disposed once
        ' the values are written.
        Dim trial As New Form2
        Dim userId As String = trial.EncryptU(UserNameTextBox.Text)
        ' OpenSubKey with True opens Software under the local machine hive for writing.
        ' CreateSubKey then opens the named subkey, or creates it if it does not exist.
        Dim MyReg As RegistryKey = Registry.LocalMachine.OpenSubKey("Software", True).CreateSubKey(trial.RegSubKeyName)
        MyReg.SetValue("USERID", userId)
        ' LOCALPATH is the first 16 characters of the already encrypted user ID, encrypted again.
        ' Substring throws if EncryptU returns fewer than 16 characters.
        MyReg.SetValue("LOCALPATH", trial.EncryptU(userId.Substring(0, 16)))
        ' CompID binds the record to this machine's board ID, trimmed before it is encrypted.
        MyReg.SetValue("CompID", trial.EncryptU(MotherBoardID.GetMotherBoardID.Trim))
        MyReg.Close()
        trial.Dispose()
        MessageBox.Show("The software has been activated. Start the program again to use it.", "Activation")
        Application.Exit()
    End Sub

    Private Sub register_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Application.Exit()
    End Sub
End Class
