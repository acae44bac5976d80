' Provides question navigation and a screen-dependent size menu for the form. The three move
' methods get the binding manager for "Table1" of DataSet11 and set its Position. Controls bound
' through the same BindingContext follow that position, and each move then calls QuestionCounter.
' MenuItemSelect reads the primary screen's working-area width and picks one width band. It shows,
' enables, orders and labels a set of menu items for that band, so the same item can carry a
' different size label on different screens.
Imports System.Math
Imports System.Media.SoundPlayer
Imports System.IO.Ports
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves one row back from the current position, then calls QuestionCounter so it runs after
    ''' the move.
    ''' </summary>
    Private Sub PreviousQuestion()

        Dim QItem As System.Windows.Forms.BindingManagerBase

        ' Get binding manager for datagrid.
        QItem = Me.BindingContext(DataSet11, "Table1")
        QItem.Position = QItem.Position - 1

        QuestionCounter()

    End Sub

    ''' <summary>
    ''' Count - 1 is the zero-based index of the final row, so a table of 20 rows lands on position
    ''' 19 before QuestionCounter runs.
    ''' </summary>
    Private Sub LastQuestion()

        Dim QItem As System.Windows.Forms.BindingManagerBase

        ' Get binding manager for last question
        QItem = Me.BindingContext(DataSet11, "Table1")
        QItem.Position = QItem.Count - 1

        QuestionCounter()

    End Sub

    ''' <summary>
    ''' Position 0 is the first row of "Table1". QuestionCounter is called after the move, as in the
    ''' other navigation methods.
    ''' </summary>
    Private Sub FirstQuestion()

        Dim QItem As System.Windows.Forms.BindingManagerBase

        ' Get binding manager for datagrid.
        QItem = Me.BindingContext(DataSet11, "Table1")
        QItem.Position = 0

        QuestionCounter()

    End Sub

    Private Sub MenuItemSelect()
        ' Any exception ends the method with nothing reported, and items already changed keep
        ' their new state.
        Try

            ' The working area leaves out the taskbar, so it can be narrower than the screen's
            ' full resolution.
            Dim TheWidth As Integer = Screen.PrimaryScreen.WorkingArea.Width

            ' Bands are tested from widest down and each ends with Return, so only one band's
            ' settings apply per call.
            If TheWidth >= 1920 Then

                ' Setting Index moves the item to that slot among its parent's items. Slots are
                ' filled in order from 1, so labels read from largest to smallest going down the
                ' menu.
                MenuItem33.Visible = True
                MenuItem33.Enabled = True
                MenuItem33.Index = 1
                MenuItem33.Text = "Largest"

                MenuItem16.Visible = True
                MenuItem16.Enabled = True
                MenuItem16.Index = 2
                MenuItem16.Text = "Large"

                MenuItem5.Visible = True
                MenuItem5.Enabled = True
                MenuItem5.Index = 3
                MenuItem5.Text = "Medium"

                MenuItem11.Visible = True
                MenuItem11.Enabled = True
                MenuItem11.Index = 4
                MenuItem11.Text = "Small"

                MenuItem13.Visible = True
                MenuItem13.Enabled = True
                MenuItem13.Index = 5
                MenuItem13.Text = "Smallest"

                Return

            End If

            ' This band and the 1360 to 1599 band set identical items. For example, a width of
            ' 1366 puts MenuItem34 "Largest" at slot 1, down to MenuItem11 "Smallest" at slot 5.
            If TheWidth >= 1600 And TheWidth < 1920 Then
                MenuItem34.Visible = True
                MenuItem34.Enabled = True
                MenuItem34.Index = 1
                MenuItem34.Text = "Largest"

                MenuItem33.Visible = True
                MenuItem33.Enabled = True
                MenuItem33.Index = 2
                MenuItem33.Text = "Large"

                MenuItem16.Visible = True
                MenuItem16.Enabled = True
                MenuItem16.Index = 3
                MenuItem16.Text = "Medium"

                MenuItem5.Visible = True
                MenuItem5.Enabled = True
                MenuItem5.Index = 4
                MenuItem5.Text = "Small"

                MenuItem11.Visible = True
                MenuItem11.Enabled = True
                MenuItem11.Index = 5
                MenuItem11.Text = "Smallest"

                Return

            End If

            If TheWidth >= 1360 And TheWidth < 1600 Then

                MenuItem34.Visible = True
                MenuItem34.Enabled = True
                MenuItem34.Index = 1
                MenuItem34.Text = "Largest"

                MenuItem33.Visible = True
                MenuItem33.Enabled = True
                MenuItem33.Index = 2
                MenuItem33.Text = "Large"

                MenuItem16.Visible = True
                MenuItem16.Enabled = True
                MenuItem16.Index = 3
                MenuItem16.Text = "Medium"

                MenuItem5.Visible = True
                MenuItem5.Enabled = True
                MenuItem5.Index = 4
                MenuItem5.Text = "Small"

                MenuItem11.Visible = True
                MenuItem11.Enabled = True
                MenuItem11.Index = 5
                MenuItem11.Text = "Smallest"

            Return

            End If

            ' A width of 1280 uses MenuItem33 through MenuItem13, so MenuItem33 reads "Largest"
            ' here but "Large" in the two bands above.
            If TheWidth > 1024 And TheWidth < 1360 Then

                MenuItem33.Visible = True
                MenuItem33.Enabled = True
                MenuItem33.Index = 1
                MenuItem33.Text = "Largest"

                MenuItem16.Visible = True
                MenuItem16.Enabled = True
                MenuItem16.Index = 2
                MenuItem16.Text = "Large"

                MenuItem5.Visible = True
                MenuItem5.Enabled = True
                MenuItem5.Index = 3
                MenuItem5.Text = "Medium"

                MenuItem11.Visible = True
                MenuItem11.Enabled = True
                MenuItem11.Index = 4
                MenuItem11.Text = "Small"

                MenuItem13.Visible = True
                MenuItem13.Enabled = True
                MenuItem13.Index = 5
                MenuItem13.Text = "Smallest"

                Return

            End If


            ' Only a width of exactly 1024 matches here, and it shifts the set down again to
            ' MenuItem16 through MenuItem21.
            If TheWidth = 1024 Then

                MenuItem16.Visible = True
                MenuItem16.Enabled = True
                MenuItem16.Index = 1
                MenuItem16.Text = "Largest"

                MenuItem5.Visible = True
                MenuItem5.Enabled = True
                MenuItem5.Index = 2
                MenuItem5.Text = "Large"

                MenuItem11.Visible = True
                MenuItem11.Enabled = True
                MenuItem11.Index = 3
                MenuItem11.Text = "Medium"

                MenuItem13.Visible = True
                MenuItem13.Enabled = True
                MenuItem13.Index = 4
                MenuItem13.Text = "Small"

                MenuItem21.Visible = True
                MenuItem21.Enabled = True
                MenuItem21.Index = 5
                MenuItem21.Text = "Smallest"

            Return

            End If

            ' Only three items are shown here, and the labels start at "Large". Widths below 800
            ' match no band and leave every item as it was.
            If TheWidth >= 800 And TheWidth < 1024 Then

                MenuItem13.Visible = True
                MenuItem13.Enabled = True
                MenuItem13.Index = 1
                MenuItem13.Text = "Large"

                MenuItem21.Visible = True
                MenuItem21.Enabled = True
                MenuItem21.Index = 2
                MenuItem21.Text = "Medium"

                MenuItem22.Visible = True
                MenuItem22.Enabled = True
                MenuItem22.Index = 3
                MenuItem22.Text = "Small"

            Return

            End If

        Catch
        End Try
    End Sub


End Class
