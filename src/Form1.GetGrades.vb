' Loads a fixed block of Short values in two passes, all within one method of the form. In the
' first pass, an AppSettingsReader reads each value from the application configuration's
' appSettings section. Each key is a text box name followed by ".Text", and each value is
' requested as Int16. In the second pass, each value is replaced by the current text of the
' matching text box on the form, converted implicitly to Short. Both passes sit in one Try with an
' empty Catch, so the first exception skips every later read, and control then continues to
' GetTextBoxColors.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs the settings pass before the text box pass, then calls GetTextBoxColors, which comes
    ''' last whatever happened in the reads.
    ''' </summary>
    Private Sub GetGrades()
        ' One Try covers both passes, so the first exception from any key or text box ends the
        ' whole block. Every assignment after that point is skipped, and values already assigned
        ' are kept. The empty Catch shows no message and does not rethrow, and execution resumes
        ' at the call after End Try.
        Try
            ' One reader instance serves every GetValue call below; it reads the appSettings
            ' section of the application configuration file.
            Dim AppSettings = New System.Configuration.AppSettingsReader
            ' Every name in this list is Short (Int16), so each value must fit in -32768 to 32767;
            ' each starts at 0 until it is assigned.
            Dim T1A, T1B, T1C, T1D, T2A, T2B, T2C, T2D, T3A, T3B, T3C, T3D, T4A, T4B, T4C, T4D, T4E, T5A, T5B, T5C, T5D,
                T6A, T6B, T6C, T7A, T7B, T8A, T8B, T8C, T9A, T9B, T9C, T0A, T0B, T0C, G1A, G1B, G1C, G1D, G1E,
                G2A, G2B, G2C, G2D, G2E, G2F, G3A, G3B, G3C, G4A, G4B, G4C, G4D, G4E, G5A, G5B, G5C, G6A, G6B,
                G6C, G7A, G7B, G8A, G8B, G9A, G9B, G9C, G9D, G0A, G0B As Short
            ' Declared in a second statement but handled like the first list: this group is read
            ' after that one in the settings pass and again in the text box pass.
            Dim E1A, E1B, E1C, E1D, E1E, E1F, E2A, E2B, E2C, E2D, E2E, E3A, E3B, E3C, E4A, E4B, E4C, E4D, E4E, E5A, E5B, E5C, E5D,
                 E6A, E6B, E6C, E6D, E6E, E6F, E7A, E7B, E7C, E7D, E7E, E7F, E7G, E7H, E8A, E8B, E8C, E8D, E9A, E9B, E9C, E9D,
                E9E, E9F, E9G, E9H, E0A As Short
            ' GetValue looks up the key exactly as written and converts the stored string to Int16
            ' using the invariant culture. A missing key, an empty value or a string that does not
            ' parse as Int16 throws InvalidOperationException, which ends the Try at this line.
            ' For example, "7" gives 7, while "7.5" and "40000" both throw. The result comes back
            ' as Object and is narrowed to Short by an implicit conversion, which compiles only
            ' with Option Strict Off.
            T1A = AppSettings.GetValue("T1ATextBox.Text", GetType(System.Int16))
            ' Every following GetValue call has the same form; only the key and the target change.
            ' Each key is the name of the text box whose Text is later assigned to the same
            ' variable.
            T1B = AppSettings.GetValue("T1BTextBox.Text", GetType(System.Int16))
            T1C = AppSettings.GetValue("T1CTextBox.Text", GetType(System.Int16))
            T1D = AppSettings.GetValue("T1DTextBox.Text", GetType(System.Int16))
            T2A = AppSettings.GetValue("T2ATextBox.Text", GetType(System.Int16))
            T2B = AppSettings.GetValue("T2BTextBox.Text", GetType(System.Int16))
            T2C = AppSettings.GetValue("T2CTextBox.Text", GetType(System.Int16))
            T2D = AppSettings.GetValue("T2DTextBox.Text", GetType(System.Int16))
            T3A = AppSettings.GetValue("T3ATextBox.Text", GetType(System.Int16))
            T3B = AppSettings.GetValue("T3BTextBox.Text", GetType(System.Int16))
            T3C = AppSettings.GetValue("T3CTextBox.Text", GetType(System.Int16))
            T3D = AppSettings.GetValue("T3DTextBox.Text", GetType(System.Int16))
            T4A = AppSettings.GetValue("T4ATextBox.Text", GetType(System.Int16))
            T4B = AppSettings.GetValue("T4BTextBox.Text", GetType(System.Int16))
            T4C = AppSettings.GetValue("T4CTextBox.Text", GetType(System.Int16))
            T4D = AppSettings.GetValue("T4DTextBox.Text", GetType(System.Int16))
            T4E = AppSettings.GetValue("T4ETextBox.Text", GetType(System.Int16))
            T5A = AppSettings.GetValue("T5ATextBox.Text", GetType(System.Int16))
            T5B = AppSettings.GetValue("T5BTextBox.Text", GetType(System.Int16))
            T5C = AppSettings.GetValue("T5CTextBox.Text", GetType(System.Int16))
            T5D = AppSettings.GetValue("T5DTextBox.Text", GetType(System.Int16))
            T6A = AppSettings.GetValue("T6ATextBox.Text", GetType(System.Int16))
            T6B = AppSettings.GetValue("T6BTextBox.Text", GetType(System.Int16))
            T6C = AppSettings.GetValue("T6CTextBox.Text", GetType(System.Int16))
            T7A = AppSettings.GetValue("T7ATextBox.Text", GetType(System.Int16))
            T7B = AppSettings.GetValue("T7BTextBox.Text", GetType(System.Int16))
            T8A = AppSettings.GetValue("T8ATextBox.Text", GetType(System.Int16))
            T8B = AppSettings.GetValue("T8BTextBox.Text", GetType(System.Int16))
            T8C = AppSettings.GetValue("T8CTextBox.Text", GetType(System.Int16))
            T9A = AppSettings.GetValue("T9ATextBox.Text", GetType(System.Int16))
            T9B = AppSettings.GetValue("T9BTextBox.Text", GetType(System.Int16))
            T9C = AppSettings.GetValue("T9CTextBox.Text", GetType(System.Int16))
            T0A = AppSettings.GetValue("T0ATextBox.Text", GetType(System.Int16))
            T0B = AppSettings.GetValue("T0BTextBox.Text", GetType(System.Int16))
            T0C = AppSettings.GetValue("T0CTextBox.Text", GetType(System.Int16))
            ' Settings for the G-prefixed boxes are read after all the T ones. Because the Try
            ' stops at the first failure, one missing or bad T key leaves every G and E variable
            ' at 0, and no text box is read at all.
            G1A = AppSettings.GetValue("G1ATextBox.Text", GetType(System.Int16))
            G1B = AppSettings.GetValue("G1BTextBox.Text", GetType(System.Int16))
            G1C = AppSettings.GetValue("G1CTextBox.Text", GetType(System.Int16))
            G1D = AppSettings.GetValue("G1DTextBox.Text", GetType(System.Int16))
            G1E = AppSettings.GetValue("G1ETextBox.Text", GetType(System.Int16))
            G2A = AppSettings.GetValue("G2ATextBox.Text", GetType(System.Int16))
            G2B = AppSettings.GetValue("G2BTextBox.Text", GetType(System.Int16))
            G2C = AppSettings.GetValue("G2CTextBox.Text", GetType(System.Int16))
            G2D = AppSettings.GetValue("G2DTextBox.Text", GetType(System.Int16))
            G2E = AppSettings.GetValue("G2ETextBox.Text", GetType(System.Int16))
            G2F = AppSettings.GetValue("G2FTextBox.Text", GetType(System.Int16))
            G3A = AppSettings.GetValue("G3ATextBox.Text", GetType(System.Int16))
            G3B = AppSettings.GetValue("G3BTextBox.Text", GetType(System.Int16))
            G3C = AppSettings.GetValue("G3CTextBox.Text", GetType(System.Int16))
            G4A = AppSettings.GetValue("G4ATextBox.Text", GetType(System.Int16))
            G4B = AppSettings.GetValue("G4BTextBox.Text", GetType(System.Int16))
            G4C = AppSettings.GetValue("G4CTextBox.Text", GetType(System.Int16))
            G4D = AppSettings.GetValue("G4DTextBox.Text", GetType(System.Int16))
            G4E = AppSettings.GetValue("G4ETextBox.Text", GetType(System.Int16))
            G5A = AppSettings.GetValue("G5ATextBox.Text", GetType(System.Int16))
            G5B = AppSettings.GetValue("G5BTextBox.Text", GetType(System.Int16))
            G5C = AppSettings.GetValue("G5CTextBox.Text", GetType(System.Int16))
            G6A = AppSettings.GetValue("G6ATextBox.Text", GetType(System.Int16))
            G6B = AppSettings.GetValue("G6BTextBox.Text", GetType(System.Int16))
            G6C = AppSettings.GetValue("G6CTextBox.Text", GetType(System.Int16))
            G7A = AppSettings.GetValue("G7ATextBox.Text", GetType(System.Int16))
            G7B = AppSettings.GetValue("G7BTextBox.Text", GetType(System.Int16))
            G8A = AppSettings.GetValue("G8ATextBox.Text", GetType(System.Int16))
            G8B = AppSettings.GetValue("G8BTextBox.Text", GetType(System.Int16))
            G9A = AppSettings.GetValue("G9ATextBox.Text", GetType(System.Int16))
            G9B = AppSettings.GetValue("G9BTextBox.Text", GetType(System.Int16))
            G9C = AppSettings.GetValue("G9CTextBox.Text", GetType(System.Int16))
            G9D = AppSettings.GetValue("G9DTextBox.Text", GetType(System.Int16))
            G0A = AppSettings.GetValue("G0ATextBox.Text", GetType(System.Int16))
            G0B = AppSettings.GetValue("G0BTextBox.Text", GetType(System.Int16))
            ' E-prefixed keys come last in the settings pass, so they are read only when every T
            ' and G key exists and parses.
            E1A = AppSettings.GetValue("E1ATextBox.Text", GetType(System.Int16))
            E1B = AppSettings.GetValue("E1BTextBox.Text", GetType(System.Int16))
            E1C = AppSettings.GetValue("E1CTextBox.Text", GetType(System.Int16))
            E1D = AppSettings.GetValue("E1DTextBox.Text", GetType(System.Int16))
            E1E = AppSettings.GetValue("E1ETextBox.Text", GetType(System.Int16))
            E1F = AppSettings.GetValue("E1FTextBox.Text", GetType(System.Int16))
            E2A = AppSettings.GetValue("E2ATextBox.Text", GetType(System.Int16))
            E2B = AppSettings.GetValue("E2BTextBox.Text", GetType(System.Int16))
            E2C = AppSettings.GetValue("E2CTextBox.Text", GetType(System.Int16))
            E2D = AppSettings.GetValue("E2DTextBox.Text", GetType(System.Int16))
            E2E = AppSettings.GetValue("E2ETextBox.Text", GetType(System.Int16))
            E3A = AppSettings.GetValue("E3ATextBox.Text", GetType(System.Int16))
            E3B = AppSettings.GetValue("E3BTextBox.Text", GetType(System.Int16))
            E3C = AppSettings.GetValue("E3CTextBox.Text", GetType(System.Int16))
            E4A = AppSettings.GetValue("E4ATextBox.Text", GetType(System.Int16))
            E4B = AppSettings.GetValue("E4BTextBox.Text", GetType(System.Int16))
            E4C = AppSettings.GetValue("E4CTextBox.Text", GetType(System.Int16))
            E4D = AppSettings.GetValue("E4DTextBox.Text", GetType(System.Int16))
            E4E = AppSettings.GetValue("E4ETextBox.Text", GetType(System.Int16))
            E5A = AppSettings.GetValue("E5ATextBox.Text", GetType(System.Int16))
            E5B = AppSettings.GetValue("E5BTextBox.Text", GetType(System.Int16))
            E5C = AppSettings.GetValue("E5CTextBox.Text", GetType(System.Int16))
            E5D = AppSettings.GetValue("E5DTextBox.Text", GetType(System.Int16))
            E6A = AppSettings.GetValue("E6ATextBox.Text", GetType(System.Int16))
            E6B = AppSettings.GetValue("E6BTextBox.Text", GetType(System.Int16))
            E6C = AppSettings.GetValue("E6CTextBox.Text", GetType(System.Int16))
            E6D = AppSettings.GetValue("E6DTextBox.Text", GetType(System.Int16))
            E6E = AppSettings.GetValue("E6ETextBox.Text", GetType(System.Int16))
            E6F = AppSettings.GetValue("E6FTextBox.Text", GetType(System.Int16))
            E7A = AppSettings.GetValue("E7ATextBox.Text", GetType(System.Int16))
            E7B = AppSettings.GetValue("E7BTextBox.Text", GetType(System.Int16))
            E7C = AppSettings.GetValue("E7CTextBox.Text", GetType(System.Int16))
            E7D = AppSettings.GetValue("E7DTextBox.Text", GetType(System.Int16))
            E7E = AppSettings.GetValue("E7ETextBox.Text", GetType(System.Int16))
            E7F = AppSettings.GetValue("E7FTextBox.Text", GetType(System.Int16))
            E7G = AppSettings.GetValue("E7GTextBox.Text", GetType(System.Int16))
            E7H = AppSettings.GetValue("E7HTextBox.Text", GetType(System.Int16))
            E8A = AppSettings.GetValue("E8ATextBox.Text", GetType(System.Int16))
            E8B = AppSettings.GetValue("E8BTextBox.Text", GetType(System.Int16))
            E8C = AppSettings.GetValue("E8CTextBox.Text", GetType(System.Int16))
            E8D = AppSettings.GetValue("E8DTextBox.Text", GetType(System.Int16))
            E9A = AppSettings.GetValue("E9ATextBox.Text", GetType(System.Int16))
            E9B = AppSettings.GetValue("E9BTextBox.Text", GetType(System.Int16))
            E9C = AppSettings.GetValue("E9CTextBox.Text", GetType(System.Int16))
            E9D = AppSettings.GetValue("E9DTextBox.Text", GetType(System.Int16))
            E9E = AppSettings.GetValue("E9ETextBox.Text", GetType(System.Int16))
            E9F = AppSettings.GetValue("E9FTextBox.Text", GetType(System.Int16))
            E9G = AppSettings.GetValue("E9GTextBox.Text", GetType(System.Int16))
            E9H = AppSettings.GetValue("E9HTextBox.Text", GetType(System.Int16))
            E0A = AppSettings.GetValue("E0ATextBox.Text", GetType(System.Int16))
            ' Second pass: each variable is overwritten with its text box's current Text. A value
            ' read from settings therefore survives only if the Try stops before reaching that
            ' variable's line here. Assigning a String to Short uses Visual Basic's
            ' string-to-number conversion: "85" and " 85 " give 85, and "85.5" rounds to the even
            ' neighbour 86. An empty box throws InvalidCastException, and "40000" throws
            ' OverflowException.
            T1A = T1ATextBox.Text
            T1B = T1BTextBox.Text
            T1C = T1CTextBox.Text
            T1D = T1DTextBox.Text
            T2A = T2ATextBox.Text
            T2B = T2BTextBox.Text
            T2C = T2CTextBox.Text
            T2D = T2DTextBox.Text
            T3A = T3ATextBox.Text
            T3B = T3BTextBox.Text
            T3C = T3CTextBox.Text
            T3D = T3DTextBox.Text
            T4A = T4ATextBox.Text
            T4B = T4BTextBox.Text
            T4C = T4CTextBox.Text
            T4D = T4DTextBox.Text
            T4E = T4ETextBox.Text
            T5A = T5ATextBox.Text
            T5B = T5BTextBox.Text
            T5C = T5CTextBox.Text
            T5D = T5DTextBox.Text
            T6A = T6ATextBox.Text
            T6B = T6BTextBox.Text
            T6C = T6CTextBox.Text
            T7A = T7ATextBox.Text
            T7B = T7BTextBox.Text
            T8A = T8ATextBox.Text
            T8B = T8BTextBox.Text
            T8C = T8CTextBox.Text
            T9A = T9ATextBox.Text
            T9B = T9BTextBox.Text
            T9C = T9CTextBox.Text
            T0A = T0ATextBox.Text
            T0B = T0BTextBox.Text
            T0C = T0CTextBox.Text
            ' G boxes are converted only after every T box succeeds. A single empty T box leaves
            ' all G and E variables holding the values read from settings.
            G1A = G1ATextBox.Text
            G1B = G1BTextBox.Text
            G1C = G1CTextBox.Text
            G1D = G1DTextBox.Text
            G1E = G1ETextBox.Text
            G2A = G2ATextBox.Text
            G2B = G2BTextBox.Text
            G2C = G2CTextBox.Text
            G2D = G2DTextBox.Text
            G2E = G2ETextBox.Text
            G2F = G2FTextBox.Text
            G3A = G3ATextBox.Text
            G3B = G3BTextBox.Text
            G3C = G3CTextBox.Text
            G4A = G4ATextBox.Text
            G4B = G4BTextBox.Text
            G4C = G4CTextBox.Text
            G4D = G4DTextBox.Text
            G4E = G4ETextBox.Text
            G5A = G5ATextBox.Text
            G5B = G5BTextBox.Text
            G5C = G5CTextBox.Text
            G6A = G6ATextBox.Text
            G6B = G6BTextBox.Text
            G6C = G6CTextBox.Text
            G7A = G7ATextBox.Text
            G7B = G7BTextBox.Text
            G8A = G8ATextBox.Text
            G8B = G8BTextBox.Text
            G9A = G9ATextBox.Text
            G9B = G9BTextBox.Text
            G9C = G9CTextBox.Text
            G9D = G9DTextBox.Text
            G0A = G0ATextBox.Text
            G0B = G0BTextBox.Text
            ' E boxes are converted last, so any earlier failure leaves them with their settings
            ' values.
            E1A = E1ATextBox.Text
            E1B = E1BTextBox.Text
            E1C = E1CTextBox.Text
            E1D = E1DTextBox.Text
            E1E = E1ETextBox.Text
            E1F = E1FTextBox.Text
            E2A = E2ATextBox.Text
            E2B = E2BTextBox.Text
            E2C = E2CTextBox.Text
            E2D = E2DTextBox.Text
            E2E = E2ETextBox.Text
            E3A = E3ATextBox.Text
            E3B = E3BTextBox.Text
            E3C = E3CTextBox.Text
            E4A = E4ATextBox.Text
            E4B = E4BTextBox.Text
            E4C = E4CTextBox.Text
            E4D = E4DTextBox.Text
            E4E = E4ETextBox.Text
            E5A = E5ATextBox.Text
            E5B = E5BTextBox.Text
            E5C = E5CTextBox.Text
            E5D = E5DTextBox.Text
            E6A = E6ATextBox.Text
            E6B = E6BTextBox.Text
            E6C = E6CTextBox.Text
            E6D = E6DTextBox.Text
            E6E = E6ETextBox.Text
            E6F = E6FTextBox.Text
            E7A = E7ATextBox.Text
            E7B = E7BTextBox.Text
            E7C = E7CTextBox.Text
            E7D = E7DTextBox.Text
            E7E = E7ETextBox.Text
            E7F = E7FTextBox.Text
            E7G = E7GTextBox.Text
            E7H = E7HTextBox.Text
            E8A = E8ATextBox.Text
            E8B = E8BTextBox.Text
            E8C = E8CTextBox.Text
            E8D = E8DTextBox.Text
            E9A = E9ATextBox.Text
            E9B = E9BTextBox.Text
            E9C = E9CTextBox.Text
            E9D = E9DTextBox.Text
            E9E = E9ETextBox.Text
            E9F = E9FTextBox.Text
            E9G = E9GTextBox.Text
            E9H = E9HTextBox.Text
            ' Last assignment in the Try; getting past it means every settings key and every text
            ' box converted without an exception.
            E0A = E0ATextBox.Text
        Catch
        End Try
        ' This call is outside the Try, so it runs both after two complete passes and after a
        ' swallowed exception. An exception thrown inside GetTextBoxColors itself is not caught
        ' here and propagates to whoever called GetGrades.
        GetTextBoxColors()
    End Sub
End Class
