Imports System.Data.OleDb
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.Web
Imports System.Drawing.Drawing2D
Imports Rhino.Licensing

Partial Public Class WPS
    Inherits System.Windows.Forms.Form

#Region "Change Colors on Contruced Attributes Depending on APS Lookup"

    ''' <summary>
    ''' Runs on every selection change of ComboBox25. Each If below handles one process number and
    ''' acts only while RadioButton9 is checked. The numbers are distinct, so at most one block
    ''' runs. For any other number, or with RadioButton9 unchecked, no block runs. TextBox86 and the
    ''' field colours then keep whatever the previous selection left, and only the closing white
    ''' pass applies.
    ''' </summary>
    Private Sub ComboBox25_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox25.SelectedIndexChanged
        ' The comparison is numeric, not textual: VB converts the combo text to a number before
        ' comparing it with 12, so text such as "12.0" also matches. And does not short-circuit,
        ' so the text is converted even while RadioButton9 is unchecked.
        If ComboBox25.Text = 12 And RadioButton9.Checked = True Then
            ' TextBox86 echoes the chosen process number. It is written only when a block matches,
            ' so an unmatched number leaves the previous value in place.
            TextBox86.Text = ComboBox25.Text
            ' Every process marks the same core fields green. Only TextBox87 and TextBox96 differ
            ' between processes, plus TextBox84 for 142. A field that every process needs must be
            ' added to every block, because the blocks share no code.
            TextBox4.BackColor = Color.GreenYellow
            ' An empty TextBox83 always ends green after a matching selection, even if it was
            ' white before, for example after its text was deleted. This is because the block
            ' first greens it here and only the check at the end of the block whitens it again.
            TextBox83.BackColor = Color.GreenYellow
            ' TextBox84's final colour is settled by the closing pass. If it holds any text it
            ' ends white, and this green remains only while it is empty.
            TextBox84.BackColor = Color.GreenYellow
            TextBox85.BackColor = Color.GreenYellow
            ' Process 12 greens TextBox87 here. Only a later selection of 15, 111 or one of 141 to
            ' 147 turns it white again, and each of those also empties it.
            TextBox87.BackColor = Color.GreenYellow
            TextBox89.BackColor = Color.GreenYellow
            TextBox91.BackColor = Color.GreenYellow
            TextBox93.BackColor = Color.GreenYellow
            TextBox94.BackColor = Color.GreenYellow
            TextBox97.BackColor = Color.GreenYellow
            ' TextBox163 to TextBox173 are eleven fields that every block greens and the closing
            ' pass checks one by one. After a matched block, each one's final colour depends only
            ' on whether it holds text.
            TextBox163.BackColor = Color.GreenYellow
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            TextBox173.BackColor = Color.GreenYellow

            ' Process 12 uses TextBox87 but not TextBox96, so TextBox96 is emptied and whitened.
            ' Anything typed there is lost when the operator switches to 12.
            TextBox96.BackColor = Color.White
            ' Clear changes only the text and BackColor only the colour, so either order of these
            ' two lines gives the same end state. Block 15 writes the same pair the other way
            ' round.
            TextBox96.Clear()
            ' This has to come after the green assignment above, or it would be overwritten, so a
            ' TextBox83 that already holds text ends white. TextBox83 is whitened only inside a
            ' matching block, never by the closing pass, which is why every block repeats this
            ' check.
            If TextBox83.Text <> "" Then
                ' Text <> "" here and TextLength >= 1 in the closing pass make the same test on a
                ' TextBox: both are false only when it holds no characters.
                TextBox83.BackColor = Color.White
            End If
        End If
        ' These are separate If statements, not ElseIf, so every remaining condition is still
        ' tested after an earlier block matched. The combo text is converted to a number eighteen
        ' times per change. Text that cannot be read as a number raises an InvalidCastException at
        ' the first comparison, before any block runs.
        If ComboBox25.Text = 15 And RadioButton9.Checked = True Then
            ' Choosing 15 right after 12 writes 15 over the 12 in TextBox86. Choosing 134 after
            ' that would leave 15 there, because no block tests 134.
            TextBox86.Text = ComboBox25.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox83.BackColor = Color.GreenYellow
            TextBox84.BackColor = Color.GreenYellow
            TextBox85.BackColor = Color.GreenYellow
            ' Unlike block 12, this list skips TextBox87, which is cleared and whitened at the end
            ' of the block instead.
            TextBox89.BackColor = Color.GreenYellow
            TextBox91.BackColor = Color.GreenYellow
            TextBox93.BackColor = Color.GreenYellow
            TextBox94.BackColor = Color.GreenYellow
            ' TextBox96 turns green even if an earlier choice of 12, 111, 114 or 121 emptied and
            ' whitened it. Going from 12 to 15 leaves TextBox96 empty and green and TextBox87
            ' empty and white.
            TextBox96.BackColor = Color.GreenYellow
            TextBox97.BackColor = Color.GreenYellow
            TextBox163.BackColor = Color.GreenYellow
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            TextBox173.BackColor = Color.GreenYellow

            ' Process 15 is the mirror of 12: TextBox96 is green, and TextBox87 is emptied and
            ' whitened.
            TextBox87.Clear()
            TextBox87.BackColor = Color.White
            If TextBox83.Text <> "" Then
                TextBox83.BackColor = Color.White
            End If
        End If
        ' Process 111 greens only the shared core fields. Afterwards TextBox87 and TextBox96 are
        ' both empty, so switching on to any of 131 to 138 shows them as empty green fields.
        If ComboBox25.Text = 111 And RadioButton9.Checked = True Then
            TextBox86.Text = ComboBox25.Text
            ' TextBox4 heads every block's list and is also the first field of the closing pass,
            ' so this green lasts only while TextBox4 is empty.
            TextBox4.BackColor = Color.GreenYellow
            TextBox83.BackColor = Color.GreenYellow
            TextBox84.BackColor = Color.GreenYellow
            TextBox85.BackColor = Color.GreenYellow

            TextBox89.BackColor = Color.GreenYellow
            TextBox91.BackColor = Color.GreenYellow
            TextBox93.BackColor = Color.GreenYellow
            TextBox94.BackColor = Color.GreenYellow
            TextBox97.BackColor = Color.GreenYellow
            TextBox163.BackColor = Color.GreenYellow
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            TextBox173.BackColor = Color.GreenYellow

            ' Process 111 uses neither TextBox87 nor TextBox96, so both are emptied and whitened.
            TextBox87.Clear()
            TextBox87.BackColor = Color.White

            TextBox96.Clear()
            TextBox96.BackColor = Color.White
            If TextBox83.Text <> "" Then
                TextBox83.BackColor = Color.White
            End If
        End If
        ' Block 114 ends with the same colours and clearing as block 12. The two differ only in
        ' where TextBox87's green assignment sits in the list, which makes no difference to the
        ' result.
        If ComboBox25.Text = 114 And RadioButton9.Checked = True Then
            TextBox86.Text = ComboBox25.Text
            ' The core fields are greened here before TextBox87. None of them is touched twice in
            ' this block, so their order among themselves has no effect.
            TextBox4.BackColor = Color.GreenYellow
            TextBox83.BackColor = Color.GreenYellow
            TextBox84.BackColor = Color.GreenYellow
            TextBox85.BackColor = Color.GreenYellow

            ' Process 114 uses TextBox87 but not TextBox96, the same split as 12.
            TextBox87.BackColor = Color.GreenYellow

            TextBox89.BackColor = Color.GreenYellow
            TextBox91.BackColor = Color.GreenYellow
            TextBox93.BackColor = Color.GreenYellow
            TextBox94.BackColor = Color.GreenYellow
            TextBox97.BackColor = Color.GreenYellow
            TextBox163.BackColor = Color.GreenYellow
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            TextBox173.BackColor = Color.GreenYellow

            ' Whenever this block runs, whatever TextBox96 held is discarded, just as in block 12.
            TextBox96.BackColor = Color.White
            TextBox96.Clear()
            If TextBox83.Text <> "" Then
                TextBox83.BackColor = Color.White
            End If
        End If
        ' Block 121 ends in the same state as 114 and 12: TextBox87 green, TextBox96 empty and
        ' white. Only the route there differs.
        If ComboBox25.Text = 121 And RadioButton9.Checked = True Then
            TextBox86.Text = ComboBox25.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox83.BackColor = Color.GreenYellow
            TextBox84.BackColor = Color.GreenYellow
            TextBox85.BackColor = Color.GreenYellow

            TextBox87.BackColor = Color.GreenYellow

            TextBox89.BackColor = Color.GreenYellow
            TextBox91.BackColor = Color.GreenYellow
            TextBox93.BackColor = Color.GreenYellow
            TextBox94.BackColor = Color.GreenYellow
            ' TextBox96 is set green here, but the reset after this list turns it white and
            ' empties it. For process 121 the later assignment wins, so the net result is the same
            ' as for 114: TextBox87 green, TextBox96 white and empty.
            TextBox96.BackColor = Color.GreenYellow
            TextBox97.BackColor = Color.GreenYellow
            TextBox163.BackColor = Color.GreenYellow
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            TextBox173.BackColor = Color.GreenYellow

            ' These two lines run after the green assignment to TextBox96 and so decide its final
            ' state. Without them, 121 would leave TextBox96 green and keep its text, as 131 to
            ' 138 do.
            TextBox96.BackColor = Color.White
            TextBox96.Clear()
            If TextBox83.Text <> "" Then
                TextBox83.BackColor = Color.White
            End If
        End If
        ' Blocks 131, 132, 133, 135, 136, 137 and 138 are identical apart from the number they
        ' test. No block tests 134, so choosing it keeps the previous colours and the previous
        ' value in TextBox86.
        If ComboBox25.Text = 131 And RadioButton9.Checked = True Then
            TextBox86.Text = ComboBox25.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox83.BackColor = Color.GreenYellow
            TextBox84.BackColor = Color.GreenYellow
            TextBox85.BackColor = Color.GreenYellow

            TextBox87.BackColor = Color.GreenYellow

            TextBox89.BackColor = Color.GreenYellow
            TextBox91.BackColor = Color.GreenYellow
            TextBox93.BackColor = Color.GreenYellow
            TextBox94.BackColor = Color.GreenYellow
            ' TextBox96 is greened here and nothing later in this block resets it, unlike block
            ' 121, where the same assignment is undone.
            TextBox96.BackColor = Color.GreenYellow
            TextBox97.BackColor = Color.GreenYellow
            TextBox163.BackColor = Color.GreenYellow
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            TextBox173.BackColor = Color.GreenYellow

            ' For 131, and likewise for 132 to 138, both TextBox87 and TextBox96 stay green. No
            ' field is cleared, so their contents survive a switch between these processes.
            If TextBox83.Text <> "" Then
                TextBox83.BackColor = Color.White
            End If
        End If
        ' Going from 131 to 132 reassigns exactly the same colours. The visible change is the
        ' number in TextBox86, plus any whitening the closing pass applies to filled fields.
        If ComboBox25.Text = 132 And RadioButton9.Checked = True Then
            TextBox86.Text = ComboBox25.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox83.BackColor = Color.GreenYellow
            TextBox84.BackColor = Color.GreenYellow
            TextBox85.BackColor = Color.GreenYellow

            TextBox87.BackColor = Color.GreenYellow

            TextBox89.BackColor = Color.GreenYellow
            TextBox91.BackColor = Color.GreenYellow
            TextBox93.BackColor = Color.GreenYellow
            TextBox94.BackColor = Color.GreenYellow
            TextBox96.BackColor = Color.GreenYellow
            TextBox97.BackColor = Color.GreenYellow
            TextBox163.BackColor = Color.GreenYellow
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            TextBox173.BackColor = Color.GreenYellow
            If TextBox83.Text <> "" Then
                TextBox83.BackColor = Color.White
            End If
        End If
        ' As in 131 and 132, TextBox87 and TextBox96 keep any text they hold, and this block
        ' leaves both green whether or not they are filled.
        If ComboBox25.Text = 133 And RadioButton9.Checked = True Then
            TextBox86.Text = ComboBox25.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox83.BackColor = Color.GreenYellow
            TextBox84.BackColor = Color.GreenYellow
            TextBox85.BackColor = Color.GreenYellow

            TextBox87.BackColor = Color.GreenYellow

            TextBox89.BackColor = Color.GreenYellow
            TextBox91.BackColor = Color.GreenYellow
            TextBox93.BackColor = Color.GreenYellow
            TextBox94.BackColor = Color.GreenYellow
            TextBox96.BackColor = Color.GreenYellow
            TextBox97.BackColor = Color.GreenYellow
            TextBox163.BackColor = Color.GreenYellow
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            TextBox173.BackColor = Color.GreenYellow
            If TextBox83.Text <> "" Then
                TextBox83.BackColor = Color.White
            End If
        End If
        ' 135 follows 133 directly in this handler. A selection of 134 falls through every
        ' condition and reaches the closing pass only.
        If ComboBox25.Text = 135 And RadioButton9.Checked = True Then
            TextBox86.Text = ComboBox25.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox83.BackColor = Color.GreenYellow
            TextBox84.BackColor = Color.GreenYellow
            TextBox85.BackColor = Color.GreenYellow

            TextBox87.BackColor = Color.GreenYellow

            TextBox89.BackColor = Color.GreenYellow
            TextBox91.BackColor = Color.GreenYellow
            TextBox93.BackColor = Color.GreenYellow
            TextBox94.BackColor = Color.GreenYellow
            TextBox96.BackColor = Color.GreenYellow
            TextBox97.BackColor = Color.GreenYellow
            TextBox163.BackColor = Color.GreenYellow
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            TextBox173.BackColor = Color.GreenYellow
            If TextBox83.Text <> "" Then
                TextBox83.BackColor = Color.White
            End If
        End If
        ' Block 136 is a copy of 135 with a different number. Changing the shared field list means
        ' editing this block as well as every other.
        If ComboBox25.Text = 136 And RadioButton9.Checked = True Then
            TextBox86.Text = ComboBox25.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox83.BackColor = Color.GreenYellow
            TextBox84.BackColor = Color.GreenYellow
            TextBox85.BackColor = Color.GreenYellow

            TextBox87.BackColor = Color.GreenYellow

            TextBox89.BackColor = Color.GreenYellow
            TextBox91.BackColor = Color.GreenYellow
            TextBox93.BackColor = Color.GreenYellow
            TextBox94.BackColor = Color.GreenYellow
            TextBox96.BackColor = Color.GreenYellow
            TextBox97.BackColor = Color.GreenYellow
            TextBox163.BackColor = Color.GreenYellow
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            TextBox173.BackColor = Color.GreenYellow
            If TextBox83.Text <> "" Then
                TextBox83.BackColor = Color.White
            End If
        End If
        ' For 137 the only thing this block decides beyond the core colours is the TextBox83 check
        ' at its end, as in the rest of its group.
        If ComboBox25.Text = 137 And RadioButton9.Checked = True Then
            TextBox86.Text = ComboBox25.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox83.BackColor = Color.GreenYellow
            TextBox84.BackColor = Color.GreenYellow
            TextBox85.BackColor = Color.GreenYellow

            TextBox87.BackColor = Color.GreenYellow

            TextBox89.BackColor = Color.GreenYellow
            TextBox91.BackColor = Color.GreenYellow
            TextBox93.BackColor = Color.GreenYellow
            TextBox94.BackColor = Color.GreenYellow
            TextBox96.BackColor = Color.GreenYellow
            TextBox97.BackColor = Color.GreenYellow
            TextBox163.BackColor = Color.GreenYellow
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            TextBox173.BackColor = Color.GreenYellow
            If TextBox83.Text <> "" Then
                TextBox83.BackColor = Color.White
            End If
        End If
        ' 138 is the last process that keeps both TextBox87 and TextBox96. From 141 on, TextBox87
        ' is emptied.
        If ComboBox25.Text = 138 And RadioButton9.Checked = True Then
            TextBox86.Text = ComboBox25.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox83.BackColor = Color.GreenYellow
            TextBox84.BackColor = Color.GreenYellow
            TextBox85.BackColor = Color.GreenYellow

            TextBox87.BackColor = Color.GreenYellow

            TextBox89.BackColor = Color.GreenYellow
            TextBox91.BackColor = Color.GreenYellow
            TextBox93.BackColor = Color.GreenYellow
            TextBox94.BackColor = Color.GreenYellow
            TextBox96.BackColor = Color.GreenYellow
            TextBox97.BackColor = Color.GreenYellow
            TextBox163.BackColor = Color.GreenYellow
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            TextBox173.BackColor = Color.GreenYellow
            If TextBox83.Text <> "" Then
                TextBox83.BackColor = Color.White
            End If
        End If
        ' Blocks 141, 142, 143, 145, 146 and 147 green TextBox96 and empty TextBox87. No block
        ' tests 144, so it behaves like any unmatched number.
        If ComboBox25.Text = 141 And RadioButton9.Checked = True Then
            TextBox86.Text = ComboBox25.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox83.BackColor = Color.GreenYellow
            TextBox84.BackColor = Color.GreenYellow
            TextBox85.BackColor = Color.GreenYellow

            TextBox89.BackColor = Color.GreenYellow
            TextBox91.BackColor = Color.GreenYellow
            TextBox93.BackColor = Color.GreenYellow
            TextBox94.BackColor = Color.GreenYellow
            TextBox96.BackColor = Color.GreenYellow
            TextBox97.BackColor = Color.GreenYellow
            TextBox163.BackColor = Color.GreenYellow
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            TextBox173.BackColor = Color.GreenYellow

            ' Processes 141 to 147 use TextBox96 but not TextBox87, which is emptied and whitened.
            ' Text in TextBox87 is lost on switching to any of them.
            TextBox87.BackColor = Color.White
            ' Example: after 131 with text in TextBox87, choosing 141 discards that text.
            ' Returning to 131 greens an empty TextBox87.
            TextBox87.Clear()
            If TextBox83.Text <> "" Then
                TextBox83.BackColor = Color.White
            End If
        End If
        ' Apart from TextBox84, block 142 matches 141, 143 and 145 to 147 statement for statement.
        If ComboBox25.Text = 142 And RadioButton9.Checked = True Then
            TextBox86.Text = ComboBox25.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox83.BackColor = Color.GreenYellow
            ' 142 is the only process that sets TextBox84 white instead of green. The closing pass
            ' whitens a filled TextBox84 anyway, so this only changes the result while TextBox84
            ' is empty.
            TextBox84.BackColor = Color.White
            TextBox85.BackColor = Color.GreenYellow

            TextBox89.BackColor = Color.GreenYellow
            TextBox91.BackColor = Color.GreenYellow
            TextBox93.BackColor = Color.GreenYellow
            TextBox94.BackColor = Color.GreenYellow
            TextBox96.BackColor = Color.GreenYellow
            TextBox97.BackColor = Color.GreenYellow
            TextBox163.BackColor = Color.GreenYellow
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            TextBox173.BackColor = Color.GreenYellow

            ' The white here follows the green list, but the list in this group never greens
            ' TextBox87. The order therefore does not matter, unlike TextBox96 in block 121.
            TextBox87.BackColor = Color.White
            TextBox87.Clear()
            If TextBox83.Text <> "" Then
                TextBox83.BackColor = Color.White
            End If
        End If
        ' Block 143 is the same as 141. Switching between any two processes in this group changes
        ' only TextBox86 and, through TextBox84, the case 142.
        If ComboBox25.Text = 143 And RadioButton9.Checked = True Then
            TextBox86.Text = ComboBox25.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox83.BackColor = Color.GreenYellow
            TextBox84.BackColor = Color.GreenYellow
            TextBox85.BackColor = Color.GreenYellow

            TextBox89.BackColor = Color.GreenYellow
            TextBox91.BackColor = Color.GreenYellow
            TextBox93.BackColor = Color.GreenYellow
            TextBox94.BackColor = Color.GreenYellow
            TextBox96.BackColor = Color.GreenYellow
            TextBox97.BackColor = Color.GreenYellow
            TextBox163.BackColor = Color.GreenYellow
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            TextBox173.BackColor = Color.GreenYellow

            TextBox87.BackColor = Color.White
            TextBox87.Clear()
            If TextBox83.Text <> "" Then
                TextBox83.BackColor = Color.White
            End If
        End If
        ' The two blank lines above mark no statements. Block 145 ends in the same state as 141.
        If ComboBox25.Text = 145 And RadioButton9.Checked = True Then
            TextBox86.Text = ComboBox25.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox83.BackColor = Color.GreenYellow
            TextBox84.BackColor = Color.GreenYellow
            TextBox85.BackColor = Color.GreenYellow


            TextBox89.BackColor = Color.GreenYellow
            TextBox91.BackColor = Color.GreenYellow
            TextBox93.BackColor = Color.GreenYellow
            TextBox94.BackColor = Color.GreenYellow
            TextBox96.BackColor = Color.GreenYellow
            TextBox97.BackColor = Color.GreenYellow
            TextBox163.BackColor = Color.GreenYellow
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            TextBox173.BackColor = Color.GreenYellow
            TextBox87.BackColor = Color.White
            TextBox87.Clear()
            If TextBox83.Text <> "" Then
                TextBox83.BackColor = Color.White
            End If
        End If
        ' Block 146 repeats 145. Any text put in TextBox87 is cleared again whenever this block
        ' runs.
        If ComboBox25.Text = 146 And RadioButton9.Checked = True Then
            TextBox86.Text = ComboBox25.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox83.BackColor = Color.GreenYellow
            TextBox84.BackColor = Color.GreenYellow
            TextBox85.BackColor = Color.GreenYellow

            TextBox89.BackColor = Color.GreenYellow
            TextBox91.BackColor = Color.GreenYellow
            TextBox93.BackColor = Color.GreenYellow
            TextBox94.BackColor = Color.GreenYellow
            TextBox96.BackColor = Color.GreenYellow
            TextBox97.BackColor = Color.GreenYellow
            TextBox163.BackColor = Color.GreenYellow
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            TextBox173.BackColor = Color.GreenYellow
            TextBox87.BackColor = Color.White
            TextBox87.Clear()
            If TextBox83.Text <> "" Then
                TextBox83.BackColor = Color.White
            End If
        End If
        ' Block 147 is the last block. Whichever block ran, or none, control always goes on to the
        ' closing pass below.
        If ComboBox25.Text = 147 And RadioButton9.Checked = True Then
            TextBox86.Text = ComboBox25.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox83.BackColor = Color.GreenYellow
            TextBox84.BackColor = Color.GreenYellow
            TextBox85.BackColor = Color.GreenYellow

            TextBox89.BackColor = Color.GreenYellow
            TextBox91.BackColor = Color.GreenYellow
            TextBox93.BackColor = Color.GreenYellow
            TextBox94.BackColor = Color.GreenYellow
            TextBox96.BackColor = Color.GreenYellow
            TextBox97.BackColor = Color.GreenYellow
            TextBox163.BackColor = Color.GreenYellow
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            TextBox173.BackColor = Color.GreenYellow
            ' Because TextBox87 is cleared here, a TextBox87 left filled under 114 or 121 is empty
            ' after a switch to 147.
            TextBox87.BackColor = Color.White
            TextBox87.Clear()
            If TextBox83.Text <> "" Then
                TextBox83.BackColor = Color.White
            End If
        End If
        ' This pass runs after all the blocks, so it has the last word. Any of these fields
        ' holding at least one character ends white, whichever process was picked and even when no
        ' block matched. An empty field keeps the colour set above. The pass covers only TextBox4,
        ' TextBox84 and TextBox163 to TextBox173. TextBox85, TextBox87, TextBox89, TextBox91,
        ' TextBox93, TextBox94, TextBox96 and TextBox97 are not touched here and stay green
        ' whatever they hold.
        If TextBox4.TextLength >= 1 Then
            TextBox4.BackColor = Color.White
        End If
        ' Example: with TextBox84 empty, 141 leaves it green but 142 leaves it white. With
        ' TextBox84 holding "5", both leave it white because of this check.
        If TextBox84.TextLength >= 1 Then
            TextBox84.BackColor = Color.White
        End If
        ' Each check is independent. Filling only TextBox165 whitens only TextBox165, and the
        ' other ten fields of the run keep the colour their block gave them.
        If TextBox163.TextLength >= 1 Then
            TextBox163.BackColor = Color.White
        End If
        ' This pass only whitens and never greens. A field that was whitened and then emptied
        ' stays white after a selection that matches no block, and turns green again only when a
        ' matching block runs.
        If TextBox164.TextLength >= 1 Then
            TextBox164.BackColor = Color.White
        End If
        ' If RadioButton9 is unchecked, no block runs and these checks are the only colour changes
        ' this handler makes.
        If TextBox165.TextLength >= 1 Then
            TextBox165.BackColor = Color.White
        End If
        ' Only the length of the text matters here, so a field holding a single space counts as
        ' filled and ends white.
        If TextBox166.TextLength >= 1 Then
            TextBox166.BackColor = Color.White
        End If
        ' Like its neighbours, TextBox167 is greened by every block and whitened here only when it
        ' holds text.
        If TextBox167.TextLength >= 1 Then
            TextBox167.BackColor = Color.White
        End If
        ' For TextBox168, a matched block followed by this check gives: empty ends green, filled
        ' ends white.
        If TextBox168.TextLength >= 1 Then
            TextBox168.BackColor = Color.White
        End If
        ' TextBox169 follows the same rule, with no exception for any process number.
        If TextBox169.TextLength >= 1 Then
            TextBox169.BackColor = Color.White
        End If
        ' TextBox170 is handled like the rest of the run. No block ever whitens it directly.
        If TextBox170.TextLength >= 1 Then
            TextBox170.BackColor = Color.White
        End If
        ' TextBox171 changes colour only through a block's green or this check's white.
        If TextBox171.TextLength >= 1 Then
            TextBox171.BackColor = Color.White
        End If
        ' TextBox172 ends white here once it holds at least one character.
        If TextBox172.TextLength >= 1 Then
            TextBox172.BackColor = Color.White
        End If
        ' TextBox173 is the last field checked. This handler never sets the colour of TextBox83
        ' outside the blocks and never sets TextBox86's colour at all.
        If TextBox173.TextLength >= 1 Then
            TextBox173.BackColor = Color.White
        End If
    End Sub

#End Region

End Class
