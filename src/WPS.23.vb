Imports Rhino
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.Math
Imports System.Security
Imports System.Net.Mail
Imports System.ServiceModel

Partial Public Class WPS
    Inherits System.Windows.Forms.Form
#Region "Functions"
    ''' <summary>
    ''' Handles ComboBox29's SelectedIndexChanged. It runs when the user picks an item and also when
    ''' code changes the selected index. Typing into the box without changing the index does not
    ''' raise it. Each block marks the fields needed for the chosen process number in GreenYellow.
    ''' It turns white and empties the fields that do not apply, and the closing pass turns filled
    ''' fields white. No block resets a field it does not name, so such a field keeps the color left
    ''' by an earlier selection.
    ''' </summary>
    Private Sub ComboBox29_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox29.SelectedIndexChanged

        ' The comparison is numeric: ComboBox29.Text is converted to a number before it is
        ' compared with 12, so a list item such as "012" would also match. And evaluates both
        ' sides, so this conversion runs even when RadioButton9 is unchecked, and every item the
        ' list can show has to read as a number. The blocks are separate If statements, not
        ' ElseIf. The tested values are all distinct, so at most one block runs per event, but
        ' each test converts Text again.
        If ComboBox29.Text = 12 And RadioButton9.Checked = True Then
            ' TextBox150 receives the text exactly as shown in ComboBox29, not the converted
            ' number. When RadioButton9 is unchecked or no block matches, TextBox150 keeps its
            ' previous text.
            TextBox150.Text = ComboBox29.Text
            ' Within a block each field is named once, so the order of the assignments does not
            ' change the result. The fields that are turned white and emptied are set last only
            ' for reading.
            TextBox4.BackColor = Drawing.Color.GreenYellow
            ' Block 12 marks 21 fields green: TextBox4, TextBox147 to TextBox149, TextBox151,
            ' TextBox153, TextBox155, TextBox157, TextBox158, TextBox161 and the run TextBox163 to
            ' TextBox173. The 15-type blocks also mark 21, with TextBox160 in place of TextBox151.
            ' The blocks from 131 to 138 mark 22 because they include both of those fields. 111
            ' and 142 mark 20: 111 includes neither field, and 142 leaves TextBox148 white.
            TextBox147.BackColor = Drawing.Color.GreenYellow
            ' TextBox148 is green here, but the closing pass checks it again. If it already holds
            ' text when 12 is chosen, it ends the event white, so the green shows only while it is
            ' empty.
            TextBox148.BackColor = Drawing.Color.GreenYellow
            ' TextBox147 and TextBox149 are green in all 18 blocks, 142 included, and the closing
            ' pass skips both. After a match, their color says nothing about whether they hold
            ' text.
            TextBox149.BackColor = Drawing.Color.GreenYellow
            ' The 12, 114, 121 and 131 to 138 blocks mark TextBox151 green. The 15, 111 and 141 to
            ' 147 blocks turn it white and clear it instead.
            TextBox151.BackColor = Drawing.Color.GreenYellow
            ' The green set skips TextBox150, TextBox152, TextBox154, TextBox156, TextBox159 and
            ' TextBox162. This handler sets no color on any of them, so their appearance does not
            ' follow the chosen process number.
            TextBox153.BackColor = Drawing.Color.GreenYellow
            TextBox155.BackColor = Drawing.Color.GreenYellow
            TextBox157.BackColor = Drawing.Color.GreenYellow
            TextBox158.BackColor = Drawing.Color.GreenYellow
            ' TextBox161 sits next to TextBox160 in the numbering, but it is green in all 18
            ' blocks, 111 and 142 included. It therefore plays no part in the choice between
            ' TextBox151 and TextBox160.
            TextBox161.BackColor = Drawing.Color.GreenYellow
            ' TextBox163 opens a run of eleven fields, up to TextBox173, that every block marks
            ' green and the closing pass also checks. Example: 12 is chosen and only TextBox165
            ' holds text, so TextBox165 ends white and the other ten fields of the run stay green.
            TextBox163.BackColor = Drawing.Color.GreenYellow
            TextBox164.BackColor = Drawing.Color.GreenYellow
            TextBox165.BackColor = Drawing.Color.GreenYellow
            TextBox166.BackColor = Drawing.Color.GreenYellow
            TextBox167.BackColor = Drawing.Color.GreenYellow
            TextBox168.BackColor = Drawing.Color.GreenYellow
            TextBox169.BackColor = Drawing.Color.GreenYellow
            TextBox170.BackColor = Drawing.Color.GreenYellow
            TextBox171.BackColor = Drawing.Color.GreenYellow
            TextBox172.BackColor = Drawing.Color.GreenYellow
            ' TextBox173 ends both lists: it is the last field each block marks green and the last
            ' field the closing pass checks.
            TextBox173.BackColor = Drawing.Color.GreenYellow
            ' With 12, TextBox160 does not apply, so it is turned white and emptied while
            ' TextBox151 stays green. 114 and 121 use the same split.
            TextBox160.BackColor = Drawing.Color.White
            ' Example: the user picks 15, types into TextBox160, then picks 12. In that second
            ' event TextBox150 changes from 15 to 12, TextBox151 turns green, and TextBox160 turns
            ' white and loses its typed text. TextBox4 and the other checked fields then turn
            ' white wherever they hold text.
            TextBox160.Clear()
        End If
        ' With 15 the roles are swapped relative to 12: TextBox160 is green and TextBox151 is
        ' turned white and emptied. 141, 143, 145, 146 and 147 follow the same pattern.
        If ComboBox29.Text = 15 And RadioButton9.Checked = True Then
            ' Each of the 18 blocks first copies the selection into TextBox150, and none of them
            ' sets its color. TextBox150 is the one field here whose text, not its color, follows
            ' the selection.
            TextBox150.Text = ComboBox29.Text
            TextBox4.BackColor = Drawing.Color.GreenYellow
            TextBox147.BackColor = Drawing.Color.GreenYellow
            TextBox148.BackColor = Drawing.Color.GreenYellow
            TextBox149.BackColor = Drawing.Color.GreenYellow
            ' To change which of TextBox151 and TextBox160 a process uses, move the green line for
            ' one field together with the white and Clear lines for the other. Moving only one of
            ' them can leave a field that this block does not color at all.
            TextBox153.BackColor = Drawing.Color.GreenYellow
            TextBox155.BackColor = Drawing.Color.GreenYellow
            TextBox157.BackColor = Drawing.Color.GreenYellow
            TextBox158.BackColor = Drawing.Color.GreenYellow
            ' TextBox160 is green here because 15 needs it, in place of TextBox151.
            TextBox160.BackColor = Drawing.Color.GreenYellow
            TextBox161.BackColor = Drawing.Color.GreenYellow
            TextBox163.BackColor = Drawing.Color.GreenYellow
            TextBox164.BackColor = Drawing.Color.GreenYellow
            TextBox165.BackColor = Drawing.Color.GreenYellow
            TextBox166.BackColor = Drawing.Color.GreenYellow
            TextBox167.BackColor = Drawing.Color.GreenYellow
            TextBox168.BackColor = Drawing.Color.GreenYellow
            TextBox169.BackColor = Drawing.Color.GreenYellow
            TextBox170.BackColor = Drawing.Color.GreenYellow
            TextBox171.BackColor = Drawing.Color.GreenYellow
            TextBox172.BackColor = Drawing.Color.GreenYellow
            TextBox173.BackColor = Drawing.Color.GreenYellow
            ' Clear discards whatever the user typed in TextBox151. Switching later to a process
            ' that needs it marks it green again but does not bring the text back.
            TextBox151.BackColor = Drawing.Color.White
            ' Example: with 131 chosen, the user types into TextBox151. Switching to 15 turns
            ' TextBox151 white and removes that text in the same event, while TextBox160 keeps
            ' whatever it held and turns green.
            TextBox151.Clear()
        End If
        ' 111 is the only value that turns both TextBox151 and TextBox160 white and empties both.
        ' It marks the rest of the set green.
        If ComboBox29.Text = 111 And RadioButton9.Checked = True Then
            ' The 20 green fields here are exactly the fields that the 12 and 15 blocks have in
            ' common.
            TextBox150.Text = ComboBox29.Text
            TextBox4.BackColor = Drawing.Color.GreenYellow
            TextBox147.BackColor = Drawing.Color.GreenYellow
            TextBox148.BackColor = Drawing.Color.GreenYellow
            TextBox149.BackColor = Drawing.Color.GreenYellow
            TextBox153.BackColor = Drawing.Color.GreenYellow
            TextBox155.BackColor = Drawing.Color.GreenYellow
            TextBox157.BackColor = Drawing.Color.GreenYellow
            TextBox158.BackColor = Drawing.Color.GreenYellow
            TextBox161.BackColor = Drawing.Color.GreenYellow
            TextBox163.BackColor = Drawing.Color.GreenYellow
            TextBox164.BackColor = Drawing.Color.GreenYellow
            TextBox165.BackColor = Drawing.Color.GreenYellow
            TextBox166.BackColor = Drawing.Color.GreenYellow
            TextBox167.BackColor = Drawing.Color.GreenYellow
            TextBox168.BackColor = Drawing.Color.GreenYellow
            TextBox169.BackColor = Drawing.Color.GreenYellow
            TextBox170.BackColor = Drawing.Color.GreenYellow
            TextBox171.BackColor = Drawing.Color.GreenYellow
            TextBox172.BackColor = Drawing.Color.GreenYellow
            TextBox173.BackColor = Drawing.Color.GreenYellow
            ' Setting white and calling Clear are independent, so either may come first. The
            ' closing pass never checks TextBox151 or TextBox160, so they stay white and empty
            ' after this block.
            TextBox151.BackColor = Drawing.Color.White
            ' Clearing TextBox151 under 111 discards any text entered while 12, 114, 121 or one of
            ' 131 to 138 was selected, as the 15-type blocks do.
            TextBox151.Clear()
            TextBox160.BackColor = Drawing.Color.White
            ' After 111, both fields are white and empty. Picking 131 next marks both green while
            ' they are still empty. Picking 12 marks only TextBox151 green and clears TextBox160
            ' again, which changes nothing because it is already empty.
            TextBox160.Clear()
        End If
        ' 114 repeats the 12 block field for field, as 121 does. Changing the field set of one of
        ' these three values means making the same edit in the other two if they are to stay
        ' alike.
        If ComboBox29.Text = 114 And RadioButton9.Checked = True Then
            TextBox150.Text = ComboBox29.Text
            TextBox4.BackColor = Drawing.Color.GreenYellow
            TextBox147.BackColor = Drawing.Color.GreenYellow
            TextBox148.BackColor = Drawing.Color.GreenYellow
            TextBox149.BackColor = Drawing.Color.GreenYellow
            TextBox151.BackColor = Drawing.Color.GreenYellow
            TextBox153.BackColor = Drawing.Color.GreenYellow
            TextBox155.BackColor = Drawing.Color.GreenYellow
            TextBox157.BackColor = Drawing.Color.GreenYellow
            TextBox158.BackColor = Drawing.Color.GreenYellow
            TextBox161.BackColor = Drawing.Color.GreenYellow
            TextBox163.BackColor = Drawing.Color.GreenYellow
            TextBox164.BackColor = Drawing.Color.GreenYellow
            TextBox165.BackColor = Drawing.Color.GreenYellow
            TextBox166.BackColor = Drawing.Color.GreenYellow
            TextBox167.BackColor = Drawing.Color.GreenYellow
            TextBox168.BackColor = Drawing.Color.GreenYellow
            TextBox169.BackColor = Drawing.Color.GreenYellow
            TextBox170.BackColor = Drawing.Color.GreenYellow
            TextBox171.BackColor = Drawing.Color.GreenYellow
            TextBox172.BackColor = Drawing.Color.GreenYellow
            TextBox173.BackColor = Drawing.Color.GreenYellow
            TextBox160.BackColor = Drawing.Color.White
            TextBox160.Clear()
        End If
        ' Same field set as 12 and 114: TextBox151 green, TextBox160 white and emptied.
        If ComboBox29.Text = 121 And RadioButton9.Checked = True Then
            ' 121 is handled like 12, so with the same field contents the two selections end in
            ' the same colors. Only TextBox150 shows which one was picked.
            TextBox150.Text = ComboBox29.Text
            TextBox4.BackColor = Drawing.Color.GreenYellow
            TextBox147.BackColor = Drawing.Color.GreenYellow
            TextBox148.BackColor = Drawing.Color.GreenYellow
            TextBox149.BackColor = Drawing.Color.GreenYellow
            TextBox151.BackColor = Drawing.Color.GreenYellow
            TextBox153.BackColor = Drawing.Color.GreenYellow
            TextBox155.BackColor = Drawing.Color.GreenYellow
            TextBox157.BackColor = Drawing.Color.GreenYellow
            TextBox158.BackColor = Drawing.Color.GreenYellow
            TextBox161.BackColor = Drawing.Color.GreenYellow
            TextBox163.BackColor = Drawing.Color.GreenYellow
            TextBox164.BackColor = Drawing.Color.GreenYellow
            TextBox165.BackColor = Drawing.Color.GreenYellow
            TextBox166.BackColor = Drawing.Color.GreenYellow
            TextBox167.BackColor = Drawing.Color.GreenYellow
            TextBox168.BackColor = Drawing.Color.GreenYellow
            TextBox169.BackColor = Drawing.Color.GreenYellow
            TextBox170.BackColor = Drawing.Color.GreenYellow
            TextBox171.BackColor = Drawing.Color.GreenYellow
            TextBox172.BackColor = Drawing.Color.GreenYellow
            TextBox173.BackColor = Drawing.Color.GreenYellow
            TextBox160.BackColor = Drawing.Color.White
            TextBox160.Clear()
        End If
        ' From 131 to 138 every field in the set is marked green and nothing is emptied. Text left
        ' in TextBox151 or TextBox160 by an earlier selection therefore stays. These blocks set
        ' the same fields.
        If ComboBox29.Text = 131 And RadioButton9.Checked = True Then
            ' 131 clears nothing, so this block only adds color. Text typed earlier in any field
            ' stays, and for the thirteen fields the closing pass checks, that text decides
            ' between green and white.
            TextBox150.Text = ComboBox29.Text
            TextBox4.BackColor = Drawing.Color.GreenYellow
            TextBox147.BackColor = Drawing.Color.GreenYellow
            TextBox148.BackColor = Drawing.Color.GreenYellow
            TextBox149.BackColor = Drawing.Color.GreenYellow
            TextBox151.BackColor = Drawing.Color.GreenYellow
            TextBox153.BackColor = Drawing.Color.GreenYellow
            TextBox155.BackColor = Drawing.Color.GreenYellow
            TextBox157.BackColor = Drawing.Color.GreenYellow
            TextBox158.BackColor = Drawing.Color.GreenYellow
            ' The 131 to 138 blocks are the only ones that mark TextBox151 and TextBox160 green
            ' together. Leaving this group clears TextBox160 for 12, 114 or 121, clears TextBox151
            ' for 15 or 141 to 147, and clears both for 111.
            TextBox160.BackColor = Drawing.Color.GreenYellow
            TextBox161.BackColor = Drawing.Color.GreenYellow
            TextBox163.BackColor = Drawing.Color.GreenYellow
            TextBox164.BackColor = Drawing.Color.GreenYellow
            TextBox165.BackColor = Drawing.Color.GreenYellow
            TextBox166.BackColor = Drawing.Color.GreenYellow
            TextBox167.BackColor = Drawing.Color.GreenYellow
            TextBox168.BackColor = Drawing.Color.GreenYellow
            TextBox169.BackColor = Drawing.Color.GreenYellow
            TextBox170.BackColor = Drawing.Color.GreenYellow
            TextBox171.BackColor = Drawing.Color.GreenYellow
            TextBox172.BackColor = Drawing.Color.GreenYellow
            TextBox173.BackColor = Drawing.Color.GreenYellow
        End If
        ' 132 repeats 131 field for field, as 133 and 135 to 138 do. An edit to the all-green set
        ' has to be made in all seven blocks to keep them alike.
        If ComboBox29.Text = 132 And RadioButton9.Checked = True Then
            TextBox150.Text = ComboBox29.Text
            TextBox4.BackColor = Drawing.Color.GreenYellow
            TextBox147.BackColor = Drawing.Color.GreenYellow
            TextBox148.BackColor = Drawing.Color.GreenYellow
            TextBox149.BackColor = Drawing.Color.GreenYellow
            TextBox151.BackColor = Drawing.Color.GreenYellow
            TextBox153.BackColor = Drawing.Color.GreenYellow
            TextBox155.BackColor = Drawing.Color.GreenYellow
            TextBox157.BackColor = Drawing.Color.GreenYellow
            TextBox158.BackColor = Drawing.Color.GreenYellow
            TextBox160.BackColor = Drawing.Color.GreenYellow
            TextBox161.BackColor = Drawing.Color.GreenYellow
            TextBox163.BackColor = Drawing.Color.GreenYellow
            TextBox164.BackColor = Drawing.Color.GreenYellow
            TextBox165.BackColor = Drawing.Color.GreenYellow
            TextBox166.BackColor = Drawing.Color.GreenYellow
            TextBox167.BackColor = Drawing.Color.GreenYellow
            TextBox168.BackColor = Drawing.Color.GreenYellow
            TextBox169.BackColor = Drawing.Color.GreenYellow
            TextBox170.BackColor = Drawing.Color.GreenYellow
            TextBox171.BackColor = Drawing.Color.GreenYellow
            TextBox172.BackColor = Drawing.Color.GreenYellow
            ' The all-green blocks clear nothing, so switching among 131 to 138 changes only
            ' TextBox150. It also recolors, through the closing pass, any checked field whose text
            ' changed since the previous event: a newly filled field turns white and a newly
            ' emptied one turns green.
            TextBox173.BackColor = Drawing.Color.GreenYellow
        End If
        If ComboBox29.Text = 133 And RadioButton9.Checked = True Then
            TextBox150.Text = ComboBox29.Text
            TextBox4.BackColor = Drawing.Color.GreenYellow
            TextBox147.BackColor = Drawing.Color.GreenYellow
            TextBox148.BackColor = Drawing.Color.GreenYellow
            TextBox149.BackColor = Drawing.Color.GreenYellow
            TextBox151.BackColor = Drawing.Color.GreenYellow
            TextBox153.BackColor = Drawing.Color.GreenYellow
            TextBox155.BackColor = Drawing.Color.GreenYellow
            TextBox157.BackColor = Drawing.Color.GreenYellow
            TextBox158.BackColor = Drawing.Color.GreenYellow
            TextBox160.BackColor = Drawing.Color.GreenYellow
            TextBox161.BackColor = Drawing.Color.GreenYellow
            TextBox163.BackColor = Drawing.Color.GreenYellow
            TextBox164.BackColor = Drawing.Color.GreenYellow
            TextBox165.BackColor = Drawing.Color.GreenYellow
            TextBox166.BackColor = Drawing.Color.GreenYellow
            TextBox167.BackColor = Drawing.Color.GreenYellow
            TextBox168.BackColor = Drawing.Color.GreenYellow
            TextBox169.BackColor = Drawing.Color.GreenYellow
            TextBox170.BackColor = Drawing.Color.GreenYellow
            TextBox171.BackColor = Drawing.Color.GreenYellow
            TextBox172.BackColor = Drawing.Color.GreenYellow
            ' No block tests 134. With that text, or any number not tested here such as 13 or 139,
            ' every block is skipped and only the closing pass runs. Empty fields then keep
            ' whatever color the previous selection gave them, and no field is emptied.
            TextBox173.BackColor = Drawing.Color.GreenYellow
        End If
        ' 135 marks the same fields green as the other blocks from 131 to 138.
        If ComboBox29.Text = 135 And RadioButton9.Checked = True Then
            TextBox150.Text = ComboBox29.Text
            TextBox4.BackColor = Drawing.Color.GreenYellow
            TextBox147.BackColor = Drawing.Color.GreenYellow
            TextBox148.BackColor = Drawing.Color.GreenYellow
            TextBox149.BackColor = Drawing.Color.GreenYellow
            TextBox151.BackColor = Drawing.Color.GreenYellow
            TextBox153.BackColor = Drawing.Color.GreenYellow
            TextBox155.BackColor = Drawing.Color.GreenYellow
            TextBox157.BackColor = Drawing.Color.GreenYellow
            TextBox158.BackColor = Drawing.Color.GreenYellow
            TextBox160.BackColor = Drawing.Color.GreenYellow
            TextBox161.BackColor = Drawing.Color.GreenYellow
            TextBox163.BackColor = Drawing.Color.GreenYellow
            TextBox164.BackColor = Drawing.Color.GreenYellow
            TextBox165.BackColor = Drawing.Color.GreenYellow
            TextBox166.BackColor = Drawing.Color.GreenYellow
            TextBox167.BackColor = Drawing.Color.GreenYellow
            TextBox168.BackColor = Drawing.Color.GreenYellow
            TextBox169.BackColor = Drawing.Color.GreenYellow
            TextBox170.BackColor = Drawing.Color.GreenYellow
            TextBox171.BackColor = Drawing.Color.GreenYellow
            TextBox172.BackColor = Drawing.Color.GreenYellow
            TextBox173.BackColor = Drawing.Color.GreenYellow
        End If
        ' 136 gives the same result as 131: with identical field contents, choosing either ends in
        ' the same colors.
        If ComboBox29.Text = 136 And RadioButton9.Checked = True Then
            TextBox150.Text = ComboBox29.Text
            TextBox4.BackColor = Drawing.Color.GreenYellow
            TextBox147.BackColor = Drawing.Color.GreenYellow
            TextBox148.BackColor = Drawing.Color.GreenYellow
            TextBox149.BackColor = Drawing.Color.GreenYellow
            TextBox151.BackColor = Drawing.Color.GreenYellow
            TextBox153.BackColor = Drawing.Color.GreenYellow
            TextBox155.BackColor = Drawing.Color.GreenYellow
            TextBox157.BackColor = Drawing.Color.GreenYellow
            TextBox158.BackColor = Drawing.Color.GreenYellow
            TextBox160.BackColor = Drawing.Color.GreenYellow
            TextBox161.BackColor = Drawing.Color.GreenYellow
            TextBox163.BackColor = Drawing.Color.GreenYellow
            TextBox164.BackColor = Drawing.Color.GreenYellow
            TextBox165.BackColor = Drawing.Color.GreenYellow
            TextBox166.BackColor = Drawing.Color.GreenYellow
            TextBox167.BackColor = Drawing.Color.GreenYellow
            TextBox168.BackColor = Drawing.Color.GreenYellow
            TextBox169.BackColor = Drawing.Color.GreenYellow
            TextBox170.BackColor = Drawing.Color.GreenYellow
            TextBox171.BackColor = Drawing.Color.GreenYellow
            TextBox172.BackColor = Drawing.Color.GreenYellow
            TextBox173.BackColor = Drawing.Color.GreenYellow
        End If
        If ComboBox29.Text = 137 And RadioButton9.Checked = True Then
            TextBox150.Text = ComboBox29.Text
            TextBox4.BackColor = Drawing.Color.GreenYellow
            TextBox147.BackColor = Drawing.Color.GreenYellow
            TextBox148.BackColor = Drawing.Color.GreenYellow
            TextBox149.BackColor = Drawing.Color.GreenYellow
            TextBox151.BackColor = Drawing.Color.GreenYellow
            TextBox153.BackColor = Drawing.Color.GreenYellow
            TextBox155.BackColor = Drawing.Color.GreenYellow
            TextBox157.BackColor = Drawing.Color.GreenYellow
            TextBox158.BackColor = Drawing.Color.GreenYellow
            TextBox160.BackColor = Drawing.Color.GreenYellow
            TextBox161.BackColor = Drawing.Color.GreenYellow
            TextBox163.BackColor = Drawing.Color.GreenYellow
            TextBox164.BackColor = Drawing.Color.GreenYellow
            TextBox165.BackColor = Drawing.Color.GreenYellow
            TextBox166.BackColor = Drawing.Color.GreenYellow
            TextBox167.BackColor = Drawing.Color.GreenYellow
            TextBox168.BackColor = Drawing.Color.GreenYellow
            TextBox169.BackColor = Drawing.Color.GreenYellow
            TextBox170.BackColor = Drawing.Color.GreenYellow
            TextBox171.BackColor = Drawing.Color.GreenYellow
            TextBox172.BackColor = Drawing.Color.GreenYellow
            TextBox173.BackColor = Drawing.Color.GreenYellow
        End If
        If ComboBox29.Text = 138 And RadioButton9.Checked = True Then
            TextBox150.Text = ComboBox29.Text
            TextBox4.BackColor = Drawing.Color.GreenYellow
            TextBox147.BackColor = Drawing.Color.GreenYellow
            TextBox148.BackColor = Drawing.Color.GreenYellow
            TextBox149.BackColor = Drawing.Color.GreenYellow
            TextBox151.BackColor = Drawing.Color.GreenYellow
            TextBox153.BackColor = Drawing.Color.GreenYellow
            TextBox155.BackColor = Drawing.Color.GreenYellow
            TextBox157.BackColor = Drawing.Color.GreenYellow
            TextBox158.BackColor = Drawing.Color.GreenYellow
            TextBox160.BackColor = Drawing.Color.GreenYellow
            TextBox161.BackColor = Drawing.Color.GreenYellow
            TextBox163.BackColor = Drawing.Color.GreenYellow
            TextBox164.BackColor = Drawing.Color.GreenYellow
            TextBox165.BackColor = Drawing.Color.GreenYellow
            TextBox166.BackColor = Drawing.Color.GreenYellow
            TextBox167.BackColor = Drawing.Color.GreenYellow
            TextBox168.BackColor = Drawing.Color.GreenYellow
            TextBox169.BackColor = Drawing.Color.GreenYellow
            TextBox170.BackColor = Drawing.Color.GreenYellow
            TextBox171.BackColor = Drawing.Color.GreenYellow
            TextBox172.BackColor = Drawing.Color.GreenYellow
            ' 138 is the highest value in the all-green group. The next value tested is 141, which
            ' clears TextBox151.
            TextBox173.BackColor = Drawing.Color.GreenYellow
        End If
        ' Same field set as 15: TextBox160 green, TextBox151 white and emptied.
        If ComboBox29.Text = 141 And RadioButton9.Checked = True Then
            ' With 15 included, the blocks for 141, 142, 143, 145, 146 and 147 make seven values
            ' that clear TextBox151. That equals the seven values from 131 to 138 that clear
            ' nothing.
            TextBox150.Text = ComboBox29.Text
            TextBox4.BackColor = Drawing.Color.GreenYellow
            TextBox147.BackColor = Drawing.Color.GreenYellow
            TextBox148.BackColor = Drawing.Color.GreenYellow
            TextBox149.BackColor = Drawing.Color.GreenYellow
            TextBox153.BackColor = Drawing.Color.GreenYellow
            TextBox155.BackColor = Drawing.Color.GreenYellow
            TextBox157.BackColor = Drawing.Color.GreenYellow
            TextBox158.BackColor = Drawing.Color.GreenYellow
            TextBox160.BackColor = Drawing.Color.GreenYellow
            TextBox161.BackColor = Drawing.Color.GreenYellow
            TextBox163.BackColor = Drawing.Color.GreenYellow
            TextBox164.BackColor = Drawing.Color.GreenYellow
            TextBox165.BackColor = Drawing.Color.GreenYellow
            TextBox166.BackColor = Drawing.Color.GreenYellow
            TextBox167.BackColor = Drawing.Color.GreenYellow
            TextBox168.BackColor = Drawing.Color.GreenYellow
            TextBox169.BackColor = Drawing.Color.GreenYellow
            TextBox170.BackColor = Drawing.Color.GreenYellow
            TextBox171.BackColor = Drawing.Color.GreenYellow
            TextBox172.BackColor = Drawing.Color.GreenYellow
            TextBox173.BackColor = Drawing.Color.GreenYellow
            TextBox151.BackColor = Drawing.Color.White
            ' Example: picking 141 after 121, with text in TextBox151, removes that text and turns
            ' the field white. TextBox160, which 121 cleared, turns green but stays empty.
            TextBox151.Clear()
        End If
        ' 142 matches the 141 pattern (TextBox160 green, TextBox151 cleared) except for
        ' TextBox148.
        If ComboBox29.Text = 142 And RadioButton9.Checked = True Then
            ' Example with 142: TextBox148 is empty, TextBox163 holds text and TextBox164 is
            ' empty. TextBox148 ends white even though it is empty, TextBox163 ends white through
            ' the closing pass, TextBox164 stays green, and TextBox151 is white and empty.
            TextBox150.Text = ComboBox29.Text
            TextBox4.BackColor = Drawing.Color.GreenYellow
            TextBox147.BackColor = Drawing.Color.GreenYellow
            ' TextBox148 is the only field set white without Clear, so its text is kept. The
            ' closing pass would also turn it white when filled, so with 142 it is white whether
            ' or not it holds text.
            TextBox148.BackColor = Drawing.Color.White
            ' 142 is the only block that leaves TextBox148 white. Moving from 142 to any other
            ' matched value paints TextBox148 green again if it is still empty.
            TextBox149.BackColor = Drawing.Color.GreenYellow
            TextBox153.BackColor = Drawing.Color.GreenYellow
            TextBox155.BackColor = Drawing.Color.GreenYellow
            TextBox157.BackColor = Drawing.Color.GreenYellow
            TextBox158.BackColor = Drawing.Color.GreenYellow
            TextBox160.BackColor = Drawing.Color.GreenYellow
            TextBox161.BackColor = Drawing.Color.GreenYellow
            TextBox163.BackColor = Drawing.Color.GreenYellow
            TextBox164.BackColor = Drawing.Color.GreenYellow
            TextBox165.BackColor = Drawing.Color.GreenYellow
            TextBox166.BackColor = Drawing.Color.GreenYellow
            TextBox167.BackColor = Drawing.Color.GreenYellow
            TextBox168.BackColor = Drawing.Color.GreenYellow
            TextBox169.BackColor = Drawing.Color.GreenYellow
            TextBox170.BackColor = Drawing.Color.GreenYellow
            TextBox171.BackColor = Drawing.Color.GreenYellow
            TextBox172.BackColor = Drawing.Color.GreenYellow
            TextBox173.BackColor = Drawing.Color.GreenYellow
            TextBox151.BackColor = Drawing.Color.White
            TextBox151.Clear()
        End If
        ' 143 repeats 141 field for field, as 145, 146 and 147 do. An edit to this set has to
        ' reach all five blocks, and the 15 block as well, to keep them alike.
        If ComboBox29.Text = 143 And RadioButton9.Checked = True Then
            TextBox150.Text = ComboBox29.Text
            TextBox4.BackColor = Drawing.Color.GreenYellow
            TextBox147.BackColor = Drawing.Color.GreenYellow
            TextBox148.BackColor = Drawing.Color.GreenYellow
            TextBox149.BackColor = Drawing.Color.GreenYellow
            TextBox153.BackColor = Drawing.Color.GreenYellow
            TextBox155.BackColor = Drawing.Color.GreenYellow
            TextBox157.BackColor = Drawing.Color.GreenYellow
            TextBox158.BackColor = Drawing.Color.GreenYellow
            TextBox160.BackColor = Drawing.Color.GreenYellow
            TextBox161.BackColor = Drawing.Color.GreenYellow
            TextBox163.BackColor = Drawing.Color.GreenYellow
            TextBox164.BackColor = Drawing.Color.GreenYellow
            TextBox165.BackColor = Drawing.Color.GreenYellow
            TextBox166.BackColor = Drawing.Color.GreenYellow
            TextBox167.BackColor = Drawing.Color.GreenYellow
            TextBox168.BackColor = Drawing.Color.GreenYellow
            TextBox169.BackColor = Drawing.Color.GreenYellow
            TextBox170.BackColor = Drawing.Color.GreenYellow
            TextBox171.BackColor = Drawing.Color.GreenYellow
            TextBox172.BackColor = Drawing.Color.GreenYellow
            TextBox173.BackColor = Drawing.Color.GreenYellow
            TextBox151.BackColor = Drawing.Color.White
            ' No block tests 144, so between 143 and 145 the unmatched case applies: no field is
            ' cleared, and only the closing pass can change a color.
            TextBox151.Clear()
        End If
        ' 145 repeats the 141 field set. Across 141 to 147, TextBox148 is green for every tested
        ' value except 142.
        If ComboBox29.Text = 145 And RadioButton9.Checked = True Then
            TextBox150.Text = ComboBox29.Text
            TextBox4.BackColor = Drawing.Color.GreenYellow
            TextBox147.BackColor = Drawing.Color.GreenYellow
            TextBox148.BackColor = Drawing.Color.GreenYellow
            TextBox149.BackColor = Drawing.Color.GreenYellow
            TextBox153.BackColor = Drawing.Color.GreenYellow
            TextBox155.BackColor = Drawing.Color.GreenYellow
            TextBox157.BackColor = Drawing.Color.GreenYellow
            TextBox158.BackColor = Drawing.Color.GreenYellow
            TextBox160.BackColor = Drawing.Color.GreenYellow
            TextBox161.BackColor = Drawing.Color.GreenYellow
            TextBox163.BackColor = Drawing.Color.GreenYellow
            TextBox164.BackColor = Drawing.Color.GreenYellow
            TextBox165.BackColor = Drawing.Color.GreenYellow
            TextBox166.BackColor = Drawing.Color.GreenYellow
            TextBox167.BackColor = Drawing.Color.GreenYellow
            TextBox168.BackColor = Drawing.Color.GreenYellow
            TextBox169.BackColor = Drawing.Color.GreenYellow
            TextBox170.BackColor = Drawing.Color.GreenYellow
            TextBox171.BackColor = Drawing.Color.GreenYellow
            TextBox172.BackColor = Drawing.Color.GreenYellow
            TextBox173.BackColor = Drawing.Color.GreenYellow
            TextBox151.BackColor = Drawing.Color.White
            TextBox151.Clear()
        End If
        If ComboBox29.Text = 146 And RadioButton9.Checked = True Then
            TextBox150.Text = ComboBox29.Text
            TextBox4.BackColor = Drawing.Color.GreenYellow
            TextBox147.BackColor = Drawing.Color.GreenYellow
            TextBox148.BackColor = Drawing.Color.GreenYellow
            TextBox149.BackColor = Drawing.Color.GreenYellow
            TextBox153.BackColor = Drawing.Color.GreenYellow
            TextBox155.BackColor = Drawing.Color.GreenYellow
            TextBox157.BackColor = Drawing.Color.GreenYellow
            TextBox158.BackColor = Drawing.Color.GreenYellow
            TextBox160.BackColor = Drawing.Color.GreenYellow
            TextBox161.BackColor = Drawing.Color.GreenYellow
            TextBox163.BackColor = Drawing.Color.GreenYellow
            TextBox164.BackColor = Drawing.Color.GreenYellow
            TextBox165.BackColor = Drawing.Color.GreenYellow
            TextBox166.BackColor = Drawing.Color.GreenYellow
            TextBox167.BackColor = Drawing.Color.GreenYellow
            TextBox168.BackColor = Drawing.Color.GreenYellow
            TextBox169.BackColor = Drawing.Color.GreenYellow
            TextBox170.BackColor = Drawing.Color.GreenYellow
            TextBox171.BackColor = Drawing.Color.GreenYellow
            TextBox172.BackColor = Drawing.Color.GreenYellow
            TextBox173.BackColor = Drawing.Color.GreenYellow
            TextBox151.BackColor = Drawing.Color.White
            TextBox151.Clear()
        End If
        ' 147 is the highest value tested, so any larger number in ComboBox29 falls through every
        ' block to the closing pass.
        If ComboBox29.Text = 147 And RadioButton9.Checked = True Then
            TextBox150.Text = ComboBox29.Text
            TextBox4.BackColor = Drawing.Color.GreenYellow
            TextBox147.BackColor = Drawing.Color.GreenYellow
            TextBox148.BackColor = Drawing.Color.GreenYellow
            TextBox149.BackColor = Drawing.Color.GreenYellow
            TextBox153.BackColor = Drawing.Color.GreenYellow
            TextBox155.BackColor = Drawing.Color.GreenYellow
            TextBox157.BackColor = Drawing.Color.GreenYellow
            TextBox158.BackColor = Drawing.Color.GreenYellow
            TextBox160.BackColor = Drawing.Color.GreenYellow
            TextBox161.BackColor = Drawing.Color.GreenYellow
            TextBox163.BackColor = Drawing.Color.GreenYellow
            TextBox164.BackColor = Drawing.Color.GreenYellow
            TextBox165.BackColor = Drawing.Color.GreenYellow
            TextBox166.BackColor = Drawing.Color.GreenYellow
            TextBox167.BackColor = Drawing.Color.GreenYellow
            TextBox168.BackColor = Drawing.Color.GreenYellow
            TextBox169.BackColor = Drawing.Color.GreenYellow
            TextBox170.BackColor = Drawing.Color.GreenYellow
            TextBox171.BackColor = Drawing.Color.GreenYellow
            TextBox172.BackColor = Drawing.Color.GreenYellow
            TextBox173.BackColor = Drawing.Color.GreenYellow
            TextBox151.BackColor = Drawing.Color.White
            ' At this point at most one block has run. Each field's color comes from that block,
            ' or from earlier events when no block matched or RadioButton9 is unchecked. The
            ' closing pass only ever sets White, so a field the matched block marked green ends
            ' green only if it is empty or is one of the fields the pass does not check.
            TextBox151.Clear()
        End If

        ' This pass runs after the blocks, whether or not RadioButton9 is checked and whether or
        ' not any block matched. It overrides the GreenYellow just set on any checked field that
        ' holds text. If it ran before the blocks, they would paint filled fields green again.
        ' Only TextBox4, TextBox148 and TextBox163 through TextBox173 are checked. TextBox147,
        ' 149, 151, 153, 155, 157, 158, 160 and 161 stay green even when they hold text.
        ' TextLength counts every character, so a field holding only a space also turns white.
        ' Nothing here turns an emptied field green again; that only happens on the next matching
        ' selection.
        If TextBox4.TextLength >= 1 Then
            ' TextBox4 is green in all 18 blocks and is checked here. After any match it ends
            ' green when empty and white when it holds text. With RadioButton9 unchecked, this
            ' test can only move it from green to white.
            TextBox4.BackColor = Drawing.Color.White
        End If
        If TextBox148.TextLength >= 1 Then
            ' TextBox148 is tested for every selection. Under 142 its block has already set it
            ' white, so for that value this test changes nothing.
            TextBox148.BackColor = Drawing.Color.White
        End If
        If TextBox163.TextLength >= 1 Then
            TextBox163.BackColor = Drawing.Color.White
        End If
        If TextBox164.TextLength >= 1 Then
            ' Example: the user typed only in TextBox164 and TextBox170 before choosing 131. After
            ' this pass those two are white, while TextBox163, TextBox165 to TextBox169 and
            ' TextBox171 to TextBox173 stay green.
            TextBox164.BackColor = Drawing.Color.White
        End If
        If TextBox165.TextLength >= 1 Then
            TextBox165.BackColor = Drawing.Color.White
        End If
        If TextBox166.TextLength >= 1 Then
            ' Each test stands alone: one field's text has no effect on another field's color, and
            ' the order of the thirteen tests does not change the result.
            TextBox166.BackColor = Drawing.Color.White
        End If
        If TextBox167.TextLength >= 1 Then
            TextBox167.BackColor = Drawing.Color.White
        End If
        If TextBox168.TextLength >= 1 Then
            TextBox168.BackColor = Drawing.Color.White
        End If
        If TextBox169.TextLength >= 1 Then
            ' Adding a field to the green set of the blocks does not make it turn white when
            ' filled. That also needs a test like this one here.
            TextBox169.BackColor = Drawing.Color.White
        End If
        If TextBox170.TextLength >= 1 Then
            TextBox170.BackColor = Drawing.Color.White
        End If
        If TextBox171.TextLength >= 1 Then
            TextBox171.BackColor = Drawing.Color.White
        End If
        If TextBox172.TextLength >= 1 Then
            ' The only fields the blocks clear, TextBox151 and TextBox160, are not among the
            ' fields tested here. Clearing therefore never changes what this pass decides.
            TextBox172.BackColor = Drawing.Color.White
        End If
        If TextBox173.TextLength >= 1 Then
            ' Nothing runs after this test, so the colors set here stay until the next
            ' SelectedIndexChanged event or other code changes them.
            TextBox173.BackColor = Drawing.Color.White
        End If

    End Sub
#End Region
End Class
