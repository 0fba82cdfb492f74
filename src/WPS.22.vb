Partial Public Class WPS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a change of process number in ComboBox28. Each branch sets only the fields it lists.
    ''' Any field a branch does not mention keeps the colour and text from the previous selection.
    ''' The closing pass after the branches turns filled fields back to white. Because it runs last,
    ''' it overrides the green set in the same call.
    ''' </summary>
    Private Sub ComboBox28_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox28.SelectedIndexChanged

        ' The combo text is converted to a number for this comparison, so it has to hold a numeric
        ' value. And does not short-circuit, so the conversion runs even when RadioButton9 is not
        ' checked. The listed numbers are all different, so at most one branch matches. Each If is
        ' still evaluated in turn.
        If ComboBox28.Text = 12 And RadioButton9.Checked Then
            ' TextBox134 echoes the selected number. Every branch repeats this line, so a new
            ' process number needs it too.
            TextBox134.Text = ComboBox28.Text
            ' The ten fields set green at this level are TextBox4, TextBox131 to TextBox133,
            ' TextBox135, TextBox137, TextBox139, TextBox141, TextBox142 and TextBox145. Processes
            ' 114 and 121 set the same ten and also empty TextBox144, so those three branches
            ' differ only in the number they test.
            TextBox4.BackColor = Color.GreenYellow
            TextBox131.BackColor = Color.GreenYellow
            TextBox132.BackColor = Color.GreenYellow
            TextBox133.BackColor = Color.GreenYellow
            ' Marking TextBox135 green leaves its text in place. Only processes 15, 111, 141, 142,
            ' 143, 145, 146 and 147 empty it, so text typed under 131 survives a switch to 12.
            TextBox135.BackColor = Color.GreenYellow
            TextBox137.BackColor = Color.GreenYellow
            TextBox139.BackColor = Color.GreenYellow
            TextBox141.BackColor = Color.GreenYellow
            TextBox142.BackColor = Color.GreenYellow
            TextBox145.BackColor = Color.GreenYellow

            ' TextBox163 to TextBox173 are the same block in every branch except 133, which leaves
            ' out TextBox171. The closing pass resets each of these if it is filled.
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
            ' TextBox173 ends the shared block. Each of its eleven fields is checked again by name
            ' in the closing pass. A field added to this block without a matching check there
            ' stays green after it is filled.
            TextBox173.BackColor = Color.GreenYellow

            ' Process 12 clears TextBox144's text, so a value entered under another process is
            ' lost.
            TextBox144.BackColor = Color.White
            ' Clear() raises TextChanged on TextBox144 when the box held text. Any handler on that
            ' event runs before this method goes on.
            TextBox144.Clear()

        End If

        ' This branch marks TextBox144 as required and clears TextBox135. Processes 141, 143, 145
        ' and 147 use the same split.
        If ComboBox28.Text = 15 And RadioButton9.Checked Then
            ' When RadioButton9 is unchecked or the number has no branch, no TextBox134 assignment
            ' runs. TextBox134 then keeps the number from the last matched selection. Selecting
            ' 134, 139, 140 or 144, for example, leaves it unchanged.
            TextBox134.Text = ComboBox28.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox131.BackColor = Color.GreenYellow
            TextBox132.BackColor = Color.GreenYellow
            TextBox133.BackColor = Color.GreenYellow
            TextBox137.BackColor = Color.GreenYellow
            TextBox139.BackColor = Color.GreenYellow
            TextBox141.BackColor = Color.GreenYellow
            TextBox142.BackColor = Color.GreenYellow
            ' Under 15, TextBox144 is made green and keeps its text, while TextBox135 is emptied
            ' below. Process 12 does the reverse.
            TextBox144.BackColor = Color.GreenYellow
            TextBox145.BackColor = Color.GreenYellow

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

            ' Clear() wipes the user's entry, not just the colour. Switching to this process
            ' discards whatever was typed in TextBox135.
            TextBox135.BackColor = Color.White
            ' After this Clear(), TextBox135 is empty and white. No later step touches it, so that
            ' is its final state for process 15.
            TextBox135.Clear()
        End If
        ' This is the only branch that clears both TextBox135 and TextBox144.
        If ComboBox28.Text = 111 And RadioButton9.Checked Then

            ' Process 111 sets nine fields green at this level. Neither TextBox135 nor TextBox144
            ' is among them, because both are emptied and whitened at the end of the branch.
            TextBox134.Text = ComboBox28.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox131.BackColor = Color.GreenYellow
            TextBox132.BackColor = Color.GreenYellow
            TextBox133.BackColor = Color.GreenYellow
            TextBox137.BackColor = Color.GreenYellow
            TextBox139.BackColor = Color.GreenYellow
            TextBox141.BackColor = Color.GreenYellow
            TextBox142.BackColor = Color.GreenYellow
            TextBox145.BackColor = Color.GreenYellow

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

            TextBox135.BackColor = Color.White
            TextBox135.Clear()
            ' For example, switching from 131 to 111 with text in TextBox144 leaves it white and
            ' empty. Switching back to 131 makes it green again, but the text does not return.
            TextBox144.BackColor = Color.White
            TextBox144.Clear()

        End If
        ' This branch requires TextBox135 and clears TextBox144. Process 121 uses the same split.
        If ComboBox28.Text = 114 And RadioButton9.Checked Then

            ' The fields set for 114 match those of process 12 exactly. Switching between 12 and
            ' 114 changes only the number echoed in TextBox134.
            TextBox134.Text = ComboBox28.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox131.BackColor = Color.GreenYellow
            TextBox132.BackColor = Color.GreenYellow
            TextBox133.BackColor = Color.GreenYellow
            TextBox135.BackColor = Color.GreenYellow
            TextBox137.BackColor = Color.GreenYellow
            TextBox139.BackColor = Color.GreenYellow
            TextBox141.BackColor = Color.GreenYellow
            TextBox142.BackColor = Color.GreenYellow
            TextBox145.BackColor = Color.GreenYellow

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

            TextBox144.BackColor = Color.White
            TextBox144.Clear()

        End If
        ' The text 0121 converts to 121 and reaches this branch as well. Empty combo text cannot
        ' be converted, so the first comparison, against 12, fails with an exception before any
        ' branch runs.
        If ComboBox28.Text = 121 And RadioButton9.Checked Then

            ' The raw combo text is echoed, not the converted number, so 0121 appears as 0121 in
            ' TextBox134.
            TextBox134.Text = ComboBox28.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox131.BackColor = Color.GreenYellow
            TextBox132.BackColor = Color.GreenYellow
            TextBox133.BackColor = Color.GreenYellow
            TextBox135.BackColor = Color.GreenYellow
            TextBox137.BackColor = Color.GreenYellow
            TextBox139.BackColor = Color.GreenYellow
            TextBox141.BackColor = Color.GreenYellow
            TextBox142.BackColor = Color.GreenYellow
            TextBox145.BackColor = Color.GreenYellow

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

            TextBox144.BackColor = Color.White
            TextBox144.Clear()

        End If
        ' Processes 131, 132, 135, 136, 137 and 138 mark both TextBox135 and TextBox144 green.
        ' They clear nothing, so a field left green by an earlier selection stays green.
        If ComboBox28.Text = 131 And RadioButton9.Checked Then

            ' Process 131 sets all twenty-two fields that this method colours and empties none of
            ' them.
            TextBox134.Text = ComboBox28.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox131.BackColor = Color.GreenYellow
            TextBox132.BackColor = Color.GreenYellow
            TextBox133.BackColor = Color.GreenYellow
            TextBox135.BackColor = Color.GreenYellow
            TextBox137.BackColor = Color.GreenYellow
            TextBox139.BackColor = Color.GreenYellow
            TextBox141.BackColor = Color.GreenYellow
            TextBox142.BackColor = Color.GreenYellow
            ' Because TextBox144 is made green but not cleared, coming here from 12, which emptied
            ' it, shows it green and empty. Coming from 15 keeps whatever the user typed in it.
            TextBox144.BackColor = Color.GreenYellow
            TextBox145.BackColor = Color.GreenYellow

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

        End If

        ' Branches 131, 132, 135, 136, 137 and 138 hold the same assignments. A change to one of
        ' them has to be copied to the other five to keep them matching.
        If ComboBox28.Text = 132 And RadioButton9.Checked Then

            TextBox134.Text = ComboBox28.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox131.BackColor = Color.GreenYellow
            TextBox132.BackColor = Color.GreenYellow
            TextBox133.BackColor = Color.GreenYellow
            TextBox135.BackColor = Color.GreenYellow
            TextBox137.BackColor = Color.GreenYellow
            TextBox139.BackColor = Color.GreenYellow
            TextBox141.BackColor = Color.GreenYellow
            TextBox142.BackColor = Color.GreenYellow
            TextBox144.BackColor = Color.GreenYellow
            TextBox145.BackColor = Color.GreenYellow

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

        End If
        ' This matches the 131 group except that TextBox171 is not set. It therefore keeps
        ' whatever colour it already had.
        If ComboBox28.Text = 133 And RadioButton9.Checked Then

            TextBox134.Text = ComboBox28.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox131.BackColor = Color.GreenYellow
            TextBox132.BackColor = Color.GreenYellow
            TextBox133.BackColor = Color.GreenYellow
            TextBox135.BackColor = Color.GreenYellow
            TextBox137.BackColor = Color.GreenYellow
            TextBox139.BackColor = Color.GreenYellow
            TextBox141.BackColor = Color.GreenYellow
            TextBox142.BackColor = Color.GreenYellow
            TextBox144.BackColor = Color.GreenYellow
            TextBox145.BackColor = Color.GreenYellow

            TextBox163.BackColor = Color.GreenYellow
            TextBox164.BackColor = Color.GreenYellow
            TextBox165.BackColor = Color.GreenYellow
            TextBox166.BackColor = Color.GreenYellow
            TextBox167.BackColor = Color.GreenYellow
            TextBox168.BackColor = Color.GreenYellow
            TextBox169.BackColor = Color.GreenYellow
            TextBox170.BackColor = Color.GreenYellow
            ' TextBox171 would sit between these two lines in the other branches. For example,
            ' after 12 TextBox171 is green, and choosing 133 then leaves it green if it is empty.
            ' If it is filled, the closing pass still turns it white.
            TextBox172.BackColor = Color.GreenYellow
            TextBox173.BackColor = Color.GreenYellow

        End If
        ' For 135 the outcome equals that of 131, apart from the number echoed in TextBox134.
        If ComboBox28.Text = 135 And RadioButton9.Checked Then

            TextBox134.Text = ComboBox28.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox131.BackColor = Color.GreenYellow
            TextBox132.BackColor = Color.GreenYellow
            TextBox133.BackColor = Color.GreenYellow
            TextBox135.BackColor = Color.GreenYellow
            TextBox137.BackColor = Color.GreenYellow
            TextBox139.BackColor = Color.GreenYellow
            TextBox141.BackColor = Color.GreenYellow
            TextBox142.BackColor = Color.GreenYellow
            TextBox144.BackColor = Color.GreenYellow
            TextBox145.BackColor = Color.GreenYellow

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

        End If
        If ComboBox28.Text = 136 And RadioButton9.Checked Then

            TextBox134.Text = ComboBox28.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox131.BackColor = Color.GreenYellow
            TextBox132.BackColor = Color.GreenYellow
            TextBox133.BackColor = Color.GreenYellow
            TextBox135.BackColor = Color.GreenYellow
            TextBox137.BackColor = Color.GreenYellow
            TextBox139.BackColor = Color.GreenYellow
            TextBox141.BackColor = Color.GreenYellow
            TextBox142.BackColor = Color.GreenYellow
            TextBox144.BackColor = Color.GreenYellow
            TextBox145.BackColor = Color.GreenYellow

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

        End If
        If ComboBox28.Text = 137 And RadioButton9.Checked Then

            TextBox134.Text = ComboBox28.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox131.BackColor = Color.GreenYellow
            TextBox132.BackColor = Color.GreenYellow
            TextBox133.BackColor = Color.GreenYellow
            TextBox135.BackColor = Color.GreenYellow
            TextBox137.BackColor = Color.GreenYellow
            TextBox139.BackColor = Color.GreenYellow
            TextBox141.BackColor = Color.GreenYellow
            TextBox142.BackColor = Color.GreenYellow
            TextBox144.BackColor = Color.GreenYellow
            TextBox145.BackColor = Color.GreenYellow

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

        End If
        ' 138 is the last branch that colours both TextBox135 and TextBox144 green. The branches
        ' after it go back to emptying TextBox135.
        If ComboBox28.Text = 138 And RadioButton9.Checked Then

            TextBox134.Text = ComboBox28.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox131.BackColor = Color.GreenYellow
            TextBox132.BackColor = Color.GreenYellow
            TextBox133.BackColor = Color.GreenYellow
            TextBox135.BackColor = Color.GreenYellow
            TextBox137.BackColor = Color.GreenYellow
            TextBox139.BackColor = Color.GreenYellow
            TextBox141.BackColor = Color.GreenYellow
            TextBox142.BackColor = Color.GreenYellow
            TextBox144.BackColor = Color.GreenYellow
            TextBox145.BackColor = Color.GreenYellow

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

        End If
        ' This branch requires TextBox144 and clears TextBox135, the same split as 15.
        If ComboBox28.Text = 141 And RadioButton9.Checked Then

            TextBox134.Text = ComboBox28.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox131.BackColor = Color.GreenYellow
            TextBox132.BackColor = Color.GreenYellow
            TextBox133.BackColor = Color.GreenYellow
            TextBox137.BackColor = Color.GreenYellow
            TextBox139.BackColor = Color.GreenYellow
            TextBox141.BackColor = Color.GreenYellow
            TextBox142.BackColor = Color.GreenYellow
            ' For example, going from 111 to 141 turns TextBox144 from white to green, but it
            ' stays empty because 111 cleared it.
            TextBox144.BackColor = Color.GreenYellow
            TextBox145.BackColor = Color.GreenYellow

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

            TextBox135.BackColor = Color.White
            TextBox135.Clear()

        End If
        ' This matches 141 except for TextBox132.
        If ComboBox28.Text = 142 And RadioButton9.Checked Then

            TextBox134.Text = ComboBox28.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox131.BackColor = Color.GreenYellow

            ' TextBox132 is only whitened here, not cleared, so any text already in it is kept.
            ' The closing pass also whitens it when filled.
            TextBox132.BackColor = Color.White

            ' TextBox132 was set white above, and the closing pass only ever sets white. So under
            ' 142 TextBox132 always ends white, empty or filled, while every other process leaves
            ' an empty TextBox132 green.
            TextBox133.BackColor = Color.GreenYellow
            TextBox137.BackColor = Color.GreenYellow
            TextBox139.BackColor = Color.GreenYellow
            TextBox141.BackColor = Color.GreenYellow
            TextBox142.BackColor = Color.GreenYellow
            TextBox144.BackColor = Color.GreenYellow
            TextBox145.BackColor = Color.GreenYellow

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

            TextBox135.BackColor = Color.White
            TextBox135.Clear()

        End If
        If ComboBox28.Text = 143 And RadioButton9.Checked Then

            TextBox134.Text = ComboBox28.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox131.BackColor = Color.GreenYellow
            ' 143 restores TextBox132 to green. Moving from 142 to 143 with TextBox132 empty turns
            ' it from white back to green.
            TextBox132.BackColor = Color.GreenYellow

            TextBox133.BackColor = Color.GreenYellow
            TextBox137.BackColor = Color.GreenYellow
            TextBox139.BackColor = Color.GreenYellow
            TextBox141.BackColor = Color.GreenYellow
            TextBox142.BackColor = Color.GreenYellow
            TextBox144.BackColor = Color.GreenYellow
            TextBox145.BackColor = Color.GreenYellow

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

            TextBox135.BackColor = Color.White
            TextBox135.Clear()

        End If
        If ComboBox28.Text = 145 And RadioButton9.Checked Then

            TextBox134.Text = ComboBox28.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox131.BackColor = Color.GreenYellow
            TextBox132.BackColor = Color.GreenYellow
            TextBox133.BackColor = Color.GreenYellow
            TextBox137.BackColor = Color.GreenYellow
            TextBox139.BackColor = Color.GreenYellow
            TextBox141.BackColor = Color.GreenYellow
            TextBox142.BackColor = Color.GreenYellow
            TextBox144.BackColor = Color.GreenYellow
            TextBox145.BackColor = Color.GreenYellow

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

            TextBox135.BackColor = Color.White
            TextBox135.Clear()

        End If
        ' This is the only branch that does not mark TextBox139. Otherwise it matches 141.
        If ComboBox28.Text = 146 And RadioButton9.Checked Then

            TextBox134.Text = ComboBox28.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox131.BackColor = Color.GreenYellow
            TextBox132.BackColor = Color.GreenYellow
            TextBox133.BackColor = Color.GreenYellow
            ' TextBox139 would be set between these two lines. Every other branch sets it green,
            ' and the closing pass never tests it. So after 146 it shows green if any process was
            ' matched earlier, and otherwise keeps the colour it had before any selection.
            TextBox137.BackColor = Color.GreenYellow
            TextBox141.BackColor = Color.GreenYellow
            TextBox142.BackColor = Color.GreenYellow
            TextBox144.BackColor = Color.GreenYellow
            TextBox145.BackColor = Color.GreenYellow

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

            TextBox135.BackColor = Color.White
            ' Emptying TextBox135 here means a value typed under 121 or 131 does not carry over to
            ' 146.
            TextBox135.Clear()

        End If
        If ComboBox28.Text = 147 And RadioButton9.Checked Then

            TextBox134.Text = ComboBox28.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox131.BackColor = Color.GreenYellow
            TextBox132.BackColor = Color.GreenYellow
            TextBox133.BackColor = Color.GreenYellow
            TextBox137.BackColor = Color.GreenYellow
            TextBox139.BackColor = Color.GreenYellow
            TextBox141.BackColor = Color.GreenYellow
            TextBox142.BackColor = Color.GreenYellow
            TextBox144.BackColor = Color.GreenYellow
            TextBox145.BackColor = Color.GreenYellow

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

            ' With 147, TextBox135 ends white and empty, while TextBox144 ends green with whatever
            ' text it already had.
            TextBox135.BackColor = Color.White
            TextBox135.Clear()
        End If


        ' This runs after the branches whatever was selected. It also runs when RadioButton9 is
        ' unchecked and no branch matched. A field that holds at least one character goes white
        ' even if a branch just set it green. For example, choosing 131 with TextBox4 already
        ' filled leaves TextBox4 white.
        If TextBox4.TextLength >= 1 Then
            ' The closing pass never sets a field green. A field whitened here stays white until a
            ' later selection runs a branch that colours it again.
            TextBox4.BackColor = Color.White
        End If
        ' The reset covers only TextBox4, TextBox132 and TextBox163 to TextBox173. Other required
        ' fields, such as TextBox131, TextBox133 and TextBox135, stay green even when filled.
        If TextBox132.TextLength >= 1 Then
            ' Under 142 this line changes nothing visible, because that branch already set
            ' TextBox132 white.
            TextBox132.BackColor = Color.White
        End If

        ' Each check tests TextLength, so a field holding only spaces still counts as filled. An
        ' empty field keeps the colour it already had.
        If TextBox163.TextLength >= 1 Then
            ' With RadioButton9 unchecked, this pass is the only part of the method that runs. A
            ' selection can then whiten filled fields in this block without marking anything
            ' green.
            TextBox163.BackColor = Color.White
        End If
        If TextBox164.TextLength >= 1 Then
            TextBox164.BackColor = Color.White
        End If
        If TextBox165.TextLength >= 1 Then
            TextBox165.BackColor = Color.White
        End If
        If TextBox166.TextLength >= 1 Then
            TextBox166.BackColor = Color.White
        End If
        If TextBox167.TextLength >= 1 Then
            TextBox167.BackColor = Color.White
        End If
        If TextBox168.TextLength >= 1 Then
            TextBox168.BackColor = Color.White
        End If
        If TextBox169.TextLength >= 1 Then
            TextBox169.BackColor = Color.White
        End If
        If TextBox170.TextLength >= 1 Then
            TextBox170.BackColor = Color.White
        End If
        If TextBox171.TextLength >= 1 Then
            ' This check also runs for 133, which never touched TextBox171. A filled TextBox171
            ' therefore ends white under every selection.
            TextBox171.BackColor = Color.White
        End If
        If TextBox172.TextLength >= 1 Then
            TextBox172.BackColor = Color.White
        End If
        If TextBox173.TextLength >= 1 Then
            ' TextBox173 is the last field checked. Nothing after it changes colour, so the state
            ' left here is what the user sees until the next selection.
            TextBox173.BackColor = Color.White
        End If

    End Sub

End Class
