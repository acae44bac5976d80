Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents E9DButton As System.Windows.Forms.Button
    Friend WithEvents E9EButton As System.Windows.Forms.Button
    Friend WithEvents E9FButton As System.Windows.Forms.Button
    Friend WithEvents E9GButton As System.Windows.Forms.Button
    Friend WithEvents E9HButton As System.Windows.Forms.Button
    Friend WithEvents E0AButton As System.Windows.Forms.Button
    Friend WithEvents E6CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E6DTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E6ETextBox As System.Windows.Forms.TextBox
    Friend WithEvents E6FTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E7ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents E7BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E7CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E7DTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E7ETextBox As System.Windows.Forms.TextBox
    Friend WithEvents E7FTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E7GTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E7HTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E8ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents E8BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E8CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E8DTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E9ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents E9BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E9CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E9DTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E9ETextBox As System.Windows.Forms.TextBox
    Friend WithEvents E9FTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E9GTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E9HTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E0ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents DataSet11 As Ham_Radio_License_Complete.DataSet1
End Class
