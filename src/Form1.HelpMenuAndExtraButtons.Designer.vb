Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuItem20 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem24 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem25 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem26 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem27 As System.Windows.Forms.MenuItem
    Friend WithEvents E0Label As System.Windows.Forms.Label
    Friend WithEvents MenuItem31 As System.Windows.Forms.MenuItem
    Friend WithEvents E1AButton As System.Windows.Forms.Button
    Friend WithEvents E1BButton As System.Windows.Forms.Button
    Friend WithEvents E1CButton As System.Windows.Forms.Button
    Friend WithEvents E1DButton As System.Windows.Forms.Button
    Friend WithEvents E1EButton As System.Windows.Forms.Button
    Friend WithEvents E1FButton As System.Windows.Forms.Button
    Friend WithEvents E2AButton As System.Windows.Forms.Button
    Friend WithEvents E2BButton As System.Windows.Forms.Button
    Friend WithEvents E2CButton As System.Windows.Forms.Button
    Friend WithEvents E2DButton As System.Windows.Forms.Button
    Friend WithEvents E2EButton As System.Windows.Forms.Button
    Friend WithEvents E3AButton As System.Windows.Forms.Button
    Friend WithEvents E3BButton As System.Windows.Forms.Button
    Friend WithEvents E3CButton As System.Windows.Forms.Button
    Friend WithEvents E4AButton As System.Windows.Forms.Button
    Friend WithEvents E4BButton As System.Windows.Forms.Button
    Friend WithEvents E4CButton As System.Windows.Forms.Button
    Friend WithEvents E4DButton As System.Windows.Forms.Button
    Friend WithEvents E4EButton As System.Windows.Forms.Button
    Friend WithEvents E5AButton As System.Windows.Forms.Button
    Friend WithEvents E5BButton As System.Windows.Forms.Button
    Friend WithEvents E5CButton As System.Windows.Forms.Button
    Friend WithEvents E5DButton As System.Windows.Forms.Button
    Friend WithEvents E6AButton As System.Windows.Forms.Button
    Friend WithEvents E6BButton As System.Windows.Forms.Button
End Class
