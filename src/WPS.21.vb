' Reacts to a numeric code chosen in ComboBox27 while RadioButton9 is checked: it copies the code
' into TextBox118 and colours a fixed group of input boxes GreenYellow. Depending on the code,
' TextBox119 and TextBox128 are each either highlighted too or turned white and emptied. Each If
' block tests a different value, so for a given Text only one block's condition can hold. Nothing
' resets colours before the blocks, so highlights left by an earlier selection persist unless the
' matching block overrides them. After the blocks, any of TextBox4, TextBox116 and TextBox163 to
' TextBox173 that already holds text is turned white, whether or not a block ran.
Partial Public Class WPS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when the selected item changes, so the colouring is recomputed per selection and
    ''' not per keystroke. The handler reads no other state than ComboBox27, RadioButton9 and the
    ''' text lengths checked at the end, so calling it twice with the same selection gives the same
    ''' colours.
    ''' </summary>
    Private Sub ComboBox27_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox27.SelectedIndexChanged
        ' Comparing the String Text with an Integer is numeric, so Text is converted to a number
        ' first. For example, "12" and "012" both match 12. Text that cannot be read as a number,
        ' such as an empty string, leaves the handler before any block. And evaluates both sides,
        ' so this conversion runs even when RadioButton9 is unchecked. Matching is on Text, not
        ' SelectedIndex, so reordering the list items does not change which block runs.
        If Not IsNumeric(ComboBox27.Text) Then Exit Sub
        ' Every block follows one pattern: copy the code into TextBox118, paint the shared group
        ' (TextBox4, 115, 116, 117, 121, 123, 125, 126, 129 and 163 to 173) GreenYellow, then
        ' decide TextBox119 and TextBox128 separately. For 12, TextBox119 joins the highlighted
        ' group and TextBox128 is blanked.
        If ComboBox27.Text = 12 And RadioButton9.Checked = True Then 'UNDERCUT
            ' TextBox118 receives the text exactly as shown in the combo box, not the number it
            ' was compared as. It is written only inside a matching block, so an unmatched code
            ' such as 134 leaves TextBox118 showing whatever code was matched before, for example
            ' 12.
            TextBox118.Text = ComboBox27.Text

            ' GreenYellow is only ever applied here and never removed by this handler for
            ' TextBox115, 117, 121, 123, 125, 126 and 129, so those boxes stay highlighted for the
            ' life of the form once any block has run.
            TextBox4.BackColor = Color.GreenYellow
            TextBox115.BackColor = Color.GreenYellow
            TextBox116.BackColor = Color.GreenYellow
            TextBox117.BackColor = Color.GreenYellow
            TextBox119.BackColor = Color.GreenYellow
            TextBox121.BackColor = Color.GreenYellow
            TextBox123.BackColor = Color.GreenYellow
            TextBox125.BackColor = Color.GreenYellow
            TextBox126.BackColor = Color.GreenYellow
            TextBox129.BackColor = Color.GreenYellow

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


            ' Clear erases whatever the user typed into TextBox128. Going from 15, which
            ' highlights TextBox128, to 12 therefore discards that entry as well as its highlight.
            TextBox128.BackColor = Color.White
            TextBox128.Clear()
        End If
        ' Mirrors the 12 block with the two variable boxes swapped: TextBox128 is highlighted and
        ' TextBox119 is blanked.
        If ComboBox27.Text = 15 And RadioButton9.Checked = True Then 'COLD LAP
            TextBox118.Text = ComboBox27.Text

            TextBox4.BackColor = Color.GreenYellow
            TextBox115.BackColor = Color.GreenYellow
            TextBox116.BackColor = Color.GreenYellow
            TextBox117.BackColor = Color.GreenYellow
            TextBox121.BackColor = Color.GreenYellow
            TextBox123.BackColor = Color.GreenYellow
            TextBox125.BackColor = Color.GreenYellow
            TextBox126.BackColor = Color.GreenYellow
            ' TextBox128 is highlighted here in place of TextBox119, which the 12 block
            ' highlights.
            TextBox128.BackColor = Color.GreenYellow
            TextBox129.BackColor = Color.GreenYellow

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

            ' White is set before Clear, but the order does not matter for the result; both leave
            ' TextBox119 empty and unhighlighted.
            TextBox119.BackColor = Color.White
            TextBox119.Clear()
        End If
        ' The only code that highlights neither variable box; both TextBox119 and TextBox128 are
        ' blanked below. Selecting 131 and then 111 empties both boxes even if they held entries.
        If ComboBox27.Text = 111 And RadioButton9.Checked = True Then 'INADEQUATE BACKING WELD
            TextBox118.Text = ComboBox27.Text


            TextBox4.BackColor = Color.GreenYellow
            TextBox115.BackColor = Color.GreenYellow
            TextBox116.BackColor = Color.GreenYellow
            TextBox117.BackColor = Color.GreenYellow
            TextBox121.BackColor = Color.GreenYellow
            TextBox123.BackColor = Color.GreenYellow
            TextBox125.BackColor = Color.GreenYellow
            TextBox126.BackColor = Color.GreenYellow
            TextBox129.BackColor = Color.GreenYellow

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

            ' Clearing both boxes here means nothing typed into TextBox119 or TextBox128 survives
            ' a switch to this code.
            TextBox119.BackColor = Color.White
            TextBox119.Clear()

            TextBox128.BackColor = Color.White
            TextBox128.Clear()
        End If
        ' Uses the same colouring as the 12 block: TextBox119 highlighted, TextBox128 blanked.
        If ComboBox27.Text = 114 And RadioButton9.Checked = True Then 'LACK OF PENETRATION OR FUSION
            TextBox118.Text = ComboBox27.Text

            TextBox4.BackColor = Color.GreenYellow
            TextBox115.BackColor = Color.GreenYellow
            TextBox116.BackColor = Color.GreenYellow
            TextBox117.BackColor = Color.GreenYellow
            ' TextBox119 is recoloured GreenYellow here even if an earlier code such as 15 had
            ' turned it white.
            TextBox119.BackColor = Color.GreenYellow
            TextBox121.BackColor = Color.GreenYellow
            TextBox123.BackColor = Color.GreenYellow
            TextBox125.BackColor = Color.GreenYellow
            TextBox126.BackColor = Color.GreenYellow
            TextBox129.BackColor = Color.GreenYellow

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

            ' Blanking TextBox128 here removes an entry made while a code such as 131 was
            ' selected.
            TextBox128.BackColor = Color.White
            TextBox128.Clear()
        End If

        ' Identical in effect to the 114 block, differing only in the value tested.
        If ComboBox27.Text = 121 And RadioButton9.Checked = True Then 'BEAD FALSE
            TextBox118.Text = ComboBox27.Text

            TextBox4.BackColor = Color.GreenYellow
            TextBox115.BackColor = Color.GreenYellow
            TextBox116.BackColor = Color.GreenYellow
            TextBox117.BackColor = Color.GreenYellow
            TextBox119.BackColor = Color.GreenYellow
            TextBox121.BackColor = Color.GreenYellow
            TextBox123.BackColor = Color.GreenYellow
            TextBox125.BackColor = Color.GreenYellow
            TextBox126.BackColor = Color.GreenYellow
            TextBox129.BackColor = Color.GreenYellow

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

            TextBox128.BackColor = Color.White
            TextBox128.Clear()
        End If
        ' Highlights both TextBox119 and TextBox128 and clears nothing, so any text already in
        ' them is kept. Codes 132, 133 and 135 to 138 below repeat this exact set.
        If ComboBox27.Text = 131 And RadioButton9.Checked = True Then 'EXCESSIVE PENETRATION WELD METAL
            TextBox118.Text = ComboBox27.Text

            TextBox4.BackColor = Color.GreenYellow
            TextBox115.BackColor = Color.GreenYellow
            TextBox116.BackColor = Color.GreenYellow
            TextBox117.BackColor = Color.GreenYellow
            TextBox119.BackColor = Color.GreenYellow
            TextBox121.BackColor = Color.GreenYellow
            TextBox123.BackColor = Color.GreenYellow
            TextBox125.BackColor = Color.GreenYellow
            TextBox126.BackColor = Color.GreenYellow
            TextBox128.BackColor = Color.GreenYellow
            TextBox129.BackColor = Color.GreenYellow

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
        ' Same colouring as 131. Selecting 131 and then 132 changes only the text in TextBox118.
        If ComboBox27.Text = 132 And RadioButton9.Checked = True Then 'EXCESSIVE CONVEXITY
            TextBox118.Text = ComboBox27.Text

            TextBox4.BackColor = Color.GreenYellow
            TextBox115.BackColor = Color.GreenYellow
            TextBox116.BackColor = Color.GreenYellow
            TextBox117.BackColor = Color.GreenYellow
            TextBox119.BackColor = Color.GreenYellow
            TextBox121.BackColor = Color.GreenYellow
            TextBox123.BackColor = Color.GreenYellow
            TextBox125.BackColor = Color.GreenYellow
            TextBox126.BackColor = Color.GreenYellow
            TextBox128.BackColor = Color.GreenYellow
            TextBox129.BackColor = Color.GreenYellow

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
        ' Same colouring as 131; none of TextBox119 or TextBox128 is cleared.
        If ComboBox27.Text = 133 And RadioButton9.Checked = True Then 'CONCAVE ROOT (ROUNDOUT)
            TextBox118.Text = ComboBox27.Text

            TextBox4.BackColor = Color.GreenYellow
            TextBox115.BackColor = Color.GreenYellow
            TextBox116.BackColor = Color.GreenYellow
            TextBox117.BackColor = Color.GreenYellow
            TextBox119.BackColor = Color.GreenYellow
            TextBox121.BackColor = Color.GreenYellow
            TextBox123.BackColor = Color.GreenYellow
            TextBox125.BackColor = Color.GreenYellow
            TextBox126.BackColor = Color.GreenYellow
            TextBox128.BackColor = Color.GreenYellow
            TextBox129.BackColor = Color.GreenYellow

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

        ' There is no block for 134, so choosing 134 only runs the trailing text-length checks and
        ' leaves every other colour and TextBox118 as they were.
        If ComboBox27.Text = 135 And RadioButton9.Checked = True Then 'ARC STRIKE
            TextBox118.Text = ComboBox27.Text

            TextBox4.BackColor = Color.GreenYellow
            TextBox115.BackColor = Color.GreenYellow
            TextBox116.BackColor = Color.GreenYellow
            TextBox117.BackColor = Color.GreenYellow
            TextBox119.BackColor = Color.GreenYellow
            TextBox121.BackColor = Color.GreenYellow
            TextBox123.BackColor = Color.GreenYellow
            TextBox125.BackColor = Color.GreenYellow
            TextBox126.BackColor = Color.GreenYellow
            TextBox128.BackColor = Color.GreenYellow
            TextBox129.BackColor = Color.GreenYellow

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

        ' Same colouring as 131; both variable boxes stay highlighted with their contents intact.
        If ComboBox27.Text = 136 And RadioButton9.Checked = True Then 'ROUND INDICATIONS
            TextBox118.Text = ComboBox27.Text

            TextBox4.BackColor = Color.GreenYellow
            TextBox115.BackColor = Color.GreenYellow
            TextBox116.BackColor = Color.GreenYellow
            TextBox117.BackColor = Color.GreenYellow
            TextBox119.BackColor = Color.GreenYellow
            TextBox121.BackColor = Color.GreenYellow
            TextBox123.BackColor = Color.GreenYellow
            TextBox125.BackColor = Color.GreenYellow
            TextBox126.BackColor = Color.GreenYellow
            TextBox128.BackColor = Color.GreenYellow
            TextBox129.BackColor = Color.GreenYellow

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

        ' Same colouring as 131.
        If ComboBox27.Text = 137 And RadioButton9.Checked = True Then 'POOR CONTOUR
            TextBox118.Text = ComboBox27.Text

            TextBox4.BackColor = Color.GreenYellow
            TextBox115.BackColor = Color.GreenYellow
            TextBox116.BackColor = Color.GreenYellow
            TextBox117.BackColor = Color.GreenYellow
            TextBox119.BackColor = Color.GreenYellow
            TextBox121.BackColor = Color.GreenYellow
            TextBox123.BackColor = Color.GreenYellow
            TextBox125.BackColor = Color.GreenYellow
            TextBox126.BackColor = Color.GreenYellow
            TextBox128.BackColor = Color.GreenYellow
            TextBox129.BackColor = Color.GreenYellow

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

        ' Last of the codes that highlight both variable boxes; codes from 141 on blank TextBox119
        ' instead.
        If ComboBox27.Text = 138 And RadioButton9.Checked = True Then 'ROOT SURFACE INCORRECT
            TextBox118.Text = ComboBox27.Text

            TextBox4.BackColor = Color.GreenYellow
            TextBox115.BackColor = Color.GreenYellow
            TextBox116.BackColor = Color.GreenYellow
            TextBox117.BackColor = Color.GreenYellow
            TextBox119.BackColor = Color.GreenYellow
            TextBox121.BackColor = Color.GreenYellow
            TextBox123.BackColor = Color.GreenYellow
            TextBox125.BackColor = Color.GreenYellow
            TextBox126.BackColor = Color.GreenYellow
            TextBox128.BackColor = Color.GreenYellow
            TextBox129.BackColor = Color.GreenYellow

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
        ' Starts the group 141 to 147, which highlights TextBox128 and blanks TextBox119, the same
        ' split as the 15 block.
        If ComboBox27.Text = 141 And RadioButton9.Checked = True Then 'WORM HOLE
            TextBox118.Text = ComboBox27.Text

            TextBox4.BackColor = Color.GreenYellow
            TextBox115.BackColor = Color.GreenYellow
            TextBox116.BackColor = Color.GreenYellow
            TextBox117.BackColor = Color.GreenYellow
            TextBox121.BackColor = Color.GreenYellow
            TextBox123.BackColor = Color.GreenYellow
            TextBox125.BackColor = Color.GreenYellow
            TextBox126.BackColor = Color.GreenYellow
            TextBox128.BackColor = Color.GreenYellow
            TextBox129.BackColor = Color.GreenYellow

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

            ' Selecting 114 and then 141 wipes anything entered in TextBox119 while 114 was
            ' selected.
            TextBox119.BackColor = Color.White
            TextBox119.Clear()
        End If
        ' Same split as 141, except TextBox116 is painted white instead of GreenYellow.
        If ComboBox27.Text = 142 And RadioButton9.Checked = True Then 'UNDERFILL
            TextBox118.Text = ComboBox27.Text

            TextBox4.BackColor = Color.GreenYellow
            TextBox115.BackColor = Color.GreenYellow
            ' The white set here is not reversed later in the handler; the trailing check on
            ' TextBox116 can only set white, so after 142 the box stays white until another block
            ' repaints it.
            TextBox116.BackColor = Color.White
            TextBox117.BackColor = Color.GreenYellow
            TextBox121.BackColor = Color.GreenYellow
            TextBox123.BackColor = Color.GreenYellow
            TextBox125.BackColor = Color.GreenYellow
            TextBox126.BackColor = Color.GreenYellow
            TextBox128.BackColor = Color.GreenYellow
            TextBox129.BackColor = Color.GreenYellow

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

            ' As in the 141 block, TextBox119 is blanked and its content discarded.
            TextBox119.BackColor = Color.White
            TextBox119.Clear()
        End If

        ' Same colouring as 141, including the blanking of TextBox119.
        If ComboBox27.Text = 143 And RadioButton9.Checked = True Then 'AIR VOID
            TextBox118.Text = ComboBox27.Text

            TextBox4.BackColor = Color.GreenYellow
            TextBox115.BackColor = Color.GreenYellow
            TextBox116.BackColor = Color.GreenYellow
            TextBox117.BackColor = Color.GreenYellow
            TextBox121.BackColor = Color.GreenYellow
            TextBox123.BackColor = Color.GreenYellow
            TextBox125.BackColor = Color.GreenYellow
            TextBox126.BackColor = Color.GreenYellow
            TextBox128.BackColor = Color.GreenYellow
            TextBox129.BackColor = Color.GreenYellow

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

            TextBox119.BackColor = Color.White
            TextBox119.Clear()
        End If

        ' Same colouring as 141. There is no block for 144, so that code behaves like 134 above.
        If ComboBox27.Text = 145 And RadioButton9.Checked = True Then 'DISLOCATED
            TextBox118.Text = ComboBox27.Text

            TextBox4.BackColor = Color.GreenYellow
            TextBox115.BackColor = Color.GreenYellow
            TextBox116.BackColor = Color.GreenYellow
            TextBox117.BackColor = Color.GreenYellow
            TextBox121.BackColor = Color.GreenYellow
            TextBox123.BackColor = Color.GreenYellow
            TextBox125.BackColor = Color.GreenYellow
            TextBox126.BackColor = Color.GreenYellow
            TextBox128.BackColor = Color.GreenYellow
            TextBox129.BackColor = Color.GreenYellow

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

            TextBox119.BackColor = Color.White
            TextBox119.Clear()
        End If

        ' Same colouring as 141.
        If ComboBox27.Text = 146 And RadioButton9.Checked = True Then 'ROOT-WELD SHRINKAGE
            TextBox118.Text = ComboBox27.Text

            TextBox4.BackColor = Color.GreenYellow
            TextBox115.BackColor = Color.GreenYellow
            TextBox116.BackColor = Color.GreenYellow
            TextBox117.BackColor = Color.GreenYellow
            TextBox121.BackColor = Color.GreenYellow
            TextBox123.BackColor = Color.GreenYellow
            TextBox125.BackColor = Color.GreenYellow
            TextBox126.BackColor = Color.GreenYellow
            TextBox128.BackColor = Color.GreenYellow
            TextBox129.BackColor = Color.GreenYellow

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

            TextBox119.BackColor = Color.White
            TextBox119.Clear()
        End If

        ' Last code block; same colouring as 141.
        If ComboBox27.Text = 147 And RadioButton9.Checked = True Then 'SHRINKAGE GROOVE
            TextBox118.Text = ComboBox27.Text

            TextBox4.BackColor = Color.GreenYellow
            TextBox115.BackColor = Color.GreenYellow
            TextBox116.BackColor = Color.GreenYellow
            TextBox117.BackColor = Color.GreenYellow
            TextBox121.BackColor = Color.GreenYellow
            TextBox123.BackColor = Color.GreenYellow
            TextBox125.BackColor = Color.GreenYellow
            TextBox126.BackColor = Color.GreenYellow
            TextBox128.BackColor = Color.GreenYellow
            TextBox129.BackColor = Color.GreenYellow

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

            TextBox119.BackColor = Color.White
            TextBox119.Clear()
        End If

        ' These checks run after every numeric selection, whether a block matched or not and even
        ' with RadioButton9 unchecked. They only ever set white, so a box that already holds text
        ' ends white even if the block above had just painted it GreenYellow. For example, with
        ' "A" in TextBox4, choosing 12 ends with TextBox4 white.
        If TextBox4.TextLength >= 1 Then
            TextBox4.BackColor = Color.White
        End If

        ' A single character, including a space, is enough to make TextBox116 white. An empty
        ' TextBox116 keeps whatever colour it had, so after 142 it stays white even when empty.
        If TextBox116.TextLength >= 1 Then
            TextBox116.BackColor = Color.White
        End If

        ' The same rule applies to each of TextBox163 to TextBox173 in turn. Each is tested
        ' independently, so filling some of them leaves only the empty ones GreenYellow.
        If TextBox163.TextLength >= 1 Then
            TextBox163.BackColor = Color.White
        End If

        ' Boxes not checked here, such as TextBox115 or TextBox128, stay GreenYellow even when
        ' filled, because no step in this handler whitens them based on content.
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
            TextBox171.BackColor = Color.White
        End If

        If TextBox172.TextLength >= 1 Then
            TextBox172.BackColor = Color.White
        End If

        ' An empty box is never set back to GreenYellow here. If TextBox173 was white from an
        ' earlier selection and has since been emptied, it stays white until a matching block
        ' repaints it.
        If TextBox173.TextLength >= 1 Then
            TextBox173.BackColor = Color.White
        End If
    End Sub
End Class
