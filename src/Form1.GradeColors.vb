Imports System.Drawing.Printing
Imports System.IO.File
Imports Microsoft.Win32
Imports Microsoft.VisualBasic

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Recolours every topic button from the score text in its paired text box. Each pair shares a
    ''' name prefix, for example T1ATextBox drives T1AButton. The method only reads Text and only
    ''' writes BackColor, so calling it again with unchanged texts gives the same colours. Every
    ''' block runs the same four tests in the same order: exact "100", empty, below "90", not below
    ''' "90". A block added for a new topic must keep that order, for the reasons given in the first
    ''' block. Any exception ends the run at that point without a message. Buttons already handled
    ''' keep their new colour, and the rest keep whatever colour they had before.
    ''' </summary>
    Private Sub GetTextBoxColors()

        'Changes the back color of the buttons according to the scores in the text boxes. 

        Try

            ' The exact "100" test must stay ahead of the "< 90" test. Scores are compared as
            ' text, not as numbers, so "100" against "90" is decided by the first characters. "1"
            ' sorts before "9", so "100" < "90" is true, and without this test a perfect score
            ' would turn pink.
            If T1ATextBox.Text = "100" Then
                ' This uses the same colour as the 90-or-more branch, so a score of 100 reads as a
                ' pass, like 90 to 99.
                T1AButton.BackColor = Color.LightGreen
            ElseIf T1ATextBox.Text = "" Then
                ' The empty test must come before the "< 90" test. An empty string sorts before
                ' any non-empty string, so "" < "90" is true and a topic with no score would
                ' otherwise show pink. Color.Empty clears the button's own colour, so it shows its
                ' default background.
                T1AButton.BackColor = Color.Empty
            ElseIf T1ATextBox.Text < "90" Then
                ' This compares text, character by character. With "100" and "" handled above,
                ' whole numbers from 0 to 99 written without leading zeros or spaces land on the
                ' same side of 90 as they would numerically. For example, "89" is below because
                ' "8" sorts before "9". "9" is below because it is a shorter prefix of "90". "5"
                ' is below because "5" sorts before "9".
                T1AButton.BackColor = Color.LightPink
            ElseIf T1ATextBox.Text >= "90" Then
                ' This is reached for any non-empty text other than "100" that does not sort below
                ' "90". For example, "90" is equal, and "95" sorts after "90" because "5" follows
                ' "0". Since this is the exact complement of the branch above, every block sets
                ' its button to one of three states on every call.
                T1AButton.BackColor = Color.LightGreen
            End If

            ' The T1B block repeats the T1A tests with only the control names changed. Tracing
            ' "1000": it is not exactly "100" and not empty, and its first character "1" sorts
            ' before "9", so "1000" < "90" holds and T1BButton turns pink even though the number
            ' is above 90.
            If T1BTextBox.Text = "100" Then
                ' Only text equal to "100" character for character lands here. "100 " with a
                ' trailing space, " 100" with a leading space and "0100" all fail this test. Each
                ' then passes the "< 90" test, because it begins with a character that sorts
                ' before "9", so the button turns pink.
                T1BButton.BackColor = Color.LightGreen
            ElseIf T1BTextBox.Text = "" Then
                ' Empty here means a string of length zero. A box holding a single space is not
                ' empty: " " sorts before "9", so that box shows pink rather than the default
                ' background. A box holding "0" is a one-character score and goes pink too.
                T1BButton.BackColor = Color.Empty
            ElseIf T1BTextBox.Text < "90" Then
                ' Numbers above 100 that start with a digit below "9" also end here. "200" and
                ' "850" differ from "90" at the first character, and "2" and "8" sort before "9",
                ' so both turn T1BButton pink. Once the first characters differ, the length of the
                ' text plays no part.
                T1BButton.BackColor = Color.LightPink
            ElseIf T1BTextBox.Text >= "90" Then
                ' Any text that starts with "90" counts as not below, whatever follows it. "900"
                ' matches "90" for two characters and is longer, so it sorts after and T1BButton
                ' turns green, although nine hundred is outside 0 to 100. "90%" and "90 " take the
                ' same path.
                T1BButton.BackColor = Color.LightGreen
            End If

            ' Scores with a decimal part follow the same character rules. "89.5" starts with "8"
            ' and goes pink. "90.5" matches "90" for two characters and is longer, so it goes
            ' green. "99.9" differs at the second character, where "9" follows "0", so it goes
            ' green too.
            If T1CTextBox.Text = "100" Then
                T1CButton.BackColor = Color.LightGreen
            ElseIf T1CTextBox.Text = "" Then
                ' Assigning Color.Empty also replaces a green or pink set by an earlier call.
                ' Clearing the T1C box and running the method again therefore takes the button
                ' back to its default look. Without this branch, a cleared box would keep showing
                ' the colour of the score it last held.
                T1CButton.BackColor = Color.Empty
            ElseIf T1CTextBox.Text < "90" Then
                ' Any text whose first character is "0" ends here, because "0" sorts before "9"
                ' and the comparison stops at the first difference. A padded score such as "095"
                ' therefore shows pink, although ninety-five would pass as a number.
                T1CButton.BackColor = Color.LightPink
            ElseIf T1CTextBox.Text >= "90" Then
                ' The method never checks that the text is a number. A letter such as "A", or a
                ' word such as "abc", sorts after the digit "9". It therefore passes none of the
                ' first three tests and lands here, turning T1CButton green.
                T1CButton.BackColor = Color.LightGreen
            End If

            ' Among texts that start with "1", only the exact "100" turns green. "101", "150",
            ' "19" and "1" all differ from "90" at the first character, where "1" sorts before
            ' "9". T1DButton turns pink for each of them, whatever their numeric value.
            If T1DTextBox.Text = "100" Then
                T1DButton.BackColor = Color.LightGreen
            ElseIf T1DTextBox.Text = "" Then
                T1DButton.BackColor = Color.Empty
            ElseIf T1DTextBox.Text < "90" Then
                ' When the first character is "9", the second one decides. "91" to "99" have a
                ' digit after "0" there and are not below. "9 " with a trailing space has a space
                ' there, which sorts before "0", so it lands here and shows pink.
                T1DButton.BackColor = Color.LightPink
            ElseIf T1DTextBox.Text >= "90" Then
                ' A typo such as "9a" still passes. The first characters match, and the letter "a"
                ' sorts after the digit "0", so "9a" is not below "90" and T1DButton turns green,
                ' just as a real score in the nineties would.
                T1DButton.BackColor = Color.LightGreen
            End If

            ' Block order does not matter, because each block reads one text box and sets only its
            ' own button. That is why T2C can sit before T2A here.
            If T2CTextBox.Text = "100" Then
                ' This block reads only T2CTextBox and writes only T2CButton. When a block is
                ' copied for a new pair, all four tests and all four assignments must name the new
                ' controls. A single name left over gives one button the other pair's colour and
                ' leaves the new button unchanged.
                T2CButton.BackColor = Color.LightGreen
            ElseIf T2CTextBox.Text = "" Then
                T2CButton.BackColor = Color.Empty
            ElseIf T2CTextBox.Text < "90" Then
                ' Tracing "50": it is neither "100" nor empty, and "5" sorts before "9" at the
                ' first character, so "50" < "90" holds and T2CButton turns pink. "09" reaches the
                ' same branch by the same first-character rule.
                T2CButton.BackColor = Color.LightPink
            ElseIf T2CTextBox.Text >= "90" Then
                T2CButton.BackColor = Color.LightGreen
            End If

            ' The text is read afresh for each of the up to four tests. Nothing between the reads
            ' changes it, so all tests see the same string, and exactly one branch decides the
            ' colour of T2AButton on each call.
            If T2ATextBox.Text = "100" Then
                T2AButton.BackColor = Color.LightGreen
            ElseIf T2ATextBox.Text = "" Then
                T2AButton.BackColor = Color.Empty
            ElseIf T2ATextBox.Text < "90" Then
                T2AButton.BackColor = Color.LightPink
            ElseIf T2ATextBox.Text >= "90" Then
                T2AButton.BackColor = Color.LightGreen
            End If

            ' Tracing "91": it is neither "100" nor empty. Against "90" the first characters match
            ' and "1" sorts after "0", so it is not below, and the last test sends T2BButton to
            ' green.
            If T2BTextBox.Text = "100" Then
                T2BButton.BackColor = Color.LightGreen
            ElseIf T2BTextBox.Text = "" Then
                T2BButton.BackColor = Color.Empty
            ElseIf T2BTextBox.Text < "90" Then
                T2BButton.BackColor = Color.LightPink
            ElseIf T2BTextBox.Text >= "90" Then
                T2BButton.BackColor = Color.LightGreen
            End If

            ' Tracing "10": it is neither "100" nor empty, and "1" sorts before "9", so it is
            ' below "90" and T2DButton turns pink. Here text order and numeric order agree, since
            ' ten is also below ninety. They part only for texts such as "100" or "095".
            If T2DTextBox.Text = "100" Then
                T2DButton.BackColor = Color.LightGreen
            ElseIf T2DTextBox.Text = "" Then
                T2DButton.BackColor = Color.Empty
            ElseIf T2DTextBox.Text < "90" Then
                T2DButton.BackColor = Color.LightPink
            ElseIf T2DTextBox.Text >= "90" Then
                T2DButton.BackColor = Color.LightGreen
            End If

            If T3ATextBox.Text = "100" Then
                T3AButton.BackColor = Color.LightGreen
            ElseIf T3ATextBox.Text = "" Then
                T3AButton.BackColor = Color.Empty
            ElseIf T3ATextBox.Text < "90" Then
                T3AButton.BackColor = Color.LightPink
            ElseIf T3ATextBox.Text >= "90" Then
                T3AButton.BackColor = Color.LightGreen
            End If

            ' Tracing "89": it is neither "100" nor empty, and "8" sorts before "9" at the first
            ' character, so T3BButton turns pink. Among whole numbers written without leading
            ' zeros, "89" is the highest that goes pink and "90" the lowest that goes green.
            If T3BTextBox.Text = "100" Then
                T3BButton.BackColor = Color.LightGreen
            ElseIf T3BTextBox.Text = "" Then
                T3BButton.BackColor = Color.Empty
            ElseIf T3BTextBox.Text < "90" Then
                T3BButton.BackColor = Color.LightPink
            ElseIf T3BTextBox.Text >= "90" Then
                T3BButton.BackColor = Color.LightGreen
            End If

            If T3CTextBox.Text = "100" Then
                T3CButton.BackColor = Color.LightGreen
            ElseIf T3CTextBox.Text = "" Then
                T3CButton.BackColor = Color.Empty
            ElseIf T3CTextBox.Text < "90" Then
                T3CButton.BackColor = Color.LightPink
            ElseIf T3CTextBox.Text >= "90" Then
                T3CButton.BackColor = Color.LightGreen
            End If

            ' An empty box gets the neutral colour rather than pink, so on screen a missing score
            ' and a failing one stay apart. Color.Empty goes with "", and LightPink goes with a
            ' text such as "0" or "40".
            If T3DTextBox.Text = "100" Then
                T3DButton.BackColor = Color.LightGreen
            ElseIf T3DTextBox.Text = "" Then
                T3DButton.BackColor = Color.Empty
            ElseIf T3DTextBox.Text < "90" Then
                T3DButton.BackColor = Color.LightPink
            ElseIf T3DTextBox.Text >= "90" Then
                T3DButton.BackColor = Color.LightGreen
            End If

            ' Row 4 has five pairs, A to E, one more than each of rows 1 to 3. Nothing here loops
            ' over the pairs, so the buttons this method recolours are exactly those named in the
            ' blocks written out, one block per pair.
            If T4ATextBox.Text = "100" Then
                T4AButton.BackColor = Color.LightGreen
            ElseIf T4ATextBox.Text = "" Then
                T4AButton.BackColor = Color.Empty
            ElseIf T4ATextBox.Text < "90" Then
                T4AButton.BackColor = Color.LightPink
            ElseIf T4ATextBox.Text >= "90" Then
                ' Tracing "94.5": the first characters match, and at the second "4" sorts after
                ' "0". The text is therefore not below "90", and T4AButton turns green; the part
                ' after the decimal point is never reached.
                T4AButton.BackColor = Color.LightGreen
            End If

            If T4BTextBox.Text = "100" Then
                T4BButton.BackColor = Color.LightGreen
            ElseIf T4BTextBox.Text = "" Then
                T4BButton.BackColor = Color.Empty
            ElseIf T4BTextBox.Text < "90" Then
                T4BButton.BackColor = Color.LightPink
            ElseIf T4BTextBox.Text >= "90" Then
                T4BButton.BackColor = Color.LightGreen
            End If

            ' Equality is tested before ordering, so "100" never reaches the "< 90" comparison.
            ' That protection covers only the exact text. "100.0", "1e2" and "100%" are not equal
            ' to "100" and start with "1", so they turn T4CButton pink.
            If T4CTextBox.Text = "100" Then
                T4CButton.BackColor = Color.LightGreen
            ElseIf T4CTextBox.Text = "" Then
                T4CButton.BackColor = Color.Empty
            ElseIf T4CTextBox.Text < "90" Then
                T4CButton.BackColor = Color.LightPink
            ElseIf T4CTextBox.Text >= "90" Then
                T4CButton.BackColor = Color.LightGreen
            End If

            If T4DTextBox.Text = "100" Then
                T4DButton.BackColor = Color.LightGreen
            ElseIf T4DTextBox.Text = "" Then
                T4DButton.BackColor = Color.Empty
            ElseIf T4DTextBox.Text < "90" Then
                T4DButton.BackColor = Color.LightPink
            ElseIf T4DTextBox.Text >= "90" Then
                T4DButton.BackColor = Color.LightGreen
            End If

            ' Row 4 ends with T4E. The letters in a row are independent of each other: a pink T4E
            ' button says nothing about T4A to T4D, and an empty T4E box clears only T4EButton.
            If T4ETextBox.Text = "100" Then
                T4EButton.BackColor = Color.LightGreen
            ElseIf T4ETextBox.Text = "" Then
                T4EButton.BackColor = Color.Empty
            ElseIf T4ETextBox.Text < "90" Then
                T4EButton.BackColor = Color.LightPink
            ElseIf T4ETextBox.Text >= "90" Then
                T4EButton.BackColor = Color.LightGreen
            End If

            If T5ATextBox.Text = "100" Then
                T5AButton.BackColor = Color.LightGreen
            ElseIf T5ATextBox.Text = "" Then
                T5AButton.BackColor = Color.Empty
            ElseIf T5ATextBox.Text < "90" Then
                T5AButton.BackColor = Color.LightPink
            ElseIf T5ATextBox.Text >= "90" Then
                T5AButton.BackColor = Color.LightGreen
            End If

            ' Tracing "99": the first characters match, and at the second "9" sorts after "0", so
            ' "99" is not below "90". T5BButton turns green, as it does for each two-digit number
            ' from 90 to 99.
            If T5BTextBox.Text = "100" Then
                T5BButton.BackColor = Color.LightGreen
            ElseIf T5BTextBox.Text = "" Then
                T5BButton.BackColor = Color.Empty
            ElseIf T5BTextBox.Text < "90" Then
                T5BButton.BackColor = Color.LightPink
            ElseIf T5BTextBox.Text >= "90" Then
                T5BButton.BackColor = Color.LightGreen
            End If

            If T5CTextBox.Text = "100" Then
                T5CButton.BackColor = Color.LightGreen
            ElseIf T5CTextBox.Text = "" Then
                T5CButton.BackColor = Color.Empty
            ElseIf T5CTextBox.Text < "90" Then
                T5CButton.BackColor = Color.LightPink
            ElseIf T5CTextBox.Text >= "90" Then
                T5CButton.BackColor = Color.LightGreen
            End If

            If T5DTextBox.Text = "100" Then
                T5DButton.BackColor = Color.LightGreen
            ElseIf T5DTextBox.Text = "" Then
                T5DButton.BackColor = Color.Empty
            ElseIf T5DTextBox.Text < "90" Then
                T5DButton.BackColor = Color.LightPink
            ElseIf T5DTextBox.Text >= "90" Then
                T5DButton.BackColor = Color.LightGreen
            End If

            ' Rows 5 and 6 shrink to four and three pairs, T5A to T5D and T6A to T6C. A row's
            ' length is fixed only by how many blocks are written for it, since no block refers to
            ' any other.
            If T6ATextBox.Text = "100" Then
                T6AButton.BackColor = Color.LightGreen
            ElseIf T6ATextBox.Text = "" Then
                T6AButton.BackColor = Color.Empty
            ElseIf T6ATextBox.Text < "90" Then
                ' Tracing "100 percent": it is not equal to "100", and it is not empty. Its first
                ' character "1" sorts before "9", so it is below "90" and T6AButton turns pink.
                ' Only the bare text "100" gets the green of the first branch.
                T6AButton.BackColor = Color.LightPink
            ElseIf T6ATextBox.Text >= "90" Then
                T6AButton.BackColor = Color.LightGreen
            End If

            If T6BTextBox.Text = "100" Then
                T6BButton.BackColor = Color.LightGreen
            ElseIf T6BTextBox.Text = "" Then
                T6BButton.BackColor = Color.Empty
            ElseIf T6BTextBox.Text < "90" Then
                T6BButton.BackColor = Color.LightPink
            ElseIf T6BTextBox.Text >= "90" Then
                T6BButton.BackColor = Color.LightGreen
            End If

            If T6CTextBox.Text = "100" Then
                T6CButton.BackColor = Color.LightGreen
            ElseIf T6CTextBox.Text = "" Then
                T6CButton.BackColor = Color.Empty
            ElseIf T6CTextBox.Text < "90" Then
                T6CButton.BackColor = Color.LightPink
            ElseIf T6CTextBox.Text >= "90" Then
                T6CButton.BackColor = Color.LightGreen
            End If

            ' Row 7 has only two pairs, T7A and T7B. Tracing "70": it is neither "100" nor empty,
            ' and "7" sorts before "9" at the first character, so T7AButton turns pink, which
            ' matches seventy being below ninety.
            If T7ATextBox.Text = "100" Then
                T7AButton.BackColor = Color.LightGreen
            ElseIf T7ATextBox.Text = "" Then
                T7AButton.BackColor = Color.Empty
            ElseIf T7ATextBox.Text < "90" Then
                T7AButton.BackColor = Color.LightPink
            ElseIf T7ATextBox.Text >= "90" Then
                T7AButton.BackColor = Color.LightGreen
            End If

            If T7BTextBox.Text = "100" Then
                T7BButton.BackColor = Color.LightGreen
            ElseIf T7BTextBox.Text = "" Then
                T7BButton.BackColor = Color.Empty
            ElseIf T7BTextBox.Text < "90" Then
                T7BButton.BackColor = Color.LightPink
            ElseIf T7BTextBox.Text >= "90" Then
                T7BButton.BackColor = Color.LightGreen
            End If

            ' Rows 8 and 9 each have three pairs, A to C. Tracing "90 ": the text starts with "90"
            ' and is longer, so it is not below and T8AButton turns green. The trailing space does
            ' not change the outcome here, whereas "100 " fails the exact test and turns pink.
            If T8ATextBox.Text = "100" Then
                T8AButton.BackColor = Color.LightGreen
            ElseIf T8ATextBox.Text = "" Then
                T8AButton.BackColor = Color.Empty
            ElseIf T8ATextBox.Text < "90" Then
                T8AButton.BackColor = Color.LightPink
            ElseIf T8ATextBox.Text >= "90" Then
                T8AButton.BackColor = Color.LightGreen
            End If

            If T8BTextBox.Text = "100" Then
                T8BButton.BackColor = Color.LightGreen
            ElseIf T8BTextBox.Text = "" Then
                T8BButton.BackColor = Color.Empty
            ElseIf T8BTextBox.Text < "90" Then
                T8BButton.BackColor = Color.LightPink
            ElseIf T8BTextBox.Text >= "90" Then
                T8BButton.BackColor = Color.LightGreen
            End If

            If T8CTextBox.Text = "100" Then
                T8CButton.BackColor = Color.LightGreen
            ElseIf T8CTextBox.Text = "" Then
                T8CButton.BackColor = Color.Empty
            ElseIf T8CTextBox.Text < "90" Then
                T8CButton.BackColor = Color.LightPink
            ElseIf T8CTextBox.Text >= "90" Then
                T8CButton.BackColor = Color.LightGreen
            End If

            ' Tracing "0": it is neither "100" nor empty, and "0" sorts before "9", so T9AButton
            ' turns pink. A score of zero is therefore shown as failing, while only a text of
            ' length zero gets the neutral colour.
            If T9ATextBox.Text = "100" Then
                T9AButton.BackColor = Color.LightGreen
            ElseIf T9ATextBox.Text = "" Then
                T9AButton.BackColor = Color.Empty
            ElseIf T9ATextBox.Text < "90" Then
                T9AButton.BackColor = Color.LightPink
            ElseIf T9ATextBox.Text >= "90" Then
                T9AButton.BackColor = Color.LightGreen
            End If

            If T9BTextBox.Text = "100" Then
                T9BButton.BackColor = Color.LightGreen
            ElseIf T9BTextBox.Text = "" Then
                T9BButton.BackColor = Color.Empty
            ElseIf T9BTextBox.Text < "90" Then
                T9BButton.BackColor = Color.LightPink
            ElseIf T9BTextBox.Text >= "90" Then
                T9BButton.BackColor = Color.LightGreen
            End If

            If T9CTextBox.Text = "100" Then
                T9CButton.BackColor = Color.LightGreen
            ElseIf T9CTextBox.Text = "" Then
                T9CButton.BackColor = Color.Empty
            ElseIf T9CTextBox.Text < "90" Then
                T9CButton.BackColor = Color.LightPink
            ElseIf T9CTextBox.Text >= "90" Then
                T9CButton.BackColor = Color.LightGreen
            End If

            ' The T0 row follows T9, so within the T rows the digit 0 comes last rather than
            ' first. It holds three pairs, A to C, handled exactly like the rows above.
            If T0ATextBox.Text = "100" Then
                T0AButton.BackColor = Color.LightGreen
            ElseIf T0ATextBox.Text = "" Then
                T0AButton.BackColor = Color.Empty
            ElseIf T0ATextBox.Text < "90" Then
                T0AButton.BackColor = Color.LightPink
            ElseIf T0ATextBox.Text >= "90" Then
                T0AButton.BackColor = Color.LightGreen
            End If

            If T0BTextBox.Text = "100" Then
                T0BButton.BackColor = Color.LightGreen
            ElseIf T0BTextBox.Text = "" Then
                T0BButton.BackColor = Color.Empty
            ElseIf T0BTextBox.Text < "90" Then
                T0BButton.BackColor = Color.LightPink
            ElseIf T0BTextBox.Text >= "90" Then
                T0BButton.BackColor = Color.LightGreen
            End If

            ' Tracing "999": the first characters match, and "9" sorts after "0" at the second, so
            ' "999" is not below "90" and T0CButton turns green, although the number is well above
            ' 100. Texts above 100 go green or pink by their leading characters, not by their
            ' size.
            If T0CTextBox.Text = "100" Then
                T0CButton.BackColor = Color.LightGreen
            ElseIf T0CTextBox.Text = "" Then
                T0CButton.BackColor = Color.Empty
            ElseIf T0CTextBox.Text < "90" Then
                T0CButton.BackColor = Color.LightPink
            ElseIf T0CTextBox.Text >= "90" Then
                T0CButton.BackColor = Color.LightGreen
            End If

            ' The G blocks use the same tests and thresholds as the blocks above; only the control
            ' names change.
            If G1ATextBox.Text = "100" Then
                G1AButton.BackColor = Color.LightGreen
            ElseIf G1ATextBox.Text = "" Then
                ' An empty G1A box clears the button's colour, as in the T rows. The empty test
                ' matches only a zero-length string. A box whose text was deleted ends here, while
                ' a box left holding only spaces goes pink.
                G1AButton.BackColor = Color.Empty
            ElseIf G1ATextBox.Text < "90" Then
                ' Tracing "75" for G1A: it is neither "100" nor empty, and "7" sorts before "9",
                ' so the button turns pink. Each two-digit number from 10 to 89 goes pink the same
                ' way, since its first digit is lower than "9".
                G1AButton.BackColor = Color.LightPink
            ElseIf G1ATextBox.Text >= "90" Then
                G1AButton.BackColor = Color.LightGreen
            End If

            ' The G rows run from G1 to G9 and then G0, the same order as the T rows. G1 holds
            ' five pairs, A to E. Each block colours only the button that shares its text box's
            ' prefix.
            If G1BTextBox.Text = "100" Then
                G1BButton.BackColor = Color.LightGreen
            ElseIf G1BTextBox.Text = "" Then
                G1BButton.BackColor = Color.Empty
            ElseIf G1BTextBox.Text < "90" Then
                G1BButton.BackColor = Color.LightPink
            ElseIf G1BTextBox.Text >= "90" Then
                G1BButton.BackColor = Color.LightGreen
            End If

            If G1CTextBox.Text = "100" Then
                G1CButton.BackColor = Color.LightGreen
            ElseIf G1CTextBox.Text = "" Then
                G1CButton.BackColor = Color.Empty
            ElseIf G1CTextBox.Text < "90" Then
                G1CButton.BackColor = Color.LightPink
            ElseIf G1CTextBox.Text >= "90" Then
                G1CButton.BackColor = Color.LightGreen
            End If

            If G1DTextBox.Text = "100" Then
                G1DButton.BackColor = Color.LightGreen
            ElseIf G1DTextBox.Text = "" Then
                G1DButton.BackColor = Color.Empty
            ElseIf G1DTextBox.Text < "90" Then
                G1DButton.BackColor = Color.LightPink
            ElseIf G1DTextBox.Text >= "90" Then
                G1DButton.BackColor = Color.LightGreen
            End If

            If G1ETextBox.Text = "100" Then
                G1EButton.BackColor = Color.LightGreen
            ElseIf G1ETextBox.Text = "" Then
                G1EButton.BackColor = Color.Empty
            ElseIf G1ETextBox.Text < "90" Then
                G1EButton.BackColor = Color.LightPink
            ElseIf G1ETextBox.Text >= "90" Then
                G1EButton.BackColor = Color.LightGreen
            End If

            ' Row G2 has six pairs, A to F, the most in the G rows. Tracing "92" for G2A: the
            ' first characters match and "2" sorts after "0", so the text is not below "90" and
            ' the button turns green.
            If G2ATextBox.Text = "100" Then
                G2AButton.BackColor = Color.LightGreen
            ElseIf G2ATextBox.Text = "" Then
                G2AButton.BackColor = Color.Empty
            ElseIf G2ATextBox.Text < "90" Then
                G2AButton.BackColor = Color.LightPink
            ElseIf G2ATextBox.Text >= "90" Then
                G2AButton.BackColor = Color.LightGreen
            End If

            If G2BTextBox.Text = "100" Then
                G2BButton.BackColor = Color.LightGreen
            ElseIf G2BTextBox.Text = "" Then
                G2BButton.BackColor = Color.Empty
            ElseIf G2BTextBox.Text < "90" Then
                G2BButton.BackColor = Color.LightPink
            ElseIf G2BTextBox.Text >= "90" Then
                G2BButton.BackColor = Color.LightGreen
            End If

            If G2CTextBox.Text = "100" Then
                G2CButton.BackColor = Color.LightGreen
            ElseIf G2CTextBox.Text = "" Then
                G2CButton.BackColor = Color.Empty
            ElseIf G2CTextBox.Text < "90" Then
                ' Tracing "45" for G2C: it is neither "100" nor empty, and "4" sorts before "9" at
                ' the first character, so "45" < "90" holds and the button turns pink.
                G2CButton.BackColor = Color.LightPink
            ElseIf G2CTextBox.Text >= "90" Then
                G2CButton.BackColor = Color.LightGreen
            End If

            If G2DTextBox.Text = "100" Then
                G2DButton.BackColor = Color.LightGreen
            ElseIf G2DTextBox.Text = "" Then
                G2DButton.BackColor = Color.Empty
            ElseIf G2DTextBox.Text < "90" Then
                G2DButton.BackColor = Color.LightPink
            ElseIf G2DTextBox.Text >= "90" Then
                G2DButton.BackColor = Color.LightGreen
            End If

            If G2ETextBox.Text = "100" Then
                G2EButton.BackColor = Color.LightGreen
            ElseIf G2ETextBox.Text = "" Then
                G2EButton.BackColor = Color.Empty
            ElseIf G2ETextBox.Text < "90" Then
                G2EButton.BackColor = Color.LightPink
            ElseIf G2ETextBox.Text >= "90" Then
                G2EButton.BackColor = Color.LightGreen
            End If

            ' G2F ends row G2. Tracing "99.5": the first characters match, and at the second "9"
            ' sorts after "0". The text is therefore not below "90", and G2FButton turns green;
            ' the decimal part is never looked at.
            If G2FTextBox.Text = "100" Then
                G2FButton.BackColor = Color.LightGreen
            ElseIf G2FTextBox.Text = "" Then
                G2FButton.BackColor = Color.Empty
            ElseIf G2FTextBox.Text < "90" Then
                G2FButton.BackColor = Color.LightPink
            ElseIf G2FTextBox.Text >= "90" Then
                G2FButton.BackColor = Color.LightGreen
            End If

            If G3ATextBox.Text = "100" Then
                G3AButton.BackColor = Color.LightGreen
            ElseIf G3ATextBox.Text = "" Then
                G3AButton.BackColor = Color.Empty
            ElseIf G3ATextBox.Text < "90" Then
                G3AButton.BackColor = Color.LightPink
            ElseIf G3ATextBox.Text >= "90" Then
                G3AButton.BackColor = Color.LightGreen
            End If

            If G3BTextBox.Text = "100" Then
                G3BButton.BackColor = Color.LightGreen
            ElseIf G3BTextBox.Text = "" Then
                G3BButton.BackColor = Color.Empty
            ElseIf G3BTextBox.Text < "90" Then
                G3BButton.BackColor = Color.LightPink
            ElseIf G3BTextBox.Text >= "90" Then
                G3BButton.BackColor = Color.LightGreen
            End If

            If G3CTextBox.Text = "100" Then
                G3CButton.BackColor = Color.LightGreen
            ElseIf G3CTextBox.Text = "" Then
                G3CButton.BackColor = Color.Empty
            ElseIf G3CTextBox.Text < "90" Then
                G3CButton.BackColor = Color.LightPink
            ElseIf G3CTextBox.Text >= "90" Then
                G3CButton.BackColor = Color.LightGreen
            End If

            ' Row G4 has five pairs, A to E, after the three of G3. Tracing "80" for G4A: it is
            ' neither "100" nor empty, and "8" sorts before "9", so the button turns pink, as
            ' eighty is below ninety.
            If G4ATextBox.Text = "100" Then
                G4AButton.BackColor = Color.LightGreen
            ElseIf G4ATextBox.Text = "" Then
                G4AButton.BackColor = Color.Empty
            ElseIf G4ATextBox.Text < "90" Then
                G4AButton.BackColor = Color.LightPink
            ElseIf G4ATextBox.Text >= "90" Then
                G4AButton.BackColor = Color.LightGreen
            End If

            If G4BTextBox.Text = "100" Then
                G4BButton.BackColor = Color.LightGreen
            ElseIf G4BTextBox.Text = "" Then
                G4BButton.BackColor = Color.Empty
            ElseIf G4BTextBox.Text < "90" Then
                G4BButton.BackColor = Color.LightPink
            ElseIf G4BTextBox.Text >= "90" Then
                G4BButton.BackColor = Color.LightGreen
            End If

            If G4CTextBox.Text = "100" Then
                G4CButton.BackColor = Color.LightGreen
            ElseIf G4CTextBox.Text = "" Then
                G4CButton.BackColor = Color.Empty
            ElseIf G4CTextBox.Text < "90" Then
                G4CButton.BackColor = Color.LightPink
            ElseIf G4CTextBox.Text >= "90" Then
                G4CButton.BackColor = Color.LightGreen
            End If

            If G4DTextBox.Text = "100" Then
                G4DButton.BackColor = Color.LightGreen
            ElseIf G4DTextBox.Text = "" Then
                G4DButton.BackColor = Color.Empty
            ElseIf G4DTextBox.Text < "90" Then
                G4DButton.BackColor = Color.LightPink
            ElseIf G4DTextBox.Text >= "90" Then
                G4DButton.BackColor = Color.LightGreen
            End If

            If G4ETextBox.Text = "100" Then
                G4EButton.BackColor = Color.LightGreen
            ElseIf G4ETextBox.Text = "" Then
                G4EButton.BackColor = Color.Empty
            ElseIf G4ETextBox.Text < "90" Then
                G4EButton.BackColor = Color.LightPink
            ElseIf G4ETextBox.Text >= "90" Then
                G4EButton.BackColor = Color.LightGreen
            End If

            ' Rows G5 and G6 each have three pairs, A to C. Reading and writing never cross pairs:
            ' G5A's text box is read only by the G5A block, so changing one block cannot affect
            ' any other button.
            If G5ATextBox.Text = "100" Then
                G5AButton.BackColor = Color.LightGreen
            ElseIf G5ATextBox.Text = "" Then
                G5AButton.BackColor = Color.Empty
            ElseIf G5ATextBox.Text < "90" Then
                G5AButton.BackColor = Color.LightPink
            ElseIf G5ATextBox.Text >= "90" Then
                G5AButton.BackColor = Color.LightGreen
            End If

            If G5BTextBox.Text = "100" Then
                G5BButton.BackColor = Color.LightGreen
            ElseIf G5BTextBox.Text = "" Then
                G5BButton.BackColor = Color.Empty
            ElseIf G5BTextBox.Text < "90" Then
                G5BButton.BackColor = Color.LightPink
            ElseIf G5BTextBox.Text >= "90" Then
                G5BButton.BackColor = Color.LightGreen
            End If

            If G5CTextBox.Text = "100" Then
                G5CButton.BackColor = Color.LightGreen
            ElseIf G5CTextBox.Text = "" Then
                G5CButton.BackColor = Color.Empty
            ElseIf G5CTextBox.Text < "90" Then
                G5CButton.BackColor = Color.LightPink
            ElseIf G5CTextBox.Text >= "90" Then
                G5CButton.BackColor = Color.LightGreen
            End If

            If G6ATextBox.Text = "100" Then
                G6AButton.BackColor = Color.LightGreen
            ElseIf G6ATextBox.Text = "" Then
                G6AButton.BackColor = Color.Empty
            ElseIf G6ATextBox.Text < "90" Then
                G6AButton.BackColor = Color.LightPink
            ElseIf G6ATextBox.Text >= "90" Then
                G6AButton.BackColor = Color.LightGreen
            End If

            If G6BTextBox.Text = "100" Then
                G6BButton.BackColor = Color.LightGreen
            ElseIf G6BTextBox.Text = "" Then
                G6BButton.BackColor = Color.Empty
            ElseIf G6BTextBox.Text < "90" Then
                G6BButton.BackColor = Color.LightPink
            ElseIf G6BTextBox.Text >= "90" Then
                G6BButton.BackColor = Color.LightGreen
            End If

            If G6CTextBox.Text = "100" Then
                G6CButton.BackColor = Color.LightGreen
            ElseIf G6CTextBox.Text = "" Then
                G6CButton.BackColor = Color.Empty
            ElseIf G6CTextBox.Text < "90" Then
                G6CButton.BackColor = Color.LightPink
            ElseIf G6CTextBox.Text >= "90" Then
                G6CButton.BackColor = Color.LightGreen
            End If

            ' Rows G7 and G8 have two pairs each, A and B. Tracing "60" for G7A: it is neither
            ' "100" nor empty, and "6" sorts before "9", so the button turns pink. Tracing "96"
            ' instead: the "9" matches, then "6" follows "0", so the button turns green.
            If G7ATextBox.Text = "100" Then
                G7AButton.BackColor = Color.LightGreen
            ElseIf G7ATextBox.Text = "" Then
                G7AButton.BackColor = Color.Empty
            ElseIf G7ATextBox.Text < "90" Then
                G7AButton.BackColor = Color.LightPink
            ElseIf G7ATextBox.Text >= "90" Then
                G7AButton.BackColor = Color.LightGreen
            End If

            If G7BTextBox.Text = "100" Then
                G7BButton.BackColor = Color.LightGreen
            ElseIf G7BTextBox.Text = "" Then
                G7BButton.BackColor = Color.Empty
            ElseIf G7BTextBox.Text < "90" Then
                G7BButton.BackColor = Color.LightPink
            ElseIf G7BTextBox.Text >= "90" Then
                G7BButton.BackColor = Color.LightGreen
            End If

            If G8ATextBox.Text = "100" Then
                G8AButton.BackColor = Color.LightGreen
            ElseIf G8ATextBox.Text = "" Then
                G8AButton.BackColor = Color.Empty
            ElseIf G8ATextBox.Text < "90" Then
                G8AButton.BackColor = Color.LightPink
            ElseIf G8ATextBox.Text >= "90" Then
                G8AButton.BackColor = Color.LightGreen
            End If

            If G8BTextBox.Text = "100" Then
                G8BButton.BackColor = Color.LightGreen
            ElseIf G8BTextBox.Text = "" Then
                G8BButton.BackColor = Color.Empty
            ElseIf G8BTextBox.Text < "90" Then
                G8BButton.BackColor = Color.LightPink
            ElseIf G8BTextBox.Text >= "90" Then
                G8BButton.BackColor = Color.LightGreen
            End If

            ' Row G9 has four pairs, A to D. Each block in it sets its button on every call. When
            ' the method runs to the end, the colour shown therefore depends only on the current
            ' text, not on what the box held before.
            If G9ATextBox.Text = "100" Then
                G9AButton.BackColor = Color.LightGreen
            ElseIf G9ATextBox.Text = "" Then
                G9AButton.BackColor = Color.Empty
            ElseIf G9ATextBox.Text < "90" Then
                G9AButton.BackColor = Color.LightPink
            ElseIf G9ATextBox.Text >= "90" Then
                G9AButton.BackColor = Color.LightGreen
            End If

            If G9BTextBox.Text = "100" Then
                G9BButton.BackColor = Color.LightGreen
            ElseIf G9BTextBox.Text = "" Then
                G9BButton.BackColor = Color.Empty
            ElseIf G9BTextBox.Text < "90" Then
                G9BButton.BackColor = Color.LightPink
            ElseIf G9BTextBox.Text >= "90" Then
                G9BButton.BackColor = Color.LightGreen
            End If

            If G9CTextBox.Text = "100" Then
                G9CButton.BackColor = Color.LightGreen
            ElseIf G9CTextBox.Text = "" Then
                G9CButton.BackColor = Color.Empty
            ElseIf G9CTextBox.Text < "90" Then
                G9CButton.BackColor = Color.LightPink
            ElseIf G9CTextBox.Text >= "90" Then
                G9CButton.BackColor = Color.LightGreen
            End If

            If G9DTextBox.Text = "100" Then
                G9DButton.BackColor = Color.LightGreen
            ElseIf G9DTextBox.Text = "" Then
                G9DButton.BackColor = Color.Empty
            ElseIf G9DTextBox.Text < "90" Then
                G9DButton.BackColor = Color.LightPink
            ElseIf G9DTextBox.Text >= "90" Then
                G9DButton.BackColor = Color.LightGreen
            End If

            ' G0 follows G9, so within the G rows the digit 0 comes last, as in the T rows. It
            ' holds two pairs, A and B. Tracing "" here: the empty test matches, and G0AButton
            ' returns to its default background.
            If G0ATextBox.Text = "100" Then
                G0AButton.BackColor = Color.LightGreen
            ElseIf G0ATextBox.Text = "" Then
                G0AButton.BackColor = Color.Empty
            ElseIf G0ATextBox.Text < "90" Then
                G0AButton.BackColor = Color.LightPink
            ElseIf G0ATextBox.Text >= "90" Then
                G0AButton.BackColor = Color.LightGreen
            End If

            ' G0B is the last G pair, and the E rows follow. Tracing "091": the first character
            ' "0" sorts before "9", so the text is below "90" and G0BButton turns pink, even
            ' though ninety-one would pass as a number.
            If G0BTextBox.Text = "100" Then
                G0BButton.BackColor = Color.LightGreen
            ElseIf G0BTextBox.Text = "" Then
                G0BButton.BackColor = Color.Empty
            ElseIf G0BTextBox.Text < "90" Then
                G0BButton.BackColor = Color.LightPink
            ElseIf G0BTextBox.Text >= "90" Then
                G0BButton.BackColor = Color.LightGreen
            End If

            ' The E blocks use the same tests and thresholds as the blocks above; only the control
            ' names change.
            If E1ATextBox.Text = "100" Then
                E1AButton.BackColor = Color.LightGreen
            ElseIf E1ATextBox.Text = "" Then
                E1AButton.BackColor = Color.Empty
            ElseIf E1ATextBox.Text < "90" Then
                ' Pink in the E rows means the same as elsewhere: the text sorted before "90" and
                ' was neither "100" nor empty. For E1A, "85" is pink because "8" sorts before "9"
                ' at the first character.
                E1AButton.BackColor = Color.LightPink
            ElseIf E1ATextBox.Text >= "90" Then
                E1AButton.BackColor = Color.LightGreen
            End If

            ' Row E1 has six pairs, A to F. Tracing "990" for E1B: the first characters match, and
            ' at the second "9" sorts after "0". The text is therefore not below "90", and the
            ' button turns green.
            If E1BTextBox.Text = "100" Then
                E1BButton.BackColor = Color.LightGreen
            ElseIf E1BTextBox.Text = "" Then
                E1BButton.BackColor = Color.Empty
            ElseIf E1BTextBox.Text < "90" Then
                E1BButton.BackColor = Color.LightPink
            ElseIf E1BTextBox.Text >= "90" Then
                E1BButton.BackColor = Color.LightGreen
            End If

            If E1CTextBox.Text = "100" Then
                E1CButton.BackColor = Color.LightGreen
            ElseIf E1CTextBox.Text = "" Then
                E1CButton.BackColor = Color.Empty
            ElseIf E1CTextBox.Text < "90" Then
                E1CButton.BackColor = Color.LightPink
            ElseIf E1CTextBox.Text >= "90" Then
                E1CButton.BackColor = Color.LightGreen
            End If

            If E1DTextBox.Text = "100" Then
                E1DButton.BackColor = Color.LightGreen
            ElseIf E1DTextBox.Text = "" Then
                E1DButton.BackColor = Color.Empty
            ElseIf E1DTextBox.Text < "90" Then
                E1DButton.BackColor = Color.LightPink
            ElseIf E1DTextBox.Text >= "90" Then
                E1DButton.BackColor = Color.LightGreen
            End If

            If E1ETextBox.Text = "100" Then
                E1EButton.BackColor = Color.LightGreen
            ElseIf E1ETextBox.Text = "" Then
                E1EButton.BackColor = Color.Empty
            ElseIf E1ETextBox.Text < "90" Then
                E1EButton.BackColor = Color.LightPink
            ElseIf E1ETextBox.Text >= "90" Then
                E1EButton.BackColor = Color.LightGreen
            End If

            ' E1F ends row E1. Tracing " 95" with a leading space: it is neither "100" nor empty,
            ' and the space sorts before "9". The text is therefore below "90", and E1FButton
            ' turns pink, although the digits alone would give green.
            If E1FTextBox.Text = "100" Then
                E1FButton.BackColor = Color.LightGreen
            ElseIf E1FTextBox.Text = "" Then
                E1FButton.BackColor = Color.Empty
            ElseIf E1FTextBox.Text < "90" Then
                E1FButton.BackColor = Color.LightPink
            ElseIf E1FTextBox.Text >= "90" Then
                E1FButton.BackColor = Color.LightGreen
            End If

            If E2ATextBox.Text = "100" Then
                E2AButton.BackColor = Color.LightGreen
            ElseIf E2ATextBox.Text = "" Then
                E2AButton.BackColor = Color.Empty
            ElseIf E2ATextBox.Text < "90" Then
                E2AButton.BackColor = Color.LightPink
            ElseIf E2ATextBox.Text >= "90" Then
                E2AButton.BackColor = Color.LightGreen
            End If

            If E2BTextBox.Text = "100" Then
                E2BButton.BackColor = Color.LightGreen
            ElseIf E2BTextBox.Text = "" Then
                E2BButton.BackColor = Color.Empty
            ElseIf E2BTextBox.Text < "90" Then
                ' Tracing "20" for E2B: it is neither "100" nor empty, and "2" sorts before "9" at
                ' the first character, so the button turns pink.
                E2BButton.BackColor = Color.LightPink
            ElseIf E2BTextBox.Text >= "90" Then
                E2BButton.BackColor = Color.LightGreen
            End If

            If E2CTextBox.Text = "100" Then
                E2CButton.BackColor = Color.LightGreen
            ElseIf E2CTextBox.Text = "" Then
                E2CButton.BackColor = Color.Empty
            ElseIf E2CTextBox.Text < "90" Then
                E2CButton.BackColor = Color.LightPink
            ElseIf E2CTextBox.Text >= "90" Then
                E2CButton.BackColor = Color.LightGreen
            End If

            If E2DTextBox.Text = "100" Then
                E2DButton.BackColor = Color.LightGreen
            ElseIf E2DTextBox.Text = "" Then
                E2DButton.BackColor = Color.Empty
            ElseIf E2DTextBox.Text < "90" Then
                E2DButton.BackColor = Color.LightPink
            ElseIf E2DTextBox.Text >= "90" Then
                E2DButton.BackColor = Color.LightGreen
            End If

            If E2ETextBox.Text = "100" Then
                E2EButton.BackColor = Color.LightGreen
            ElseIf E2ETextBox.Text = "" Then
                E2EButton.BackColor = Color.Empty
            ElseIf E2ETextBox.Text < "90" Then
                E2EButton.BackColor = Color.LightPink
            ElseIf E2ETextBox.Text >= "90" Then
                E2EButton.BackColor = Color.LightGreen
            End If

            ' Row E2 has five pairs, A to E, and row E3 has three, A to C. Tracing "30" for E3A:
            ' "3" sorts before "9", so the text is below "90" and the button turns pink.
            If E3ATextBox.Text = "100" Then
                E3AButton.BackColor = Color.LightGreen
            ElseIf E3ATextBox.Text = "" Then
                E3AButton.BackColor = Color.Empty
            ElseIf E3ATextBox.Text < "90" Then
                E3AButton.BackColor = Color.LightPink
            ElseIf E3ATextBox.Text >= "90" Then
                E3AButton.BackColor = Color.LightGreen
            End If

            If E3BTextBox.Text = "100" Then
                E3BButton.BackColor = Color.LightGreen
            ElseIf E3BTextBox.Text = "" Then
                E3BButton.BackColor = Color.Empty
            ElseIf E3BTextBox.Text < "90" Then
                E3BButton.BackColor = Color.LightPink
            ElseIf E3BTextBox.Text >= "90" Then
                E3BButton.BackColor = Color.LightGreen
            End If

            If E3CTextBox.Text = "100" Then
                E3CButton.BackColor = Color.LightGreen
            ElseIf E3CTextBox.Text = "" Then
                E3CButton.BackColor = Color.Empty
            ElseIf E3CTextBox.Text < "90" Then
                E3CButton.BackColor = Color.LightPink
            ElseIf E3CTextBox.Text >= "90" Then
                E3CButton.BackColor = Color.LightGreen
            End If

            If E4ATextBox.Text = "100" Then
                E4AButton.BackColor = Color.LightGreen
            ElseIf E4ATextBox.Text = "" Then
                E4AButton.BackColor = Color.Empty
            ElseIf E4ATextBox.Text < "90" Then
                E4AButton.BackColor = Color.LightPink
            ElseIf E4ATextBox.Text >= "90" Then
                E4AButton.BackColor = Color.LightGreen
            End If

            If E4BTextBox.Text = "100" Then
                E4BButton.BackColor = Color.LightGreen
            ElseIf E4BTextBox.Text = "" Then
                E4BButton.BackColor = Color.Empty
            ElseIf E4BTextBox.Text < "90" Then
                E4BButton.BackColor = Color.LightPink
            ElseIf E4BTextBox.Text >= "90" Then
                E4BButton.BackColor = Color.LightGreen
            End If

            If E4CTextBox.Text = "100" Then
                E4CButton.BackColor = Color.LightGreen
            ElseIf E4CTextBox.Text = "" Then
                E4CButton.BackColor = Color.Empty
            ElseIf E4CTextBox.Text < "90" Then
                E4CButton.BackColor = Color.LightPink
            ElseIf E4CTextBox.Text >= "90" Then
                E4CButton.BackColor = Color.LightGreen
            End If

            If E4DTextBox.Text = "100" Then
                E4DButton.BackColor = Color.LightGreen
            ElseIf E4DTextBox.Text = "" Then
                E4DButton.BackColor = Color.Empty
            ElseIf E4DTextBox.Text < "90" Then
                E4DButton.BackColor = Color.LightPink
            ElseIf E4DTextBox.Text >= "90" Then
                E4DButton.BackColor = Color.LightGreen
            End If

            If E4ETextBox.Text = "100" Then
                E4EButton.BackColor = Color.LightGreen
            ElseIf E4ETextBox.Text = "" Then
                E4EButton.BackColor = Color.Empty
            ElseIf E4ETextBox.Text < "90" Then
                E4EButton.BackColor = Color.LightPink
            ElseIf E4ETextBox.Text >= "90" Then
                E4EButton.BackColor = Color.LightGreen
            End If

            ' Row E4 has five pairs and row E5 has four, A to D. Tracing "100" for E5A: only this
            ' exact text takes the first branch, so the button turns green before either ordering
            ' test runs.
            If E5ATextBox.Text = "100" Then
                E5AButton.BackColor = Color.LightGreen
            ElseIf E5ATextBox.Text = "" Then
                E5AButton.BackColor = Color.Empty
            ElseIf E5ATextBox.Text < "90" Then
                E5AButton.BackColor = Color.LightPink
            ElseIf E5ATextBox.Text >= "90" Then
                E5AButton.BackColor = Color.LightGreen
            End If

            If E5BTextBox.Text = "100" Then
                E5BButton.BackColor = Color.LightGreen
            ElseIf E5BTextBox.Text = "" Then
                E5BButton.BackColor = Color.Empty
            ElseIf E5BTextBox.Text < "90" Then
                E5BButton.BackColor = Color.LightPink
            ElseIf E5BTextBox.Text >= "90" Then
                E5BButton.BackColor = Color.LightGreen
            End If

            If E5CTextBox.Text = "100" Then
                E5CButton.BackColor = Color.LightGreen
            ElseIf E5CTextBox.Text = "" Then
                E5CButton.BackColor = Color.Empty
            ElseIf E5CTextBox.Text < "90" Then
                E5CButton.BackColor = Color.LightPink
            ElseIf E5CTextBox.Text >= "90" Then
                E5CButton.BackColor = Color.LightGreen
            End If

            If E5DTextBox.Text = "100" Then
                E5DButton.BackColor = Color.LightGreen
            ElseIf E5DTextBox.Text = "" Then
                E5DButton.BackColor = Color.Empty
            ElseIf E5DTextBox.Text < "90" Then
                E5DButton.BackColor = Color.LightPink
            ElseIf E5DTextBox.Text >= "90" Then
                E5DButton.BackColor = Color.LightGreen
            End If

            If E6ATextBox.Text = "100" Then
                E6AButton.BackColor = Color.LightGreen
            ElseIf E6ATextBox.Text = "" Then
                E6AButton.BackColor = Color.Empty
            ElseIf E6ATextBox.Text < "90" Then
                E6AButton.BackColor = Color.LightPink
            ElseIf E6ATextBox.Text >= "90" Then
                E6AButton.BackColor = Color.LightGreen
            End If

            If E6BTextBox.Text = "100" Then
                E6BButton.BackColor = Color.LightGreen
            ElseIf E6BTextBox.Text = "" Then
                E6BButton.BackColor = Color.Empty
            ElseIf E6BTextBox.Text < "90" Then
                E6BButton.BackColor = Color.LightPink
            ElseIf E6BTextBox.Text >= "90" Then
                E6BButton.BackColor = Color.LightGreen
            End If

            ' E6C sits in row E6, which has six pairs, A to F. Tracing "98": the first characters
            ' match, and "8" follows "0" at the second, so E6CButton turns green.
            If E6CTextBox.Text = "100" Then
                E6CButton.BackColor = Color.LightGreen
            ElseIf E6CTextBox.Text = "" Then
                E6CButton.BackColor = Color.Empty
            ElseIf E6CTextBox.Text < "90" Then
                E6CButton.BackColor = Color.LightPink
            ElseIf E6CTextBox.Text >= "90" Then
                E6CButton.BackColor = Color.LightGreen
            End If
            ' Tracing "10" for E6D: it is not "100", because equality needs every character to
            ' match and the lengths to agree. Its first character "1" then sorts before "9", so
            ' the button turns pink.
            If E6DTextBox.Text = "100" Then
                E6DButton.BackColor = Color.LightGreen
            ElseIf E6DTextBox.Text = "" Then
                E6DButton.BackColor = Color.Empty
            ElseIf E6DTextBox.Text < "90" Then
                E6DButton.BackColor = Color.LightPink
            ElseIf E6DTextBox.Text >= "90" Then
                E6DButton.BackColor = Color.LightGreen
            End If

            If E6ETextBox.Text = "100" Then
                E6EButton.BackColor = Color.LightGreen
            ElseIf E6ETextBox.Text = "" Then
                E6EButton.BackColor = Color.Empty
            ElseIf E6ETextBox.Text < "90" Then
                E6EButton.BackColor = Color.LightPink
            ElseIf E6ETextBox.Text >= "90" Then
                E6EButton.BackColor = Color.LightGreen
            End If

            If E6FTextBox.Text = "100" Then
                E6FButton.BackColor = Color.LightGreen
            ElseIf E6FTextBox.Text = "" Then
                E6FButton.BackColor = Color.Empty
            ElseIf E6FTextBox.Text < "90" Then
                E6FButton.BackColor = Color.LightPink
            ElseIf E6FTextBox.Text >= "90" Then
                E6FButton.BackColor = Color.LightGreen
            End If

            ' Row E7 has eight pairs, A to H, the most of any row here along with E9. Tracing
            ' "89": the first character "8" sorts before "9", so E7AButton turns pink.
            If E7ATextBox.Text = "100" Then
                E7AButton.BackColor = Color.LightGreen
            ElseIf E7ATextBox.Text = "" Then
                E7AButton.BackColor = Color.Empty
            ElseIf E7ATextBox.Text < "90" Then
                E7AButton.BackColor = Color.LightPink
            ElseIf E7ATextBox.Text >= "90" Then
                E7AButton.BackColor = Color.LightGreen
            End If

            If E7BTextBox.Text = "100" Then
                E7BButton.BackColor = Color.LightGreen
            ElseIf E7BTextBox.Text = "" Then
                E7BButton.BackColor = Color.Empty
            ElseIf E7BTextBox.Text < "90" Then
                E7BButton.BackColor = Color.LightPink
            ElseIf E7BTextBox.Text >= "90" Then
                E7BButton.BackColor = Color.LightGreen
            End If

            If E7CTextBox.Text = "100" Then
                E7CButton.BackColor = Color.LightGreen
            ElseIf E7CTextBox.Text = "" Then
                E7CButton.BackColor = Color.Empty
            ElseIf E7CTextBox.Text < "90" Then
                E7CButton.BackColor = Color.LightPink
            ElseIf E7CTextBox.Text >= "90" Then
                E7CButton.BackColor = Color.LightGreen
            End If

            If E7DTextBox.Text = "100" Then
                E7DButton.BackColor = Color.LightGreen
            ElseIf E7DTextBox.Text = "" Then
                E7DButton.BackColor = Color.Empty
            ElseIf E7DTextBox.Text < "90" Then
                E7DButton.BackColor = Color.LightPink
            ElseIf E7DTextBox.Text >= "90" Then
                E7DButton.BackColor = Color.LightGreen
            End If

            If E7ETextBox.Text = "100" Then
                E7EButton.BackColor = Color.LightGreen
            ElseIf E7ETextBox.Text = "" Then
                E7EButton.BackColor = Color.Empty
            ElseIf E7ETextBox.Text < "90" Then
                ' Tracing "7" for E7E: it is neither "100" nor empty, and "7" sorts before "9", so
                ' the button turns pink.
                E7EButton.BackColor = Color.LightPink
            ElseIf E7ETextBox.Text >= "90" Then
                E7EButton.BackColor = Color.LightGreen
            End If

            If E7FTextBox.Text = "100" Then
                E7FButton.BackColor = Color.LightGreen
            ElseIf E7FTextBox.Text = "" Then
                E7FButton.BackColor = Color.Empty
            ElseIf E7FTextBox.Text < "90" Then
                E7FButton.BackColor = Color.LightPink
            ElseIf E7FTextBox.Text >= "90" Then
                E7FButton.BackColor = Color.LightGreen
            End If

            If E7GTextBox.Text = "100" Then
                E7GButton.BackColor = Color.LightGreen
            ElseIf E7GTextBox.Text = "" Then
                E7GButton.BackColor = Color.Empty
            ElseIf E7GTextBox.Text < "90" Then
                E7GButton.BackColor = Color.LightPink
            ElseIf E7GTextBox.Text >= "90" Then
                E7GButton.BackColor = Color.LightGreen
            End If

            ' E7H ends row E7. Tracing "95%": the first characters match, and "5" sorts after "0"
            ' at the second, so the text is not below "90" and E7HButton turns green. The percent
            ' sign is never reached.
            If E7HTextBox.Text = "100" Then
                E7HButton.BackColor = Color.LightGreen
            ElseIf E7HTextBox.Text = "" Then
                E7HButton.BackColor = Color.Empty
            ElseIf E7HTextBox.Text < "90" Then
                E7HButton.BackColor = Color.LightPink
            ElseIf E7HTextBox.Text >= "90" Then
                E7HButton.BackColor = Color.LightGreen
            End If

            ' Row E8 has four pairs, A to D. Tracing "88" for E8A: it is neither "100" nor empty,
            ' and "8" sorts before "9", so the button turns pink.
            If E8ATextBox.Text = "100" Then
                E8AButton.BackColor = Color.LightGreen
            ElseIf E8ATextBox.Text = "" Then
                E8AButton.BackColor = Color.Empty
            ElseIf E8ATextBox.Text < "90" Then
                E8AButton.BackColor = Color.LightPink
            ElseIf E8ATextBox.Text >= "90" Then
                E8AButton.BackColor = Color.LightGreen
            End If

            If E8BTextBox.Text = "100" Then
                E8BButton.BackColor = Color.LightGreen
            ElseIf E8BTextBox.Text = "" Then
                E8BButton.BackColor = Color.Empty
            ElseIf E8BTextBox.Text < "90" Then
                E8BButton.BackColor = Color.LightPink
            ElseIf E8BTextBox.Text >= "90" Then
                E8BButton.BackColor = Color.LightGreen
            End If

            If E8CTextBox.Text = "100" Then
                E8CButton.BackColor = Color.LightGreen
            ElseIf E8CTextBox.Text = "" Then
                E8CButton.BackColor = Color.Empty
            ElseIf E8CTextBox.Text < "90" Then
                E8CButton.BackColor = Color.LightPink
            ElseIf E8CTextBox.Text >= "90" Then
                E8CButton.BackColor = Color.LightGreen
            End If

            If E8DTextBox.Text = "100" Then
                E8DButton.BackColor = Color.LightGreen
            ElseIf E8DTextBox.Text = "" Then
                E8DButton.BackColor = Color.Empty
            ElseIf E8DTextBox.Text < "90" Then
                E8DButton.BackColor = Color.LightPink
            ElseIf E8DTextBox.Text >= "90" Then
                E8DButton.BackColor = Color.LightGreen
            End If

            ' Row E9 has eight pairs, A to H, like E7. Tracing "N/A": it is neither "100" nor
            ' empty, and the letter "N" sorts after the digit "9". The text is therefore not below
            ' "90", and E9AButton turns green, the same colour a passing score gets.
            If E9ATextBox.Text = "100" Then
                E9AButton.BackColor = Color.LightGreen
            ElseIf E9ATextBox.Text = "" Then
                E9AButton.BackColor = Color.Empty
            ElseIf E9ATextBox.Text < "90" Then
                E9AButton.BackColor = Color.LightPink
            ElseIf E9ATextBox.Text >= "90" Then
                E9AButton.BackColor = Color.LightGreen
            End If

            If E9BTextBox.Text = "100" Then
                E9BButton.BackColor = Color.LightGreen
            ElseIf E9BTextBox.Text = "" Then
                E9BButton.BackColor = Color.Empty
            ElseIf E9BTextBox.Text < "90" Then
                E9BButton.BackColor = Color.LightPink
            ElseIf E9BTextBox.Text >= "90" Then
                E9BButton.BackColor = Color.LightGreen
            End If

            If E9CTextBox.Text = "100" Then
                E9CButton.BackColor = Color.LightGreen
            ElseIf E9CTextBox.Text = "" Then
                E9CButton.BackColor = Color.Empty
            ElseIf E9CTextBox.Text < "90" Then
                E9CButton.BackColor = Color.LightPink
            ElseIf E9CTextBox.Text >= "90" Then
                E9CButton.BackColor = Color.LightGreen
            End If

            If E9DTextBox.Text = "100" Then
                E9DButton.BackColor = Color.LightGreen
            ElseIf E9DTextBox.Text = "" Then
                E9DButton.BackColor = Color.Empty
            ElseIf E9DTextBox.Text < "90" Then
                E9DButton.BackColor = Color.LightPink
            ElseIf E9DTextBox.Text >= "90" Then
                E9DButton.BackColor = Color.LightGreen
            End If

            If E9ETextBox.Text = "100" Then
                E9EButton.BackColor = Color.LightGreen
            ElseIf E9ETextBox.Text = "" Then
                E9EButton.BackColor = Color.Empty
            ElseIf E9ETextBox.Text < "90" Then
                E9EButton.BackColor = Color.LightPink
            ElseIf E9ETextBox.Text >= "90" Then
                E9EButton.BackColor = Color.LightGreen
            End If

            If E9FTextBox.Text = "100" Then
                E9FButton.BackColor = Color.LightGreen
            ElseIf E9FTextBox.Text = "" Then
                E9FButton.BackColor = Color.Empty
            ElseIf E9FTextBox.Text < "90" Then
                E9FButton.BackColor = Color.LightPink
            ElseIf E9FTextBox.Text >= "90" Then
                E9FButton.BackColor = Color.LightGreen
            End If

            If E9GTextBox.Text = "100" Then
                E9GButton.BackColor = Color.LightGreen
            ElseIf E9GTextBox.Text = "" Then
                E9GButton.BackColor = Color.Empty
            ElseIf E9GTextBox.Text < "90" Then
                E9GButton.BackColor = Color.LightPink
            ElseIf E9GTextBox.Text >= "90" Then
                E9GButton.BackColor = Color.LightGreen
            End If

            ' E9H is the last pair of row E9. Tracing "1.00": it is not equal to "100", and its
            ' first character "1" sorts before "9", so E9HButton turns pink, although the number
            ' is one.
            If E9HTextBox.Text = "100" Then
                E9HButton.BackColor = Color.LightGreen
            ElseIf E9HTextBox.Text = "" Then
                E9HButton.BackColor = Color.Empty
            ElseIf E9HTextBox.Text < "90" Then
                E9HButton.BackColor = Color.LightPink
            ElseIf E9HTextBox.Text >= "90" Then
                E9HButton.BackColor = Color.LightGreen
            End If

            ' This is the last pair handled. A topic whose button and text box get no block here
            ' never changes colour from this method.
            If E0ATextBox.Text = "100" Then
                E0AButton.BackColor = Color.LightGreen
            ElseIf E0ATextBox.Text = "" Then
                ' Row E0 holds just one pair, E0A, the only row with a single pair. An empty E0A
                ' box gives E0AButton no colour of its own, which keeps a missing score visually
                ' apart from a failing one.
                E0AButton.BackColor = Color.Empty
            ElseIf E0ATextBox.Text < "90" Then
                ' Tracing "0" for E0A: it is neither "100" nor empty, and "0" sorts before "9", so
                ' the button turns pink.
                E0AButton.BackColor = Color.LightPink
            ElseIf E0ATextBox.Text >= "90" Then
                ' Tracing "97" for E0A: the first characters match, and at the second "7" sorts
                ' after "0". The text is therefore not below "90", and the button turns green.
                E0AButton.BackColor = Color.LightGreen
            End If


        Catch
        End Try
    End Sub

End Class
