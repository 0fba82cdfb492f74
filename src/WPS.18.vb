#Region "Imports"
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.FileIO
Imports System.Drawing.Printing
#End Region

Partial Public Class WPS
    Inherits System.Windows.Forms.Form

#Region "Base Joint Parameter Combo"

    ''' <summary>
    ''' Runs on every selection change of ComboBox24. Each block below handles one process number
    ''' and acts only while RadioButton9 is checked. The blocks test different numbers, so at most
    ''' one of them matches. The pass that resets filled fields to white at the end runs for any
    ''' selection, whether or not a block matched.
    ''' </summary>
    Private Sub ComboBox24_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox24.SelectedIndexChanged

        '=======================================================================================
        If ComboBox24.Text = 12 And RadioButton9.Checked = True Then
            '---------------------------------------------------------------------------------------
            TextBox70.Text = ComboBox24.Text
            '---------------------------------------------------------------------------------------
            TextBox4.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox67.BackColor = Color.GreenYellow
            ' For process 12, TextBox71 is required along with the common set, and TextBox80 is
            ' not. Each block sets the colour of every field in this group, either to yellow or by
            ' clearing it to white. The result therefore depends only on the current pick, not on
            ' the one before it.
            TextBox68.BackColor = Color.GreenYellow
            ' TextBox69 is painted yellow by every block in this handler. Neither the TextBox67
            ' check nor the end pass looks at it, so after any matched pick it stays yellow even
            ' when it already holds text.
            TextBox69.BackColor = Color.GreenYellow
            ' For 12, TextBox71 is only recoloured and never cleared. A value typed under an
            ' earlier pick such as 131 or 114 is kept, and the field still turns yellow here even
            ' though that value is present.
            TextBox71.BackColor = Color.GreenYellow
            ' TextBox73 follows the same rule as TextBox69. Every block highlights it, and no
            ' later step of this handler turns it white again.
            TextBox73.BackColor = Color.GreenYellow
            ' TextBox75 is in the common set that every block paints, whatever the process number.
            ' Its text is not read anywhere in this handler.
            TextBox75.BackColor = Color.GreenYellow
            ' TextBox77 gets the same unconditional highlight. Whether it is empty or filled makes
            ' no difference to its colour here.
            TextBox77.BackColor = Color.GreenYellow
            TextBox78.BackColor = Color.GreenYellow
            ' TextBox81 is highlighted by all blocks, 142 included, so no process number in this
            ' handler leaves it white.
            TextBox81.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox163.BackColor = Color.GreenYellow
            ' TextBox163 to TextBox173 are a run of eleven fields, and every block highlights them
            ' in the same order. Unlike TextBox69 to TextBox81, each of these is checked again in
            ' the end pass and turns white if it has text.
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            ' The order inside this run does not matter. Each assignment touches only its own
            ' field, and the end pass settles the final colour of each field separately.
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            ' TextBox173 closes the run. A field added to this run also needs a matching
            ' TextLength check at the end of the handler, or it would stay yellow even when
            ' filled.
            TextBox173.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox80.BackColor = Color.White
            ' Process 12 does not use TextBox80. Its text is removed and its colour goes back to
            ' white. This undoes the yellow left by an earlier pick such as 131, where TextBox80
            ' is highlighted.
            TextBox80.Clear()
            '---------------------------------------------------------------------------------------
            If Not TextBox67.Text = "" Then
                ' This check has to stay after the highlight above, or a filled TextBox67 would
                ' turn yellow again. TextBox67 is reset to white here inside each block, not in
                ' the common pass at the end of the handler.
                TextBox67.BackColor = Color.White
            End If
            '=======================================================================================
        End If

        '=======================================================================================
        If ComboBox24.Text = 15 And RadioButton9.Checked = True Then
            '---------------------------------------------------------------------------------------
            TextBox70.Text = ComboBox24.Text
            '---------------------------------------------------------------------------------------
            TextBox4.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox67.BackColor = Color.GreenYellow
            ' For process 15, TextBox80 is required and TextBox71 is not. This is the reverse of
            ' process 12.
            TextBox68.BackColor = Color.GreenYellow
            ' For 15, this block empties TextBox71 and makes it white further down. For example, a
            ' user picks 12, types into TextBox71, then picks 15. TextBox71 loses its text and its
            ' colour, while TextBox80 turns yellow.
            TextBox69.BackColor = Color.GreenYellow
            TextBox73.BackColor = Color.GreenYellow
            ' TextBox73 to TextBox78 receive the same yellow as in every other block. Only
            ' TextBox71 and TextBox80 vary between the numbers in this part of the handler.
            TextBox75.BackColor = Color.GreenYellow
            TextBox77.BackColor = Color.GreenYellow
            ' TextBox68 and TextBox78 are both yellow at this point, but only TextBox68 can turn
            ' white again, in the end pass, when it holds text.
            TextBox78.BackColor = Color.GreenYellow
            ' TextBox80 is highlighted for 15 but not for 12, 111, 114 or 121.
            TextBox80.BackColor = Color.GreenYellow
            ' TextBox81 is set after TextBox80 in this block. The two assignments are independent,
            ' so swapping them changes nothing.
            TextBox81.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox163.BackColor = Color.GreenYellow
            ' The same eleven-field run as in the block for 12 is painted here. The result does
            ' not depend on which of these fields were yellow before the pick.
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            ' After this line, all of TextBox163 to TextBox173 are yellow until the end pass
            ' checks each one for text.
            TextBox173.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox71.Clear()
            ' Process 15 drops TextBox71. Any value typed for an earlier process is cleared so
            ' that it cannot carry over into this specification.
            TextBox71.BackColor = Color.White
            '---------------------------------------------------------------------------------------
            If Not TextBox67.Text = "" Then
                ' TextBox67 is reset only after its highlight, so a field that is already filled
                ' ends up white.
                TextBox67.BackColor = Color.White
            End If
            '=======================================================================================
        End If

        '=======================================================================================
        If ComboBox24.Text = 111 And RadioButton9.Checked = True Then
            '---------------------------------------------------------------------------------------
            TextBox70.Text = ComboBox24.Text
            '---------------------------------------------------------------------------------------
            TextBox4.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox67.BackColor = Color.GreenYellow
            ' Process 111 highlights neither TextBox71 nor TextBox80. Both are cleared further
            ' down.
            TextBox68.BackColor = Color.GreenYellow
            ' From TextBox68 down to TextBox81, the block for 111 paints only the common set that
            ' every block shares. TextBox71 and TextBox80 are left out here because both are
            ' emptied further down.
            TextBox69.BackColor = Color.GreenYellow
            TextBox73.BackColor = Color.GreenYellow
            TextBox75.BackColor = Color.GreenYellow
            TextBox77.BackColor = Color.GreenYellow
            TextBox78.BackColor = Color.GreenYellow
            ' TextBox81 is the last field of the common set. TextBox80 is skipped between
            ' TextBox78 and TextBox81 because this block empties it later.
            TextBox81.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox163.BackColor = Color.GreenYellow
            ' The eleven-field run is painted yellow here exactly as in the blocks for 12 and 15.
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            ' Once TextBox173 is yellow, the block moves on to the two fields that 111 does not
            ' use.
            TextBox173.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox71.Clear()
            ' Process 111 is the only number in this handler that clears both TextBox71 and
            ' TextBox80.
            TextBox71.BackColor = Color.White
            '---------------------------------------------------------------------------------------
            TextBox80.Clear()
            ' Without this line, a value or yellow colour from an earlier pick that used
            ' TextBox80, such as 131, would remain.
            TextBox80.BackColor = Color.White
            '---------------------------------------------------------------------------------------
            If Not TextBox67.Text = "" Then
                ' The If above reads as Not (TextBox67.Text = ""), because = binds more tightly
                ' than Not. TextBox67 therefore turns white whenever it holds at least one
                ' character, even a single space, and stays yellow when it is empty.
                TextBox67.BackColor = Color.White
            End If
            '=======================================================================================
        End If

        '=======================================================================================
        If ComboBox24.Text = 114 And RadioButton9.Checked = True Then
            '---------------------------------------------------------------------------------------
            TextBox70.Text = ComboBox24.Text
            '---------------------------------------------------------------------------------------
            TextBox4.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox67.BackColor = Color.GreenYellow
            ' Process 114 uses the same field set as 12. TextBox71 is highlighted and TextBox80 is
            ' cleared.
            TextBox68.BackColor = Color.GreenYellow
            ' This block runs when ComboBox24.Text equals 114 as a number. Visual Basic converts
            ' the text to a number for this comparison, so a text such as 0114 matches as well.
            ' Both sides of And are evaluated even when RadioButton9 is unchecked.
            TextBox69.BackColor = Color.GreenYellow
            ' TextBox71 is highlighted for 114 but not emptied. Switching from 121 to 114 keeps
            ' its text, and it is still painted yellow.
            TextBox71.BackColor = Color.GreenYellow
            TextBox73.BackColor = Color.GreenYellow
            TextBox75.BackColor = Color.GreenYellow
            TextBox77.BackColor = Color.GreenYellow
            TextBox78.BackColor = Color.GreenYellow
            ' TextBox81 ends the common set for 114. TextBox80 is handled after the eleven-field
            ' run.
            TextBox81.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox163.BackColor = Color.GreenYellow
            ' The eleven-field run is painted just as in the blocks for 12 and 111.
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            ' At this point every field in the 114 set is yellow, including the filled ones. The
            ' white comes later, from the TextBox67 check and the end pass.
            TextBox173.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox80.BackColor = Color.White
            ' This clears TextBox80 in the same way as the branch for 12. The white colour is set
            ' first, but the order makes no difference because both steps leave the field empty
            ' and white.
            TextBox80.Clear()
            '---------------------------------------------------------------------------------------
            If Not TextBox67.Text = "" Then
                ' For 114 the end state matches 12. TextBox80 is empty and white, TextBox71 is
                ' yellow with any earlier text kept, and TextBox67 is white only if it holds text.
                TextBox67.BackColor = Color.White
            End If
            '=======================================================================================
        End If

        '=======================================================================================
        If ComboBox24.Text = 121 And RadioButton9.Checked = True Then
            '---------------------------------------------------------------------------------------
            TextBox70.Text = ComboBox24.Text
            '---------------------------------------------------------------------------------------
            TextBox4.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox67.BackColor = Color.GreenYellow
            ' Process 121 highlights the same fields as 12 and 114.
            TextBox68.BackColor = Color.GreenYellow
            ' Because 121 paints the same set as 12 and 114, switching among these three numbers
            ' changes only the text of TextBox70. The colours of filled and empty fields come out
            ' the same each time.
            TextBox69.BackColor = Color.GreenYellow
            ' As for 12 and 114, TextBox71 keeps whatever text it had and is painted yellow
            ' regardless.
            TextBox71.BackColor = Color.GreenYellow
            TextBox73.BackColor = Color.GreenYellow
            TextBox75.BackColor = Color.GreenYellow
            TextBox77.BackColor = Color.GreenYellow
            TextBox78.BackColor = Color.GreenYellow
            ' TextBox81 is the last of the common set for 121. TextBox80 is dealt with after the
            ' run below.
            TextBox81.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox163.BackColor = Color.GreenYellow
            ' The eleven-field run gets the same highlight as in every block. Its final colours
            ' are set by the end pass.
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            ' After TextBox173, the only field left to change for 121 is TextBox80.
            TextBox173.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox80.BackColor = Color.White
            ' TextBox80 is not used for 121, so its text is cleared.
            TextBox80.Clear()
            '---------------------------------------------------------------------------------------
            If Not TextBox67.Text = "" Then
                ' For 121, TextBox67 goes back to white only when it has text. An empty TextBox67
                ' stays yellow at the end of the handler, because the end pass does not check it.
                TextBox67.BackColor = Color.White
            End If
            '=======================================================================================
        End If

        '=======================================================================================
        If ComboBox24.Text = 131 And RadioButton9.Checked = True Then
            '---------------------------------------------------------------------------------------
            TextBox70.Text = ComboBox24.Text
            '---------------------------------------------------------------------------------------
            TextBox4.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox67.BackColor = Color.GreenYellow
            ' Processes 131, 132, 133, 135, 136, 137 and 138 highlight both TextBox71 and
            ' TextBox80. None of them clears any field.
            TextBox68.BackColor = Color.GreenYellow
            ' Here is an example for 131. A user picks 141 while TextBox80 holds text, then picks
            ' 131. TextBox80 keeps its text and stays yellow. TextBox71, emptied by 141, turns
            ' yellow and remains empty.
            TextBox69.BackColor = Color.GreenYellow
            ' Apart from TextBox68 in the 142 block, TextBox71 and TextBox80 are the only fields
            ' that differ from block to block. Here both are yellow.
            TextBox71.BackColor = Color.GreenYellow
            TextBox73.BackColor = Color.GreenYellow
            TextBox75.BackColor = Color.GreenYellow
            TextBox77.BackColor = Color.GreenYellow
            ' TextBox78 is painted as in every block. Its colour after this handler is always
            ' yellow when a block has matched.
            TextBox78.BackColor = Color.GreenYellow
            ' Because nothing is cleared here, values already typed into TextBox71 and TextBox80
            ' are kept when switching between these process numbers.
            TextBox80.BackColor = Color.GreenYellow
            ' TextBox81 completes the set for 131. No field in this block is set to white
            ' directly.
            TextBox81.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox163.BackColor = Color.GreenYellow
            ' The eleven-field run is painted here. Filled fields among these return to white in
            ' the end pass.
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            ' With TextBox173 yellow, the only remaining step for 131 is the TextBox67 check.
            TextBox173.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            If Not TextBox67.Text = "" Then
                ' This is the same TextBox67 reset as in the other blocks. It must stay after the
                ' highlight.
                TextBox67.BackColor = Color.White
            End If
            '=======================================================================================
        End If

        '=======================================================================================
        If ComboBox24.Text = 132 And RadioButton9.Checked = True Then
            '---------------------------------------------------------------------------------------
            TextBox70.Text = ComboBox24.Text
            '---------------------------------------------------------------------------------------
            TextBox4.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox67.BackColor = Color.GreenYellow
            ' The 132 block repeats 131 line for line. A change to the field set for 131 needs the
            ' same change here and in 133 to 138.
            TextBox68.BackColor = Color.GreenYellow
            TextBox69.BackColor = Color.GreenYellow
            TextBox71.BackColor = Color.GreenYellow
            TextBox73.BackColor = Color.GreenYellow
            TextBox75.BackColor = Color.GreenYellow
            TextBox77.BackColor = Color.GreenYellow
            TextBox78.BackColor = Color.GreenYellow
            ' This block is identical to the one for 131.
            TextBox80.BackColor = Color.GreenYellow
            ' TextBox81 closes the common set for 132, the same as for 131.
            TextBox81.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox163.BackColor = Color.GreenYellow
            ' The eleven-field run is painted as in every block.
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            ' Nothing in the 132 block clears a field. The only text that changes is TextBox70,
            ' which is overwritten with the picked number.
            TextBox173.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            If Not TextBox67.Text = "" Then
                ' For 132, a filled TextBox67 ends white and an empty one stays yellow, as in
                ' every block.
                TextBox67.BackColor = Color.White
            End If
            '=======================================================================================
        End If

        '=======================================================================================
        If ComboBox24.Text = 133 And RadioButton9.Checked = True Then
            '---------------------------------------------------------------------------------------
            TextBox70.Text = ComboBox24.Text
            '---------------------------------------------------------------------------------------
            TextBox4.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox67.BackColor = Color.GreenYellow
            ' The 133 block paints the same fields as 131 and 132. Switching among 131 to 138
            ' leaves every field's text and colour as before, except TextBox70 and the filled
            ' fields that turn white.
            TextBox68.BackColor = Color.GreenYellow
            TextBox69.BackColor = Color.GreenYellow
            TextBox71.BackColor = Color.GreenYellow
            TextBox73.BackColor = Color.GreenYellow
            TextBox75.BackColor = Color.GreenYellow
            TextBox77.BackColor = Color.GreenYellow
            TextBox78.BackColor = Color.GreenYellow
            ' This block is identical to the one for 131.
            TextBox80.BackColor = Color.GreenYellow
            ' TextBox81 is the last of the common set for 133.
            TextBox81.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox163.BackColor = Color.GreenYellow
            ' The eleven-field run for 133 is painted the same as in the other blocks.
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
            '---------------------------------------------------------------------------------------
            If Not TextBox67.Text = "" Then
                ' The TextBox67 reset for 133 follows the same order rule as in the other blocks.
                TextBox67.BackColor = Color.White
            End If
            '=======================================================================================
        End If

        '=======================================================================================
        If ComboBox24.Text = 135 And RadioButton9.Checked = True Then
            '---------------------------------------------------------------------------------------
            TextBox70.Text = ComboBox24.Text
            '---------------------------------------------------------------------------------------
            TextBox4.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox67.BackColor = Color.GreenYellow
            ' This handler has no block for 134. A pick of 134 runs only the end pass, so the
            ' colours from the earlier pick stay, except that filled fields checked in that pass
            ' turn white.
            TextBox68.BackColor = Color.GreenYellow
            TextBox69.BackColor = Color.GreenYellow
            TextBox71.BackColor = Color.GreenYellow
            TextBox73.BackColor = Color.GreenYellow
            TextBox75.BackColor = Color.GreenYellow
            TextBox77.BackColor = Color.GreenYellow
            TextBox78.BackColor = Color.GreenYellow
            ' This block is identical to the one for 131.
            TextBox80.BackColor = Color.GreenYellow
            ' TextBox81 is the last of the common set for 135.
            TextBox81.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox163.BackColor = Color.GreenYellow
            ' The eleven-field run is painted for 135 exactly as for 131.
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
            '---------------------------------------------------------------------------------------
            If Not TextBox67.Text = "" Then
                ' For 135, TextBox67 ends white only when it holds text.
                TextBox67.BackColor = Color.White
            End If
            '=======================================================================================
        End If

        '=======================================================================================
        If ComboBox24.Text = 136 And RadioButton9.Checked = True Then
            '---------------------------------------------------------------------------------------
            TextBox70.Text = ComboBox24.Text
            '---------------------------------------------------------------------------------------
            TextBox4.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox67.BackColor = Color.GreenYellow
            ' The 136 block has the same set as 131. It keeps TextBox71 and TextBox80 yellow and
            ' removes no text.
            TextBox68.BackColor = Color.GreenYellow
            TextBox69.BackColor = Color.GreenYellow
            TextBox71.BackColor = Color.GreenYellow
            TextBox73.BackColor = Color.GreenYellow
            TextBox75.BackColor = Color.GreenYellow
            TextBox77.BackColor = Color.GreenYellow
            TextBox78.BackColor = Color.GreenYellow
            ' This block is identical to the one for 131.
            TextBox80.BackColor = Color.GreenYellow
            ' TextBox81 is painted yellow here as in all other blocks.
            TextBox81.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox163.BackColor = Color.GreenYellow
            ' The eleven-field run for 136 is the same as in every block.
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
            '---------------------------------------------------------------------------------------
            If Not TextBox67.Text = "" Then
                ' The reset of a filled TextBox67 comes last in the 136 block, after its
                ' highlight.
                TextBox67.BackColor = Color.White
            End If
            '=======================================================================================
        End If

        '=======================================================================================
        If ComboBox24.Text = 137 And RadioButton9.Checked = True Then
            '---------------------------------------------------------------------------------------
            TextBox70.Text = ComboBox24.Text
            '---------------------------------------------------------------------------------------
            TextBox4.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox67.BackColor = Color.GreenYellow
            ' The 137 block matches 131 field for field, with TextBox71 and TextBox80 both
            ' highlighted.
            TextBox68.BackColor = Color.GreenYellow
            TextBox69.BackColor = Color.GreenYellow
            TextBox71.BackColor = Color.GreenYellow
            TextBox73.BackColor = Color.GreenYellow
            TextBox75.BackColor = Color.GreenYellow
            TextBox77.BackColor = Color.GreenYellow
            TextBox78.BackColor = Color.GreenYellow
            ' This block is identical to the one for 131.
            TextBox80.BackColor = Color.GreenYellow
            ' TextBox81 completes the common set for 137.
            TextBox81.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox163.BackColor = Color.GreenYellow
            ' The eleven-field run is painted for 137. The end pass later whitens those with text.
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
            '---------------------------------------------------------------------------------------
            If Not TextBox67.Text = "" Then
                ' For 137, a filled TextBox67 ends white here.
                TextBox67.BackColor = Color.White
            End If
            '=======================================================================================
        End If

        '=======================================================================================
        If ComboBox24.Text = 138 And RadioButton9.Checked = True Then
            '---------------------------------------------------------------------------------------
            TextBox70.Text = ComboBox24.Text
            '---------------------------------------------------------------------------------------
            TextBox4.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox67.BackColor = Color.GreenYellow
            ' 138 is the last number in the group that highlights both TextBox71 and TextBox80.
            TextBox68.BackColor = Color.GreenYellow
            TextBox69.BackColor = Color.GreenYellow
            TextBox71.BackColor = Color.GreenYellow
            TextBox73.BackColor = Color.GreenYellow
            TextBox75.BackColor = Color.GreenYellow
            TextBox77.BackColor = Color.GreenYellow
            TextBox78.BackColor = Color.GreenYellow
            ' This block is identical to the one for 131.
            TextBox80.BackColor = Color.GreenYellow
            ' TextBox81 completes the set for 138.
            TextBox81.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox163.BackColor = Color.GreenYellow
            ' The eleven-field run is painted as before.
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
            '---------------------------------------------------------------------------------------
            If Not TextBox67.Text = "" Then
                ' After this check, the 138 block leaves TextBox67 white if filled and yellow if
                ' empty.
                TextBox67.BackColor = Color.White
            End If
            '=======================================================================================
        End If

        '=======================================================================================
        If ComboBox24.Text = 141 And RadioButton9.Checked = True Then
            '---------------------------------------------------------------------------------------
            TextBox70.Text = ComboBox24.Text
            '---------------------------------------------------------------------------------------
            TextBox4.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox67.BackColor = Color.GreenYellow
            ' Processes 141 to 147 highlight TextBox80 and clear TextBox71, following the same
            ' pattern as 15.
            TextBox68.BackColor = Color.GreenYellow
            ' For 141 the fields mirror those for 15. TextBox80 becomes yellow with its text kept,
            ' and TextBox71 becomes empty and white.
            TextBox69.BackColor = Color.GreenYellow
            TextBox73.BackColor = Color.GreenYellow
            TextBox75.BackColor = Color.GreenYellow
            TextBox77.BackColor = Color.GreenYellow
            TextBox78.BackColor = Color.GreenYellow
            ' TextBox80 is required for this group, but TextBox71 is not.
            TextBox80.BackColor = Color.GreenYellow
            ' TextBox81 follows TextBox80 in the common set for 141.
            TextBox81.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox163.BackColor = Color.GreenYellow
            ' The eleven-field run is painted for 141 exactly as in the other blocks.
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            ' Once TextBox173 is yellow, TextBox71 is the only field left to clear for 141.
            TextBox173.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox71.BackColor = Color.White
            ' TextBox71 is cleared after the highlights are set. Its text from an earlier process
            ' is removed together with its yellow colour.
            TextBox71.Clear()
            '---------------------------------------------------------------------------------------
            If Not TextBox67.Text = "" Then
                ' For 141, as elsewhere, TextBox67 turns white only if it holds text.
                TextBox67.BackColor = Color.White
            End If
            '=======================================================================================
        End If

        '=======================================================================================
        If ComboBox24.Text = 142 And RadioButton9.Checked = True Then
            '---------------------------------------------------------------------------------------
            TextBox70.Text = ComboBox24.Text
            '---------------------------------------------------------------------------------------
            TextBox4.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox67.BackColor = Color.GreenYellow
            ' Process 142 is the only number in this handler that leaves TextBox68 white instead
            ' of highlighting it. Because the colour is set explicitly, a yellow TextBox68 from an
            ' earlier pick is reset.
            TextBox68.BackColor = Color.White
            ' After 142, the end pass checks TextBox68 again. Because it is already white, it
            ' stays white whether or not it holds text. A later switch from 142 to 143 turns
            ' TextBox68 yellow again unless it is filled.
            TextBox69.BackColor = Color.GreenYellow
            TextBox73.BackColor = Color.GreenYellow
            TextBox75.BackColor = Color.GreenYellow
            TextBox77.BackColor = Color.GreenYellow
            TextBox78.BackColor = Color.GreenYellow
            ' TextBox80 is yellow for 142 just as for 141, so the two blocks differ only in
            ' TextBox68.
            TextBox80.BackColor = Color.GreenYellow
            TextBox81.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox163.BackColor = Color.GreenYellow
            ' The eleven-field run is painted for 142 the same as for the other numbers.
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            TextBox171.BackColor = Color.GreenYellow
            TextBox172.BackColor = Color.GreenYellow
            ' With TextBox173 yellow, the 142 block goes on to empty TextBox71.
            TextBox173.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox71.BackColor = Color.White
            ' As with 141, TextBox71 is emptied and made white for 142.
            TextBox71.Clear()
            '---------------------------------------------------------------------------------------
            If Not TextBox67.Text = "" Then
                ' For 142, TextBox67 follows the same rule as in every block: white if filled,
                ' yellow if empty.
                TextBox67.BackColor = Color.White
            End If
            '=======================================================================================
        End If


        '=======================================================================================
        If ComboBox24.Text = 143 And RadioButton9.Checked = True Then
            '---------------------------------------------------------------------------------------
            TextBox70.Text = ComboBox24.Text
            '---------------------------------------------------------------------------------------
            TextBox4.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox67.BackColor = Color.GreenYellow
            ' The 143 block paints the same fields as 141, with TextBox68 back in the set.
            TextBox68.BackColor = Color.GreenYellow
            TextBox69.BackColor = Color.GreenYellow
            TextBox73.BackColor = Color.GreenYellow
            TextBox75.BackColor = Color.GreenYellow
            TextBox77.BackColor = Color.GreenYellow
            TextBox78.BackColor = Color.GreenYellow
            TextBox80.BackColor = Color.GreenYellow
            TextBox81.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox163.BackColor = Color.GreenYellow
            ' The eleven-field run is painted for 143. Filled fields are whitened only in the end
            ' pass.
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
            ' Process 143 follows 141. TextBox71 is cleared after the highlights above.
            TextBox71.BackColor = Color.White
            ' Because TextBox71 is cleared after the highlights, it never ends the 143 block
            ' yellow, even if an earlier 131 pick had painted it.
            TextBox71.Clear()
            '---------------------------------------------------------------------------------------
            If Not TextBox67.Text = "" Then
                ' For 143, TextBox67 turns white only when it has text.
                TextBox67.BackColor = Color.White
            End If
            '=======================================================================================
        End If

        '=======================================================================================
        If ComboBox24.Text = 145 And RadioButton9.Checked = True Then
            '---------------------------------------------------------------------------------------
            TextBox70.Text = ComboBox24.Text
            '---------------------------------------------------------------------------------------
            TextBox4.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox67.BackColor = Color.GreenYellow
            ' This handler has no block for 144. That pick, like 134, leaves the earlier colours
            ' in place apart from the end pass.
            TextBox68.BackColor = Color.GreenYellow
            TextBox69.BackColor = Color.GreenYellow
            TextBox73.BackColor = Color.GreenYellow
            TextBox75.BackColor = Color.GreenYellow
            TextBox77.BackColor = Color.GreenYellow
            TextBox78.BackColor = Color.GreenYellow
            TextBox80.BackColor = Color.GreenYellow
            TextBox81.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox163.BackColor = Color.GreenYellow
            ' The eleven-field run is painted for 145 as in the other blocks.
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
            ' Process 145 follows 141. TextBox71 is cleared after the highlights above.
            TextBox71.BackColor = Color.White
            ' After this Clear, TextBox71 is empty for 145, and any text from a pick such as 12 is
            ' gone.
            TextBox71.Clear()
            '---------------------------------------------------------------------------------------
            If Not TextBox67.Text = "" Then
                ' For 145, a filled TextBox67 ends white.
                TextBox67.BackColor = Color.White
            End If
            '=======================================================================================
        End If

        '=======================================================================================
        If ComboBox24.Text = 146 And RadioButton9.Checked = True Then
            '---------------------------------------------------------------------------------------
            TextBox70.Text = ComboBox24.Text
            '---------------------------------------------------------------------------------------
            TextBox4.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox67.BackColor = Color.GreenYellow
            ' The 146 block has the same fields as 141 and 145. TextBox80 keeps its text and is
            ' painted yellow.
            TextBox68.BackColor = Color.GreenYellow
            TextBox69.BackColor = Color.GreenYellow
            TextBox73.BackColor = Color.GreenYellow
            TextBox75.BackColor = Color.GreenYellow
            TextBox77.BackColor = Color.GreenYellow
            TextBox78.BackColor = Color.GreenYellow
            TextBox80.BackColor = Color.GreenYellow
            TextBox81.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox163.BackColor = Color.GreenYellow
            ' The eleven-field run is painted for 146.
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
            '---------------------------------------------------------------------------------------
            TextBox71.BackColor = Color.White
            ' Process 146 follows 141. TextBox71 is cleared after the highlights above.
            TextBox71.Clear()
            '---------------------------------------------------------------------------------------
            If Not TextBox67.Text = "" Then
                ' For 146, TextBox67 ends white only when it holds text.
                TextBox67.BackColor = Color.White
            End If
            '=======================================================================================
        End If

        '=======================================================================================
        If ComboBox24.Text = 147 And RadioButton9.Checked = True Then
            '---------------------------------------------------------------------------------------
            TextBox70.Text = ComboBox24.Text
            '---------------------------------------------------------------------------------------
            TextBox4.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox67.BackColor = Color.GreenYellow
            ' The 147 block repeats 141. Switching among 141, 143, 145, 146 and 147 changes only
            ' TextBox70's text, apart from the white reset of filled fields.
            TextBox68.BackColor = Color.GreenYellow
            TextBox69.BackColor = Color.GreenYellow
            TextBox73.BackColor = Color.GreenYellow
            TextBox75.BackColor = Color.GreenYellow
            TextBox77.BackColor = Color.GreenYellow
            TextBox78.BackColor = Color.GreenYellow
            TextBox80.BackColor = Color.GreenYellow
            TextBox81.BackColor = Color.GreenYellow
            '---------------------------------------------------------------------------------------
            TextBox163.BackColor = Color.GreenYellow
            ' The eleven-field run is painted for 147.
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
            '---------------------------------------------------------------------------------------
            TextBox71.BackColor = Color.White
            ' Process 147 follows 141. TextBox71 is cleared after the highlights above.
            TextBox71.Clear()
            '---------------------------------------------------------------------------------------
            If Not TextBox67.Text = "" Then
                ' This is the last block. When it matches, the end pass below runs next and
                ' settles the final colour of TextBox4, TextBox68 and the eleven-field run.
                TextBox67.BackColor = Color.White
            End If

        End If
        '=======================================================================================
        If TextBox4.TextLength >= 1 Then
            ' This pass must come after every block. If it came earlier, the highlights would
            ' paint filled fields yellow again. It checks only TextBox4, TextBox68 and TextBox163
            ' to TextBox173. TextLength counts any character, so a single space is enough to turn
            ' a field white.
            TextBox4.BackColor = Color.White
        End If
        ' For process 142, TextBox68 is already white from its block. This check only matters for
        ' the other process numbers.
        If TextBox68.TextLength >= 1 Then
            ' For example, a user picks 12 while TextBox68 holds text. The block paints it yellow,
            ' then this line turns it white. If RadioButton9 is unchecked, no block runs, but this
            ' check still whitens a filled TextBox68 and leaves an empty one in whatever colour it
            ' had.
            TextBox68.BackColor = Color.White
        End If
        ' TextBox163 to TextBox173 are highlighted by every block. Each one is reset on its own,
        ' so only the empty ones stay yellow. For example, with text in TextBox163 and TextBox170
        ' only, the other nine fields remain highlighted.
        If TextBox163.TextLength >= 1 Then
            ' These checks never turn a field yellow. An empty field that is already white, for
            ' instance when no block matched, stays white.
            TextBox163.BackColor = Color.White
        End If
        If TextBox164.TextLength >= 1 Then
            ' TextBox164 is set white only in this pass, never inside a block. Its final colour
            ' after a matched pick therefore depends only on whether it holds text.
            TextBox164.BackColor = Color.White
        End If
        If TextBox165.TextLength >= 1 Then
            ' One character is enough, because a TextLength of 1 meets the >= 1 test.
            TextBox165.BackColor = Color.White
        End If
        If TextBox166.TextLength >= 1 Then
            ' TextBox166 is checked independently of its neighbours. A filled TextBox165 has no
            ' effect on this line.
            TextBox166.BackColor = Color.White
        End If
        If TextBox167.TextLength >= 1 Then
            ' If TextBox167 is empty after a matched pick, it stays yellow from the block. If it
            ' is empty and no block matched, it keeps whatever colour it had.
            TextBox167.BackColor = Color.White
        End If
        If TextBox168.TextLength >= 1 Then
            ' TextBox168 uses the same check. Its text is only read here, never changed.
            TextBox168.BackColor = Color.White
        End If
        If TextBox169.TextLength >= 1 Then
            ' TextBox169 turns white here once it has any text, whichever process number was
            ' picked.
            TextBox169.BackColor = Color.White
        End If
        If TextBox170.TextLength >= 1 Then
            ' TextBox170 follows the same rule as the other fields in the run.
            TextBox170.BackColor = Color.White
        End If
        If TextBox171.TextLength >= 1 Then
            ' TextBox171 is whitened only by this check. No block sets it to white.
            TextBox171.BackColor = Color.White
        End If
        If TextBox172.TextLength >= 1 Then
            ' TextBox172 is handled the same way as its neighbours.
            TextBox172.BackColor = Color.White
        End If
        If TextBox173.TextLength >= 1 Then
            ' TextBox173 is the last field checked. TextBox69, TextBox71, TextBox73, TextBox75,
            ' TextBox77, TextBox78, TextBox80 and TextBox81 get no such check, so they keep
            ' whatever colour the matched block gave them.
            TextBox173.BackColor = Color.White
        End If
    End Sub

#End Region

End Class
