Partial Public Class WPS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when the selected index changes, so checking RadioButton9 after a process has been
    ''' picked does not recolor anything here. If RadioButton9 is unchecked, or the number is not
    ''' one of those listed, TextBox102 and the colors stay as they were, and only the white-reset
    ''' at the end runs.
    ''' </summary>
    Private Sub ComboBox26_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox26.SelectedIndexChanged
        'dye TextBox102
        If ComboBox26.Text = 12 And RadioButton9.Checked = True Then
            ' Every process block gives the same set of fields a color, with TextBox103 and
            ' TextBox112 each set either green or white. The result therefore does not depend on
            ' the process picked before. A field added to one block needs adding to all of them,
            ' or it keeps a stale color.
            TextBox102.Text = ComboBox26.Text 'ACT36
            ' Colors in these blocks are set without looking at the fields' contents. Whether a
            ' marked field ends green or white is decided only by the reset at the end of the
            ' handler, and only for the fields that the reset tests.
            TextBox4.BackColor = Color.GreenYellow
            ' TextBox99, TextBox101, TextBox105, TextBox107, TextBox109, TextBox110 and TextBox113
            ' have no test in the final reset. After any listed process they therefore stay green
            ' even when they already hold text. The same holds in every block below, because each
            ' block marks all seven.
            TextBox99.BackColor = Color.GreenYellow
            TextBox100.BackColor = Color.GreenYellow
            TextBox101.BackColor = Color.GreenYellow
            ' TextBox103 is also absent from the reset. Under process 12 it stays green even when
            ' filled, and it turns white only in the blocks that clear it.
            TextBox103.BackColor = Color.GreenYellow
            TextBox105.BackColor = Color.GreenYellow
            TextBox107.BackColor = Color.GreenYellow
            TextBox109.BackColor = Color.GreenYellow
            TextBox110.BackColor = Color.GreenYellow
            TextBox113.BackColor = Color.GreenYellow
            ' TextBox163 to TextBox173 are eleven of the fields that the reset tests one by one.
            ' These marks are provisional: a filled one is switched to white later in the same
            ' call, and an empty one keeps the green.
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

            ' Process 12 marks TextBox103 and empties TextBox112. Clear discards anything the user
            ' typed there. Because it is emptied before the reset, TextBox112 ends white.
            TextBox112.BackColor = Color.White : TextBox112.Clear()
        End If
        ' These are separate If blocks, not ElseIf. The numbers are all different, so at most one
        ' block runs per change, but the text is parsed again for every test.
        If ComboBox26.Text = 15 And RadioButton9.Checked = True Then
            ' Process 15 colors the same fields as 12, except that TextBox112 takes the place of
            ' TextBox103. Example: switching from 12 to 15 empties TextBox103 and marks TextBox112
            ' green. Anything typed into TextBox112 since the earlier pick is kept, and because
            ' the reset does not test TextBox112, it stays green either way.
            TextBox102.Text = ComboBox26.Text 'SIP30
            TextBox4.BackColor = Color.GreenYellow
            TextBox99.BackColor = Color.GreenYellow
            TextBox100.BackColor = Color.GreenYellow
            TextBox101.BackColor = Color.GreenYellow
            TextBox105.BackColor = Color.GreenYellow
            TextBox107.BackColor = Color.GreenYellow
            TextBox109.BackColor = Color.GreenYellow
            TextBox110.BackColor = Color.GreenYellow
            TextBox112.BackColor = Color.GreenYellow
            TextBox113.BackColor = Color.GreenYellow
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
            ' Example: with RadioButton9 checked, choosing 15 while TextBox103 holds text writes
            ' 15 to TextBox102 and turns twenty-one fields green. TextBox103 is then emptied and
            ' set white.
            TextBox173.BackColor = Color.GreenYellow

            ' Process 15 is the reverse of 12: TextBox112 is marked and TextBox103 is emptied and
            ' turned white.
            TextBox103.BackColor = Color.White : TextBox103.Clear()
        End If
        ' The test compares numeric values, because the String in Text is converted to match the
        ' Integer literal. And, unlike AndAlso, evaluates both sides, so that conversion runs even
        ' while RadioButton9 is unchecked; only the combined result decides whether the block
        ' runs.
        If ComboBox26.Text = 111 And RadioButton9.Checked = True Then
            ' Example: with RadioButton9 checked and 111 chosen, TextBox102 shows 111 and twenty
            ' fields turn green. TextBox103 and TextBox112 are then both emptied, which makes this
            ' the smallest marked set in the handler: the set of process 12 without TextBox103.
            TextBox102.Text = ComboBox26.Text 'acted02 ACT35  IS30-B
            TextBox4.BackColor = Color.GreenYellow
            TextBox99.BackColor = Color.GreenYellow
            TextBox100.BackColor = Color.GreenYellow
            TextBox101.BackColor = Color.GreenYellow
            TextBox105.BackColor = Color.GreenYellow
            TextBox107.BackColor = Color.GreenYellow
            TextBox109.BackColor = Color.GreenYellow
            TextBox110.BackColor = Color.GreenYellow
            TextBox113.BackColor = Color.GreenYellow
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

            ' Process 111 needs neither TextBox103 nor TextBox112, so both are emptied and left
            ' white.
            TextBox103.BackColor = Color.White : TextBox103.Clear()
            ' No other block empties two fields. Switching from any process between 131 and 138 to
            ' 111 therefore discards the text in both TextBox103 and TextBox112, which those
            ' processes had left in place.
            TextBox112.BackColor = Color.White : TextBox112.Clear()
        End If
        If ComboBox26.Text = 114 And RadioButton9.Checked = True Then
            ' Process 114 assigns exactly the same colors as 12. Switching between 12 and 114
            ' writes the new number to TextBox102 and empties TextBox112 again, which discards
            ' anything typed there in the meantime.
            TextBox102.Text = ComboBox26.Text ' ACTROD  ACTED01
            TextBox4.BackColor = Color.GreenYellow
            TextBox99.BackColor = Color.GreenYellow
            TextBox100.BackColor = Color.GreenYellow
            TextBox101.BackColor = Color.GreenYellow
            TextBox103.BackColor = Color.GreenYellow
            TextBox105.BackColor = Color.GreenYellow
            TextBox107.BackColor = Color.GreenYellow
            TextBox109.BackColor = Color.GreenYellow
            TextBox110.BackColor = Color.GreenYellow
            TextBox113.BackColor = Color.GreenYellow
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
            ' Process 114 marks TextBox103 and empties TextBox112, the same as 12 and 121.
            TextBox112.BackColor = Color.White : TextBox112.Clear()
        End If
        If ComboBox26.Text = 121 And RadioButton9.Checked = True Then 'IS40-PY
            ' The outcome matches 114 line for line. After a switch between 114 and 121, the only
            ' visible changes are the number in TextBox102, an emptied TextBox112, and any
            ' reset-tested field whose text changed since the last pick.
            TextBox102.Text = ComboBox26.Text
            TextBox4.BackColor = Color.GreenYellow
            TextBox99.BackColor = Color.GreenYellow
            TextBox100.BackColor = Color.GreenYellow
            TextBox101.BackColor = Color.GreenYellow
            TextBox103.BackColor = Color.GreenYellow
            TextBox105.BackColor = Color.GreenYellow
            TextBox107.BackColor = Color.GreenYellow
            TextBox109.BackColor = Color.GreenYellow
            TextBox110.BackColor = Color.GreenYellow
            TextBox113.BackColor = Color.GreenYellow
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
            ' Process 121 has the same field set as 114.
            TextBox112.BackColor = Color.White : TextBox112.Clear()
        End If
        ' The blocks from 131 to 138 each color twenty-two fields green and clear none, the widest
        ' set in this handler. No block tests 134, so that number falls through to the reset
        ' alone.
        If ComboBox26.Text = 131 And RadioButton9.Checked = True Then
            TextBox102.Text = ComboBox26.Text 'ACTED20    is 43p
            TextBox4.BackColor = Color.GreenYellow
            TextBox99.BackColor = Color.GreenYellow
            TextBox100.BackColor = Color.GreenYellow
            TextBox101.BackColor = Color.GreenYellow
            TextBox103.BackColor = Color.GreenYellow
            TextBox105.BackColor = Color.GreenYellow
            TextBox107.BackColor = Color.GreenYellow
            TextBox109.BackColor = Color.GreenYellow
            TextBox110.BackColor = Color.GreenYellow
            ' From 131 to 138 both TextBox103 and TextBox112 are marked and nothing is cleared, so
            ' text left in either field from an earlier process is kept.
            TextBox112.BackColor = Color.GreenYellow
            ' Example: after 15 has emptied TextBox103 and marked TextBox112, choosing 131 marks
            ' TextBox103 green again while it is still empty. TextBox112 keeps its text, and both
            ' stay green because the reset tests neither of them.
            TextBox113.BackColor = Color.GreenYellow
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
        If ComboBox26.Text = 132 And RadioButton9.Checked = True Then
            ' Example: switching from 131 to 132 writes 132 to TextBox102 and sets the same colors
            ' again. The only visible color changes are in reset-tested fields whose text was
            ' filled or emptied since the previous pick.
            TextBox102.Text = ComboBox26.Text ' 43p-IS33-AS40
            TextBox4.BackColor = Color.GreenYellow
            TextBox99.BackColor = Color.GreenYellow
            TextBox100.BackColor = Color.GreenYellow
            TextBox101.BackColor = Color.GreenYellow
            TextBox103.BackColor = Color.GreenYellow
            TextBox105.BackColor = Color.GreenYellow
            TextBox107.BackColor = Color.GreenYellow
            TextBox109.BackColor = Color.GreenYellow
            TextBox110.BackColor = Color.GreenYellow
            ' Same field set as 131.
            TextBox112.BackColor = Color.GreenYellow
            TextBox113.BackColor = Color.GreenYellow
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
        If ComboBox26.Text = 133 And RadioButton9.Checked = True Then
            TextBox102.Text = ComboBox26.Text ' ACTED07 50H-A36
            TextBox4.BackColor = Color.GreenYellow
            TextBox99.BackColor = Color.GreenYellow
            TextBox100.BackColor = Color.GreenYellow
            TextBox101.BackColor = Color.GreenYellow
            TextBox103.BackColor = Color.GreenYellow
            TextBox105.BackColor = Color.GreenYellow
            TextBox107.BackColor = Color.GreenYellow
            TextBox109.BackColor = Color.GreenYellow
            TextBox110.BackColor = Color.GreenYellow
            ' Same field set as 131.
            TextBox112.BackColor = Color.GreenYellow
            TextBox113.BackColor = Color.GreenYellow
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
        ' Process 134 has no block. Choosing it after 133 leaves TextBox102 showing 133 and keeps
        ' the earlier colors, except that the reset whitens any tested field that now holds text.
        If ComboBox26.Text = 135 And RadioButton9.Checked = True Then
            TextBox102.Text = ComboBox26.Text 'ACTED09
            TextBox4.BackColor = Color.GreenYellow
            TextBox99.BackColor = Color.GreenYellow
            TextBox100.BackColor = Color.GreenYellow
            TextBox101.BackColor = Color.GreenYellow
            TextBox103.BackColor = Color.GreenYellow
            TextBox105.BackColor = Color.GreenYellow
            TextBox107.BackColor = Color.GreenYellow
            TextBox109.BackColor = Color.GreenYellow
            TextBox110.BackColor = Color.GreenYellow
            ' Same field set as 131.
            TextBox112.BackColor = Color.GreenYellow
            TextBox113.BackColor = Color.GreenYellow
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
        ' Example for 136 with text in TextBox4 and TextBox163 empty: TextBox4 goes green here and
        ' then white in the reset. TextBox163 goes green and stays green, and TextBox105 stays
        ' green whatever it holds.
        If ComboBox26.Text = 136 And RadioButton9.Checked = True Then
            TextBox102.Text = ComboBox26.Text 'ACTED10
            TextBox4.BackColor = Color.GreenYellow
            TextBox99.BackColor = Color.GreenYellow
            TextBox100.BackColor = Color.GreenYellow
            TextBox101.BackColor = Color.GreenYellow
            TextBox103.BackColor = Color.GreenYellow
            TextBox105.BackColor = Color.GreenYellow
            TextBox107.BackColor = Color.GreenYellow
            TextBox109.BackColor = Color.GreenYellow
            TextBox110.BackColor = Color.GreenYellow
            ' Same field set as 131.
            TextBox112.BackColor = Color.GreenYellow
            TextBox113.BackColor = Color.GreenYellow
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

        If ComboBox26.Text = 137 And RadioButton9.Checked = True Then
            TextBox102.Text = ComboBox26.Text 'ACTED11
            TextBox4.BackColor = Color.GreenYellow
            TextBox99.BackColor = Color.GreenYellow
            TextBox100.BackColor = Color.GreenYellow
            TextBox101.BackColor = Color.GreenYellow
            TextBox103.BackColor = Color.GreenYellow
            TextBox105.BackColor = Color.GreenYellow
            TextBox107.BackColor = Color.GreenYellow
            TextBox109.BackColor = Color.GreenYellow
            TextBox110.BackColor = Color.GreenYellow
            ' Same field set as 131.
            TextBox112.BackColor = Color.GreenYellow
            TextBox113.BackColor = Color.GreenYellow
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

        If ComboBox26.Text = 138 And RadioButton9.Checked = True Then
            ' Process 138 ends the group that marks both TextBox103 and TextBox112. From the next
            ' block on, only TextBox112 of that pair is marked, and TextBox103 is emptied.
            TextBox102.Text = ComboBox26.Text 'ACTED13
            TextBox4.BackColor = Color.GreenYellow
            TextBox99.BackColor = Color.GreenYellow
            TextBox100.BackColor = Color.GreenYellow
            TextBox101.BackColor = Color.GreenYellow
            TextBox103.BackColor = Color.GreenYellow
            TextBox105.BackColor = Color.GreenYellow
            TextBox107.BackColor = Color.GreenYellow
            TextBox109.BackColor = Color.GreenYellow
            TextBox110.BackColor = Color.GreenYellow
            ' Same field set as 131.
            TextBox112.BackColor = Color.GreenYellow
            TextBox113.BackColor = Color.GreenYellow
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

        ' From 141 on, TextBox103 drops out of the marked set. These blocks color twenty-one
        ' fields and empty TextBox103, the same outcome as process 15 apart from the number in
        ' TextBox102.
        If ComboBox26.Text = 141 And RadioButton9.Checked = True Then
            TextBox102.Text = ComboBox26.Text 'osp55
            TextBox4.BackColor = Color.GreenYellow
            TextBox99.BackColor = Color.GreenYellow
            TextBox100.BackColor = Color.GreenYellow
            TextBox101.BackColor = Color.GreenYellow
            TextBox105.BackColor = Color.GreenYellow
            TextBox107.BackColor = Color.GreenYellow
            TextBox109.BackColor = Color.GreenYellow
            TextBox110.BackColor = Color.GreenYellow
            TextBox112.BackColor = Color.GreenYellow
            TextBox113.BackColor = Color.GreenYellow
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

            ' Processes 141, 142, 143, 145, 146 and 147 mark TextBox112 and empty TextBox103.
            TextBox103.BackColor = Color.White : TextBox103.Clear()
        End If
        If ComboBox26.Text = 142 And RadioButton9.Checked = True Then
            ' Example: going from 141 to 142 with TextBox100 empty turns TextBox100 from green to
            ' white. Going back to 141 turns it green again, because 141 marks it and the empty
            ' field gives the reset no reason to whiten it.
            TextBox102.Text = ComboBox26.Text ' ACTOSP55-W69
            TextBox4.BackColor = Color.GreenYellow
            TextBox99.BackColor = Color.GreenYellow
            ' Process 142 is the only one that sets TextBox100 white instead of green. The reset
            ' below only ever turns fields white, so TextBox100 ends white here whether or not it
            ' holds text.
            TextBox100.BackColor = Color.White
            TextBox101.BackColor = Color.GreenYellow
            TextBox105.BackColor = Color.GreenYellow
            TextBox107.BackColor = Color.GreenYellow
            TextBox109.BackColor = Color.GreenYellow
            TextBox110.BackColor = Color.GreenYellow
            TextBox112.BackColor = Color.GreenYellow
            TextBox113.BackColor = Color.GreenYellow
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

            ' Same as the single-line form in the other blocks: the color is set and the field is
            ' emptied, so TextBox103 ends empty and white.
            TextBox103.BackColor = Color.White
            TextBox103.Clear()
        End If
        If ComboBox26.Text = 143 And RadioButton9.Checked = True Then
            ' TextBox100 is green here, as in 141. Going from 142 to 143 is therefore the one
            ' switch within this group that changes an empty TextBox100's color; every other field
            ' gets the same treatment in both blocks.
            TextBox102.Text = ComboBox26.Text 'ACTW59
            TextBox4.BackColor = Color.GreenYellow
            TextBox99.BackColor = Color.GreenYellow
            TextBox100.BackColor = Color.GreenYellow
            TextBox101.BackColor = Color.GreenYellow
            TextBox105.BackColor = Color.GreenYellow
            TextBox107.BackColor = Color.GreenYellow
            TextBox109.BackColor = Color.GreenYellow
            TextBox110.BackColor = Color.GreenYellow
            TextBox112.BackColor = Color.GreenYellow
            TextBox113.BackColor = Color.GreenYellow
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
            ' Process 143 has the same field set as 141.
            TextBox103.BackColor = Color.White : TextBox103.Clear()
        End If
        If ComboBox26.Text = 145 And RadioButton9.Checked = True Then
            TextBox102.Text = ComboBox26.Text ' AS60-IS45-ASP45-B
            TextBox4.BackColor = Color.GreenYellow
            TextBox99.BackColor = Color.GreenYellow
            TextBox100.BackColor = Color.GreenYellow
            TextBox101.BackColor = Color.GreenYellow
            TextBox105.BackColor = Color.GreenYellow
            TextBox107.BackColor = Color.GreenYellow
            TextBox109.BackColor = Color.GreenYellow
            TextBox110.BackColor = Color.GreenYellow
            TextBox112.BackColor = Color.GreenYellow
            TextBox113.BackColor = Color.GreenYellow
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

            ' Process 145 has the same field set as 141.
            TextBox103.BackColor = Color.White : TextBox103.Clear()
        End If
        If ComboBox26.Text = 146 And RadioButton9.Checked = True Then
            TextBox102.Text = ComboBox26.Text 'ACTED25  ACTW60
            TextBox4.BackColor = Color.GreenYellow
            TextBox99.BackColor = Color.GreenYellow
            TextBox100.BackColor = Color.GreenYellow
            TextBox101.BackColor = Color.GreenYellow
            TextBox105.BackColor = Color.GreenYellow
            TextBox107.BackColor = Color.GreenYellow
            TextBox109.BackColor = Color.GreenYellow
            TextBox110.BackColor = Color.GreenYellow
            TextBox112.BackColor = Color.GreenYellow
            TextBox113.BackColor = Color.GreenYellow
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
            ' Process 146 has the same field set as 141.
            TextBox103.BackColor = Color.White : TextBox103.Clear()
        End If
        If ComboBox26.Text = 147 And RadioButton9.Checked = True Then
            ' As the last block, 147 is tested after all the others. Only one number can match per
            ' call, so the order of the blocks has no effect on the colors; what matters is that
            ' all of them come before the reset.
            TextBox102.Text = ComboBox26.Text 'ACTED26
            TextBox4.BackColor = Color.GreenYellow
            TextBox99.BackColor = Color.GreenYellow
            TextBox100.BackColor = Color.GreenYellow
            TextBox101.BackColor = Color.GreenYellow
            TextBox105.BackColor = Color.GreenYellow
            TextBox107.BackColor = Color.GreenYellow
            TextBox109.BackColor = Color.GreenYellow
            TextBox110.BackColor = Color.GreenYellow
            TextBox112.BackColor = Color.GreenYellow
            TextBox113.BackColor = Color.GreenYellow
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
            ' Process 147 has the same field set as 141.
            TextBox103.BackColor = Color.White : TextBox103.Clear()

        End If
        ' This reset must stay after all the process blocks. The blocks mark fields green first,
        ' and then any of these fields that holds text turns white. Moved above them, a block
        ' would paint a filled field green again. It also runs when RadioButton9 is unchecked.
        If TextBox4.TextLength >= 1 Then 'CS45
            ' TextLength counts any character, so a single space makes the field count as filled
            ' and turn white.
            TextBox4.BackColor = Color.White
        End If
        ' For process 142 TextBox100 is already white, so this test only changes its color after
        ' the other processes.
        If TextBox100.TextLength >= 1 Then
            ' Example: with process 12 and a value in TextBox100, the block marks it green and
            ' this line turns it white within the same call. If TextBox100 is empty, the green
            ' from the block remains.
            TextBox100.BackColor = Color.White
        End If
        ' TextBox163 to TextBox173 are marked by every process, so after any listed pick each one
        ' ends green when empty and white when filled.
        If TextBox163.TextLength >= 1 Then
            ' These tests only ever set white, never green. An empty field keeps whatever color it
            ' already had: green after a listed pick, or its earlier color when no block ran, for
            ' example with RadioButton9 unchecked.
            TextBox163.BackColor = Color.White
        End If
        If TextBox164.TextLength >= 1 Then
            ' Colors change only when this handler runs. A field that is emptied after the last
            ' pick stays white until the next run, when a listed process marks it green again.
            TextBox164.BackColor = Color.White
        End If
        If TextBox165.TextLength >= 1 Then
            TextBox165.BackColor = Color.White
        End If
        If TextBox166.TextLength >= 1 Then
            TextBox166.BackColor = Color.White
        End If
        If TextBox167.TextLength >= 1 Then
            ' Each field has its own If, and each test reads only TextLength and never changes
            ' Text. The tests are therefore independent, and their order among themselves does not
            ' matter.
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
            TextBox171.BackColor = Color.White
        End If
        If TextBox172.TextLength >= 1 Then
            TextBox172.BackColor = Color.White
        End If
        ' This is the last test in the reset. A field that should turn white once filled needs a
        ' test here as well as a green mark in every process block; with the mark alone it stays
        ' green, like TextBox105.
        If TextBox173.TextLength >= 1 Then
            TextBox173.BackColor = Color.White
        End If
    End Sub
End Class
