Imports System.Xml
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the menu command that leaves the current question for the grades view of its exam
    ''' level. It blanks the score box of the current question's topic, then writes the menu check
    ''' states and every topic score box into the app's config file.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        ' This is called once before the view changes and again at the very end of the handler.
        ClearQuestionCounter()
        ' The exam level and topic come from the Question Number column of the Table1 row that the
        ' form's binding is currently positioned on. This read sits outside the Try below, so an
        ' error getting or converting the value is not caught by this handler.
        Dim QuestionNumber As String = CType(BindingContext(DataSet11, "Table1.Question Number").Current(), String)
        ' In a Like pattern each * matches zero or more characters, so "T***" means the same as
        ' "T*". It accepts any question number that starts with T, including "T" alone. A number
        ' that starts with none of T, G or E changes neither the view nor any score box. The menu,
        ' resolution, grades and save steps after this block still run.
        If QuestionNumber Like "T***" Then
            ' The Technician question page is hidden before its grades view is shown. The other
            ' two branches follow the same order for their own levels.
            HideTechnicianTestPage()
            ' The grades view for this level is shown before the topic box is blanked and before
            ' GetGrades runs further down. Both the box change and whatever GetGrades fills in
            ' therefore happen after ShowTechnicianGrades has returned.
            ShowTechnicianGrades()
            ' The window title names the section being shown. The General and Extra branches set
            ' their own titles in the same way.
            Me.Text = "Ham Radio License Complete - Technician Section"
            ' Only the first three characters count. For example, a question number starting with
            ' T1A blanks only T1ATextBox. The branches cannot overlap, because every prefix has
            ' the same length and differs from the others. A prefix with no branch leaves every
            ' score box unchanged. This blanking must happen before the appSettings loop below,
            ' because that loop copies the box text into the file. Moving it after the save would
            ' keep the old score on disk.
            If QuestionNumber Like "T1A*" Then
                ' For example, "T1A12" passes "T***" and then matches "T1A*" here. A number that
                ' is just "T1" also passes "T***" but fails this test and every later one, because
                ' each needs at least three characters, so no box is blanked.
                Me.T1ATextBox.Text = ""
            ElseIf QuestionNumber Like "T1B*" Then
                ' Under the default Option Compare Binary, Like compares characters
                ' case-sensitively. So "t1b05" fails "T***", and it fails the G and E tests too,
                ' so no level branch runs for it.
                Me.T1BTextBox.Text = ""
            ElseIf QuestionNumber Like "T1C*" Then
                Me.T1CTextBox.Text = ""
            ElseIf QuestionNumber Like "T1D*" Then
                Me.T1DTextBox.Text = ""
            ElseIf QuestionNumber Like "T2A*" Then
                ' The tests run from top to bottom and stop at the first match. "T2A01" fails the
                ' four T1 tests before this one blanks T2ATextBox.
                Me.T2ATextBox.Text = ""
            ElseIf QuestionNumber Like "T2B*" Then
                Me.T2BTextBox.Text = ""
            ElseIf QuestionNumber Like "T2C*" Then
                Me.T2CTextBox.Text = ""
            ElseIf QuestionNumber Like "T2D*" Then
                Me.T2DTextBox.Text = ""
            ElseIf QuestionNumber Like "T3A*" Then
                Me.T3ATextBox.Text = ""
            ElseIf QuestionNumber Like "T3B*" Then
                Me.T3BTextBox.Text = ""
            ElseIf QuestionNumber Like "T3C*" Then
                Me.T3CTextBox.Text = ""
            ElseIf QuestionNumber Like "T3D*" Then
                Me.T3DTextBox.Text = ""
            ElseIf QuestionNumber Like "T4A*" Then
                Me.T4ATextBox.Text = ""
            ElseIf QuestionNumber Like "T4B*" Then
                Me.T4BTextBox.Text = ""
            ElseIf QuestionNumber Like "T4C*" Then
                Me.T4CTextBox.Text = ""
            ElseIf QuestionNumber Like "T4D*" Then
                Me.T4DTextBox.Text = ""
            ElseIf QuestionNumber Like "T4E*" Then
                ' T4 is the only Technician group with a fifth letter. A new topic needs three
                ' things to persist: a new ElseIf in this chain, a matching key test in the save
                ' loop, and an add entry with that key in the file. With only the ElseIf, the box
                ' is blanked on screen but its empty value is never written.
                Me.T4ETextBox.Text = ""
            ElseIf QuestionNumber Like "T5A*" Then
                Me.T5ATextBox.Text = ""
            ElseIf QuestionNumber Like "T5B*" Then
                Me.T5BTextBox.Text = ""
            ElseIf QuestionNumber Like "T5C*" Then
                Me.T5CTextBox.Text = ""
            ElseIf QuestionNumber Like "T5D*" Then
                Me.T5DTextBox.Text = ""
            ElseIf QuestionNumber Like "T6A*" Then
                Me.T6ATextBox.Text = ""
            ElseIf QuestionNumber Like "T6B*" Then
                Me.T6BTextBox.Text = ""
            ElseIf QuestionNumber Like "T6C*" Then
                Me.T6CTextBox.Text = ""
            ElseIf QuestionNumber Like "T7A*" Then
                Me.T7ATextBox.Text = ""
            ElseIf QuestionNumber Like "T7B*" Then
                Me.T7BTextBox.Text = ""
            ElseIf QuestionNumber Like "T8A*" Then
                Me.T8ATextBox.Text = ""
            ElseIf QuestionNumber Like "T8B*" Then
                Me.T8BTextBox.Text = ""
            ElseIf QuestionNumber Like "T8C*" Then
                Me.T8CTextBox.Text = ""
            ElseIf QuestionNumber Like "T9A*" Then
                Me.T9ATextBox.Text = ""
            ElseIf QuestionNumber Like "T9B*" Then
                Me.T9BTextBox.Text = ""
            ElseIf QuestionNumber Like "T9C*" Then
                Me.T9CTextBox.Text = ""
            ElseIf QuestionNumber Like "T0A*" Then
                ' The T0 groups are tested after T9. Every prefix here is exactly three fixed
                ' characters, so the order of the tests only changes how many of them run, not
                ' which box is chosen.
                Me.T0ATextBox.Text = ""
            ElseIf QuestionNumber Like "T0B*" Then
                Me.T0BTextBox.Text = ""
            ElseIf QuestionNumber Like "T0C*" Then
                ' A Technician number whose group is not listed, such as "T0D01", passes "T***"
                ' but fails every test in this chain. The view and title change, yet no score box
                ' is blanked.
                Me.T0CTextBox.Text = ""
            End If
        ElseIf QuestionNumber Like "G***" Then
            ' This branch is reached only when the first character is not T. Each outer pattern
            ' fixes a different first character, so at most one of the three level branches runs
            ' for any question number.
            HideGeneralTestPage()
            ' As in the Technician branch, the question page is hidden first and the General
            ' grades view is shown second.
            ShowGeneralGrades()
            Me.Text = "Ham Radio License Complete - General Section"
            ' For example, "G4C07" fails "T***" and passes "G***". Here it fails G1A through G4B
            ' and matches "G4C*". Only G4CTextBox is blanked, and the save loop later writes an
            ' empty value under the key "G4CTextBox.Text".
            If QuestionNumber Like "G1A*" Then
                Me.G1ATextBox.Text = ""
            ElseIf QuestionNumber Like "G1B*" Then
                Me.G1BTextBox.Text = ""
            ElseIf QuestionNumber Like "G1C*" Then
                Me.G1CTextBox.Text = ""
            ElseIf QuestionNumber Like "G1D*" Then
                Me.G1DTextBox.Text = ""
            ElseIf QuestionNumber Like "G1E*" Then
                Me.G1ETextBox.Text = ""
            ElseIf QuestionNumber Like "G2A*" Then
                Me.G2ATextBox.Text = ""
            ElseIf QuestionNumber Like "G2B*" Then
                Me.G2BTextBox.Text = ""
            ElseIf QuestionNumber Like "G2C*" Then
                Me.G2CTextBox.Text = ""
            ElseIf QuestionNumber Like "G2D*" Then
                Me.G2DTextBox.Text = ""
            ElseIf QuestionNumber Like "G2E*" Then
                Me.G2ETextBox.Text = ""
            ElseIf QuestionNumber Like "G2F*" Then
                ' G2 is the one General group that runs from A to F, six topics in all. Each has
                ' its own box here and its own key test in the save loop.
                Me.G2FTextBox.Text = ""
            ElseIf QuestionNumber Like "G3A*" Then
                Me.G3ATextBox.Text = ""
            ElseIf QuestionNumber Like "G3B*" Then
                Me.G3BTextBox.Text = ""
            ElseIf QuestionNumber Like "G3C*" Then
                Me.G3CTextBox.Text = ""
            ElseIf QuestionNumber Like "G4A*" Then
                ' G3 stops at C, so the next test is G4A. A number such as "G3D01" passes "G***",
                ' matches nothing in this chain and blanks no box.
                Me.G4ATextBox.Text = ""
            ElseIf QuestionNumber Like "G4B*" Then
                Me.G4BTextBox.Text = ""
            ElseIf QuestionNumber Like "G4C*" Then
                Me.G4CTextBox.Text = ""
            ElseIf QuestionNumber Like "G4D*" Then
                Me.G4DTextBox.Text = ""
            ElseIf QuestionNumber Like "G4E*" Then
                Me.G4ETextBox.Text = ""
            ElseIf QuestionNumber Like "G5A*" Then
                Me.G5ATextBox.Text = ""
            ElseIf QuestionNumber Like "G5B*" Then
                Me.G5BTextBox.Text = ""
            ElseIf QuestionNumber Like "G5C*" Then
                Me.G5CTextBox.Text = ""
            ElseIf QuestionNumber Like "G6A*" Then
                Me.G6ATextBox.Text = ""
            ElseIf QuestionNumber Like "G6B*" Then
                Me.G6BTextBox.Text = ""
            ElseIf QuestionNumber Like "G6C*" Then
                Me.G6CTextBox.Text = ""
            ElseIf QuestionNumber Like "G7A*" Then
                Me.G7ATextBox.Text = ""
            ElseIf QuestionNumber Like "G7B*" Then
                Me.G7BTextBox.Text = ""
            ElseIf QuestionNumber Like "G8A*" Then
                Me.G8ATextBox.Text = ""
            ElseIf QuestionNumber Like "G8B*" Then
                Me.G8BTextBox.Text = ""
            ElseIf QuestionNumber Like "G9A*" Then
                Me.G9ATextBox.Text = ""
            ElseIf QuestionNumber Like "G9B*" Then
                Me.G9BTextBox.Text = ""
            ElseIf QuestionNumber Like "G9C*" Then
                Me.G9CTextBox.Text = ""
            ElseIf QuestionNumber Like "G9D*" Then
                Me.G9DTextBox.Text = ""
            ElseIf QuestionNumber Like "G0A*" Then
                Me.G0ATextBox.Text = ""
            ElseIf QuestionNumber Like "G0B*" Then
                ' G0B is the last General test. "G0C01" or a bare "G" passes "G***" but blanks
                ' nothing here.
                Me.G0BTextBox.Text = ""
            End If
        ElseIf QuestionNumber Like "E***" Then
            ' The Extra level takes the same three steps as the other two: hide its question page,
            ' show its grades view, then set the title.
            HideExtraTestPage()
            ShowExtraGrades()
            Me.Text = "Ham Radio License Complete - Extra Section"
            ' E0 is tested after E9. So an Extra number such as "E0A03" goes through every earlier
            ' E test before the final "E0A*" branch matches.
            If QuestionNumber Like "E1A*" Then
                Me.E1ATextBox.Text = ""
            ElseIf QuestionNumber Like "E1B*" Then
                Me.E1BTextBox.Text = ""
            ElseIf QuestionNumber Like "E1C*" Then
                Me.E1CTextBox.Text = ""
            ElseIf QuestionNumber Like "E1D*" Then
                Me.E1DTextBox.Text = ""
            ElseIf QuestionNumber Like "E1E*" Then
                Me.E1ETextBox.Text = ""
            ElseIf QuestionNumber Like "E1F*" Then
                Me.E1FTextBox.Text = ""
            ElseIf QuestionNumber Like "E2A*" Then
                Me.E2ATextBox.Text = ""
            ElseIf QuestionNumber Like "E2B*" Then
                Me.E2BTextBox.Text = ""
            ElseIf QuestionNumber Like "E2C*" Then
                Me.E2CTextBox.Text = ""
            ElseIf QuestionNumber Like "E2D*" Then
                Me.E2DTextBox.Text = ""
            ElseIf QuestionNumber Like "E2E*" Then
                Me.E2ETextBox.Text = ""
            ElseIf QuestionNumber Like "E3A*" Then
                Me.E3ATextBox.Text = ""
            ElseIf QuestionNumber Like "E3B*" Then
                Me.E3BTextBox.Text = ""
            ElseIf QuestionNumber Like "E3C*" Then
                Me.E3CTextBox.Text = ""
            ElseIf QuestionNumber Like "E4A*" Then
                Me.E4ATextBox.Text = ""
            ElseIf QuestionNumber Like "E4B*" Then
                Me.E4BTextBox.Text = ""
            ElseIf QuestionNumber Like "E4C*" Then
                Me.E4CTextBox.Text = ""
            ElseIf QuestionNumber Like "E4D*" Then
                Me.E4DTextBox.Text = ""
            ElseIf QuestionNumber Like "E4E*" Then
                Me.E4ETextBox.Text = ""
            ElseIf QuestionNumber Like "E5A*" Then
                Me.E5ATextBox.Text = ""
            ElseIf QuestionNumber Like "E5B*" Then
                Me.E5BTextBox.Text = ""
            ElseIf QuestionNumber Like "E5C*" Then
                Me.E5CTextBox.Text = ""
            ElseIf QuestionNumber Like "E5D*" Then
                Me.E5DTextBox.Text = ""
            ElseIf QuestionNumber Like "E6A*" Then
                ' E6 runs from A to F, as E1 does. Each of its six boxes has a matching key test
                ' in the save loop.
                Me.E6ATextBox.Text = ""
            ElseIf QuestionNumber Like "E6B*" Then
                Me.E6BTextBox.Text = ""
            ElseIf QuestionNumber Like "E6C*" Then
                Me.E6CTextBox.Text = ""
            ElseIf QuestionNumber Like "E6D*" Then
                Me.E6DTextBox.Text = ""
            ElseIf QuestionNumber Like "E6E*" Then
                Me.E6ETextBox.Text = ""
            ElseIf QuestionNumber Like "E6F*" Then
                Me.E6FTextBox.Text = ""
            ElseIf QuestionNumber Like "E7A*" Then
                Me.E7ATextBox.Text = ""
            ElseIf QuestionNumber Like "E7B*" Then
                Me.E7BTextBox.Text = ""
            ElseIf QuestionNumber Like "E7C*" Then
                Me.E7CTextBox.Text = ""
            ElseIf QuestionNumber Like "E7D*" Then
                Me.E7DTextBox.Text = ""
            ElseIf QuestionNumber Like "E7E*" Then
                Me.E7ETextBox.Text = ""
            ElseIf QuestionNumber Like "E7F*" Then
                Me.E7FTextBox.Text = ""
            ElseIf QuestionNumber Like "E7G*" Then
                Me.E7GTextBox.Text = ""
            ElseIf QuestionNumber Like "E7H*" Then
                ' E7 and E9 each run from A to H, the longest groups in this chain. A number such
                ' as "E7J01" passes "E***" and falls through with nothing blanked.
                Me.E7HTextBox.Text = ""
            ElseIf QuestionNumber Like "E8A*" Then
                Me.E8ATextBox.Text = ""
            ElseIf QuestionNumber Like "E8B*" Then
                Me.E8BTextBox.Text = ""
            ElseIf QuestionNumber Like "E8C*" Then
                Me.E8CTextBox.Text = ""
            ElseIf QuestionNumber Like "E8D*" Then
                Me.E8DTextBox.Text = ""
            ElseIf QuestionNumber Like "E9A*" Then
                Me.E9ATextBox.Text = ""
            ElseIf QuestionNumber Like "E9B*" Then
                Me.E9BTextBox.Text = ""
            ElseIf QuestionNumber Like "E9C*" Then
                Me.E9CTextBox.Text = ""
            ElseIf QuestionNumber Like "E9D*" Then
                Me.E9DTextBox.Text = ""
            ElseIf QuestionNumber Like "E9E*" Then
                Me.E9ETextBox.Text = ""
            ElseIf QuestionNumber Like "E9F*" Then
                Me.E9FTextBox.Text = ""
            ElseIf QuestionNumber Like "E9G*" Then
                Me.E9GTextBox.Text = ""
            ElseIf QuestionNumber Like "E9H*" Then
                Me.E9HTextBox.Text = ""
            ElseIf QuestionNumber Like "E0A*" Then
                ' E0A is the only E0 topic handled. "E0B01" changes the view and title but blanks
                ' no box.
                Me.E0ATextBox.Text = ""
            End If
        End If
        ' The return-to-question button is hidden because this command has just left the question
        ' view.
        BackToQuestionButton.Visible = False
        ' SetProgramResolution runs after the level view and title are switched and before
        ' GetGrades. It sits outside the level If block, so it runs for every question number,
        ' including one that matched no level.
        SetProgramResolution()
        ' This runs after the topic box is blanked and before the loop copies the boxes into the
        ' file. Whatever the score boxes hold after this call is exactly what gets saved.
        GetGrades()
        ' MenuItem7 is enabled here and MenuItem17 just below. Enabled states are not among the
        ' values the save loop writes, which are only selected Checked states and score box text,
        ' so these states are not kept in the file.
        MenuItem7.Enabled = True
        ' The handler disables its own menu item, so this command cannot run again until other
        ' code enables it.
        MenuItem6.Enabled = False
        ' This runs even when the question number matched no level branch, because these menu
        ' steps come after the If block ends.
        MenuItem17.Enabled = True
        ' These locals are declared outside the Try but used only inside it. If an early step
        ' throws, the later ones stay Nothing, and the Catch reads none of them.
        Dim objAssembly As System.Reflection.Assembly
        Dim strPath As String
        Dim strDir As String
        ' Constructing a FileInfo does not require the file to exist. It is used here only to
        ' supply FullName to both Load and Save, so both use the same path.
        Dim objFileInfo As System.IO.FileInfo
        ' Save writes back the whole in-memory document. Every other section of the config file is
        ' therefore rewritten from the copy loaded here, not only appSettings.
        Dim xmlDoc As XmlDocument
        ' Any exception from here to End Try ends in a warning that the settings were not saved.
        ' The view, title, button and menu changes made above are not undone when saving fails.
        Try
            ' The folder comes from the location of the assembly that holds this code, not from
            ' the current working directory. Starting the process from a different folder does not
            ' change which file is read and written.
            objAssembly = System.Reflection.Assembly.GetExecutingAssembly
            ' Location is a full path that includes the file name. That is why the next step cuts
            ' it down to the folder.
            strPath = objAssembly.Location
            ' Only the folder of the running assembly is kept, and the config file name is joined
            ' to it.
            strDir = System.IO.Path.GetDirectoryName(strPath)
            ' The runtime reads app settings from a file named after the executable plus ".config"
            ' in the same folder. This fixed name only matches that file while the executable
            ' keeps this exact name. Otherwise the write goes to a file the program does not read
            ' at start-up, or Load fails because the file does not exist.
            objFileInfo = New System.IO.FileInfo(strDir & "\" & "Ham Radio License Complete.exe.config")
            ' A new XmlDocument is built on every call, so nothing from an earlier save carries
            ' over. Each call starts from the file's contents as they are on disk at that moment.
            xmlDoc = New XmlDocument
            ' Load throws if the file is missing or is not well-formed XML. The Catch below then
            ' warns the user, and no settings are written.
            xmlDoc.Load(objFileInfo.FullName)
            ' Node takes each child of appSettings in turn, including comment nodes. A comment
            ' node has no attribute collection, so the Select below must check Name before any
            ' attribute is read.
            Dim Node As XmlNode
            ' The string indexer returns the first child element with that name, or Nothing. If
            ' either configuration or appSettings is missing, the For Each throws and the Catch
            ' warns that nothing was saved. Only entries already in the file are updated and no new add
            ' elements are created, so a setting whose key is not in the file is never saved.
            For Each Node In xmlDoc("configuration")("appSettings")
                ' Node.Name is the element name, so the Select chooses by element type and not by
                ' setting key.
                Select Case Node.Name
                    ' Only add elements are examined. Comments, clear or remove elements and
                    ' anything else inside appSettings are skipped and saved back unchanged.
                    Case "add"
                        ' Each add element is checked against every key in turn, and the checks
                        ' never stop at the first match. If the file holds the same key twice,
                        ' both entries get the same value. An add element with no key attribute
                        ' makes GetNamedItem return Nothing, and reading Value then throws. That
                        ' ends the loop before Save, so nothing at all is written.
                        If Node.Attributes.GetNamedItem("key").Value = "MenuItem16.Checked" Then
                            ' Value is a String, so the Boolean Checked is converted implicitly
                            ' and stored as the text "True" or "False". A matched entry without a
                            ' value attribute throws here and aborts the save the same way a
                            ' missing key does.
                            Node.Attributes.GetNamedItem("value").Value = Me.MenuItem16.Checked
                        End If
                        ' Menu check states are saved under keys that spell out the menu item name
                        ' and property. Reading code has to use the same key text to restore them.
                        If Node.Attributes.GetNamedItem("key").Value = "MenuItem33.Checked" Then
                            ' With a "MenuItem33.Checked" entry in the file, a checked item is
                            ' stored as "True". These are separate If blocks, not ElseIf, so this
                            ' test still runs for an element that the MenuItem16 test has already
                            ' matched.
                            Node.Attributes.GetNamedItem("value").Value = Me.MenuItem33.Checked
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "MenuItem8.Checked" Then
                            ' There are 12 menu keys and 120 score keys, so each add element goes
                            ' through 132 separate comparisons. The key attribute is looked up
                            ' again for each one.
                            Node.Attributes.GetNamedItem("value").Value = Me.MenuItem8.Checked
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "MenuItem19.Checked" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.MenuItem19.Checked
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "MenuItem28.Checked" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.MenuItem28.Checked
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "MenuItem34.Checked" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.MenuItem34.Checked
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "MenuItem13.Checked" Then
                            ' Keys are compared with =, which under the default Option Compare
                            ' Binary is case-sensitive. An entry written as "menuitem13.checked"
                            ' in the file is not matched and keeps its old value.
                            Node.Attributes.GetNamedItem("value").Value = Me.MenuItem13.Checked
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "MenuItem11.Checked" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.MenuItem11.Checked
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "MenuItem5.Checked" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.MenuItem5.Checked
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "MenuItem23.Checked" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.MenuItem23.Checked
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "MenuItem22.Checked" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.MenuItem22.Checked
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "MenuItem21.Checked" Then
                            ' MenuItem21 is the last menu key. Every test runs for every element,
                            ' so the position of a key in this list does not affect which entries
                            ' get updated.
                            Node.Attributes.GetNamedItem("value").Value = Me.MenuItem21.Checked
                        End If
                        ' Score boxes are written as their raw text. The topic blanked above is
                        ' therefore stored as an empty value, and the other topics keep whatever
                        ' text their boxes show now.
                        If Node.Attributes.GetNamedItem("key").Value = "T1ATextBox.Text" Then
                            ' If the question number was "T1A12", T1ATextBox was blanked above and
                            ' then passed through GetGrades. Whatever text it holds now goes into
                            ' the entry with key "T1ATextBox.Text". If the box is still empty, the
                            ' file ends up with value="".
                            Node.Attributes.GetNamedItem("value").Value = Me.T1ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T1BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T1BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T1CTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T1CTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T1DTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T1DTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T2ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T2ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T2BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T2BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T2CTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T2CTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T2DTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T2DTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T3ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T3ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T3BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T3BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T3CTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T3CTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T3DTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T3DTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T4ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T4ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T4BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T4BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T4CTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T4CTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T4DTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T4DTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T4ETextBox.Text" Then
                            ' If the file has no add entry for this key, the T4E box text is
                            ' simply not stored and no error is raised. The same holds for every
                            ' key in this list.
                            Node.Attributes.GetNamedItem("value").Value = Me.T4ETextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T5ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T5ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T5BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T5BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T5CTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T5CTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T5DTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T5DTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T6ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T6ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T6BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T6BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T6CTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T6CTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T7ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T7ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T7BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T7BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T8ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T8ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T8BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T8BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T8CTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T8CTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T9ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T9ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T9BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T9BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T9CTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T9CTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T0ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T0ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T0BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.T0BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "T0CTextBox.Text" Then
                            ' T0C is the last Technician key. The Technician keys here match the
                            ' boxes the Technician branch can blank, one test per box.
                            Node.Attributes.GetNamedItem("value").Value = Me.T0CTextBox.Text
                        End If
                        ' General score keys follow the same pattern. Each one has to match an
                        ' existing add entry in the file, or that topic's score is not saved.
                        If Node.Attributes.GetNamedItem("key").Value = "G1ATextBox.Text" Then
                            ' A box that was not blanked is still written on this save. For
                            ' example, after a "G4C07" question, G1ATextBox's current text
                            ' replaces whatever value the file held before.
                            Node.Attributes.GetNamedItem("value").Value = Me.G1ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G1BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G1BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G1CTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G1CTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G1DTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G1DTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G1ETextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G1ETextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G2ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G2ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G2BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G2BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G2CTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G2CTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G2DTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G2DTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G2ETextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G2ETextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G2FTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G2FTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G3ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G3ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G3BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G3BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G3CTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G3CTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G4ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G4ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G4BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G4BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G4CTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G4CTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G4DTextBox.Text" Then
                            ' Continuing the "G4C07" example, this entry now receives an empty
                            ' string, because G4CTextBox was blanked earlier in this handler.
                            Node.Attributes.GetNamedItem("value").Value = Me.G4DTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G4ETextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G4ETextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G5ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G5ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G5BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G5BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G5CTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G5CTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G6ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G6ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G6BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G6BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G6CTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G6CTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G7ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G7ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G7BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G7BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G8ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G8ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G8BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G8BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G9ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G9ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G9BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G9BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G9CTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G9CTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G9DTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G9DTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G0ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.G0ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "G0BTextBox.Text" Then
                            ' G0B ends the General keys. The 35 General tests here match the 35
                            ' branches of the General chain one to one.
                            Node.Attributes.GetNamedItem("value").Value = Me.G0BTextBox.Text
                        End If
                        ' Extra score keys follow the same pattern. Each one has to match an
                        ' existing add entry in the file, or that topic's score is not saved.
                        If Node.Attributes.GetNamedItem("key").Value = "E1ATextBox.Text" Then
                            ' Extra keys are checked for every add element even when the question
                            ' was Technician or General. All three levels' scores are rewritten on
                            ' each save, not only the level being left.
                            Node.Attributes.GetNamedItem("value").Value = Me.E1ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E1BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E1BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E1CTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E1CTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E1DTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E1DTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E1ETextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E1ETextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E1FTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E1FTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E2ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E2ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E2BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E2BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E2CTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E2CTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E2DTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E2DTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E2ETextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E2ETextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E3ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E3ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E3BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E3BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E3CTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E3CTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E4ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E4ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E4BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E4BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E4CTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E4CTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E4DTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E4DTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E4ETextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E4ETextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E5ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E5ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E5BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E5BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E5CTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E5CTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E5DTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E5DTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E6ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E6ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E6BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E6BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E6CTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E6CTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E6DTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E6DTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E6ETextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E6ETextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E6FTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E6FTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E7ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E7ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E7BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E7BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E7CTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E7CTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E7DTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E7DTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E7ETextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E7ETextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E7FTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E7FTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E7GTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E7GTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E7HTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E7HTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E8ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E8ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E8BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E8BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E8CTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E8CTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E8DTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E8DTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E9ATextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E9ATextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E9BTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E9BTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E9CTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E9CTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E9DTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E9DTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E9ETextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E9ETextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E9FTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E9FTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E9GTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E9GTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E9HTextBox.Text" Then
                            Node.Attributes.GetNamedItem("value").Value = Me.E9HTextBox.Text
                        End If
                        If Node.Attributes.GetNamedItem("key").Value = "E0ATextBox.Text" Then
                            ' E0A is the last key test. The Select then ends and the loop goes on
                            ' to the next child of appSettings.
                            Node.Attributes.GetNamedItem("value").Value = Me.E0ATextBox.Text
                        End If
                End Select
            Next
            ' Save is reached only when loading and every node update succeeded, so an error
            ' earlier leaves the file on disk as it was. Save writes next to the executable. If
            ' that folder cannot be written to, the Catch warns the user and the new scores stay
            ' only in memory.
            xmlDoc.Save(objFileInfo.FullName)
        Catch ex As Exception
            ' Chr(13) & Chr(10) is a carriage return plus a line feed, so the exception message
            ' appears on its own line below the fixed text. MessageBox.Show is modal, so the
            ' handler waits here, and the final ClearQuestionCounter runs only after the user
            ' closes the box.
            MessageBox.Show("   The program could not save the grades and settings." & Chr(13) & Chr(10) & ex.Message, "Warning", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' This second call runs whether the save succeeded or not, because the Catch above lets
        ' execution continue here.
        ClearQuestionCounter()
    End Sub

End Class
