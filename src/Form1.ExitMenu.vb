' Saves the state of the form's controls into the program's own config file when the exit menu
' command is chosen, then shuts the program down. The click handler finds the folder of the
' running executable and loads the fixed-name .exe.config from there as an XML document. It then
' walks the add elements under configuration/appSettings. For each key that names a control, it
' overwrites the value attribute with that control's current Checked flag or Text. The edited
' document is written back over the same file only after every entry has been processed, and keys
' must already be in the file because nothing is added. A failure shows one warning; on success or
' caught failure, the question counter is then cleared and the application exits.
Partial Public Class Form1
 Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Click handler for MenuItem12, run on the UI thread. The order is fixed: first the save
    ''' attempt, then ClearQuestionCounter, then Application.Exit. The counter is cleared and the
    ''' program exits whether the save worked or not, and the user has no way to cancel the exit
    ''' after a failed save. Every value written comes from the controls at the moment of the click,
    ''' so whatever the user has typed or toggled up to then is what ends up in the file.
    ''' </summary>
    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click

        'Exit Progr.

        Try

            ' The config file sits beside the executable, so the folder is taken from the running
            ' assembly and not from the current working directory. The working directory can
            ' differ, for example when the program is started from a shortcut that sets another
            ' folder.
            Dim ExecutingAssembly As Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly
            ' Location is the full path of the file the assembly was loaded from, including the
            ' file name, for example C:\Program\App.exe.
            Dim ApplicationPath As String = ExecutingAssembly.Location
            Dim ApplicationFolder As String
            ' GetDirectoryName removes the file name and returns the folder without a trailing
            ' backslash, so C:\Program\App.exe gives C:\Program. That is why the path built next
            ' adds the backslash itself before the fixed file name.
            ApplicationFolder = System.IO.Path.GetDirectoryName(ApplicationPath)

            ' The file name is fixed in the code. If the executable is renamed, this path no
            ' longer matches, Load throws, and the Catch warns that nothing was saved before the
            ' program exits.
            Dim f As New System.IO.FileInfo(ApplicationFolder & "\Ham Radio License Complete.exe.config")
            ' XmlDocument keeps the whole config file in memory. Each value change below edits
            ' only this in-memory tree, and the file on disk stays as it was until Save runs after
            ' the loop.
            Dim x As New Xml.XmlDocument
            ' A missing or badly formed config file makes Load throw. The Catch then warns the
            ' user that the settings from this session are lost.
            x.Load(f.FullName)

            ' n holds the current child of appSettings during the loop. It is read again for every
            ' key test in a pass, so one node is compared against all the keys below before the
            ' loop moves on.
            Dim n As Xml.XmlNode

            ' Indexing an XmlNode by name returns its first child element with that name, or
            ' Nothing if there is none. If the file has no configuration or appSettings element,
            ' For Each over Nothing throws, the Catch shows the warning, and the save is skipped.
            ' Enumerating a node walks its direct children in document order. Changing attribute
            ' values inside the loop does not alter that child list, so the walk is not disturbed.
            For Each n In x("configuration")("appSettings")
                ' Only add elements carry the key and value attributes used here. Other children,
                ' such as comments (named #comment) or clear and remove elements, are passed over
                ' untouched. The name test is case-sensitive, so an element written as Add is
                ' ignored too.
                If n.Name = "add" Then
                    ' GetNamedItem returns Nothing when the attribute is absent. An add element
                    ' without a key attribute therefore makes .Value throw and abandons the whole
                    ' save through the Catch. The tests are independent Ifs, not an ElseIf chain,
                    ' so each test below runs against every add element. A key listed twice in the
                    ' file gets the same value written into both entries.
                    If n.Attributes.GetNamedItem("key").Value = ("MenuItem16.Checked") Then
                        ' Assigning a Boolean to the String Value uses Visual Basic's implicit
                        ' conversion, so a checked item is stored as True and an unchecked one as
                        ' False. If this entry has no value attribute, the line throws and nothing
                        ' at all is saved.
                        n.Attributes.GetNamedItem("value").Value = MenuItem16.Checked
                    End If
                    ' Each key string must match the file entry exactly as written, including the
                    ' .Checked suffix. A control whose key is missing from the file simply keeps
                    ' no saved state, because this loop only rewrites entries that already exist
                    ' and never creates one.
                    If n.Attributes.GetNamedItem("key").Value = ("MenuItem33.Checked") Then
                        n.Attributes.GetNamedItem("value").Value = MenuItem33.Checked
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("MenuItem8.Checked") Then
                        n.Attributes.GetNamedItem("value").Value = MenuItem8.Checked
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("MenuItem19.Checked") Then
                        n.Attributes.GetNamedItem("value").Value = MenuItem19.Checked
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("MenuItem28.Checked") Then
                        n.Attributes.GetNamedItem("value").Value = MenuItem28.Checked
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("MenuItem34.Checked") Then
                        n.Attributes.GetNamedItem("value").Value = MenuItem34.Checked
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("MenuItem13.Checked") Then
                        n.Attributes.GetNamedItem("value").Value = MenuItem13.Checked
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("MenuItem11.Checked") Then
                        n.Attributes.GetNamedItem("value").Value = MenuItem11.Checked
                    End If
                    ' Example: the entry <add key="MenuItem5.Checked" value="False" /> with
                    ' MenuItem5 checked becomes value="True". The key attribute, any other
                    ' attributes and the element's place in the file stay as they were.
                    If n.Attributes.GetNamedItem("key").Value = ("MenuItem5.Checked") Then
                        n.Attributes.GetNamedItem("value").Value = MenuItem5.Checked
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("MenuItem23.Checked") Then
                        n.Attributes.GetNamedItem("value").Value = MenuItem23.Checked
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("MenuItem22.Checked") Then
                        n.Attributes.GetNamedItem("value").Value = MenuItem22.Checked
                    End If
                    ' Last of the twelve menu-item keys. The tests that follow copy text box
                    ' contents instead of check states.
                    If n.Attributes.GetNamedItem("key").Value = ("MenuItem21.Checked") Then
                        n.Attributes.GetNamedItem("value").Value = MenuItem21.Checked
                    End If

                    ' From here on, each matching entry receives the Text of a text box as it
                    ' stands, with no trimming or checking. An empty box writes an empty value.
                    ' Characters such as & or < are escaped by XmlDocument when it saves, so the
                    ' text is stored intact in the file.
                    If n.Attributes.GetNamedItem("key").Value = ("T1ATextBox.Text") Then
                        ' For instance, if T1ATextBox shows 85 when the menu item is clicked, the
                        ' entry keyed T1ATextBox.Text ends up as value="85" in the saved file.
                        n.Attributes.GetNamedItem("value").Value = T1ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T1BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T1BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T1CTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T1CTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T1DTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T1DTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T2ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T2ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T2BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T2BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T2CTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T2CTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T2DTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T2DTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T3ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T3ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T3BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T3BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T3CTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T3CTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T3DTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T3DTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T4ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T4ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T4BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T4BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T4CTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T4CTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T4DTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T4DTextBox.Text
                    End If
                    ' T4 has a fifth box (E), while T1 to T3 have four each. Every box saved here
                    ' needs both a test in this loop and an add entry with its key in the config
                    ' file. A box added to the form without both is not saved.
                    If n.Attributes.GetNamedItem("key").Value = ("T4ETextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T4ETextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T5ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T5ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T5BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T5BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T5CTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T5CTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T5DTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T5DTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T6ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T6ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T6BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T6BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T6CTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T6CTextBox.Text
                    End If
                    ' The groups do not share one run of letters: T7 has two boxes and T6 three.
                    ' The order of the tests has no effect on the result, because each entry is
                    ' matched by its key alone.
                    If n.Attributes.GetNamedItem("key").Value = ("T7ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T7ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T7BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T7BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T8ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T8ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T8BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T8BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T8CTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T8CTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T9ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T9ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T9BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T9BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T9CTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T9CTextBox.Text
                    End If
                    ' The T0 group is tested after T9, but the position of a test in this list
                    ' does not need to follow the order of the entries in the file.
                    If n.Attributes.GetNamedItem("key").Value = ("T0ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T0ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T0BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T0BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("T0CTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = T0CTextBox.Text
                    End If

                    ' The G boxes follow the same pattern: the key is the control name plus .Text,
                    ' and the value is the box's current text.
                    If n.Attributes.GetNamedItem("key").Value = ("G1ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G1ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G1BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G1BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G1CTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G1CTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G1DTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G1DTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G1ETextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G1ETextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G2ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G2ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G2BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G2BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G2CTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G2CTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G2DTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G2DTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G2ETextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G2ETextBox.Text
                    End If
                    ' G2 runs up to F, six boxes, one more than G1 and G4.
                    If n.Attributes.GetNamedItem("key").Value = ("G2FTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G2FTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G3ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G3ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G3BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G3BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G3CTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G3CTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G4ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G4ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G4BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G4BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G4CTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G4CTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G4DTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G4DTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G4ETextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G4ETextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G5ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G5ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G5BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G5BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G5CTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G5CTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G6ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G6ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G6BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G6BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G6CTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G6CTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G7ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G7ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G7BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G7BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G8ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G8ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G8BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G8BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G9ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G9ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G9BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G9BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G9CTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G9CTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G9DTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G9DTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G0ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G0ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("G0BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = G0BTextBox.Text
                    End If

                    ' The E boxes are the largest set of keys. The same rule holds: a box is saved
                    ' only if the config file already has an entry whose key is its name followed
                    ' by .Text.
                    If n.Attributes.GetNamedItem("key").Value = ("E1ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E1ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E1BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E1BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E1CTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E1CTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E1DTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E1DTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E1ETextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E1ETextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E1FTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E1FTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E2ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E2ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E2BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E2BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E2CTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E2CTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E2DTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E2DTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E2ETextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E2ETextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E3ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E3ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E3BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E3BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E3CTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E3CTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E4ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E4ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E4BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E4BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E4CTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E4CTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E4DTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E4DTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E4ETextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E4ETextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E5ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E5ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E5BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E5BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E5CTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E5CTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E5DTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E5DTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E6ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E6ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E6BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E6BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E6CTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E6CTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E6DTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E6DTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E6ETextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E6ETextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E6FTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E6FTextBox.Text
                    End If
                    ' E7 and E9 each reach H, eight boxes, while the E0 group further down has
                    ' only an A box.
                    If n.Attributes.GetNamedItem("key").Value = ("E7ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E7ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E7BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E7BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E7CTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E7CTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E7DTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E7DTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E7ETextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E7ETextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E7FTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E7FTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E7GTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E7GTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E7HTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E7HTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E8ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E8ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E8BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E8BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E8CTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E8CTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E8DTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E8DTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E9ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E9ATextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E9BTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E9BTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E9CTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E9CTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E9DTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E9DTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E9ETextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E9ETextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E9FTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E9FTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E9GTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E9GTextBox.Text
                    End If
                    If n.Attributes.GetNamedItem("key").Value = ("E9HTextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E9HTextBox.Text
                    End If
                    ' Last key test. After it the loop moves to the next child of appSettings, and
                    ' once every child has been visited, control reaches the Save call.
                    If n.Attributes.GetNamedItem("key").Value = ("E0ATextBox.Text") Then
                        n.Attributes.GetNamedItem("value").Value = E0ATextBox.Text
                    End If
                End If
            Next
            ' Reached only if the whole loop ran without an exception, so the file is either
            ' rewritten completely or left untouched. Save rewrites the whole document and can
            ' throw if the folder of the executable is not writable. That error also ends in the
            ' warning of the Catch below. Only the file on disk changes: any appSettings that
            ' ConfigurationManager already loaded in this process keep their old values.
            x.Save(f.FullName)
        Catch ex As Exception
            ' Chr(13) & Chr(10) is a carriage return and line feed, so the exception text appears
            ' on its own line below the fixed message. The box is modal, so the exit waits until
            ' the user closes it. The exception is not rethrown, so the steps after the Try still
            ' run.
            MessageBox.Show("   The program could not save the grades and settings." & Chr(13) & Chr(10) & ex.Message, "Warning", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' Sits after the Try block, so it runs whether the save succeeded or failed, and always
        ' before the exit request below.
        ClearQuestionCounter()
        ' Application.Exit tells every message loop to stop and closes the open forms once pending
        ' messages are handled. The call returns, and this handler then finishes normally.
        Application.Exit()
    End Sub

End Class
