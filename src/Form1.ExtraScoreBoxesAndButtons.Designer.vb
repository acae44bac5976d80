Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents E1ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents E1BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E1CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E1DTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E1ETextBox As System.Windows.Forms.TextBox
    Friend WithEvents E1FTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E2ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents E2BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E2CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E2DTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E2ETextBox As System.Windows.Forms.TextBox
    Friend WithEvents E3ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents E3BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E3CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E4ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents E4BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E4CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E4DTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E4ETextBox As System.Windows.Forms.TextBox
    Friend WithEvents E5ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents E5BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E5CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E5DTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E6ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents E6BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E6CButton As System.Windows.Forms.Button
    Friend WithEvents E6DButton As System.Windows.Forms.Button
    Friend WithEvents E6EButton As System.Windows.Forms.Button
    Friend WithEvents E6FButton As System.Windows.Forms.Button
    Friend WithEvents E7AButton As System.Windows.Forms.Button
    Friend WithEvents E7BButton As System.Windows.Forms.Button
    Friend WithEvents E7CButton As System.Windows.Forms.Button
    Friend WithEvents E7DButton As System.Windows.Forms.Button
    Friend WithEvents E7EButton As System.Windows.Forms.Button
    Friend WithEvents E7FButton As System.Windows.Forms.Button
    Friend WithEvents E7GButton As System.Windows.Forms.Button
    Friend WithEvents E7HButton As System.Windows.Forms.Button
    Friend WithEvents E8AButton As System.Windows.Forms.Button
    Friend WithEvents E8BButton As System.Windows.Forms.Button
    Friend WithEvents E8CButton As System.Windows.Forms.Button
    Friend WithEvents E8DButton As System.Windows.Forms.Button
    Friend WithEvents E9AButton As System.Windows.Forms.Button
    Friend WithEvents E9BButton As System.Windows.Forms.Button
    Friend WithEvents E9CButton As System.Windows.Forms.Button
End Class
