' Reconfigures the form when one of two radio buttons becomes checked. Checking RadioButton9 calls
' cleanUpForAAWhile, puts fixed text into ComboBox23, raises ComboBox24 through ComboBox29 above
' their sibling controls and fills two caption boxes in Swedish or English. Checking RadioButton10
' whitens a fixed set of text boxes, then clears ComboBox24 through ComboBox29 and pushes them
' behind their siblings, which reverses the z-order change made by the RadioButton9 handler.
' Neither handler does anything when its button is unchecked.
Partial Public Class WPS
    Inherits System.Windows.Forms.Form

    Private Sub RadioButton9_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton9.CheckedChanged

        ' CheckedChanged fires both when the button gains its check and when it loses it, so this
        ' guard limits the work to the moment it becomes checked.
        If RadioButton9.Checked = True Then

            ' This is called before the assignments below, so for any control both touch, the
            ' values set afterwards in this handler are the ones left on screen.
            cleanUpForAAWhile()
            Label137.ResetText()
            ComboBox23.Text = ".........WPQR........."
            ' BringToFront moves each box to the top of its parent's z-order, so where it overlaps
            ' other controls it is drawn over them and receives their clicks.
            ComboBox24.BringToFront()
            ComboBox25.BringToFront()
            ComboBox26.BringToFront()
            ComboBox27.BringToFront()
            ComboBox28.BringToFront()
            ComboBox29.BringToFront()
            ' Only the displayed text of ComboBox2 and ComboBox3 is cleared, and their item lists
            ' are left as they are.
            ComboBox2.ResetText()
            ComboBox3.ResetText()

            ' The Swedish captions are the default, and the check below swaps them for English
            ' ones.
            TextBox188.Text = "Svetsansvarig:"
            TextBox175.Text = "Certifieringsorgan:"
            ' Label5's caption acts as the language switch here. For example, when Label5 reads
            ' "Made by", TextBox188 ends up showing "Weld responsible:" instead of
            ' "Svetsansvarig:".
            If Label5.Text = "Made by" Then
                TextBox188.Text = "Weld responsible:"
                TextBox175.Text = "Certification:"
            End If
        End If
    End Sub

    Private Sub RadioButton10_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton10.CheckedChanged
        ' This uses the same guard as RadioButton9, so unchecking RadioButton10 leaves every
        ' control unchanged.
        If RadioButton10.Checked = True Then
            ' Only this listed set of text boxes gets a white background. The numbering skips some
            ' boxes, such as TextBox70 and TextBox72, and those keep whatever background they
            ' already have.
            TextBox4.BackColor = Color.White
            TextBox8.BackColor = Color.White
            TextBox64.BackColor = Color.White
            TextBox65.BackColor = Color.White
            TextBox66.BackColor = Color.White
            TextBox67.BackColor = Color.White
            TextBox68.BackColor = Color.White
            TextBox69.BackColor = Color.White
            TextBox71.BackColor = Color.White
            TextBox73.BackColor = Color.White
            TextBox75.BackColor = Color.White
            TextBox77.BackColor = Color.White
            TextBox78.BackColor = Color.White
            TextBox80.BackColor = Color.White
            TextBox81.BackColor = Color.White
            TextBox83.BackColor = Color.White
            TextBox84.BackColor = Color.White
            TextBox85.BackColor = Color.White
            TextBox86.BackColor = Color.White
            TextBox87.BackColor = Color.White
            TextBox89.BackColor = Color.White
            TextBox91.BackColor = Color.White
            TextBox93.BackColor = Color.White
            TextBox94.BackColor = Color.White
            TextBox96.BackColor = Color.White
            TextBox97.BackColor = Color.White
            TextBox99.BackColor = Color.White
            TextBox100.BackColor = Color.White
            TextBox101.BackColor = Color.White
            TextBox102.BackColor = Color.White
            TextBox103.BackColor = Color.White
            TextBox105.BackColor = Color.White
            TextBox107.BackColor = Color.White
            TextBox109.BackColor = Color.White
            TextBox110.BackColor = Color.White
            TextBox112.BackColor = Color.White
            TextBox113.BackColor = Color.White
            TextBox115.BackColor = Color.White
            TextBox116.BackColor = Color.White
            TextBox117.BackColor = Color.White
            TextBox118.BackColor = Color.White
            TextBox119.BackColor = Color.White
            TextBox121.BackColor = Color.White
            TextBox123.BackColor = Color.White
            TextBox125.BackColor = Color.White
            TextBox126.BackColor = Color.White
            TextBox128.BackColor = Color.White
            TextBox129.BackColor = Color.White
            TextBox131.BackColor = Color.White
            TextBox132.BackColor = Color.White
            TextBox133.BackColor = Color.White
            TextBox134.BackColor = Color.White
            TextBox135.BackColor = Color.White
            TextBox137.BackColor = Color.White
            TextBox139.BackColor = Color.White
            TextBox141.BackColor = Color.White
            TextBox142.BackColor = Color.White
            TextBox144.BackColor = Color.White
            TextBox145.BackColor = Color.White
            TextBox147.BackColor = Color.White
            TextBox148.BackColor = Color.White
            TextBox149.BackColor = Color.White
            TextBox150.BackColor = Color.White
            TextBox151.BackColor = Color.White
            TextBox153.BackColor = Color.White
            TextBox155.BackColor = Color.White
            TextBox157.BackColor = Color.White
            TextBox158.BackColor = Color.White
            TextBox160.BackColor = Color.White
            TextBox161.BackColor = Color.White
            TextBox163.BackColor = Color.White
            TextBox164.BackColor = Color.White
            TextBox165.BackColor = Color.White
            TextBox166.BackColor = Color.White
            TextBox167.BackColor = Color.White
            TextBox168.BackColor = Color.White
            TextBox169.BackColor = Color.White
            TextBox170.BackColor = Color.White
            TextBox171.BackColor = Color.White
            TextBox172.BackColor = Color.White
            TextBox173.BackColor = Color.White
            ' These are the six boxes raised by the RadioButton9 handler. Their text is cleared
            ' before they are hidden so that old entries do not reappear when they are brought
            ' forward again.
            ComboBox24.ResetText()
            ComboBox25.ResetText()
            ComboBox26.ResetText()
            ComboBox27.ResetText()
            ComboBox28.ResetText()
            ComboBox29.ResetText()
            ' SendToBack puts each box at the bottom of its parent's z-order, so overlapping
            ' controls cover it again.
            ComboBox24.SendToBack()
            ComboBox25.SendToBack()
            ComboBox26.SendToBack()
            ComboBox27.SendToBack()
            ComboBox28.SendToBack()
            ComboBox29.SendToBack()
        End If
    End Sub
End Class
